' Lists hive condition inspections, joined with their hive and apiary, in a grid. The user can
' narrow the list by apiary-name prefix or by inspection date range, copy the grid into a new
' Excel workbook, and click a row header to open that record in frmInsp_HiveCondition for editing.
' Each query method builds a new OLE DB connection to the Access database in the data directory,
' fills a new DataSet, binds its table's DefaultView to dataGridView1, and closes the connection
' in Finally. The row-click handler reads cells by position, so it depends on the column order of
' those SELECT statements.
Imports System
Imports System.Data
Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop

Public Class frmHiveConditionRecord
    Private rdr As OleDbDataReader = Nothing
    Private dtable As DataTable
    ''' <summary>
    ''' The query methods share this field and cmd, and each one replaces them with new objects
    ''' before use.
    ''' </summary>
    Private con As OleDbConnection = Nothing
    Private adp As OleDbDataAdapter
    Private ds As DataSet
    Private cmd As OleDbCommand = Nothing
    Private dt As New DataTable
    ''' <summary>
    ''' Copies the clicked row into the inspection form by cell index, following the SELECT column
    ''' list: 0 ID, 1 Hive ID, 2 Apiary Name, 3 Inspection Date, 4 to 7 the four combo values, 8 to
    ''' 12 the yes/no flags, and 13 to 15 foundation, disease and treatment. If no row is selected,
    ''' SelectedRows(0) throws and the Catch shows the message.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            'DataGridViewRowの取得
            Dim dgvrow As DataGridViewRow = dataGridView1.SelectedRows(0)
            ' The placeholder row for new entries holds no record, so nothing is opened for it.
            If dgvrow.IsNewRow Then Exit Sub
            ' The form is hidden, not closed, so this instance keeps its current grid contents and
            ' filter values.
            Me.Hide()
            frmInsp_HiveCondition.Show()

            frmInsp_HiveCondition.txtID.Text = dgvrow.Cells(0).Value.ToString

            frmInsp_HiveCondition.cmbHiveID.Text = dgvrow.Cells(1).Value.ToString
            frmInsp_HiveCondition.txtApiaryName.Text = dgvrow.Cells(2).Value.ToString
            ' The cell value is assigned directly, not as text. A DBNull date makes this
            ' assignment throw, and control jumps to the Catch.
            frmInsp_HiveCondition.dtpDate.Value = dgvrow.Cells(3).Value


            frmInsp_HiveCondition.cmbPopulation.Text = dgvrow.Cells(4).Value.ToString
            frmInsp_HiveCondition.cmbQueenCells.Text = dgvrow.Cells(5).Value.ToString
            frmInsp_HiveCondition.cmbLayingPattern.Text = dgvrow.Cells(6).Value.ToString
            frmInsp_HiveCondition.cmbEquipmentCondition.Text = dgvrow.Cells(7).Value.ToString

            ' Cells 8 to 12 (Brace Comb, Propolis, Dead Bees, Moisture, Mold) map to CheckBox1
            ' through CheckBox5. Only the exact text "Yes" checks a box, so "yes", "Y" or an empty
            ' cell leave it unchecked.
            If dgvrow.Cells(8).Value.ToString = "Yes" Then
                frmInsp_HiveCondition.CheckBox1.Checked = True
            Else
                frmInsp_HiveCondition.CheckBox1.Checked = False
            End If

            If dgvrow.Cells(9).Value.ToString = "Yes" Then
                frmInsp_HiveCondition.CheckBox2.Checked = True
            Else
                frmInsp_HiveCondition.CheckBox2.Checked = False
            End If

            If dgvrow.Cells(10).Value.ToString = "Yes" Then
                frmInsp_HiveCondition.CheckBox3.Checked = True
            Else
                frmInsp_HiveCondition.CheckBox3.Checked = False
            End If

            If dgvrow.Cells(11).Value.ToString = "Yes" Then
                frmInsp_HiveCondition.CheckBox4.Checked = True
            Else
                frmInsp_HiveCondition.CheckBox4.Checked = False
            End If

            If dgvrow.Cells(12).Value.ToString = "Yes" Then
                frmInsp_HiveCondition.CheckBox5.Checked = True
            Else
                frmInsp_HiveCondition.CheckBox5.Checked = False
            End If

            frmInsp_HiveCondition.cmbFoundationType.Text = dgvrow.Cells(13).Value.ToString
            frmInsp_HiveCondition.txtDisease.Text = dgvrow.Cells(14).Value.ToString
            frmInsp_HiveCondition.txtTreatment.Text = dgvrow.Cells(15).Value.ToString
            ' Enabling Update and Delete and disabling Save puts the inspection form in edit mode
            ' for an existing record instead of new entry.
            frmInsp_HiveCondition.btnUpdate_record.Enabled = True
            frmInsp_HiveCondition.btnDelete.Enabled = True
            frmInsp_HiveCondition.btnSave.Enabled = False

            frmInsp_HiveCondition.cmbHiveID.Focus()
        Catch ex As Exception
            'エラー時のメッセージ表示
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws the one-based row number in each row header. Row index 9 draws "10". If that text
    ''' measures 14 pixels wide, the header is widened to at least 34.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim s As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(s, Me.Font)

        'If the current header width is less than what we call the size of the text
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            'Change the RowHeadersWidth to the size + 20 (For padding)
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If

        ' The number is drawn 15 pixels in from the row's left edge and centered vertically. A row
        ' 22 high with text 13 high gives a top offset of 4.5.
        Dim b As Brush = SystemBrushes.ControlText

        'Then we draw the index
        e.Graphics.DrawString(s, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    ''' <summary>
    ''' Reruns the search on every text change. The typed text plus "%" is matched with LIKE, so
    ''' "Ha" finds apiary names starting with "Ha", and an empty box matches every name. OLE DB
    ''' binds ? placeholders by position, so the parameter name has no effect. Results are ordered
    ''' by apiary name only.
    ''' </summary>
    Private Sub txtApiarys_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Inspection_Hive_Condition.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], hive_cond_date as [Inspection Date], Population, queen_cells as [Queen Cells], Laying_pattern as [Laying Pattern], Equipment_condition as [Equipment Condition], Brace_Comb as [Brace Comb], Propolis, dead_bees as [Dead Bees], Moisture, mold as [Mold],FoundationType as [Foundation Type], Disease, Treatment from Apiary,Hive,Inspection_Hive_Condition where Apiary.ID=Hive.ApiaryID and Inspection_Hive_Condition.Hive_ID=Hive.ID and Apiary_Name like ? order by Apiary_Name", con)
            cmd.Parameters.AddWithValue("@ApiaryName", txtApiary.Text & "%")
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Inspection_Hive_Condition")
            Me.dataGridView1.DataSource = ds.Tables("Inspection_Hive_Condition").DefaultView
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads every inspection with no filter, ordered by apiary name and then date. It runs at form
    ''' load and after a reset.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Inspection_Hive_Condition.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], hive_cond_date as [Inspection Date], Population, queen_cells as [Queen Cells], Laying_pattern as [Laying Pattern], Equipment_condition as [Equipment Condition], Brace_Comb as [Brace Comb], Propolis, dead_bees as [Dead Bees], Moisture, mold as [Mold],FoundationType as [Foundation Type], Disease, Treatment from Apiary,Hive,Inspection_Hive_Condition where Apiary.ID=Hive.ApiaryID and Inspection_Hive_Condition.Hive_ID=Hive.ID order by Apiary_Name,hive_cond_date", con)
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Inspection_Hive_Condition")
            Me.dataGridView1.DataSource = ds.Tables("Inspection_Hive_Condition").DefaultView
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    
    ''' <summary>
    ''' Writes the header texts to sheet row 1 and grid values from sheet row 2 onward, in a new
    ''' workbook. The workbook is made visible before filling, so the cells appear as they are
    ''' written.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor

        Dim ExcelX As Excel.Application
        ExcelX = New Excel.Application
        Try
            Dim excelWorkBook As Excel.Workbook = ExcelX.Workbooks.Add
            Dim excelWorkSheet As Excel.Worksheet = excelWorkBook.Worksheets(1)
            ExcelX.Visible = True

            ' The counters are Int16, so a grid with more than 32767 rows overflows, and the Catch
            ' reports the error.
            Dim rowCount As Int16 = dataGridView1.RowCount - 1
            Dim colCount As Int16 = dataGridView1.Columns.Count - 1
            Dim j, k, m As Int16

            With excelWorkSheet
                .Cells.Select()
                .Cells.Delete()
                For m = 0 To colCount
                    .Cells(1, m + 1).Value = dataGridView1.Columns(m).HeaderText
                Next

                ' With 5 grid rows, rowCount is 4 and j runs from 0 to 3, writing sheet rows 2 to
                ' 5. Grid row 4, the last one, is not written.
                For j = 0 To rowCount - 1
                    For k = 0 To colCount
                        .Cells(j + 2, k + 1).value = dataGridView1.Rows(j).Cells(k).Value
                    Next
                Next

                ' Bolds and enlarges only the header row, then fits the column widths to the
                ' copied contents.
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
            ' Only the local reference is cleared. The Excel window stays open for the user.
            ExcelX = Nothing
        End Try
    End Sub

    Private Sub frmHiveConditionRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    ''' <summary>
    ''' Lists inspections whose date falls between the two pickers, both ends included, ordered by
    ''' date. Both values are cut to midnight with .Date. A record stored with a time later on the
    ''' To day therefore falls outside the range, while a date-only value on that day is included.
    ''' The parameters bind by position, From first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT Inspection_Hive_Condition.ID as [ID],  Hive_ID as [Hive ID],Apiary_Name as [Apiary Name], hive_cond_date as [Inspection Date], Population, queen_cells as [Queen Cells], Laying_pattern as [Laying Pattern], Equipment_condition as [Equipment Condition], Brace_Comb as [Brace Comb], Propolis, dead_bees as [Dead Bees], Moisture, mold as [Mold],FoundationType as [Foundation Type], Disease, Treatment from Apiary,Hive,Inspection_Hive_Condition where Apiary.ID=Hive.ApiaryID and Inspection_Hive_Condition.Hive_ID=Hive.ID and hive_cond_date between ? And ? order by hive_cond_date", con)
            cmd.Parameters.Add("@DateFrom", OleDbType.Date).Value = dtpInspDateFrom.Value.Date
            cmd.Parameters.Add("@DateTo", OleDbType.Date).Value = dtpInspDateTo.Value.Date
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Inspection_Hive_Condition")
            Me.dataGridView1.DataSource = ds.Tables("Inspection_Hive_Condition").DefaultView
        Catch ex As System.Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resets both filters and reloads the full list. Clearing a non-empty txtApiary raises
    ''' TextChanged, which first runs a prefix query with "%". GetData then replaces that result
    ''' with the name-and-date ordering.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        txtApiary.Text = ""
        dtpInspDateFrom.Value = Today
        dtpInspDateTo.Value = Today
        GetData()
    End Sub

    ''' <summary>
    ''' Only the calendar days are compared, so equal days are accepted whatever times the pickers
    ''' hold.
    ''' </summary>
    Private Sub dtpInspDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpInspDateTo.Validating
        ' This warns and sets e.Cancel, so focus stays here and the reversed range is not
        ' searched.
        If DateTime.Compare(dtpInspDateFrom.Value.Date, dtpInspDateTo.Value.Date) > 0 Then
            MessageBox.Show("Invalid Selection", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            e.Cancel = True
            dtpInspDateTo.Focus()
        End If
    End Sub
End Class
