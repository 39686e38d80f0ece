Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("docDX315A"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class docDX315A
    Inherits Global.System.Data.DataSet
    
    Private tableMESSAGE As MESSAGEDataTable
    
    Private tableHEADER As HEADERDataTable
    
    Private tableGOODSITEM As GOODSITEMDataTable
    
    Private tableCERTIFICATES As CERTIFICATESDataTable
    
    Private tablePACKAGES As PACKAGESDataTable
    
    Private tableVESSEL As VESSELDataTable
    
    Private tableENS As ENSDataTable
    
    Private tableENSDET As ENSDETDataTable
    
    Private tablePREVDOCS As PREVDOCSDataTable
    
    Private tableDECLARANT As DECLARANTDataTable
    
    Private tableCARRIER As CARRIERDataTable
    
    Private tableVESSEL_HEADER As VESSEL_HEADERDataTable
    
    Private tableCUSTOMS As CUSTOMSDataTable
    
    Private tableWAREHOUSE As WAREHOUSEDataTable
    
    Private tableCONTACT As CONTACTDataTable
    
    Private tableCOMMODITY As COMMODITYDataTable
    
    Private tableContainer As ContainerDataTable
    
    Private tableSPEMENT As SPEMENTDataTable
    
    Private tableConsignor As ConsignorDataTable
    
    Private tableConsignee As ConsigneeDataTable
    
    Private relationGOODSITEM_PREVDOCS As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_PACKAGES As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_VESSEL As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_ENS As Global.System.Data.DataRelation
    
    Private relationENS_ENSDET As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_PREVDOCS1 As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_COMMODITY As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_Container As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_SPEMENT As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_Consignor As Global.System.Data.DataRelation
    
    Private relationGOODSITEM_Consignee As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    Private Sub docDX315A_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Dim tagKey As String
        Dim sequenceKey As String
        Dim table As System.Data.DataTable
        Dim column As System.Data.DataColumn
        If MESSAGE.ExtendedProperties.ContainsKey("ROOT") Then
        Else
            tagKey = "XMLTAG"
            sequenceKey = "SEQUENCE"
            MESSAGE.ExtendedProperties.Add(tagKey, "DX315A")
            MESSAGE.ExtendedProperties.Add("ROOT", True)
            HEADER.ExtendedProperties.Add(tagKey, "HEAHEA")
            HEADER.ExtendedProperties.Add(sequenceKey, 1)
            GOODSITEM.ExtendedProperties.Add(tagKey, "GOOITEGDS")
            GOODSITEM.ExtendedProperties.Add(sequenceKey, 2)
            DECLARANT.ExtendedProperties.Add(tagKey, "PERLODSUMDEC")
            DECLARANT.ExtendedProperties.Add(sequenceKey, 3)
            CARRIER.ExtendedProperties.Add(tagKey, "TRACARENT601")
            CARRIER.ExtendedProperties.Add(sequenceKey, 4)
            CUSTOMS.ExtendedProperties.Add(tagKey, "CUSOFF")
            CUSTOMS.ExtendedProperties.Add(sequenceKey, 5)
            WAREHOUSE.ExtendedProperties.Add(tagKey, "TEMPSTOR")
            WAREHOUSE.ExtendedProperties.Add(sequenceKey, 6)
            VESSEL_HEADER.ExtendedProperties.Add(tagKey, "MEAOFTRAN")
            VESSEL_HEADER.ExtendedProperties.Add(sequenceKey, 7)
            CONTACT.ExtendedProperties.Add(tagKey, "CONPER")
            CONTACT.ExtendedProperties.Add(sequenceKey, 8)
            CERTIFICATES.ExtendedProperties.Add(tagKey, "PRODOCDC2")
            CERTIFICATES.ExtendedProperties.Add(sequenceKey, 0)
            SPEMENT.ExtendedProperties.Add(tagKey, "SPEMENMT2")
            SPEMENT.ExtendedProperties.Add(sequenceKey, 10)
            Consignor.ExtendedProperties.Add(tagKey, "TRACONCO2")
            Consignor.ExtendedProperties.Add(sequenceKey, 20)
            COMMODITY.ExtendedProperties.Add(tagKey, "COMCODGODITM")
            COMMODITY.ExtendedProperties.Add(sequenceKey, 30)
            Consignee.ExtendedProperties.Add(tagKey, "TRACONCE2")
            Consignee.ExtendedProperties.Add(sequenceKey, 40)
            Container.ExtendedProperties.Add(tagKey, "CONNR2")
            Container.ExtendedProperties.Add(sequenceKey, 50)
            PACKAGES.ExtendedProperties.Add(tagKey, "PACGS2")
            PACKAGES.ExtendedProperties.Add(sequenceKey, 60)
            VESSEL.ExtendedProperties.Add(tagKey, "GIMEAOFTRA")
            VESSEL.ExtendedProperties.Add(sequenceKey, 70)
            ENS.ExtendedProperties.Add(tagKey, "GICUSDATREF")
            ENS.ExtendedProperties.Add(sequenceKey, 80)
            ENSDET.ExtendedProperties.Add(tagKey, "GICUSDATREFDET")
            ENSDET.ExtendedProperties.Add(sequenceKey, 90)
            PREVDOCS.ExtendedProperties.Add(tagKey, "PREDOCGI7")
            PREVDOCS.ExtendedProperties.Add(sequenceKey, 100)
            For Each table In MyBase.Tables
                For Each column In table.Columns
                    If Not column.ColumnName = "ID" And Not column.ColumnName = "GID" And Not column.ColumnName = "DID" Then column.ExtendedProperties.Add(tagKey, column.ColumnName)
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
            If (Not (ds.Tables("MESSAGE")) Is Nothing) Then
                MyBase.Tables.Add(New MESSAGEDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) Then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("CERTIFICATES")) Is Nothing) Then
                MyBase.Tables.Add(New CERTIFICATESDataTable(ds.Tables("CERTIFICATES")))
            End If
            If (Not (ds.Tables("PACKAGES")) Is Nothing) Then
                MyBase.Tables.Add(New PACKAGESDataTable(ds.Tables("PACKAGES")))
            End If
            If (Not (ds.Tables("VESSEL")) Is Nothing) Then
                MyBase.Tables.Add(New VESSELDataTable(ds.Tables("VESSEL")))
            End If
            If (Not (ds.Tables("ENS")) Is Nothing) Then
                MyBase.Tables.Add(New ENSDataTable(ds.Tables("ENS")))
            End If
            If (Not (ds.Tables("ENSDET")) Is Nothing) Then
                MyBase.Tables.Add(New ENSDETDataTable(ds.Tables("ENSDET")))
            End If
            If (Not (ds.Tables("PREVDOCS")) Is Nothing) Then
                MyBase.Tables.Add(New PREVDOCSDataTable(ds.Tables("PREVDOCS")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) Then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            If (Not (ds.Tables("CARRIER")) Is Nothing) Then
                MyBase.Tables.Add(New CARRIERDataTable(ds.Tables("CARRIER")))
            End If
            If (Not (ds.Tables("VESSEL_HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New VESSEL_HEADERDataTable(ds.Tables("VESSEL_HEADER")))
            End If
            If (Not (ds.Tables("CUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New CUSTOMSDataTable(ds.Tables("CUSTOMS")))
            End If
            If (Not (ds.Tables("WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New WAREHOUSEDataTable(ds.Tables("WAREHOUSE")))
            End If
            If (Not (ds.Tables("CONTACT")) Is Nothing) Then
                MyBase.Tables.Add(New CONTACTDataTable(ds.Tables("CONTACT")))
            End If
            If (Not (ds.Tables("COMMODITY")) Is Nothing) Then
                MyBase.Tables.Add(New COMMODITYDataTable(ds.Tables("COMMODITY")))
            End If
            If (Not (ds.Tables("Container")) Is Nothing) Then
                MyBase.Tables.Add(New ContainerDataTable(ds.Tables("Container")))
            End If
            If (Not (ds.Tables("SPEMENT")) Is Nothing) Then
                MyBase.Tables.Add(New SPEMENTDataTable(ds.Tables("SPEMENT")))
            End If
            If (Not (ds.Tables("Consignor")) Is Nothing) Then
                MyBase.Tables.Add(New ConsignorDataTable(ds.Tables("Consignor")))
            End If
            If (Not (ds.Tables("Consignee")) Is Nothing) Then
                MyBase.Tables.Add(New ConsigneeDataTable(ds.Tables("Consignee")))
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
    Public ReadOnly Property MESSAGE() As MESSAGEDataTable
        Get
            Return Me.tableMESSAGE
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
    Public ReadOnly Property GOODSITEM() As GOODSITEMDataTable
        Get
            Return Me.tableGOODSITEM
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CERTIFICATES() As CERTIFICATESDataTable
        Get
            Return Me.tableCERTIFICATES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PACKAGES() As PACKAGESDataTable
        Get
            Return Me.tablePACKAGES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VESSEL() As VESSELDataTable
        Get
            Return Me.tableVESSEL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENS() As ENSDataTable
        Get
            Return Me.tableENS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ENSDET() As ENSDETDataTable
        Get
            Return Me.tableENSDET
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PREVDOCS() As PREVDOCSDataTable
        Get
            Return Me.tablePREVDOCS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DECLARANT() As DECLARANTDataTable
        Get
            Return Me.tableDECLARANT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CARRIER() As CARRIERDataTable
        Get
            Return Me.tableCARRIER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VESSEL_HEADER() As VESSEL_HEADERDataTable
        Get
            Return Me.tableVESSEL_HEADER
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CUSTOMS() As CUSTOMSDataTable
        Get
            Return Me.tableCUSTOMS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WAREHOUSE() As WAREHOUSEDataTable
        Get
            Return Me.tableWAREHOUSE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTACT() As CONTACTDataTable
        Get
            Return Me.tableCONTACT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property COMMODITY() As COMMODITYDataTable
        Get
            Return Me.tableCOMMODITY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Container() As ContainerDataTable
        Get
            Return Me.tableContainer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SPEMENT() As SPEMENTDataTable
        Get
            Return Me.tableSPEMENT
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
    Public ReadOnly Property Consignee() As ConsigneeDataTable
        Get
            Return Me.tableConsignee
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
        Dim cln As docDX315A = CType(MyBase.Clone,docDX315A)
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
