' Shows the beekeeper records from an Access database in a grid, where they can be filtered by
' name, opened for editing or exported to Excel. On load, GetData fills the grid with every
' record. Each keystroke in the search box re-queries with a name-prefix match. Both queries open
' a new connection in the shared con field and close it in Finally. Clicking a row header copies
' the row's cells, by position, into frmBeeKeeper, so the column order of the SELECT must match
' those assignments.
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class frmBeekeeperRecord

    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    ''' <summary>
    ''' Replaced with a new connection by each query method before it is opened.
    ''' </summary>
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    'Procedures...


    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            ' If no row is selected, indexing throws and the Catch reports it in a message box.
            Dim rowBeekeeper = dataGridView1.SelectedRows(0)
            ' The blank append row has no stored values, so the method leaves before any cell is
            ' read.
            If rowBeekeeper.IsNewRow Then Exit Sub
            Me.Hide()
            frmBeeKeeper.Show()
            ' Cells are read by index 0 to 10 in the SELECT's column order: ID, name, position and
            ' so on through Country. A DBNull value becomes an empty string through ToString.
            frmBeeKeeper.txtBeekeeperID.Text = rowBeekeeper.Cells(0).Value.ToString
            frmBeeKeeper.txtBeekeeperName.Text = rowBeekeeper.Cells(1).Value.ToString
            frmBeeKeeper.cmbPosition.Text = rowBeekeeper.Cells(2).Value.ToString
            frmBeeKeeper.cmbGender.Text = rowBeekeeper.Cells(3).Value.ToString
            frmBeeKeeper.txtMB.Text = rowBeekeeper.Cells(4).Value.ToString
            frmBeeKeeper.txtTB.Text = rowBeekeeper.Cells(5).Value.ToString
            frmBeeKeeper.txtNameOfGrp.Text = rowBeekeeper.Cells(6).Value.ToString
            frmBeeKeeper.txtDistrict.Text = rowBeekeeper.Cells(7).Value.ToString
            frmBeeKeeper.txtPortion.Text = rowBeekeeper.Cells(8).Value.ToString
            frmBeeKeeper.txtRegion.Text = rowBeekeeper.Cells(9).Value.ToString
            frmBeeKeeper.cmbCountry.Text = rowBeekeeper.Cells(10).Value.ToString
            ' Puts the editing form into update mode: update and delete are enabled and save is
            ' disabled.
            frmBeeKeeper.btnUpdate_record.Enabled = True
            frmBeeKeeper.btnDelete.Enabled = True
            frmBeeKeeper.btnSave.Enabled = False
            frmBeeKeeper.txtBeekeeperName.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        ' Row numbers shown to the user start at 1, not at the zero-based index.
        Dim strRowNumber As String = (e.RowIndex + 1).ToString
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        ' The header is only ever widened, never shrunk, to fit the number plus 20 pixels of
        ' padding. For example, text 30 wide makes it at least 50.
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' The number is drawn 15 pixels in and centred vertically. With a row height of 22 and a
        ' text height of 14, it sits 4 pixels below the row top.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    Private Sub txtBeekeepers_TextChanged(sender As Object, e As EventArgs) Handles txtBeekeepers.TextChanged
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT  ID, Beekeeper_name as [Beekeeper Name], [Position], Gender, ModernBeehive as [Modern Beehive], TraditionalBeehive as [Traditional Beehive], NameOfGroup as [Name Of Group], District, Portion, Region, Country from Beekeeper where " _
                                     & "Beekeeper_Name like ? order by Beekeeper_Name", con)
            ' Appending % turns the match into a prefix match. OleDb binds parameters by position
            ' to ?, so the name given here is not used in matching. Empty text gives "%", which
            ' matches every non-null name.
            cmd.Parameters.AddWithValue("@BeekeeperName", txtBeekeepers.Text & "%")
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()

            adp.Fill(ds, "Beekeeper")
            ' Binding to the DefaultView replaces the grid's whole contents on each call.
            dataGridView1.DataSource = ds.Tables("Beekeeper").DefaultView

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every beekeeper sorted by name, with the same columns and aliases as the search query.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT ID, Beekeeper_name as [Beekeeper Name], [Position], Gender, ModernBeehive as [Modern Beehive], TraditionalBeehive as [Traditional Beehive], NameOfGroup as [Name Of Group], District, Portion, Region, Country from Beekeeper order by Beekeeper_Name", con)
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()

            adp.Fill(ds, "Beekeeper")
            dataGridView1.DataSource = ds.Tables("Beekeeper").DefaultView

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        '' First declare your application os Excel, workbook, and worksheet.
        Dim appExcel As New Microsoft.Office.Interop.Excel.Application
        Try
            ''creating object of workbook and worksheet to work with their properties and event

            Dim appWorkBook As Excel.Workbook = Nothing
            Dim appWorkSheet As Excel.Worksheet = Nothing
            ''assigning the reference of workbook and worksheet
            appWorkBook = appExcel.Workbooks.Add
            appWorkSheet = appWorkBook.Worksheets(1)
            ' Excel is shown before the data is written, so the cells fill in on screen.
            appExcel.Visible = True
            ''With statement used to hold a reference to the object (appWorkSheet) so you don′t have to name it over and over.
            ''dgv to excel
            Dim r, c As Short
            Dim CurrentRow, CurrentColumn As Short
            ' The row loop below runs from 0 to RowCount - 2, so the last grid row is not
            ' exported. With 5 grid rows, rows 0 to 3 are written.
            CurrentRow = dataGridView1.RowCount - 1
            CurrentColumn = dataGridView1.Columns.Count - 1
            With appWorkSheet
                .Cells.Select()
                ' Clears the sheet before writing.
                .Cells.Delete()
                ''Export the Columns to excel file
                For c = 0 To CurrentColumn
                    ' Excel cells are 1-based, and row 1 holds the headers. Grid row r therefore
                    ' goes to sheet row r + 2, and column c goes to column c + 1.
                    .Cells(1, c + 1).Value = dataGridView1.Columns(c).HeaderText
                Next
                ''Export rows to excel file
                For r = 0 To CurrentRow - 1
                    For c = 0 To CurrentColumn
                        .Cells(r + 2, c + 1).value = dataGridView1.Rows(r).Cells(c).Value
                    Next
                Next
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
            ' Drops only this reference; the visible Excel window and its workbook stay open for
            ' the user.
            appExcel = Nothing
        End Try
    End Sub

    Private Sub frmBeekeeperRecord_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub
End Class
