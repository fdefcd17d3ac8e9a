''' <summary>frmSales bills honey to a customer out of Temp_Stock; frmSalesRecord lists and deletes the bills.</summary>
Public Class SalesTests
    Inherits UiTest

    <SetUp>
    Public Sub CustomersAndHoney()
        ' Honey is priced per volume, 100 for 500 and 180 for 1000, and Temp_Stock starts with 10
        ' of it; every sale below draws from this stock.
        Db("insert into Customer(CustomerID, CustomerName) VALUES ('C1', 'Ali'), ('C2', 'Reza')")
        Db("insert into Product(ProductName) VALUES ('Honey')")
        Db("insert into Product_Pricing(ProductName, Volume, Price) VALUES ('Honey', 500, 100), ('Honey', 1000, 180)")
        Db("insert into Temp_Stock(ProductName, TotalQuantity) VALUES ('Honey', 10)")
    End Sub

    ''' <summary>
    ''' Adds one bill line for Honey with the given unit and quantity, and returns the message boxes
    ''' that btnAdd raised.
    ''' </summary>
    Private Function AddLine(ByVal unit As String, ByVal qty As String) As List(Of String)
        Dim f = MyProject.Forms.frmSales
        f.cmbProductName.SelectedItem = "Honey"
        f.cmbUnit.SelectedItem = unit
        f.txtQty.Text = qty
        Return Click(f.btnAdd)
    End Function

    ''' <summary>
    ''' Starts a new bill and takes the first customer row from the picker list that
    ''' btnSelectCustomer opens, which is Ali.
    ''' </summary>
    Private Function NewBill() As frmSales
        Dim f = MyProject.Forms.frmSales
        f.Show()
        f.btnNewRecord.PerformClick()
        f.btnSelectCustomer.PerformClick()
        PickRow(Grid(MyProject.Forms.frmCustomerRecord2), 0)
        Return f
    End Function

    Private Function Rows(ByVal sql As String) As IEnumerable(Of String)
        ' Joins each row's values with spaces, so that a row compares as one string.
        Return Db(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray))
    End Function

    Private Sub SellTwoLines()
        Dim f = NewBill()
        AddLine("500", "2")
        AddLine("1000", "3")
        ' These rates are percentages of the subtotal, as the totals asserted in the next test
        ' show.
        f.txtVATPer.Text = "10"
        f.txtSTPer.Text = "5"
        f.txtTotalPayment.Text = "800"
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
    End Sub

    <Test>
    Public Sub SaleOfTwoLinesStoresTheBillItsLinesAndTotalsAndLowersTheStock()
        SellTwoLines()
        Dim bill As String = MyProject.Forms.frmSales.txtBillNo.Text
        Assert.That(bill, [Does].StartWith("S-"))
        ' Worked totals: 2 x 100 + 3 x 180 = 740 subtotal, 10% VAT = 74, 5% ST = 37, grand total
        ' 740 + 74 + 37 = 851, and 851 - 800 paid leaves 51 due.
        Assert.That(Rows("select BillNo, CustomerID, SubTotal, VATAmount, STAmount, GrandTotal, TotalPayment, PaymentDue from Sales"), [Is].EqualTo({bill & " C1 740 74 37 851 800 51"}))
        Assert.That(Rows("select BillNo, ProductName, Unit, Rate, Quantity, Amount from ProductSold order by ID"), [Is].EqualTo({bill & " Honey 500 100 2 200", bill & " Honey 1000 180 3 540"}))
        ' Stock falls by the quantities (2 + 3 = 5), not by the volumes, which leaves 10 - 5 = 5.
        Assert.That(Rows("select TotalQuantity from Temp_Stock"), [Is].EqualTo({"5"}))
    End Sub

    <Test>
    Public Sub LineAboveTheStockLeftIsRefused()
        NewBill()
        AddLine("500", "8")
        ' After 8 of the 10, only 2 remain, so a quantity of 3 is refused with the count left and
        ' no second line is added.
        Assert.That(AddLine("1000", "3"), [Is].EqualTo({"Input Error: Quantity is more than the stock (2 left)"}))
        Assert.That(MyProject.Forms.frmSales.DataGridView1.Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub LineWithoutAPricedUnitIsRefused()
        Dim f = NewBill()
        AddLine("500", "2")
        ' A second new bill clears both the unit choice and the earlier line, so the add below has
        ' no unit.
        NewBill()
        f.cmbProductName.SelectedItem = "Honey"
        f.txtQty.Text = "2"
        Assert.That(Click(f.btnAdd), [Is].EqualTo({"Input Error: Please select unit"}))
        Assert.That({f.cmbUnit.Text, f.DataGridView1.Rows.Count.ToString}, [Is].EqualTo({"", "0"}))
    End Sub

    <Test>
    Public Sub BillWithoutCustomerOrLineIsRefused()
        Dim f = MyProject.Forms.frmSales
        f.Show()
        ' Saving with no customer is refused first; the empty-line check applies only after a
        ' customer is picked, and neither refusal writes a Sales row.
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please select customer"}))
        NewBill()
        Assert.That(f.txtCustomerName.Text, [Is].EqualTo("Ali"))
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please add product to the bill"}))
        Assert.That(Db("select * from Sales").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub DeletingABillPickedFromTheListRestoresTheStock()
        SellTwoLines()
        Dim f = MyProject.Forms.frmSales
        f.btnGetData.PerformClick()
        ' Picking a listed bill loads it back into frmSales: its two lines and its total return,
        ' delete is enabled and save is disabled.
        PickRow(Grid(MyProject.Forms.frmSalesRecord), 0)
        Assert.That({f.DataGridView1.Rows.Count, f.txtGrandTotal.Text, f.btnDelete.Enabled, f.btnSave.Enabled}, [Is].EqualTo({2, "851", True, False}))
        ' The first box is the delete confirmation, answered Yes; the last one reports success.
        Assert.That(Click(f.btnDelete, "Yes").Last(), [Is].EqualTo("Record: Successfully deleted"))
        Assert.That(Db("select * from Sales").Rows.Count + Db("select * from ProductSold").Rows.Count, [Is].EqualTo(0))
        ' Deleting returns the 5 sold units, which brings the stock back to 10.
        Assert.That(Rows("select TotalQuantity from Temp_Stock"), [Is].EqualTo({"10"}))
    End Sub

    <Test>
    Public Sub ListFilterKeepsTheBillsOfTheMatchingCustomers()
        ' These bills are inserted directly; the list takes names from Customer through
        ' CustomerID, and "Re" keeps only Reza's bill.
        Db("insert into Sales(BillNo, BillDate, CustomerID) VALUES ('S-1', #01/Jan/2026#, 'C1'), ('S-2', #02/Jan/2026#, 'C2')")
        Dim f = MyProject.Forms.frmSalesRecord1
        f.Show()
        Assert.That(Column(Grid(f), "Customer Name"), [Is].EqualTo({"Ali", "Reza"}))
        f.Controls.Find("txtCustomers", True)(0).Text = "Re"
        Assert.That(Column(Grid(f), "Bill No"), [Is].EqualTo({"S-2"}))
    End Sub
End Class
