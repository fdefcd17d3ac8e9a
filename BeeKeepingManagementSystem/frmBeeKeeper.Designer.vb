<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBeeKeeper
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
        Dim Label3 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBeeKeeper))
        Me.GroupBoxGuestInfo = New System.Windows.Forms.GroupBox()
        Me.cmbCountry = New System.Windows.Forms.ComboBox()
        Me.txtRegion = New System.Windows.Forms.TextBox()
        Me.txtDistrict = New System.Windows.Forms.TextBox()
        Me.txtPortion = New System.Windows.Forms.TextBox()
        Me.txtNameOfGrp = New System.Windows.Forms.TextBox()
        Me.txtTB = New System.Windows.Forms.TextBox()
        Me.cmbGender = New System.Windows.Forms.ComboBox()
        Me.txtMB = New System.Windows.Forms.TextBox()
        Me.cmbPosition = New System.Windows.Forms.ComboBox()
        Me.txtBeekeeperName = New System.Windows.Forms.TextBox()
        Me.txtBeekeeperID = New System.Windows.Forms.TextBox()
        Me.panel1 = New System.Windows.Forms.Panel()
        Me.btnGetData = New System.Windows.Forms.Button()
        Me.btnUpdate_record = New System.Windows.Forms.Button()
        Me.label4 = New System.Windows.Forms.Label()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnNewRecord = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Label46 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        AddressLabel = New System.Windows.Forms.Label()
        FolioNumberLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Label8 = New System.Windows.Forms.Label()
        Label9 = New System.Windows.Forms.Label()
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
        Label46.Size = New System.Drawing.Size(82, 14)
        Label46.TabIndex = 276
        Label46.Text = " کندوی مدرن"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.ForeColor = System.Drawing.Color.Black
        Label2.Location = New System.Drawing.Point(44, 116)
        Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(52, 14)
        Label2.TabIndex = 274
        Label2.Text = "جنسیت"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(44, 58)
        Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(72, 14)
        Label6.TabIndex = 271
        Label6.Text = "نام زنبوردار"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.ForeColor = System.Drawing.Color.Black
        AddressLabel.Location = New System.Drawing.Point(44, 86)
        AddressLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(52, 14)
        AddressLabel.TabIndex = 263
        AddressLabel.Text = "موقعیت"
        '
        'FolioNumberLabel
        '
        FolioNumberLabel.AutoSize = True
        FolioNumberLabel.ForeColor = System.Drawing.Color.Black
        FolioNumberLabel.Location = New System.Drawing.Point(44, 26)
        FolioNumberLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        FolioNumberLabel.Name = "FolioNumberLabel"
        FolioNumberLabel.Size = New System.Drawing.Size(94, 14)
        FolioNumberLabel.TabIndex = 261
        FolioNumberLabel.Text = "شماره زنبوردار"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(44, 179)
        Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(102, 14)
        Label1.TabIndex = 277
        Label1.Text = "کندو های سنتی"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.ForeColor = System.Drawing.Color.Black
        Label3.Location = New System.Drawing.Point(44, 208)
        Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(54, 14)
        Label3.TabIndex = 278
        Label3.Text = "نام گروه"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(44, 236)
        Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(37, 14)
        Label5.TabIndex = 279
        Label5.Text = "ناحیه"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.ForeColor = System.Drawing.Color.Black
        Label7.Location = New System.Drawing.Point(44, 264)
        Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(38, 14)
        Label7.TabIndex = 280
        Label7.Text = "بخش"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.ForeColor = System.Drawing.Color.Black
        Label8.Location = New System.Drawing.Point(44, 292)
        Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(44, 14)
        Label8.TabIndex = 281
        Label8.Text = "منطقه"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.ForeColor = System.Drawing.Color.Black
        Label9.Location = New System.Drawing.Point(44, 322)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(41, 14)
        Label9.TabIndex = 289
        Label9.Text = "کشور"
        '
        'GroupBoxGuestInfo
        '
        Me.GroupBoxGuestInfo.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbCountry)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtRegion)
        Me.GroupBoxGuestInfo.Controls.Add(Label9)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtDistrict)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtPortion)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtNameOfGrp)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtTB)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbGender)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtMB)
        Me.GroupBoxGuestInfo.Controls.Add(Me.cmbPosition)
        Me.GroupBoxGuestInfo.Controls.Add(Label8)
        Me.GroupBoxGuestInfo.Controls.Add(Label7)
        Me.GroupBoxGuestInfo.Controls.Add(Label5)
        Me.GroupBoxGuestInfo.Controls.Add(Label3)
        Me.GroupBoxGuestInfo.Controls.Add(Label1)
        Me.GroupBoxGuestInfo.Controls.Add(Label46)
        Me.GroupBoxGuestInfo.Controls.Add(Label2)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtBeekeeperName)
        Me.GroupBoxGuestInfo.Controls.Add(Label6)
        Me.GroupBoxGuestInfo.Controls.Add(Me.txtBeekeeperID)
        Me.GroupBoxGuestInfo.Controls.Add(AddressLabel)
        Me.GroupBoxGuestInfo.Controls.Add(FolioNumberLabel)
        Me.GroupBoxGuestInfo.Location = New System.Drawing.Point(30, 11)
        Me.GroupBoxGuestInfo.Name = "GroupBoxGuestInfo"
        Me.GroupBoxGuestInfo.Size = New System.Drawing.Size(576, 362)
        Me.GroupBoxGuestInfo.TabIndex = 0
        Me.GroupBoxGuestInfo.TabStop = False
        Me.GroupBoxGuestInfo.Text = "اطلاعات زنبورداران"
        '
        'cmbCountry
        '
        Me.cmbCountry.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbCountry.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbCountry.FormattingEnabled = True
        Me.cmbCountry.Location = New System.Drawing.Point(188, 320)
        Me.cmbCountry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbCountry.Name = "cmbCountry"
        Me.cmbCountry.Size = New System.Drawing.Size(250, 22)
        Me.cmbCountry.TabIndex = 9
        '
        'txtRegion
        '
        Me.txtRegion.Location = New System.Drawing.Point(188, 292)
        Me.txtRegion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtRegion.Name = "txtRegion"
        Me.txtRegion.Size = New System.Drawing.Size(319, 22)
        Me.txtRegion.TabIndex = 8
        '
        'txtDistrict
        '
        Me.txtDistrict.Location = New System.Drawing.Point(188, 236)
        Me.txtDistrict.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDistrict.Name = "txtDistrict"
        Me.txtDistrict.Size = New System.Drawing.Size(319, 22)
        Me.txtDistrict.TabIndex = 6
        '
        'txtPortion
        '
        Me.txtPortion.Location = New System.Drawing.Point(188, 264)
        Me.txtPortion.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPortion.Name = "txtPortion"
        Me.txtPortion.Size = New System.Drawing.Size(319, 22)
        Me.txtPortion.TabIndex = 7
        '
        'txtNameOfGrp
        '
        Me.txtNameOfGrp.Location = New System.Drawing.Point(188, 206)
        Me.txtNameOfGrp.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtNameOfGrp.Name = "txtNameOfGrp"
        Me.txtNameOfGrp.Size = New System.Drawing.Size(319, 22)
        Me.txtNameOfGrp.TabIndex = 5
        '
        'txtTB
        '
        Me.txtTB.Location = New System.Drawing.Point(188, 176)
        Me.txtTB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTB.Name = "txtTB"
        Me.txtTB.Size = New System.Drawing.Size(141, 22)
        Me.txtTB.TabIndex = 4
        '
        'cmbGender
        '
        Me.cmbGender.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cmbGender.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbGender.FormattingEnabled = True
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(188, 114)
        Me.cmbGender.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(75, 22)
        Me.cmbGender.TabIndex = 2
        '
        'txtMB
        '
        Me.txtMB.Location = New System.Drawing.Point(188, 145)
        Me.txtMB.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMB.Name = "txtMB"
        Me.txtMB.Size = New System.Drawing.Size(141, 22)
        Me.txtMB.TabIndex = 3
        '
        'cmbPosition
        '
        Me.cmbPosition.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbPosition.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPosition.FormattingEnabled = True
        Me.cmbPosition.Location = New System.Drawing.Point(188, 83)
        Me.cmbPosition.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmbPosition.Name = "cmbPosition"
        Me.cmbPosition.Size = New System.Drawing.Size(173, 22)
        Me.cmbPosition.TabIndex = 1
        '
        'txtBeekeeperName
        '
        Me.txtBeekeeperName.Location = New System.Drawing.Point(188, 55)
        Me.txtBeekeeperName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBeekeeperName.Name = "txtBeekeeperName"
        Me.txtBeekeeperName.Size = New System.Drawing.Size(319, 22)
        Me.txtBeekeeperName.TabIndex = 0
        '
        'txtBeekeeperID
        '
        Me.txtBeekeeperID.Location = New System.Drawing.Point(188, 26)
        Me.txtBeekeeperID.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtBeekeeperID.Name = "txtBeekeeperID"
        Me.txtBeekeeperID.ReadOnly = True
        Me.txtBeekeeperID.Size = New System.Drawing.Size(149, 22)
        Me.txtBeekeeperID.TabIndex = 7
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
        Me.panel1.Location = New System.Drawing.Point(621, 18)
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
        'frmBeeKeeper
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._3
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(762, 399)
        Me.Controls.Add(Me.panel1)
        Me.Controls.Add(Me.GroupBoxGuestInfo)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmBeeKeeper"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "زنبورداران"
        Me.GroupBoxGuestInfo.ResumeLayout(False)
        Me.GroupBoxGuestInfo.PerformLayout()
        Me.panel1.ResumeLayout(False)
        Me.panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxGuestInfo As System.Windows.Forms.GroupBox
    Friend WithEvents txtBeekeeperName As System.Windows.Forms.TextBox
    Friend WithEvents txtBeekeeperID As System.Windows.Forms.TextBox
    Public WithEvents panel1 As System.Windows.Forms.Panel
    Public WithEvents btnUpdate_record As System.Windows.Forms.Button
    Public WithEvents label4 As System.Windows.Forms.Label
    Public WithEvents btnSave As System.Windows.Forms.Button
    Public WithEvents btnNewRecord As System.Windows.Forms.Button
    Public WithEvents btnDelete As System.Windows.Forms.Button
    Public WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents cmbCountry As System.Windows.Forms.ComboBox
    Friend WithEvents txtRegion As System.Windows.Forms.TextBox
    Friend WithEvents txtDistrict As System.Windows.Forms.TextBox
    Friend WithEvents txtPortion As System.Windows.Forms.TextBox
    Friend WithEvents txtNameOfGrp As System.Windows.Forms.TextBox
    Friend WithEvents txtTB As System.Windows.Forms.TextBox
    Friend WithEvents cmbGender As System.Windows.Forms.ComboBox
    Friend WithEvents txtMB As System.Windows.Forms.TextBox
    Friend WithEvents cmbPosition As System.Windows.Forms.ComboBox

End Class
