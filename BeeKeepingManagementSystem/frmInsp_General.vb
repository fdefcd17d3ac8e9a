' A Windows Forms screen for entering, changing and deleting general hive inspection records in an
' Access database through OleDb. When the form loads, FillCombo fills the hive list. Picking a
' hive looks up its apiary name. Save and Update first check the required fields, then turn the
' four check boxes into "Yes"/"No" strings in the shared fields s1–s4 and send positional
' parameters. Delete goes by the value in txtID, and Reset returns the form to new-record mode.
' Each database action opens its own connection from the same connection string and closes it in
' Finally.
Imports System.Data.OleDb
Public Class frmInsp_General
    ''' <summary>
    ''' Shared by the hive lookup handler, whose Finally closes it whenever it is set.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    ''' <summary>
    ''' s1 to s4 hold "Yes" or "No" for queen, eggs, capped and uncapped, in that order; the save
    ''' and update handlers set them again just before binding.
    ''' </summary>
    Dim s1 As String
    Dim s2 As String
    Dim s3 As String
    Dim s4 As String
    ''' <summary>
    ''' Puts the form back in new-record mode, where only Save is enabled. txtID is left as it is,
    ''' so Delete and Update would still aim at the last loaded ID once they are enabled again.
    ''' </summary>
    Sub Reset()
        txtApiaryName.Text = ""
        dtpDate.Value = Today
        cmbHiveID.Text = ""
        ' Clearing Text alone does not remove the selection. Moving SelectedIndex from a selected
        ' item to -1 can raise SelectedIndexChanged, which runs the apiary lookup.
        cmbHiveID.SelectedIndex = -1
        cmbTemp.Text = ""
        cmbTemp.SelectedIndex = -1
        cmbState.Text = ""
        cmbState.SelectedIndex = -1
        chkEggs.Checked = False
        chkQueen.Checked = False
        chkUncappedBlood.Checked = False
        chkCappedBlood.Checked = False
        txtStrengthPer.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        cmbHiveID.Focus()
    End Sub

    Public Sub FillCombo()
        ' This local connection hides the class-level con, so the other handlers never see it.
        Dim con As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            con.Open()
            adp = New OleDbDataAdapter
            ' DISTINCT keeps a hive ID from being listed twice, and Items.Clear keeps a second
            ' call from adding the IDs again.
            adp.SelectCommand = New OleDbCommand("SELECT distinct (ID) FROM hive", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)
            cmbHiveID.Items.Clear()
            'add items in combobox
            For Each dr As DataRow In dtable.Rows
                cmbHiveID.Items.Add((dr(0).ToString()))
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub frmInsp_General_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' A hive and a strength are the only required inputs. State and temperature may be
            ' blank and are saved as empty text.
            If Len(Trim(cmbHiveID.Text)) = 0 Then
                MessageBox.Show("Please select hive id", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbHiveID.Focus()
                Exit Sub
            ElseIf Len(Trim(txtStrengthPer.Text)) = 0 Then
                MessageBox.Show("Please enter strength %", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtStrengthPer.Focus()
                Exit Sub

            End If
            If chkQueen.Checked = True Then
                s1 = "Yes"
            Else
                s1 = "No"
            End If

            If chkEggs.Checked = True Then
                s2 = "Yes"
            Else
                s2 = "No"
            End If

            If chkCappedBlood.Checked = True Then
                s3 = "Yes"
            Else
                s3 = "No"
            End If

            If chkUncappedBlood.Checked = True Then
                s4 = "Yes"
            Else
                s4 = "No"
            End If

            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' OleDb binds "?" placeholders by position and ignores the names given to
            ' AddWithValue. The Add calls below must follow this column list, which is why s4
            ' (uncapped) is added before s3 (capped).
            Dim sql As String = "insert into Inspection_general(Hive_ID, Insp_Date, chkQueen, chkEggs, chkUncapped_blood, chkCapped_Blood, StrengthPer, Hive_State, Temperature) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
            cmd = New OleDbCommand(sql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@Hive_ID", cmbHiveID.Text)
            cmd.Parameters.AddWithValue("@Insp_Date", dtpDate.Value.Date)
            cmd.Parameters.AddWithValue("@chkQueen", s1)
            cmd.Parameters.AddWithValue("@chkEggs", s2)
            cmd.Parameters.AddWithValue("@chkUncapped_blood", s4)
            cmd.Parameters.AddWithValue("@chkCapped_Blood", s3)
            ' Val reads the leading number from the text, so "12.5" gives 12.5. The KeyPress
            ' filter keeps the text to digits and one point.
            cmd.Parameters.AddWithValue("@StrengthPer", Val(txtStrengthPer.Text))
            cmd.Parameters.AddWithValue("@Hive_State", cmbState.Text)
            cmd.Parameters.AddWithValue("@Temperature", cmbTemp.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save stays disabled after a successful insert until Reset turns it back on, so a
            ' second click cannot insert the same entry again.
            btnSave.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Nothing when a check stops the first save.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteRecord()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the row whose ID is in txtID. A count of zero rows means no row had that ID. The
    ''' form is reset whether or not a row was removed.
    ''' </summary>
    Sub DeleteRecord()
        Try
            Dim rowsAffected As Integer = 0
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            Dim sql As String = "delete from Inspection_general where ID=?"
            cmd = New OleDbCommand(sql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            rowsAffected = cmd.ExecuteNonQuery
            If rowsAffected > 0 Then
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

    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Try
            If Len(Trim(cmbHiveID.Text)) = 0 Then
                MessageBox.Show("Please select hive id", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbHiveID.Focus()
                Exit Sub
            ElseIf Len(Trim(txtStrengthPer.Text)) = 0 Then
                MessageBox.Show("Please enter strength %", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtStrengthPer.Focus()
                Exit Sub

            End If
            If chkQueen.Checked = True Then
                s1 = "Yes"
            Else
                s1 = "No"
            End If

            If chkEggs.Checked = True Then
                s2 = "Yes"
            Else
                s2 = "No"
            End If

            If chkCappedBlood.Checked = True Then
                s3 = "Yes"
            Else
                s3 = "No"
            End If

            If chkUncappedBlood.Checked = True Then
                s4 = "Yes"
            Else
                s4 = "No"
            End If

            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' ID comes last in the WHERE clause, so its parameter is added last, after the nine
            ' column values bound in the same order as in the insert.
            Dim sql As String = "Update Inspection_general set Hive_ID=?, Insp_Date=?, chkQueen=?, chkEggs=?, chkUncapped_blood=?, chkCapped_Blood=?, StrengthPer=?, Hive_State=?, Temperature=? where ID=?"
            cmd = New OleDbCommand(sql)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@Hive_ID", cmbHiveID.Text)
            cmd.Parameters.AddWithValue("@Insp_Date", dtpDate.Value.Date)
            cmd.Parameters.AddWithValue("@chkQueen", s1)
            cmd.Parameters.AddWithValue("@chkEggs", s2)
            cmd.Parameters.AddWithValue("@chkUncapped_blood", s4)
            cmd.Parameters.AddWithValue("@chkCapped_Blood", s3)
            cmd.Parameters.AddWithValue("@StrengthPer", Val(txtStrengthPer.Text))
            cmd.Parameters.AddWithValue("@Hive_State", cmbState.Text)
            cmd.Parameters.AddWithValue("@Temperature", cmbTemp.Text)
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            btnUpdate_record.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Nothing when a check stops the first update.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, then calls GetData on the default instance of frmGeneralInspectionRecord
    ''' before showing it.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmGeneralInspectionRecord.GetData()
        frmGeneralInspectionRecord.Show()
    End Sub

    ''' <summary>
    ''' Lets through only control keys such as Backspace, digits and '.', with one '.' at most and
    ''' two digits after it.
    ''' </summary>
    Private Sub txtStrengthPer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtStrengthPer.KeyPress
        Dim c As Char = e.KeyChar
        If Char.IsControl(c) Then Exit Sub
        If Char.IsDigit(c) OrElse (c = "."c) Then
            ' Builds the text as it would be after this key: the current selection is replaced by
            ' the typed character. For example, "12.3" with the caret at the end and '4' typed
            ' gives "12.34".
            Dim s As String = txtStrengthPer.Text
            Dim i As Integer = txtStrengthPer.SelectionStart
            Dim j As Integer = txtStrengthPer.SelectionLength
            s = s.Substring(0, i) & c & s.Substring(i + j)
            ' Blocks the key when the result is a whole number that parses as Integer and is
            ' longer than 16 characters.
            If Integer.TryParse(s, New Integer) AndAlso s.Length > 16 Then
                e.Handled = True
            ElseIf s.IndexOf("."c) <> s.LastIndexOf("."c) OrElse s.IndexOf("."c) >= 0 AndAlso s.IndexOf("."c) < s.Length - 3 Then
                e.Handled = True
            End If
        Else
            ' Any other printable character, such as letters, signs or spaces, is dropped.
            e.Handled = True
        End If
    End Sub

    Private Sub cmbHiveID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHiveID.SelectedIndexChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = con.CreateCommand
            ' Joins Hive to Apiary to find the apiary that owns the selected hive. If no row
            ' matches, txtApiaryName keeps its earlier text.
            cmd.CommandText = "SELECT Apiary_Name FROM Apiary,Hive WHERE Hive.ApiaryID=Apiary.ID and Hive.ID= ?"
            cmd.Parameters.AddWithValue("@HiveID", cmbHiveID.Text)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                ' GetString expects Apiary_Name to be text and not null. Otherwise it throws, and
                ' the Catch below shows the message.
                txtApiaryName.Text = rdr.GetString(0)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not rdr Is Nothing Then
                rdr.Close()
            End If

            ' Checking State avoids relying on Open having succeeded before the exception.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try
    End Sub

End Class
