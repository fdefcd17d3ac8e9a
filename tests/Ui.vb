Imports System.IO
Imports System.Reflection

<Assembly: Apartment(Threading.ApartmentState.STA)>

''' <summary>Drives the forms as a user does: a fresh database each test, clicks that answer the
''' message boxes they raise, and reads the database behind them.</summary>
Public MustInherit Class UiTest
    Protected Const Conn As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\BKS_DB.accdb;Persist Security Info=False;"
    Protected DataDir As String

    <SetUp>
    Public Sub FreshDatabase()
        DataDir = Path.Combine(Path.GetTempPath(), "bks-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(DataDir)
        AppDomain.CurrentDomain.SetData("DataDirectory", DataDir)
    End Sub

    <TearDown>
    Public Sub CloseForms()
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Directory.Delete(DataDir, True)
    End Sub

    ''' <summary>Runs the action; each message box it raises is recorded as "caption: text" and
    ''' answered with the next of the answers ("OK" once they run out).</summary>
    Protected Function Answering(ByVal action As Action, ByVal ParamArray answers() As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    If box.GetType().Name <> "MessageBoxForm" OrElse Not box.Visible Then Continue For
                    Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    Dim answer As String = If(seen.Count < answers.Length, answers(seen.Count), "OK")
                    seen.Add(box.Text & ": " & text)
                    box.Controls.OfType(Of Button)().First(Function(b) b.Text = answer).PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    Protected Function Click(ByVal button As Button, ByVal ParamArray answers() As String) As List(Of String)
        Return Answering(AddressOf button.PerformClick, answers)
    End Function

    ''' <summary>Runs SQL with ? parameters on the test's database and returns its rows.</summary>
    Protected Function Db(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        ' The program's own OleDb classes, reached late-bound: System.Data's share their names.
        Dim program As Reflection.Assembly = GetType(frmBeeKeeper).Assembly
        Dim con As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), Conn)
        con.Open()
        Dim cmd As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbCommand"), sql, con)
        For Each v As Object In values
            cmd.Parameters.AddWithValue("?", v)
        Next
        Dim ds As New DataSet
        Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbDataAdapter"), cmd).Fill(ds)
        Return ds.Tables(0)
    End Function

    ''' <summary>A click on the row header of the grid's row, as the record lists take it.</summary>
    Protected Function PickRow(ByVal grid As DataGridView, ByVal index As Integer, ByVal ParamArray answers() As String) As List(Of String)
        grid.ClearSelection()
        grid.Rows(index).Selected = True
        Dim e As New DataGridViewCellMouseEventArgs(-1, index, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Return Answering(Sub() Raise(grid, "OnRowHeaderMouseClick", e), answers)
    End Function

    ''' <summary>The state of the connection that the form keeps in its field con.</summary>
    Protected Function ConnectionOf(ByVal form As Form) As ConnectionState
        Return form.GetType().GetField("con", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form).State
    End Function

    ''' <summary>Puts a file that is no database where the database goes, so every query fails.</summary>
    Protected Sub UnreadableDatabase()
        File.WriteAllText(Path.Combine(DataDir, "BKS_DB.accdb"), "not a database")
    End Sub

    ''' <summary>Raises the control's event through its protected On method, as a user's input does.</summary>
    Protected Sub Raise(ByVal control As Control, ByVal onMethod As String, ByVal e As EventArgs)
        control.GetType().GetMethod(onMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>A form's grid.</summary>
    Protected Function Grid(ByVal form As Form, Optional ByVal name As String = "dataGridView1") As DataGridView
        Return CType(form.Controls.Find(name, True)(0), DataGridView)
    End Function

    ''' <summary>The grid's values of one column, as text.</summary>
    Protected Function Column(ByVal grid As DataGridView, ByVal name As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(name).Value.ToString()).ToList()
    End Function
End Class
