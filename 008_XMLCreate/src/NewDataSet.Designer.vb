'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NewDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class NewDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCC615A As CC615ADataTable
    
    Private tableHEAHEA As HEAHEADataTable
    
    Private tableCUSOFFEXIEXT As CUSOFFEXIEXTDataTable
    
    Private tableGOOITEGDS As GOOITEGDSDataTable
    
    Private tableCONNR2 As CONNR2DataTable
    
    Private tablePACGS2 As PACGS2DataTable
    
    Private tableCUSOFFLON As CUSOFFLONDataTable
    
    Private tablePERLODSUMDEC As PERLODSUMDECDataTable
    
    Private relationCC615A_HEAHEA As Global.System.Data.DataRelation
    
    Private relationCC615A_CUSOFFEXIEXT As Global.System.Data.DataRelation
    
    Private relationCC615A_GOOITEGDS As Global.System.Data.DataRelation
    
    Private relationGOOITEGDS_CONNR2 As Global.System.Data.DataRelation
    
    Private relationGOOITEGDS_PACGS2 As Global.System.Data.DataRelation
    
    Private relationCC615A_CUSOFFLON As Global.System.Data.DataRelation
    
    Private relationCC615A_PERLODSUMDEC As Global.System.Data.DataRelation
    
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
            If (Not (ds.Tables("CC615A")) Is Nothing) Then
                MyBase.Tables.Add(New CC615ADataTable(ds.Tables("CC615A")))
            End If
            If (Not (ds.Tables("HEAHEA")) Is Nothing) Then
                MyBase.Tables.Add(New HEAHEADataTable(ds.Tables("HEAHEA")))
            End If
            If (Not (ds.Tables("CUSOFFEXIEXT")) Is Nothing) Then
                MyBase.Tables.Add(New CUSOFFEXIEXTDataTable(ds.Tables("CUSOFFEXIEXT")))
            End If
            If (Not (ds.Tables("GOOITEGDS")) Is Nothing) Then
                MyBase.Tables.Add(New GOOITEGDSDataTable(ds.Tables("GOOITEGDS")))
            End If
            If (Not (ds.Tables("CONNR2")) Is Nothing) Then
                MyBase.Tables.Add(New CONNR2DataTable(ds.Tables("CONNR2")))
            End If
            If (Not (ds.Tables("PACGS2")) Is Nothing) Then
                MyBase.Tables.Add(New PACGS2DataTable(ds.Tables("PACGS2")))
            End If
            If (Not (ds.Tables("CUSOFFLON")) Is Nothing) Then
                MyBase.Tables.Add(New CUSOFFLONDataTable(ds.Tables("CUSOFFLON")))
            End If
            If (Not (ds.Tables("PERLODSUMDEC")) Is Nothing) Then
                MyBase.Tables.Add(New PERLODSUMDECDataTable(ds.Tables("PERLODSUMDEC")))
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
    Public ReadOnly Property CC615A() As CC615ADataTable
        Get
            Return Me.tableCC615A
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property HEAHEA() As HEAHEADataTable
        Get
            Return Me.tableHEAHEA
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CUSOFFEXIEXT() As CUSOFFEXIEXTDataTable
        Get
            Return Me.tableCUSOFFEXIEXT
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOOITEGDS() As GOOITEGDSDataTable
        Get
            Return Me.tableGOOITEGDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONNR2() As CONNR2DataTable
        Get
            Return Me.tableCONNR2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PACGS2() As PACGS2DataTable
        Get
            Return Me.tablePACGS2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CUSOFFLON() As CUSOFFLONDataTable
        Get
            Return Me.tableCUSOFFLON
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PERLODSUMDEC() As PERLODSUMDECDataTable
        Get
            Return Me.tablePERLODSUMDEC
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
        Dim cln As NewDataSet = CType(MyBase.Clone,NewDataSet)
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
            If (Not (ds.Tables("CC615A")) Is Nothing) Then
                MyBase.Tables.Add(New CC615ADataTable(ds.Tables("CC615A")))
            End If
            If (Not (ds.Tables("HEAHEA")) Is Nothing) Then
                MyBase.Tables.Add(New HEAHEADataTable(ds.Tables("HEAHEA")))
            End If
            If (Not (ds.Tables("CUSOFFEXIEXT")) Is Nothing) Then
                MyBase.Tables.Add(New CUSOFFEXIEXTDataTable(ds.Tables("CUSOFFEXIEXT")))
            End If
            If (Not (ds.Tables("GOOITEGDS")) Is Nothing) Then
                MyBase.Tables.Add(New GOOITEGDSDataTable(ds.Tables("GOOITEGDS")))
            End If
            If (Not (ds.Tables("CONNR2")) Is Nothing) Then
                MyBase.Tables.Add(New CONNR2DataTable(ds.Tables("CONNR2")))
            End If
            If (Not (ds.Tables("PACGS2")) Is Nothing) Then
                MyBase.Tables.Add(New PACGS2DataTable(ds.Tables("PACGS2")))
            End If
            If (Not (ds.Tables("CUSOFFLON")) Is Nothing) Then
                MyBase.Tables.Add(New CUSOFFLONDataTable(ds.Tables("CUSOFFLON")))
            End If
            If (Not (ds.Tables("PERLODSUMDEC")) Is Nothing) Then
                MyBase.Tables.Add(New PERLODSUMDECDataTable(ds.Tables("PERLODSUMDEC")))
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
        Me.tableCC615A = CType(MyBase.Tables("CC615A"),CC615ADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCC615A) Is Nothing) Then
                Me.tableCC615A.InitVars
            End If
        End If
        Me.tableHEAHEA = CType(MyBase.Tables("HEAHEA"),HEAHEADataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEAHEA) Is Nothing) Then
                Me.tableHEAHEA.InitVars
            End If
        End If
        Me.tableCUSOFFEXIEXT = CType(MyBase.Tables("CUSOFFEXIEXT"),CUSOFFEXIEXTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUSOFFEXIEXT) Is Nothing) Then
                Me.tableCUSOFFEXIEXT.InitVars
            End If
        End If
        Me.tableGOOITEGDS = CType(MyBase.Tables("GOOITEGDS"),GOOITEGDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOOITEGDS) Is Nothing) Then
                Me.tableGOOITEGDS.InitVars
            End If
        End If
        Me.tableCONNR2 = CType(MyBase.Tables("CONNR2"),CONNR2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONNR2) Is Nothing) Then
                Me.tableCONNR2.InitVars
            End If
        End If
        Me.tablePACGS2 = CType(MyBase.Tables("PACGS2"),PACGS2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePACGS2) Is Nothing) Then
                Me.tablePACGS2.InitVars
            End If
        End If
        Me.tableCUSOFFLON = CType(MyBase.Tables("CUSOFFLON"),CUSOFFLONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUSOFFLON) Is Nothing) Then
                Me.tableCUSOFFLON.InitVars
            End If
        End If
        Me.tablePERLODSUMDEC = CType(MyBase.Tables("PERLODSUMDEC"),PERLODSUMDECDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePERLODSUMDEC) Is Nothing) Then
                Me.tablePERLODSUMDEC.InitVars
            End If
        End If
        Me.relationCC615A_HEAHEA = Me.Relations("CC615A_HEAHEA")
        Me.relationCC615A_CUSOFFEXIEXT = Me.Relations("CC615A_CUSOFFEXIEXT")
        Me.relationCC615A_GOOITEGDS = Me.Relations("CC615A_GOOITEGDS")
        Me.relationGOOITEGDS_CONNR2 = Me.Relations("GOOITEGDS_CONNR2")
        Me.relationGOOITEGDS_PACGS2 = Me.Relations("GOOITEGDS_PACGS2")
        Me.relationCC615A_CUSOFFLON = Me.Relations("CC615A_CUSOFFLON")
        Me.relationCC615A_PERLODSUMDEC = Me.Relations("CC615A_PERLODSUMDEC")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "NewDataSet"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCC615A = New CC615ADataTable()
        MyBase.Tables.Add(Me.tableCC615A)
        Me.tableHEAHEA = New HEAHEADataTable()
        MyBase.Tables.Add(Me.tableHEAHEA)
        Me.tableCUSOFFEXIEXT = New CUSOFFEXIEXTDataTable()
        MyBase.Tables.Add(Me.tableCUSOFFEXIEXT)
        Me.tableGOOITEGDS = New GOOITEGDSDataTable()
        MyBase.Tables.Add(Me.tableGOOITEGDS)
        Me.tableCONNR2 = New CONNR2DataTable()
        MyBase.Tables.Add(Me.tableCONNR2)
        Me.tablePACGS2 = New PACGS2DataTable()
        MyBase.Tables.Add(Me.tablePACGS2)
        Me.tableCUSOFFLON = New CUSOFFLONDataTable()
        MyBase.Tables.Add(Me.tableCUSOFFLON)
        Me.tablePERLODSUMDEC = New PERLODSUMDECDataTable()
        MyBase.Tables.Add(Me.tablePERLODSUMDEC)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("CC615A_HEAHEA", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableHEAHEA.CC615A_IdColumn})
        Me.tableHEAHEA.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CC615A_CUSOFFEXIEXT", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCUSOFFEXIEXT.CC615A_IdColumn})
        Me.tableCUSOFFEXIEXT.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CC615A_GOOITEGDS", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableGOOITEGDS.CC615A_IdColumn})
        Me.tableGOOITEGDS.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("GOOITEGDS_CONNR2", New Global.System.Data.DataColumn() {Me.tableGOOITEGDS.GOOITEGDS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCONNR2.GOOITEGDS_IdColumn})
        Me.tableCONNR2.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("GOOITEGDS_PACGS2", New Global.System.Data.DataColumn() {Me.tableGOOITEGDS.GOOITEGDS_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePACGS2.GOOITEGDS_IdColumn})
        Me.tablePACGS2.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CC615A_CUSOFFLON", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCUSOFFLON.CC615A_IdColumn})
        Me.tableCUSOFFLON.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CC615A_PERLODSUMDEC", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePERLODSUMDEC.CC615A_IdColumn})
        Me.tablePERLODSUMDEC.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationCC615A_HEAHEA = New Global.System.Data.DataRelation("CC615A_HEAHEA", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableHEAHEA.CC615A_IdColumn}, false)
        Me.relationCC615A_HEAHEA.Nested = true
        Me.Relations.Add(Me.relationCC615A_HEAHEA)
        Me.relationCC615A_CUSOFFEXIEXT = New Global.System.Data.DataRelation("CC615A_CUSOFFEXIEXT", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCUSOFFEXIEXT.CC615A_IdColumn}, false)
        Me.relationCC615A_CUSOFFEXIEXT.Nested = true
        Me.Relations.Add(Me.relationCC615A_CUSOFFEXIEXT)
        Me.relationCC615A_GOOITEGDS = New Global.System.Data.DataRelation("CC615A_GOOITEGDS", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableGOOITEGDS.CC615A_IdColumn}, false)
        Me.relationCC615A_GOOITEGDS.Nested = true
        Me.Relations.Add(Me.relationCC615A_GOOITEGDS)
        Me.relationGOOITEGDS_CONNR2 = New Global.System.Data.DataRelation("GOOITEGDS_CONNR2", New Global.System.Data.DataColumn() {Me.tableGOOITEGDS.GOOITEGDS_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCONNR2.GOOITEGDS_IdColumn}, false)
        Me.relationGOOITEGDS_CONNR2.Nested = true
        Me.Relations.Add(Me.relationGOOITEGDS_CONNR2)
        Me.relationGOOITEGDS_PACGS2 = New Global.System.Data.DataRelation("GOOITEGDS_PACGS2", New Global.System.Data.DataColumn() {Me.tableGOOITEGDS.GOOITEGDS_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePACGS2.GOOITEGDS_IdColumn}, false)
        Me.relationGOOITEGDS_PACGS2.Nested = true
        Me.Relations.Add(Me.relationGOOITEGDS_PACGS2)
        Me.relationCC615A_CUSOFFLON = New Global.System.Data.DataRelation("CC615A_CUSOFFLON", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCUSOFFLON.CC615A_IdColumn}, false)
        Me.relationCC615A_CUSOFFLON.Nested = true
        Me.Relations.Add(Me.relationCC615A_CUSOFFLON)
        Me.relationCC615A_PERLODSUMDEC = New Global.System.Data.DataRelation("CC615A_PERLODSUMDEC", New Global.System.Data.DataColumn() {Me.tableCC615A.CC615A_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePERLODSUMDEC.CC615A_IdColumn}, false)
        Me.relationCC615A_PERLODSUMDEC.Nested = true
        Me.Relations.Add(Me.relationCC615A_PERLODSUMDEC)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCC615A() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEAHEA() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCUSOFFEXIEXT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOOITEGDS() As Boolean
        Return false
    End Function
    
End Class
