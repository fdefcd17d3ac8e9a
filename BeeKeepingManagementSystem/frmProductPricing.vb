Imports System.Data.OleDb
''' <summary>
''' Entry form for one Product_Pricing row. The hidden txtID holds the row's ID.
''' </summary>
Public Class frmProductPricing
    ''' <summary>
    ''' FillCombo refills adp, ds and dtable on every call, so they hold only the most recent
    ''' product list load.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    ''' <summary>
    ''' cmd is a field rather than a local so that AddParameters can add values to whichever insert
    ''' or update command the calling handler has just built. Each save, update and delete replaces
    ''' both it and con.
    ''' </summary>
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Returns the form to new-record mode: all fields blank, Save on, and Update and Delete off.
    ''' Both of those act on the ID in txtID, which is now empty.
    ''' </summary>
    Public Sub Reset()
        txtID.Text = ""
        cmbProductName.Text = ""
        cmbProductName.SelectedIndex = -1
        txtVolume.Text = ""
        txtPrice.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        cmbProductName.Focus()
    End Sub

    ''' <summary>
    ''' Lists every distinct product name from the Product table. Clearing the items first means a
    ''' repeat call replaces the list rather than doubling it. On a failure the message is shown and
    ''' the combo keeps whatever it held at that point.
    ''' </summary>
    Public Sub FillCombo()
        Try
            Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            conx.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (ProductName) FROM Product", conx)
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

    Private Sub frmProductPricing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Stops at the first field that is blank after trimming, names it and focuses it. It only
    ''' tests that each field has something in it; Val turns volume and price into numbers later.
    ''' </summary>
    Private Function CheckFields() As Boolean
        If Len(Trim(cmbProductName.Text)) = 0 Then
            MessageBox.Show("Please select product", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cmbProductName.Focus()
            Return False
        End If
        If Len(Trim(txtVolume.Text)) = 0 Then
            MessageBox.Show("Please enter volume", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtVolume.Focus()
            Return False
        End If
        If Len(Trim(txtPrice.Text)) = 0 Then
            MessageBox.Show("Please enter price", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPrice.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The values bind to the ? marks by position; the update adds the ID after them.
    ''' </summary>
    Private Sub AddParameters()
        cmd.Parameters.AddWithValue("@ProductName", cmbProductName.Text)
        ' Val reads the leading number and gives 0 when there is none, e.g. "12.5" gives 12.5 and
        ' "." gives 0.
        cmd.Parameters.AddWithValue("@Volume", Val(txtVolume.Text))
        cmd.Parameters.AddWithValue("@Price", Val(txtPrice.Text))
    End Sub

    ''' <summary>
    ''' Inserts a new row with the checked values. The new row's ID is not read back into txtID.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("insert into Product_Pricing(ProductName, Volume, Price) VALUES (?, ?, ?)", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save is switched off after a success so a second click cannot insert the same values
            ' again; New Record turns it back on.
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
    ''' Removes the row whose ID is in txtID. When that ID matches no row, nothing is deleted and
    ''' "No record found" is shown. Reset runs in both cases, so the form ends in new-record mode.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("delete from Product_Pricing where ID=?", con)
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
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
            cmd = New OleDbCommand("Update Product_Pricing set ProductName=?, Volume=?, Price=? where ID=?", con)
            AddParameters()
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Only Update is switched off. txtID still holds the same ID, so Delete still acts on
            ' the row just updated.
            btnUpdate_record.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, refreshes frmProductRecord's grid and shows it. A row-header click there
    ''' writes the chosen row back into this form in edit mode.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmProductRecord.GetData()
        frmProductRecord.Show()
    End Sub

    Private Sub txtVolume_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtVolume.KeyPress
        ' Typed keys other than digits and backspace are swallowed, so no decimal point or sign
        ' can be typed into the volume.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtPrice_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPrice.KeyPress
        ' Digits and a single "." get through; control keys such as backspace pass straight through.
        If Char.IsControl(e.KeyChar) Then Return
        ' txt is the text as it will be once the selection is replaced, so overtyping a selected
        ' "." does not block a new one. For example, "1.5" with ".5" selected leaves "1", and "."
        ' is then let through.
        Dim txt As String = txtPrice.Text.Remove(txtPrice.SelectionStart, txtPrice.SelectionLength)
        If Not Char.IsDigit(e.KeyChar) AndAlso (e.KeyChar <> "."c OrElse txt.Contains(".")) Then
            e.Handled = True
        End If
    End Sub
End Class
