''' <summary>frmEquiSales sells equipment from stock as bills that frmequiSalesRecord loads for Delete.</summary>
Public Class EquiSalesTests
    Inherits UiTest

    <SetUp>
    Public Sub CustomerAndEquipment()
        Db("insert into Customer(CustomerID, CustomerName) VALUES ('C1', 'Ali')")
        Db("insert into equiProduct_Pricing(ProductName, Price) VALUES ('Smoker', 250), ('Veil', 100)")
        Db("insert into EquiTemp_Stock(ProductName, TotalQuantity) VALUES ('Smoker', 10), ('Veil', 5)")
    End Sub

    Private Function AddLine(ByVal product As String, ByVal qty As String) As List(Of String)
        Dim f = MyProject.Forms.frmEquiSales
        f.cmbProductName.SelectedItem = product
        f.txtQty.Text = qty
        ' An empty list of messages means the line was accepted into the bill's grid.
        Return Click(f.btnAdd)
    End Function

    Private Function Stock() As String()
        ' The rows are sorted by name, so the array is always Smoker stock, then Veil stock.
        Return Db("select TotalQuantity from EquiTemp_Stock order by ProductName").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray()
    End Function

    ''' <summary>Two lines, Smoker 2 × 250 and Veil 3 × 100, with VAT 10 %, ST 5 % and 500 paid.</summary>
    Private Function SellTwoLines() As List(Of String)
        Dim f = MyProject.Forms.frmEquiSales
        f.Show()
        f.btnSelectCustomer.PerformClick()
        ' The customer is chosen through frmCustomerRecord3, whose first row is Ali, the only
        ' customer.
        PickRow(Grid(MyProject.Forms.frmCustomerRecord3), 0)
        Assert.That(AddLine("Smoker", "2").Concat(AddLine("Veil", "3")), [Is].Empty)
        f.txtVATPer.Text = "10"
        f.txtSTPer.Text = "5"
        f.txtTotalPayment.Text = "500"
        ' Subtotal is 2 × 250 + 3 × 100 = 800. VAT of 10 % adds 80 and ST of 5 % adds 40, giving
        ' 920. Subtracting the 500 paid leaves 420 due.
        Assert.That({f.txtSubTotal.Text, f.txtGrandTotal.Text, f.txtPaymentDue.Text}, [Is].EqualTo({"800", "920", "420"}))
        Return Click(f.btnSave)
    End Function

    <Test>
    Public Sub SaleStoresTheBillItsLinesAndTotalsAndLowersTheStock()
        Assert.That(SellTwoLines(), [Is].EqualTo({"Record: Successfully saved"}))
        Dim bill As DataRow = Db("select * from EquiSales").Rows(0)
        ' Equipment bill numbers are "ES-" followed by six digits from 1 to 9.
        StringAssert.IsMatch("^ES-[1-9]{6}$", bill("BillNo").ToString)
        Assert.That({bill("CustomerID"), bill("SubTotal"), bill("VATAmount"), bill("STAmount"), bill("GrandTotal"), bill("TotalPayment"), bill("PaymentDue")},
                    [Is].EqualTo({"C1", 800.0, 80.0, 40.0, 920.0, 500.0, 420.0}))
        ' Each sold line is stored with its bill number, rate and amount, in the order the lines
        ' were added.
        Assert.That(Db("select BillNo, ProductName, Quantity, Rate, Amount from EquiProductSold order by ID").Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)),
                    [Is].EqualTo({bill("BillNo") & " Smoker 2 250 500", bill("BillNo") & " Veil 3 100 300"}))
        ' Saving lowers the stock by each line's quantity: 10 − 2 = 8 smokers and 5 − 3 = 2 veils.
        Assert.That(Stock(), [Is].EqualTo({"8", "2"}))
    End Sub

    <Test>
    Public Sub LineAboveTheStockLeftIsRefused()
        MyProject.Forms.frmEquiSales.Show()
        ' An empty quantity is refused before stock is checked.
        Assert.That(AddLine("Smoker", ""), [Is].EqualTo({"Input Error: Please enter quantity"}))
        Assert.That(AddLine("Smoker", "6"), [Is].Empty)
        ' The check counts lines already on the bill: 6 of the 10 smokers are taken, so 5 is
        ' refused with 4 left, and only the first line stays in the grid.
        Assert.That(AddLine("Smoker", "5"), [Is].EqualTo({"Input Error: Only 4 left in stock"}))
        Assert.That(MyProject.Forms.frmEquiSales.dataGridView1.Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub DeletingABillRestoresTheStock()
        SellTwoLines()
        Dim f = MyProject.Forms.frmEquiSales
        f.btnGetData.PerformClick()
        Dim list = MyProject.Forms.frmequiSalesRecord
        ' The bill list shows the customer's name rather than the ID.
        Assert.That(Column(Grid(list), "Customer Name"), [Is].EqualTo({"Ali"}))
        PickRow(Grid(list), 0)
        ' Loading the bill refills both lines and the totals, and turns on Delete.
        Assert.That({f.dataGridView1.Rows.Count.ToString, f.txtGrandTotal.Text, f.btnDelete.Enabled.ToString}, [Is].EqualTo({"2", "920", "True"}))
        Assert.That(Click(f.btnDelete, "Yes"), [Is].EqualTo({"Confirmation: Do you really want to delete this record?", "Record: Successfully deleted"}))
        ' Deleting removes the bill together with its sold lines.
        Assert.That(Db("select * from EquiSales").Rows.Count + Db("select * from EquiProductSold").Rows.Count, [Is].EqualTo(0))
        ' Each line's quantity goes back into stock, returning it to the 10 and 5 set up before
        ' the test.
        Assert.That(Stock(), [Is].EqualTo({"10", "5"}))
    End Sub
End Class
