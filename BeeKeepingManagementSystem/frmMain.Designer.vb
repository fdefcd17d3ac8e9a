<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblUser = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblDateTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.MasterEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductPricingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentsPricingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeekeepersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AviaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoginDeatilsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HarvestToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InspectionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiveConditionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoneyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoneyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecordsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeekeepersToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApiaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InspectionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiveConditionToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HarvestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoneyToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentsToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WordpadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TaskManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SystemInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip2 = New System.Windows.Forms.MenuStrip()
        Me.RegistrationToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeekeepersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CustomersToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StockToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoneyToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HoneyToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipmentsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rptInvoices1 = New Bee_Keeping_Management_System.rptInvoices()
        Me.StatusStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.MenuStrip2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.lblUser, Me.ToolStripStatusLabel3, Me.lblDateTime})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 630)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip1.Size = New System.Drawing.Size(896, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(86, 17)
        Me.ToolStripStatusLabel1.Text = "Logged in As :"
        '
        'lblUser
        '
        Me.lblUser.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.ForeColor = System.Drawing.Color.Black
        Me.lblUser.Image = My.Resources.Resources.images5
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(85, 17)
        Me.lblUser.Text = "User Name"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(628, 17)
        Me.ToolStripStatusLabel3.Spring = True
        '
        'lblDateTime
        '
        Me.lblDateTime.Font = New System.Drawing.Font("Palatino Linotype", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTime.ForeColor = System.Drawing.Color.Black
        Me.lblDateTime.Image = My.Resources.Resources.time_1920x12001
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(82, 17)
        Me.lblDateTime.Text = "Date Time"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterEntryToolStripMenuItem, Me.UsersToolStripMenuItem, Me.DatabaseToolStripMenuItem, Me.HarvestToolStripMenuItem1, Me.InspectionToolStripMenuItem, Me.StockToolStripMenuItem, Me.SalesToolStripMenuItem, Me.RecordsToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(896, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MasterEntryToolStripMenuItem
        '
        Me.MasterEntryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProductToolStripMenuItem, Me.ProductPricingToolStripMenuItem, Me.EquipmentsPricingToolStripMenuItem, Me.CustomersToolStripMenuItem, Me.BeekeepersToolStripMenuItem, Me.AviaryToolStripMenuItem, Me.HiveToolStripMenuItem})
        Me.MasterEntryToolStripMenuItem.Name = "MasterEntryToolStripMenuItem"
        Me.MasterEntryToolStripMenuItem.Size = New System.Drawing.Size(74, 20)
        Me.MasterEntryToolStripMenuItem.Text = "اطلاعات پایه"
        '
        'ProductToolStripMenuItem
        '
        Me.ProductToolStripMenuItem.Name = "ProductToolStripMenuItem"
        Me.ProductToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ProductToolStripMenuItem.Text = "محصول"
        '
        'ProductPricingToolStripMenuItem
        '
        Me.ProductPricingToolStripMenuItem.Name = "ProductPricingToolStripMenuItem"
        Me.ProductPricingToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.ProductPricingToolStripMenuItem.Text = "قیمت محصول"
        '
        'EquipmentsPricingToolStripMenuItem
        '
        Me.EquipmentsPricingToolStripMenuItem.Name = "EquipmentsPricingToolStripMenuItem"
        Me.EquipmentsPricingToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.EquipmentsPricingToolStripMenuItem.Text = "قیمت تجهیزات"
        '
        'CustomersToolStripMenuItem
        '
        Me.CustomersToolStripMenuItem.Name = "CustomersToolStripMenuItem"
        Me.CustomersToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.CustomersToolStripMenuItem.Text = "مشتریان"
        '
        'BeekeepersToolStripMenuItem
        '
        Me.BeekeepersToolStripMenuItem.Name = "BeekeepersToolStripMenuItem"
        Me.BeekeepersToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.BeekeepersToolStripMenuItem.Text = "زنبورداران"
        '
        'AviaryToolStripMenuItem
        '
        Me.AviaryToolStripMenuItem.Name = "AviaryToolStripMenuItem"
        Me.AviaryToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.AviaryToolStripMenuItem.Text = "کندوی عسل"
        '
        'HiveToolStripMenuItem
        '
        Me.HiveToolStripMenuItem.Name = "HiveToolStripMenuItem"
        Me.HiveToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.HiveToolStripMenuItem.Text = "کندو"
        '
        'UsersToolStripMenuItem
        '
        Me.UsersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationToolStripMenuItem, Me.LoginDeatilsToolStripMenuItem})
        Me.UsersToolStripMenuItem.Name = "UsersToolStripMenuItem"
        Me.UsersToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.UsersToolStripMenuItem.Text = "کاربران"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.RegistrationToolStripMenuItem.Text = "ثبت نام"
        '
        'LoginDeatilsToolStripMenuItem
        '
        Me.LoginDeatilsToolStripMenuItem.Name = "LoginDeatilsToolStripMenuItem"
        Me.LoginDeatilsToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.LoginDeatilsToolStripMenuItem.Text = "جزئیات ورودی"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupToolStripMenuItem, Me.RestoreToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(63, 20)
        Me.DatabaseToolStripMenuItem.Text = "پایگاه داده"
        '
        'BackupToolStripMenuItem
        '
        Me.BackupToolStripMenuItem.Name = "BackupToolStripMenuItem"
        Me.BackupToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.BackupToolStripMenuItem.Text = "پشتیبان گیری"
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.RestoreToolStripMenuItem.Text = "بازیابی"
        '
        'HarvestToolStripMenuItem1
        '
        Me.HarvestToolStripMenuItem1.Name = "HarvestToolStripMenuItem1"
        Me.HarvestToolStripMenuItem1.Size = New System.Drawing.Size(53, 20)
        Me.HarvestToolStripMenuItem1.Text = "محصول"
        '
        'InspectionToolStripMenuItem
        '
        Me.InspectionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralToolStripMenuItem, Me.HiveConditionToolStripMenuItem})
        Me.InspectionToolStripMenuItem.Name = "InspectionToolStripMenuItem"
        Me.InspectionToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.InspectionToolStripMenuItem.Text = "بازرسی"
        '
        'GeneralToolStripMenuItem
        '
        Me.GeneralToolStripMenuItem.Name = "GeneralToolStripMenuItem"
        Me.GeneralToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.GeneralToolStripMenuItem.Text = "عمومی"
        '
        'HiveConditionToolStripMenuItem
        '
        Me.HiveConditionToolStripMenuItem.Name = "HiveConditionToolStripMenuItem"
        Me.HiveConditionToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.HiveConditionToolStripMenuItem.Text = "به شرط کندو"
        '
        'StockToolStripMenuItem
        '
        Me.StockToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoneyToolStripMenuItem, Me.EquipmentsToolStripMenuItem})
        Me.StockToolStripMenuItem.Name = "StockToolStripMenuItem"
        Me.StockToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.StockToolStripMenuItem.Text = "موجودی"
        '
        'HoneyToolStripMenuItem
        '
        Me.HoneyToolStripMenuItem.Name = "HoneyToolStripMenuItem"
        Me.HoneyToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.HoneyToolStripMenuItem.Text = "عسل"
        '
        'EquipmentsToolStripMenuItem
        '
        Me.EquipmentsToolStripMenuItem.Name = "EquipmentsToolStripMenuItem"
        Me.EquipmentsToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
        Me.EquipmentsToolStripMenuItem.Text = "تجهیزات"
        '
        'SalesToolStripMenuItem
        '
        Me.SalesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoneyToolStripMenuItem1, Me.EquipmentsToolStripMenuItem1})
        Me.SalesToolStripMenuItem.Name = "SalesToolStripMenuItem"
        Me.SalesToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.SalesToolStripMenuItem.Text = "فروش"
        '
        'HoneyToolStripMenuItem1
        '
        Me.HoneyToolStripMenuItem1.Name = "HoneyToolStripMenuItem1"
        Me.HoneyToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.HoneyToolStripMenuItem1.Text = "عسل"
        '
        'EquipmentsToolStripMenuItem1
        '
        Me.EquipmentsToolStripMenuItem1.Name = "EquipmentsToolStripMenuItem1"
        Me.EquipmentsToolStripMenuItem1.Size = New System.Drawing.Size(111, 22)
        Me.EquipmentsToolStripMenuItem1.Text = "تجهیزات"
        '
        'RecordsToolStripMenuItem
        '
        Me.RecordsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CustomersToolStripMenuItem2, Me.BeekeepersToolStripMenuItem2, Me.ApiaryToolStripMenuItem, Me.HiveToolStripMenuItem1, Me.InspectionToolStripMenuItem1, Me.HarvestToolStripMenuItem, Me.SalesToolStripMenuItem2})
        Me.RecordsToolStripMenuItem.Name = "RecordsToolStripMenuItem"
        Me.RecordsToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.RecordsToolStripMenuItem.Text = "سوابق"
        '
        'CustomersToolStripMenuItem2
        '
        Me.CustomersToolStripMenuItem2.Name = "CustomersToolStripMenuItem2"
        Me.CustomersToolStripMenuItem2.Size = New System.Drawing.Size(134, 22)
        Me.CustomersToolStripMenuItem2.Text = "مشتریان"
        '
        'BeekeepersToolStripMenuItem2
        '
        Me.BeekeepersToolStripMenuItem2.Name = "BeekeepersToolStripMenuItem2"
        Me.BeekeepersToolStripMenuItem2.Size = New System.Drawing.Size(134, 22)
        Me.BeekeepersToolStripMenuItem2.Text = "زنبورداران"
        '
        'ApiaryToolStripMenuItem
        '
        Me.ApiaryToolStripMenuItem.Name = "ApiaryToolStripMenuItem"
        Me.ApiaryToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ApiaryToolStripMenuItem.Text = "کندوی عسل"
        '
        'HiveToolStripMenuItem1
        '
        Me.HiveToolStripMenuItem1.Name = "HiveToolStripMenuItem1"
        Me.HiveToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.HiveToolStripMenuItem1.Text = "کندو"
        '
        'InspectionToolStripMenuItem1
        '
        Me.InspectionToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralToolStripMenuItem1, Me.HiveConditionToolStripMenuItem1})
        Me.InspectionToolStripMenuItem1.Name = "InspectionToolStripMenuItem1"
        Me.InspectionToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.InspectionToolStripMenuItem1.Text = "بازرسی"
        '
        'GeneralToolStripMenuItem1
        '
        Me.GeneralToolStripMenuItem1.Name = "GeneralToolStripMenuItem1"
        Me.GeneralToolStripMenuItem1.Size = New System.Drawing.Size(132, 22)
        Me.GeneralToolStripMenuItem1.Text = "عمومی"
        '
        'HiveConditionToolStripMenuItem1
        '
        Me.HiveConditionToolStripMenuItem1.Name = "HiveConditionToolStripMenuItem1"
        Me.HiveConditionToolStripMenuItem1.Size = New System.Drawing.Size(132, 22)
        Me.HiveConditionToolStripMenuItem1.Text = "به شرط کندو"
        '
        'HarvestToolStripMenuItem
        '
        Me.HarvestToolStripMenuItem.Name = "HarvestToolStripMenuItem"
        Me.HarvestToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.HarvestToolStripMenuItem.Text = "محصول"
        '
        'SalesToolStripMenuItem2
        '
        Me.SalesToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoneyToolStripMenuItem4, Me.EquipmentsToolStripMenuItem4})
        Me.SalesToolStripMenuItem2.Name = "SalesToolStripMenuItem2"
        Me.SalesToolStripMenuItem2.Size = New System.Drawing.Size(134, 22)
        Me.SalesToolStripMenuItem2.Text = "فروش"
        '
        'HoneyToolStripMenuItem4
        '
        Me.HoneyToolStripMenuItem4.Name = "HoneyToolStripMenuItem4"
        Me.HoneyToolStripMenuItem4.Size = New System.Drawing.Size(111, 22)
        Me.HoneyToolStripMenuItem4.Text = "عسل"
        '
        'EquipmentsToolStripMenuItem4
        '
        Me.EquipmentsToolStripMenuItem4.Name = "EquipmentsToolStripMenuItem4"
        Me.EquipmentsToolStripMenuItem4.Size = New System.Drawing.Size(111, 22)
        Me.EquipmentsToolStripMenuItem4.Text = "تجهیزات"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CalculatorToolStripMenuItem, Me.NotepadToolStripMenuItem, Me.WordpadToolStripMenuItem, Me.TaskManagerToolStripMenuItem, Me.MSWordToolStripMenuItem, Me.SystemInfoToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.ToolsToolStripMenuItem.Text = "ابزارها"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.CalculatorToolStripMenuItem.Text = "ماشین حساب"
        '
        'NotepadToolStripMenuItem
        '
        Me.NotepadToolStripMenuItem.Name = "NotepadToolStripMenuItem"
        Me.NotepadToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.NotepadToolStripMenuItem.Text = "یادداشت"
        '
        'WordpadToolStripMenuItem
        '
        Me.WordpadToolStripMenuItem.Name = "WordpadToolStripMenuItem"
        Me.WordpadToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.WordpadToolStripMenuItem.Text = "دفترچه کامل یادداشت"
        '
        'TaskManagerToolStripMenuItem
        '
        Me.TaskManagerToolStripMenuItem.Name = "TaskManagerToolStripMenuItem"
        Me.TaskManagerToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.TaskManagerToolStripMenuItem.Text = "مدیریت برنامه ها"
        '
        'MSWordToolStripMenuItem
        '
        Me.MSWordToolStripMenuItem.Name = "MSWordToolStripMenuItem"
        Me.MSWordToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.MSWordToolStripMenuItem.Text = "آفیس ورد"
        '
        'SystemInfoToolStripMenuItem
        '
        Me.SystemInfoToolStripMenuItem.Name = "SystemInfoToolStripMenuItem"
        Me.SystemInfoToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.SystemInfoToolStripMenuItem.Text = "اطلاعات سیستم"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.AboutToolStripMenuItem.Text = "درباره ما"
        '
        'MenuStrip2
        '
        Me.MenuStrip2.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.MenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationToolStripMenuItem1, Me.BeekeepersToolStripMenuItem1, Me.CustomersToolStripMenuItem1, Me.StockToolStripMenuItem1, Me.SalesToolStripMenuItem1, Me.LogoutToolStripMenuItem})
        Me.MenuStrip2.Location = New System.Drawing.Point(0, 24)
        Me.MenuStrip2.Name = "MenuStrip2"
        Me.MenuStrip2.Size = New System.Drawing.Size(896, 71)
        Me.MenuStrip2.TabIndex = 10
        Me.MenuStrip2.Text = "MenuStrip2"
        '
        'RegistrationToolStripMenuItem1
        '
        Me.RegistrationToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.RegistrationToolStripMenuItem1.Image = My.Resources.Resources.word
        Me.RegistrationToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RegistrationToolStripMenuItem1.Name = "RegistrationToolStripMenuItem1"
        Me.RegistrationToolStripMenuItem1.Size = New System.Drawing.Size(62, 67)
        Me.RegistrationToolStripMenuItem1.Text = "ثبت نام"
        Me.RegistrationToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'BeekeepersToolStripMenuItem1
        '
        Me.BeekeepersToolStripMenuItem1.Image = My.Resources.Resources.images1
        Me.BeekeepersToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BeekeepersToolStripMenuItem1.Name = "BeekeepersToolStripMenuItem1"
        Me.BeekeepersToolStripMenuItem1.Size = New System.Drawing.Size(62, 67)
        Me.BeekeepersToolStripMenuItem1.Text = "زنبورداران"
        Me.BeekeepersToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'CustomersToolStripMenuItem1
        '
        Me.CustomersToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.CustomersToolStripMenuItem1.Image = My.Resources.Resources.Usergroup
        Me.CustomersToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CustomersToolStripMenuItem1.Name = "CustomersToolStripMenuItem1"
        Me.CustomersToolStripMenuItem1.Size = New System.Drawing.Size(62, 67)
        Me.CustomersToolStripMenuItem1.Text = "مشتریان"
        Me.CustomersToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'StockToolStripMenuItem1
        '
        Me.StockToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoneyToolStripMenuItem3, Me.EquipmentsToolStripMenuItem3})
        Me.StockToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.StockToolStripMenuItem1.Image = My.Resources.Resources.box_1_icon
        Me.StockToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.StockToolStripMenuItem1.Name = "StockToolStripMenuItem1"
        Me.StockToolStripMenuItem1.Size = New System.Drawing.Size(62, 67)
        Me.StockToolStripMenuItem1.Text = "موجودی"
        Me.StockToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'HoneyToolStripMenuItem3
        '
        Me.HoneyToolStripMenuItem3.Name = "HoneyToolStripMenuItem3"
        Me.HoneyToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.HoneyToolStripMenuItem3.Text = "عسل"
        '
        'EquipmentsToolStripMenuItem3
        '
        Me.EquipmentsToolStripMenuItem3.Name = "EquipmentsToolStripMenuItem3"
        Me.EquipmentsToolStripMenuItem3.Size = New System.Drawing.Size(152, 22)
        Me.EquipmentsToolStripMenuItem3.Text = "تجهیزات"
        '
        'SalesToolStripMenuItem1
        '
        Me.SalesToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HoneyToolStripMenuItem2, Me.EquipmentsToolStripMenuItem2})
        Me.SalesToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.SalesToolStripMenuItem1.Image = My.Resources.Resources.CCRQInvoice
        Me.SalesToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SalesToolStripMenuItem1.Name = "SalesToolStripMenuItem1"
        Me.SalesToolStripMenuItem1.Size = New System.Drawing.Size(62, 67)
        Me.SalesToolStripMenuItem1.Text = "فروش"
        Me.SalesToolStripMenuItem1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'HoneyToolStripMenuItem2
        '
        Me.HoneyToolStripMenuItem2.Name = "HoneyToolStripMenuItem2"
        Me.HoneyToolStripMenuItem2.Size = New System.Drawing.Size(111, 22)
        Me.HoneyToolStripMenuItem2.Text = "عسل"
        '
        'EquipmentsToolStripMenuItem2
        '
        Me.EquipmentsToolStripMenuItem2.Name = "EquipmentsToolStripMenuItem2"
        Me.EquipmentsToolStripMenuItem2.Size = New System.Drawing.Size(111, 22)
        Me.EquipmentsToolStripMenuItem2.Text = "تجهیزات"
        '
        'LogoutToolStripMenuItem
        '
        Me.LogoutToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.LogoutToolStripMenuItem.Image = My.Resources.Resources.logout
        Me.LogoutToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.LogoutToolStripMenuItem.Name = "LogoutToolStripMenuItem"
        Me.LogoutToolStripMenuItem.Size = New System.Drawing.Size(62, 67)
        Me.LogoutToolStripMenuItem.Text = "خروج"
        Me.LogoutToolStripMenuItem.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 607)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(2, 2)
        Me.Button1.TabIndex = 16
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.zanbor
        Me.PictureBox1.Location = New System.Drawing.Point(0, 97)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(896, 530)
        Me.PictureBox1.TabIndex = 17
        Me.PictureBox1.TabStop = False
        '
        'rptInvoices1
        '
        Me.rptInvoices1.FileName = "rassdk://C:\Documents and Settings\builder.WORKSTATION\Local Settings\Temp\temp_60202018-aaca-413a-9ed8-8db145a3bb98.rpt"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = My.Resources.Resources._5
        Me.ClientSize = New System.Drawing.Size(896, 652)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.MenuStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "سیستم مدیریت زنبور عسل"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.MenuStrip2.ResumeLayout(False)
        Me.MenuStrip2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblUser As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblDateTime As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MasterEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProductPricingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeekeepersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AviaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoginDeatilsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InspectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiveConditionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CalculatorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotepadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WordpadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TaskManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSWordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip2 As System.Windows.Forms.MenuStrip
    Friend WithEvents RegistrationToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StockToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeekeepersToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BeekeepersToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApiaryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomersToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InspectionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HiveConditionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HarvestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalesToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HarvestToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents EquipmentsPricingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoneyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoneyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoneyToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoneyToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HoneyToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EquipmentsToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rptInvoices1 As Bee_Keeping_Management_System.rptInvoices
    Friend WithEvents DatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BackupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
