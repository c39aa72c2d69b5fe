' Fills a ComprasDataSet, saves it as XML, loads it back and prints the purchases.
' Usage: dotnet run --project example -- [FILE]   (default: compras.xml)
Module Program
    ''' <summary>
    ''' Reading the saved file into a second, fresh set shows that the purchases survive the trip
    ''' through XML, not just that they sit in memory.
    ''' </summary>
    Sub Main(args As String())
        ' The first command-line argument, when given, names the file to write and read; otherwise
        ' compras.xml in the current directory is used.
        Dim file = If(args.Length > 0, args(0), "compras.xml")
        Dim compras As New ComprasDataSet()
        ' The first purchase's Id is kept so that the same purchase can be looked up again after
        ' the set is reloaded from the file.
        Dim buscada = Guid.NewGuid()
        compras.Compras.AddComprasRow(buscada, "LCN-0001", 1, Guid.NewGuid(), "A", 3, "00001234", New Date(2026, 3, 1),
            New Date(2026, 3, 31), "Insumos de oficina", 1000D, 210D, "Entregar por la tarde", Guid.NewGuid(), 1,
            Guid.NewGuid(), 1, Date.Now, Date.Now, Guid.NewGuid(), 1)
        compras.Compras.AddComprasRow(Guid.NewGuid(), "LCN-0002", 1, Guid.NewGuid(), "B", 3, "00001235", New Date(2026, 3, 5),
            New Date(2026, 4, 5), "Fletes", 450D, 94.5D, Nothing, Guid.NewGuid(), 2, Guid.NewGuid(), 1, Date.Now, Date.Now,
            Guid.NewGuid(), 1)
        ' Only the required fields: every optional one stays empty.
        Dim minima = compras.Compras.NewComprasRow()
        minima.Id = Guid.NewGuid()
        minima.TipoComprobanteId = 2
        minima.ProveedorId = Guid.NewGuid()
        minima.LetraComprobante = "C"
        minima.PuntoVenta = 7
        minima.FechaComprobante = New Date(2026, 3, 10)
        minima.EstadoCompraId = 1
        ' NewComprasRow gives a row that is not yet in the table; it only counts among the
        ' purchases once it is added here.
        compras.Compras.AddComprasRow(minima)
        ' The schema is written along with the rows, so the file describes its own columns.
        compras.WriteXml(file, XmlWriteMode.WriteSchema)
        Console.WriteLine("Saved {0} purchases to {1}", compras.Compras.Count, file)

        Dim leidas As New ComprasDataSet()
        leidas.ReadXml(file)
        ' FindById returns Nothing for an unknown Id, so the line below relies on buscada having
        ' come back from the file.
        Dim hallada = leidas.Compras.FindById(buscada)
        ' The format {1:0000} pads the point of sale to four digits, so 1 prints as 0001.
        Console.WriteLine("Found by Id: {0}-{1:0000}-{2} ({3})", hallada.LetraComprobante, hallada.PuntoVenta,
            hallada.NumeroComprobante, hallada.Concepto)
        For Each compra As ComprasDataSet.ComprasRow In leidas.Compras
            ' Each optional field is tested with its IsXxxNull before it is read, because its
            ' property throws when the field is empty. The minimal purchase therefore prints
            ' blanks in those columns.
            Console.WriteLine("{0:yyyy-MM-dd}  {1}-{2:0000}-{3,-8}  {4,-20}  neto {5,10}  IVA {6,8}",
                compra.FechaComprobante, compra.LetraComprobante, compra.PuntoVenta,
                If(compra.IsNumeroComprobanteNull(), "", compra.NumeroComprobante),
                If(compra.IsConceptoNull(), "", compra.Concepto),
                If(compra.IsImporteNetoNull(), "", compra.ImporteNeto.ToString("0.00")),
                If(compra.IsImporteIVANull(), "", compra.ImporteIVA.ToString("0.00")))
        Next
    End Sub
End Module
