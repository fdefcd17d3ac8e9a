Imports System.Data.OleDb
''' <summary>
''' Entry form for one Registration row, the users that frmLogin lets in. The user name is the key
''' that Update and Delete act on.
''' </summary>
Public Class frmRegistration
    ''' <summary>
    ''' rdr holds the reader of the duplicate user-name check in btnSave_Click. con and cmd are
    ''' replaced by each database handler, and AddParameters fills whichever cmd is current.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Back to new-record mode: fields blank, no user type chosen, joining date today, Save on, and
    ''' Update and Delete off until a user is loaded.
    ''' </summary>
    Public Sub Reset()
        txtUserName.Text = ""
        cmbUserType.SelectedIndex = -1
        txtPassword.Text = ""
        txtName.Text = ""
        txtContactNo.Text = ""
        txtEmail.Text = ""
        dtpJoiningDate.Value = Today
        btnSave.Enabled = True
        btnDelete.Enabled = False
        btnUpdate_record.Enabled = False
        txtUserName.Focus()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Only user name and password are required, each non-blank after trimming; user type, name,
    ''' contact and email may be left empty.
    ''' </summary>
    Private Function CheckFields() As Boolean
        If Len(Trim(txtUserName.Text)) = 0 Then
            MessageBox.Show("Please enter user name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtUserName.Focus()
            Return False
        End If
        If Len(Trim(txtPassword.Text)) = 0 Then
            MessageBox.Show("Please enter password", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPassword.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Refuses a user name that already has a Registration row, then inserts the new user on the
    ''' same connection.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("select UserName from Registration where UserName=?", con)
            cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
            rdr = cmd.ExecuteReader
            ' A match stops the save, empties the user-name box and closes the reader before
            ' leaving.
            If rdr.Read Then
                MessageBox.Show("User Name Already Exists", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtUserName.Text = ""
                txtUserName.Focus()
                rdr.Close()
                Exit Sub
            End If
            cmd = New OleDbCommand("insert into Registration(UserType, User_Password, NameOfuser, ContactNo, Email, JoiningDate, UserName) VALUES (?, ?, ?, ?, ?, ?, ?)", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save stays off after a success until New Record, so the same user is not inserted
            ' twice.
            btnSave.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The values bind to the ? marks by position, with the user name last for both the insert and
    ''' the update's WHERE clause.
    ''' </summary>
    Private Sub AddParameters()
        cmd.Parameters.AddWithValue("@UserType", cmbUserType.Text)
        cmd.Parameters.AddWithValue("@User_Password", txtPassword.Text)
        cmd.Parameters.AddWithValue("@NameOfuser", txtName.Text)
        cmd.Parameters.AddWithValue("@ContactNo", txtContactNo.Text)
        cmd.Parameters.AddWithValue("@Email", txtEmail.Text)
        ' .Date drops the time of day, so the stored joining date is midnight of the chosen day.
        cmd.Parameters.AddWithValue("@JoiningDate", dtpJoiningDate.Value.Date)
        cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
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
    ''' Deletes by the user name in the box. If that name has no row, nothing is deleted and "No
    ''' record found" is shown. Reset runs in both cases.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("delete from Registration where UserName=?", con)
            cmd.Parameters.AddWithValue("@UserName", txtUserName.Text)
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

    ''' <summary>
    ''' The user name is only the WHERE key and is never changed here. Editing that box makes the
    ''' update aim at a different user, or at none.
    ''' </summary>
    Private Sub btnUpdate_record_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate_record.Click
        Try
            If Not CheckFields() Then Exit Sub
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("Update Registration set UserType=?, User_Password=?, NameOfuser=?, ContactNo=?, Email=?, JoiningDate=? where UserName=?", con)
            AddParameters()
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully updated", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Only Update is switched off; the user name stays in the box, so Delete still acts on
            ' the same user.
            btnUpdate_record.Enabled = False
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Clears this form, refreshes frmLoginDetails' grid and shows it.
    ''' </summary>
    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Reset()
        frmLoginDetails.GetData()
        frmLoginDetails.Show()
    End Sub

    Private Sub txtContactNo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtContactNo.KeyPress
        ' Typed keys other than digits and backspace are swallowed, so the contact number takes
        ' only digits as typed.
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub
End Class
