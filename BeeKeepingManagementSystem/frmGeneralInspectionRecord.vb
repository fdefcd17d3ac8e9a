' Lists general hive inspection records joined with their hive and apiary, lets the user narrow
' them by an apiary name prefix or an inspection date range, exports the grid to a new Excel
' workbook, and opens a clicked row in frmInsp_General for editing. Each query builds a new
' connection in the shared con field, fills a fresh DataSet and binds that table's DefaultView to
' dataGridView1, closing the connection in Finally. Loading the form and the reset button run the
' unfiltered GetData, while typing in txtApiary or pressing Button2 replaces the grid with
' filtered rows. All three queries select the same columns in the same order, which the row-header
' handler relies on when it reads cells by position.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Public Class frmGeneralInspectionRecord
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    ''' <summary>
    ''' The query methods declare local adp and ds of the same names, which hide these fields, so
    ''' their results are not stored here.
    ''' </summary>
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable
    ''' <summary>
    ''' Reads the first selected row; with no selection the index throws and the Catch shows the
    ''' message instead of opening the editor.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            Dim dr As DataGridViewRow = dataGridView1.SelectedRows(0)
            If dr.IsNewRow Then Exit Sub
            ' The list is hidden, not closed, so its grid and filters are kept while the editor is
            ' shown.
            Me.Hide()
            frmInsp_General.Show()
            ' Cell indexes follow the column order of the SELECT, so 8 is Strength % and 9 is Hive
            ' State. Reordering the query columns means remapping these indexes. The empty new-row
            ' line has no record and was passed over above.
            frmInsp_General.txtID.Text = dr.Cells(0).Value.ToString
            frmInsp_General.cmbHiveID.Text = dr.Cells(1).Value.ToString
            frmInsp_General.txtApiaryName.Text = dr.Cells(2).Value.ToString
            ' The cell value is assigned as an Object, so a value that is not a date throws and
            ' lands in the Catch with the editor half filled.
            frmInsp_General.dtpDate.Value = dr.Cells(3).Value
            ' Only the exact text Yes ticks a box; any other value, including an empty cell,
            ' leaves it unticked.
            If dr.Cells(4).Value.ToString = "Yes" Then
                frmInsp_General.chkQueen.Checked = True
            Else
                frmInsp_General.chkQueen.Checked = False
            End If
            If dr.Cells(5).Value.ToString = "Yes" Then
                frmInsp_General.chkEggs.Checked = True
            Else
                frmInsp_General.chkEggs.Checked = False
            End If
            If dr.Cells(6).Value.ToString = "Yes" Then
                frmInsp_General.chkUncappedBlood.Checked = True
            Else
                frmInsp_General.chkUncappedBlood.Checked = False
            End If
            If dr.Cells(7).Value.ToString = "Yes" Then
                frmInsp_General.chkCappedBlood.Checked = True
            Else
                frmInsp_General.chkCappedBlood.Checked = False
            End If
            frmInsp_General.cmbState.Text = dr.Cells(9).Value.ToString
            frmInsp_General.txtStrengthPer.Text = dr.Cells(8).Value.ToString
            frmInsp_General.cmbTemp.Text = dr.Cells(10).Value.ToString
            ' Enabling Update and Delete while disabling Save puts the editor into edit mode for
            ' the loaded ID rather than new-record mode.
            frmInsp_General.btnUpdate_record.Enabled = True
            frmInsp_General.btnDelete.Enabled = True
            frmInsp_General.btnSave.Enabled = False
            frmInsp_General.cmbHiveID.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the 1-based row number in each row header after the row paints; the header is widened
    ''' to the text width plus 20 pixels but never narrowed, so if "100" measures 21 pixels the
    ''' header grows to at least 41.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim rowIdx As String = (e.RowIndex + 1).ToString()

        Dim size As SizeF = e.Graphics.MeasureString(rowIdx, Me.Font)
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If

        Dim b As Brush = SystemBrushes.ControlText

        ' The number starts 15 pixels in and is centred vertically: in a 22-pixel row with
        ' 13-pixel text it sits 4.5 pixels below the row top.
        e.Graphics.DrawString(rowIdx, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2.0F))

    End Sub

    ''' <summary>
    ''' Runs on every keystroke, re-querying the database each time.
    ''' </summary>
    Private Sub txtApiarys_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Inspection_General.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], Insp_Date as [inspection Date], chkQueen as [Queen], chkEggs as [Eggs], chkUncapped_blood as [Uncapped Blood], chkCapped_Blood as [Capped Blood], StrengthPer as [Strength %], Hive_State as [Hive State], Temperature from Apiary,Hive,Inspection_General where Apiary.ID=Hive.ApiaryID and Inspection_General.Hive_ID=Hive.ID and Apiary_Name like ? order by Apiary_Name", con)
            ' OleDb binds ? markers by position, so the parameter name is ignored; appending %
            ' makes a prefix match, and empty text becomes % alone, which matches every apiary.
            cmd.Parameters.AddWithValue("@ApiaryName", txtApiary.Text & "%")
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            adp.Fill(ds, "Inspection_General")
            dataGridView1.DataSource = ds.Tables("Inspection_General").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Unfiltered list, ordered by apiary name and then by inspection date.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Inspection_General.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], Insp_Date as [inspection Date], chkQueen as [Queen], chkEggs as [Eggs], chkUncapped_blood as [Uncapped Blood], chkCapped_Blood as [Capped Blood], StrengthPer as [Strength %], Hive_State as [Hive State], Temperature from Apiary,Hive,Inspection_General where Apiary.ID=Hive.ApiaryID and Inspection_General.Hive_ID=Hive.ID order by Apiary_Name,Insp_Date", con)
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            adp.Fill(ds, "Inspection_General")
            dataGridView1.DataSource = ds.Tables("Inspection_General").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Short counters hold at most 32767, so the grid's row and column counts must stay within
    ''' that.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim rowcount As Short
        Dim columncount As Short
        Dim rowcounter As Short
        Dim colcounter As Short

        Dim excelApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application
        Try
            Dim book As Microsoft.Office.Interop.Excel.Workbook
            book = excelApp.Workbooks.Add()
            Dim sheet As Microsoft.Office.Interop.Excel.Worksheet
            sheet = CType(book.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)
            excelApp.Visible = True
            ' With rowcount set to RowCount - 1 and the loop running to rowcount - 1, the last
            ' grid row is skipped: 5 data rows plus the new-row placeholder give RowCount 6, and
            ' grid rows 0 to 4 go to sheet rows 2 to 6.
            rowcount = dataGridView1.RowCount - 1
            columncount = dataGridView1.Columns.Count - 1
            With sheet
                .Cells.Select()
                .Cells.Delete()
                For colcounter = 0 To columncount
                    ' Row 1 takes the header texts, which are the SQL aliases such as Strength %.
                    .Cells(1, colcounter + 1).Value = dataGridView1.Columns(colcounter).HeaderText
                Next
                For rowcounter = 0 To rowcount - 1
                    For colcounter = 0 To columncount
                        ' Excel cells are 1-based and row 1 holds headers, hence the +2 row and +1
                        ' column offsets.
                        .Cells(rowcounter + 2, colcounter + 1).value = dataGridView1.Rows(rowcounter).Cells(colcounter).Value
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
            ' Only the reference is dropped; Excel is not quit, so the visible workbook stays open
            ' for the user.
            excelApp = Nothing
        End Try
    End Sub

    Private Sub frmGeneralInspectionRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    ''' <summary>
    ''' Between is inclusive at both ends; .Date strips the time part, so From 3rd and To 5th return
    ''' inspections dated the 3rd through the 5th.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Inspection_General.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], Insp_Date as [inspection Date], chkQueen as [Queen], chkEggs as [Eggs], chkUncapped_blood as [Uncapped Blood], chkCapped_Blood as [Capped Blood], StrengthPer as [Strength %], Hive_State as [Hive State], Temperature from Apiary,Hive,Inspection_General where Apiary.ID=Hive.ApiaryID and Inspection_General.Hive_ID=Hive.ID and Insp_Date between ? And ? order by Insp_date", con)
            ' Parameters are bound in the order added, which must match the ? order: From first,
            ' then To.
            cmd.Parameters.Add("@DateFrom", OleDbType.Date).Value = dtpInspDateFrom.Value.Date
            cmd.Parameters.Add("@DateTo", OleDbType.Date).Value = dtpInspDateTo.Value.Date
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            adp.Fill(ds, "Inspection_General")
            ' DataSet table lookup ignores case when only one table matches, so this differently
            ' cased name still finds the filled table.
            dataGridView1.DataSource = ds.Tables("Inspection_general").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' If the box held text, clearing it raises TextChanged, which queries once with % before
        ' GetData rebinds the full list ordered by apiary and date.
        txtApiary.Text = ""
        dtpInspDateFrom.Value = Today
        dtpInspDateTo.Value = Today
        GetData()
    End Sub

    Private Sub dtpInspDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpInspDateTo.Validating
        ' e.Cancel keeps focus here, so no search runs with From later than To.
        If (dtpInspDateFrom.Value.Date > dtpInspDateTo.Value.Date) Then
            MessageBox.Show("Invalid Selection", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            dtpInspDateTo.Focus()
        End If
    End Sub
End Class
