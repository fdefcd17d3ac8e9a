' Manages beekeeper records in an Access database through a WinForms form, saving, updating and
' deleting one Beekeeper row at a time from the form's text boxes and combo boxes. On load, and
' after each successful change, Autocomplete, FillCombo and FillCombo1 re-read the distinct group
' names, positions and countries so the suggestions follow the table. The save, delete and update
' handlers each assign a fresh connection to the shared con field and close it in Finally, while
' the three refill methods open local connections of their own. Reset clears the inputs and
' decides which buttons are usable, and a successful save disables Save again.
Imports System.Data.OleDb
Imports System.Security.Cryptography

Public Class frmBeeKeeper
    'create random value________________


    Public Shared Function GetUniqueKey(ByVal maxSize As Integer) As String
        Dim chars As Char() = New Char(61) {}
        chars = "123456789".ToCharArray()
        Dim data As Byte() = New Byte(0) {}
        Dim crypto As New RNGCryptoServiceProvider()
        crypto.GetNonZeroBytes(data)
        data = New Byte(maxSize - 1) {}
        ' GetNonZeroBytes fills every byte with a value from 1 to 255, and the Mod below maps each
        ' one onto the nine digits.
        crypto.GetNonZeroBytes(data)
        Dim result As New System.Text.StringBuilder(maxSize)
        For Each b As Byte In data
            ' The byte picks an index by its remainder: a byte of 200 gives 200 Mod 9 = 2, so
            ' chars(2), the digit 3, is appended. The index is always 0 to 8, so it never runs
            ' past the array.
            result.Append(chars(b Mod (chars.Length)))
        Next
        Return result.ToString()
    End Function


    '=============================================================
    Private rdr As OleDbDataReader = Nothing
    Private dtable As DataTable
    ''' <summary>
    ''' con, cmd and rdr are reused by the save, delete and update handlers, and each handler
    ''' assigns a new connection to con before opening it.
    ''' </summary>
    Private con As OleDbConnection = Nothing
    ''' <summary>
    ''' adp and ds, like dtable above, are overwritten by every FillCombo or FillCombo1 call and
    ''' hold only the last query's results.
    ''' </summary>
    Private adp As OleDbDataAdapter
    Private ds As DataSet
    Private cmd As OleDbCommand = Nothing
    Private dt As New DataTable
    '_______________________________________
    Public Sub Reset()

        ' Returns the form to new-entry state, in which only Save is enabled. Delete and Update
        ' both match on txtBeekeeperID, which is emptied here.
        txtBeekeeperID.Text = ""
        txtBeekeeperName.Text = ""
        txtDistrict.Text = ""
        txtMB.Text = ""
        txtTB.Text = ""
        txtNameOfGrp.Text = ""
        txtRegion.Text = ""
        txtPortion.Text = ""
        cmbCountry.Text = ""
        ' Setting SelectedIndex to -1 also drops any selected item, so the combo shows no value.
        cmbCountry.SelectedIndex = -1
        cmbGender.Text = ""
        cmbGender.SelectedIndex = -1
        cmbPosition.Text = ""
        cmbPosition.SelectedIndex = -1

        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False

        ' Focus goes to the name box because it is the one field that Save requires.
        txtBeekeeperName.Focus()

    End Sub
    ''__________________________________________________________Auto complete (position)
    Public Sub FillCombo()
        ' This local connection hides the con field, so the method can run while a save or update
        ' still holds that field open.
        Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            con.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDb.OleDbCommand("SELECT distinct ([Position]) FROM Beekeeper", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)

            ' Items are cleared first, so repeated calls after a save, update or delete replace
            ' the list instead of adding duplicates.
            cmbPosition.Items.Clear()

            For Each dr As DataRow In dtable.Rows
                cmbPosition.Items.Add(dr(0).ToString)

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try

    End Sub
    ''__________________________________________________________Auto complete (country)
    Public Sub FillCombo1()
        ' Same steps as FillCombo, but for the Country column and cmbCountry.
        Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            con.Open()
            adp = New OleDbDataAdapter
            adp.SelectCommand = New OleDb.OleDbCommand("SELECT distinct (Country) FROM Beekeeper", con)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)

            cmbCountry.Items.Clear()

            For Each dr As DataRow In dtable.Rows
                cmbCountry.Items.Add(dr(0).ToString)

            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try

    End Sub

    Private Sub frmBeekeeper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads the group-name suggestions and both combo lists before the user starts typing.
        Autocomplete()
        FillCombo()
        FillCombo1()
    End Sub
    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim sql_Insert As String
            ' A name made only of spaces is rejected too, because Trim runs before the length
            ' check. In that case no ID is generated and no connection is opened.
            If Len(Trim(txtBeekeeperName.Text)) = 0 Then
                MessageBox.Show("Please enter Beekeeper name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtBeekeeperName.Focus()
                Exit Sub
            End If

            'generate auto number
            txtBeekeeperID.Text = "B-" + GetUniqueKey(6)

            'open the connection
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' A new number is drawn while another beekeeper already has this one.
            cmd = New OleDbCommand("select ID from Beekeeper where ID=?", con)
            cmd.Parameters.AddWithValue("@ID", txtBeekeeperID.Text)
            rdr = cmd.ExecuteReader()
            While rdr.Read()
                ' The reader has to be closed before the same command runs again on this
                ' connection. The new ID goes both to the text box and to parameter 0, so the next
                ' lookup and the later insert both use it.
                rdr.Close()
                txtBeekeeperID.Text = "B-" + GetUniqueKey(6)
                cmd.Parameters(0).Value = txtBeekeeperID.Text
                rdr = cmd.ExecuteReader()
            End While
            ' Closes the last reader, the one that found no row, before the insert runs on the
            ' same connection.
            rdr.Close()

            ' create a sql command to insert record
            sql_Insert = "insert into Beekeeper( ID, Beekeeper_name, [Position], Gender, ModernBeehive, TraditionalBeehive, NameOfGroup, District, Portion, Region, Country) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"

            ' OleDb binds ? placeholders by position, not by name, so the AddWithValue calls must
            ' stay in the order of the insert's column list. The @ names are only labels.
            cmd = New OleDbCommand(sql_Insert)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ID", txtBeekeeperID.Text)
            cmd.Parameters.AddWithValue("@Beekeeper_name", txtBeekeeperName.Text)
            cmd.Parameters.AddWithValue("@Position", cmbPosition.Text)
            cmd.Parameters.AddWithValue("@Gender", cmbGender.Text)
            cmd.Parameters.AddWithValue("@ModernBeehive", txtMB.Text)
            cmd.Parameters.AddWithValue("@TraditionalBeehive", txtTB.Text)
            cmd.Parameters.AddWithValue("@NameOfGroup", txtNameOfGrp.Text)
            cmd.Parameters.AddWithValue("@District", txtDistrict.Text)
            cmd.Parameters.AddWithValue("@Portion", txtPortion.Text)
            cmd.Parameters.AddWithValue("@Region", txtRegion.Text)
            cmd.Parameters.AddWithValue("@Country", cmbCountry.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Disabled after a successful insert, so a second click cannot insert the same form
            ' contents again under a newly drawn ID.
            btnSave.Enabled = False

            ' The lists are reloaded so that a new group, position or country is offered at once.
            Autocomplete()
            FillCombo()
            FillCombo1()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ' This connection is closed only after the refills. Each refill opens a connection of
            ' its own. It is Nothing when the name check stops the first save.
            If con IsNot Nothing Then con.Close()
        End Try

    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                DeleteRecord()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the row whose ID is in txtBeekeeperID and reports by the affected row count: 1 or
    ''' more means the row was deleted, and 0 means no row had that ID, as happens after Reset
    ''' empties the box. The form is reset either way, but the lists are reloaded only after a real
    ''' delete.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            Dim sql_delete As String
            Dim n As Integer = 0
            'open the connection
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            'create sql command to delete record
            sql_delete = "delete from Beekeeper where ID=?"
            cmd = New OleDbCommand(sql_delete)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@ID", txtBeekeeperID.Text)
            n = cmd.ExecuteNonQuery()

            If n > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Reset()
                Autocomplete()

                FillCombo()
                FillCombo1()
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


            Dim sql_Update As String

            'open connection
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            'create a sql command to update record
            sql_Update = "Update Beekeeper set Beekeeper_name=?, [Position]=?, Gender=?, ModernBeehive=?, TraditionalBeehive=?, NameOfGroup=?, District=?, Portion=?, Region=?, Country=? where ID=?"
            cmd = New OleDbCommand(sql_Update)
            cmd.Connection = con
            cmd.Parameters.AddWithValue("@Beekeeper_name", txtBeekeeperName.Text)
            cmd.Parameters.AddWithValue("@Position", cmbPosition.Text)
            cmd.Parameters.AddWithValue("@Gender", cmbGender.Text)
            cmd.Parameters.AddWithValue("@ModernBeehive", txtMB.Text)
            cmd.Parameters.AddWithValue("@TraditionalBeehive", txtTB.Text)
            cmd.Parameters.AddWithValue("@NameOfGroup", txtNameOfGrp.Text)
            cmd.Parameters.AddWithValue("@District", txtDistrict.Text)
            cmd.Parameters.AddWithValue("@Portion", txtPortion.Text)
            cmd.Parameters.AddWithValue("@Region", txtRegion.Text)
            cmd.Parameters.AddWithValue("@Country", cmbCountry.Text)
            ' ID is added last because it fills the WHERE placeholder, the final ? in the
            ' statement, while the ten value parameters before it follow the SET order.
            cmd.Parameters.AddWithValue("@ID", txtBeekeeperID.Text)
            cmd.ExecuteReader()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Only Update is disabled here, and the form keeps its values and ID.
            btnUpdate_record.Enabled = False

            Autocomplete()
            FillCombo()
            FillCombo1()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            con.Close()
        End Try
    End Sub
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        ' Clears this form, then calls GetData on the default frmBeekeeperRecord instance before
        ' showing it.
        Reset()
        My.Forms.frmBeekeeperRecord.GetData()
        My.Forms.frmBeekeeperRecord.Show()
    End Sub
    ''AuttoComplete NameOfGroup
    Sub Autocomplete()
        ' The local con, cmd and ds hide the fields of the same names, so this can run from the
        ' save, update and delete handlers while their connection is still open.
        Dim con As OleDbConnection = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
        Try
            con.Open()
            Dim cmd As OleDbCommand = New OleDbCommand("SELECT distinct NameOfGroup FROM Beekeeper", con)
            Dim ds As DataSet = New DataSet
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            da.Fill(ds, "Beekeeper")

            ' A new collection is built on each call and replaces the old source, so the
            ' suggestions reflect the table as of the latest call.
            Dim collection As AutoCompleteStringCollection = New AutoCompleteStringCollection
            For i As Integer = 0 To ds.Tables(0).Rows.Count - 1
                collection.Add(ds.Tables(0).Rows(i)("NameOfGroup").ToString)
            Next

            txtNameOfGrp.AutoCompleteSource = AutoCompleteSource.CustomSource
            txtNameOfGrp.AutoCompleteCustomSource = collection
            ' Suggest mode lists matching group names in a drop-down without filling in the box.
            txtNameOfGrp.AutoCompleteMode = AutoCompleteMode.Suggest
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try

    End Sub
End Class
