Imports System.Data.OleDb
''' <summary>
''' An equipment sale, a bill: an EquiSales row and an EquiProductSold row per line. The hidden
''' txtCustomerID holds the customer picked in frmCustomerRecord3.
''' </summary>
Public Class frmEquiSales
    ''' <summary>
    ''' Each database method sets con, cmd, adp and ds afresh before using them.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Returns the form to an empty, unsaved bill. The grid's rows are added by hand in
    ''' btnAdd_Click, so Rows.Clear empties them. The final Compute sets every total to 0, even if
    ''' the percent and payment boxes were already empty and so raised no TextChanged.
    ''' </summary>
    Public Sub Reset()
        txtBillNo.Text = ""
        dtpBillDate.Value = Today
        txtCustomerID.Text = ""
        txtCustomerName.Text = ""
        ResetLine()
        dataGridView1.Rows.Clear()
        txtVATPer.Text = ""
        txtSTPer.Text = ""
        txtTotalPayment.Text = ""
        Compute()
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnSelectCustomer.Focus()
    End Sub

    ''' <summary>
    ''' Clears only the entry line, and the order matters. Dropping the selection can rerun the
    ''' product lookup, and clearing txtRate and txtQty reruns txtRateQty_TextChanged, which writes
    ''' 0 into txtAmount. So txtAmount and txtStock are cleared after them.
    ''' </summary>
    Private Sub ResetLine()
        cmbProductName.SelectedIndex = -1
        txtRate.Text = ""
        txtQty.Text = ""
        txtAmount.Text = ""
        txtStock.Text = ""
    End Sub

    ''' <summary>
    ''' Fills the drop-down with each distinct equipment name in equiProduct_Pricing. Items.Clear
    ''' comes first so a repeated call does not double the list.
    ''' </summary>
    Public Sub FillCombo()
        Try
            Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            conx.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (ProductName) FROM equiProduct_Pricing", conx)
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

    Private Sub frmEquiSales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
    End Sub

    ''' <summary>
    ''' The rate is the equipment's price and the stock its EquiTemp_Stock total (0 with no row).
    ''' </summary>
    Private Sub cmbProductName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbProductName.SelectedIndexChanged
        Try
            ' Both lookups share one open connection. A name with no pricing row leaves the rate
            ' blank, and when several rows match the first wins. Setting txtRate here also reruns
            ' the line amount.
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Price FROM equiProduct_Pricing WHERE ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", cmbProductName.Text)
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            txtRate.Text = If(ds.Tables(0).Rows.Count > 0, ds.Tables(0).Rows(0)(0).ToString, "")
            cmd = New OleDbCommand("SELECT TotalQuantity FROM EquiTemp_Stock WHERE ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", cmbProductName.Text)
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            txtStock.Text = If(ds.Tables(0).Rows.Count > 0, ds.Tables(0).Rows(0)(0).ToString, "0")
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub txtRateQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRate.TextChanged, txtQty.TextChanged
        ' Val reads the leading number of each box and gives 0 for an empty one. A rate of "12.5"
        ' and a quantity of "4" give "50", and a blank quantity gives "0".
        txtAmount.Text = (Val(txtRate.Text) * Val(txtQty.Text)).ToString
    End Sub

    ''' <summary>
    ''' Sub total is the sum of the lines' amounts; VAT and ST are percents of it.
    ''' </summary>
    Public Sub Compute()
        ' With lines of 100 and 150, a VAT of 5 and an ST of 2, the sub total is 250, VAT 12.5 and
        ' ST 5, so the grand total is 267.5. A payment of 100 then leaves 167.5 due.
        Dim subTotal As Double = 0
        For Each row As DataGridViewRow In dataGridView1.Rows
            subTotal += CDbl(row.Cells("colAmount").Value)
        Next
        Dim vat As Double = Math.Round(subTotal * Val(txtVATPer.Text) / 100, 2)
        Dim st As Double = Math.Round(subTotal * Val(txtSTPer.Text) / 100, 2)
        txtSubTotal.Text = subTotal.ToString
        txtVATAmount.Text = vat.ToString
        txtSTAmount.Text = st.ToString
        txtGrandTotal.Text = (subTotal + vat + st).ToString
        txtPaymentDue.Text = (subTotal + vat + st - Val(txtTotalPayment.Text)).ToString
    End Sub

    ''' <summary>
    ''' Editing either percent or the payment recomputes every total from the grid.
    ''' </summary>
    Private Sub txtTotals_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVATPer.TextChanged, txtSTPer.TextChanged, txtTotalPayment.TextChanged
        Compute()
    End Sub

    ''' <summary>
    ''' A line may take at most the stock less what the bill's lines of that equipment already take.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If Len(Trim(cmbProductName.Text)) = 0 Then
            MessageBox.Show("Please select equipment", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cmbProductName.Focus()
            Exit Sub
        End If
        If Len(Trim(txtQty.Text)) = 0 Then
            MessageBox.Show("Please enter quantity", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtQty.Focus()
            Exit Sub
        End If
        ' With 10 in stock and a line of 4 already on the bill for the same equipment, available
        ' is 6. A quantity of 7 is then refused with "Only 6 left in stock".
        Dim available As Double = Val(txtStock.Text)
        For Each row As DataGridViewRow In dataGridView1.Rows
            If row.Cells("colProductName").Value.ToString = cmbProductName.Text Then available -= CDbl(row.Cells("colQuantity").Value)
        Next
        If Val(txtQty.Text) > available Then
            MessageBox.Show("Only " & available & " left in stock", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtQty.Focus()
            Exit Sub
        End If
        ' Values go in by column position as name, rate, quantity and amount. The grid's columns
        ' must stay in that order for Compute and btnSave_Click, which read them by name. The
        ' amount is worked out again from the boxes rather than read from txtAmount.
        dataGridView1.Rows.Add(cmbProductName.Text, Val(txtRate.Text), CInt(Val(txtQty.Text)), Val(txtRate.Text) * Val(txtQty.Text))
        Compute()
        ResetLine()
        cmbProductName.Focus()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Reloads the full customer list before showing it, because frmCustomerRecord3 hides itself
    ''' after a pick and its Load does not run again.
    ''' </summary>
    Private Sub btnSelectCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectCustomer.Click
        frmCustomerRecord3.GetData()
        frmCustomerRecord3.Show()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The customer ID is filled by picking a row in frmCustomerRecord3, and an empty one
            ' stops the save.
            If Len(Trim(txtCustomerID.Text)) = 0 Then
                MessageBox.Show("Please select customer", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                btnSelectCustomer.Focus()
                Exit Sub
            End If
            If dataGridView1.Rows.Count = 0 Then
                MessageBox.Show("Please add equipment to the bill", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbProductName.Focus()
                Exit Sub
            End If
            ' Each save gets a new bill number: "ES-" followed by what
            ' frmBeeKeeper.GetUniqueKey(6) returns. It is kept in txtBillNo, which DeleteRecord
            ' uses to find the bill.
            txtBillNo.Text = "ES-" & frmBeeKeeper.GetUniqueKey(6)
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The parameters are added in the order of the column list, since OleDb fills the ?
            ' marks by position.
            cmd = New OleDbCommand("insert into EquiSales(BillNo, BillDate, CustomerID, SubTotal, VATPer, VATAmount, STPer, STAmount, GrandTotal, TotalPayment, PaymentDue) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            cmd.Parameters.AddWithValue("@BillDate", dtpBillDate.Value.Date)
            cmd.Parameters.AddWithValue("@CustomerID", txtCustomerID.Text)
            cmd.Parameters.AddWithValue("@SubTotal", Val(txtSubTotal.Text))
            cmd.Parameters.AddWithValue("@VATPer", Val(txtVATPer.Text))
            cmd.Parameters.AddWithValue("@VATAmount", Val(txtVATAmount.Text))
            cmd.Parameters.AddWithValue("@STPer", Val(txtSTPer.Text))
            cmd.Parameters.AddWithValue("@STAmount", Val(txtSTAmount.Text))
            cmd.Parameters.AddWithValue("@GrandTotal", Val(txtGrandTotal.Text))
            cmd.Parameters.AddWithValue("@TotalPayment", Val(txtTotalPayment.Text))
            cmd.Parameters.AddWithValue("@PaymentDue", Val(txtPaymentDue.Text))
            cmd.ExecuteNonQuery()
            ' For each grid line, one EquiProductSold row is inserted under the bill number. That
            ' line's quantity is then taken off its equipment's EquiTemp_Stock total, so a line of
            ' 3 lowers the total by 3.
            For Each row As DataGridViewRow In dataGridView1.Rows
                cmd = New OleDbCommand("insert into EquiProductSold(BillNo, ProductName, Quantity, Rate, Amount) VALUES (?, ?, ?, ?, ?)", con)
                cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
                cmd.Parameters.AddWithValue("@ProductName", row.Cells("colProductName").Value)
                cmd.Parameters.AddWithValue("@Quantity", row.Cells("colQuantity").Value)
                cmd.Parameters.AddWithValue("@Rate", row.Cells("colRate").Value)
                cmd.Parameters.AddWithValue("@Amount", row.Cells("colAmount").Value)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("update EquiTemp_Stock set TotalQuantity = TotalQuantity - ? where ProductName=?", con)
                cmd.Parameters.AddWithValue("@Quantity", row.Cells("colQuantity").Value)
                cmd.Parameters.AddWithValue("@ProductName", row.Cells("colProductName").Value)
                cmd.ExecuteNonQuery()
            Next
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Turning Save off after a good save stops a second click from inserting the bill
            ' again; Reset turns it back on.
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
    ''' The stored lines give their quantities back to EquiTemp_Stock before the bill and its lines
    ''' are removed.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' Quantities come from the stored lines under txtBillNo, not from the grid. A stored
            ' line of 3 therefore adds 3 back to its equipment even after the grid has been
            ' cleared.
            cmd = New OleDbCommand("select ProductName, Quantity from EquiProductSold where BillNo=?", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            ds = New DataSet
            adp = New OleDbDataAdapter(cmd)
            adp.Fill(ds)
            For Each dr As DataRow In ds.Tables(0).Rows
                cmd = New OleDbCommand("update EquiTemp_Stock set TotalQuantity = TotalQuantity + ? where ProductName=?", con)
                cmd.Parameters.AddWithValue("@Quantity", dr("Quantity"))
                cmd.Parameters.AddWithValue("@ProductName", dr("ProductName"))
                cmd.ExecuteNonQuery()
            Next
            ' The quantities are read before this delete because the line rows can no longer be
            ' found afterwards.
            cmd = New OleDbCommand("delete from EquiProductSold where BillNo=?", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            cmd.ExecuteNonQuery()
            cmd = New OleDbCommand("delete from EquiSales where BillNo=?", con)
            cmd.Parameters.AddWithValue("@BillNo", txtBillNo.Text)
            If cmd.ExecuteNonQuery > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' Reset runs whether or not a bill was found, leaving an empty form.
            Reset()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This form is cleared before frmequiSalesRecord is reloaded and shown.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmequiSalesRecord.GetData()
        frmequiSalesRecord.Show()
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' Chr(48) to Chr(57) are the digits 0 to 9 and Chr(8) is backspace. Any other typed key is
        ' dropped, so typed quantities are whole numbers.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub
End Class
