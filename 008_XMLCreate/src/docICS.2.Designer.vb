Partial Public Class docICS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
        Me.InitVars(True)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMessage = CType(MyBase.Tables("MESSAGE"),MessageDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMessage) Is Nothing) Then
                Me.tableMessage.InitVars
            End If
        End If
        Me.tableHEADER = CType(MyBase.Tables("HEADER"),HEADERDataTable)
        If (initTable = True) Then
            If (Not (Me.tableHEADER) Is Nothing) Then
                Me.tableHEADER.InitVars
            End If
        End If
        Me.tableConsignor = CType(MyBase.Tables("CONSIGNOR"),ConsignorDataTable)
        If (initTable = True) Then
            If (Not (Me.tableConsignor) Is Nothing) Then
                Me.tableConsignor.InitVars
            End If
        End If
        Me.tableCONSIGNEE = CType(MyBase.Tables("CONSIGNEE"),CONSIGNEEDataTable)
        If (initTable = True) Then
            If (Not (Me.tableCONSIGNEE) Is Nothing) Then
                Me.tableCONSIGNEE.InitVars
            End If
        End If
        Me.tableNOTIFYPARTY = CType(MyBase.Tables("NOTIFYPARTY"),NOTIFYPARTYDataTable)
        If (initTable = True) Then
            If (Not (Me.tableNOTIFYPARTY) Is Nothing) Then
                Me.tableNOTIFYPARTY.InitVars
            End If
        End If
        Me.tableGOODSITEM = CType(MyBase.Tables("GOODSITEM"),GOODSITEMDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODSITEM) Is Nothing) Then
                Me.tableGOODSITEM.InitVars
            End If
        End If
        Me.tableGOODS_CERTIFICATES = CType(MyBase.Tables("GOODS_CERTIFICATES"),GOODS_CERTIFICATESDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_CERTIFICATES) Is Nothing) Then
                Me.tableGOODS_CERTIFICATES.InitVars
            End If
        End If
        Me.tableGOODS_SPECIALMENTIONS = CType(MyBase.Tables("GOODS_SPECIALMENTIONS"),GOODS_SPECIALMENTIONSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_SPECIALMENTIONS) Is Nothing) Then
                Me.tableGOODS_SPECIALMENTIONS.InitVars
            End If
        End If
        Me.tableGOODS_CONSIGNOR = CType(MyBase.Tables("GOODS_CONSIGNOR"),GOODS_CONSIGNORDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_CONSIGNOR) Is Nothing) Then
                Me.tableGOODS_CONSIGNOR.InitVars
            End If
        End If
        Me.tableGOODS_COMMODITY = CType(MyBase.Tables("GOODS_COMMODITY"),GOODS_COMMODITYDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_COMMODITY) Is Nothing) Then
                Me.tableGOODS_COMMODITY.InitVars
            End If
        End If
        Me.tableGOODS_CONSIGNEE = CType(MyBase.Tables("GOODS_CONSIGNEE"),GOODS_CONSIGNEEDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_CONSIGNEE) Is Nothing) Then
                Me.tableGOODS_CONSIGNEE.InitVars
            End If
        End If
        Me.tableGOODS_CONTAINERS = CType(MyBase.Tables("GOODS_CONTAINERS"),GOODS_CONTAINERSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_CONTAINERS) Is Nothing) Then
                Me.tableGOODS_CONTAINERS.InitVars
            End If
        End If
        Me.tableGOODS_MEANSOFTRANSPORT = CType(MyBase.Tables("GOODS_MEANSOFTRANSPORT"),GOODS_MEANSOFTRANSPORTDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_MEANSOFTRANSPORT) Is Nothing) Then
                Me.tableGOODS_MEANSOFTRANSPORT.InitVars
            End If
        End If
        Me.tableGOODS_PACKAGES = CType(MyBase.Tables("GOODS_PACKAGES"),GOODS_PACKAGESDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_PACKAGES) Is Nothing) Then
                Me.tableGOODS_PACKAGES.InitVars
            End If
        End If
        Me.tableGOODS_NOTIFY = CType(MyBase.Tables("GOODS_NOTIFY"),GOODS_NOTIFYDataTable)
        If (initTable = True) Then
            If (Not (Me.tableGOODS_NOTIFY) Is Nothing) Then
                Me.tableGOODS_NOTIFY.InitVars
            End If
        End If
        Me.tableITINERARY = CType(MyBase.Tables("ITINERARY"),ITINERARYDataTable)
        If (initTable = True) Then
            If (Not (Me.tableITINERARY) Is Nothing) Then
                Me.tableITINERARY.InitVars
            End If
        End If
        Me.tableLODGINGCUSTOMS = CType(MyBase.Tables("LODGINGCUSTOMS"),LODGINGCUSTOMSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLODGINGCUSTOMS) Is Nothing) Then
                Me.tableLODGINGCUSTOMS.InitVars
            End If
        End If
        Me.tableREPRESENTATIVE = CType(MyBase.Tables("REPRESENTATIVE"),REPRESENTATIVEDataTable)
        If (initTable = True) Then
            If (Not (Me.tableREPRESENTATIVE) Is Nothing) Then
                Me.tableREPRESENTATIVE.InitVars
            End If
        End If
        Me.tableLODGINGPERSON = CType(MyBase.Tables("LODGINGPERSON"),LODGINGPERSONDataTable)
        If (initTable = True) Then
            If (Not (Me.tableLODGINGPERSON) Is Nothing) Then
                Me.tableLODGINGPERSON.InitVars
            End If
        End If
        Me.tableSEALSID = CType(MyBase.Tables("SEALSID"),SEALSIDDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSEALSID) Is Nothing) Then
                Me.tableSEALSID.InitVars
            End If
        End If
        Me.tableFIRSTENTRYCUSTOMS = CType(MyBase.Tables("FIRSTENTRYCUSTOMS"),FIRSTENTRYCUSTOMSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFIRSTENTRYCUSTOMS) Is Nothing) Then
                Me.tableFIRSTENTRYCUSTOMS.InitVars
            End If
        End If
        Me.tableSUBSEQUENTCUSTOMS = CType(MyBase.Tables("SUBSEQUENTCUSTOMS"),SUBSEQUENTCUSTOMSDataTable)
        If (initTable = True) Then
            If (Not (Me.tableSUBSEQUENTCUSTOMS) Is Nothing) Then
                Me.tableSUBSEQUENTCUSTOMS.InitVars
            End If
        End If
        Me.tableENTRYCARRIER = CType(MyBase.Tables("ENTRYCARRIER"),ENTRYCARRIERDataTable)
        If (initTable = True) Then
            If (Not (Me.tableENTRYCARRIER) Is Nothing) Then
                Me.tableENTRYCARRIER.InitVars
            End If
        End If
        Me.relationGOODSITEM_GOODS_CERTIFICATES = Me.Relations("GOODSITEM_GOODS_CERTIFICATES")
        Me.relationGOODSITEM_GOODS_SPECIALMENTIONS = Me.Relations("GOODSITEM_GOODS_SPECIALMENTIONS")
        Me.relationGOODSITEM_GOODS_CONSIGNOR = Me.Relations("GOODSITEM_GOODS_CONSIGNOR")
        Me.relationGOODSITEM_GOODS_COMMODITY = Me.Relations("GOODSITEM_GOODS_COMMODITY")
        Me.relationGOODSITEM_GOODS_CONSIGNEE = Me.Relations("GOODSITEM_GOODS_CONSIGNEE")
        Me.relationGOODSITEM_GOODS_CONTAINERS = Me.Relations("GOODSITEM_GOODS_CONTAINERS")
        Me.relationGOODSITEM_GOODS_MEANSOFTRANSPORT = Me.Relations("GOODSITEM_GOODS_MEANSOFTRANSPORT")
        Me.relationGOODSITEM_GOODS_NOTIFY = Me.Relations("GOODSITEM_GOODS_NOTIFY")
        Me.relationGOODSITEM_GOODS_PACKAGES = Me.Relations("GOODSITEM_GOODS_PACKAGES")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "docICS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/docICS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMessage = New MessageDataTable()
        MyBase.Tables.Add(Me.tableMessage)
        Me.tableHEADER = New HEADERDataTable()
        MyBase.Tables.Add(Me.tableHEADER)
        Me.tableConsignor = New ConsignorDataTable()
        MyBase.Tables.Add(Me.tableConsignor)
        Me.tableCONSIGNEE = New CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableCONSIGNEE)
        Me.tableNOTIFYPARTY = New NOTIFYPARTYDataTable()
        MyBase.Tables.Add(Me.tableNOTIFYPARTY)
        Me.tableGOODSITEM = New GOODSITEMDataTable()
        MyBase.Tables.Add(Me.tableGOODSITEM)
        Me.tableGOODS_CERTIFICATES = New GOODS_CERTIFICATESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CERTIFICATES)
        Me.tableGOODS_SPECIALMENTIONS = New GOODS_SPECIALMENTIONSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_SPECIALMENTIONS)
        Me.tableGOODS_CONSIGNOR = New GOODS_CONSIGNORDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONSIGNOR)
        Me.tableGOODS_COMMODITY = New GOODS_COMMODITYDataTable()
        MyBase.Tables.Add(Me.tableGOODS_COMMODITY)
        Me.tableGOODS_CONSIGNEE = New GOODS_CONSIGNEEDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONSIGNEE)
        Me.tableGOODS_CONTAINERS = New GOODS_CONTAINERSDataTable()
        MyBase.Tables.Add(Me.tableGOODS_CONTAINERS)
        Me.tableGOODS_MEANSOFTRANSPORT = New GOODS_MEANSOFTRANSPORTDataTable()
        MyBase.Tables.Add(Me.tableGOODS_MEANSOFTRANSPORT)
        Me.tableGOODS_PACKAGES = New GOODS_PACKAGESDataTable()
        MyBase.Tables.Add(Me.tableGOODS_PACKAGES)
        Me.tableGOODS_NOTIFY = New GOODS_NOTIFYDataTable()
        MyBase.Tables.Add(Me.tableGOODS_NOTIFY)
        Me.tableITINERARY = New ITINERARYDataTable()
        MyBase.Tables.Add(Me.tableITINERARY)
        Me.tableLODGINGCUSTOMS = New LODGINGCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableLODGINGCUSTOMS)
        Me.tableREPRESENTATIVE = New REPRESENTATIVEDataTable()
        MyBase.Tables.Add(Me.tableREPRESENTATIVE)
        Me.tableLODGINGPERSON = New LODGINGPERSONDataTable()
        MyBase.Tables.Add(Me.tableLODGINGPERSON)
        Me.tableSEALSID = New SEALSIDDataTable()
        MyBase.Tables.Add(Me.tableSEALSID)
        Me.tableFIRSTENTRYCUSTOMS = New FIRSTENTRYCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableFIRSTENTRYCUSTOMS)
        Me.tableSUBSEQUENTCUSTOMS = New SUBSEQUENTCUSTOMSDataTable()
        MyBase.Tables.Add(Me.tableSUBSEQUENTCUSTOMS)
        Me.tableENTRYCARRIER = New ENTRYCARRIERDataTable()
        MyBase.Tables.Add(Me.tableENTRYCARRIER)
        Me.relationGOODSITEM_GOODS_CERTIFICATES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_CERTIFICATES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CERTIFICATES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_CERTIFICATES)
        Me.relationGOODSITEM_GOODS_SPECIALMENTIONS = New Global.System.Data.DataRelation("GOODSITEM_GOODS_SPECIALMENTIONS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_SPECIALMENTIONS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_SPECIALMENTIONS)
        Me.relationGOODSITEM_GOODS_CONSIGNOR = New Global.System.Data.DataRelation("GOODSITEM_GOODS_CONSIGNOR", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONSIGNOR.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_CONSIGNOR)
        Me.relationGOODSITEM_GOODS_COMMODITY = New Global.System.Data.DataRelation("GOODSITEM_GOODS_COMMODITY", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_COMMODITY.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_COMMODITY)
        Me.relationGOODSITEM_GOODS_CONSIGNEE = New Global.System.Data.DataRelation("GOODSITEM_GOODS_CONSIGNEE", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONSIGNEE.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_CONSIGNEE)
        Me.relationGOODSITEM_GOODS_CONTAINERS = New Global.System.Data.DataRelation("GOODSITEM_GOODS_CONTAINERS", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_CONTAINERS.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_CONTAINERS)
        Me.relationGOODSITEM_GOODS_MEANSOFTRANSPORT = New Global.System.Data.DataRelation("GOODSITEM_GOODS_MEANSOFTRANSPORT", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_MEANSOFTRANSPORT.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_MEANSOFTRANSPORT)
        Me.relationGOODSITEM_GOODS_NOTIFY = New Global.System.Data.DataRelation("GOODSITEM_GOODS_NOTIFY", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_NOTIFY.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_NOTIFY)
        Me.relationGOODSITEM_GOODS_PACKAGES = New Global.System.Data.DataRelation("GOODSITEM_GOODS_PACKAGES", New Global.System.Data.DataColumn() {Me.tableGOODSITEM.ItemNumberColumn}, New Global.System.Data.DataColumn() {Me.tableGOODS_PACKAGES.ItemNumberColumn}, false)
        Me.Relations.Add(Me.relationGOODSITEM_GOODS_PACKAGES)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMessage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHEADER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeConsignor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNOTIFYPARTY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODSITEM() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CERTIFICATES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_SPECIALMENTIONS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CONSIGNOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_COMMODITY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CONSIGNEE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_CONTAINERS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_MEANSOFTRANSPORT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_PACKAGES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGOODS_NOTIFY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeITINERARY() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLODGINGCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeREPRESENTATIVE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLODGINGPERSON() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSEALSID() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFIRSTENTRYCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSUBSEQUENTCUSTOMS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeENTRYCARRIER() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
