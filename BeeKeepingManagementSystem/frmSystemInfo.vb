''' <summary>
''' Shows this machine's details, read each time the form opens.
''' </summary>
Public Class frmSystemInfo

    Private Sub frmSystemInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtComputerName.Text = My.Computer.Name
        txtOS.Text = My.Computer.Info.OSFullName
        txtOSVersion.Text = My.Computer.Info.OSVersion
        txtUserName.Text = Environment.UserName
        txtProcessors.Text = Environment.ProcessorCount.ToString
        ' Dividing by 1048576 (1024 × 1024) turns bytes into megabytes. The format rounds to a
        ' whole number with thousands separators, so 8589934592 bytes shows as "8,192 MB".
        txtTotalMemory.Text = Format(My.Computer.Info.TotalPhysicalMemory / 1048576, "#,##0") & " MB"
        txtAvailableMemory.Text = Format(My.Computer.Info.AvailablePhysicalMemory / 1048576, "#,##0") & " MB"
        txtRuntime.Text = Environment.Version.ToString
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
