''' <summary>
''' Builds a typed RemitosVenta dataset holding two rows, one from a full list of values and one
''' with only its four required columns set through NewRemitosVentaRow. It then finds the second row
''' by key and prints every row with its net plus VAT amount. Finally it writes the data with its
''' schema to the file named by the first argument and reads that file back into a fresh dataset.
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        Dim ds As New RemitosVentaDataSet()
        Dim remitos = ds.RemitosVenta

        ' The values follow the table's column order, from Id through OperadorModificacionId.
        remitos.AddRemitosVentaRow(Guid.NewGuid(), "R-0001-00000001", Guid.NewGuid(), 91, Guid.NewGuid(), 1,
            "0001-00000001", "Mercaderia", Date.Today, Date.Today.AddDays(30), Date.Today, 1000D, 210D,
            "Entrega en deposito", 1, Date.Now, 1, Guid.NewGuid(), Date.Now, 1, Guid.NewGuid())

        ' NewRemitosVentaRow only creates the row; it joins the table at AddRemitosVentaRow, and
        ' any column left unset stays DBNull.
        Dim segundo = remitos.NewRemitosVentaRow()
        segundo.Id = Guid.NewGuid()
        segundo.LCN = "R-0001-00000002"
        segundo.PuntoVenta = 1
        segundo.FechaComprobante = Date.Today
        remitos.AddRemitosVentaRow(segundo)

        Console.WriteLine("Found: " & remitos.FindById(segundo.Id).LCN)

        For Each remito As RemitosVentaDataSet.RemitosVentaRow In remitos
            ' Reading a null column's property throws StrongTypingException, so each amount is
            ' checked with its Is…Null method first; the second row, which has neither amount,
            ' prints 0.
            Dim importe As Decimal = 0
            If Not remito.IsImporteNetoNull() Then importe += remito.ImporteNeto
            If Not remito.IsImporteIVANull() Then importe += remito.ImporteIVA
            Console.WriteLine("{0}  PV {1}  {2:yyyy-MM-dd}  {3}", remito.LCN, remito.PuntoVenta, remito.FechaComprobante, importe)
        Next

        ' WriteSchema puts the schema in the file, so ReadXml can load it into a new, empty
        ' dataset.
        ds.WriteXml(args(0), XmlWriteMode.WriteSchema)
        Dim leido As New RemitosVentaDataSet()
        leido.ReadXml(args(0))
        Console.WriteLine("Read back: " & leido.RemitosVenta.Count & " remitos")
    End Sub
End Module
