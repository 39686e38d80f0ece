Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsGSISPackages"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsGSISPackages
    Inherits Global.System.Data.DataSet
    
    Private tablepackage As packageDataTable
    
    Private tablegroupedRevenues As groupedRevenuesDataTable
    
    Private tablerevenue As revenueDataTable
    
    Private tablegroupedExpenses As groupedExpensesDataTable
    
    Private tableexpense As expenseDataTable
    
    Private tablegroupedCashRegisters As groupedCashRegistersDataTable
    
    Private tablecashregister As cashregisterDataTable
    
    Private tableotherExpenses As otherExpensesDataTable
    
    Private tablepackages As packagesDataTable
    
    Private relationgroupedRevenues_revenue As Global.System.Data.DataRelation
    
    Private relationgroupedExpenses_expense As Global.System.Data.DataRelation
    
    Private relationgroupedCashRegisters_cashregister As Global.System.Data.DataRelation
    
    Private relationpackage_groupedRevenues As Global.System.Data.DataRelation
    
    Private relationpackage_groupedExpenses As Global.System.Data.DataRelation
    
    Private relationpackage_groupedCashRegisters As Global.System.Data.DataRelation
    
    Private relationpackage_otherExpenses As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private Sub dsGSISPackages_Initialized(ByVal sender As Object, ByVal e As Global.System.EventArgs) Handles Me.Initialized
        If Not packages.ExtendedProperties.ContainsKey("ROOT") Then
            Dim xmlTag As String = "XMLTAG"
            Dim sequence As String = "SEQUENCE"
            packages.ExtendedProperties.Add(xmlTag, "packages")
            packages.ExtendedProperties.Add("ROOT", True)
            package.ExtendedProperties.Add(xmlTag, "package")
            package.ExtendedProperties.Add(sequence, 0)
            groupedRevenues.ExtendedProperties.Add(xmlTag, "groupedRevenues")
            groupedRevenues.ExtendedProperties.Add(sequence, 1)
            revenue.ExtendedProperties.Add(xmlTag, "revenue")
            revenue.ExtendedProperties.Add(sequence, 1)
            groupedExpenses.ExtendedProperties.Add(xmlTag, "groupedExpenses")
            groupedExpenses.ExtendedProperties.Add(sequence, 2)
            expense.ExtendedProperties.Add(xmlTag, "expense")
            expense.ExtendedProperties.Add(sequence, 1)
            groupedCashRegisters.ExtendedProperties.Add(xmlTag, "groupedCashRegisters")
            groupedCashRegisters.ExtendedProperties.Add(sequence, 3)
            cashregister.ExtendedProperties.Add(xmlTag, "cashregister")
            cashregister.ExtendedProperties.Add(sequence, 1)
            otherExpenses.ExtendedProperties.Add(xmlTag, "otherExpenses")
            otherExpenses.ExtendedProperties.Add(sequence, 4)
            For Each table As Global.System.Data.DataTable In MyBase.Tables
                For Each column As Global.System.Data.DataColumn In table.Columns
                    If table.TableName = "package" Then
                        If Not column.ColumnName = "id" Then column.ColumnMapping = Global.System.Data.MappingType.Attribute
                    Else
                        If column.ColumnName = "action" Then
                            column.ColumnMapping = Global.System.Data.MappingType.Attribute
                        Else
                            If Not column.ColumnName = "id" Then column.ExtendedProperties.Add(xmlTag, column.ColumnName)
                        End If
                    End If
                Next
            Next
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("package")) Is Nothing) Then
                MyBase.Tables.Add(New packageDataTable(ds.Tables("package")))
            End If
            If (Not (ds.Tables("groupedRevenues")) Is Nothing) Then
                MyBase.Tables.Add(New groupedRevenuesDataTable(ds.Tables("groupedRevenues")))
            End If
            If (Not (ds.Tables("revenue")) Is Nothing) Then
                MyBase.Tables.Add(New revenueDataTable(ds.Tables("revenue")))
            End If
            If (Not (ds.Tables("groupedExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New groupedExpensesDataTable(ds.Tables("groupedExpenses")))
            End If
            If (Not (ds.Tables("expense")) Is Nothing) Then
                MyBase.Tables.Add(New expenseDataTable(ds.Tables("expense")))
            End If
            If (Not (ds.Tables("groupedCashRegisters")) Is Nothing) Then
                MyBase.Tables.Add(New groupedCashRegistersDataTable(ds.Tables("groupedCashRegisters")))
            End If
            If (Not (ds.Tables("cashregister")) Is Nothing) Then
                MyBase.Tables.Add(New cashregisterDataTable(ds.Tables("cashregister")))
            End If
            If (Not (ds.Tables("otherExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New otherExpensesDataTable(ds.Tables("otherExpenses")))
            End If
            If (Not (ds.Tables("packages")) Is Nothing) Then
                MyBase.Tables.Add(New packagesDataTable(ds.Tables("packages")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property package() As packageDataTable
        Get
            Return Me.tablepackage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property groupedRevenues() As groupedRevenuesDataTable
        Get
            Return Me.tablegroupedRevenues
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property revenue() As revenueDataTable
        Get
            Return Me.tablerevenue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property groupedExpenses() As groupedExpensesDataTable
        Get
            Return Me.tablegroupedExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property expense() As expenseDataTable
        Get
            Return Me.tableexpense
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property groupedCashRegisters() As groupedCashRegistersDataTable
        Get
            Return Me.tablegroupedCashRegisters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cashregister() As cashregisterDataTable
        Get
            Return Me.tablecashregister
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property otherExpenses() As otherExpensesDataTable
        Get
            Return Me.tableotherExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property packages() As packagesDataTable
        Get
            Return Me.tablepackages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsGSISPackages = CType(MyBase.Clone,dsGSISPackages)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("package")) Is Nothing) Then
                MyBase.Tables.Add(New packageDataTable(ds.Tables("package")))
            End If
            If (Not (ds.Tables("groupedRevenues")) Is Nothing) Then
                MyBase.Tables.Add(New groupedRevenuesDataTable(ds.Tables("groupedRevenues")))
            End If
            If (Not (ds.Tables("revenue")) Is Nothing) Then
                MyBase.Tables.Add(New revenueDataTable(ds.Tables("revenue")))
            End If
            If (Not (ds.Tables("groupedExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New groupedExpensesDataTable(ds.Tables("groupedExpenses")))
            End If
            If (Not (ds.Tables("expense")) Is Nothing) Then
                MyBase.Tables.Add(New expenseDataTable(ds.Tables("expense")))
            End If
            If (Not (ds.Tables("groupedCashRegisters")) Is Nothing) Then
                MyBase.Tables.Add(New groupedCashRegistersDataTable(ds.Tables("groupedCashRegisters")))
            End If
            If (Not (ds.Tables("cashregister")) Is Nothing) Then
                MyBase.Tables.Add(New cashregisterDataTable(ds.Tables("cashregister")))
            End If
            If (Not (ds.Tables("otherExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New otherExpensesDataTable(ds.Tables("otherExpenses")))
            End If
            If (Not (ds.Tables("packages")) Is Nothing) Then
                MyBase.Tables.Add(New packagesDataTable(ds.Tables("packages")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablepackage = CType(MyBase.Tables("package"),packageDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepackage) Is Nothing) Then
                Me.tablepackage.InitVars
            End If
        End If
        Me.tablegroupedRevenues = CType(MyBase.Tables("groupedRevenues"),groupedRevenuesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegroupedRevenues) Is Nothing) Then
                Me.tablegroupedRevenues.InitVars
            End If
        End If
        Me.tablerevenue = CType(MyBase.Tables("revenue"),revenueDataTable)
        If (initTable = true) Then
            If (Not (Me.tablerevenue) Is Nothing) Then
                Me.tablerevenue.InitVars
            End If
        End If
        Me.tablegroupedExpenses = CType(MyBase.Tables("groupedExpenses"),groupedExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegroupedExpenses) Is Nothing) Then
                Me.tablegroupedExpenses.InitVars
            End If
        End If
        Me.tableexpense = CType(MyBase.Tables("expense"),expenseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexpense) Is Nothing) Then
                Me.tableexpense.InitVars
            End If
        End If
        Me.tablegroupedCashRegisters = CType(MyBase.Tables("groupedCashRegisters"),groupedCashRegistersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegroupedCashRegisters) Is Nothing) Then
                Me.tablegroupedCashRegisters.InitVars
            End If
        End If
        Me.tablecashregister = CType(MyBase.Tables("cashregister"),cashregisterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecashregister) Is Nothing) Then
                Me.tablecashregister.InitVars
            End If
        End If
        Me.tableotherExpenses = CType(MyBase.Tables("otherExpenses"),otherExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableotherExpenses) Is Nothing) Then
                Me.tableotherExpenses.InitVars
            End If
        End If
        Me.tablepackages = CType(MyBase.Tables("packages"),packagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepackages) Is Nothing) Then
                Me.tablepackages.InitVars
            End If
        End If
        Me.relationgroupedRevenues_revenue = Me.Relations("groupedRevenues_revenue")
        Me.relationgroupedExpenses_expense = Me.Relations("groupedExpenses_expense")
        Me.relationgroupedCashRegisters_cashregister = Me.Relations("groupedCashRegisters_cashregister")
        Me.relationpackage_groupedRevenues = Me.Relations("package_groupedRevenues")
        Me.relationpackage_groupedExpenses = Me.Relations("package_groupedExpenses")
        Me.relationpackage_groupedCashRegisters = Me.Relations("package_groupedCashRegisters")
        Me.relationpackage_otherExpenses = Me.Relations("package_otherExpenses")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsGSISPackages"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsGSISPackages.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepackage = New packageDataTable()
        MyBase.Tables.Add(Me.tablepackage)
        Me.tablegroupedRevenues = New groupedRevenuesDataTable()
        MyBase.Tables.Add(Me.tablegroupedRevenues)
        Me.tablerevenue = New revenueDataTable()
        MyBase.Tables.Add(Me.tablerevenue)
        Me.tablegroupedExpenses = New groupedExpensesDataTable()
        MyBase.Tables.Add(Me.tablegroupedExpenses)
        Me.tableexpense = New expenseDataTable()
        MyBase.Tables.Add(Me.tableexpense)
        Me.tablegroupedCashRegisters = New groupedCashRegistersDataTable()
        MyBase.Tables.Add(Me.tablegroupedCashRegisters)
        Me.tablecashregister = New cashregisterDataTable()
        MyBase.Tables.Add(Me.tablecashregister)
        Me.tableotherExpenses = New otherExpensesDataTable()
        MyBase.Tables.Add(Me.tableotherExpenses)
        Me.tablepackages = New packagesDataTable()
        MyBase.Tables.Add(Me.tablepackages)
        Me.relationgroupedRevenues_revenue = New Global.System.Data.DataRelation("groupedRevenues_revenue", New Global.System.Data.DataColumn() {Me.tablegroupedRevenues.idColumn}, New Global.System.Data.DataColumn() {Me.tablerevenue.idColumn}, false)
        Me.Relations.Add(Me.relationgroupedRevenues_revenue)
        Me.relationgroupedExpenses_expense = New Global.System.Data.DataRelation("groupedExpenses_expense", New Global.System.Data.DataColumn() {Me.tablegroupedExpenses.idColumn}, New Global.System.Data.DataColumn() {Me.tableexpense.idColumn}, false)
        Me.Relations.Add(Me.relationgroupedExpenses_expense)
        Me.relationgroupedCashRegisters_cashregister = New Global.System.Data.DataRelation("groupedCashRegisters_cashregister", New Global.System.Data.DataColumn() {Me.tablegroupedCashRegisters.idColumn}, New Global.System.Data.DataColumn() {Me.tablecashregister.idColumn}, false)
        Me.Relations.Add(Me.relationgroupedCashRegisters_cashregister)
        Me.relationpackage_groupedRevenues = New Global.System.Data.DataRelation("package_groupedRevenues", New Global.System.Data.DataColumn() {Me.tablepackage.idColumn}, New Global.System.Data.DataColumn() {Me.tablegroupedRevenues.idColumn}, false)
        Me.Relations.Add(Me.relationpackage_groupedRevenues)
        Me.relationpackage_groupedExpenses = New Global.System.Data.DataRelation("package_groupedExpenses", New Global.System.Data.DataColumn() {Me.tablepackage.idColumn}, New Global.System.Data.DataColumn() {Me.tablegroupedExpenses.idColumn}, false)
        Me.Relations.Add(Me.relationpackage_groupedExpenses)
        Me.relationpackage_groupedCashRegisters = New Global.System.Data.DataRelation("package_groupedCashRegisters", New Global.System.Data.DataColumn() {Me.tablepackage.idColumn}, New Global.System.Data.DataColumn() {Me.tablegroupedCashRegisters.idColumn}, false)
        Me.Relations.Add(Me.relationpackage_groupedCashRegisters)
        Me.relationpackage_otherExpenses = New Global.System.Data.DataRelation("package_otherExpenses", New Global.System.Data.DataColumn() {Me.tablepackage.idColumn}, New Global.System.Data.DataColumn() {Me.tableotherExpenses.idColumn}, false)
        Me.Relations.Add(Me.relationpackage_otherExpenses)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepackage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegroupedRevenues() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializerevenue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegroupedExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeexpense() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegroupedCashRegisters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecashregister() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeotherExpenses() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepackages() As Boolean
        Return false
    End Function
    
End Class
