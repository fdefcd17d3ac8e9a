Imports System.Data.OleDb
''' <summary>
''' The first window. A user name and password found together in Registration open the main
''' window; closing this form ends the program.
''' </summary>
Public Class frmLogin
    ''' <summary>
    ''' Shared by the login method. A new connection and command are created on each attempt.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim con As OleDbConnection = Nothing
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Both boxes must be non-blank. A Registration row must then match the user name and the
    ''' password together.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If Len(Trim(txtUsername.Text)) = 0 Then
            MessageBox.Show("Please enter user name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtUsername.Focus()
            Exit Sub
        End If
        If Len(Trim(txtPassword.Text)) = 0 Then
            MessageBox.Show("Please enter password", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPassword.Focus()
            Exit Sub
        End If
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The user name is added before the password, matching the order of the ? marks.
            cmd = New OleDbCommand("SELECT UserName FROM Registration WHERE UserName=? AND User_Password=?", con)
            cmd.Parameters.AddWithValue("@UserName", txtUsername.Text)
            cmd.Parameters.AddWithValue("@User_Password", txtPassword.Text)
            rdr = cmd.ExecuteReader()
            ' Any row that comes back means the user name and password matched.
            If rdr.Read Then
                ProgressBar1.Visible = True
                ' Fills the bar in steps of 10, pausing 20 ms per step. With a range of 0 to 100,
                ' that is 11 steps, about 220 ms, and the form does not respond during that time.
                For i As Integer = ProgressBar1.Minimum To ProgressBar1.Maximum Step 10
                    ProgressBar1.Value = i
                    ProgressBar1.Refresh()
                    Threading.Thread.Sleep(20)
                Next
                ' Hiding rather than closing keeps the program running, because closing this form
                ' ends it.
                Me.Hide()
                frmMain.lblUser.Text = txtUsername.Text
                frmMain.Show()
            Else
                MessageBox.Show("Login failed: wrong user name or password", "Login Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' After a failed login, only the password is cleared, and the user name stays for
                ' another try.
                txtPassword.Text = ""
                txtPassword.Focus()
            End If
            rdr.Close()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
