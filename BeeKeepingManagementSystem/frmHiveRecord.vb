''' <summary>
''' Shows hive records joined with their apiary names from the Access database in a grid, and lets
''' the user narrow the list by apiary name, open a row in frmHive for editing, or copy the grid
''' into a new Excel workbook. Load calls GetData for the unfiltered list, and each keystroke in
''' txtApiary runs the filtered query. Each query opens its own connection and binds a new DataSet's
''' default view to the grid. The grid's column order therefore follows the SELECT list, and the
''' row-click handler reads cells by that position.
''' </summary>
Public Class frmHiveRecord
    Dim rdr As OleDb.OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDb.OleDbConnection = Nothing
    Dim adp As OleDb.OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDb.OleDbCommand = Nothing
    Dim dt As New DataTable()

#Region "you can ignore them"
    Private Sub dataGridView1_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            Dim drv As DataGridViewRow = dataGridView1.SelectedRows(0)
            ' The blank new-row placeholder holds no record, so nothing is passed on.
            If drv.IsNewRow Then Exit Sub
            Me.Hide()
            Call frmHive.Show()

            ' Cells 0 to 10 follow the SELECT column order (ID, Date, Type, Apiary ID, Apiary
            ' Name, State, Queen, Frame Count, Strength, GPS, Comment), so changing that query's
            ' columns shifts these mappings.
            frmHive.txtHiveID.Text = drv.Cells(0).Value.ToString
            ' The date cell is assigned without conversion, so a missing date raises an error that
            ' the Catch block reports.
            frmHive.dtpDate.Value = drv.Cells(1).Value
            frmHive.cmbType.Text = drv.Cells(2).Value.ToString
            frmHive.txtApiaryID.Text = drv.Cells(3).Value.ToString
            frmHive.cmbApiaryName.Text = drv.Cells(4).Value.ToString
            frmHive.cmbState.Text = drv.Cells(5).Value.ToString
            frmHive.cmbQueen.Text = drv.Cells(6).Value.ToString
            frmHive.txtFrameCount.Text = drv.Cells(7).Value.ToString
            frmHive.txtStrength.Text = drv.Cells(8).Value.ToString
            frmHive.txtGPS.Text = drv.Cells(9).Value.ToString
            frmHive.txtComment.Text = drv.Cells(10).Value.ToString

            ' Enabling Update and Delete while disabling Save puts frmHive into edit mode for an
            ' existing hive rather than adding a new one.
            frmHive.btnUpdate_record.Enabled = True
            frmHive.btnDelete.Enabled = True

            frmHive.btnSave.Enabled = False
            frmHive.txtApiaryID.Focus()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
#Region "Numerate in first row"
    Private Sub dataGridView1_RowPostPaint(sender As Object, e As DataGridViewRowPostPaintEventArgs) Handles dataGridView1.RowPostPaint
        Dim textBrush As Brush
        Dim textSize As SizeF
        ' RowIndex is zero-based, so the first row shows "1".
        Dim LineNumber As String = (e.RowIndex + 1).ToString()
        textSize = e.Graphics.MeasureString(LineNumber, Me.Font)
        ' The header only grows and never shrinks, to fit the number plus a 20 pixel margin; text
        ' 14 pixels wide needs a 34 pixel header.
        If dataGridView1.RowHeadersWidth < Convert.ToInt32((textSize.Width + 20)) Then dataGridView1.RowHeadersWidth = Convert.ToInt32((textSize.Width + 20))
        textBrush = SystemBrushes.ControlText
        ' The number is drawn 15 pixels from the row's left edge and centred vertically; a 22
        ' pixel row with 14 pixel text starts 4 pixels down.
        e.Graphics.DrawString(LineNumber, Me.Font, textBrush, e.RowBounds.Location.X + 15, e.RowBounds.Location.Y + ((e.RowBounds.Height - textSize.Height) / 2))
    End Sub
#End Region
    Private Sub txtApiarys_TextChanged(sender As Object, e As EventArgs) Handles txtApiary.TextChanged
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' The join is made through the WHERE clause, and the single ? is a positional OleDb
            ' parameter.
            cmd = New OleDb.OleDbCommand("SELECT Hive.ID as [ID], Hive_Date as [Date], Type, ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], State, Queen, Frame_count as [Frame Count], Strength, GPS, Comment from Apiary,Hive where Apiary.ID=Hive.ApiaryID and Apiary_Name like ? order by Apiary_Name", con)
            ' Appending % makes this a prefix match, so an empty box becomes "%" and lists every
            ' apiary.
            cmd.Parameters.AddWithValue("?", txtApiary.Text & "%")
            Dim adp As New OleDb.OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            adp.Fill(ds, "Hive")
            ' Rebinding replaces the grid's contents on every keystroke.
            dataGridView1.DataSource = ds.Tables("Hive").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The connection is closed whether the fill succeeded or failed.
            con.Close()
        End Try
    End Sub

    Sub GetData()
        Try
            con = New OleDb.OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' Same columns and order as the filtered query, without the name condition.
            cmd = New OleDb.OleDbCommand("SELECT Hive.ID as [ID], Hive_Date as [Date], Type, ApiaryID as [Apiary ID],Apiary_Name as [Apiary Name], State, Queen, Frame_count as [Frame Count], Strength, GPS, Comment from Apiary,Hive where Apiary.ID=Hive.ApiaryID order by Apiary_Name", con)
            Dim adp As New OleDb.OleDbDataAdapter(cmd)
            Dim ds As New DataSet
            adp.Fill(ds, "Hive")
            dataGridView1.DataSource = ds.Tables("Hive").DefaultView
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            con.Close()
        End Try
    End Sub
    'Button3 = Export to Excel
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
#Region "Export to Excel"
        Cursor.Current = Cursors.WaitCursor
        Dim MyApp As Microsoft.Office.Interop.Excel.Application
        Dim MyBook As Microsoft.Office.Interop.Excel.Workbook
        Dim MySheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim i As Int16
        Dim j As Int16
        Dim m_intRowCount As Int16
        Dim m_intColumnCount As Int16

        MyApp = New Microsoft.Office.Interop.Excel.Application

        Try
            MyBook = MyApp.Workbooks.Add
            MySheet = CType(MyBook.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)
            ' Excel is shown before the cells are filled, so the data appears as it is written.
            MyApp.Visible = True

            ' Both counts are stored as zero-based upper bounds in Int16 variables.
            m_intRowCount = CType(Me.dataGridView1.RowCount() - 1, Int16)
            m_intColumnCount = CType(Me.dataGridView1.Columns.Count() - 1, Int16)

            With MySheet
                ' Delete All Contents from Sheet
                .Cells.Select()
                .Cells.Delete()

                ' Design Headers Layout
                For i = 0 To m_intColumnCount
                    ' Excel cells are one-based, so grid column 0 goes to sheet column 1, and
                    ' headers fill sheet row 1.
                    .Cells(1, i + 1).Value = dataGridView1.Columns(i).HeaderText
                Next

                '' Populate Rows
                For i = 0 To m_intRowCount - 1
                    For j = 0 To m_intColumnCount
                        ' Data starts on sheet row 2; with RowCount 5, m_intRowCount is 4 and grid
                        ' rows 0 to 3 go to sheet rows 2 to 5.
                        .Cells(i + 2, j + 1).value = Me.dataGridView1.Rows(i).Cells(j).Value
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
            ' Only the local reference is dropped; Excel is not closed, so the workbook stays open
            ' for the user.
            MyApp = Nothing
        End Try

#End Region
    End Sub

    Private Sub frmHiveRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid opens with every hive before any filter text is typed.
        Call GetData()
    End Sub
End Class
