' Shows hive records joined with their apiary names in a grid, numbers the grid rows, filters the
' records by apiary name and exports the grid to Excel. On load GetData fills the grid with every
' hive, and typing in txtApiary replaces the grid's source with a prefix-filtered run of the same
' query. Each query opens a new connection into the shared con field and closes it in Finally. The
' export reads whatever the grid currently holds, so it reflects the latest filter.
Imports System.Data.OleDb
Public Class frmHiveRecord1
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New System.Data.DataTable()

    ''' <summary>
    ''' Draws the 1-based row number into each row header after the row paints, so row index 9 shows
    ''' "10". The header is widened to the text width plus 20 pixels whenever it is narrower.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)

        If dataGridView1.RowHeadersWidth < Convert.ToInt32(size.Width + 20) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32(size.Width + 20)

        End If


        Dim b As Brush = SystemBrushes.ControlText
        ' The number is drawn 15 pixels in from the row's left edge and centred vertically, so a
        ' 22-pixel row with 14-pixel text gets a top offset of 4.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    Private Sub txtApiarys_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApiary.TextChanged
       
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The comma join with Apiary.ID=Hive.ApiaryID behaves as an inner join, so a hive
            ' without a matching apiary row never appears.
            cmd = New OleDbCommand("SELECT Hive.ID as [ID], Hive_Date as [Date], Type, ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], State, Queen, Frame_count as [Frame Count], Strength, GPS, Comment from Apiary,Hive where Apiary.ID=Hive.ApiaryID and Apiary_Name like ? order by Apiary_Name", con)
            ' The trailing % makes LIKE a prefix match, so typing "Bee" keeps apiaries whose names
            ' start with Bee.
            cmd.Parameters.AddWithValue("?", txtApiary.Text & "%")
            Dim ad As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As DataSet = New DataSet
            ad.Fill(ds, "Hive")
            ' Binding to a new DataSet each time replaces the earlier result rather than adding to
            ' it.
            dataGridView1.DataSource = ds.Tables("Hive").DefaultView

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
            ' This is the same column list and join as the filtered query, but without the name
            ' condition.
            cmd = New OleDbCommand("SELECT Hive.ID as [ID], Hive_Date as [Date], Type, ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], State, Queen, Frame_count as [Frame Count], Strength, GPS, Comment from Apiary,Hive where Apiary.ID=Hive.ApiaryID order by Apiary_Name", con)
            Dim ad As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As DataSet = New DataSet
            ad.Fill(ds, "Hive")
            dataGridView1.DataSource = ds.Tables("Hive").DefaultView

        Catch ex As Exception

            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            con.Close()
        End Try

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor

        Dim xlBook As Microsoft.Office.Interop.Excel.Workbook, ObjSheet As Microsoft.Office.Interop.Excel.Worksheet, iRecordsCount As Int16, iColumnCount As Int16, i As Int16, j As Int16, objApp As Microsoft.Office.Interop.Excel.Application
        objApp = New Microsoft.Office.Interop.Excel.Application

        Try
            xlBook = objApp.Workbooks.Add
            ObjSheet = CType(xlBook.Worksheets.Item(1), Microsoft.Office.Interop.Excel.Worksheet)
            ' The workbook is made visible before filling, so the user sees the cells being
            ' written.
            objApp.Visible = True
            ' RowCount minus one, with the loop stopping at iRecordsCount - 1, covers grid rows 0
            ' to RowCount-2. With RowCount 5, rows 0 to 3 are exported.
            iRecordsCount = dataGridView1.RowCount - 1
            iColumnCount = dataGridView1.Columns.Count - 1

            With ObjSheet
                .Cells.Select()
                .Cells.Delete()

                For i = 0 To iColumnCount
                    ' Excel cells are 1-based, so column index i is written to sheet column i+1
                    ' and headers fill row 1.
                    .Cells(1, i + 1).Value = dataGridView1.Columns(i).HeaderText
                Next

                For i = 0 To iRecordsCount - 1
                    For j = 0 To iColumnCount
                        ' Data starts below the header, so grid row i lands on sheet row i+2.
                        .Cells(i + 2, j + 1).value = dataGridView1.Rows(i).Cells(j).Value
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
            ' Only the local reference is dropped. Excel is never told to quit, so the filled
            ' workbook stays open for the user.
            objApp = Nothing
        End Try
    End Sub
    Private Sub frmHiveRecord1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub

End Class
