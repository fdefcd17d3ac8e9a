<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHive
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
        Dim Label9 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHive))
        Me.GroupBoxGuestInfo = New System.Windows.Forms.GroupBox()
        Me.txtHiveID = New System.Windows.Forms.TextBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.cmbType = New System.Windows.Forms.ComboBox()
        Me.cmbApiaryName = New System.Windows.Forms.ComboBox()
        Me.cmbState = New System.Windows.Forms.ComboBox()
        Me.cmbQueen = New System.Windows.Forms.ComboBox()
        Me.txtFrameCount = New System.Windows.Forms.TextBox()
        Me.txtStrength = New System.Windows.Forms.TextBox()
        Me.txtGPS = New System.Windows.Forms.TextBox()
        Me.txtComment = New System.Windows.Forms.RichTextBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.btnUpdate_record = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNewRecord = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtApiaryID = New System.Windows.Forms.TextBox()
        Label1 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Me.GroupBoxGuestInfo.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(43, 30)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(101, 14)
        Label1.Text = "شماره کندو"
        '
        'txtHiveID
        '
        Me.txtHiveID.Location = New System.Drawing.Point(188, 30)
        Me.txtHiveID.Name = "txtHiveID"
        Me.txtHiveID.Size = New System.Drawing.Size(292, 22)
        Me.txtHiveID.TabIndex = 0
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(43, 61)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(101, 14)
        Label2.Text = "تاریخ"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd/MMM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(188, 61)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(126, 22)
        Me.dtpDate.TabIndex = 1
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(43, 92)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(101, 14)
        Label3.Text = "نوع"
        '
        'cmbType
        '
        Me.cmbType.FormattingEnabled = True
        Me.cmbType.Items.AddRange(New Object() {"Modern", "Traditional"})
        Me.cmbType.Location = New System.Drawing.Point(188, 92)
        Me.cmbType.Name = "cmbType"
        Me.cmbType.Size = New System.Drawing.Size(292, 22)
        Me.cmbType.TabIndex = 2
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = System.Drawing.Color.Black
        Label4.Location = New System.Drawing.Point(43, 123)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(101, 14)
        Label4.Text = "نام کندوی عسل"
        '
        'cmbApiaryName
        '
        Me.cmbApiaryName.FormattingEnabled = True
        Me.cmbApiaryName.Location = New System.Drawing.Point(188, 123)
        Me.cmbApiaryName.Name = "cmbApiaryName"
        Me.cmbApiaryName.Size = New System.Drawing.Size(292, 22)
        Me.cmbApiaryName.TabIndex = 3
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(43, 154)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(101, 14)
        Label5.Text = "وضعیت"
        '
        'cmbState
        '
        Me.cmbState.FormattingEnabled = True
        Me.cmbState.Items.AddRange(New Object() {"Active", "Dead", "Empty"})
        Me.cmbState.Location = New System.Drawing.Point(188, 154)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(292, 22)
        Me.cmbState.TabIndex = 4
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(43, 185)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(101, 14)
        Label6.Text = "ملکه"
        '
        'cmbQueen
        '
        Me.cmbQueen.FormattingEnabled = True
        Me.cmbQueen.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbQueen.Location = New System.Drawing.Point(188, 185)
        Me.cmbQueen.Name = "cmbQueen"
        Me.cmbQueen.Size = New System.Drawing.Size(292, 22)
        Me.cmbQueen.TabIndex = 5
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(43, 216)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(101, 14)
        Label7.Text = "تعداد قاب"
        '
        'txtFrameCount
        '
        Me.txtFrameCount.Location = New System.Drawing.Point(188, 216)
        Me.txtFrameCount.Name = "txtFrameCount"
        Me.txtFrameCount.Size = New System.Drawing.Size(292, 22)
        Me.txtFrameCount.TabIndex = 6
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(43, 247)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(101, 14)
        Label8.Text = "استحکام"
        '
        'txtStrength
        '
        Me.txtStrength.Location = New System.Drawing.Point(188, 247)
        Me.txtStrength.Name = "txtStrength"
        Me.txtStrength.Size = New System.Drawing.Size(292, 22)
        Me.txtStrength.TabIndex = 7
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(43, 278)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(101, 14)
        Label9.Text = "GPS"
        '
        'txtGPS
        '
        Me.txtGPS.Location = New System.Drawing.Point(188, 278)
        Me.txtGPS.Name = "txtGPS"
        Me.txtGPS.Size = New System.Drawing.Size(292, 22)
        Me.txtGPS.TabIndex = 8
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(43, 309)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(101, 14)
        Label10.Text = "توضیحات"
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(188, 309)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(292, 60)
        Me.txtComment.TabIndex = 9
        '
        'GroupBoxGuestInfo
        '
        Me.GroupBoxGuestInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtHiveID)
        Me.GroupBoxGuestInfo.Controls.Add(Label1)
        Me.GroupBoxGuestInfo.Controls.Add(Me.dtpDate)
        Me.GroupBoxGuestInfo.Controls.Add(Label2)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbType)
        Me.GroupBoxGuestInfo.Controls.Add(Label3)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbApiaryName)
        Me.GroupBoxGuestInfo.Controls.Add(Label4)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbState)
        Me.GroupBoxGuestInfo.Controls.Add(Label5)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbQueen)
        Me.GroupBoxGuestInfo.Controls.Add(Label6)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtFrameCount)
        Me.GroupBoxGuestInfo.Controls.Add(Label7)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtStrength)
        Me.GroupBoxGuestInfo.Controls.Add(Label8)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtGPS)
        Me.GroupBoxGuestInfo.Controls.Add(Label9)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtComment)
        Me.GroupBoxGuestInfo.Controls.Add(Label10)
        Me.GroupBoxGuestInfo.Location = New System.Drawing.Point(12, 12)
        Me.GroupBoxGuestInfo.Name = "GroupBoxGuestInfo"
        Me.GroupBoxGuestInfo.Size = New System.Drawing.Size(530, 380)
        Me.GroupBoxGuestInfo.TabIndex = 0
        Me.GroupBoxGuestInfo.TabStop = False
        Me.GroupBoxGuestInfo.Text = "اطلاعات کندو"
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.Transparent
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Controls.Add(Me.btnGetData)
        Me.panel1.Controls.Add(Me.btnUpdate_record)
        Me.panel1.Controls.Add(Me.btnSave)
        Me.panel1.Controls.Add(Me.btnNewRecord)
        Me.panel1.Controls.Add(Me.btnDelete)
        Me.panel1.Location = New System.Drawing.Point(560, 18)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(111, 169)
        Me.panel1.TabIndex = 1
        '
        'btnNewRecord
        '
        Me.btnNewRecord.Location = New System.Drawing.Point(9, 11)
        Me.btnNewRecord.Name = "btnNewRecord"
        Me.btnNewRecord.Size = New System.Drawing.Size(87, 26)
        Me.btnNewRecord.TabIndex = 0
        Me.btnNewRecord.Text = "جدید"
        Me.btnNewRecord.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(9, 42)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(87, 26)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "ذخیره"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(9, 73)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(87, 26)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnUpdate_record
        '
        Me.btnUpdate_record.Enabled = False
        Me.btnUpdate_record.Location = New System.Drawing.Point(9, 104)
        Me.btnUpdate_record.Name = "btnUpdate_record"
        Me.btnUpdate_record.Size = New System.Drawing.Size(87, 26)
        Me.btnUpdate_record.TabIndex = 3
        Me.btnUpdate_record.Text = "ویرایش"
        Me.btnUpdate_record.UseVisualStyleBackColor = True
        '
        'btnGetData
        '
        Me.btnGetData.Location = New System.Drawing.Point(9, 135)
        Me.btnGetData.Name = "btnGetData"
        Me.btnGetData.Size = New System.Drawing.Size(87, 26)
        Me.btnGetData.TabIndex = 4
        Me.btnGetData.Text = "نمایش"
        Me.btnGetData.UseVisualStyleBackColor = True
        '
        'txtApiaryID
        '
        Me.txtApiaryID.Location = New System.Drawing.Point(560, 199)
        Me.txtApiaryID.Name = "txtApiaryID"
        Me.txtApiaryID.Size = New System.Drawing.Size(95, 22)
        Me.txtApiaryID.TabIndex = 2
        Me.txtApiaryID.Visible = False
        '
        'frmHive
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(687, 410)
        Me.Controls.Add(Me.txtApiaryID)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.GroupBoxGuestInfo)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHive"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "کندو"
        Me.GroupBoxGuestInfo.ResumeLayout(False)
        Me.GroupBoxGuestInfo.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxGuestInfo As System.Windows.Forms.GroupBox
    Public WithEvents panel1 As System.Windows.Forms.Panel
    Public WithEvents btnUpdate_record As System.Windows.Forms.Button
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents btnNewRecord As System.Windows.Forms.Button
    Public WithEvents btnDelete As System.Windows.Forms.Button
    Public WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents txtApiaryID As System.Windows.Forms.TextBox
    Friend WithEvents txtHiveID As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbApiaryName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbState As System.Windows.Forms.ComboBox
    Friend WithEvents cmbQueen As System.Windows.Forms.ComboBox
    Friend WithEvents txtFrameCount As System.Windows.Forms.TextBox
    Friend WithEvents txtStrength As System.Windows.Forms.TextBox
    Friend WithEvents txtGPS As System.Windows.Forms.TextBox
    Friend WithEvents txtComment As System.Windows.Forms.RichTextBox
End Class
