Partial Public Class docID15A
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
            If (Not (ds.Tables("EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New CONSIGNEEDataTable(ds.Tables("CONSIGNEE")))
            End If
            If (Not (ds.Tables("IMPORTCUSTOMSOFFICE")) Is Nothing) Then
                MyBase.Tables.Add(New IMPORTCUSTOMSOFFICEDataTable(ds.Tables("IMPORTCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("ENTRYCUSTOMSOFFICE")) Is Nothing) Then
                MyBase.Tables.Add(New ENTRYCUSTOMSOFFICEDataTable(ds.Tables("ENTRYCUSTOMSOFFICE")))
            End If
            If (Not (ds.Tables("CONTROLRESULT")) Is Nothing) Then
                MyBase.Tables.Add(New CONTROLRESULTDataTable(ds.Tables("CONTROLRESULT")))
            End If
            If (Not (ds.Tables("SEALSID")) Is Nothing) Then
                MyBase.Tables.Add(New SEALSIDDataTable(ds.Tables("SEALSID")))
            End If
            If (Not (ds.Tables("SEALSINFO")) Is Nothing) Then
                MyBase.Tables.Add(New SEALSINFODataTable(ds.Tables("SEALSINFO")))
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
            If (Not (ds.Tables("GOODS_SPECIALMENTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_SPECIALMENTIONSDataTable(ds.Tables("GOODS_SPECIALMENTIONS")))
            End If
            If (Not (ds.Tables("GOODS_EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_EXPORTERDataTable(ds.Tables("GOODS_EXPORTER")))
            End If
            If (Not (ds.Tables("GOODS_CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONSIGNEEDataTable(ds.Tables("GOODS_CONSIGNEE")))
            End If
            If (Not (ds.Tables("GOODS_COMMODITY")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_COMMODITYDataTable(ds.Tables("GOODS_COMMODITY")))
            End If
            If (Not (ds.Tables("GOODS_TAXES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_TAXESDataTable(ds.Tables("GOODS_TAXES")))
            End If
            If (Not (ds.Tables("GOODS_CONTAINERS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONTAINERSDataTable(ds.Tables("GOODS_CONTAINERS")))
            End If
            If (Not (ds.Tables("GOODS_PACKAGES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PACKAGESDataTable(ds.Tables("GOODS_PACKAGES")))
            End If
            If (Not (ds.Tables("ITINERARY")) Is Nothing) Then
                MyBase.Tables.Add(New ITINERARYDataTable(ds.Tables("ITINERARY")))
            End If
            If (Not (ds.Tables("DECLARANT")) Is Nothing) Then
                MyBase.Tables.Add(New DECLARANTDataTable(ds.Tables("DECLARANT")))
            End If
            If (Not (ds.Tables("TERMS")) Is Nothing) Then
                MyBase.Tables.Add(New TERMSDataTable(ds.Tables("TERMS")))
            End If
            If (Not (ds.Tables("TRANSACTION")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSACTIONDataTable(ds.Tables("TRANSACTION")))
            End If
            If (Not (ds.Tables("Goods_Warehouse")) Is Nothing) Then
                MyBase.Tables.Add(New Goods_WarehouseDataTable(ds.Tables("Goods_Warehouse")))
            End If
            If (Not (ds.Tables("Goods_Vehicles")) Is Nothing) Then
                MyBase.Tables.Add(New Goods_VehiclesDataTable(ds.Tables("Goods_Vehicles")))
            End If
            If (Not (ds.Tables("GOODS_POSTPONE")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_POSTPONEDataTable(ds.Tables("GOODS_POSTPONE")))
            End If
            If (Not (ds.Tables("GOODS_Relief")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_ReliefDataTable(ds.Tables("GOODS_Relief")))
            End If
            If (Not (ds.Tables("REPRESENATIVE")) Is Nothing) Then
                MyBase.Tables.Add(New REPRESENATIVEDataTable(ds.Tables("REPRESENATIVE")))
            End If
            If (Not (ds.Tables("Goods_SupUnits")) Is Nothing) Then
                MyBase.Tables.Add(New Goods_SupUnitsDataTable(ds.Tables("Goods_SupUnits")))
            End If
            If (Not (ds.Tables("GOODS_GUARANTEES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_GUARANTEESDataTable(ds.Tables("GOODS_GUARANTEES")))
            End If
            If (Not (ds.Tables("HEADER")) Is Nothing) Then
                MyBase.Tables.Add(New HEADERDataTable(ds.Tables("HEADER")))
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
        Me.tableIMPORTCUSTOMSOFFICE = CType(MyBase.Tables("IMPORTCUSTOMSOFFICE"),IMPORTCUSTOMSOFFICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableIMPORTCUSTOMSOFFICE) Is Nothing) Then
                Me.tableIMPORTCUSTOMSOFFICE.InitVars
            End If
        End If
        Me.tableENTRYCUSTOMSOFFICE = CType(MyBase.Tables("ENTRYCUSTOMSOFFICE"),ENTRYCUSTOMSOFFICEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableENTRYCUSTOMSOFFICE) Is Nothing) Then
                Me.tableENTRYCUSTOMSOFFICE.InitVars
            End If
        End If
        Me.tableCONTROLRESULT = CType(MyBase.Tables("CONTROLRESULT"),CONTROLRESULTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTROLRESULT) Is Nothing) Then
                Me.tableCONTROLRESULT.InitVars
            End If
        End If
        Me.tableSEALSID = CType(MyBase.Tables("SEALSID"),SEALSIDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEALSID) Is Nothing) Then
                Me.tableSEALSID.InitVars
            End If
        End If
        Me.tableSEALSINFO = CType(MyBase.Tables("SEALSINFO"),SEALSINFODataTable)
        If (initTable = true) Then
            If (Not (Me.tableSEALSINFO) Is Nothing) Then
                Me.tableSEALSINFO.InitVars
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
        Me.tableGOODS_SPECIALMENTIONS = CType(MyBase.Tables("GOODS_SPECIALMENTIONS"),GOODS_SPECIALMENTIONSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_SPECIALMENTIONS) Is Nothing) Then
                Me.tableGOODS_SPECIALMENTIONS.InitVars
            End If
        End If
        Me.tableGOODS_EXPORTER = CType(MyBase.Tables("GOODS_EXPORTER"),GOODS_EXPORTERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_EXPORTER) Is Nothing) Then
                Me.tableGOODS_EXPORTER.InitVars
            End If
        End If
        Me.tableGOODS_CONSIGNEE = CType(MyBase.Tables("GOODS_CONSIGNEE"),GOODS_CONSIGNEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_CONSIGNEE) Is Nothing) Then
                Me.tableGOODS_CONSIGNEE.InitVars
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
        Me.tableGOODS_CONTAINERS = CType(MyBase.Tables("GOODS_CONTAINERS"),GOODS_CONTAINERSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_CONTAINERS) Is Nothing) Then
                Me.tableGOODS_CONTAINERS.InitVars
            End If
        End If
        Me.tableGOODS_PACKAGES = CType(MyBase.Tables("GOODS_PACKAGES"),GOODS_PACKAGESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PACKAGES) Is Nothing) Then
                Me.tableGOODS_PACKAGES.InitVars
            End If
        End If
        Me.tableITINERARY = CType(MyBase.Tables("ITINERARY"),ITINERARYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableITINERARY) Is Nothing) Then
                Me.tableITINERARY.InitVars
            End If
        End If
        Me.tableDECLARANT = CType(MyBase.Tables("DECLARANT"),DECLARANTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDECLARANT) Is Nothing) Then
                Me.tableDECLARANT.InitVars
            End If
        End If
        Me.tableTERMS = CType(MyBase.Tables("TERMS"),TERMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTERMS) Is Nothing) Then
                Me.tableTERMS.InitVars
            End If
        End If
        Me.tableTRANSACTION = CType(MyBase.Tables("TRANSACTION"),TRANSACTIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRANSACTION) Is Nothing) Then
                Me.tableTRANSACTION.InitVars
            End If
        End If
        Me.tableGoods_Warehouse = CType(MyBase.Tables("Goods_Warehouse"),Goods_WarehouseDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGoods_Warehouse) Is Nothing) Then
                Me.tableGoods_Warehouse.InitVars
            End If
        End If
        Me.tableGoods_Vehicles = CType(MyBase.Tables("Goods_Vehicles"),Goods_VehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGoods_Vehicles) Is Nothing) Then
                Me.tableGoods_Vehicles.InitVars
            End If
        End If
        Me.tableGOODS_POSTPONE = CType(MyBase.Tables("GOODS_POSTPONE"),GOODS_POSTPONEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_POSTPONE) Is Nothing) Then
                Me.tableGOODS_POSTPONE.InitVars
            End If
        End If
        Me.tableGOODS_Relief = CType(MyBase.Tables("GOODS_Relief"),GOODS_ReliefDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_Relief) Is Nothing) Then
                Me.tableGOODS_Relief.InitVars
            End If
        End If
        Me.tableREPRESENATIVE = CType(MyBase.Tables("REPRESENATIVE"),REPRESENATIVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREPRESENATIVE) Is Nothing) Then
                Me.tableREPRESENATIVE.InitVars
            End If
        End If
        Me.tableGoods_SupUnits = CType(MyBase.Tables("Goods_SupUnits"),Goods_SupUnitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGoods_SupUnits) Is Nothing) Then
                Me.tableGoods_SupUnits.InitVars
            End If
        End If
        Me.tableGOODS_GUARANTEES = CType(MyBase.Tables("GOODS_GUARANTEES"),GOODS_GUARANTEESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_GUARANTEES) Is Nothing) Then
                Me.tableGOODS_GUARANTEES.InitVars
            End If
        End If
        Me.tableHEADER = CType(MyBase.Tables("HEADER"),HEADERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHEADER) Is Nothing) Then
                Me.tableHEADER.InitVars
            End If
        End If
        Me.relationSEALSINFO_SEALSID = Me.Relations("SEALSINFO_SEALSID")
        Me.relationGOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES = Me.Relations("GOODSITEM_PREVIOUSADMINISTRATIVEREFERENCES")
        Me.relationGOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES = Me.Relations("GOODSITEM_PRODUCEDDOCUMENTSCERTIFICATES")
        Me.relationGOODSITEM_SPECIALMENTIONS = Me.Relations("GOODSITEM_SPECIALMENTIONS")
        Me.relationGOODSITEM_ITEMEXPORTER = Me.Relations("GOODSITEM_ITEMEXPORTER")
        Me.relationGOODSITEM_ITEMCONSIGNEE = Me.Relations("GOODSITEM_ITEMCONSIGNEE")
        Me.relationGOODSITEM_COMMODITY = Me.Relations("GOODSITEM_COMMODITY")
        Me.relationGOODSITEM_TAXES = Me.Relations("GOODSITEM_TAXES")
        Me.relationGOODSITEM_CONTAINERS = Me.Relations("GOODSITEM_CONTAINERS")
        Me.relationGOODSITEM_PACKAGES = Me.Relations("GOODSITEM_PACKAGES")
        Me.relationGOODSITEM_VEHDET = Me.Relations("GOODSITEM_VEHDET")
        Me.relationGOODSITEM_GOODS_POSTPONE = Me.Relations("GOODSITEM_GOODS_POSTPONE")
        Me.relationGOODSITEM_GOODS_Relief = Me.Relations("GOODSITEM_GOODS_Relief")
        Me.relationGOODSITEM_WAREHOUSE = Me.Relations("GOODSITEM_WAREHOUSE")
        Me.relationGOODSITEM_Goods_SupUnits = Me.Relations("GOODSITEM_Goods_SupUnits")
        Me.relationGOODSITEM_GOODS_GUARANTEES = Me.Relations("GOODSITEM_GOODS_GUARANTEES")
    End Sub
    
End Class
