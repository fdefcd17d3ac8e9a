Imports System.Data.OleDb
''' <summary>
''' A honey sale: one Sales row (the bill) and one ProductSold row per line of the grid. The hidden
''' txtCustomerID holds the customer picked in frmCustomerRecord2.
''' </summary>
Public Class frmSales
    ''' <summary>
    ''' con, cmd, adp and ds are shared by the handlers below. Each handler that uses them builds
    ''' new ones first, so nothing carries over from one handler to the next.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Empties the bill, its lines and the percent and payment boxes, then calls Compute so the
    ''' totals read 0. Clearing the grid raises no TextChanged, so without that call the totals
    ''' would keep their old values.
    ''' </summary>
    Public Sub Reset()
        txtBillNo.Text = ""
        dtpBillDate.Value = Today
        txtCustomerID.Text = ""
        txtCustomerName.Text = ""
        ' Setting -1 can raise cmbProductName_SelectedIndexChanged, which runs its queries again.
        ' The unit, rate and stock boxes are cleared after that, so they end up empty.
        cmbProductName.SelectedIndex = -1
        cmbUnit.Items.Clear()
        cmbUnit.Text = ""
        txtRate.Text = ""
        txtQty.Text = ""
        txtAmount.Text = ""
        txtStock.Text = ""
        DataGridView1.Rows.Clear()
        txtVATPer.Text = ""
        txtSTPer.Text = ""
        txtTotalPayment.Text = ""
        Compute()
        btnSave.Enabled = True
        btnDelete.Enabled = False
        cmbProductName.Focus()
    End Sub

    ''' <summary>
    ''' The product list is the distinct names in Product_Pricing, so only products with at least
    ''' one priced volume can be sold.
    ''' </summary>
    Public Sub FillCombo()
        Try
            Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            conx.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (ProductName) FROM Product_Pricing", conx)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)
            cmbProductName.Items.Clear()
            For Each dr As DataRow In dtable.Rows
                cmbProductName.Items.Add(dr(0).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
    End Sub

    ''' <summary>
    ''' The product's volumes fill the unit list and its Temp_Stock total shows as the stock (0 when
    ''' it has no stock row).
    ''' </summary>
    Private Sub cmbProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProductName.SelectedIndexChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Volume FROM Product_Pricing WHERE ProductName=? order by Volume", con)
            cmd.Parameters.AddWithValue("@ProductName", cmbProductName.Text)
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            ' Units and rate are cleared first so a rate from the previous product is not left
            ' next to the new unit list.
            cmbUnit.Items.Clear()
            cmbUnit.Text = ""
            txtRate.Text = ""
            For Each dr As DataRow In ds.Tables(0).Rows
                cmbUnit.Items.Add(dr(0).ToString)
            Next
            ' The stock shown is the first Temp_Stock row for the name; btnAdd_Click checks
            ' quantities against it.
            cmd = New OleDbCommand("SELECT TotalQuantity FROM Temp_Stock WHERE ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", cmbProductName.Text)
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            If ds.Tables(0).Rows.Count > 0 Then
                txtStock.Text = ds.Tables(0).Rows(0)(0).ToString
            Else
                txtStock.Text = "0"
            End If
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the price of the chosen product at the chosen volume, with Val turning the unit
    ''' text back into the volume number. With no matching row, txtRate keeps its current text.
    ''' </summary>
    Private Sub cmbUnit_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbUnit.SelectedIndexChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Price FROM Product_Pricing WHERE ProductName=? and Volume=?", con)
            cmd.Parameters.AddWithValue("@ProductName", cmbProductName.Text)
            cmd.Parameters.AddWithValue("@Volume", Val(cmbUnit.Text))
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            ' Setting txtRate raises txtQty_TextChanged, so the line amount is recomputed.
            If ds.Tables(0).Rows.Count > 0 Then txtRate.Text = ds.Tables(0).Rows(0)(0).ToString
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged, txtRate.TextChanged
        ' Blank boxes count as 0: rate 250 and quantity 3 give 750, and a blank quantity gives 0.
        txtAmount.Text = (Val(txtRate.Text) * Val(txtQty.Text)).ToString
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' Typed keys other than digits and backspace are swallowed, so quantities are whole
        ' numbers.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A line may take no more than the product's stock less what the bill's lines of that product
    ''' already take.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' A rate is only present once a unit has been picked, hence the unit prompt.
            If Len(Trim(txtRate.Text)) = 0 Then
                MessageBox.Show("Please select unit", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbUnit.Focus()
                Exit Sub
            End If
            If Len(Trim(txtQty.Text)) = 0 Then
                MessageBox.Show("Please enter quantity", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtQty.Focus()
                Exit Sub
            End If
            ' For example, stock 10 with a grid line of 4 of this product leaves 6, so a quantity
            ' of 7 is refused.
            Dim available As Double = Val(txtStock.Text)
            For Each row As DataGridViewRow In DataGridView1.Rows
                ' Cells(0) is the product name and Cells(3) the quantity of each line already
                ' added.
                If row.Cells(0).Value.ToString = cmbProductName.Text Then available -= CDbl(row.Cells(3).Value)
            Next
            If Val(txtQty.Text) > available Then
                MessageBox.Show("Quantity is more than the stock (" & available & " left)", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtQty.Focus()
                Exit Sub
            End If
            ' The column order is name, unit, rate, quantity, amount, and Compute and
            ' btnSave_Click read the cells by these positions. Unit and quantity are stored as
            ' whole numbers.
            DataGridView1.Rows.Add(cmbProductName.Text, CInt(Val(cmbUnit.Text)), Val(txtRate.Text), CInt(Val(txtQty.Text)), Val(txtAmount.Text))
            Compute()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sub total is the sum of the line amounts; VAT and ST are percents of it; the due is the grand
    ''' total less the payment.
    ''' </summary>
    Public Sub Compute()
        ' For example, lines of 600 and 400 make 1000. VAT 5 and ST 2 give 50 and 20, a grand
        ' total of 1070, and a payment of 500 leaves 570 due. Blank boxes count as 0.
        Dim subTotal As Double = 0
        For Each row As DataGridViewRow In DataGridView1.Rows
            subTotal += CDbl(row.Cells(4).Value)
        Next
        Dim vat As Double = subTotal * Val(txtVATPer.Text) / 100
        Dim st As Double = subTotal * Val(txtSTPer.Text) / 100
        txtSubTotal.Text = subTotal.ToString
        txtVATAmount.Text = vat.ToString
        txtSTAmount.Text = st.ToString
        txtGrandTotal.Text = (subTotal + vat + st).ToString
        txtPaymentDue.Text = (subTotal + vat + st - Val(txtTotalPayment.Text)).ToString
    End Sub

    ''' <summary>
    ''' Any change to a percent or to the payment recomputes every total.
    ''' </summary>
    Private Sub txtVATPer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVATPer.TextChanged, txtSTPer.TextChanged, txtTotalPayment.TextChanged
        Compute()
    End Sub

    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click
        frmCustomerRecord2.GetData()
        frmCustomerRecord2.Show()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' A customer and at least one line are needed before anything is written.
            If Len(Trim(txtCustomerID.Text)) = 0 Then
                MessageBox.Show("Please select customer", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                btnSelectCustomer.Focus()
                Exit Sub
            End If
            If DataGridView1.Rows.Count = 0 Then
                MessageBox.Show("Please add product to the bill", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbProductName.Focus()
                Exit Sub
            End If
            ' The bill number is made only at save time, from "S-" and
            ' frmBeeKeeper.GetUniqueKey(6), and is not checked against existing Sales rows here.
            txtBillNo.Text = "S-" & frmBeeKeeper.GetUniqueKey(6)
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The eleven values are bound to the ? marks by position, so the parameters below must
            ' keep this column order.
            cmd = New OleDbCommand("insert into Sales(BillNo, BillDate, CustomerID, SubTotal, VATPer, VATAmount, STPer, STAmount, GrandTotal, TotalPayment, PaymentDue) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            cmd.Parameters.AddWithValue("@BillDate", dtpBillDate.Value.Date)
            cmd.Parameters.AddWithValue("@CustomerID", txtCustomerID.Text)
            ' The totals are read back from the boxes through Val, so the stored figures are those
            ' Compute last displayed.
            cmd.Parameters.AddWithValue("@SubTotal", Val(txtSubTotal.Text))
            cmd.Parameters.AddWithValue("@VATPer", Val(txtVATPer.Text))
            cmd.Parameters.AddWithValue("@VATAmount", Val(txtVATAmount.Text))
            cmd.Parameters.AddWithValue("@STPer", Val(txtSTPer.Text))
            cmd.Parameters.AddWithValue("@STAmount", Val(txtSTAmount.Text))
            cmd.Parameters.AddWithValue("@GrandTotal", Val(txtGrandTotal.Text))
            cmd.Parameters.AddWithValue("@TotalPayment", Val(txtTotalPayment.Text))
            cmd.Parameters.AddWithValue("@PaymentDue", Val(txtPaymentDue.Text))
            cmd.ExecuteNonQuery()
            ' Each grid line becomes one ProductSold row and takes its quantity off that product's
            ' Temp_Stock total, so two lines of one product subtract twice.
            For Each row As DataGridViewRow In DataGridView1.Rows
                cmd = New OleDbCommand("insert into ProductSold(BillNo, ProductName, Quantity, Rate, Unit, Amount) VALUES (?, ?, ?, ?, ?, ?)", con)
                cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
                ' The parameters follow the insert's column order, not the grid's: quantity is
                ' Cells(3), rate Cells(2) and unit Cells(1).
                cmd.Parameters.AddWithValue("@ProductName", row.Cells(0).Value)
                cmd.Parameters.AddWithValue("@Quantity", row.Cells(3).Value)
                cmd.Parameters.AddWithValue("@Rate", row.Cells(2).Value)
                cmd.Parameters.AddWithValue("@Unit", row.Cells(1).Value)
                cmd.Parameters.AddWithValue("@Amount", row.Cells(4).Value)
                cmd.ExecuteNonQuery()
                ' A product with no Temp_Stock row matches nothing here, so no stock row is
                ' created for it.
                cmd = New OleDbCommand("update Temp_Stock set TotalQuantity = TotalQuantity - ? where ProductName=?", con)
                cmd.Parameters.AddWithValue("@Quantity", row.Cells(3).Value)
                cmd.Parameters.AddWithValue("@ProductName", row.Cells(0).Value)
                cmd.ExecuteNonQuery()
            Next
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save stays off after a success until New Record, so the bill is not stored twice.
            btnSave.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteRecord()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The bill's stored lines give their quantities back to Temp_Stock before the lines and the
    ''' bill are removed.
    ''' </summary>
    Public Sub DeleteRecord()
        ' The stock given back comes from the stored ProductSold lines, not the grid, so it
        ' matches what was saved.
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT ProductName, Quantity FROM ProductSold WHERE BillNo=?", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            For Each dr As DataRow In ds.Tables(0).Rows
                cmd = New OleDbCommand("update Temp_Stock set TotalQuantity = TotalQuantity + ? where ProductName=?", con)
                cmd.Parameters.AddWithValue("@Quantity", dr(1))
                cmd.Parameters.AddWithValue("@ProductName", dr(0))
                cmd.ExecuteNonQuery()
            Next
            ' Lines go before the bill row, and the success message depends only on the Sales
            ' delete's row count.
            cmd = New OleDbCommand("delete from ProductSold where BillNo=?", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from Sales where BillNo=?", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            If cmd.ExecuteNonQuery > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reset runs whether or not a bill was found, clearing the form for a new bill.
            Reset()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, refreshes frmSalesRecord's grid and shows it.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmSalesRecord.GetData()
        frmSalesRecord.Show()
    End Sub
End Class
