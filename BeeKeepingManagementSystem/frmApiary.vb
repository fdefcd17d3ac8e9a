' A Windows Forms screen that inserts, updates and deletes rows of the Apiary table in an Access
' database through OLE DB. Each button handler opens its own connection with the same connection
' string, runs parameterized commands and closes the connection in a Finally block. The shared
' con, cmd and rdr fields hold whatever the last handler left in them. The Country combo box is
' refilled from the table's distinct countries at load and after each successful save, update or
' delete, while Reset returns the form to new-record mode.
Imports System.Data.OleDb

Public Class frmApiary
    ''' <summary>
    ''' Each handler overwrites the connection, command and reader fields, while dtable, adp and ds
    ''' are set only by FillCombo.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    ''' <summary>
    ''' Clears every input and sets new-record mode, with Save enabled and Delete and Update
    ''' disabled until another part of the program turns them on.
    ''' </summary>
    Sub Reset()
        txtApiaryID.Text = ""
        dtpDate.Value = Today
        txtApiaryName.Text = ""
        txtDistrict.Text = ""
        txtPhone.Text = ""
        txtLocation.Text = ""
        txtOwner.Text = ""
        txtRegion.Text = ""
        txtLatitude.Text = ""
        cmbCountry.Text = ""
        ' Clearing the text alone can leave a list item selected, so the index is set to -1 to
        ' show no country.
        cmbCountry.SelectedIndex = -1
        txtLongitude.Text = ""
        txtPhone.Text = ""

        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        txtApiaryID.Focus()
    End Sub

    ''' <summary>
    ''' Uses a local connection that hides the con field, so calling it from btnSave while that
    ''' connection is open leaves the field untouched.
    ''' </summary>
    Sub FillCombo()
        Dim con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            con.Open()
            adp = New OleDbDataAdapter()

            adp.SelectCommand = New OleDbCommand("SELECT distinct (Country) FROM Apiary", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)
            Dim drow As DataRow
            ' Clearing first keeps repeated refills from adding the same country twice; an empty
            ' table leaves an empty list.
            cmbCountry.Items.Clear()
            For Each drow In dtable.Rows
                cmbCountry.Items.Add(drow(0).ToString())
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try

    End Sub
    Private Sub frmApiary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Trimming first means a name of only spaces, such as "   ", counts as empty and is
            ' rejected.
            If Len(Trim(txtApiaryName.Text)) = 0 Then
                MessageBox.Show("Please enter Apiary name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtApiaryName.Focus()
            Else
                '***********************************************
                '          To Check Apiary ID Validation
                '***********************************************
                con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
                con.Open()
                ' OLE DB binds ? marks by position, so the name "@ID" given below is not matched
                ' against the SQL text.
                Dim mystring As String = "select ID from Apiary where ID=?"
                cmd = New OleDbCommand(mystring)
                cmd.Connection = con
                cmd.Parameters.AddWithValue("@ID", txtApiaryID.Text)
                rdr = cmd.ExecuteReader
                ' Read returns True as soon as any row has this ID, so the insert is skipped and
                ' the ID box is cleared for a new value.
                If rdr.Read Then
                    MessageBox.Show("Apiary ID Already Exists", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtApiaryID.Text = ""
                    txtApiaryID.Focus()
                    If Not rdr Is Nothing Then rdr.Close()
                    Exit Sub
                End If

                '***********************************************
                '          To Check Apiary Name Validation
                '***********************************************
                rdr.Close()
                ' The reader is closed and a fresh connection opened before the name check, so
                ' each lookup runs on its own connection.
                con.Close()
                con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
                con.Open()
                Dim mystring1 As String = "select Apiary_Name from Apiary where Apiary_Name=?"
                cmd = New OleDbCommand(mystring1)
                cmd.Connection = con
                cmd.Parameters.AddWithValue("@Apiary_Name", txtApiaryName.Text)
                rdr = cmd.ExecuteReader
                ' Apiary names must be unique as well as IDs: a name already in the table stops
                ' the save here.
                If rdr.Read Then
                    MessageBox.Show("Apiary Name Already Exists", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    txtApiaryName.Text = ""
                    txtApiaryName.Focus()
                    If Not rdr Is Nothing Then rdr.Close()
                    Exit Sub
                End If
                rdr.Close()
                con.Close()
                con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
                con.Open()
                ' The date is written into the SQL text between # signs from the picker's text,
                ' while the other ten values are bound to the ? marks in order.
                Dim mystring2 As String = "insert into Apiary(ID, Apiary_Name, Apiary_Date, Owner, Phone, Location, District, Region, Country, Latitude, Longitude) VALUES (?,?,#" & Me.dtpDate.Text & "#,?,?,?,?,?,?,?,?)"
                cmd = New OleDbCommand(mystring2)
                cmd.Connection = con
                ' These calls must follow the column order of the ? marks; swapping Owner and
                ' Phone, for example, would store each value in the other's column.
                cmd.Parameters.AddWithValue("@ID", Me.txtApiaryID.Text)
                cmd.Parameters.AddWithValue("@Apiary_Name", Me.txtApiaryName.Text)
                cmd.Parameters.AddWithValue("@Owner", Me.txtOwner.Text)
                cmd.Parameters.AddWithValue("@Phone", Me.txtPhone.Text)
                cmd.Parameters.AddWithValue("@Location", Me.txtLocation.Text)
                cmd.Parameters.AddWithValue("@District", Me.txtDistrict.Text)
                cmd.Parameters.AddWithValue("@Region", Me.txtRegion.Text)
                cmd.Parameters.AddWithValue("@Country", Me.cmbCountry.Text)
                cmd.Parameters.AddWithValue("@Latitude", Me.txtLatitude.Text)
                cmd.Parameters.AddWithValue("@Longitude", Me.txtLongitude.Text)
                ' Running the command performs the insert; a database error jumps to Catch, so the
                ' success message only follows a completed insert.
                cmd.ExecuteReader()
                MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Save stays disabled after a successful insert so a second click cannot resend
                ' the same record; Reset turns it back on.
                btnSave.Enabled = False
                ' A country typed for this record joins the combo list here.
                FillCombo()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Also reached by Exit Sub when the ID or the name is taken.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Only a Yes answer deletes; No leaves the record and the form unchanged.
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteRecord()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Deletes the row whose ID is in the ID box and uses the affected-row count to tell a real
    ''' delete from an ID that matches nothing.
    ''' </summary>
    Sub DeleteRecord()
        Try
            Dim mystring As String
            Dim n As Integer = 0

            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            mystring = "delete from Apiary where ID=?"
            cmd = New OleDbCommand(mystring)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ID", Me.txtApiaryID.Text)
            n = cmd.ExecuteNonQuery()
            ' An ID with no matching row gives n = 0 and the "No record found" message; both
            ' branches clear the form, but only a real delete refills the country list.
            If n > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Reset()
                FillCombo()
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
    ''' Rewrites every column but ID for the row whose ID matches the ID box; the date again goes
    ''' into the SQL text as a # literal.
    ''' </summary>
    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            Dim mystring3 As String = "Update Apiary set  Apiary_Name=?, Apiary_Date=#" & Me.dtpDate.Text & "#, Owner=?, Phone=?, Location=?, District=?, Region=?, Country=?, Latitude=?, Longitude=?  where ID=?"
            cmd = New OleDbCommand(mystring3)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@Apiary_Name", Me.txtApiaryName.Text)
            cmd.Parameters.AddWithValue("@Owner", Me.txtOwner.Text)
            cmd.Parameters.AddWithValue("@Phone", Me.txtPhone.Text)
            cmd.Parameters.AddWithValue("@Location", Me.txtLocation.Text)
            cmd.Parameters.AddWithValue("@District", Me.txtDistrict.Text)
            cmd.Parameters.AddWithValue("@Region", Me.txtRegion.Text)
            cmd.Parameters.AddWithValue("@Country", Me.cmbCountry.Text)
            cmd.Parameters.AddWithValue("@Latitude", Me.txtLatitude.Text)
            cmd.Parameters.AddWithValue("@Longitude", Me.txtLongitude.Text)
            ' ID is added last because its ? is the last one, in the WHERE clause.
            cmd.Parameters.AddWithValue("@ID", Me.txtApiaryID.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Update is disabled after success, so changing the record again needs it re-enabled
            ' elsewhere.
            btnUpdate_record.Enabled = False
            FillCombo()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The form is cleared before the record list is loaded and shown through frmApiaryRecord's
    ''' default instance.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmApiaryRecord.GetData()
        frmApiaryRecord.Show()
    End Sub

    Private Sub txtPhone_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPhone.KeyPress
        ' Allows only the digits 0 to 9 (character codes 48 to 57) and Backspace (code 8); setting
        ' Handled drops any other key, such as a space or a dash.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub
End Class
