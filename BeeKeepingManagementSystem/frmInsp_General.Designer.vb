<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsp_General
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
        Dim Label46 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim AddressLabel As System.Windows.Forms.Label
        Dim FolioNumberLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsp_General))
        Me.GroupBoxGuestInfo = New System.Windows.Forms.GroupBox()
        Me.cmbTemp = New System.Windows.Forms.ComboBox()
        Me.chkUncappedBlood = New System.Windows.Forms.CheckBox()
        Me.chkCappedBlood = New System.Windows.Forms.CheckBox()
        Me.chkEggs = New System.Windows.Forms.CheckBox()
        Me.chkQueen = New System.Windows.Forms.CheckBox()
        Me.cmbState = New System.Windows.Forms.ComboBox()
        Me.cmbHiveID = New System.Windows.Forms.ComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtStrengthPer = New System.Windows.Forms.TextBox()
        Me.txtApiaryName = New System.Windows.Forms.TextBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.btnUpdate_record = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNewRecord = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtID = New System.Windows.Forms.TextBox()
        Label46 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        FolioNumberLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Me.GroupBoxGuestInfo.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label46
        '
        Label46.AutoSize = True
        Label46.ForeColor = System.Drawing.Color.Black
        Label46.Location = New System.Drawing.Point(44, 147)
        Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(42, 14)
        Label46.TabIndex = 276
        Label46.Text = "استان"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(44, 116)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(69, 14)
        Label2.TabIndex = 274
        Label2.Text = "رویت کردن"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(44, 58)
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
        AddressLabel.Location = New System.Drawing.Point(44, 86)
        AddressLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(34, 14)
        AddressLabel.TabIndex = 263
        AddressLabel.Text = "تاریخ"
        '
        'FolioNumberLabel
        '
        FolioNumberLabel.AutoSize = True
        FolioNumberLabel.ForeColor = System.Drawing.Color.Black
        FolioNumberLabel.Location = New System.Drawing.Point(44, 26)
        FolioNumberLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        FolioNumberLabel.Name = "FolioNumberLabel"
        FolioNumberLabel.Size = New System.Drawing.Size(75, 14)
        FolioNumberLabel.TabIndex = 261
        FolioNumberLabel.Text = "شماره کندو"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(44, 179)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(70, 14)
        Label1.TabIndex = 277
        Label1.Text = "استحکام ٪"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(44, 209)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(77, 14)
        Label5.TabIndex = 279
        Label5.Text = "درجه حرارت"
        '
        'GroupBoxGuestInfo
        '
        Me.GroupBoxGuestInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbTemp)
        Me.GroupBoxGuestInfo.Controls.Add(Me.chkUncappedBlood)
        Me.GroupBoxGuestInfo.Controls.Add(Me.chkCappedBlood)
        Me.GroupBoxGuestInfo.Controls.Add(Me.chkEggs)
        Me.GroupBoxGuestInfo.Controls.Add(Me.chkQueen)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbState)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbHiveID)
        Me.GroupBoxGuestInfo.Controls.Add(Me.dtpDate)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtStrengthPer)
        Me.GroupBoxGuestInfo.Controls.Add(Label5)
        Me.GroupBoxGuestInfo.Controls.Add(Label1)
        Me.GroupBoxGuestInfo.Controls.Add(Label46)
        Me.GroupBoxGuestInfo.Controls.Add(Label2)
        Me.GroupBoxGuestInfo.Controls.Add(Label6)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtApiaryName)
        Me.GroupBoxGuestInfo.Controls.Add(AddressLabel)
        Me.GroupBoxGuestInfo.Controls.Add(FolioNumberLabel)
        Me.GroupBoxGuestInfo.Location = New System.Drawing.Point(30, 11)
        Me.GroupBoxGuestInfo.Name = "GroupBoxGuestInfo"
        Me.GroupBoxGuestInfo.Size = New System.Drawing.Size(572, 245)
        Me.GroupBoxGuestInfo.TabIndex = 0
        Me.GroupBoxGuestInfo.TabStop = False
        Me.GroupBoxGuestInfo.Text = "بازرسی"
        '
        'cmbTemp
        '
        Me.cmbTemp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbTemp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbTemp.FormattingEnabled = True
        Me.cmbTemp.Items.AddRange(New Object() {"Heavy", "Moderate", "Low"})
        Me.cmbTemp.Location = New System.Drawing.Point(188, 207)
        Me.cmbTemp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbTemp.Name = "cmbTemp"
        Me.cmbTemp.Size = New System.Drawing.Size(141, 22)
        Me.cmbTemp.TabIndex = 9
        '
        'chkUncappedBlood
        '
        Me.chkUncappedBlood.AutoSize = True
        Me.chkUncappedBlood.Location = New System.Drawing.Point(428, 116)
        Me.chkUncappedBlood.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkUncappedBlood.Name = "chkUncappedBlood"
        Me.chkUncappedBlood.Size = New System.Drawing.Size(130, 18)
        Me.chkUncappedBlood.TabIndex = 6
        Me.chkUncappedBlood.Text = "نوزادان بدون بوش"
        Me.chkUncappedBlood.UseVisualStyleBackColor = True
        '
        'chkCappedBlood
        '
        Me.chkCappedBlood.AutoSize = True
        Me.chkCappedBlood.Location = New System.Drawing.Point(315, 116)
        Me.chkCappedBlood.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkCappedBlood.Name = "chkCappedBlood"
        Me.chkCappedBlood.Size = New System.Drawing.Size(107, 18)
        Me.chkCappedBlood.TabIndex = 5
        Me.chkCappedBlood.Text = "نوزادان باپوش"
        Me.chkCappedBlood.UseVisualStyleBackColor = True
        '
        'chkEggs
        '
        Me.chkEggs.AutoSize = True
        Me.chkEggs.Location = New System.Drawing.Point(261, 116)
        Me.chkEggs.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkEggs.Name = "chkEggs"
        Me.chkEggs.Size = New System.Drawing.Size(48, 18)
        Me.chkEggs.TabIndex = 4
        Me.chkEggs.Text = "تخم"
        Me.chkEggs.UseVisualStyleBackColor = True
        '
        'chkQueen
        '
        Me.chkQueen.AutoSize = True
        Me.chkQueen.Location = New System.Drawing.Point(188, 116)
        Me.chkQueen.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.chkQueen.Name = "chkQueen"
        Me.chkQueen.Size = New System.Drawing.Size(53, 18)
        Me.chkQueen.TabIndex = 3
        Me.chkQueen.Text = "ملکه"
        Me.chkQueen.UseVisualStyleBackColor = True
        '
        'cmbState
        '
        Me.cmbState.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbState.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbState.FormattingEnabled = True
        Me.cmbState.Items.AddRange(New Object() {"Active", "Dead", "Empty"})
        Me.cmbState.Location = New System.Drawing.Point(188, 145)
        Me.cmbState.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbState.Name = "cmbState"
        Me.cmbState.Size = New System.Drawing.Size(188, 22)
        Me.cmbState.TabIndex = 7
        '
        'cmbHiveID
        '
        Me.cmbHiveID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbHiveID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbHiveID.FormattingEnabled = True
        Me.cmbHiveID.Location = New System.Drawing.Point(188, 24)
        Me.cmbHiveID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbHiveID.Name = "cmbHiveID"
        Me.cmbHiveID.Size = New System.Drawing.Size(126, 22)
        Me.cmbHiveID.TabIndex = 0
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd/MMM/yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(188, 86)
        Me.dtpDate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(126, 22)
        Me.dtpDate.TabIndex = 2
        '
        'txtStrengthPer
        '
        Me.txtStrengthPer.Location = New System.Drawing.Point(188, 176)
        Me.txtStrengthPer.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtStrengthPer.Name = "txtStrengthPer"
        Me.txtStrengthPer.Size = New System.Drawing.Size(141, 22)
        Me.txtStrengthPer.TabIndex = 8
        '
        'txtApiaryName
        '
        Me.txtApiaryName.Location = New System.Drawing.Point(188, 54)
        Me.txtApiaryName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtApiaryName.Name = "txtApiaryName"
        Me.txtApiaryName.ReadOnly = True
        Me.txtApiaryName.Size = New System.Drawing.Size(312, 22)
        Me.txtApiaryName.TabIndex = 1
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
        Me.panel1.Location = New System.Drawing.Point(618, 17)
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
        'txtID
        '
        Me.txtID.Location = New System.Drawing.Point(381, -4)
        Me.txtID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtID.Name = "txtID"
        Me.txtID.Size = New System.Drawing.Size(149, 22)
        Me.txtID.TabIndex = 2
        Me.txtID.Visible = False
        '
        'frmInsp_General
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._21
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(744, 270)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.GroupBoxGuestInfo)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmInsp_General"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "بازرسی عمومی"
        Me.GroupBoxGuestInfo.ResumeLayout(False)
        Me.GroupBoxGuestInfo.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBoxGuestInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtApiaryName As System.Windows.Forms.TextBox
    Public WithEvents panel1 As System.Windows.Forms.Panel
    Public WithEvents btnUpdate_record As System.Windows.Forms.Button
    Public WithEvents label4 As System.Windows.Forms.Label
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents btnNewRecord As System.Windows.Forms.Button
    Public WithEvents btnDelete As System.Windows.Forms.Button
    Public WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents txtStrengthPer As System.Windows.Forms.TextBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbHiveID As System.Windows.Forms.ComboBox
    Friend WithEvents cmbState As System.Windows.Forms.ComboBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents chkUncappedBlood As System.Windows.Forms.CheckBox
    Friend WithEvents chkCappedBlood As System.Windows.Forms.CheckBox
    Friend WithEvents chkEggs As System.Windows.Forms.CheckBox
    Friend WithEvents chkQueen As System.Windows.Forms.CheckBox
    Friend WithEvents cmbTemp As System.Windows.Forms.ComboBox
End Class
