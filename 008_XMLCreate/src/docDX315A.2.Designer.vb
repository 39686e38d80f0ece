Partial Public Class docDX315A
    Inherits Global.System.Data.DataSet
    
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
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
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
        Me.tableGOODSITEM = CType(MyBase.Tables("GOODSITEM"),GOODSITEMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODSITEM) Is Nothing) Then
                Me.tableGOODSITEM.InitVars
            End If
        End If
        Me.tableCERTIFICATES = CType(MyBase.Tables("CERTIFICATES"),CERTIFICATESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCERTIFICATES) Is Nothing) Then
                Me.tableCERTIFICATES.InitVars
            End If
        End If
        Me.tablePACKAGES = CType(MyBase.Tables("PACKAGES"),PACKAGESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePACKAGES) Is Nothing) Then
                Me.tablePACKAGES.InitVars
            End If
        End If
        Me.tableVESSEL = CType(MyBase.Tables("VESSEL"),VESSELDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVESSEL) Is Nothing) Then
                Me.tableVESSEL.InitVars
            End If
        End If
        Me.tableENS = CType(MyBase.Tables("ENS"),ENSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENS) Is Nothing) Then
                Me.tableENS.InitVars
            End If
        End If
        Me.tableENSDET = CType(MyBase.Tables("ENSDET"),ENSDETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENSDET) Is Nothing) Then
                Me.tableENSDET.InitVars
            End If
        End If
        Me.tablePREVDOCS = CType(MyBase.Tables("PREVDOCS"),PREVDOCSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePREVDOCS) Is Nothing) Then
                Me.tablePREVDOCS.InitVars
            End If
        End If
        Me.tableDECLARANT = CType(MyBase.Tables("DECLARANT"),DECLARANTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDECLARANT) Is Nothing) Then
                Me.tableDECLARANT.InitVars
            End If
        End If
        Me.tableCARRIER = CType(MyBase.Tables("CARRIER"),CARRIERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARRIER) Is Nothing) Then
                Me.tableCARRIER.InitVars
            End If
        End If
        Me.tableVESSEL_HEADER = CType(MyBase.Tables("VESSEL_HEADER"),VESSEL_HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVESSEL_HEADER) Is Nothing) Then
                Me.tableVESSEL_HEADER.InitVars
            End If
        End If
        Me.tableCUSTOMS = CType(MyBase.Tables("CUSTOMS"),CUSTOMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUSTOMS) Is Nothing) Then
                Me.tableCUSTOMS.InitVars
            End If
        End If
        Me.tableWAREHOUSE = CType(MyBase.Tables("WAREHOUSE"),WAREHOUSEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWAREHOUSE) Is Nothing) Then
                Me.tableWAREHOUSE.InitVars
            End If
        End If
        Me.tableCONTACT = CType(MyBase.Tables("CONTACT"),CONTACTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTACT) Is Nothing) Then
                Me.tableCONTACT.InitVars
            End If
        End If
        Me.tableCOMMODITY = CType(MyBase.Tables("COMMODITY"),COMMODITYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMMODITY) Is Nothing) Then
                Me.tableCOMMODITY.InitVars
            End If
        End If
        Me.tableContainer = CType(MyBase.Tables("Container"),ContainerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContainer) Is Nothing) Then
                Me.tableContainer.InitVars
            End If
        End If
        Me.tableSPEMENT = CType(MyBase.Tables("SPEMENT"),SPEMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSPEMENT) Is Nothing) Then
                Me.tableSPEMENT.InitVars
            End If
        End If
        Me.tableConsignor = CType(MyBase.Tables("Consignor"),ConsignorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsignor) Is Nothing) Then
                Me.tableConsignor.InitVars
            End If
        End If
        Me.tableConsignee = CType(MyBase.Tables("Consignee"),ConsigneeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConsignee) Is Nothing) Then
                Me.tableConsignee.InitVars
            End If
        End If
        Me.relationGOODSITEM_PREVDOCS = Me.Relations("GOODSITEM_PREVDOCS")
        Me.relationGOODSITEM_PACKAGES = Me.Relations("GOODSITEM_PACKAGES")
        Me.relationGOODSITEM_VESSEL = Me.Relations("GOODSITEM_VESSEL")
        Me.relationGOODSITEM_ENS = Me.Relations("GOODSITEM_ENS")
        Me.relationENS_ENSDET = Me.Relations("ENS_ENSDET")
        Me.relationGOODSITEM_PREVDOCS1 = Me.Relations("GOODSITEM_PREVDOCS1")
        Me.relationGOODSITEM_COMMODITY = Me.Relations("GOODSITEM_COMMODITY")
        Me.relationGOODSITEM_Container = Me.Relations("GOODSITEM_Container")
        Me.relationGOODSITEM_SPEMENT = Me.Relations("GOODSITEM_SPEMENT")
        Me.relationGOODSITEM_Consignor = Me.Relations("GOODSITEM_Consignor")
        Me.relationGOODSITEM_Consignee = Me.Relations("GOODSITEM_Consignee")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docDX315A"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docDX315A.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMESSAGE = New MESSAGEDataTable()
        MyBase.Tables.Add(Me.tableMESSAGE)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableCERTIFICATES = New CERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableCERTIFICATES)
        Me.tablePACKAGES = New PACKAGESDataTable()
        MyBase.Tables.Add(Me.tablePACKAGES)
        Me.tableVESSEL = New VESSELDataTable()
        MyBase.Tables.Add(Me.tableVESSEL)
        Me.tableENS = New ENSDataTable()
        MyBase.Tables.Add(Me.tableENS)
        Me.tableENSDET = New ENSDETDataTable()
        MyBase.Tables.Add(Me.tableENSDET)
        Me.tablePREVDOCS = New PREVDOCSDataTable()
        MyBase.Tables.Add(Me.tablePREVDOCS)
        Me.tableDECLARANT = New DECLARANTDataTable()
        MyBase.Tables.Add(Me.tableDECLARANT)
        Me.tableCARRIER = New CARRIERDataTable()
        MyBase.Tables.Add(Me.tableCARRIER)
        Me.tableVESSEL_HEADER = New VESSEL_HEADERDataTable()
        MyBase.Tables.Add(Me.tableVESSEL_HEADER)
        Me.tableCUSTOMS = New CUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableCUSTOMS)
        Me.tableWAREHOUSE = New WAREHOUSEDataTable()
        MyBase.Tables.Add(Me.tableWAREHOUSE)
        Me.tableCONTACT = New CONTACTDataTable()
        MyBase.Tables.Add(Me.tableCONTACT)
        Me.tableCOMMODITY = New COMMODITYDataTable()
        MyBase.Tables.Add(Me.tableCOMMODITY)
        Me.tableContainer = New ContainerDataTable()
        MyBase.Tables.Add(Me.tableContainer)
        Me.tableSPEMENT = New SPEMENTDataTable()
        MyBase.Tables.Add(Me.tableSPEMENT)
        Me.tableConsignor = New ConsignorDataTable()
        MyBase.Tables.Add(Me.tableConsignor)
        Me.tableConsignee = New ConsigneeDataTable()
        MyBase.Tables.Add(Me.tableConsignee)
        Me.relationGOODSITEM_PREVDOCS = New Global.System.Data.DataRelation("GOODSITEM_PREVDOCS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableCERTIFICATES.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PREVDOCS)
        Me.relationGOODSITEM_PACKAGES = New Global.System.Data.DataRelation("GOODSITEM_PACKAGES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tablePACKAGES.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PACKAGES)
        Me.relationGOODSITEM_VESSEL = New Global.System.Data.DataRelation("GOODSITEM_VESSEL", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableVESSEL.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_VESSEL)
        Me.relationGOODSITEM_ENS = New Global.System.Data.DataRelation("GOODSITEM_ENS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableENS.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_ENS)
        Me.relationENS_ENSDET = New Global.System.Data.DataRelation("ENS_ENSDET", New Global.System.Data.DataColumn() {Me.tableENS.GIDColumn, Me.tableENS.DIDColumn}, New Global.System.Data.DataColumn() {Me.tableENSDET.GIDColumn, Me.tableENSDET.DIDColumn}, false)
        Me.Relations.Add(Me.relationENS_ENSDET)
        Me.relationGOODSITEM_PREVDOCS1 = New Global.System.Data.DataRelation("GOODSITEM_PREVDOCS1", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tablePREVDOCS.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_PREVDOCS1)
        Me.relationGOODSITEM_COMMODITY = New Global.System.Data.DataRelation("GOODSITEM_COMMODITY", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableCOMMODITY.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_COMMODITY)
        Me.relationGOODSITEM_Container = New Global.System.Data.DataRelation("GOODSITEM_Container", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableContainer.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_Container)
        Me.relationGOODSITEM_SPEMENT = New Global.System.Data.DataRelation("GOODSITEM_SPEMENT", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableSPEMENT.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_SPEMENT)
        Me.relationGOODSITEM_Consignor = New Global.System.Data.DataRelation("GOODSITEM_Consignor", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableConsignor.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_Consignor)
        Me.relationGOODSITEM_Consignee = New Global.System.Data.DataRelation("GOODSITEM_Consignee", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.GIDColumn}, New Global.System.Data.DataColumn() {Me.tableConsignee.GIDColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_Consignee)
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
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCERTIFICATES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePACKAGES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVESSEL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeENS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeENSDET() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePREVDOCS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDECLARANT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCARRIER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVESSEL_HEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeWAREHOUSE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONTACT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCOMMODITY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContainer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSPEMENT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConsignor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConsignee() As Boolean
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
        Dim ds As docDX315A = New docDX315A()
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
    Partial Public Class MESSAGEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMesSenMES3 As Global.System.Data.DataColumn
        
        Private columnMesRecMES6 As Global.System.Data.DataColumn
        
        Private columnDatOfPreMES9 As Global.System.Data.DataColumn
        
        Private columnTimOfPreMES10 As Global.System.Data.DataColumn
        
        Private columnTesIndMES18 As Global.System.Data.DataColumn
        
        Private columnMesIdeMES19 As Global.System.Data.DataColumn
        
        Private columnMesTypMES20 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MESSAGE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowChanging As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowChanged As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowDeleting As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowDeleted As MESSAGERowChangeEventHandler
        
    End Class
    
End Class
