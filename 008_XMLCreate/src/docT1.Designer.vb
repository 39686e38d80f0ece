Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docT1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Private tableT1_Operation As T1_OperationDataTable
    
    Private tableT1_Sealings As T1_SealingsDataTable
    
    Private tableT1_Routing As T1_RoutingDataTable
    
    Private tableT1_GuaranteeTypes As T1_GuaranteeTypesDataTable
    
    Private tableT1_Guarantees As T1_GuaranteesDataTable
    
    Private tableT1_GuaranteesNonValidCountries As T1_GuaranteesNonValidCountriesDataTable
    
    Private tableT1_Customs As T1_CustomsDataTable
    
    Private tableT1_Containers As T1_ContainersDataTable
    
    Private tableT1_Certificates As T1_CertificatesDataTable
    
    Private tableT1_Cargoes As T1_CargoesDataTable
    
    Private tableT1_Packages As T1_PackagesDataTable
    
    Private tableT1_PreviousDocuments As T1_PreviousDocumentsDataTable
    
    Private tableT1_SpecialMentions As T1_SpecialMentionsDataTable
    
    Private tableT1_SGICodes As T1_SGICodesDataTable
    
    Private tableT1_CargoValue As T1_CargoValueDataTable
    
    Private tableT1_TaxCharges As T1_TaxChargesDataTable
    
    Private relationT1_Cargoes_T1_PreviousDocuments As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_SpecialMentions As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_Containers As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_SGICodes As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_Packages As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_Certificates As Global.System.Data.DataRelation
    
    Private relationT1_GuaranteeTypes_T1_Guarantees As Global.System.Data.DataRelation
    
    Private relationT1_Guarantees_T1_GuaranteesNonValidCountries As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_CargoValue As Global.System.Data.DataRelation
    
    Private relationT1_Cargoes_T1_TaxCharges As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("T1_Operation")) Is Nothing) Then
                MyBase.Tables.Add(New T1_OperationDataTable(ds.Tables("T1_Operation")))
            End If
            If (Not (ds.Tables("T1_Sealings")) Is Nothing) Then
                MyBase.Tables.Add(New T1_SealingsDataTable(ds.Tables("T1_Sealings")))
            End If
            If (Not (ds.Tables("T1_Routing")) Is Nothing) Then
                MyBase.Tables.Add(New T1_RoutingDataTable(ds.Tables("T1_Routing")))
            End If
            If (Not (ds.Tables("T1_GuaranteeTypes")) Is Nothing) Then
                MyBase.Tables.Add(New T1_GuaranteeTypesDataTable(ds.Tables("T1_GuaranteeTypes")))
            End If
            If (Not (ds.Tables("T1_Guarantees")) Is Nothing) Then
                MyBase.Tables.Add(New T1_GuaranteesDataTable(ds.Tables("T1_Guarantees")))
            End If
            If (Not (ds.Tables("T1_GuaranteesNonValidCountries")) Is Nothing) Then
                MyBase.Tables.Add(New T1_GuaranteesNonValidCountriesDataTable(ds.Tables("T1_GuaranteesNonValidCountries")))
            End If
            If (Not (ds.Tables("T1_Customs")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CustomsDataTable(ds.Tables("T1_Customs")))
            End If
            If (Not (ds.Tables("T1_Containers")) Is Nothing) Then
                MyBase.Tables.Add(New T1_ContainersDataTable(ds.Tables("T1_Containers")))
            End If
            If (Not (ds.Tables("T1_Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CertificatesDataTable(ds.Tables("T1_Certificates")))
            End If
            If (Not (ds.Tables("T1_Cargoes")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CargoesDataTable(ds.Tables("T1_Cargoes")))
            End If
            If (Not (ds.Tables("T1_Packages")) Is Nothing) Then
                MyBase.Tables.Add(New T1_PackagesDataTable(ds.Tables("T1_Packages")))
            End If
            If (Not (ds.Tables("T1_PreviousDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New T1_PreviousDocumentsDataTable(ds.Tables("T1_PreviousDocuments")))
            End If
            If (Not (ds.Tables("T1_SpecialMentions")) Is Nothing) Then
                MyBase.Tables.Add(New T1_SpecialMentionsDataTable(ds.Tables("T1_SpecialMentions")))
            End If
            If (Not (ds.Tables("T1_SGICodes")) Is Nothing) Then
                MyBase.Tables.Add(New T1_SGICodesDataTable(ds.Tables("T1_SGICodes")))
            End If
            If (Not (ds.Tables("T1_CargoValue")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CargoValueDataTable(ds.Tables("T1_CargoValue")))
            End If
            If (Not (ds.Tables("T1_TaxCharges")) Is Nothing) Then
                MyBase.Tables.Add(New T1_TaxChargesDataTable(ds.Tables("T1_TaxCharges")))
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
    Public ReadOnly Property T1_Operation() As T1_OperationDataTable
        Get
            Return Me.tableT1_Operation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Sealings() As T1_SealingsDataTable
        Get
            Return Me.tableT1_Sealings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Routing() As T1_RoutingDataTable
        Get
            Return Me.tableT1_Routing
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_GuaranteeTypes() As T1_GuaranteeTypesDataTable
        Get
            Return Me.tableT1_GuaranteeTypes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Guarantees() As T1_GuaranteesDataTable
        Get
            Return Me.tableT1_Guarantees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_GuaranteesNonValidCountries() As T1_GuaranteesNonValidCountriesDataTable
        Get
            Return Me.tableT1_GuaranteesNonValidCountries
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Customs() As T1_CustomsDataTable
        Get
            Return Me.tableT1_Customs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Containers() As T1_ContainersDataTable
        Get
            Return Me.tableT1_Containers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Certificates() As T1_CertificatesDataTable
        Get
            Return Me.tableT1_Certificates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Cargoes() As T1_CargoesDataTable
        Get
            Return Me.tableT1_Cargoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_Packages() As T1_PackagesDataTable
        Get
            Return Me.tableT1_Packages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_PreviousDocuments() As T1_PreviousDocumentsDataTable
        Get
            Return Me.tableT1_PreviousDocuments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_SpecialMentions() As T1_SpecialMentionsDataTable
        Get
            Return Me.tableT1_SpecialMentions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_SGICodes() As T1_SGICodesDataTable
        Get
            Return Me.tableT1_SGICodes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_CargoValue() As T1_CargoValueDataTable
        Get
            Return Me.tableT1_CargoValue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T1_TaxCharges() As T1_TaxChargesDataTable
        Get
            Return Me.tableT1_TaxCharges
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
        Dim cln As docT1 = CType(MyBase.Clone,docT1)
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
            If (Not (ds.Tables("T1_Operation")) Is Nothing) Then
                MyBase.Tables.Add(New T1_OperationDataTable(ds.Tables("T1_Operation")))
            End If
            If (Not (ds.Tables("T1_Sealings")) Is Nothing) Then
                MyBase.Tables.Add(New T1_SealingsDataTable(ds.Tables("T1_Sealings")))
            End If
            If (Not (ds.Tables("T1_Routing")) Is Nothing) Then
                MyBase.Tables.Add(New T1_RoutingDataTable(ds.Tables("T1_Routing")))
            End If
            If (Not (ds.Tables("T1_GuaranteeTypes")) Is Nothing) Then
                MyBase.Tables.Add(New T1_GuaranteeTypesDataTable(ds.Tables("T1_GuaranteeTypes")))
            End If
            If (Not (ds.Tables("T1_Guarantees")) Is Nothing) Then
                MyBase.Tables.Add(New T1_GuaranteesDataTable(ds.Tables("T1_Guarantees")))
            End If
            If (Not (ds.Tables("T1_GuaranteesNonValidCountries")) Is Nothing) Then
                MyBase.Tables.Add(New T1_GuaranteesNonValidCountriesDataTable(ds.Tables("T1_GuaranteesNonValidCountries")))
            End If
            If (Not (ds.Tables("T1_Customs")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CustomsDataTable(ds.Tables("T1_Customs")))
            End If
            If (Not (ds.Tables("T1_Containers")) Is Nothing) Then
                MyBase.Tables.Add(New T1_ContainersDataTable(ds.Tables("T1_Containers")))
            End If
            If (Not (ds.Tables("T1_Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CertificatesDataTable(ds.Tables("T1_Certificates")))
            End If
            If (Not (ds.Tables("T1_Cargoes")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CargoesDataTable(ds.Tables("T1_Cargoes")))
            End If
            If (Not (ds.Tables("T1_Packages")) Is Nothing) Then
                MyBase.Tables.Add(New T1_PackagesDataTable(ds.Tables("T1_Packages")))
            End If
            If (Not (ds.Tables("T1_PreviousDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New T1_PreviousDocumentsDataTable(ds.Tables("T1_PreviousDocuments")))
            End If
            If (Not (ds.Tables("T1_SpecialMentions")) Is Nothing) Then
                MyBase.Tables.Add(New T1_SpecialMentionsDataTable(ds.Tables("T1_SpecialMentions")))
            End If
            If (Not (ds.Tables("T1_SGICodes")) Is Nothing) Then
                MyBase.Tables.Add(New T1_SGICodesDataTable(ds.Tables("T1_SGICodes")))
            End If
            If (Not (ds.Tables("T1_CargoValue")) Is Nothing) Then
                MyBase.Tables.Add(New T1_CargoValueDataTable(ds.Tables("T1_CargoValue")))
            End If
            If (Not (ds.Tables("T1_TaxCharges")) Is Nothing) Then
                MyBase.Tables.Add(New T1_TaxChargesDataTable(ds.Tables("T1_TaxCharges")))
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
        Me.tableT1_Operation = CType(MyBase.Tables("T1_Operation"),T1_OperationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Operation) Is Nothing) Then
                Me.tableT1_Operation.InitVars
            End If
        End If
        Me.tableT1_Sealings = CType(MyBase.Tables("T1_Sealings"),T1_SealingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Sealings) Is Nothing) Then
                Me.tableT1_Sealings.InitVars
            End If
        End If
        Me.tableT1_Routing = CType(MyBase.Tables("T1_Routing"),T1_RoutingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Routing) Is Nothing) Then
                Me.tableT1_Routing.InitVars
            End If
        End If
        Me.tableT1_GuaranteeTypes = CType(MyBase.Tables("T1_GuaranteeTypes"),T1_GuaranteeTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_GuaranteeTypes) Is Nothing) Then
                Me.tableT1_GuaranteeTypes.InitVars
            End If
        End If
        Me.tableT1_Guarantees = CType(MyBase.Tables("T1_Guarantees"),T1_GuaranteesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Guarantees) Is Nothing) Then
                Me.tableT1_Guarantees.InitVars
            End If
        End If
        Me.tableT1_GuaranteesNonValidCountries = CType(MyBase.Tables("T1_GuaranteesNonValidCountries"),T1_GuaranteesNonValidCountriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_GuaranteesNonValidCountries) Is Nothing) Then
                Me.tableT1_GuaranteesNonValidCountries.InitVars
            End If
        End If
        Me.tableT1_Customs = CType(MyBase.Tables("T1_Customs"),T1_CustomsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Customs) Is Nothing) Then
                Me.tableT1_Customs.InitVars
            End If
        End If
        Me.tableT1_Containers = CType(MyBase.Tables("T1_Containers"),T1_ContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Containers) Is Nothing) Then
                Me.tableT1_Containers.InitVars
            End If
        End If
        Me.tableT1_Certificates = CType(MyBase.Tables("T1_Certificates"),T1_CertificatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Certificates) Is Nothing) Then
                Me.tableT1_Certificates.InitVars
            End If
        End If
        Me.tableT1_Cargoes = CType(MyBase.Tables("T1_Cargoes"),T1_CargoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Cargoes) Is Nothing) Then
                Me.tableT1_Cargoes.InitVars
            End If
        End If
        Me.tableT1_Packages = CType(MyBase.Tables("T1_Packages"),T1_PackagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_Packages) Is Nothing) Then
                Me.tableT1_Packages.InitVars
            End If
        End If
        Me.tableT1_PreviousDocuments = CType(MyBase.Tables("T1_PreviousDocuments"),T1_PreviousDocumentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_PreviousDocuments) Is Nothing) Then
                Me.tableT1_PreviousDocuments.InitVars
            End If
        End If
        Me.tableT1_SpecialMentions = CType(MyBase.Tables("T1_SpecialMentions"),T1_SpecialMentionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_SpecialMentions) Is Nothing) Then
                Me.tableT1_SpecialMentions.InitVars
            End If
        End If
        Me.tableT1_SGICodes = CType(MyBase.Tables("T1_SGICodes"),T1_SGICodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_SGICodes) Is Nothing) Then
                Me.tableT1_SGICodes.InitVars
            End If
        End If
        Me.tableT1_CargoValue = CType(MyBase.Tables("T1_CargoValue"),T1_CargoValueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_CargoValue) Is Nothing) Then
                Me.tableT1_CargoValue.InitVars
            End If
        End If
        Me.tableT1_TaxCharges = CType(MyBase.Tables("T1_TaxCharges"),T1_TaxChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT1_TaxCharges) Is Nothing) Then
                Me.tableT1_TaxCharges.InitVars
            End If
        End If
        Me.relationT1_Cargoes_T1_PreviousDocuments = Me.Relations("T1_Cargoes_T1_PreviousDocuments")
        Me.relationT1_Cargoes_T1_SpecialMentions = Me.Relations("T1_Cargoes_T1_SpecialMentions")
        Me.relationT1_Cargoes_T1_Containers = Me.Relations("T1_Cargoes_T1_Containers")
        Me.relationT1_Cargoes_T1_SGICodes = Me.Relations("T1_Cargoes_T1_SGICodes")
        Me.relationT1_Cargoes_T1_Packages = Me.Relations("T1_Cargoes_T1_Packages")
        Me.relationT1_Cargoes_T1_Certificates = Me.Relations("T1_Cargoes_T1_Certificates")
        Me.relationT1_GuaranteeTypes_T1_Guarantees = Me.Relations("T1_GuaranteeTypes_T1_Guarantees")
        Me.relationT1_Guarantees_T1_GuaranteesNonValidCountries = Me.Relations("T1_Guarantees_T1_GuaranteesNonValidCountries")
        Me.relationT1_Cargoes_T1_CargoValue = Me.Relations("T1_Cargoes_T1_CargoValue")
        Me.relationT1_Cargoes_T1_TaxCharges = Me.Relations("T1_Cargoes_T1_TaxCharges")
    End Sub
    
End Class
