''' <summary>Part 002's typed DataSet: rows added through its typed methods are found through its relations, also after WriteXml and ReadXml.</summary>
Public Class DataSetTests

    <Test>
    Public Sub SaleKeepsItsCustomerAndProductsThroughXml()
        Dim ds As New BKS_DBDataSet()
        ' The typed Add methods take the column values in schema order and return the new row.
        Dim customer = ds.Customer.AddCustomerRow("C-1", "Amina", "Market St", "Arusha", "0700", "")
        Dim product = ds.Product.AddProductRow("Honey")
        ' The customer row is passed as the parent itself, not as its ID, so the relation links
        ' the sale to Amina without a key lookup.
        Dim sale = ds.Sales.AddSalesRow("B-1", #1/2/2026#, customer, 100, 0, 0, 0, 0, 100, 60, 40)
        ' The sale and product rows are parents of this sold line: 2 units at 50 with an amount of
        ' 100.
        ds.ProductSold.AddProductSoldRow(sale, product, 2, 50, 1, 100)
        Assert.That(sale.CustomerRow.CustomerName, [Is].EqualTo("Amina"))
        Assert.That(sale.GetProductSoldRows().Single().ProductName, [Is].EqualTo("Honey"))

        Dim xml As New IO.StringWriter()
        ' WriteSchema puts the schema into the XML text next to the rows, and ReadXml then
        ' restores both into a fresh typed DataSet.
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim copy As New BKS_DBDataSet()
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        ' FindByBillNo finds the sale by its key. The line's parents are then reached through the
        ' relations in both directions, proving that the links survived the round trip.
        Dim sold = copy.Sales.FindByBillNo("B-1").GetProductSoldRows().Single()
        Assert.That({sold.SalesRow.CustomerRow.CustomerName, sold.ProductRow.ProductName, sold.Quantity, sold.Amount}, [Is].EqualTo(New Object() {"Amina", "Honey", 2, 100.0}))
    End Sub
End Class
