Imports System.IO

''' <summary>The login, the main window's menus, logout, backup and restore, and the Tools menu.</summary>
Public Class StartTests
    Inherits UiTest

    Private Function LogIn(ByVal user As String, ByVal password As String) As List(Of String)
        Dim f = MyProject.Forms.frmLogin
        f.Show()
        f.txtUsername.Text = user
        f.txtPassword.Text = password
        Return Click(f.btnOK)
    End Function

    <Test>
    Public Sub RegisteredUserOpensTheMainWindow()
        ' A fresh database already accepts admin with password admin, and a successful login
        ' raises no message box.
        Assert.That(LogIn("admin", "admin"), [Is].Empty)
        Assert.That(MyProject.Forms.frmMain.Visible And Not MyProject.Forms.frmLogin.Visible)
        Assert.That(MyProject.Forms.frmMain.lblUser.Text, [Is].EqualTo("admin"))
    End Sub

    <Test>
    Public Sub WrongPasswordAndEmptyBoxesAreRefused()
        ' A failed login empties the password box and leaves the main window hidden.
        Assert.That(LogIn("admin", "nope"), [Is].EqualTo({"Login Denied: Login failed: wrong user name or password"}))
        Assert.That(MyProject.Forms.frmLogin.txtPassword.Text, [Is].Empty)
        ' Each empty box is refused with its own single message.
        Assert.That(LogIn("", "admin"), [Is].EqualTo({"Input Error: Please enter user name"}))
        Assert.That(LogIn("admin", ""), [Is].EqualTo({"Input Error: Please enter password"}))
        Assert.That(MyProject.Forms.frmMain.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub MenusOpenTheirFormsAndLogoutHidesThem()
        LogIn("admin", "admin")
        Dim m = MyProject.Forms.frmMain
        m.BeekeepersToolStripMenuItem.PerformClick()
        m.BeekeepersToolStripMenuItem2.PerformClick()
        m.RegistrationToolStripMenuItem.PerformClick()
        m.SystemInfoToolStripMenuItem.PerformClick()
        Assert.That({MyProject.Forms.frmBeeKeeper.Visible, MyProject.Forms.frmBeekeeperRecord.Visible, MyProject.Forms.frmRegistration.Visible}, [Is].All.True)

        ' Logout hides every other form, leaving only the login window visible with both of its
        ' boxes empty.
        m.LogoutToolStripMenuItem.PerformClick()
        Dim open = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
        Assert.That(open, [Is].EqualTo({MyProject.Forms.frmLogin}))
        Assert.That(MyProject.Forms.frmLogin.txtUsername.Text & MyProject.Forms.frmLogin.txtPassword.Text, [Is].Empty)
    End Sub

    ''' <summary>Picks the file in the Save or Open dialog that the action raises.</summary>
    Private Sub InFileDialog(ByVal file As String, ByVal action As Action)
        ' The dialog is modal and blocks the action until it closes, so a UI-thread timer polls
        ' every 50 ms from inside the dialog's message loop to fill it in.
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().ToList()
                    ' Only a visible form whose type is named DialogForm counts as the file
                    ' dialog.
                    If dialog.GetType().Name <> "DialogForm" OrElse Not dialog.Visible Then Continue For
                    ' Stopping the timer first keeps a later tick from handling the same dialog
                    ' again while it closes.
                    timer.Stop()
                    ' The file name box is the one editable control whose type is exactly
                    ' ComboBox, not a subclass.
                    dialog.Controls.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                    ' One lookup serves both dialogs, whose confirm button reads either Save or
                    ' Open.
                    dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                Next
            End Sub
        timer.Start()
        action()
        timer.Dispose()
    End Sub

    <Test>
    Public Sub BackupThenRestoreBringsTheRowsBack()
        ' Backup and Restore work on BKS_DB.accdb beside the program.
        AppDomain.CurrentDomain.SetData("DataDirectory", System.Windows.Forms.Application.StartupPath)
        ' The live database sits beside the program; it is deleted first so that no earlier run's
        ' rows remain, and deleted again at the end.
        Dim live As String = Path.Combine(System.Windows.Forms.Application.StartupPath, "BKS_DB.accdb")
        File.Delete(live)
        LogIn("admin", "admin")
        Db("insert into Product(ProductName) VALUES ('Honey')")
        ' The backup goes into this test's temp folder, which TearDown deletes.
        Dim backup As String = Path.Combine(DataDir, "copy.accdb")
        InFileDialog(backup, AddressOf MyProject.Forms.frmMain.BackupToolStripMenuItem.PerformClick)
        Db("delete from Product")
        ' After the row is deleted, restoring the copy over the live file must bring Honey back.
        InFileDialog(backup, AddressOf MyProject.Forms.frmMain.RestoreToolStripMenuItem.PerformClick)
        Assert.That(Db("select ProductName from Product").Rows(0)(0), [Is].EqualTo("Honey"))
        File.Delete(live)
    End Sub

    <Test>
    Public Sub BackupWithoutTheDatabaseIsReported()
        ' Only the file beside the program is removed. Login still works because DataDirectory
        ' points at the test's temp folder, so only the backup fails, since it reads the file
        ' beside the program.
        File.Delete(Path.Combine(System.Windows.Forms.Application.StartupPath, "BKS_DB.accdb"))
        LogIn("admin", "admin")
        Dim seen = Answering(Sub() InFileDialog(Path.Combine(DataDir, "copy.accdb"), AddressOf MyProject.Forms.frmMain.BackupToolStripMenuItem.PerformClick))
        ' The failure shows one box captioned Error, and the main window stays open.
        Assert.That(seen, Has.Count.EqualTo(1).And.All.StartsWith("Error: "))
        Assert.That(MyProject.Forms.frmMain.Visible)
    End Sub

    <Test>
    Public Sub ToolsItemStartsItsProgram()
        Dim log As String = Path.Combine(Path.GetTempPath(), "bks-tools.log")
        ' Deleting the log first means that only this run's launch can satisfy the check.
        File.Delete(log)
        LogIn("admin", "admin")
        ' Starting the program raises no message box.
        Assert.That(Answering(AddressOf MyProject.Forms.frmMain.NotepadToolStripMenuItem.PerformClick), [Is].Empty)
        Dim waited As Integer = 0
        ' The program starts separately, so the log is polled every 100 ms for up to five seconds.
        While Not File.Exists(log) AndAlso waited < 5000
            Threading.Thread.Sleep(100)
            waited += 100
        End While
        Assert.That(File.ReadAllText(log), [Does].Contain("Notepad.exe (stand-in) started"))
    End Sub
End Class
