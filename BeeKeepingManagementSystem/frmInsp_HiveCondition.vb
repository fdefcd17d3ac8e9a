' Records hive-condition inspections in the Access table Inspection_Hive_Condition, letting the
' user insert, update and delete rows from one form. On load the hive ID list is filled from the
' hive table, and picking a hive looks up its apiary name through a join with Apiary. Save and
' update turn the five check boxes into "Yes"/"No" text in the shared fields s1 to s5. They splice
' those values and the date picker text into the SQL, and bind the remaining inputs as positional
' parameters. Delete and update find the row by the text in txtID, and each database handler opens
' its own connection and closes it in Finally.
Imports System.Data.OleDb
Public Class frmInsp_HiveCondition
    ''' <summary>
    ''' Shared by the handlers: each one that touches the database assigns new objects to con and
    ''' cmd before use, so no connection is kept open between clicks.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    ''' <summary>
    ''' Each field holds "Yes" or "No" for CheckBox1 to CheckBox5. In that order they fill the
    ''' Brace_Comb, Propolis, dead_bees, Moisture and mold columns.
    ''' </summary>
    Dim s1, s2, s3, s4, s5 As String
    ''' <summary>
    ''' Puts the form back into new-record state. Each combo gets both Text and SelectedIndex
    ''' cleared, so neither a typed value nor a list selection survives.
    ''' </summary>
    Public Sub Reset()
        txtApiaryName.Text = ""
        dtpDate.Value = Today
        cmbHiveID.Text = ""
        cmbHiveID.SelectedIndex = -1
        cmbPopulation.Text = ""
        cmbPopulation.SelectedIndex = -1
        cmbEquipmentCondition.Text = ""
        cmbEquipmentCondition.SelectedIndex = -1
        cmbFoundationType.Text = ""
        cmbFoundationType.SelectedIndex = -1
        cmbQueenCells.Text = ""
        cmbQueenCells.SelectedIndex = -1
        cmbLayingPattern.Text = ""
        cmbLayingPattern.SelectedIndex = -1
        CheckBox1.Checked = False
        CheckBox2.Checked = False

        CheckBox5.Checked = False
        CheckBox4.Checked = False
        CheckBox3.Checked = False

        txtDisease.Text = ""
        txtTreatment.Text = ""

        ' After a reset only Save is available; Delete and Update stay disabled here.
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        cmbHiveID.Focus()
    End Sub
    ''' <summary>
    ''' Rebuilds the hive ID list from the distinct IDs in the hive table, adding each as text. On
    ''' any error the message is shown and the list may be left empty. The local con hides the
    ''' shared field, and because it is created before Try, the Finally Close always has an object.
    ''' </summary>
    Public Sub FillCombo()
        '... filling combo box with database records
        Dim con As New OleDb.OleDbConnection
        Try

            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            adp = New OleDb.OleDbDataAdapter
            adp.SelectCommand = New OleDb.OleDbCommand("SELECT distinct (ID) FROM hive", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)

            ' Clearing first lets this run again without duplicating entries.
            Me.cmbHiveID.Items.Clear()
            For Each row As DataRow In dtable.Rows
                cmbHiveID.Items.Add(row.Item(0).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    Private Sub frmInsp_HiveCondition_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FillCombo()

    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Call Reset()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim str As String
        Try

            ' Trim before Len means an ID of only spaces counts as missing.
            If Len(Trim(cmbHiveID.Text)) = 0 Then
                MessageBox.Show("Please select hive id", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbHiveID.Focus()
                Exit Sub
            End If
            ' Example: with only CheckBox3 ticked, s3 becomes "Yes" and the other four "No", so
            ' dead_bees is stored as 'Yes'.
            If CheckBox1.Checked = True Then
                s1 = "Yes"
            Else
                s1 = "No"
            End If
            If CheckBox2.Checked = True Then
                s2 = "Yes"
            Else
                s2 = "No"
            End If
            If CheckBox3.Checked = True Then
                s3 = "Yes"
            Else
                s3 = "No"
            End If
            If CheckBox4.Checked = True Then
                s4 = "Yes"
            Else
                s4 = "No"
            End If
            If CheckBox5.Checked = True Then
                s5 = "Yes"
            Else
                s5 = "No"
            End If
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' OleDb binds ? placeholders by position, not by name. The parameters added below must
            ' follow the order of the ? marks: Hive_ID, Population, queen_cells, Laying_pattern,
            ' Equipment_condition, then FoundationType, Disease, Treatment. The date goes in as an
            ' Access #...# literal built from dtpDate.Text, so the picker's displayed format has
            ' to be one Access can read as a date.
            str = "insert into Inspection_Hive_Condition(Hive_ID, hive_cond_date, Population, queen_cells, Laying_pattern, Equipment_condition, Brace_Comb, Propolis, dead_bees, Moisture, mold,FoundationType, Disease, Treatment) VALUES (?,#" & dtpDate.Text & "#,?,?,?,?,'" & s1 & "','" & s2 & "','" & s3 & "','" & s4 & "','" & s5 & "',?,?,?)"

            cmd = New OleDb.OleDbCommand(str)
            cmd.Connection = con
            ' Every value is bound as the control's text, so empty combos store empty strings.
            cmd.Parameters.AddWithValue("@Hive_ID", cmbHiveID.Text)
            cmd.Parameters.AddWithValue("@Population", cmbPopulation.Text)
            cmd.Parameters.AddWithValue("@queen_cells", cmbQueenCells.Text)
            cmd.Parameters.AddWithValue("@Laying_pattern", cmbLayingPattern.Text)
            cmd.Parameters.AddWithValue("@Equipment_condition", cmbEquipmentCondition.Text)
            cmd.Parameters.AddWithValue("@FoundationType", cmbFoundationType.Text)
            cmd.Parameters.AddWithValue("@Disease", txtDisease.Text)
            cmd.Parameters.AddWithValue("@Treatment", txtTreatment.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Turning Save off after success stops the same entry from being inserted twice until
            ' Reset enables it again.
            btnSave.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Nothing when the hive ID check stops the first save.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' DeleteRecord runs only on a Yes answer; No leaves the form untouched.
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Call DeleteRecord()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the row whose ID equals txtID.Text and reports whether any row was removed. Either
    ''' outcome resets the form, so the deleted values do not stay on screen.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            Dim str As String
            Dim rowsAffected As Integer = 0
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            str = "delete from Inspection_Hive_Condition where ID=?"
            cmd = New OleDb.OleDbCommand(str)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            ' ExecuteNonQuery returns the number of deleted rows: 0 when no row has that ID, and
            ' at most 1 if ID is unique.
            rowsAffected = cmd.ExecuteNonQuery()
            If rowsAffected > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call Reset()
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Call Reset()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Dim str As String
        Try

            If Len(Trim(cmbHiveID.Text)) = 0 Then
                MessageBox.Show("Please select hive id", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbHiveID.Focus()
                Exit Sub
            End If

            If CheckBox1.Checked = True Then
                s1 = "Yes"
            Else
                s1 = "No"
            End If
            If CheckBox2.Checked = True Then
                s2 = "Yes"
            Else
                s2 = "No"
            End If
            If CheckBox3.Checked = True Then
                s3 = "Yes"
            Else
                s3 = "No"
            End If
            If CheckBox4.Checked = True Then
                s4 = "Yes"
            Else
                s4 = "No"
            End If
            If CheckBox5.Checked = True Then
                s5 = "Yes"
            Else
                s5 = "No"
            End If

            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The same positional rule applies here. The eight value parameters follow the SET
            ' order, and the row's ID comes last for the WHERE clause, which is why @ID is added
            ' last below.
            str = "update Inspection_Hive_Condition set Hive_ID=?, hive_cond_date=#" & dtpDate.Text & "#, Population=?, queen_cells=?, Laying_pattern=?, Equipment_condition=?, Brace_Comb='" & s1 & "', Propolis='" & s2 & "', dead_bees='" & s3 & "', Moisture='" & s4 & "', mold='" & s5 & "',FoundationType=?, Disease=?, Treatment=? where ID=?"

            cmd = New OleDb.OleDbCommand(str)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@Hive_ID", cmbHiveID.Text)
            cmd.Parameters.AddWithValue("@Population", cmbPopulation.Text)
            cmd.Parameters.AddWithValue("@queen_cells", cmbQueenCells.Text)
            cmd.Parameters.AddWithValue("@Laying_pattern", cmbLayingPattern.Text)
            cmd.Parameters.AddWithValue("@Equipment_condition", cmbEquipmentCondition.Text)
            cmd.Parameters.AddWithValue("@FoundationType", cmbFoundationType.Text)
            cmd.Parameters.AddWithValue("@Disease", txtDisease.Text)
            cmd.Parameters.AddWithValue("@Treatment", txtTreatment.Text)
            cmd.Parameters.AddWithValue("@ID", txtID.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Update is turned off after success, so the next change needs the button re-enabled
            ' by another path or a reset.
            btnUpdate_record.Enabled = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Nothing when the hive ID check stops the first update.
            If con IsNot Nothing Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The form is cleared before frmHiveConditionRecord's GetData runs and that form is shown.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Call Reset()
        frmHiveConditionRecord.GetData()
        frmHiveConditionRecord.Show()
    End Sub

    ''' <summary>
    ''' Fills the apiary name for the selected hive by joining Hive.ApiaryID to Apiary.ID. If no row
    ''' comes back, txtApiaryName keeps its previous text. Example: switching to a hive with no
    ''' apiary leaves the last hive's apiary name showing.
    ''' </summary>
    Private Sub cmbHiveID_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbHiveID.SelectedIndexChanged
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = con.CreateCommand() 'create command object
            cmd.CommandText = "SELECT Apiary_Name FROM Apiary,Hive WHERE Hive.ApiaryID=Apiary.ID and Hive.ID= ?"
            cmd.Parameters.AddWithValue("@HiveID", cmbHiveID.Text)
            ' GetString(0) expects Apiary_Name to be a text column; a null value there throws and
            ' ends in the message box.
            rdr = cmd.ExecuteReader()
            If rdr.Read() Then
                txtApiaryName.Text = rdr.GetString(0)

            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The reader is closed before its connection. Because rdr is a shared field, after the
            ' first lookup it still holds the earlier reader, and Close is called on it again.
            If Not rdr Is Nothing Then
                rdr.Close()
            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try
    End Sub


End Class
