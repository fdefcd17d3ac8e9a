' Lists apiary records from an Access database in a grid, filters them by name as the user types,
' and exports the grid to a new Excel workbook. The load handler and the text-change handler each
' open a fresh connection through the shared con and cmd fields. Each then fills a new DataSet and
' binds its Apiary table's DefaultView to the grid. The export reads whatever the grid currently
' shows, so it follows the latest filter.
Imports System
Imports System.IO.File
Imports System.Data
Imports System.Data.OleDb
Public Class frmApiaryRecord1
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        ' Row numbers are one-based, so grid row index 0 is labelled "1".
        Dim rowIdx As String = (e.RowIndex + 1).ToString()
        Dim headerSize As SizeF = e.Graphics.MeasureString(rowIdx, Me.Font)

        ' Widens the header to the text width plus 20 pixels. It only ever grows, so it never
        ' shrinks when fewer digits are needed.
        If Me.dataGridView1.RowHeadersWidth < Convert.ToInt32((headerSize.Width + 20)) Then
            Me.dataGridView1.RowHeadersWidth = Convert.ToInt32((headerSize.Width + 20))
        End If

        Dim b As Brush = SystemBrushes.ControlText
        ' Draws the number 15 pixels in from the row's left edge, centred vertically in the row.
        e.Graphics.DrawString(rowIdx, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - headerSize.Height) / 2.0F))
    End Sub
    Private Sub txtApiarys_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The column aliases become the grid's header texts, which the Excel export copies
            ' into row 1.
            cmd = New OleDbCommand("SELECT ID, Apiary_Name as [Apiary Name], Apiary_Date as [Date], Owner, Phone, Location, District, Region, Country, Latitude, Longitude from Apiary where Apiary_Name like ? order by Apiary_Name", con)
            ' OleDb binds the ? placeholder by position, not by name. Appending % makes a prefix
            ' match, so "Ha" becomes "Ha%". An empty box becomes "%" and lists every apiary that
            ' has a name.
            cmd.Parameters.AddWithValue("@ApiaryName", Me.txtApiary.Text & "%")
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As DataSet = New DataSet
            adp.Fill(ds, "Apiary")
            dataGridView1.DataSource = ds.Tables("Apiary").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT ID, Apiary_Name as [Apiary Name], Apiary_Date as [Date], Owner, Phone, Location, District, Region, Country, Latitude, Longitude from Apiary order by Apiary_Name", con)
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As DataSet = New DataSet
            adp.Fill(ds, "Apiary")
            dataGridView1.DataSource = ds.Tables("Apiary").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim excelApp As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim oBook As Microsoft.Office.Interop.Excel.Workbook = excelApp.Workbooks.Add

            Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet = oBook.Worksheets(1)
            excelApp.Visible = True

            Dim col As Short
            Dim row As Short
            ' rowCount is one less than the grid's row count, and the loop below stops at rowCount
            ' - 1, so the grid's last row is not written. For example, with 5 grid rows, rows 0 to
            ' 3 are exported.
            Dim rowCount As Short = dataGridView1.RowCount - 1
            Dim colCount As Short = dataGridView1.Columns.Count - 1
            With oSheet
                .Cells.Select()
                .Cells.Delete()

                For col = 0 To colCount
                    ' Excel cells are 1-based, so headers fill row 1 and grid cell (row, col)
                    ' lands at (row + 2, col + 1).
                    .Cells(1, col + 1).Value = Me.dataGridView1.Columns(col).HeaderText
                Next

                For row = 0 To rowCount - 1
                    For col = 0 To colCount
                        .Cells(row + 2, col + 1).value = Me.dataGridView1.Rows(row).Cells(col).Value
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
            excelApp = Nothing
        End Try
    End Sub
    Private Sub frmApiaryRecord1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        GetData()
    End Sub
End Class
