Imports System.Data.OleDb
''' <summary>
''' Entry form for one equiProduct_Pricing row, keyed by the equipment name.
''' </summary>
Public Class frmEquipmentPricing
    ''' <summary>
    ''' Each database method sets con and cmd afresh; rdr holds the reader from the duplicate-name
    ''' check.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Puts the form into new-entry mode. Save is enabled, Delete and Update are off, and focus
    ''' goes to the name box.
    ''' </summary>
    Public Sub Reset()
        txtProductName.Text = ""
        txtPrice.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        txtProductName.Focus()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Checks the name, then the price, and stops at the first empty one with a message and focus
    ''' on that box. Trim makes a box of spaces count as empty. Save and Update both call it before
    ''' touching the database.
    ''' </summary>
    Private Function CheckFields() As Boolean
        If Len(Trim(txtProductName.Text)) = 0 Then
            MessageBox.Show("Please enter equipment name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtProductName.Focus()
            Return False
        End If
        If Len(Trim(txtPrice.Text)) = 0 Then
            MessageBox.Show("Please enter price", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPrice.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' Looks for an exact name match first. If one exists, the name box is cleared and
            ' nothing is inserted, so this form never adds a second price row for a name.
            cmd = New OleDbCommand("select ProductName from equiProduct_Pricing where ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                MessageBox.Show("Equipment Name Already Exists", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtProductName.Text = ""
                txtProductName.Focus()
                rdr.Close()
                Exit Sub
            End If
            ' Price comes before ProductName in the column list to match the order in which
            ' AddParameters adds the values.
            cmd = New OleDbCommand("insert into equiProduct_Pricing(Price, ProductName) VALUES (?, ?)", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save turns itself off after a good insert, so a second click cannot add the row
            ' again until Reset.
            btnSave.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The values bind to the ? marks by position, with the name last for both the insert and the
    ''' update's WHERE clause.
    ''' </summary>
    Private Sub AddParameters()
        cmd.Parameters.AddWithValue("@Price", Val(txtPrice.Text))
        cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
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
    ''' Deletes by the name in the box. ExecuteNonQuery returns the number of rows removed, so 0
    ''' means no equipment had that name. Reset follows either way.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("delete from equiProduct_Pricing where ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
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
            ' The name is the key here. Only the price of the row whose name matches the box
            ' changes, and a name that matches nothing changes no row.
            cmd = New OleDbCommand("Update equiProduct_Pricing set Price=? where ProductName=?", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            btnUpdate_record.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, then reloads and shows frmequiProductRecord.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmequiProductRecord.GetData()
        frmequiProductRecord.Show()
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Digits and a single "." get through; control keys such as backspace pass straight through.
        If Char.IsControl(e.KeyChar) Then Return
        ' txt is the text as it will be once the key replaces the selection. With "12.5" in the
        ' box and ".5" selected, txt is "12" and a new "." is accepted; with nothing selected, a
        ' second "." is refused.
        Dim txt As String = txtPrice.Text.Remove(txtPrice.SelectionStart, txtPrice.SelectionLength)
        If Not Char.IsDigit(e.KeyChar) AndAlso (e.KeyChar <> "."c OrElse txt.Contains(".")) Then
            e.Handled = True
        End If
    End Sub
End Class
