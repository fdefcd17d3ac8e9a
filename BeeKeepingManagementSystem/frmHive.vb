Imports System.Data.OleDb
''' <summary>
''' Entry form for one Hive row. The hive ID is typed by the user; the hidden txtApiaryID holds the
''' chosen apiary's ID.
''' </summary>
Public Class frmHive
    ''' <summary>
    ''' Shared by the methods below. Each database method creates a new connection and command and
    ''' stores them here.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Prepares the form for a new hive. Only Save is left on, and Delete and Update are turned
    ''' off.
    ''' </summary>
    Public Sub Reset()
        txtHiveID.Text = ""
        dtpDate.Value = Today
        cmbType.Text = ""
        ' Clearing Text and then setting SelectedIndex to -1 removes both a typed value and a
        ' chosen list item.
        cmbType.SelectedIndex = -1
        ' Clearing the hidden apiary ID means CheckFields refuses a save until an apiary is picked
        ' again.
        txtApiaryID.Text = ""
        cmbApiaryName.Text = ""
        cmbApiaryName.SelectedIndex = -1
        cmbState.Text = ""
        cmbState.SelectedIndex = -1
        cmbQueen.Text = ""
        cmbQueen.SelectedIndex = -1
        txtFrameCount.Text = ""
        txtStrength.Text = ""
        txtGPS.Text = ""
        txtComment.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        txtHiveID.Focus()
    End Sub

    ''' <summary>
    ''' Fills the apiary drop-down with each apiary name once. The list is cleared first, so
    ''' repeated calls do not add the names twice.
    ''' </summary>
    Public Sub FillCombo()
        Try
            Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            conx.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDbCommand("SELECT distinct (Apiary_Name) FROM Apiary", conx)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)
            cmbApiaryName.Items.Clear()
            For Each dr As DataRow In dtable.Rows
                cmbApiaryName.Items.Add(dr(0).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This form has no grid. Loading only fills the apiary list.
    ''' </summary>
    Private Sub frmHive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' The hive ID and the hidden apiary ID are the only required fields. The first blank one gets
    ''' an error message and the focus, and the caller stops. The apiary ID is filled by
    ''' cmbApiaryName_SelectedIndexChanged, not typed by the user.
    ''' </summary>
    Private Function CheckFields() As Boolean
        If Len(Trim(txtHiveID.Text)) = 0 Then
            MessageBox.Show("Please enter hive id", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtHiveID.Focus()
            Return False
        End If
        If Len(Trim(txtApiaryID.Text)) = 0 Then
            MessageBox.Show("Please select apiary", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            cmbApiaryName.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Validates the input, refuses a hive ID that is already stored, and then inserts the row.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' Checks for the typed ID before inserting. If any row is found, the ID box is cleared
            ' and nothing is saved.
            cmd = New OleDbCommand("select ID from Hive where ID=?", con)
            cmd.Parameters.AddWithValue("@ID", txtHiveID.Text)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                MessageBox.Show("Hive ID Already Exists", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtHiveID.Text = ""
                txtHiveID.Focus()
                rdr.Close()
                Exit Sub
            End If
            cmd = New OleDbCommand("insert into Hive(Hive_Date, Type, ApiaryID, State, Queen, Frame_count, Strength, GPS, Comment, ID) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save stays off after a successful insert, so a second click cannot try the same ID
            ' again.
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
        cmd.Parameters.AddWithValue("@Hive_Date", dtpDate.Value.Date)
        cmd.Parameters.AddWithValue("@Type", cmbType.Text)
        cmd.Parameters.AddWithValue("@ApiaryID", txtApiaryID.Text)
        cmd.Parameters.AddWithValue("@State", cmbState.Text)
        cmd.Parameters.AddWithValue("@Queen", cmbQueen.Text)
        ' Val gives 0 for a blank box, so an empty frame count or strength is stored as 0.
        cmd.Parameters.AddWithValue("@Frame_count", Val(txtFrameCount.Text))
        cmd.Parameters.AddWithValue("@Strength", Val(txtStrength.Text))
        cmd.Parameters.AddWithValue("@GPS", txtGPS.Text)
        cmd.Parameters.AddWithValue("@Comment", txtComment.Text)
        cmd.Parameters.AddWithValue("@ID", txtHiveID.Text)
    End Sub

    ''' <summary>
    ''' The record is deleted only when the user answers Yes.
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
    ''' Deletes the Hive row whose ID is in the ID box. The number of rows removed chooses the
    ''' message. For example, an ID that is not in the table removes 0 rows and shows "No record
    ''' found".
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("delete from Hive where ID=?", con)
            cmd.Parameters.AddWithValue("@ID", txtHiveID.Text)
            If cmd.ExecuteNonQuery > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The form is cleared after either outcome, which also turns Delete and Update off
            ' again.
            Reset()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same checks as Save, then rewrites every field of the row whose ID is in the box.
    ''' The ID is only used in the WHERE part and is never changed.
    ''' </summary>
    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("Update Hive set Hive_Date=?, Type=?, ApiaryID=?, State=?, Queen=?, Frame_count=?, Strength=?, GPS=?, Comment=? where ID=?", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Update is turned off after it succeeds.
            btnUpdate_record.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, then reloads frmHiveRecord's data before showing it, so it lists the rows
    ''' as they are now.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmHiveRecord.GetData()
        frmHiveRecord.Show()
    End Sub

    ''' <summary>
    ''' One handler serves both the frame count and strength boxes. Only digits and Backspace get
    ''' through.
    ''' </summary>
    Private Sub txtDigits_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFrameCount.KeyPress, txtStrength.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Looks up the ID of the chosen apiary name and puts it in the hidden txtApiaryID, which
    ''' CheckFields and AddParameters use. If the name has several rows, the first one read is used.
    ''' If no row is found, the old ID stays.
    ''' </summary>
    Private Sub cmbApiaryName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbApiaryName.SelectedIndexChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = con.CreateCommand
            cmd.CommandText = "SELECT ID FROM Apiary WHERE Apiary_Name= ?"
            cmd.Parameters.AddWithValue("@Apiary_Name", cmbApiaryName.Text)
            rdr = cmd.ExecuteReader()
            If rdr.Read Then
                ' GetString reads the ID as text, so the Apiary ID column must hold text.
                txtApiaryID.Text = rdr.GetString(0)
            End If
            rdr.Close()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
