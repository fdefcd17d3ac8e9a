<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsp_HiveCondition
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
        Dim AddressLabel As System.Windows.Forms.Label
        Dim FolioNumberLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInsp_HiveCondition))
        Me.GroupBoxGuestInfo = New System.Windows.Forms.GroupBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtTreatment = New System.Windows.Forms.TextBox()
        Me.txtDisease = New System.Windows.Forms.TextBox()
        Me.cmbFoundationType = New System.Windows.Forms.ComboBox()
        Me.cmbEquipmentCondition = New System.Windows.Forms.ComboBox()
        Me.cmbLayingPattern = New System.Windows.Forms.ComboBox()
        Me.cmbQueenCells = New System.Windows.Forms.ComboBox()
        Me.cmbPopulation = New System.Windows.Forms.ComboBox()
        Me.cmbHiveID = New System.Windows.Forms.ComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtApiaryName = New System.Windows.Forms.TextBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.btnUpdate_record = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNewRecord = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtID = New System.Windows.Forms.TextBox()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        FolioNumberLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Me.GroupBoxGuestInfo.SuspendLayout()
        Me.panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(44, 116)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(48, 14)
        Label2.TabIndex = 274
        Label2.Text = "جمعیت"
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
        Label1.Location = New System.Drawing.Point(44, 145)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(101, 14)
        Label1.TabIndex = 277
        Label1.Text = "سلول های ملکه"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(44, 175)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(78, 14)
        Label5.TabIndex = 279
        Label5.Text = "تخمگذار الگو"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(44, 206)
        Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(99, 14)
        Label3.TabIndex = 280
        Label3.Text = "وضعیت تجهیزات"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(44, 238)
        Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(66, 14)
        Label7.TabIndex = 281
        Label7.Text = "شرط کندو"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(44, 269)
        Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(55, 14)
        Label8.TabIndex = 282
        Label8.Text = "نوع بنیاد"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(44, 298)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(37, 14)
        Label9.TabIndex = 283
        Label9.Text = "مرض"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.ForeColor = System.Drawing.Color.Black
        Label10.Location = New System.Drawing.Point(44, 329)
        Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(35, 14)
        Label10.TabIndex = 284
        Label10.Text = "رفتار"
        '
        'GroupBoxGuestInfo
        '
        Me.GroupBoxGuestInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGuestInfo.Controls.Add(Me.CheckBox5)
        Me.GroupBoxGuestInfo.Controls.Add(Me.CheckBox4)
        Me.GroupBoxGuestInfo.Controls.Add(Me.CheckBox3)
        Me.GroupBoxGuestInfo.Controls.Add(Me.CheckBox2)
        Me.GroupBoxGuestInfo.Controls.Add(Me.CheckBox1)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtTreatment)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtDisease)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbFoundationType)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbEquipmentCondition)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbLayingPattern)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbQueenCells)
        Me.GroupBoxGuestInfo.Controls.Add(Label10)
        Me.GroupBoxGuestInfo.Controls.Add(Label9)
        Me.GroupBoxGuestInfo.Controls.Add(Label8)
        Me.GroupBoxGuestInfo.Controls.Add(Label7)
        Me.GroupBoxGuestInfo.Controls.Add(Label3)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbPopulation)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbHiveID)
        Me.GroupBoxGuestInfo.Controls.Add(Me.dtpDate)
        Me.GroupBoxGuestInfo.Controls.Add(Label5)
        Me.GroupBoxGuestInfo.Controls.Add(Label1)
        Me.GroupBoxGuestInfo.Controls.Add(Label2)
        Me.GroupBoxGuestInfo.Controls.Add(Label6)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtApiaryName)
        Me.GroupBoxGuestInfo.Controls.Add(AddressLabel)
        Me.GroupBoxGuestInfo.Controls.Add(FolioNumberLabel)
        Me.GroupBoxGuestInfo.Location = New System.Drawing.Point(30, 11)
        Me.GroupBoxGuestInfo.Name = "GroupBoxGuestInfo"
        Me.GroupBoxGuestInfo.Size = New System.Drawing.Size(607, 371)
        Me.GroupBoxGuestInfo.TabIndex = 0
        Me.GroupBoxGuestInfo.TabStop = False
        Me.GroupBoxGuestInfo.Text = "بازرسی"
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Location = New System.Drawing.Point(532, 237)
        Me.CheckBox5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(53, 18)
        Me.CheckBox5.TabIndex = 11
        Me.CheckBox5.Text = "قالب"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(450, 237)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(67, 18)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "مرطوب"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(360, 238)
        Me.CheckBox3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(85, 18)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "زنبور مرده"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(282, 238)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(69, 18)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "بره موم"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(188, 238)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(91, 18)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "بریس شانه"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'txtTreatment
        '
        Me.txtTreatment.Location = New System.Drawing.Point(188, 329)
        Me.txtTreatment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTreatment.Name = "txtTreatment"
        Me.txtTreatment.Size = New System.Drawing.Size(312, 22)
        Me.txtTreatment.TabIndex = 14
        '
        'txtDisease
        '
        Me.txtDisease.Location = New System.Drawing.Point(188, 296)
        Me.txtDisease.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDisease.Name = "txtDisease"
        Me.txtDisease.Size = New System.Drawing.Size(312, 22)
        Me.txtDisease.TabIndex = 13
        '
        'cmbFoundationType
        '
        Me.cmbFoundationType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbFoundationType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbFoundationType.FormattingEnabled = True
        Me.cmbFoundationType.Items.AddRange(New Object() {"Wired Wax", "Plastic Frame", "Drone Cell", "Plastic Cell"})
        Me.cmbFoundationType.Location = New System.Drawing.Point(188, 263)
        Me.cmbFoundationType.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbFoundationType.Name = "cmbFoundationType"
        Me.cmbFoundationType.Size = New System.Drawing.Size(188, 22)
        Me.cmbFoundationType.TabIndex = 12
        '
        'cmbEquipmentCondition
        '
        Me.cmbEquipmentCondition.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbEquipmentCondition.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbEquipmentCondition.FormattingEnabled = True
        Me.cmbEquipmentCondition.Items.AddRange(New Object() {"Good", "Fair", "Poor", "Damage"})
        Me.cmbEquipmentCondition.Location = New System.Drawing.Point(188, 206)
        Me.cmbEquipmentCondition.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbEquipmentCondition.Name = "cmbEquipmentCondition"
        Me.cmbEquipmentCondition.Size = New System.Drawing.Size(188, 22)
        Me.cmbEquipmentCondition.TabIndex = 6
        '
        'cmbLayingPattern
        '
        Me.cmbLayingPattern.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbLayingPattern.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbLayingPattern.FormattingEnabled = True
        Me.cmbLayingPattern.Items.AddRange(New Object() {"Excellent", "Fair", "Poor"})
        Me.cmbLayingPattern.Location = New System.Drawing.Point(188, 175)
        Me.cmbLayingPattern.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbLayingPattern.Name = "cmbLayingPattern"
        Me.cmbLayingPattern.Size = New System.Drawing.Size(188, 22)
        Me.cmbLayingPattern.TabIndex = 5
        '
        'cmbQueenCells
        '
        Me.cmbQueenCells.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbQueenCells.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbQueenCells.FormattingEnabled = True
        Me.cmbQueenCells.Items.AddRange(New Object() {"Yes", "No"})
        Me.cmbQueenCells.Location = New System.Drawing.Point(188, 145)
        Me.cmbQueenCells.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbQueenCells.Name = "cmbQueenCells"
        Me.cmbQueenCells.Size = New System.Drawing.Size(90, 22)
        Me.cmbQueenCells.TabIndex = 4
        '
        'cmbPopulation
        '
        Me.cmbPopulation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbPopulation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPopulation.FormattingEnabled = True
        Me.cmbPopulation.Items.AddRange(New Object() {"Heavy", "Moderate", "Low"})
        Me.cmbPopulation.Location = New System.Drawing.Point(188, 113)
        Me.cmbPopulation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbPopulation.Name = "cmbPopulation"
        Me.cmbPopulation.Size = New System.Drawing.Size(141, 22)
        Me.cmbPopulation.TabIndex = 3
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
        Me.panel1.Location = New System.Drawing.Point(651, 17)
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
        Me.txtID.Size = New System.Drawing.Size(116, 22)
        Me.txtID.TabIndex = 2
        Me.txtID.Visible = False
        '
        'frmInsp_HiveCondition
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._21
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(781, 410)
        Me.Controls.Add(Me.txtID)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.GroupBoxGuestInfo)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmInsp_HiveCondition"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "شرط بازرسی کندو"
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
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cmbHiveID As System.Windows.Forms.ComboBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents cmbPopulation As System.Windows.Forms.ComboBox
    Friend WithEvents txtTreatment As System.Windows.Forms.TextBox
    Friend WithEvents txtDisease As System.Windows.Forms.TextBox
    Friend WithEvents cmbFoundationType As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEquipmentCondition As System.Windows.Forms.ComboBox
    Friend WithEvents cmbLayingPattern As System.Windows.Forms.ComboBox
    Friend WithEvents cmbQueenCells As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
