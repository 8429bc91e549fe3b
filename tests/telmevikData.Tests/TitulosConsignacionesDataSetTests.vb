''' <summary>
''' Exercises the typed consignment dataset with xUnit: adding rows, key lookup and removal, key
''' constraints, per-column null accessors, typed change events, cloning and copying, XML and
''' serializer round trips, schema export and binary formatter round trips. Most tests start from a
''' fresh dataset filled through the shared Agregar helper, so the quantities and the fixed Alta
''' timestamp it writes are what later assertions read back. Reflection drives the per-column checks
''' from the Opcionales list, so those names must match the generated accessors.
''' </summary>
Public Class TitulosConsignacionesDataSetTests

    ''' <summary>
    ''' Fixed timestamp so a round trip can compare FechaAlta for equality; Agregar writes it as
    ''' FechaAlta and one day later as FechaModificacion.
    ''' </summary>
    Private Shared ReadOnly Alta As New Date(2026, 3, 1, 10, 30, 0)

    ' Every field of the row but Id, in column order.
    Private Shared ReadOnly Opcionales As String() = {"TituloId", "ClienteId", "ProveedorId", "TipoConsignacion", "CntPr", "CntCn", "CntVn",
        "FechaAlta", "SucursalAltaId", "OperadorAltaId", "FechaModificacion", "SucursalModificacionId", "OperadorModificacionId"}

    ''' <summary>
    ''' Adds one fully populated row under the given key with random foreign ids; CntPr 10, CntCn 4
    ''' and CntVn 6 are the values the Find, Copy, serializer and formatter tests check. Passing an
    ''' Id already in the table throws, since Id is the primary key.
    ''' </summary>
    Private Shared Function Agregar(ds As TitulosConsignacionesDataSet, id As Guid) As TitulosConsignacionesDataSet.TitulosConsignacionesRow
        Return ds.TitulosConsignaciones.AddTitulosConsignacionesRow(id, Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 1, 10, 4, 6, Alta, 7, Guid.NewGuid(), Alta.AddDays(1), 8, Guid.NewGuid())
    End Function

    <Fact>
    Public Sub RecordsConsignmentsAndReadsThemBack()
        Dim ds As New TitulosConsignacionesDataSet()
        ' Six distinct guids fill the four leading id columns and the two operator columns, so
        ' every guid field is checked against a known value.
        Dim g = Enumerable.Range(0, 6).Select(Function(i) Guid.NewGuid()).ToArray()
        Dim first = ds.TitulosConsignaciones.AddTitulosConsignacionesRow(g(0), g(1), g(2), g(3), 1, 10, 4, 6, Alta, 7, g(4), Alta.AddDays(1), 8, g(5))
        ' The second row is built empty with only Id and CntPr set, exercising the overload that
        ' takes a row; its other columns stay null.
        Dim second = ds.TitulosConsignaciones.NewTitulosConsignacionesRow()
        second.Id = Guid.NewGuid()
        second.CntPr = 3
        ds.TitulosConsignaciones.AddTitulosConsignacionesRow(second)

        Assert.Equal(2, ds.TitulosConsignaciones.Count)
        Dim r = ds.TitulosConsignaciones(0)
        Assert.Same(first, r)
        ' Comparing two object arrays checks all fourteen typed getters against the values passed,
        ' in column order, in one assertion.
        Assert.Equal(New Object() {g(0), g(1), g(2), g(3), 1, 10, 4, 6, Alta, 7, g(4), Alta.AddDays(1), 8, g(5)},
                     New Object() {r.Id, r.TituloId, r.ClienteId, r.ProveedorId, r.TipoConsignacion, r.CntPr, r.CntCn, r.CntVn,
                                   r.FechaAlta, r.SucursalAltaId, r.OperadorAltaId, r.FechaModificacion, r.SucursalModificacionId, r.OperadorModificacionId})
        Assert.Equal(3, ds.TitulosConsignaciones(1).CntPr)
        Dim ids As New List(Of Guid)
        ' Enumerating the table yields rows in insertion order, which the final assertion relies
        ' on.
        For Each row As TitulosConsignacionesDataSet.TitulosConsignacionesRow In ds.TitulosConsignaciones
            ids.Add(row.Id)
        Next
        Assert.Equal({g(0), second.Id}, ids)
    End Sub

    <Fact>
    Public Sub FindsAndRemovesById()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim id = Guid.NewGuid()
        Agregar(ds, Guid.NewGuid())
        Dim row = Agregar(ds, id)

        ' FindById returns the very row object added under that key, and Nothing once it is
        ' removed.
        Assert.Same(row, ds.TitulosConsignaciones.FindById(id))
        ds.TitulosConsignaciones.RemoveTitulosConsignacionesRow(row)
        Assert.Null(ds.TitulosConsignaciones.FindById(id))
        Assert.Equal(1, ds.TitulosConsignaciones.Count)
    End Sub

    <Fact>
    Public Sub KeyRefusesDuplicateAndMissingId()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim id = Guid.NewGuid()
        Agregar(ds, id)

        ' Reusing an Id breaks the primary key and throws ConstraintException; a row whose Id was
        ' never set throws NoNullAllowedException. The count shows neither failed add leaves a row
        ' behind.
        Assert.Throws(Of ConstraintException)(Sub() Agregar(ds, id))
        Dim sinId = ds.TitulosConsignaciones.NewTitulosConsignacionesRow()
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.TitulosConsignaciones.AddTitulosConsignacionesRow(sinId))
        Assert.Equal(1, ds.TitulosConsignaciones.Count)
    End Sub

    <Fact>
    Public Sub SetsAndTellsNullForEveryFieldButId()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim row = Agregar(ds, Guid.NewGuid())
        Dim type = GetType(TitulosConsignacionesDataSet.TitulosConsignacionesRow)

        ' A row from Agregar starts with every column set; for each, IsXNull and SetXNull are
        ' found by name, and after SetXNull the raw indexer holds DBNull.Value.
        For Each name In Opcionales
            Assert.False(CBool(type.GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            type.GetMethod("Set" & name & "Null").Invoke(row, Nothing)
            Assert.True(CBool(type.GetMethod("Is" & name & "Null").Invoke(row, Nothing)), name)
            Assert.Same(DBNull.Value, row(name))
        Next
        Assert.False(row.IsNull("Id"))
    End Sub

    <Fact>
    Public Sub ReadingANullFieldNamesItsColumn()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim row = ds.TitulosConsignaciones.NewTitulosConsignacionesRow()
        row.Id = Guid.NewGuid()
        ds.TitulosConsignaciones.AddTitulosConsignacionesRow(row)

        For Each name In Opcionales
            ' Reading an unset column through its typed property throws StrongTypingException
            ' naming the column in quotes; reflection wraps it in TargetInvocationException, hence
            ' the unwrap.
            Dim getter = GetType(TitulosConsignacionesDataSet.TitulosConsignacionesRow).GetProperty(name)
            Dim ex = Assert.Throws(Of TargetInvocationException)(Function() getter.GetValue(row))
            Dim inner = Assert.IsType(Of StrongTypingException)(ex.InnerException)
            Assert.Contains("'" & name & "'", inner.Message)
        Next
    End Sub

    <Fact>
    Public Sub RaisesTypedRowEvents()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim table = ds.TitulosConsignaciones
        Dim seen As New List(Of String)
        Dim rows As New List(Of TitulosConsignacionesDataSet.TitulosConsignacionesRow)
        ' Makes one handler per event that logs its kind with the DataRowAction and keeps the row
        ' passed, so the order of all four events can be checked.
        Dim record = Function(kind As String) New TitulosConsignacionesDataSet.TitulosConsignacionesRowChangeEventHandler(
            Sub(sender, e)
                seen.Add(kind & " " & e.Action.ToString())
                rows.Add(e.Row)
            End Sub)
        AddHandler table.TitulosConsignacionesRowChanging, record("Changing")
        AddHandler table.TitulosConsignacionesRowChanged, record("Changed")
        AddHandler table.TitulosConsignacionesRowDeleting, record("Deleting")
        AddHandler table.TitulosConsignacionesRowDeleted, record("Deleted")

        ' Add, one field change and Delete must raise Changing before Changed and Deleting before
        ' Deleted, each carrying this same row.
        Dim row = Agregar(ds, Guid.NewGuid())
        row.CntVn = 9
        row.Delete()

        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub ClonesKeepTypesAndKeyAndCopyKeepsRows()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim id = Guid.NewGuid()
        Agregar(ds, id)

        ' Clone gives the typed dataset with schema only: no rows, fourteen columns, Id still the
        ' key; cloning just the table keeps its type, key and typed row factory, while Copy also
        ' brings the rows.
        Dim clone = Assert.IsType(Of TitulosConsignacionesDataSet)(ds.Clone())
        Assert.Equal(0, clone.TitulosConsignaciones.Count)
        Assert.Equal(14, clone.TitulosConsignaciones.Columns.Count)
        Assert.Equal({clone.TitulosConsignaciones.IdColumn}, clone.TitulosConsignaciones.PrimaryKey)
        Dim tableClone = Assert.IsType(Of TitulosConsignacionesDataSet.TitulosConsignacionesDataTable)(ds.TitulosConsignaciones.Clone())
        Assert.Equal({tableClone.IdColumn}, tableClone.PrimaryKey)
        Assert.IsType(Of TitulosConsignacionesDataSet.TitulosConsignacionesRow)(tableClone.NewTitulosConsignacionesRow())

        Dim copy = Assert.IsType(Of TitulosConsignacionesDataSet)(ds.Copy())
        Assert.Equal(10, copy.TitulosConsignaciones.FindById(id).CntPr)
    End Sub

    <Fact>
    Public Sub RoundTripsThroughXml()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim id = Guid.NewGuid()
        Agregar(ds, id)

        Dim text As New StringWriter()
        ' WriteSchema embeds the schema, so a fresh typed dataset reads the row back with its
        ' column types and FechaAlta equals Alta.
        ds.WriteXml(text, XmlWriteMode.WriteSchema)
        Dim read As New TitulosConsignacionesDataSet()
        read.ReadXml(New StringReader(text.ToString()))
        Assert.Equal(Alta, read.TitulosConsignaciones.FindById(id).FechaAlta)

        ' XmlSerializer round trips both the dataset and a standalone table built with empty guids
        ' and TipoConsignacion 2.
        Dim viaSerializer = RoundTrip(ds)
        Assert.Equal(6, viaSerializer.TitulosConsignaciones.FindById(id).CntVn)
        Dim table As New TitulosConsignacionesDataSet.TitulosConsignacionesDataTable()
        table.AddTitulosConsignacionesRow(id, Guid.Empty, Guid.Empty, Guid.Empty, 2, 1, 1, 1, Alta, 1, Guid.Empty, Alta, 1, Guid.Empty)
        Assert.Equal(2, RoundTrip(table).FindById(id).TipoConsignacion)
    End Sub

    ''' <summary>
    ''' Serializes a value to XML text with XmlSerializer for its static type and deserializes a new
    ''' instance from that text.
    ''' </summary>
    Private Shared Function RoundTrip(Of T)(value As T) As T
        Dim serializer As New XmlSerializer(GetType(T))
        Dim text As New StringWriter()
        serializer.Serialize(text, value)
        Return CType(serializer.Deserialize(New StringReader(text.ToString())), T)
    End Function

    <Fact>
    Public Sub ExportsTheSchemaToASchemaSetOnce()
        Dim xs As New XmlSchemaSet()
        ' Adds the dataset schema to the set and returns a type whose sequence holds a single any
        ' particle. Repeating the call, or adding the table schema, must not add a second schema,
        ' so the set still counts one.
        Dim type = TitulosConsignacionesDataSet.GetTypedDataSetSchema(xs)
        Dim schema = Assert.Single(xs.Schemas(New TitulosConsignacionesDataSet().Namespace).Cast(Of XmlSchema)())
        Assert.Contains(schema.Items.OfType(Of XmlSchemaElement)(), Function(e) e.Name = "TitulosConsignacionesDataSet")
        Assert.IsType(Of XmlSchemaAny)(Assert.Single(CType(type.Particle, XmlSchemaSequence).Items))

        TitulosConsignacionesDataSet.GetTypedDataSetSchema(xs)
        TitulosConsignacionesDataSet.TitulosConsignacionesDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub RoundTripsThroughTheFormatter(mode As SchemaSerializationMode)
        Dim ds As New TitulosConsignacionesDataSet()
        ' Both modes run, so the binary round trip is checked with and without the schema inside
        ' the stream.
        ds.SchemaSerializationMode = mode
        Dim id = Guid.NewGuid()
        Agregar(ds, id)

        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream, otherwise deserializing would start at its end.
        stream.Position = 0
        Dim back = Assert.IsType(Of TitulosConsignacionesDataSet)(formatter.Deserialize(stream))
        Assert.Equal(4, back.TitulosConsignaciones.FindById(id).CntCn)
    End Sub

    <Fact>
    Public Sub RemovingTheTableLeavesNothing()
        Dim ds As New TitulosConsignacionesDataSet()
        ' After the table is removed from Tables, the typed property returns Nothing instead of
        ' the removed table.
        ds.Tables.Remove(ds.TitulosConsignaciones)
        Assert.Null(ds.TitulosConsignaciones)
    End Sub

End Class
