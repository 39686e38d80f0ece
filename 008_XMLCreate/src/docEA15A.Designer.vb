Option Strict Off
Option Explicit On

Partial Public Class docEA15A
    Inherits Global.System.Data.DataSet
    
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
    Public ReadOnly Property EXITCUSTOMSOFFICE() As EXITCUSTOMSOFFICEDataTable
        Get
            Return Me.tableEXITCUSTOMSOFFICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EXPORTCUSTOMSOFFICE() As EXPORTCUSTOMSOFFICEDataTable
        Get
            Return Me.tableEXPORTCUSTOMSOFFICE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CONTROLRESULT() As CONTROLRESULTDataTable
        Get
            Return Me.tableCONTROLRESULT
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
    Public ReadOnly Property WAREHOUSE() As WAREHOUSEDataTable
        Get
            Return Me.tableWAREHOUSE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property REPRESENATIVE() As REPRESENATIVEDataTable
        Get
            Return Me.tableREPRESENATIVE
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
    Public ReadOnly Property GOODS_PREVIOUSADMINISTRATIVEREFERENCES() As GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable
        Get
            Return Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_PRODUCEDDOCUMENTSCERTIFICATES() As GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable
        Get
            Return Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES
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
    Public ReadOnly Property GOODS_COMMODITY() As GOODS_COMMODITYDataTable
        Get
            Return Me.tableGOODS_COMMODITY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GOODS_TAXES() As GOODS_TAXESDataTable
        Get
            Return Me.tableGOODS_TAXES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POSTPONE() As POSTPONEDataTable
        Get
            Return Me.tablePOSTPONE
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
        Dim cln As docEA15A = CType(MyBase.Clone,docEA15A)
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
            If (Not (ds.Tables("MESSAGE")) Is Nothing) Then
                MyBase.Tables.Add(New MESSAGEDataTable(ds.Tables("MESSAGE")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
            End If
            If (Not (ds.Tables("EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New CONSIGNEEDataTable(ds.Tables("CONSIGNEE")))
            End If
            If (Not (ds.Tables("EXITCUSTOMSOFFICE")) Is Nothing) Then
                MyBase.Tables.Add(New EXITCUSTOMSOFFICEDataTable(ds.Tables("EXITCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("EXPORTCUSTOMSOFFICE")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTCUSTOMSOFFICEDataTable(ds.Tables("EXPORTCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("CONTROLRESULT")) Is Nothing) Then
                MyBase.Tables.Add(New CONTROLRESULTDataTable(ds.Tables("CONTROLRESULT")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) Then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            If (Not (ds.Tables("WAREHOUSE")) Is Nothing) Then
                MyBase.Tables.Add(New WAREHOUSEDataTable(ds.Tables("WAREHOUSE")))
            End If
            If (Not (ds.Tables("REPRESENATIVE")) Is Nothing) Then
                MyBase.Tables.Add(New REPRESENATIVEDataTable(ds.Tables("REPRESENATIVE")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) Then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable(ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")))
            End If
            If (Not (ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable(ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")))
            End If
            If (Not (ds.Tables("GOODS_PACKAGES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PACKAGESDataTable(ds.Tables("GOODS_PACKAGES")))
            End If
            If (Not (ds.Tables("GOODS_COMMODITY")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_COMMODITYDataTable(ds.Tables("GOODS_COMMODITY")))
            End If
            If (Not (ds.Tables("GOODS_TAXES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_TAXESDataTable(ds.Tables("GOODS_TAXES")))
            End If
            If (Not (ds.Tables("POSTPONE")) Is Nothing) Then
                MyBase.Tables.Add(New POSTPONEDataTable(ds.Tables("POSTPONE")))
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
        Me.tableMESSAGE = CType(MyBase.Tables("MESSAGE"),MESSAGEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMESSAGE) Is Nothing) Then
                Me.tableMESSAGE.InitVars
            End If
        End If
        Me.tableHEADER = CType(MyBase.Tables("HEADER"),HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEADER) Is Nothing) Then
                Me.tableHEADER.InitVars
            End If
        End If
        Me.tableEXPORTER = CType(MyBase.Tables("EXPORTER"),EXPORTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXPORTER) Is Nothing) Then
                Me.tableEXPORTER.InitVars
            End If
        End If
        Me.tableCONSIGNEE = CType(MyBase.Tables("CONSIGNEE"),CONSIGNEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONSIGNEE) Is Nothing) Then
                Me.tableCONSIGNEE.InitVars
            End If
        End If
        Me.tableEXITCUSTOMSOFFICE = CType(MyBase.Tables("EXITCUSTOMSOFFICE"),EXITCUSTOMSOFFICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXITCUSTOMSOFFICE) Is Nothing) Then
                Me.tableEXITCUSTOMSOFFICE.InitVars
            End If
        End If
        Me.tableEXPORTCUSTOMSOFFICE = CType(MyBase.Tables("EXPORTCUSTOMSOFFICE"),EXPORTCUSTOMSOFFICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXPORTCUSTOMSOFFICE) Is Nothing) Then
                Me.tableEXPORTCUSTOMSOFFICE.InitVars
            End If
        End If
        Me.tableCONTROLRESULT = CType(MyBase.Tables("CONTROLRESULT"),CONTROLRESULTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTROLRESULT) Is Nothing) Then
                Me.tableCONTROLRESULT.InitVars
            End If
        End If
        Me.tableDECLARANT = CType(MyBase.Tables("DECLARANT"),DECLARANTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDECLARANT) Is Nothing) Then
                Me.tableDECLARANT.InitVars
            End If
        End If
        Me.tableWAREHOUSE = CType(MyBase.Tables("WAREHOUSE"),WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWAREHOUSE) Is Nothing) Then
                Me.tableWAREHOUSE.InitVars
            End If
        End If
        Me.tableREPRESENATIVE = CType(MyBase.Tables("REPRESENATIVE"),REPRESENATIVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREPRESENATIVE) Is Nothing) Then
                Me.tableREPRESENATIVE.InitVars
            End If
        End If
        Me.tableGOODSITEM = CType(MyBase.Tables("GOODSITEM"),GOODSITEMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODSITEM) Is Nothing) Then
                Me.tableGOODSITEM.InitVars
            End If
        End If
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(MyBase.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES"),GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES) Is Nothing) Then
                Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.InitVars
            End If
        End If
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = CType(MyBase.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES"),GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES) Is Nothing) Then
                Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.InitVars
            End If
        End If
        Me.tableGOODS_PACKAGES = CType(MyBase.Tables("GOODS_PACKAGES"),GOODS_PACKAGESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PACKAGES) Is Nothing) Then
                Me.tableGOODS_PACKAGES.InitVars
            End If
        End If
        Me.tableGOODS_COMMODITY = CType(MyBase.Tables("GOODS_COMMODITY"),GOODS_COMMODITYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_COMMODITY) Is Nothing) Then
                Me.tableGOODS_COMMODITY.InitVars
            End If
        End If
        Me.tableGOODS_TAXES = CType(MyBase.Tables("GOODS_TAXES"),GOODS_TAXESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_TAXES) Is Nothing) Then
                Me.tableGOODS_TAXES.InitVars
            End If
        End If
        Me.tablePOSTPONE = CType(MyBase.Tables("POSTPONE"),POSTPONEDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOSTPONE) Is Nothing) Then
                Me.tablePOSTPONE.InitVars
            End If
        End If
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = Me.Relations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")
        Me.relationGOODSITEM_GOODS_PACKAGES = Me.Relations("GOODSITEM_GOODS_PACKAGES")
        Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES = Me.Relations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES")
        Me.relationGOODSITEM_GOODS_TAXES = Me.Relations("GOODSITEM_GOODS_TAXES")
        Me.relationGOODSITEM_GOODS_COMMODITY = Me.Relations("GOODSITEM_GOODS_COMMODITY")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docEA15A"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docEA15A.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMESSAGE = New MESSAGEDataTable()
        MyBase.Tables.Add(Me.tableMESSAGE)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.tableEXPORTER = New EXPORTERDataTable()
        MyBase.Tables.Add(Me.tableEXPORTER)
        Me.tableCONSIGNEE = New CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableCONSIGNEE)
        Me.tableEXITCUSTOMSOFFICE = New EXITCUSTOMSOFFICEDataTable()
        MyBase.Tables.Add(Me.tableEXITCUSTOMSOFFICE)
        Me.tableEXPORTCUSTOMSOFFICE = New EXPORTCUSTOMSOFFICEDataTable()
        MyBase.Tables.Add(Me.tableEXPORTCUSTOMSOFFICE)
        Me.tableCONTROLRESULT = New CONTROLRESULTDataTable()
        MyBase.Tables.Add(Me.tableCONTROLRESULT)
        Me.tableDECLARANT = New DECLARANTDataTable()
        MyBase.Tables.Add(Me.tableDECLARANT)
        Me.tableWAREHOUSE = New WAREHOUSEDataTable()
        MyBase.Tables.Add(Me.tableWAREHOUSE)
        Me.tableREPRESENATIVE = New REPRESENATIVEDataTable()
        MyBase.Tables.Add(Me.tableREPRESENATIVE)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.tableGOODS_PACKAGES = New GOODS_PACKAGESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PACKAGES)
        Me.tableGOODS_COMMODITY = New GOODS_COMMODITYDataTable()
        MyBase.Tables.Add(Me.tableGOODS_COMMODITY)
        Me.tableGOODS_TAXES = New GOODS_TAXESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_TAXES)
        Me.tablePOSTPONE = New POSTPONEDataTable()
        MyBase.Tables.Add(Me.tablePOSTPONE)
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES)
        Me.relationGOODSITEM_GOODS_PACKAGES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PACKAGES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PACKAGES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PACKAGES)
        Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES)
        Me.relationGOODSITEM_GOODS_TAXES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_TAXES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_TAXES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_TAXES)
        Me.relationGOODSITEM_GOODS_COMMODITY = New Global.System.Data.DataRelation("GOODSITEM_GOODS_COMMODITY", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_COMMODITY.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_COMMODITY)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMESSAGE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEXPORTER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEXITCUSTOMSOFFICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEXPORTCUSTOMSOFFICE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONTROLRESULT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDECLARANT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWAREHOUSE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeREPRESENATIVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
End Class
