''' <summary>
''' Builds a typed consignment dataset in memory, adds two fully filled rows, looks the first up by
''' its primary key to print its three quantities, then writes the whole dataset with its embedded
''' schema as XML to the console.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New TitulosConsignacionesDataSet()
        Dim tabla = ds.TitulosConsignaciones
        Dim hoy = Date.Today
        Dim id = Guid.NewGuid()

        tabla.AddTitulosConsignacionesRow(id, Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 1, 20, 5, 12, hoy, 1, Guid.NewGuid(), hoy, 1, Guid.NewGuid())
        tabla.AddTitulosConsignacionesRow(Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), Guid.NewGuid(), 2, 8, 0, 3, hoy, 2, Guid.NewGuid(), hoy, 2, Guid.NewGuid())

        Dim fila = tabla.FindById(id)
        Console.WriteLine($"Consignacion {fila.Id}: CntPr={fila.CntPr} CntCn={fila.CntCn} CntVn={fila.CntVn}")

        ds.WriteXml(Console.Out, XmlWriteMode.WriteSchema)
        Console.WriteLine()
    End Sub

End Module
