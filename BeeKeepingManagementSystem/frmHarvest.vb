' A Windows form records honey harvests in an Access database through OLE DB, where each entry has
' an apiary, date, product, quantity, moisture percentage, nectar source and comment. On load, the
' apiary and product drop-downs are filled from their tables. Choosing an apiary name looks up
' that apiary's ID into txtApiaryID, and saving or updating requires that ID. Save inserts a
' Harvest row, while Update and Delete act on the row whose ID is in txtID. Each database action
' opens its own connection with the same connection string and closes it in Finally.
Imports System.Data
Imports System.Data.OleDb
Public Class frmHarvest
    ''' <summary>
    ''' These fields are shared by the methods below, and each call replaces them with new objects,
    ''' so they hold only the latest connection, command, adapter or result.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' Clears the inputs for a new entry and leaves only Save enabled, so Delete and Update stay
    ''' off until something enables them again.
    ''' </summary>
    Public Sub Reset()
        txtApiaryID.Text = ""
        dtpDate.Value = Today
        cmbApiaryName.Text = ""
        ' If an apiary was selected, this raises cmbApiaryName_SelectedIndexChanged, which empties
        ' txtApiaryID before it queries with the now-empty name.
        cmbApiaryName.SelectedIndex = -1
        txtMoisturePer.Text = ""
        txtNectarSource.Text = ""
        cmbProduct.Text = ""
        cmbProduct.SelectedIndex = -1
        txtQty.Text = ""
        txtComment.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        cmbApiaryName.Focus()
    End Sub
    ''' <summary>
    ''' Loads each distinct apiary name into the apiary drop-down from the single result table.
    ''' Clearing the items first keeps repeated calls from duplicating names. On failure, the error
    ''' is shown, the list may be empty or partial, and the connection is still closed.
    ''' </summary>
    Public Sub FillCombo()
        Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            conx.Open()

            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (Apiary_Name) FROM Apiary", conx)

            ds = New DataSet("ds")
            adp.Fill(ds)

            dtable = ds.Tables(0)
            Dim dr As DataRow

            cmbApiaryName.Items.Clear()
            For Each dr In dtable.Rows
                cmbApiaryName.Items.Add(dr(0).ToString)
            Next dr

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conx.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the product drop-down the same way from Product. Save and Update only check that the
    ''' product text is not blank, so a typed name that is not in this list is still accepted.
    ''' </summary>
    Public Sub FillCombo1()
        Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            conx.Open()

            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (ProductName) FROM Product", conx)

            ds = New DataSet("ds")
            adp.Fill(ds)

            dtable = ds.Tables(0)
            Dim dr As DataRow

            cmbProduct.Items.Clear()
            For Each dr In dtable.Rows
                cmbProduct.Items.Add(dr(0).ToString)
            Next dr

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            conx.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills both lookup lists before the user can pick anything, each over its own short-lived
    ''' connection.
    ''' </summary>
    Private Sub frmHarvest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
        FillCombo1()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Checks run in form order and stop at the first empty field, moving focus there.
            ' The apiary must be one of the list with its ID found. Nectar source and comment may
            ' be left blank.
            If Len(Trim(cmbApiaryName.Text)) = 0 OrElse Len(Trim(txtApiaryID.Text)) = 0 OrElse Not cmbApiaryName.Items.Contains(cmbApiaryName.Text) Then
                MessageBox.Show("Please select apiary", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbApiaryName.Focus()
                Return
            End If

            If Len(Trim(cmbProduct.Text)) = 0 Then
                MessageBox.Show("Please select product", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbProduct.Focus()
                Return
            End If
            If Len(Trim(txtQty.Text)) = 0 Then
                MessageBox.Show("Please enter quantity", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtQty.Focus()
                Return
            End If
            If Len(Trim(txtMoisturePer.Text)) = 0 Then
                MessageBox.Show("Please enter moisture %", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtMoisturePer.Focus()
                Return
            End If
            ' The connection is opened only after every check has passed.
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' OLE DB matches "?" placeholders by position, not by name, so the parameters below
            ' must be added in the same order as the column list.
            Dim strsql As String = "insert into Harvest(ApiaryID, Harvest_Date, ProductName, Quantity, Nectar_Source, MoisturePer, Comments) VALUES (?, ?, ?, ?, ?, ?, ?)"
            cmd = New OleDbCommand(strsql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ApiaryID", txtApiaryID.Text)
            ' Only the date part is stored, and the picker's time of day is dropped.
            cmd.Parameters.AddWithValue("@Harvest_Date", dtpDate.Value.Date)
            cmd.Parameters.AddWithValue("@ProductName", cmbProduct.Text)
            ' Val takes the leading number of the text, for example "12" gives 12 and "12abc"
            ' gives 12. A blank field cannot reach this line because of the checks above.
            cmd.Parameters.AddWithValue("@Quantity", Val(txtQty.Text))
            cmd.Parameters.AddWithValue("@Nectar_Source", txtNectarSource.Text)
            cmd.Parameters.AddWithValue("@MoisturePer", Val(txtMoisturePer.Text))
            cmd.Parameters.AddWithValue("@Comments", txtComment.Text)
            ' Runs the insert, and the returned reader is not kept.
            cmd.ExecuteReader()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' With Save disabled, a second click cannot insert the same entry again until Reset
            ' enables it.
            btnSave.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Nothing when a check stops the first save.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes only after the user answers Yes, and any other answer leaves the row untouched.
    ''' </summary>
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
    ''' Deletes the Harvest row whose ID is in txtID. ExecuteNonQuery returns the number of rows
    ''' removed, so 0 means no row had that ID, for example an empty or stale txtID. Both outcomes
    ''' end in Reset, which clears the form and disables Delete and Update.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            Dim NumOfRec As Integer = 0
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            Dim strsql As String = "delete from Harvest where ID=?"
            cmd = New OleDbCommand(strsql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            NumOfRec = cmd.ExecuteNonQuery
            If NumOfRec > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Reset()
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Reset()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same input checks as Save, then rewrites every column of the row identified by
    ''' txtID.
    ''' </summary>
    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Try
            If Len(Trim(cmbApiaryName.Text)) = 0 OrElse Len(Trim(txtApiaryID.Text)) = 0 OrElse Not cmbApiaryName.Items.Contains(cmbApiaryName.Text) Then
                MessageBox.Show("Please select apiary", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbApiaryName.Focus()
                Return
            End If

            If Len(Trim(cmbProduct.Text)) = 0 Then
                MessageBox.Show("Please select product", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbProduct.Focus()
                Return
            End If
            If Len(Trim(txtQty.Text)) = 0 Then
                MessageBox.Show("Please enter quantity", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtQty.Focus()
                Return
            End If
            If Len(Trim(txtMoisturePer.Text)) = 0 Then
                MessageBox.Show("Please enter moisture %", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtMoisturePer.Focus()
                Return
            End If
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' The ID placeholder comes last in the statement, so its parameter must be added last.
            Dim strsql = "Update Harvest set ApiaryID=?, Harvest_Date=?, ProductName=?, Quantity=?, Nectar_Source=?, MoisturePer=?, Comments=? where ID=?"
            cmd = New OleDbCommand(strsql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ApiaryID", txtApiaryID.Text)
            cmd.Parameters.AddWithValue("@Harvest_Date", dtpDate.Value.Date)
            cmd.Parameters.AddWithValue("@ProductName", cmbProduct.Text)
            cmd.Parameters.AddWithValue("@Quantity", Val(txtQty.Text))
            cmd.Parameters.AddWithValue("@Nectar_Source", txtNectarSource.Text)
            cmd.Parameters.AddWithValue("@MoisturePer", Val(txtMoisturePer.Text))
            cmd.Parameters.AddWithValue("@Comments", txtComment.Text)
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Only Update is disabled here, and Save and Delete keep their current state.
            btnUpdate_record.Enabled = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Nothing when a check stops the first update.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, then has the frmHarvestRecord default instance load its data before it is
    ''' shown.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmHarvestRecord.GetData()
        frmHarvestRecord.Show()
    End Sub

    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        ' Chr(48) to Chr(57) are the characters "0" to "9" and Chr(8) is Backspace. Every other
        ' key is swallowed, so only whole non-negative numbers can be typed.
        If ((e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8)) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Finds the ID of the chosen apiary. The ID box is cleared first, so a failed lookup never
    ''' leaves the previous apiary's ID behind.
    ''' </summary>
    Private Sub cmbApiaryName_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbApiaryName.SelectedIndexChanged
        Try
            txtApiaryID.Text = ""
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            cmd = con.CreateCommand
            cmd.CommandText = "SELECT ID FROM Apiary WHERE Apiary_Name= ?"
            cmd.Parameters.AddWithValue("@Apiary_Name", cmbApiaryName.Text)

            rdr = cmd.ExecuteReader()
            If rdr.Read Then
                ' If no Apiary row has this name, txtApiaryID stays empty. If several rows share
                ' the name, the first one returned is used.
                txtApiaryID.Text = rdr.GetString(0)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The reader may come from an earlier call or be Nothing if the query failed, which is
            ' why it is checked before closing.
            If Not rdr Is Nothing Then
                rdr.Close()
            End If

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Limits the moisture field to a decimal number with at most two digits after the point.
    ''' Control keys such as Backspace pass through unchecked.
    ''' </summary>
    Private Sub txtMoisturePer_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles txtMoisturePer.KeyPress
        Dim ch As Char = e.KeyChar
        If Char.IsControl(ch) Then
            Return
        End If
        If Char.IsDigit(ch) OrElse (ch = "."c) Then
            Dim txt As String = txtMoisturePer.Text
            Dim start As Integer = txtMoisturePer.SelectionStart
            Dim len As Integer = txtMoisturePer.SelectionLength
            ' Builds the text as it would read once the key replaces the current selection, so the
            ' checks test the result rather than the key alone.
            txt = txt.Substring(0, start) & ch & txt.Substring(start + len)
            Dim tmpInt As Integer = 0
            If Integer.TryParse(txt, tmpInt) AndAlso txt.Length > 16 Then
                e.Handled = True
            Else
                ' A second "." or a third decimal digit is dropped.
                If txt.IndexOf("."c) <> txt.LastIndexOf("."c) OrElse (txt.IndexOf("."c) >= 0 AndAlso txt.IndexOf("."c) < txt.Length - 3) Then
                    e.Handled = True
                End If
            End If
        Else
            ' Letters, signs and any other printable characters are never accepted.
            e.Handled = True
        End If
    End Sub
End Class
