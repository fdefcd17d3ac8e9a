' Lists harvest records joined to their apiary names in a grid, filtered either by an apiary name
' prefix or by a harvest date range, and exports the grid to a new Excel workbook. Each query
' opens a fresh OleDb connection to the Access database, fills a new DataSet and binds its default
' view to dataGridView1, closing the connection in Finally. Clicking a row header copies that
' row's nine cells into frmHarvest and switches that form to edit mode, so the column order of
' every SELECT must match the cell indexes used there. Load and the reset button both reload the
' full list through GetData.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Data
Imports System.Data.OleDb
Imports System.ComponentModel


Imports Excel = Microsoft.Office.Interop.Excel

Public Class frmHarvestRecord
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    ''' <summary>
    ''' Each query method assigns a new connection and command here, and its Finally block closes
    ''' whichever connection was assigned last.
    ''' </summary>
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable    'for searching

    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            ' With no selected row the index throws, and the Catch below reports it instead of
            ' opening the edit form.
            Dim row As DataGridViewRow = dataGridView1.SelectedRows(0)
            ' The placeholder row for new entries has no stored values, so the form stays visible
            ' and nothing is copied.
            If row.IsNewRow Then Exit Sub
            Me.Hide()
            frmHarvest.Show()
            frmHarvest.txtID.Text = row.Cells(0).Value.ToString()
            frmHarvest.txtApiaryID.Text = row.Cells(1).Value.ToString()
            frmHarvest.cmbApiaryName.Text = row.Cells(2).Value.ToString()
            ' The cell object is assigned without conversion, so a Date value is required; any
            ' other value throws and is reported by the Catch.
            frmHarvest.dtpDate.Value = row.Cells(3).Value
            frmHarvest.cmbProduct.Text = row.Cells(4).Value.ToString()
            frmHarvest.txtQty.Text = row.Cells(5).Value.ToString()
            frmHarvest.txtNectarSource.Text = row.Cells(6).Value.ToString()
            frmHarvest.txtMoisturePer.Text = row.Cells(7).Value.ToString()
            frmHarvest.txtComment.Text = row.Cells(8).Value.ToString()

            ' The record already exists, so only update and delete make sense; Save is disabled to
            ' avoid inserting a duplicate.
            frmHarvest.btnUpdate_record.Enabled = True
            frmHarvest.btnDelete.Enabled = True
            frmHarvest.btnSave.Enabled = False

            frmHarvest.cmbApiaryName.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        ' Row headers show 1-based numbers, so RowIndex 0 is drawn as "1".
        Dim strRowNumber As String = (e.RowIndex + 1).ToString()
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)

        ' Widens the header to the text width plus 20 pixels of padding, and only ever grows it. A
        ' number measuring 14.3 pixels gives 34.3, which Convert.ToInt32 rounds to 34.
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' Draws 15 pixels in from the row's left edge and centres the text vertically: a 22-pixel
        ' row with 13-pixel text starts 4.5 pixels down.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

   
    Private Sub txtApiarys_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' OleDb binds the ? placeholders by position, so the parameter name added below is
            ' only a label.
            cmd = New OleDbCommand("SELECT Harvest.ID as [ID],ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], Harvest_Date as [Harvest Date], ProductName as [Product Name], Quantity, Nectar_Source as [Nectar Source], MoisturePer as [Moisture %], Comments from Harvest,Apiary where Apiary.ID=Harvest.ApiaryID and Apiary_Name like ? order by Apiary_Name", con)
            ' The appended % makes this a prefix match: "Ha" becomes "Ha%", and empty text returns
            ' every apiary.
            cmd.Parameters.AddWithValue("@ApiaryName", txtApiary.Text & "%")

            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Harvest")
            dataGridView1.DataSource = ds.Tables("Harvest").DefaultView

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Public Sub GetData()
        Try

            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' Unlike the name search, this full list is ordered by apiary name and then by harvest
            ' date.
            cmd = New OleDbCommand("SELECT Harvest.ID as [ID],ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], Harvest_Date as [Harvest Date], ProductName as [Product Name], Quantity, Nectar_Source as [Nectar Source], MoisturePer as [Moisture %], Comments from Harvest,Apiary where Apiary.ID=Harvest.ApiaryID order by Apiary_Name,Harvest_Date", con)

            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Harvest")
            dataGridView1.DataSource = ds.Tables("Harvest").DefaultView

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim row, col As Int16
        Dim Rowcount, Colcount As Int16
        Dim drow As Int16

        Dim xlapp As New Excel.Application
        Dim xlwb As Excel.Workbook
        Dim xlws As Excel.Worksheet
        Try
            xlwb = xlapp.Workbooks.Add
            xlws = xlwb.Worksheets(1)
            xlapp.Visible = True


            ' With a grid RowCount of 6, Rowcount is 5 and the loop below writes row indexes 0 to
            ' 4, so the grid's last row is not exported. Int16 counters overflow above 32767 rows.
            Rowcount = dataGridView1.RowCount - 1
            Colcount = dataGridView1.Columns.Count - 1

            With xlws

                .Cells.Select()
                .Cells.Delete()

                For col = 0 To Colcount
                    ' Excel cells are 1-based, so grid column 0 lands in worksheet column 1 and
                    ' row 1 holds the headers.
                    .Cells(1, col + 1).Value = dataGridView1.Columns(col).HeaderText
                Next

                For row = 0 To Rowcount - 1
                    For col = 0 To Colcount
                        ' Data starts at worksheet row 2, one below the header row.
                        .Cells(row + 2, col + 1).value = dataGridView1.Rows(row).Cells(col).Value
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
            ' Only the reference is dropped; the workbook stays open and visible because Visible
            ' was set before filling.
            xlapp = Nothing
        End Try


    End Sub

    Private Sub frmHarvestRecord_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Call GetData()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()

            ' BETWEEN includes both end dates.
            cmd = New OleDbCommand("SELECT Harvest.ID as [ID],ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], Harvest_Date as [Harvest Date], ProductName as [Product Name], Quantity, Nectar_Source as [Nectar Source], MoisturePer as [Moisture %], Comments from Harvest,Apiary where Apiary.ID=Harvest.ApiaryID and Harvest_Date between ? And ? order by Harvest_date", con)
            ' The Date property strips the time of day, so a record dated on either end day still
            ' matches.
            cmd.Parameters.Add("@DateFrom", OleDbType.Date).Value = dtpHarvestDateFrom.Value.Date
            cmd.Parameters.Add("@DateTo", OleDbType.Date).Value = dtpHarvestDateTo.Value.Date
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Harvest")
            dataGridView1.DataSource = ds.Tables("Harvest").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing the name box raises its TextChanged handler, which runs a prefix search before
        ' GetData reloads the full list.
        txtApiary.Text = ""
        dtpHarvestDateFrom.Value = Today
        dtpHarvestDateTo.Value = Today
        Call GetData()
    End Sub

    Private Sub dtpHarvestDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles dtpHarvestDateTo.Validating
        ' This check warns, and e.Cancel keeps focus on the picker.
        If dtpHarvestDateFrom.Value.Date > dtpHarvestDateTo.Value.Date Then
            MessageBox.Show("Invalid Selection", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The check runs only when the To picker loses focus, so a later change to the From
            ' picker is not checked here.
            e.Cancel = True
            dtpHarvestDateTo.Focus()
        End If
    End Sub
End Class
