''' <summary>
''' Builds a typed set holding two detail lines that share one Auditoria_Id. The first line has a
''' price and the second leaves PrecioVenta unset. It then looks up the unpriced line by ID and
''' prints its quantity, with "(none)" shown for the null price. Finally it writes the line count
''' and the whole set as XML to the console.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New AuditoriasDetalleDataSet()
        Dim lines = ds.AuditoriasDetalle
        Dim auditoria = Guid.NewGuid()
        lines.AddAuditoriasDetalleRow(Guid.NewGuid(), auditoria, Guid.NewGuid(), 3, 12.5D)
        Dim withoutPrice = lines.NewAuditoriasDetalleRow()
        withoutPrice.ID = Guid.NewGuid()
        withoutPrice.Auditoria_Id = auditoria
        withoutPrice.Titulo_Id = Guid.NewGuid()
        withoutPrice.Cantidad = 1
        lines.AddAuditoriasDetalleRow(withoutPrice)

        Dim found = lines.FindByID(withoutPrice.ID)
        Console.WriteLine("Found: Cantidad {0}, PrecioVenta {1}", found.Cantidad, If(found.IsPrecioVentaNull(), "(none)", found.PrecioVenta.ToString()))
        Console.WriteLine("Lines: {0}", lines.Count)
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
