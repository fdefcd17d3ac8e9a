''' <summary>frmcustomer and its record lists.</summary>
Public Class CustomerTests
    Inherits UiTest

    <Test>
    Public Sub CustomerIsSavedUpdatedAndDeleted()
        Dim f = MyProject.Forms.frmcustomer
        f.Show()
        f.txtCustomerName.Text = "Ali"
        f.txtCity.Text = "Tabriz"
        f.txtContactNo.Text = "0912"
        ' Click returns the messages shown while the button runs, in order, so a single success
        ' message also proves that no input error came first.
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Record: Successfully saved"}))
        Dim id As String = f.txtCustomerID.Text
        ' A new customer ID is "C-" followed by six digits from 1 to 9; a zero never appears.
        StringAssert.IsMatch("^C-[1-9]{6}$", id)
        ' Save turns itself off once the record exists, so the same record cannot be inserted
        ' twice.
        Assert.That(f.btnSave.Enabled, [Is].False)
        Assert.That(Db("select CustomerName, City, ContactNo from Customer where CustomerID=?", id).Rows(0).ItemArray, [Is].EqualTo({"Ali", "Tabriz", "0912"}))

        ' Get Data opens frmCustomerRecord. Picking its first row must load that customer back
        ' into this form and switch it to edit mode: Update and Delete on, Save off.
        f.btnGetData.PerformClick()
        PickRow(Grid(MyProject.Forms.frmCustomerRecord), 0)
        Assert.That({f.txtCustomerID.Text, f.txtCity.Text, f.btnUpdate_record.Enabled, f.btnDelete.Enabled, f.btnSave.Enabled}, [Is].EqualTo({id, "Tabriz", True, True, False}))
        f.txtCity.Text = "Urmia"
        Assert.That(Click(f.btnUpdate_record), [Is].EqualTo({"Record: Successfully updated"}))
        Assert.That(Db("select City from Customer where CustomerID=?", id).Rows(0)(0), [Is].EqualTo("Urmia"))

        ' Answering "Yes" to the confirmation gives two messages, the question and then the
        ' success; the table must then be empty.
        Assert.That(Click(f.btnDelete, "Yes"), [Is].EqualTo({"Confirmation: Do you really want to delete this record?", "Record: Successfully deleted"}))
        Assert.That(Db("select * from Customer").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub CustomerWithoutNameIsRefused()
        Dim f = MyProject.Forms.frmcustomer
        f.Show()
        ' With no name, the save is refused before anything is written, so the table stays empty.
        Assert.That(Click(f.btnSave), [Is].EqualTo({"Input Error: Please enter customer name"}))
        Assert.That(Db("select * from Customer").Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub ListFiltersByNamePrefixAndItsRowLoadsTheCustomer()
        ' Sara is inserted before Ali, yet the list shows Ali first, so the list sorts rows by
        ' name rather than by insertion order.
        Db("insert into Customer(CustomerID, CustomerName, City) VALUES ('C-1', 'Sara', 'Rasht')")
        Db("insert into Customer(CustomerID, CustomerName, City) VALUES ('C-2', 'Ali', 'Tabriz')")
        Dim r = MyProject.Forms.frmCustomerRecord
        r.Show()
        Assert.That(Column(Grid(r), "Customer Name"), [Is].EqualTo({"Ali", "Sara"}))
        ' The filter box is found by name and matches from the start of the name, so "Sa" keeps
        ' Sara and drops Ali.
        r.Controls.Find("txtCustomer", True)(0).Text = "Sa"
        Assert.That(Column(Grid(r), "Customer Name"), [Is].EqualTo({"Sara"}))
        PickRow(Grid(r), 0)
        Dim f = MyProject.Forms.frmcustomer
        ' Picking a row hides the list and shows frmcustomer, filled with that row's ID, name and
        ' city.
        Assert.That({f.Visible, r.Visible}, [Is].EqualTo({True, False}))
        Assert.That({f.txtCustomerID.Text, f.txtCustomerName.Text, f.txtCity.Text}, [Is].EqualTo({"C-1", "Sara", "Rasht"}))
    End Sub

    <Test>
    Public Sub RecordsMenuOpensTheCustomerList()
        Db("insert into Customer(CustomerID, CustomerName) VALUES ('C-1', 'Sara')")
        MyProject.Forms.frmMain.Show()
        ' The second Customers item under the records menu opens frmCustomerRecord1, a list
        ' separate from the one used by Get Data.
        MyProject.Forms.frmMain.CustomersToolStripMenuItem2.PerformClick()
        Dim l = MyProject.Forms.frmCustomerRecord1
        Assert.That(l.Visible)
        Assert.That(Column(Grid(l), "Customer Name"), [Is].EqualTo({"Sara"}))
    End Sub
End Class
