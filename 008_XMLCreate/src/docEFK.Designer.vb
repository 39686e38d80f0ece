'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docEFK"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docEFK
    Inherits Global.System.Data.DataSet
    
    Private tableEFK_Operation As EFK_OperationDataTable
    
    Private tableEFK_Certificates As EFK_CertificatesDataTable
    
    Private tableEFK_Cargoes As EFK_CargoesDataTable
    
    Private tableEFK_Packages As EFK_PackagesDataTable
    
    Private tableEFK_CargoValue As EFK_CargoValueDataTable
    
    Private tableEFK_TaxCharges As EFK_TaxChargesDataTable
    
    Private tableEFK_Consignees As EFK_ConsigneesDataTable
    
    Private tableEFK_Containers As EFK_ContainersDataTable
    
    Private tableEFK_Vehicles As EFK_VehiclesDataTable
    
    Private tableEFK_ExciseGoods As EFK_ExciseGoodsDataTable
    
    Private relationEFK_Cargoes_EFK_Certificates As Global.System.Data.DataRelation
    
    Private relationEFK_Cargoes_EFK_TaxCharges As Global.System.Data.DataRelation
    
    Private relationEFK_Cargoes_EFK_CargoValue As Global.System.Data.DataRelation
    
    Private relationEFK_Cargoes_EFK_Packages As Global.System.Data.DataRelation
    
    Private relationEFK_Operation_EFK_Consignees As Global.System.Data.DataRelation
    
    Private relationEFK_Cargoes_EFK_Containers As Global.System.Data.DataRelation
    
    Private relationEFK_Cargoes_EFK_Vehicles As Global.System.Data.DataRelation
    
    Private relationEFK_Cargoes_EFK_ExciseGoods As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("EFK_Operation")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_OperationDataTable(ds.Tables("EFK_Operation")))
            End If
            If (Not (ds.Tables("EFK_Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_CertificatesDataTable(ds.Tables("EFK_Certificates")))
            End If
            If (Not (ds.Tables("EFK_Cargoes")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_CargoesDataTable(ds.Tables("EFK_Cargoes")))
            End If
            If (Not (ds.Tables("EFK_Packages")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_PackagesDataTable(ds.Tables("EFK_Packages")))
            End If
            If (Not (ds.Tables("EFK_CargoValue")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_CargoValueDataTable(ds.Tables("EFK_CargoValue")))
            End If
            If (Not (ds.Tables("EFK_TaxCharges")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_TaxChargesDataTable(ds.Tables("EFK_TaxCharges")))
            End If
            If (Not (ds.Tables("EFK_Consignees")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_ConsigneesDataTable(ds.Tables("EFK_Consignees")))
            End If
            If (Not (ds.Tables("EFK_Containers")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_ContainersDataTable(ds.Tables("EFK_Containers")))
            End If
            If (Not (ds.Tables("EFK_Vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_VehiclesDataTable(ds.Tables("EFK_Vehicles")))
            End If
            If (Not (ds.Tables("EFK_ExciseGoods")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_ExciseGoodsDataTable(ds.Tables("EFK_ExciseGoods")))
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
    Public ReadOnly Property EFK_Operation() As EFK_OperationDataTable
        Get
            Return Me.tableEFK_Operation
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_Certificates() As EFK_CertificatesDataTable
        Get
            Return Me.tableEFK_Certificates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_Cargoes() As EFK_CargoesDataTable
        Get
            Return Me.tableEFK_Cargoes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_Packages() As EFK_PackagesDataTable
        Get
            Return Me.tableEFK_Packages
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_CargoValue() As EFK_CargoValueDataTable
        Get
            Return Me.tableEFK_CargoValue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_TaxCharges() As EFK_TaxChargesDataTable
        Get
            Return Me.tableEFK_TaxCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_Consignees() As EFK_ConsigneesDataTable
        Get
            Return Me.tableEFK_Consignees
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_Containers() As EFK_ContainersDataTable
        Get
            Return Me.tableEFK_Containers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_Vehicles() As EFK_VehiclesDataTable
        Get
            Return Me.tableEFK_Vehicles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EFK_ExciseGoods() As EFK_ExciseGoodsDataTable
        Get
            Return Me.tableEFK_ExciseGoods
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
        Dim cln As docEFK = CType(MyBase.Clone,docEFK)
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
            If (Not (ds.Tables("EFK_Operation")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_OperationDataTable(ds.Tables("EFK_Operation")))
            End If
            If (Not (ds.Tables("EFK_Certificates")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_CertificatesDataTable(ds.Tables("EFK_Certificates")))
            End If
            If (Not (ds.Tables("EFK_Cargoes")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_CargoesDataTable(ds.Tables("EFK_Cargoes")))
            End If
            If (Not (ds.Tables("EFK_Packages")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_PackagesDataTable(ds.Tables("EFK_Packages")))
            End If
            If (Not (ds.Tables("EFK_CargoValue")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_CargoValueDataTable(ds.Tables("EFK_CargoValue")))
            End If
            If (Not (ds.Tables("EFK_TaxCharges")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_TaxChargesDataTable(ds.Tables("EFK_TaxCharges")))
            End If
            If (Not (ds.Tables("EFK_Consignees")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_ConsigneesDataTable(ds.Tables("EFK_Consignees")))
            End If
            If (Not (ds.Tables("EFK_Containers")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_ContainersDataTable(ds.Tables("EFK_Containers")))
            End If
            If (Not (ds.Tables("EFK_Vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_VehiclesDataTable(ds.Tables("EFK_Vehicles")))
            End If
            If (Not (ds.Tables("EFK_ExciseGoods")) Is Nothing) Then
                MyBase.Tables.Add(New EFK_ExciseGoodsDataTable(ds.Tables("EFK_ExciseGoods")))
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
        Me.tableEFK_Operation = CType(MyBase.Tables("EFK_Operation"),EFK_OperationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Operation) Is Nothing) Then
                Me.tableEFK_Operation.InitVars
            End If
        End If
        Me.tableEFK_Certificates = CType(MyBase.Tables("EFK_Certificates"),EFK_CertificatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Certificates) Is Nothing) Then
                Me.tableEFK_Certificates.InitVars
            End If
        End If
        Me.tableEFK_Cargoes = CType(MyBase.Tables("EFK_Cargoes"),EFK_CargoesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Cargoes) Is Nothing) Then
                Me.tableEFK_Cargoes.InitVars
            End If
        End If
        Me.tableEFK_Packages = CType(MyBase.Tables("EFK_Packages"),EFK_PackagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Packages) Is Nothing) Then
                Me.tableEFK_Packages.InitVars
            End If
        End If
        Me.tableEFK_CargoValue = CType(MyBase.Tables("EFK_CargoValue"),EFK_CargoValueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_CargoValue) Is Nothing) Then
                Me.tableEFK_CargoValue.InitVars
            End If
        End If
        Me.tableEFK_TaxCharges = CType(MyBase.Tables("EFK_TaxCharges"),EFK_TaxChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_TaxCharges) Is Nothing) Then
                Me.tableEFK_TaxCharges.InitVars
            End If
        End If
        Me.tableEFK_Consignees = CType(MyBase.Tables("EFK_Consignees"),EFK_ConsigneesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Consignees) Is Nothing) Then
                Me.tableEFK_Consignees.InitVars
            End If
        End If
        Me.tableEFK_Containers = CType(MyBase.Tables("EFK_Containers"),EFK_ContainersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Containers) Is Nothing) Then
                Me.tableEFK_Containers.InitVars
            End If
        End If
        Me.tableEFK_Vehicles = CType(MyBase.Tables("EFK_Vehicles"),EFK_VehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_Vehicles) Is Nothing) Then
                Me.tableEFK_Vehicles.InitVars
            End If
        End If
        Me.tableEFK_ExciseGoods = CType(MyBase.Tables("EFK_ExciseGoods"),EFK_ExciseGoodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEFK_ExciseGoods) Is Nothing) Then
                Me.tableEFK_ExciseGoods.InitVars
            End If
        End If
        Me.relationEFK_Cargoes_EFK_Certificates = Me.Relations("EFK_Cargoes_EFK_Certificates")
        Me.relationEFK_Cargoes_EFK_TaxCharges = Me.Relations("EFK_Cargoes_EFK_TaxCharges")
        Me.relationEFK_Cargoes_EFK_CargoValue = Me.Relations("EFK_Cargoes_EFK_CargoValue")
        Me.relationEFK_Cargoes_EFK_Packages = Me.Relations("EFK_Cargoes_EFK_Packages")
        Me.relationEFK_Operation_EFK_Consignees = Me.Relations("EFK_Operation_EFK_Consignees")
        Me.relationEFK_Cargoes_EFK_Containers = Me.Relations("EFK_Cargoes_EFK_Containers")
        Me.relationEFK_Cargoes_EFK_Vehicles = Me.Relations("EFK_Cargoes_EFK_Vehicles")
        Me.relationEFK_Cargoes_EFK_ExciseGoods = Me.Relations("EFK_Cargoes_EFK_ExciseGoods")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docEFK"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docEFK.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEFK_Operation = New EFK_OperationDataTable()
        MyBase.Tables.Add(Me.tableEFK_Operation)
        Me.tableEFK_Certificates = New EFK_CertificatesDataTable()
        MyBase.Tables.Add(Me.tableEFK_Certificates)
        Me.tableEFK_Cargoes = New EFK_CargoesDataTable()
        MyBase.Tables.Add(Me.tableEFK_Cargoes)
        Me.tableEFK_Packages = New EFK_PackagesDataTable()
        MyBase.Tables.Add(Me.tableEFK_Packages)
        Me.tableEFK_CargoValue = New EFK_CargoValueDataTable()
        MyBase.Tables.Add(Me.tableEFK_CargoValue)
        Me.tableEFK_TaxCharges = New EFK_TaxChargesDataTable()
        MyBase.Tables.Add(Me.tableEFK_TaxCharges)
        Me.tableEFK_Consignees = New EFK_ConsigneesDataTable()
        MyBase.Tables.Add(Me.tableEFK_Consignees)
        Me.tableEFK_Containers = New EFK_ContainersDataTable()
        MyBase.Tables.Add(Me.tableEFK_Containers)
        Me.tableEFK_Vehicles = New EFK_VehiclesDataTable()
        MyBase.Tables.Add(Me.tableEFK_Vehicles)
        Me.tableEFK_ExciseGoods = New EFK_ExciseGoodsDataTable()
        MyBase.Tables.Add(Me.tableEFK_ExciseGoods)
        Me.relationEFK_Cargoes_EFK_Certificates = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_Certificates", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.EFKIDColumn, Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_Certificates.EFKIDColumn, Me.tableEFK_Certificates.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_Certificates)
        Me.relationEFK_Cargoes_EFK_TaxCharges = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_TaxCharges", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_TaxCharges.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_TaxCharges)
        Me.relationEFK_Cargoes_EFK_CargoValue = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_CargoValue", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_CargoValue.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_CargoValue)
        Me.relationEFK_Cargoes_EFK_Packages = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_Packages", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.EFKIDColumn, Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_Packages.EFKIDColumn, Me.tableEFK_Packages.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_Packages)
        Me.relationEFK_Operation_EFK_Consignees = New Global.System.Data.DataRelation("EFK_Operation_EFK_Consignees", New Global.System.Data.DataColumn() {Me.tableEFK_Operation.EFKIDColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_Consignees.EFKIDColumn}, false)
        Me.Relations.Add(Me.relationEFK_Operation_EFK_Consignees)
        Me.relationEFK_Cargoes_EFK_Containers = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_Containers", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.EFKIDColumn, Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_Containers.EFKIDColumn, Me.tableEFK_Containers.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_Containers)
        Me.relationEFK_Cargoes_EFK_Vehicles = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_Vehicles", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.EFKIDColumn, Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_Vehicles.EFKIDColumn, Me.tableEFK_Vehicles.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_Vehicles)
        Me.relationEFK_Cargoes_EFK_ExciseGoods = New Global.System.Data.DataRelation("EFK_Cargoes_EFK_ExciseGoods", New Global.System.Data.DataColumn() {Me.tableEFK_Cargoes.EFKIDColumn, Me.tableEFK_Cargoes.CargoSeqNrColumn}, New Global.System.Data.DataColumn() {Me.tableEFK_ExciseGoods.EFKIDColumn, Me.tableEFK_ExciseGoods.CargoSeqNrColumn}, false)
        Me.Relations.Add(Me.relationEFK_Cargoes_EFK_ExciseGoods)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEFK_Operation() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEFK_Certificates() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEFK_Cargoes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEFK_Packages() As Boolean
        Return false
    End Function
    
End Class
