''' <summary>frmStock and frmEquipmentsStock add each entry to the item's running total.</summary>
Public Class StockTests
    Inherits UiTest

    ''' <summary>
    ''' Starts a new record, picks the item and quantity, and returns the boxes that btnSave raised;
    ''' frmEquipmentsStock has a matching overload with the same control names.
    ''' </summary>
    Private Function Add(ByVal f As frmStock, ByVal item As String, ByVal qty As String) As List(Of String)
        f.btnNewRecord.PerformClick()
        f.cmbProduct.SelectedItem = item
        f.txtQty.Text = qty
        Return Click(f.btnSave)
    End Function

    Private Function Add(ByVal f As frmEquipmentsStock, ByVal item As String, ByVal qty As String) As List(Of String)
        f.btnNewRecord.PerformClick()
        f.cmbProduct.SelectedItem = item
        f.txtQty.Text = qty
        Return Click(f.btnSave)
    End Function

    <Test>
    Public Sub TwoHoneyEntriesAddUp()
        Db("insert into Product(ProductName) VALUES ('Honey')")
        Dim f = MyProject.Forms.frmStock
        f.Show()
        Assert.That(Add(f, "Honey", "5"), [Is].EqualTo({"Record: Successfully saved"}))
        Add(f, "Honey", "7")
        ' Entries of 5 and 7 make one grid row of 12 and one Temp_Stock row of 12, while Stock
        ' keeps both entries as two rows.
        Assert.That(Column(Grid(f), "Quantity"), [Is].EqualTo({"12"}))
        Assert.That(Db("select ProductName, TotalQuantity from Temp_Stock").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)), [Is].EqualTo({"Honey 12"}))
        Assert.That(Db("select Quantity from Stock").Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub HoneyWithoutQuantityIsRefused()
        Db("insert into Product(ProductName) VALUES ('Honey')")
        Dim f = MyProject.Forms.frmStock
        f.Show()
        ' An empty quantity is refused before anything is written to either table.
        Assert.That(Add(f, "Honey", ""), [Is].EqualTo({"Input Error: Please enter quantity"}))
        Assert.That(Db("select * from Stock").Rows.Count + Db("select * from Temp_Stock").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub TwoEquipmentEntriesAddUp()
        ' Equipment items come from equiProduct_Pricing rather than from Product.
        Db("insert into equiProduct_Pricing(ProductName, Price) VALUES ('Smoker', 10)")
        Dim f = MyProject.Forms.frmEquipmentsStock
        f.Show()
        Assert.That(Add(f, "Smoker", "3"), [Is].EqualTo({"Record: Successfully saved"}))
        Add(f, "Smoker", "4")
        ' The running total works the same way for equipment: 3 + 4 = 7 in one row of
        ' EquiTemp_Stock, with both entries kept in EquiStock.
        Assert.That(Column(Grid(f), "Quantity"), [Is].EqualTo({"7"}))
        Assert.That(Db("select ProductName, TotalQuantity from EquiTemp_Stock").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)), [Is].EqualTo({"Smoker 7"}))
        Assert.That(Db("select Quantity from EquiStock").Rows.Count, [Is].EqualTo(2))
    End Sub

    <Test>
    Public Sub EquipmentWithoutQuantityIsRefused()
        Db("insert into equiProduct_Pricing(ProductName, Price) VALUES ('Smoker', 10)")
        Dim f = MyProject.Forms.frmEquipmentsStock
        f.Show()
        ' Equipment gets the same refusal, and both EquiStock and EquiTemp_Stock stay empty.
        Assert.That(Add(f, "Smoker", ""), [Is].EqualTo({"Input Error: Please enter quantity"}))
        Assert.That(Db("select * from EquiStock").Rows.Count + Db("select * from EquiTemp_Stock").Rows.Count, [Is].EqualTo(0))
    End Sub
End Class
