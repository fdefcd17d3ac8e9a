Imports System.Data.OleDb
''' <summary>
''' Lists registered users in a grid, with a search by user-name prefix and an export to Excel.
''' Clicking a row header opens that user in frmRegistration.
''' </summary>
Public Class frmLoginDetails
    ''' <summary>
    ''' Shared by the methods below. Each query creates its own connection and command.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' Takes the first selected row, hides this form and loads the row into frmRegistration. Update
    ''' and Delete are turned on and Save is turned off there, so the loaded user is edited rather
    ''' than added again.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            Dim rowUser = dataGridView1.SelectedRows(0)
            ' The grid's empty add-row has no user in it, so clicking it does nothing.
            If rowUser.IsNewRow Then Exit Sub
            Me.Hide()
            frmRegistration.Show()
            ' Cells(0) to Cells(6) follow the column order of the SELECT in GetData and
            ' txtUsers_TextChanged.
            frmRegistration.txtUserName.Text = rowUser.Cells(0).Value.ToString
            frmRegistration.cmbUserType.Text = rowUser.Cells(1).Value.ToString
            frmRegistration.txtPassword.Text = rowUser.Cells(2).Value.ToString
            frmRegistration.txtName.Text = rowUser.Cells(3).Value.ToString
            frmRegistration.txtContactNo.Text = rowUser.Cells(4).Value.ToString
            frmRegistration.txtEmail.Text = rowUser.Cells(5).Value.ToString
            frmRegistration.dtpJoiningDate.Value = rowUser.Cells(6).Value
            frmRegistration.btnUpdate_record.Enabled = True
            frmRegistration.btnDelete.Enabled = True
            frmRegistration.btnSave.Enabled = False
            ' The focus goes to the password box on frmRegistration.
            frmRegistration.txtPassword.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws each row's 1-based number in its row header, 15 px from the left edge. For example,
    ''' row index 0 shows "1". The header width only ever grows, so it fits the widest number drawn
    ''' so far.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    ''' <summary>
    ''' Re-runs the user query on every keystroke, keeping only user names that start with the typed
    ''' text. The columns are the same as in GetData, so the row-header click reads the same cells.
    ''' </summary>
    Private Sub txtUsers_TextChanged(sender As Object, e As EventArgs) Handles txtUsers.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT UserName as [User Name], UserType as [User Type], User_Password as [Password], NameOfuser as [Name], ContactNo as [Contact No], Email, JoiningDate as [Joining Date] from Registration where UserName like ? order by UserName", con)
            ' The appended "%" makes this a prefix match. An empty box matches every user.
            cmd.Parameters.AddWithValue("@UserName", txtUsers.Text & "%")
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Registration")
            dataGridView1.DataSource = ds.Tables("Registration").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads all users, sorted by user name. It runs when the form loads.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT UserName as [User Name], UserType as [User Type], User_Password as [Password], NameOfuser as [Name], ContactNo as [Contact No], Email, JoiningDate as [Joining Date] from Registration order by UserName", con)
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Registration")
            dataGridView1.DataSource = ds.Tables("Registration").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Opens a new, visible Excel workbook. The grid headers go in row 1 and the grid rows go below
    ''' them.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim appExcel As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim appWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
            Dim appWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
            appWorkBook = appExcel.Workbooks.Add
            appWorkSheet = appWorkBook.Worksheets(1)
            appExcel.Visible = True
            Dim r, c As Short
            Dim CurrentRow, CurrentColumn As Short
            ' The loop below runs to CurrentRow - 1, so it skips the grid's last row, the empty
            ' add-row. For example, 5 grid rows export rows 0 to 3 into sheet rows 2 to 5.
            CurrentRow = dataGridView1.RowCount - 1
            CurrentColumn = dataGridView1.Columns.Count - 1
            With appWorkSheet
                .Cells.Select()
                .Cells.Delete()
                For c = 0 To CurrentColumn
                    .Cells(1, c + 1).Value = dataGridView1.Columns(c).HeaderText
                Next
                For r = 0 To CurrentRow - 1
                    For c = 0 To CurrentColumn
                        ' Sheet cells start at 1 and row 1 holds the headers, hence r + 2 and c +
                        ' 1.
                        .Cells(r + 2, c + 1).value = dataGridView1.Rows(r).Cells(c).Value
                    Next
                Next
                ' Only the header row is made bold and 12 pt.
                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 12
                .Cells.Columns.AutoFit()
                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
            ' Only this reference is dropped. Excel stays open with the workbook shown, since it
            ' was made visible and nothing here closes it.
            appExcel = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' The grid is filled as soon as the form loads.
    ''' </summary>
    Private Sub frmLoginDetails_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub
End Class
