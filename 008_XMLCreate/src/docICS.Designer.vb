'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docICS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docICS
    Inherits Global.System.Data.DataSet
    
    Private tableMessage As MessageDataTable
    
    Private tableHEADER As HEADERDataTable
    
    Private tableConsignor As ConsignorDataTable
    
    Private tableCONSIGNEE As CONSIGNEEDataTable
    
    Private tableNOTIFYPARTY As NOTIFYPARTYDataTable
    
    Private tableGOODSITEM As GOODSITEMDataTable
    
    Private tableGOODS_CERTIFICATES As GOODS_CERTIFICATESDataTable
    
    Private tableGOODS_SPECIALMENTIONS As GOODS_SPECIALMENTIONSDataTable
    
    Private tableGOODS_CONSIGNOR As GOODS_CONSIGNORDataTable
    
    Private tableGOODS_COMMODITY As GOODS_COMMODITYDataTable
    
    Private tableGOODS_CONSIGNEE As GOODS_CONSIGNEEDataTable
    
    Private tableGOODS_CONTAINERS As GOODS_CONTAINERSDataTable
    
    Private tableGOODS_MEANSOFTRANSPORT As GOODS_MEANSOFTRANSPORTDataTable
    
    Private tableGOODS_PACKAGES As GOODS_PACKAGESDataTable
    
    Private tableGOODS_NOTIFY As GOODS_NOTIFYDataTable
    
    Private tableITINERARY As ITINERARYDataTable
    
    Private tableLODGINGCUSTOMS As LODGINGCUSTOMSDataTable
    
    Private tableREPRESENTATIVE As REPRESENTATIVEDataTable
    
    Private tableLODGINGPERSON As LODGINGPERSONDataTable
    
    Private tableSEALSID As SEALSIDDataTable
    
    Private tableFIRSTENTRYCUSTOMS As FIRSTENTRYCUSTOMSDataTable
    
    Private tableSUBSEQUENTCUSTOMS As SUBSEQUENTCUSTOMSDataTable
    
    Private tableENTRYCARRIER As ENTRYCARRIERDataTable
    
    Private relationGOODSITEM_GOODS_CERTIFICATES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_SPECIALMENTIONS As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_CONSIGNOR As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_COMMODITY As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_CONSIGNEE As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_CONTAINERS As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_MEANSOFTRANSPORT As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_NOTIFY As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_GOODS_PACKAGES As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("MESSAGE")) Is Nothing) Then
                MyBase.Tables.Add(New MessageDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("CONSIGNOR")) Is Nothing) Then
                MyBase.Tables.Add(New ConsignorDataTable(ds.Tables("CONSIGNOR")))
            End If
            If (Not (ds.Tables("CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New CONSIGNEEDataTable(ds.Tables("CONSIGNEE")))
            End If
            If (Not (ds.Tables("NOTIFYPARTY")) Is Nothing) Then
                MyBase.Tables.Add(New NOTIFYPARTYDataTable(ds.Tables("NOTIFYPARTY")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) Then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_CERTIFICATES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CERTIFICATESDataTable(ds.Tables("GOODS_CERTIFICATES")))
            End If
            If (Not (ds.Tables("GOODS_SPECIALMENTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_SPECIALMENTIONSDataTable(ds.Tables("GOODS_SPECIALMENTIONS")))
            End If
            If (Not (ds.Tables("GOODS_CONSIGNOR")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONSIGNORDataTable(ds.Tables("GOODS_CONSIGNOR")))
            End If
            If (Not (ds.Tables("GOODS_COMMODITY")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_COMMODITYDataTable(ds.Tables("GOODS_COMMODITY")))
            End If
            If (Not (ds.Tables("GOODS_CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONSIGNEEDataTable(ds.Tables("GOODS_CONSIGNEE")))
            End If
            If (Not (ds.Tables("GOODS_CONTAINERS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONTAINERSDataTable(ds.Tables("GOODS_CONTAINERS")))
            End If
            If (Not (ds.Tables("GOODS_MEANSOFTRANSPORT")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_MEANSOFTRANSPORTDataTable(ds.Tables("GOODS_MEANSOFTRANSPORT")))
            End If
            If (Not (ds.Tables("GOODS_PACKAGES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PACKAGESDataTable(ds.Tables("GOODS_PACKAGES")))
            End If
            If (Not (ds.Tables("GOODS_NOTIFY")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_NOTIFYDataTable(ds.Tables("GOODS_NOTIFY")))
            End If
            If (Not (ds.Tables("ITINERARY")) Is Nothing) Then
                MyBase.Tables.Add(New ITINERARYDataTable(ds.Tables("ITINERARY")))
            End If
            If (Not (ds.Tables("LODGINGCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New LODGINGCUSTOMSDataTable(ds.Tables("LODGINGCUSTOMS")))
            End If
            If (Not (ds.Tables("REPRESENTATIVE")) Is Nothing) Then
                MyBase.Tables.Add(New REPRESENTATIVEDataTable(ds.Tables("REPRESENTATIVE")))
            End If
            If (Not (ds.Tables("LODGINGPERSON")) Is Nothing) Then
                MyBase.Tables.Add(New LODGINGPERSONDataTable(ds.Tables("LODGINGPERSON")))
            End If
            If (Not (ds.Tables("SEALSID")) Is Nothing) Then
                MyBase.Tables.Add(New SEALSIDDataTable(ds.Tables("SEALSID")))
            End If
            If (Not (ds.Tables("FIRSTENTRYCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New FIRSTENTRYCUSTOMSDataTable(ds.Tables("FIRSTENTRYCUSTOMS")))
            End If
            If (Not (ds.Tables("SUBSEQUENTCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New SUBSEQUENTCUSTOMSDataTable(ds.Tables("SUBSEQUENTCUSTOMS")))
            End If
            If (Not (ds.Tables("ENTRYCARRIER")) Is Nothing) Then
                MyBase.Tables.Add(New ENTRYCARRIERDataTable(ds.Tables("ENTRYCARRIER")))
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
    Public ReadOnly Property Message() As MessageDataTable
        Get
            Return Me.tableMessage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEADER() As HEADERDataTable
        Get
            Return Me.tableHEADER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Consignor() As ConsignorDataTable
        Get
            Return Me.tableConsignor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONSIGNEE() As CONSIGNEEDataTable
        Get
            Return Me.tableCONSIGNEE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NOTIFYPARTY() As NOTIFYPARTYDataTable
        Get
            Return Me.tableNOTIFYPARTY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODSITEM() As GOODSITEMDataTable
        Get
            Return Me.tableGOODSITEM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_CERTIFICATES() As GOODS_CERTIFICATESDataTable
        Get
            Return Me.tableGOODS_CERTIFICATES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_SPECIALMENTIONS() As GOODS_SPECIALMENTIONSDataTable
        Get
            Return Me.tableGOODS_SPECIALMENTIONS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_CONSIGNOR() As GOODS_CONSIGNORDataTable
        Get
            Return Me.tableGOODS_CONSIGNOR
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_COMMODITY() As GOODS_COMMODITYDataTable
        Get
            Return Me.tableGOODS_COMMODITY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_CONSIGNEE() As GOODS_CONSIGNEEDataTable
        Get
            Return Me.tableGOODS_CONSIGNEE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_CONTAINERS() As GOODS_CONTAINERSDataTable
        Get
            Return Me.tableGOODS_CONTAINERS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_MEANSOFTRANSPORT() As GOODS_MEANSOFTRANSPORTDataTable
        Get
            Return Me.tableGOODS_MEANSOFTRANSPORT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PACKAGES() As GOODS_PACKAGESDataTable
        Get
            Return Me.tableGOODS_PACKAGES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_NOTIFY() As GOODS_NOTIFYDataTable
        Get
            Return Me.tableGOODS_NOTIFY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ITINERARY() As ITINERARYDataTable
        Get
            Return Me.tableITINERARY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LODGINGCUSTOMS() As LODGINGCUSTOMSDataTable
        Get
            Return Me.tableLODGINGCUSTOMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REPRESENTATIVE() As REPRESENTATIVEDataTable
        Get
            Return Me.tableREPRESENTATIVE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LODGINGPERSON() As LODGINGPERSONDataTable
        Get
            Return Me.tableLODGINGPERSON
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SEALSID() As SEALSIDDataTable
        Get
            Return Me.tableSEALSID
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FIRSTENTRYCUSTOMS() As FIRSTENTRYCUSTOMSDataTable
        Get
            Return Me.tableFIRSTENTRYCUSTOMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SUBSEQUENTCUSTOMS() As SUBSEQUENTCUSTOMSDataTable
        Get
            Return Me.tableSUBSEQUENTCUSTOMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENTRYCARRIER() As ENTRYCARRIERDataTable
        Get
            Return Me.tableENTRYCARRIER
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
        Dim cln As docICS = CType(MyBase.Clone,docICS)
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
    
End Class
