Imports System.Data.OleDb
Public Class frmCustomerRecord1
    ''' <summary>
    ''' Shared by the form's methods. Each query replaces con and cmd, while the query methods
    ''' declare local adp and ds that hide the fields of the same names.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing
    Dim dt As New DataTable

    ''' <summary>
    ''' Paints a 1-based number into each row header once the row is drawn, so row index 9 shows
    ''' "10". The header only ever widens, to the text's measured width plus 20 pixels. The text
    ''' starts 15 pixels in and is centred in the row's height.
    ''' </summary>
    Private Sub dataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim strRowNumber As String = (e.RowIndex + 1).ToString
        Dim size As SizeF = e.Graphics.MeasureString(strRowNumber, Me.Font)
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((size.Width + 20)) Then
            dataGridView1.RowHeadersWidth = Convert.ToInt32((size.Width + 20))
        End If
        Dim b As Brush = SystemBrushes.ControlText
        e.Graphics.DrawString(strRowNumber, Me.Font, b, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - size.Height) / 2))
    End Sub

    ''' <summary>
    ''' Each keystroke opens a connection, reruns the query and replaces the grid's DataSource with
    ''' the new result. The grid then lists only customers whose names start with the box's text,
    ''' sorted by name.
    ''' </summary>
    Private Sub txtCustomer_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtCustomer.TextChanged
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT CustomerID as [Customer ID], CustomerName as [Customer Name], Address, City, ContactNo as [Contact No], Notes from Customer where CustomerName like ? order by CustomerName", con)
            ' The trailing % makes this a prefix match, and an empty box matches every name.
            cmd.Parameters.AddWithValue("@CustomerName", txtCustomer.Text & "%")
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Customer")
            dataGridView1.DataSource = ds.Tables("Customer").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Loads every customer sorted by name, with the same columns and aliases as the search so the
    ''' grid keeps one layout. The form's Load calls it.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT CustomerID as [Customer ID], CustomerName as [Customer Name], Address, City, ContactNo as [Contact No], Notes from Customer order by CustomerName", con)
            Dim adp As OleDbDataAdapter = New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Customer")
            dataGridView1.DataSource = ds.Tables("Customer").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies whatever the grid shows, searched or not, into a new Excel workbook. Header texts go
    ''' in sheet row 1 and grid rows start at row 2, and each grid column c lands in sheet column c
    ''' + 1 because Excel counts from 1.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Cursor.Current = Cursors.WaitCursor
        Dim appExcel As New Microsoft.Office.Interop.Excel.Application
        Try
            Dim appWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
            Dim appWorkSheet As Microsoft.Office.Interop.Excel.Worksheet = Nothing
            appWorkBook = appExcel.Workbooks.Add
            appWorkSheet = appWorkBook.Worksheets(1)
            appExcel.Visible = True
            Dim r, c As Short
            ' RowCount includes the blank new-row line, so the last grid row is left out.
            Dim CurrentRow, CurrentColumn As Short
            CurrentRow = dataGridView1.RowCount - 1
            CurrentColumn = dataGridView1.Columns.Count - 1
            With appWorkSheet
                .Cells.Select()
                .Cells.Delete()
                For c = 0 To CurrentColumn
                    .Cells(1, c + 1).Value = dataGridView1.Columns(c).HeaderText
                Next
                ' With 3 customers listed, RowCount is 4 and CurrentRow 3, so r runs 0 to 2 and
                ' fills sheet rows 2 to 4.
                For r = 0 To CurrentRow - 1
                    For c = 0 To CurrentColumn
                        .Cells(r + 2, c + 1).value = dataGridView1.Rows(r).Cells(c).Value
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
            ' Clearing appExcel only drops this reference, and the visible workbook stays open for
            ' the user.
            Cursor.Current = Cursors.Default
            appExcel = Nothing
        End Try
    End Sub

    Private Sub frmCustomerRecord1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub
End Class
