Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmequiProductRecord
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' Loads the clicked equipment into frmEquipmentPricing; with no row selected, SelectedRows(0)
    ''' throws and the Catch shows it.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            Dim row As DataGridViewRow = dataGridView1.SelectedRows(0)
            If row.IsNewRow Then Exit Sub
            Me.Hide()
            frmEquipmentPricing.Show()
            ' The cell indexes follow the column order of the SELECT statements.
            frmEquipmentPricing.txtProductName.Text = row.Cells(0).Value.ToString()
            ' A null Price reads as DBNull, whose ToString is empty, so the box is cleared.
            frmEquipmentPricing.txtPrice.Text = row.Cells(1).Value.ToString()
            ' Update and Delete on, Save off: the pricing form is set to change or remove the
            ' loaded item.
            frmEquipmentPricing.btnUpdate_record.Enabled = True
            frmEquipmentPricing.btnDelete.Enabled = True
            frmEquipmentPricing.btnSave.Enabled = False
            frmEquipmentPricing.txtPrice.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        ' The header shows the 1-based row number and widens to the text width plus 20 px, never
        ' shrinking: if "100" measures 21 px, it becomes at least 41.
        Dim strRowNumber As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' Drawn 15 px in and centred: a 22 px row with 13 px text puts it 4.5 px below the top.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    Private Sub txtEquipment_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEquipment.TextChanged
        Try
            ' Every keystroke opens a new connection and rebinds the grid to a fresh DataSet's
            ' view.
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The column order must match GetData's, as the row-header click reads cells by index;
            ' the alias becomes the grid and Excel header.
            cmd = New OleDbCommand("SELECT ProductName as [Equipment Name], Price from equiProduct_Pricing where ProductName like ? order by ProductName", con)
            ' A prefix match: an empty box lists all equipment.
            cmd.Parameters.AddWithValue("@ProductName", txtEquipment.Text & "%")
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "equiProduct_Pricing")
            dataGridView1.DataSource = ds.Tables("equiProduct_Pricing").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The full list, with the same columns and aliases as the search, so the grid layout and click
    ''' indexes are the same either way.
    ''' </summary>
    Public Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT ProductName as [Equipment Name], Price from equiProduct_Pricing order by ProductName", con)
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "equiProduct_Pricing")
            dataGridView1.DataSource = ds.Tables("equiProduct_Pricing").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The wait cursor lasts until Finally, even on error.
        Cursor.Current = Cursors.WaitCursor
        ' Int16 counters: over 32767 grid rows overflow on assignment, and the Catch reports it.
        Dim row, col As Int16
        Dim Rowcount, Colcount As Int16

        Dim xlapp As New Excel.Application
        Dim xlwb As Excel.Workbook
        Dim xlws As Excel.Worksheet
        Try
            xlwb = xlapp.Workbooks.Add
            xlws = xlwb.Worksheets(1)
            xlapp.Visible = True
            ' RowCount includes the blank new-row placeholder, which is left out.
            Rowcount = dataGridView1.RowCount - 1
            Colcount = dataGridView1.Columns.Count - 1
            With xlws
                .Cells.Select()
                .Cells.Delete()
                For col = 0 To Colcount
                    .Cells(1, col + 1).Value = dataGridView1.Columns(col).HeaderText
                Next
                ' Grid row r goes to sheet row r + 2 below the headers, and column c to c + 1:
                ' grid row 0's price lands in B2.
                For row = 0 To Rowcount - 1
                    For col = 0 To Colcount
                        .Cells(row + 2, col + 1).value = dataGridView1.Rows(row).Cells(col).Value
                    Next
                Next
                ' Formatting comes after the values so AutoFit sizes columns to the written text.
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
            ' Only the reference is dropped; Excel stays open and visible with the workbook.
            xlapp = Nothing
        End Try
    End Sub

    Private Sub frmequiProductRecord_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Fills the grid with the full list when the form opens.
        Call GetData()
    End Sub
End Class
