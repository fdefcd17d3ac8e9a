Imports System.Data.OleDb
Public Class frmApiaryRecord
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDb.OleDbCommand = Nothing
    Dim dt As New System.Data.DataTable
    ''' <summary>
    ''' Clicking a row header copies that row into frmApiary by column position (0 ID, 1 name, 2
    ''' date, 3 owner and so on), so the cell indexes must follow the column order of the SELECT
    ''' statements below. The form then hides itself and leaves frmApiary in edit mode: update and
    ''' delete are enabled and save is disabled.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            Dim row As DataGridViewRow
            row = dataGridView1.SelectedRows(0)
            ' The placeholder row for new entries holds no values, so calling ToString on its
            ' cells would fail.
            If row.IsNewRow Then Exit Sub
            Me.Hide()
            frmApiary.Show()
            frmApiary.txtApiaryID.Text = row.Cells(0).Value.ToString
            frmApiary.txtApiaryName.Text = row.Cells(1).Value.ToString
            ' The date cell is assigned without conversion, so it must hold a value the
            ' DateTimePicker accepts; anything else is reported by the Catch block.
            frmApiary.dtpDate.Value = row.Cells(2).Value
            frmApiary.txtOwner.Text = row.Cells(3).Value.ToString
            frmApiary.txtPhone.Text = row.Cells(4).Value.ToString
            frmApiary.txtLocation.Text = row.Cells(5).Value.ToString
            frmApiary.txtDistrict.Text = row.Cells(6).Value.ToString
            frmApiary.txtRegion.Text = row.Cells(7).Value.ToString
            frmApiary.cmbCountry.Text = row.Cells(8).Value.ToString
            frmApiary.txtLatitude.Text = row.Cells(9).Value.ToString
            frmApiary.txtLongitude.Text = row.Cells(10).Value.ToString
            frmApiary.btnUpdate_record.Enabled = True
            frmApiary.btnDelete.Enabled = True
            frmApiary.btnSave.Enabled = False
            frmApiary.txtApiaryID.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Draws a 1-based row number in each row header, so the first data row shows "1".
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim rowNumTxt As String
        Dim textSize As SizeF
        Dim textBrush As Brush

        rowNumTxt = (e.RowIndex + 1).ToString()
        textSize = e.Graphics.MeasureString(rowNumTxt, Font)

        ' The header width only ever grows: text measuring 30 px wide forces a width of at least
        ' 50, and it is never narrowed afterwards.
        If dataGridView1.RowHeadersWidth < Convert.ToInt32(textSize.Width + 20) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32(textSize.Width + 20)
        End If

        textBrush = SystemBrushes.ControlText

        ' The number starts 15 px in from the row's left edge and is centred vertically: a 22 px
        ' row with 14 px text starts the text at Y + 4.
        e.Graphics.DrawString(rowNumTxt, Font, textBrush, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + (e.RowBounds.Height - textSize.Height) / 2)
    End Sub
    ''' <summary>
    ''' Each keystroke opens a new connection and reruns the search. The appended "%" makes it a
    ''' prefix match, so typing "Ha" lists every apiary whose name starts with "Ha".
    ''' </summary>
    Private Sub txtApiarys_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDb.OleDbCommand("SELECT ID, Apiary_Name as [Apiary Name], Apiary_Date as [Date], Owner, Phone, Location, District, Region, Country, Latitude, Longitude from Apiary where Apiary_Name like ? order by Apiary_Name", con)
            ' OleDb binds the "?" placeholders by position, so it is the order of the parameters
            ' that matters, not their names.
            cmd.Parameters.AddWithValue("@Apiary_Name", txtApiary.Text & "%")
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            da.Fill(ds, "Apiary")
            dataGridView1.DataSource = ds.Tables("Apiary").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every apiary sorted by name, using the same column list and aliases as the search.
    ''' This keeps the grid columns at the indexes the row-header handler reads.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDb.OleDbCommand("SELECT ID, Apiary_Name as [Apiary Name], Apiary_Date as [Date], Owner, Phone, Location, District, Region, Country, Latitude, Longitude from Apiary order by Apiary_Name", con)
            Dim da As New OleDb.OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            da.Fill(ds, "Apiary")
            dataGridView1.DataSource = ds.Tables("Apiary").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Exports the grid's current contents, filtered or not, to a new workbook in a visible Excel
    ''' window.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim appXL As Microsoft.Office.Interop.Excel.Application
        Dim wkbXL As Microsoft.Office.Interop.Excel.Workbook
        Dim shtXL As Microsoft.Office.Interop.Excel.Worksheet
        Dim i, j As Short
        appXL = New Microsoft.Office.Interop.Excel.Application

        Try
            wkbXL = appXL.Workbooks.Add
            shtXL = wkbXL.Worksheets(1)

            appXL.Visible = True
            ' RowCount includes the new-entry placeholder row, which is excluded here. With 4 data
            ' rows, RowCount is 5 and count is 4, so grid rows 0 to 3 go to sheet rows 2 to 5.
            Dim count As Int16 = CShort(dataGridView1.RowCount - 1)
            Dim MaxColumns As Int16 = CShort(dataGridView1.Columns.Count - 1)
            With shtXL
                .Cells.Select()  'apparently needed to remove a selection that gridlines to extend to infinity
                .Cells.Delete()
                For i = 0 To MaxColumns
                    ' Excel cells are 1-based and row 1 holds the headers, which is why the data
                    ' is offset by +2 rows and +1 column.
                    .Cells(1, i + 1).Value = dataGridView1.Columns(i).HeaderText
                Next i

                For i = 0 To count - 1
                    For j = 0 To MaxColumns
                        .Cells(i + 2, j + 1).value = dataGridView1.Rows(i).Cells(j).Value
                    Next j
                Next i

                .Rows("1:1").Font.FontStyle = "Bold"
                .Rows("1:1").Font.Size = 12
                .Cells.Columns.AutoFit()

                .Cells.Select()
                .Cells.EntireColumn.AutoFit()
                .Cells(1, 1).Select() 'removing a selection that gridlines to extend to infinity.
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = System.Windows.Forms.Cursors.Default
            ' Clearing the reference does not close Excel; the workbook stays open for the user.
            appXL = Nothing
        End Try
    End Sub

    Private Sub frmApiaryRecord_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid with every apiary as soon as the form opens.
        GetData()
    End Sub
End Class
