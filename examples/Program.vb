''' <summary>
''' Builds a typed dataset in memory and adds two lines for one invoice and one operator. It finds
''' the first line again by its Id, prints each line's columns, and writes the whole dataset to the
''' console as XML.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New FacturasComprasDetalleDataSet()
        Dim lines = ds.FacturasComprasDetalle
        Dim factura = Guid.NewGuid(), operador = Guid.NewGuid(), fecha = New Date(2026, 12, 15)
        ' Arguments follow column order: Id, FacturaCompraId, TituloId, CntPr, CntCn,
        ' PrecioCompra, PrecioVenta, FechaAlta, SucursalAltaId, OperadorAltaId, FechaModificacion,
        ' SucursalModificacionId, OperadorModificacionId.
        Dim first = lines.AddFacturasComprasDetalleRow(Guid.NewGuid(), factura, Guid.NewGuid(), 10, 10, 12.5D, 19.95D, fecha, 1, operador, fecha, 1, operador)
        lines.AddFacturasComprasDetalleRow(Guid.NewGuid(), factura, Guid.NewGuid(), 4, 3, 7.8D, 12.5D, fecha, 1, operador, fecha, 1, operador)

        Console.WriteLine("FindById {0}: TituloId {1}", first.Id, lines.FindById(first.Id).TituloId)
        For Each line As FacturasComprasDetalleDataSet.FacturasComprasDetalleRow In lines
            Console.WriteLine("FacturaCompraId {0} TituloId {1} CntPr {2} CntCn {3} PrecioCompra {4} PrecioVenta {5} FechaAlta {6:yyyy-MM-dd}",
                              line.FacturaCompraId, line.TituloId, line.CntPr, line.CntCn, line.PrecioCompra, line.PrecioVenta, line.FechaAlta)
        Next
        ' With no XmlWriteMode, WriteXml writes only the row data and no inline schema.
        ds.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
