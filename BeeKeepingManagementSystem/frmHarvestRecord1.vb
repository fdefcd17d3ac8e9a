' Shows harvest records joined to their apiary in a grid. The user can narrow the list by an
' apiary-name prefix or by a harvest date range, and can copy the grid into a new Excel worksheet.
' Each query path opens its own connection to the Access database, fills a fresh DataSet, binds
' the grid to that table's view and closes the connection in Finally. The con and cmd fields are
' overwritten by whichever query runs last. Load and the reset button both reload the unfiltered
' list through GetData, and the export copies whatever the grid currently shows.
Imports System.Data.OleDb
Public Class frmHarvestRecord1
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' Draws a 1-based row number in each row header. The header column is widened whenever the
    ''' measured text plus 20 pixels no longer fits, so it only ever grows.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(sender As System.Object, e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim rowIdx As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(rowIdx, Font)

        If (dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20))) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim br As Brush = SystemBrushes.ControlText
        ' The number sits 15 pixels in from the row's left edge and is centred vertically; for a
        ' 22-pixel row and 13-pixel text the y offset is (22-13)/2 = 4.5.
        e.Graphics.DrawString(rowIdx, Font, br, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub
    ''' <summary>
    ''' Handles every change to the text box, so each keystroke runs a new query.
    ''' </summary>
    Private Sub txtApiarys_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            cmd = New OleDbCommand("SELECT Harvest.ID as [ID],ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], Harvest_Date as [Harvest Date], ProductName as [Product Name], Quantity, Nectar_Source as [Nectar Source], MoisturePer as [Moisture %], Comments from Harvest,Apiary where Apiary.ID=Harvest.ApiaryID and Apiary_Name like ? order by Apiary_Name", con)
            ' Appending % turns the LIKE into a prefix match, so typing "Ho" matches "Home Yard".
            ' An empty box becomes "%" and matches every apiary. OLE DB binds ? placeholders by
            ' position, so the parameter name is not used for matching.
            cmd.Parameters.AddWithValue("@ApiaryName", txtApiary.Text & "%")
            Dim da As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Harvest")
            dataGridView1.DataSource = ds.Tables("Harvest").DefaultView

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
            ' Returns the same columns as the filtered queries, ordered by apiary name and then by
            ' harvest date.
            cmd = New OleDbCommand("SELECT Harvest.ID as [ID],ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], Harvest_Date as [Harvest Date], ProductName as [Product Name], Quantity, Nectar_Source as [Nectar Source], MoisturePer as [Moisture %], Comments from Harvest,Apiary where Apiary.ID=Harvest.ApiaryID order by Apiary_Name,Harvest_Date", con)
            Dim da As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Harvest")
            dataGridView1.DataSource = ds.Tables("Harvest").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes the column header texts to sheet row 1 and the grid data from row 2 downward.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim ExcelApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application

        Try
            Dim ExcelWb As Microsoft.Office.Interop.Excel.Workbook = ExcelApp.Workbooks.Add
            Dim ExcelWs As Microsoft.Office.Interop.Excel.Worksheet = ExcelWb.Worksheets(1)
            ExcelApp.Visible = True

            Dim intRowLimit As Int16
            Dim intColLimit As Int16
            ' The data loop stops at intRowLimit - 1, which is RowCount - 2. With 5 grid rows,
            ' rows 0 to 3 are written to sheet rows 2 to 5, and the last grid row is not exported.
            intRowLimit = dataGridView1.RowCount - 1
            intColLimit = dataGridView1.Columns.Count - 1

            With ExcelWs
                .Cells.Select()
                .Cells.Delete()

                Dim iColIdx As Int16
                For iColIdx = 0 To intColLimit
                    .Cells(1, iColIdx + 1).Value = dataGridView1.Columns(iColIdx).HeaderText
                Next

                Dim iRowIdx As Int16
                Dim iColumnIdx As Int16
                For iRowIdx = 0 To (intRowLimit - 1)
                    For iColumnIdx = 0 To intColLimit
                        ' Sheet cells are 1-based and grid indexes are 0-based. Rows therefore get
                        ' +2 to land below the header, and columns get +1.
                        .Cells(iRowIdx + 2, iColumnIdx + 1).value = dataGridView1.Rows(iRowIdx).Cells(iColumnIdx).Value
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
            ' Only the reference is released here; the Excel window stays open for the user.
            ExcelApp = Nothing
        End Try

    End Sub
    Private Sub frmHarvestRecord1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' The two ? placeholders bind by position, so the From parameter must be added before
            ' the To parameter.
            cmd = New OleDbCommand("SELECT Harvest.ID as [ID],ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], Harvest_Date as [Harvest Date], ProductName as [Product Name], Quantity, Nectar_Source as [Nectar Source], MoisturePer as [Moisture %], Comments from Harvest,Apiary where Apiary.ID=Harvest.ApiaryID and Harvest_Date between ? And ? order by Harvest_date", con)
            ' Both picker values are cut to midnight with .Date, and BETWEEN includes both ends of
            ' the range.
            cmd.Parameters.Add("@HarvestDateFrom", OleDbType.Date).Value = dtpHarvestDateFrom.Value.Date
            cmd.Parameters.Add("@HarvestDateTo", OleDbType.Date).Value = dtpHarvestDateTo.Value.Date
            Dim da As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            da.Fill(ds, "Harvest")

            dataGridView1.DataSource = ds.Tables("Harvest").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Clearing the box fires the text-changed handler, which first runs the prefix query with
        ' "%". GetData then reloads the full list.
        txtApiary.Text = ""

        dtpHarvestDateFrom.Value = Today
        dtpHarvestDateTo.Value = Today

        GetData()
    End Sub

    ''' <summary>
    ''' Rejects an end date that falls before the start date. Setting e.Cancel keeps the focus in
    ''' the To picker until the range is corrected. Equal dates pass, because Compare returns 0 for
    ''' them.
    ''' </summary>
    Private Sub dtpHarvestDateTo_Validating(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles dtpHarvestDateTo.Validating
        Dim StartDate As Date = dtpHarvestDateFrom.Value.Date
        Dim EndDate As Date = dtpHarvestDateTo.Value.Date
        If Date.Compare(StartDate, EndDate) > 0 Then
            MessageBox.Show("Invalid Selection", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            dtpHarvestDateTo.Focus()
        End If
    End Sub
End Class
