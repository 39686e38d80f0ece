Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docEDE"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Private tableEDE_Operation As EDE_OperationDataTable
    
    Private tableEDE_Routing As EDE_RoutingDataTable
    
    Private tableEDE_Containers As EDE_ContainersDataTable
    
    Private tableEDE_Certificates As EDE_CertificatesDataTable
    
    Private tableEDE_Cargoes As EDE_CargoesDataTable
    
    Private tableEDE_Packages As EDE_PackagesDataTable
    
    Private tableEDE_PreviousDocuments As EDE_PreviousDocumentsDataTable
    
    Private tableEDE_SpecialMentions As EDE_SpecialMentionsDataTable
    
    Private tableEDE_SGICodes As EDE_SGICodesDataTable
    
    Private tableEDE_CargoValue As EDE_CargoValueDataTable
    
    Private tableEDE_TaxCharges As EDE_TaxChargesDataTable
    
    Private tableEDE_Products As EDE_ProductsDataTable
    
    Private tableEDE_Vehicles As EDE_VehiclesDataTable
    
    Private tableEDE_SupUnits As EDE_SupUnitsDataTable
    
    Private tableEDE_Guarantees As EDE_GuaranteesDataTable
    
    Private relationEDE_Cargoes_EDE_TaxCharges As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_CargoValue As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_SpecialMentions As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_PreviousDocuments As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_Containers As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_Certificates As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_SGICodes As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_Packages As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_Products As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_Vehicles As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_SupUnits As Global.System.Data.DataRelation
    
    Private relationEDE_Cargoes_EDE_Guarantees As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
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
        If (Me.IsBinarySerialized(info, context) = True) Then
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
            If (Not (ds.Tables("EDE_Operation")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_OperationDataTable(ds.Tables("EDE_Operation")))
            End If
            If (Not (ds.Tables("EDE_Routing")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_RoutingDataTable(ds.Tables("EDE_Routing")))
            End If
            If (Not (ds.Tables("EDE_Containers")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_ContainersDataTable(ds.Tables("EDE_Containers")))
            End If
            If (Not (ds.Tables("EDE_Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_CertificatesDataTable(ds.Tables("EDE_Certificates")))
            End If
            If (Not (ds.Tables("EDE_Cargoes")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_CargoesDataTable(ds.Tables("EDE_Cargoes")))
            End If
            If (Not (ds.Tables("EDE_Packages")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_PackagesDataTable(ds.Tables("EDE_Packages")))
            End If
            If (Not (ds.Tables("EDE_PreviousDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_PreviousDocumentsDataTable(ds.Tables("EDE_PreviousDocuments")))
            End If
            If (Not (ds.Tables("EDE_SpecialMentions")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_SpecialMentionsDataTable(ds.Tables("EDE_SpecialMentions")))
            End If
            If (Not (ds.Tables("EDE_SGICodes")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_SGICodesDataTable(ds.Tables("EDE_SGICodes")))
            End If
            If (Not (ds.Tables("EDE_CargoValue")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_CargoValueDataTable(ds.Tables("EDE_CargoValue")))
            End If
            If (Not (ds.Tables("EDE_TaxCharges")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_TaxChargesDataTable(ds.Tables("EDE_TaxCharges")))
            End If
            If (Not (ds.Tables("EDE_Products")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_ProductsDataTable(ds.Tables("EDE_Products")))
            End If
            If (Not (ds.Tables("EDE_Vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_VehiclesDataTable(ds.Tables("EDE_Vehicles")))
            End If
            If (Not (ds.Tables("EDE_SupUnits")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_SupUnitsDataTable(ds.Tables("EDE_SupUnits")))
            End If
            If (Not (ds.Tables("EDE_Guarantees")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_GuaranteesDataTable(ds.Tables("EDE_Guarantees")))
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
    Public ReadOnly Property EDE_Operation() As EDE_OperationDataTable
        Get
            Return Me.tableEDE_Operation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Routing() As EDE_RoutingDataTable
        Get
            Return Me.tableEDE_Routing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Containers() As EDE_ContainersDataTable
        Get
            Return Me.tableEDE_Containers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Certificates() As EDE_CertificatesDataTable
        Get
            Return Me.tableEDE_Certificates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Cargoes() As EDE_CargoesDataTable
        Get
            Return Me.tableEDE_Cargoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Packages() As EDE_PackagesDataTable
        Get
            Return Me.tableEDE_Packages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_PreviousDocuments() As EDE_PreviousDocumentsDataTable
        Get
            Return Me.tableEDE_PreviousDocuments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_SpecialMentions() As EDE_SpecialMentionsDataTable
        Get
            Return Me.tableEDE_SpecialMentions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_SGICodes() As EDE_SGICodesDataTable
        Get
            Return Me.tableEDE_SGICodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_CargoValue() As EDE_CargoValueDataTable
        Get
            Return Me.tableEDE_CargoValue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_TaxCharges() As EDE_TaxChargesDataTable
        Get
            Return Me.tableEDE_TaxCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Products() As EDE_ProductsDataTable
        Get
            Return Me.tableEDE_Products
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Vehicles() As EDE_VehiclesDataTable
        Get
            Return Me.tableEDE_Vehicles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_SupUnits() As EDE_SupUnitsDataTable
        Get
            Return Me.tableEDE_SupUnits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EDE_Guarantees() As EDE_GuaranteesDataTable
        Get
            Return Me.tableEDE_Guarantees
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
        Dim cln As docEDE = CType(MyBase.Clone,docEDE)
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
            If (Not (ds.Tables("EDE_Operation")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_OperationDataTable(ds.Tables("EDE_Operation")))
            End If
            If (Not (ds.Tables("EDE_Routing")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_RoutingDataTable(ds.Tables("EDE_Routing")))
            End If
            If (Not (ds.Tables("EDE_Containers")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_ContainersDataTable(ds.Tables("EDE_Containers")))
            End If
            If (Not (ds.Tables("EDE_Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_CertificatesDataTable(ds.Tables("EDE_Certificates")))
            End If
            If (Not (ds.Tables("EDE_Cargoes")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_CargoesDataTable(ds.Tables("EDE_Cargoes")))
            End If
            If (Not (ds.Tables("EDE_Packages")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_PackagesDataTable(ds.Tables("EDE_Packages")))
            End If
            If (Not (ds.Tables("EDE_PreviousDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_PreviousDocumentsDataTable(ds.Tables("EDE_PreviousDocuments")))
            End If
            If (Not (ds.Tables("EDE_SpecialMentions")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_SpecialMentionsDataTable(ds.Tables("EDE_SpecialMentions")))
            End If
            If (Not (ds.Tables("EDE_SGICodes")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_SGICodesDataTable(ds.Tables("EDE_SGICodes")))
            End If
            If (Not (ds.Tables("EDE_CargoValue")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_CargoValueDataTable(ds.Tables("EDE_CargoValue")))
            End If
            If (Not (ds.Tables("EDE_TaxCharges")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_TaxChargesDataTable(ds.Tables("EDE_TaxCharges")))
            End If
            If (Not (ds.Tables("EDE_Products")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_ProductsDataTable(ds.Tables("EDE_Products")))
            End If
            If (Not (ds.Tables("EDE_Vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_VehiclesDataTable(ds.Tables("EDE_Vehicles")))
            End If
            If (Not (ds.Tables("EDE_SupUnits")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_SupUnitsDataTable(ds.Tables("EDE_SupUnits")))
            End If
            If (Not (ds.Tables("EDE_Guarantees")) Is Nothing) Then
                MyBase.Tables.Add(New EDE_GuaranteesDataTable(ds.Tables("EDE_Guarantees")))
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
        Me.tableEDE_Operation = CType(MyBase.Tables("EDE_Operation"),EDE_OperationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Operation) Is Nothing) Then
                Me.tableEDE_Operation.InitVars
            End If
        End If
        Me.tableEDE_Routing = CType(MyBase.Tables("EDE_Routing"),EDE_RoutingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Routing) Is Nothing) Then
                Me.tableEDE_Routing.InitVars
            End If
        End If
        Me.tableEDE_Containers = CType(MyBase.Tables("EDE_Containers"),EDE_ContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Containers) Is Nothing) Then
                Me.tableEDE_Containers.InitVars
            End If
        End If
        Me.tableEDE_Certificates = CType(MyBase.Tables("EDE_Certificates"),EDE_CertificatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Certificates) Is Nothing) Then
                Me.tableEDE_Certificates.InitVars
            End If
        End If
        Me.tableEDE_Cargoes = CType(MyBase.Tables("EDE_Cargoes"),EDE_CargoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Cargoes) Is Nothing) Then
                Me.tableEDE_Cargoes.InitVars
            End If
        End If
        Me.tableEDE_Packages = CType(MyBase.Tables("EDE_Packages"),EDE_PackagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Packages) Is Nothing) Then
                Me.tableEDE_Packages.InitVars
            End If
        End If
        Me.tableEDE_PreviousDocuments = CType(MyBase.Tables("EDE_PreviousDocuments"),EDE_PreviousDocumentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_PreviousDocuments) Is Nothing) Then
                Me.tableEDE_PreviousDocuments.InitVars
            End If
        End If
        Me.tableEDE_SpecialMentions = CType(MyBase.Tables("EDE_SpecialMentions"),EDE_SpecialMentionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_SpecialMentions) Is Nothing) Then
                Me.tableEDE_SpecialMentions.InitVars
            End If
        End If
        Me.tableEDE_SGICodes = CType(MyBase.Tables("EDE_SGICodes"),EDE_SGICodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_SGICodes) Is Nothing) Then
                Me.tableEDE_SGICodes.InitVars
            End If
        End If
        Me.tableEDE_CargoValue = CType(MyBase.Tables("EDE_CargoValue"),EDE_CargoValueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_CargoValue) Is Nothing) Then
                Me.tableEDE_CargoValue.InitVars
            End If
        End If
        Me.tableEDE_TaxCharges = CType(MyBase.Tables("EDE_TaxCharges"),EDE_TaxChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_TaxCharges) Is Nothing) Then
                Me.tableEDE_TaxCharges.InitVars
            End If
        End If
        Me.tableEDE_Products = CType(MyBase.Tables("EDE_Products"),EDE_ProductsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Products) Is Nothing) Then
                Me.tableEDE_Products.InitVars
            End If
        End If
        Me.tableEDE_Vehicles = CType(MyBase.Tables("EDE_Vehicles"),EDE_VehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Vehicles) Is Nothing) Then
                Me.tableEDE_Vehicles.InitVars
            End If
        End If
        Me.tableEDE_SupUnits = CType(MyBase.Tables("EDE_SupUnits"),EDE_SupUnitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_SupUnits) Is Nothing) Then
                Me.tableEDE_SupUnits.InitVars
            End If
        End If
        Me.tableEDE_Guarantees = CType(MyBase.Tables("EDE_Guarantees"),EDE_GuaranteesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEDE_Guarantees) Is Nothing) Then
                Me.tableEDE_Guarantees.InitVars
            End If
        End If
        Me.relationEDE_Cargoes_EDE_TaxCharges = Me.Relations("EDE_Cargoes_EDE_TaxCharges")
        Me.relationEDE_Cargoes_EDE_CargoValue = Me.Relations("EDE_Cargoes_EDE_CargoValue")
        Me.relationEDE_Cargoes_EDE_SpecialMentions = Me.Relations("EDE_Cargoes_EDE_SpecialMentions")
        Me.relationEDE_Cargoes_EDE_PreviousDocuments = Me.Relations("EDE_Cargoes_EDE_PreviousDocuments")
        Me.relationEDE_Cargoes_EDE_Containers = Me.Relations("EDE_Cargoes_EDE_Containers")
        Me.relationEDE_Cargoes_EDE_Certificates = Me.Relations("EDE_Cargoes_EDE_Certificates")
        Me.relationEDE_Cargoes_EDE_SGICodes = Me.Relations("EDE_Cargoes_EDE_SGICodes")
        Me.relationEDE_Cargoes_EDE_Packages = Me.Relations("EDE_Cargoes_EDE_Packages")
        Me.relationEDE_Cargoes_EDE_Products = Me.Relations("EDE_Cargoes_EDE_Products")
        Me.relationEDE_Cargoes_EDE_Vehicles = Me.Relations("EDE_Cargoes_EDE_Vehicles")
        Me.relationEDE_Cargoes_EDE_SupUnits = Me.Relations("EDE_Cargoes_EDE_SupUnits")
        Me.relationEDE_Cargoes_EDE_Guarantees = Me.Relations("EDE_Cargoes_EDE_Guarantees")
    End Sub
    
End Class
