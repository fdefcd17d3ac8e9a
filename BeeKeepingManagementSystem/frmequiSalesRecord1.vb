Imports System.Data.OleDb
Imports Microsoft.Office.Interop
''' <summary>
''' The equipment bills, as frmequiSalesRecord lists them, to look at and export.
''' </summary>
Public Class frmequiSalesRecord1

    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' The header shows the row index plus 1 and widens to the text width plus 20 px, never
    ''' shrinking: if "100" measures 21 px it becomes at least 41.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        ' Drawn 15 px in and centred: a 22 px row with 13 px text sits 4.5 px below the top.
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    Private Sub txtCustomers_TextChanged(sender As Object, e As EventArgs) Handles txtCustomers.TextChanged
        Try
            ' Runs on every change of the box, each time on a new connection, rebinding the grid
            ' to the new result.
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' Bills join their Customer row by CustomerID, so a bill without one is not listed;
            ' aliases become grid and Excel headers.
            cmd = New OleDbCommand("SELECT BillNo as [Bill No], BillDate as [Bill Date], EquiSales.CustomerID as [Customer ID], CustomerName as [Customer Name], SubTotal as [Sub Total], VATPer as [VAT %], VATAmount as [VAT Amount], STPer as [ST %], STAmount as [ST Amount], GrandTotal as [Grand Total], TotalPayment as [Total Payment], PaymentDue as [Payment Due] from EquiSales, Customer where EquiSales.CustomerID = Customer.CustomerID and CustomerName like ? order by CustomerName", con)
            ' Prefix match on the customer name: "Gr" finds "Green Farm", not "Evergreen"; an
            ' empty box lists all joined bills.
            cmd.Parameters.AddWithValue("@CustomerName", txtCustomers.Text & "%")
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()

            adp.Fill(ds, "EquiSales")
            dataGridView1.DataSource = ds.Tables("EquiSales").DefaultView
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The unfiltered list for Load, in customer-name order; one customer's bills have no set order
    ''' among themselves.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT BillNo as [Bill No], BillDate as [Bill Date], EquiSales.CustomerID as [Customer ID], CustomerName as [Customer Name], SubTotal as [Sub Total], VATPer as [VAT %], VATAmount as [VAT Amount], STPer as [ST %], STAmount as [ST Amount], GrandTotal as [Grand Total], TotalPayment as [Total Payment], PaymentDue as [Payment Due] from EquiSales, Customer where EquiSales.CustomerID = Customer.CustomerID order by CustomerName", con)
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()

            adp.Fill(ds, "EquiSales")
            dataGridView1.DataSource = ds.Tables("EquiSales").DefaultView
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The wait cursor lasts until Finally restores it, even on error.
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
            ' Excel is shown first, so the cells appear as they are written.
            appExcel.Visible = True
            ''With statement used to hold a reference to the object (appWorkSheet) so you don′t have to name it over and over.
            ''dgv to excel
            Dim r, c As Short
            ' Short counters: more than 32767 grid rows overflow on assignment, which the Catch
            ' reports.
            Dim CurrentRow, CurrentColumn As Short
            ' RowCount less the blank add-row counts the bills, so r stops at CurrentRow - 1, the
            ' last bill's index.
            CurrentRow = dataGridView1.RowCount - 1
            CurrentColumn = dataGridView1.Columns.Count - 1
            With appWorkSheet
                .Cells.Select()
                .Cells.Delete()
                ''Export the Columns to excel file
                For c = 0 To CurrentColumn
                    .Cells(1, c + 1).Value = dataGridView1.Columns(c).HeaderText
                Next
                ''Export rows to excel file
                For r = 0 To CurrentRow - 1
                    For c = 0 To CurrentColumn
                        ' Grid cell (r, c) goes to sheet cell (r + 2, c + 1), below the header
                        ' row: the first bill's Payment Due (column 11) lands in L2.
                        .Cells(r + 2, c + 1).value = dataGridView1.Rows(r).Cells(c).Value
                    Next
                Next
                ' Formatting after the values lets AutoFit size columns to the written text.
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
            appExcel = Nothing
        End Try
    End Sub

    Private Sub frmequiSalesRecord1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Fills the grid with every bill when the form opens.
        GetData()
    End Sub
End Class
