Imports System.Data.OleDb
''' <summary>
''' Entry form for one Customer row. The customer ID is generated on Save, as frmBeeKeeper
''' generates a beekeeper's.
''' </summary>
Public Class frmcustomer
    ''' <summary>
    ''' con and cmd are shared by the handlers. Each handler assigns a new connection and command,
    ''' and AddParameters adds its values to whichever command cmd holds when it is called.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Clears every field, including the ID. Delete and Update are disabled because both act on the
    ''' ID in txtCustomerID, which this empties, so only Save is available for a new customer.
    ''' </summary>
    Public Sub Reset()
        txtCustomerID.Text = ""
        txtCustomerName.Text = ""
        txtAddress.Text = ""
        txtCity.Text = ""
        txtContactNo.Text = ""
        txtNotes.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        txtCustomerName.Focus()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Only the name is required. The other fields may be left empty and are stored as empty
    ''' strings.
    ''' </summary>
    Private Function CheckFields() As Boolean
        If Len(Trim(txtCustomerName.Text)) = 0 Then
            MessageBox.Show("Please enter customer name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtCustomerName.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Not CheckFields() Then Exit Sub
            ' A new ID is made on each Save: "C-" followed by what frmBeeKeeper.GetUniqueKey(6)
            ' returns. It is written into txtCustomerID before the parameters are added, so the
            ' insert picks it up as its sixth value.
            txtCustomerID.Text = "C-" & frmBeeKeeper.GetUniqueKey(6)
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("insert into Customer(CustomerName, Address, City, ContactNo, Notes, CustomerID) VALUES (?, ?, ?, ?, ?, ?)", con)
            ' AddParameters must run after cmd is created because it adds to cmd. Its order must
            ' match the six ? marks in the insert.
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save is disabled after a success, so a second click cannot insert the same customer
            ' again under a newly made ID.
            btnSave.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The values bind to the ? marks by position, with the ID last for both the insert and the
    ''' update's WHERE clause.
    ''' </summary>
    Private Sub AddParameters()
        cmd.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text)
        cmd.Parameters.AddWithValue("@Address", txtAddress.Text)
        cmd.Parameters.AddWithValue("@City", txtCity.Text)
        cmd.Parameters.AddWithValue("@ContactNo", txtContactNo.Text)
        cmd.Parameters.AddWithValue("@Notes", txtNotes.Text)
        cmd.Parameters.AddWithValue("@CustomerID", txtCustomerID.Text)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' The delete runs only when the user answers Yes.
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteRecord()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by the ID in txtCustomerID. The row count from ExecuteNonQuery picks the message:
    ''' above 0 means a row was removed, and 0 means no customer had that ID. Reset runs in both
    ''' cases and clears the form.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("delete from Customer where CustomerID=?", con)
            cmd.Parameters.AddWithValue("@CustomerID", txtCustomerID.Text)
            If cmd.ExecuteNonQuery > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Reset()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The ID is not in the SET list, so it cannot be changed here. It only selects the
            ' row, through the sixth value added by AddParameters.
            cmd = New OleDbCommand("Update Customer set CustomerName=?, Address=?, City=?, ContactNo=?, Notes=? where CustomerID=?", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Update is disabled after a success, so the same change is not sent again by another
            ' click.
            btnUpdate_record.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reset runs first so this form holds no old customer. frmCustomerRecord.GetData is then
    ''' called before the form is shown, so the list is refreshed when it appears.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmCustomerRecord.GetData()
        frmCustomerRecord.Show()
    End Sub

    Private Sub txtContactNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContactNo.KeyPress
        ' Only digits and Backspace get through, so spaces, plus signs or dashes cannot be typed
        ' into the contact number.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub
End Class
