<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHarvest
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
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHarvest))
        Me.GroupBoxGuestInfo = New System.Windows.Forms.GroupBox()
        Me.txtMoisturePer = New System.Windows.Forms.TextBox()
        Me.txtNectarSource = New System.Windows.Forms.TextBox()
        Me.txtComment = New System.Windows.Forms.RichTextBox()
        Me.cmbProduct = New System.Windows.Forms.ComboBox()
        Me.cmbApiaryName = New System.Windows.Forms.ComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtQty = New System.Windows.Forms.TextBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.btnUpdate_record = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNewRecord = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtApiaryID = New System.Windows.Forms.TextBox()
        Me.txtID = New System.Windows.Forms.TextBox()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.GroupBoxGuestInfo.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(43, 94)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(51, 14)
        Label2.TabIndex = 274
        Label2.Text = "محصول"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(43, 30)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(101, 14)
        Label6.TabIndex = 271
        Label6.Text = "نام کندوی عسل"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.ForeColor = System.Drawing.Color.Black
        AddressLabel.Location = New System.Drawing.Point(43, 61)
        AddressLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(34, 14)
        AddressLabel.TabIndex = 263
        AddressLabel.Text = "تاریخ"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(44, 128)
        Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(87, 14)
        Label8.TabIndex = 281
        Label8.Text = "تعداد - در گرم"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(44, 236)
        Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(62, 14)
        Label3.TabIndex = 290
        Label3.Text = "اظهار نظر"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(44, 162)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(63, 14)
        Label1.TabIndex = 291
        Label1.Text = "منبع شهد"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(43, 194)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(71, 14)
        Label5.TabIndex = 292
        Label5.Text = "مرطوب (٪)"
        '
        'GroupBoxGuestInfo
        '
        Me.GroupBoxGuestInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtMoisturePer)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtNectarSource)
        Me.GroupBoxGuestInfo.Controls.Add(Label5)
        Me.GroupBoxGuestInfo.Controls.Add(Label1)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtComment)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbProduct)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbApiaryName)
        Me.GroupBoxGuestInfo.Controls.Add(Me.dtpDate)
        Me.GroupBoxGuestInfo.Controls.Add(Label3)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtQty)
        Me.GroupBoxGuestInfo.Controls.Add(Label8)
        Me.GroupBoxGuestInfo.Controls.Add(Label2)
        Me.GroupBoxGuestInfo.Controls.Add(Label6)
        Me.GroupBoxGuestInfo.Controls.Add(AddressLabel)
        Me.GroupBoxGuestInfo.Location = New System.Drawing.Point(30, 11)
        Me.GroupBoxGuestInfo.Name = "GroupBoxGuestInfo"
        Me.GroupBoxGuestInfo.Size = New System.Drawing.Size(510, 339)
        Me.GroupBoxGuestInfo.TabIndex = 0
        Me.GroupBoxGuestInfo.TabStop = False
        Me.GroupBoxGuestInfo.Text = "اطلاعات محصول"
        '
        'txtMoisturePer
        '
        Me.txtMoisturePer.Location = New System.Drawing.Point(188, 194)
        Me.txtMoisturePer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMoisturePer.Name = "txtMoisturePer"
        Me.txtMoisturePer.Size = New System.Drawing.Size(141, 22)
        Me.txtMoisturePer.TabIndex = 5
        '
        'txtNectarSource
        '
        Me.txtNectarSource.Location = New System.Drawing.Point(188, 160)
        Me.txtNectarSource.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNectarSource.Name = "txtNectarSource"
        Me.txtNectarSource.Size = New System.Drawing.Size(141, 22)
        Me.txtNectarSource.TabIndex = 4
        '
        'txtComment
        '
        Me.txtComment.Location = New System.Drawing.Point(188, 234)
        Me.txtComment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(264, 87)
        Me.txtComment.TabIndex = 6
        Me.txtComment.Text = ""
        '
        'cmbProduct
        '
        Me.cmbProduct.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbProduct.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbProduct.FormattingEnabled = True
        Me.cmbProduct.Location = New System.Drawing.Point(188, 91)
        Me.cmbProduct.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbProduct.Name = "cmbProduct"
        Me.cmbProduct.Size = New System.Drawing.Size(292, 22)
        Me.cmbProduct.TabIndex = 2
        '
        'cmbApiaryName
        '
        Me.cmbApiaryName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbApiaryName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbApiaryName.FormattingEnabled = True
        Me.cmbApiaryName.Location = New System.Drawing.Point(188, 30)
        Me.cmbApiaryName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbApiaryName.Name = "cmbApiaryName"
        Me.cmbApiaryName.Size = New System.Drawing.Size(292, 22)
        Me.cmbApiaryName.TabIndex = 0
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd/MMM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(188, 61)
        Me.dtpDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(126, 22)
        Me.dtpDate.TabIndex = 1
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(188, 126)
        Me.txtQty.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(141, 22)
        Me.txtQty.TabIndex = 3
        '
        'panel1
        '
        Me.panel1.BackColor = System.Drawing.Color.Transparent
        Me.panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panel1.Controls.Add(Me.btnGetData)
        Me.panel1.Controls.Add(Me.btnUpdate_record)
        Me.panel1.Controls.Add(Me.label4)
        Me.panel1.Controls.Add(Me.btnSave)
        Me.panel1.Controls.Add(Me.btnNewRecord)
        Me.panel1.Controls.Add(Me.btnDelete)
        Me.panel1.Location = New System.Drawing.Point(560, 18)
        Me.panel1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.panel1.Name = "panel1"
        Me.panel1.Size = New System.Drawing.Size(111, 169)
        Me.panel1.TabIndex = 1
        '
        'btnGetData
        '
        Me.btnGetData.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnGetData.Location = New System.Drawing.Point(9, 133)
        Me.btnGetData.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnGetData.Name = "btnGetData"
        Me.btnGetData.Size = New System.Drawing.Size(87, 26)
        Me.btnGetData.TabIndex = 4
        Me.btnGetData.Text = "نمایش"
        Me.btnGetData.UseVisualStyleBackColor = True
        '
        'btnUpdate_record
        '
        Me.btnUpdate_record.Enabled = False
        Me.btnUpdate_record.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnUpdate_record.Location = New System.Drawing.Point(9, 102)
        Me.btnUpdate_record.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnUpdate_record.Name = "btnUpdate_record"
        Me.btnUpdate_record.Size = New System.Drawing.Size(87, 26)
        Me.btnUpdate_record.TabIndex = 3
        Me.btnUpdate_record.Text = "ویرایش"
        Me.btnUpdate_record.UseVisualStyleBackColor = True
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(334, 26)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(11, 14)
        Me.label4.TabIndex = 19
        Me.label4.Text = "."
        '
        'btnSave
        '
        Me.btnSave.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnSave.Location = New System.Drawing.Point(9, 41)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(87, 26)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "ذخیره"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnNewRecord
        '
        Me.btnNewRecord.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnNewRecord.Location = New System.Drawing.Point(9, 11)
        Me.btnNewRecord.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnNewRecord.Name = "btnNewRecord"
        Me.btnNewRecord.Size = New System.Drawing.Size(87, 26)
        Me.btnNewRecord.TabIndex = 0
        Me.btnNewRecord.Text = "جدید"
        Me.btnNewRecord.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(9, 72)
        Me.btnDelete.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(87, 26)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "حذف"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'txtApiaryID
        '
        Me.txtApiaryID.Location = New System.Drawing.Point(391, -5)
        Me.txtApiaryID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtApiaryID.Name = "txtApiaryID"
        Me.txtApiaryID.Size = New System.Drawing.Size(149, 22)
        Me.txtApiaryID.TabIndex = 2
        Me.txtApiaryID.Visible = False
        '
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(560, 199)
        Me.txtID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(95, 22)
        Me.txtID.TabIndex = 3
        Me.txtID.Visible = False
        '
        'frmHarvest
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(687, 381)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.txtApiaryID)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.GroupBoxGuestInfo)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmHarvest"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "محصول"
        Me.GroupBoxGuestInfo.ResumeLayout(False)
        Me.GroupBoxGuestInfo.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxGuestInfo As System.Windows.Forms.GroupBox
    Public WithEvents panel1 As System.Windows.Forms.Panel
    Public WithEvents btnUpdate_record As System.Windows.Forms.Button
    Public WithEvents label4 As System.Windows.Forms.Label
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents btnNewRecord As System.Windows.Forms.Button
    Public WithEvents btnDelete As System.Windows.Forms.Button
    Public WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbApiaryName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbProduct As System.Windows.Forms.ComboBox
    Friend WithEvents txtComment As System.Windows.Forms.RichTextBox
    Friend WithEvents txtApiaryID As System.Windows.Forms.TextBox
    Friend WithEvents txtMoisturePer As System.Windows.Forms.TextBox
    Friend WithEvents txtNectarSource As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
End Class
