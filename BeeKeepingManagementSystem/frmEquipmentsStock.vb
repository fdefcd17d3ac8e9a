Imports System.Data.OleDb
''' <summary>
''' Entry form for equipment stock: each save adds an EquiStock row and adds its quantity to the
''' equipment's running total in EquiTemp_Stock, which the grid lists.
''' </summary>
Public Class frmEquipmentsStock
    ''' <summary>
    ''' Shared by the methods below. Each database method builds a fresh connection and command and
    ''' stores them here, replacing whatever an earlier call left.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Clears the entry fields for the next entry and turns Save back on. btnSave_Click turns Save
    ''' off after each save, so every further entry needs New Record first.
    ''' </summary>
    Public Sub Reset()
        cmbProduct.SelectedIndex = -1
        dtpDate.Value = Today
        txtQty.Text = ""
        btnSave.Enabled = True
        cmbProduct.Focus()
    End Sub

    ''' <summary>
    ''' Rebuilds the product drop-down from the product names in equiProduct_Pricing. The list is
    ''' cleared first, so calling this again does not add the names twice.
    ''' </summary>
    Public Sub FillCombo()
        Try
            Dim conx As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            conx.Open()
            adp = New OleDbDataAdapter
            ' DISTINCT lists each name once, even when equiProduct_Pricing has several rows with
            ' that name.
            adp.SelectCommand = New OleDbCommand("SELECT distinct (ProductName) FROM equiProduct_Pricing", conx)
            ds = New DataSet("ds")
            adp.Fill(ds)
            dtable = ds.Tables(0)
            cmbProduct.Items.Clear()
            For Each dr As DataRow In dtable.Rows
                ' dr(0) is the single column the query returns, the product name.
                cmbProduct.Items.Add(dr(0).ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the running total of each product, sorted by name. The column aliases become the grid
    ''' headers. It runs on load and after every save, so the grid shows the new total.
    ''' </summary>
    Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("SELECT ProductName as [Product Name], TotalQuantity as [Quantity] from EquiTemp_Stock order by ProductName", con)
            adp = New OleDbDataAdapter(cmd)
            ds = New DataSet()
            adp.Fill(ds, "EquiTemp_Stock")
            dataGridView1.DataSource = ds.Tables("EquiTemp_Stock").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The drop-down is filled first, then the grid of totals.
    ''' </summary>
    Private Sub frmEquipmentsStock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillCombo()
        GetData()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Saves in two steps on one connection. The stock entry is inserted first, and its quantity is
    ''' then added to the product's total.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Only blank input is refused. The combo's Text is saved, so a typed name that is not
            ' in the list is accepted as it stands.
            If Len(Trim(cmbProduct.Text)) = 0 Then
                MessageBox.Show("Please select product", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                cmbProduct.Focus()
                Exit Sub
            End If
            If Len(Trim(txtQty.Text)) = 0 Then
                MessageBox.Show("Please enter quantity", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtQty.Focus()
                Exit Sub
            End If
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("insert into EquiStock(StockDate, ProductName, Quantity) VALUES (?, ?, ?)", con)
            ' OLE DB fills the ? marks in the order the parameters are added, so this order must
            ' match the column list. .Date stores the picked day without its time.
            cmd.Parameters.AddWithValue("@StockDate", dtpDate.Value.Date)
            cmd.Parameters.AddWithValue("@ProductName", cmbProduct.Text)
            ' Val turns the digit-only text into a number, for example "12" into 12.
            cmd.Parameters.AddWithValue("@Quantity", Val(txtQty.Text))
            cmd.ExecuteNonQuery()
            ' The equipment's running total grows by the quantity; an equipment without one starts it.
            cmd = New OleDbCommand("update EquiTemp_Stock set TotalQuantity = TotalQuantity + ? where ProductName=?", con)
            ' Quantity comes first here because its ? is in the SET part, before the product
            ' name's ? in the WHERE part.
            cmd.Parameters.AddWithValue("@Quantity", Val(txtQty.Text))
            cmd.Parameters.AddWithValue("@ProductName", cmbProduct.Text)
            ' ExecuteNonQuery returns the number of rows changed. Zero means the product has no
            ' total row yet, so one is inserted with this quantity. For example, a total of 10
            ' plus a save of 5 becomes 15, while a first save of 5 creates a row with 5.
            If cmd.ExecuteNonQuery() = 0 Then
                cmd = New OleDbCommand("insert into EquiTemp_Stock(ProductName, TotalQuantity) VALUES (?, ?)", con)
                cmd.Parameters.AddWithValue("@ProductName", cmbProduct.Text)
                cmd.Parameters.AddWithValue("@TotalQuantity", Val(txtQty.Text))
                cmd.ExecuteNonQuery()
            End If
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Turning Save off stops a second click from adding the same quantity to the total
            ' again.
            btnSave.Enabled = False
            con.Close()
            GetData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lets through only the digit keys 0 to 9 (character codes 48 to 57) and Backspace (code 8).
    ''' Any other key is marked Handled and never reaches the box, so no sign or decimal point can
    ''' be typed.
    ''' </summary>
    Private Sub txtQty_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQty.KeyPress
        If (e.KeyChar < Chr(48) Or e.KeyChar > Chr(57)) And e.KeyChar <> Chr(8) Then
            e.Handled = True
        End If
    End Sub
End Class
