<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSystemInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSystemInfo))
        Me.txtComputerName = New System.Windows.Forms.TextBox()
        Me.txtOS = New System.Windows.Forms.TextBox()
        Me.txtOSVersion = New System.Windows.Forms.TextBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtProcessors = New System.Windows.Forms.TextBox()
        Me.txtTotalMemory = New System.Windows.Forms.TextBox()
        Me.txtAvailableMemory = New System.Windows.Forms.TextBox()
        Me.txtRuntime = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(20, 23)
        Label1.Name = "Label1"
        Label1.Text = "نام کامپیوتر"
        '
        'txtComputerName
        '
        Me.txtComputerName.Location = New System.Drawing.Point(170, 20)
        Me.txtComputerName.ReadOnly = True
        Me.txtComputerName.Size = New System.Drawing.Size(260, 22)
        Me.txtComputerName.Name = "txtComputerName"
        Me.txtComputerName.TabIndex = 1
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(20, 53)
        Label2.Name = "Label2"
        Label2.Text = "سیستم عامل"
        '
        'txtOS
        '
        Me.txtOS.Location = New System.Drawing.Point(170, 50)
        Me.txtOS.ReadOnly = True
        Me.txtOS.Size = New System.Drawing.Size(260, 22)
        Me.txtOS.Name = "txtOS"
        Me.txtOS.TabIndex = 2
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(20, 83)
        Label3.Name = "Label3"
        Label3.Text = "نسخه سیستم عامل"
        '
        'txtOSVersion
        '
        Me.txtOSVersion.Location = New System.Drawing.Point(170, 80)
        Me.txtOSVersion.ReadOnly = True
        Me.txtOSVersion.Size = New System.Drawing.Size(260, 22)
        Me.txtOSVersion.Name = "txtOSVersion"
        Me.txtOSVersion.TabIndex = 3
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(20, 113)
        Label4.Name = "Label4"
        Label4.Text = "نام کاربر"
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(170, 110)
        Me.txtUserName.ReadOnly = True
        Me.txtUserName.Size = New System.Drawing.Size(260, 22)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.TabIndex = 4
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(20, 143)
        Label5.Name = "Label5"
        Label5.Text = "تعداد پردازنده ها"
        '
        'txtProcessors
        '
        Me.txtProcessors.Location = New System.Drawing.Point(170, 140)
        Me.txtProcessors.ReadOnly = True
        Me.txtProcessors.Size = New System.Drawing.Size(260, 22)
        Me.txtProcessors.Name = "txtProcessors"
        Me.txtProcessors.TabIndex = 5
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(20, 173)
        Label6.Name = "Label6"
        Label6.Text = "کل حافظه"
        '
        'txtTotalMemory
        '
        Me.txtTotalMemory.Location = New System.Drawing.Point(170, 170)
        Me.txtTotalMemory.ReadOnly = True
        Me.txtTotalMemory.Size = New System.Drawing.Size(260, 22)
        Me.txtTotalMemory.Name = "txtTotalMemory"
        Me.txtTotalMemory.TabIndex = 6
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(20, 203)
        Label7.Name = "Label7"
        Label7.Text = "حافظه آزاد"
        '
        'txtAvailableMemory
        '
        Me.txtAvailableMemory.Location = New System.Drawing.Point(170, 200)
        Me.txtAvailableMemory.ReadOnly = True
        Me.txtAvailableMemory.Size = New System.Drawing.Size(260, 22)
        Me.txtAvailableMemory.Name = "txtAvailableMemory"
        Me.txtAvailableMemory.TabIndex = 7
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(20, 233)
        Label8.Name = "Label8"
        Label8.Text = "نسخه .NET"
        '
        'txtRuntime
        '
        Me.txtRuntime.Location = New System.Drawing.Point(170, 230)
        Me.txtRuntime.ReadOnly = True
        Me.txtRuntime.Size = New System.Drawing.Size(260, 22)
        Me.txtRuntime.Name = "txtRuntime"
        Me.txtRuntime.TabIndex = 8
        '
        'btnOK
        '
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Location = New System.Drawing.Point(343, 270)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(87, 26)
        Me.btnOK.TabIndex = 0
        Me.btnOK.Text = "تایید"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'frmSystemInfo
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnOK
        Me.ClientSize = New System.Drawing.Size(454, 310)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.txtComputerName)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Me.txtOS)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.txtOSVersion)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Me.txtUserName)
        Me.Controls.Add(Label4)
        Me.Controls.Add(Me.txtProcessors)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.txtTotalMemory)
        Me.Controls.Add(Label6)
        Me.Controls.Add(Me.txtAvailableMemory)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.txtRuntime)
        Me.Controls.Add(Label8)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSystemInfo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اطلاعات سیستم"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtComputerName As System.Windows.Forms.TextBox
    Friend WithEvents txtOS As System.Windows.Forms.TextBox
    Friend WithEvents txtOSVersion As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtProcessors As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalMemory As System.Windows.Forms.TextBox
    Friend WithEvents txtAvailableMemory As System.Windows.Forms.TextBox
    Friend WithEvents txtRuntime As System.Windows.Forms.TextBox
End Class
