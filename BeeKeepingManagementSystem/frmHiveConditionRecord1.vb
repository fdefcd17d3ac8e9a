' Lists hive condition inspections from an Access database in a grid, joining each inspection to
' its hive and that hive's apiary. The user can filter by apiary name prefix or by inspection date
' range, and can export the grid to a new Excel workbook. Each query path creates a fresh
' connection in the shared con field, fills a new DataSet, binds the resulting table's DefaultView
' to the grid, and closes the connection in Finally. Loading the form and the reset button both
' call GetData for the unfiltered list.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class frmHiveConditionRecord1
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' Paints a 1-based row number into each row header, so RowIndex 8 shows "9". The header is
    ''' widened to the text width plus 20 pixels when needed, and is never narrowed.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint

        Dim rowNumber As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(rowNumber, Me.Font)
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' The number starts 15 pixels in from the row's left edge and is centred vertically: with
        ' a row 22 high and text 14 high, it sits 4 pixels down.
        e.Graphics.DrawString(rowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))

    End Sub


    ''' <summary>
    ''' Re-queries on every keystroke, so the grid always reflects the current prefix.
    ''' </summary>
    Private Sub txtApiarys_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtApiary.TextChanged

        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The three tables are joined through the WHERE conditions. Only inspections whose
            ' hive belongs to an existing apiary appear.
            cmd = New OleDbCommand("SELECT Inspection_Hive_Condition.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], hive_cond_date as [Inspection Date], Population, queen_cells as [Queen Cells], Laying_pattern as [Laying Pattern], Equipment_condition as [Equipment Condition], Brace_Comb as [Brace Comb], Propolis, dead_bees as [Dead Bees], Moisture, mold as [Mold],FoundationType as [Foundation Type], Disease, Treatment from Apiary,Hive,Inspection_Hive_Condition where Apiary.ID=Hive.ApiaryID and Inspection_Hive_Condition.Hive_ID=Hive.ID and Apiary_Name like ? order by Apiary_Name", con)
            ' OLE DB binds the ? placeholder by position, not by the parameter name. Appending %
            ' turns the text into a prefix match: "Sun" finds names beginning with "Sun", and
            ' empty text becomes "%", which matches every apiary.
            cmd.Parameters.AddWithValue("@ApiaryName", txtApiary.Text & "%")
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Inspection_Hive_Condition")
            dataGridView1.DataSource = ds.Tables("Inspection_Hive_Condition").DefaultView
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
            ' Same columns and joins as the filtered queries, but with no filter, sorted by apiary
            ' and then by inspection date.
            cmd = New OleDbCommand("SELECT Inspection_Hive_Condition.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], hive_cond_date as [Inspection Date], Population, queen_cells as [Queen Cells], Laying_pattern as [Laying Pattern], Equipment_condition as [Equipment Condition], Brace_Comb as [Brace Comb], Propolis, dead_bees as [Dead Bees], Moisture, mold as [Mold],FoundationType as [Foundation Type], Disease, Treatment from Apiary,Hive,Inspection_Hive_Condition where Apiary.ID=Hive.ApiaryID and Inspection_Hive_Condition.Hive_ID=Hive.ID order by Apiary_Name,hive_cond_date", con)
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Inspection_Hive_Condition")
            dataGridView1.DataSource = ds.Tables("Inspection_Hive_Condition").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the grid's header texts and cell values into the first sheet of a new, visible Excel
    ''' workbook. The header goes in row 1 and the data starts at row 2.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim excelApp As Excel.Application
        Dim book As Excel.Workbook
        Dim sheet As Excel.Worksheet
        Dim x, y, totColumns, totRows As Int16
        excelApp = New Excel.Application
        Try
            book = excelApp.Workbooks.Add
            sheet = book.Worksheets(1)
            excelApp.Visible = True
            totRows = dataGridView1.RowCount - 1
            totColumns = dataGridView1.Columns.Count - 1
            'Get columns headertext of datagridview1

            With sheet
                .Cells.Select()
                ' Clears the whole sheet so that only the grid's contents remain.
                .Cells.Delete()
                For x = 0 To totColumns
                    .Cells(1, x + 1).Value = dataGridView1.Columns(x).HeaderText
                Next
                ' The loop stops one short of totRows. With RowCount 5, totRows is 4, so y runs 0
                ' to 3 and four grid rows land in sheet rows 2 to 5.
                For y = 0 To totRows - 1
                    For x = 0 To totColumns
                        .Cells(y + 2, x + 1).value = dataGridView1.Rows(y).Cells(x).Value
                    Next
                Next
                ' Bold, 12-point text sets the header row apart before the columns are auto-fitted
                ' to their contents.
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
            ' Only the reference is dropped; the workbook stays open in Excel for the user.
            excelApp = Nothing
        End Try
    End Sub

    Private Sub frmHiveConditionRecord1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' BETWEEN includes both end dates, and the rows are sorted by inspection date.
            cmd = New OleDbCommand("SELECT Inspection_Hive_Condition.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], hive_cond_date as [Inspection Date], Population, queen_cells as [Queen Cells], Laying_pattern as [Laying Pattern], Equipment_condition as [Equipment Condition], Brace_Comb as [Brace Comb], Propolis, dead_bees as [Dead Bees], Moisture, mold as [Mold],FoundationType as [Foundation Type], Disease, Treatment from Apiary,Hive,Inspection_Hive_Condition where Apiary.ID=Hive.ApiaryID and Inspection_Hive_Condition.Hive_ID=Hive.ID and hive_cond_date between ? And ? order by hive_cond_date", con)
            ' The parameters must be added in the order of the ? marks, From before To. Value.Date
            ' drops the picker's time of day.
            cmd.Parameters.Add("@DateFrom", OleDbType.Date).Value = Me.dtpInspDateFrom.Value.Date
            cmd.Parameters.Add("@DateTo", OleDbType.Date).Value = Me.dtpInspDateTo.Value.Date
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Inspection_Hive_Condition")
            dataGridView1.DataSource = ds.Tables("Inspection_Hive_Condition").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Setting the text to a different value fires TextChanged, which runs the prefix query
        ' with "%" before GetData reloads the full list.
        txtApiary.Text = ""
        dtpInspDateFrom.Value = Today
        dtpInspDateTo.Value = Today
        GetData()

    End Sub

    ''' <summary>
    ''' Runs when focus leaves the To picker. Only the date parts are compared, so a From and To on
    ''' the same day pass whatever their times.
    ''' </summary>
    Private Sub dtpInspDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpInspDateTo.Validating
        ' The message is shown and e.Cancel keeps focus on the picker.
        If Me.dtpInspDateFrom.Value.Date > dtpInspDateTo.Value.Date Then
            MessageBox.Show("Invalid Selection", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            dtpInspDateTo.Focus()
        End If
    End Sub
End Class
