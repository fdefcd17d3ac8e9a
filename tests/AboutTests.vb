''' <summary>The About and System info windows, opened from the main window's menu.</summary>
Public Class AboutTests
    Inherits UiTest

    <Test>
    Public Sub SystemInfoShowsThisMachine()
        ' The System info item opens the form through the menu, as a user would, rather than by
        ' calling Show directly.
        MyProject.Forms.frmMain.SystemInfoToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.frmSystemInfo
        Assert.That(f.Visible)
        ' The computer name and processor count shown must equal what the running process reads
        ' from Environment.
        Assert.That({f.txtComputerName.Text, f.txtProcessors.Text}, [Is].EqualTo({Environment.MachineName, Environment.ProcessorCount.ToString()}))
    End Sub

    <Test>
    Public Sub AboutShowsTheProgramAndItsVersion()
        MyProject.Forms.frmMain.AboutToolStripMenuItem.PerformClick()
        Dim f = MyProject.Forms.frmAbout
        ' The name label must copy the main window's title, and the version label must read
        ' "Version " followed by the full four-part version of the assembly that holds frmAbout.
        Assert.That({f.lblName.Text, f.lblVersion.Text}, [Is].EqualTo({MyProject.Forms.frmMain.Text, "Version " & GetType(frmAbout).Assembly.GetName().Version.ToString()}))
        f.btnOK.PerformClick()
        ' OK must close the form for good, so the default instance is disposed rather than only
        ' hidden.
        Assert.That(f.IsDisposed)
    End Sub
End Class
