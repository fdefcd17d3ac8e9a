Imports System.Data.OleDb
''' <summary>
''' Entry form for the Product table: a name is saved or deleted, and the grid lists every product.
''' </summary>
Public Class frmProduct_Master
    ''' <summary>
    ''' rdr holds the reader of the duplicate-name check in btnSave_Click; con and cmd are replaced
    ''' by each database handler.
    ''' </summary>
    Dim rdr As OleDbDataReader = Nothing
    Dim dtable As DataTable
    Dim con As OleDbConnection = Nothing
    Dim adp As OleDbDataAdapter
    Dim ds As DataSet
    Dim cmd As OleDbCommand = Nothing

    ''' <summary>
    ''' Back to new-entry mode: name blank, Save on, and Delete off until a grid row is picked.
    ''' </summary>
    Public Sub Reset()
        txtProductName.Text = ""
        btnSave.Enabled = True
        btnDelete.Enabled = False
        txtProductName.Focus()
    End Sub

    ''' <summary>
    ''' Rebinds the grid to all product names in order. It reassigns the shared con, which is why
    ''' save and delete close their own connection before calling it.
    ''' </summary>
    Public Sub GetData()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            ' This single column is what the row-header click reads as Cells(0).
            cmd = New OleDbCommand("SELECT ProductName as [Product Name] from Product order by ProductName", con)
            Dim adp As New OleDbDataAdapter(cmd)
            Dim ds As New DataSet()
            adp.Fill(ds, "Product")
            dataGridView1.DataSource = ds.Tables("Product").DefaultView
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmProduct_Master_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()
    End Sub

    Private Sub btnNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewRecord.Click
        Reset()
    End Sub

    ''' <summary>
    ''' Rejects a blank name, then looks for a row with exactly the typed name and inserts only if
    ''' none is found. Only the blank test trims; the name is checked and stored as typed.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If Len(Trim(txtProductName.Text)) = 0 Then
                MessageBox.Show("Please enter product name", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtProductName.Focus()
                Exit Sub
            End If
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("select ProductName from Product where ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
            rdr = cmd.ExecuteReader
            ' A match stops the save, empties the box for a new name and closes the reader before
            ' leaving.
            If rdr.Read Then
                MessageBox.Show("Product Name Already Exists", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                txtProductName.Text = ""
                txtProductName.Focus()
                rdr.Close()
                Exit Sub
            End If
            cmd = New OleDbCommand("insert into Product(ProductName) VALUES (?)", con)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
            cmd.ExecuteNonQuery()
            MessageBox.Show("Successfully saved", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Save stays off after a success until New Record, so the same name is not sent twice.
            btnSave.Enabled = False
            con.Close()
            GetData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' DeleteRecord runs only after Yes; No leaves the form unchanged.
            If MessageBox.Show("Do you really want to delete this record?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteRecord()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by name, the only key this form has, so every Product row with that name goes. The
    ''' grid is then reloaded to show the change.
    ''' </summary>
    Public Sub DeleteRecord()
        Try
            con = New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;")
            con.Open()
            cmd = New OleDbCommand("delete from Product where ProductName=?", con)
            cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text)
            If cmd.ExecuteNonQuery > 0 Then
                MessageBox.Show("Successfully deleted", "Record", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("No record found", "Sorry", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            Reset()
            con.Close()
            GetData()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked row's name into the box and switches to delete mode; the blank new row is
    ''' skipped.
    ''' </summary>
    Private Sub dataGridView1_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dataGridView1.RowHeaderMouseClick
        Try
            Dim row As DataGridViewRow = dataGridView1.SelectedRows(0)
            If row.IsNewRow Then Exit Sub
            txtProductName.Text = row.Cells(0).Value.ToString()
            btnDelete.Enabled = True
            btnSave.Enabled = False
            txtProductName.Focus()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
