Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
Partial Public Class BKS_DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableApiary = CType(MyBase.Tables("Apiary"),ApiaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApiary) Is Nothing) Then
                Me.tableApiary.InitVars
            End If
        End If
        Me.tableBeekeeper = CType(MyBase.Tables("Beekeeper"),BeekeeperDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBeekeeper) Is Nothing) Then
                Me.tableBeekeeper.InitVars
            End If
        End If
        Me.tableCustomer = CType(MyBase.Tables("Customer"),CustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomer) Is Nothing) Then
                Me.tableCustomer.InitVars
            End If
        End If
        Me.tableequiProduct_Pricing = CType(MyBase.Tables("equiProduct_Pricing"),equiProduct_PricingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableequiProduct_Pricing) Is Nothing) Then
                Me.tableequiProduct_Pricing.InitVars
            End If
        End If
        Me.tableEquiProductSold = CType(MyBase.Tables("EquiProductSold"),EquiProductSoldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquiProductSold) Is Nothing) Then
                Me.tableEquiProductSold.InitVars
            End If
        End If
        Me.tableEquiSales = CType(MyBase.Tables("EquiSales"),EquiSalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquiSales) Is Nothing) Then
                Me.tableEquiSales.InitVars
            End If
        End If
        Me.tableEquiStock = CType(MyBase.Tables("EquiStock"),EquiStockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquiStock) Is Nothing) Then
                Me.tableEquiStock.InitVars
            End If
        End If
        Me.tableEquiTemp_Stock = CType(MyBase.Tables("EquiTemp_Stock"),EquiTemp_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEquiTemp_Stock) Is Nothing) Then
                Me.tableEquiTemp_Stock.InitVars
            End If
        End If
        Me.tableHarvest = CType(MyBase.Tables("Harvest"),HarvestDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHarvest) Is Nothing) Then
                Me.tableHarvest.InitVars
            End If
        End If
        Me.tableHive = CType(MyBase.Tables("Hive"),HiveDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHive) Is Nothing) Then
                Me.tableHive.InitVars
            End If
        End If
        Me.tableInspection_general = CType(MyBase.Tables("Inspection_general"),Inspection_generalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInspection_general) Is Nothing) Then
                Me.tableInspection_general.InitVars
            End If
        End If
        Me.tableInspection_Hive_condition = CType(MyBase.Tables("Inspection_Hive_condition"),Inspection_Hive_conditionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInspection_Hive_condition) Is Nothing) Then
                Me.tableInspection_Hive_condition.InitVars
            End If
        End If
        Me.tableProduct = CType(MyBase.Tables("Product"),ProductDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct) Is Nothing) Then
                Me.tableProduct.InitVars
            End If
        End If
        Me.tableProduct_Pricing = CType(MyBase.Tables("Product_Pricing"),Product_PricingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProduct_Pricing) Is Nothing) Then
                Me.tableProduct_Pricing.InitVars
            End If
        End If
        Me.tableProductSold = CType(MyBase.Tables("ProductSold"),ProductSoldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProductSold) Is Nothing) Then
                Me.tableProductSold.InitVars
            End If
        End If
        Me.tableRegistration = CType(MyBase.Tables("Registration"),RegistrationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegistration) Is Nothing) Then
                Me.tableRegistration.InitVars
            End If
        End If
        Me.tableSales = CType(MyBase.Tables("Sales"),SalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSales) Is Nothing) Then
                Me.tableSales.InitVars
            End If
        End If
        Me.tableStock = CType(MyBase.Tables("Stock"),StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStock) Is Nothing) Then
                Me.tableStock.InitVars
            End If
        End If
        Me.tableTemp_Stock = CType(MyBase.Tables("Temp_Stock"),Temp_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTemp_Stock) Is Nothing) Then
                Me.tableTemp_Stock.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.relationequiProduct_PricingEquiProductSold = Me.Relations("equiProduct_PricingEquiProductSold")
        Me.relationEquiSalesEquiProductSold = Me.Relations("EquiSalesEquiProductSold")
        Me.relationCustomerEquiSales = Me.Relations("CustomerEquiSales")
        Me.relationequiProduct_PricingEquiStock = Me.Relations("equiProduct_PricingEquiStock")
        Me.relationequiProduct_PricingEquiTemp_Stock = Me.Relations("equiProduct_PricingEquiTemp_Stock")
        Me.relationApiaryHarvest = Me.Relations("ApiaryHarvest")
        Me.relationProductHarvest = Me.Relations("ProductHarvest")
        Me.relationApiaryHive = Me.Relations("ApiaryHive")
        Me.relationHiveInspection_general = Me.Relations("HiveInspection_general")
        Me.relationHiveInspection_Hive_condition = Me.Relations("HiveInspection_Hive_condition")
        Me.relationProductProduct_Pricing = Me.Relations("ProductProduct_Pricing")
        Me.relationProductProductSold = Me.Relations("ProductProductSold")
        Me.relationSalesProductSold = Me.Relations("SalesProductSold")
        Me.relationCustomerSales = Me.Relations("CustomerSales")
        Me.relationProductStock = Me.Relations("ProductStock")
        Me.relationProductTemp_Stock = Me.Relations("ProductTemp_Stock")
        Me.relationRegistrationUsers = Me.Relations("RegistrationUsers")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BKS_DBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BKS_DBDataSet.xsd"
        Me.EnforceConstraints = false
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableApiary = New ApiaryDataTable()
        MyBase.Tables.Add(Me.tableApiary)
        Me.tableBeekeeper = New BeekeeperDataTable()
        MyBase.Tables.Add(Me.tableBeekeeper)
        Me.tableCustomer = New CustomerDataTable()
        MyBase.Tables.Add(Me.tableCustomer)
        Me.tableequiProduct_Pricing = New equiProduct_PricingDataTable()
        MyBase.Tables.Add(Me.tableequiProduct_Pricing)
        Me.tableEquiProductSold = New EquiProductSoldDataTable()
        MyBase.Tables.Add(Me.tableEquiProductSold)
        Me.tableEquiSales = New EquiSalesDataTable()
        MyBase.Tables.Add(Me.tableEquiSales)
        Me.tableEquiStock = New EquiStockDataTable()
        MyBase.Tables.Add(Me.tableEquiStock)
        Me.tableEquiTemp_Stock = New EquiTemp_StockDataTable()
        MyBase.Tables.Add(Me.tableEquiTemp_Stock)
        Me.tableHarvest = New HarvestDataTable()
        MyBase.Tables.Add(Me.tableHarvest)
        Me.tableHive = New HiveDataTable()
        MyBase.Tables.Add(Me.tableHive)
        Me.tableInspection_general = New Inspection_generalDataTable()
        MyBase.Tables.Add(Me.tableInspection_general)
        Me.tableInspection_Hive_condition = New Inspection_Hive_conditionDataTable()
        MyBase.Tables.Add(Me.tableInspection_Hive_condition)
        Me.tableProduct = New ProductDataTable()
        MyBase.Tables.Add(Me.tableProduct)
        Me.tableProduct_Pricing = New Product_PricingDataTable()
        MyBase.Tables.Add(Me.tableProduct_Pricing)
        Me.tableProductSold = New ProductSoldDataTable()
        MyBase.Tables.Add(Me.tableProductSold)
        Me.tableRegistration = New RegistrationDataTable()
        MyBase.Tables.Add(Me.tableRegistration)
        Me.tableSales = New SalesDataTable()
        MyBase.Tables.Add(Me.tableSales)
        Me.tableStock = New StockDataTable()
        MyBase.Tables.Add(Me.tableStock)
        Me.tableTemp_Stock = New Temp_StockDataTable()
        MyBase.Tables.Add(Me.tableTemp_Stock)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.relationequiProduct_PricingEquiProductSold = New Global.System.Data.DataRelation("equiProduct_PricingEquiProductSold", New Global.System.Data.DataColumn() {Me.tableequiProduct_Pricing.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableEquiProductSold.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationequiProduct_PricingEquiProductSold)
        Me.relationEquiSalesEquiProductSold = New Global.System.Data.DataRelation("EquiSalesEquiProductSold", New Global.System.Data.DataColumn() {Me.tableEquiSales.BillNoColumn}, New Global.System.Data.DataColumn() {Me.tableEquiProductSold.BillNoColumn}, false)
        Me.Relations.Add(Me.relationEquiSalesEquiProductSold)
        Me.relationCustomerEquiSales = New Global.System.Data.DataRelation("CustomerEquiSales", New Global.System.Data.DataColumn() {Me.tableCustomer.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableEquiSales.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomerEquiSales)
        Me.relationequiProduct_PricingEquiStock = New Global.System.Data.DataRelation("equiProduct_PricingEquiStock", New Global.System.Data.DataColumn() {Me.tableequiProduct_Pricing.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableEquiStock.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationequiProduct_PricingEquiStock)
        Me.relationequiProduct_PricingEquiTemp_Stock = New Global.System.Data.DataRelation("equiProduct_PricingEquiTemp_Stock", New Global.System.Data.DataColumn() {Me.tableequiProduct_Pricing.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableEquiTemp_Stock.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationequiProduct_PricingEquiTemp_Stock)
        Me.relationApiaryHarvest = New Global.System.Data.DataRelation("ApiaryHarvest", New Global.System.Data.DataColumn() {Me.tableApiary.IDColumn}, New Global.System.Data.DataColumn() {Me.tableHarvest.ApiaryIDColumn}, false)
        Me.Relations.Add(Me.relationApiaryHarvest)
        Me.relationProductHarvest = New Global.System.Data.DataRelation("ProductHarvest", New Global.System.Data.DataColumn() {Me.tableProduct.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableHarvest.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationProductHarvest)
        Me.relationApiaryHive = New Global.System.Data.DataRelation("ApiaryHive", New Global.System.Data.DataColumn() {Me.tableApiary.IDColumn}, New Global.System.Data.DataColumn() {Me.tableHive.ApiaryIDColumn}, false)
        Me.Relations.Add(Me.relationApiaryHive)
        Me.relationHiveInspection_general = New Global.System.Data.DataRelation("HiveInspection_general", New Global.System.Data.DataColumn() {Me.tableHive.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInspection_general.Hive_IDColumn}, false)
        Me.Relations.Add(Me.relationHiveInspection_general)
        Me.relationHiveInspection_Hive_condition = New Global.System.Data.DataRelation("HiveInspection_Hive_condition", New Global.System.Data.DataColumn() {Me.tableHive.IDColumn}, New Global.System.Data.DataColumn() {Me.tableInspection_Hive_condition.Hive_IDColumn}, false)
        Me.Relations.Add(Me.relationHiveInspection_Hive_condition)
        Me.relationProductProduct_Pricing = New Global.System.Data.DataRelation("ProductProduct_Pricing", New Global.System.Data.DataColumn() {Me.tableProduct.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableProduct_Pricing.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationProductProduct_Pricing)
        Me.relationProductProductSold = New Global.System.Data.DataRelation("ProductProductSold", New Global.System.Data.DataColumn() {Me.tableProduct.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableProductSold.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationProductProductSold)
        Me.relationSalesProductSold = New Global.System.Data.DataRelation("SalesProductSold", New Global.System.Data.DataColumn() {Me.tableSales.BillNoColumn}, New Global.System.Data.DataColumn() {Me.tableProductSold.BillNoColumn}, false)
        Me.Relations.Add(Me.relationSalesProductSold)
        Me.relationCustomerSales = New Global.System.Data.DataRelation("CustomerSales", New Global.System.Data.DataColumn() {Me.tableCustomer.CustomerIDColumn}, New Global.System.Data.DataColumn() {Me.tableSales.CustomerIDColumn}, false)
        Me.Relations.Add(Me.relationCustomerSales)
        Me.relationProductStock = New Global.System.Data.DataRelation("ProductStock", New Global.System.Data.DataColumn() {Me.tableProduct.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableStock.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationProductStock)
        Me.relationProductTemp_Stock = New Global.System.Data.DataRelation("ProductTemp_Stock", New Global.System.Data.DataColumn() {Me.tableProduct.ProductNameColumn}, New Global.System.Data.DataColumn() {Me.tableTemp_Stock.ProductNameColumn}, false)
        Me.Relations.Add(Me.relationProductTemp_Stock)
        Me.relationRegistrationUsers = New Global.System.Data.DataRelation("RegistrationUsers", New Global.System.Data.DataColumn() {Me.tableRegistration.UserNameColumn}, New Global.System.Data.DataColumn() {Me.tableUsers.UsernameColumn}, false)
        Me.Relations.Add(Me.relationRegistrationUsers)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeApiary() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBeekeeper() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeequiProduct_Pricing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEquiProductSold() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEquiSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEquiStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEquiTemp_Stock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHarvest() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHive() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInspection_general() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInspection_Hive_condition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProduct_Pricing() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProductSold() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRegistration() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeStock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTemp_Stock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As BKS_DBDataSet = New BKS_DBDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ApiaryDataTable
        Inherits Global.System.Data.TypedTableBase(Of ApiaryRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnApiary_Name As Global.System.Data.DataColumn
        
        Private columnApiary_Date As Global.System.Data.DataColumn
        
        Private columnOwner As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnDistrict As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnLatitude As Global.System.Data.DataColumn
        
        Private columnLongitude As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Apiary"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Apiary_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiary_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Apiary_DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApiary_Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OwnerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwner
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DistrictColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistrict
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LatitudeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLatitude
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ApiaryRowChanging As ApiaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ApiaryRowChanged As ApiaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ApiaryRowDeleting As ApiaryRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ApiaryRowDeleted As ApiaryRowChangeEventHandler
        
    End Class
    
End Class
