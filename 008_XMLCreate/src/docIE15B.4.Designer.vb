Partial Public Class docIE15B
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
            If (Not (ds.Tables("PRINCIPAL")) Is Nothing) Then
                MyBase.Tables.Add(New PRINCIPALDataTable(ds.Tables("PRINCIPAL")))
            End If
            If (Not (ds.Tables("DEPCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New DEPCUSTOMSDataTable(ds.Tables("DEPCUSTOMS")))
            End If
            If (Not (ds.Tables("TRANSITCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New TRANSITCUSTOMSDataTable(ds.Tables("TRANSITCUSTOMS")))
            End If
            If (Not (ds.Tables("DESTCUSTOMS")) Is Nothing) Then
                MyBase.Tables.Add(New DESTCUSTOMSDataTable(ds.Tables("DESTCUSTOMS")))
            End If
            If (Not (ds.Tables("GUARANTEETYPES")) Is Nothing) Then
                MyBase.Tables.Add(New GUARANTEETYPESDataTable(ds.Tables("GUARANTEETYPES")))
            End If
            If (Not (ds.Tables("GUARANTEES")) Is Nothing) Then
                MyBase.Tables.Add(New GUARANTEESDataTable(ds.Tables("GUARANTEES")))
            End If
            If (Not (ds.Tables("GuaranteesNonValidCountries")) Is Nothing) Then
                MyBase.Tables.Add(New GuaranteesNonValidCountriesDataTable(ds.Tables("GuaranteesNonValidCountries")))
            End If
            If (Not (ds.Tables("SEALSID")) Is Nothing) Then
                MyBase.Tables.Add(New SEALSIDDataTable(ds.Tables("SEALSID")))
            End If
            If (Not (ds.Tables("SEALSINFO")) Is Nothing) Then
                MyBase.Tables.Add(New SEALSINFODataTable(ds.Tables("SEALSINFO")))
            End If
            If (Not (ds.Tables("CONTROLRESULT")) Is Nothing) Then
                MyBase.Tables.Add(New CONTROLRESULTDataTable(ds.Tables("CONTROLRESULT")))
            End If
            If (Not (ds.Tables("EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTERDataTable(ds.Tables("EXPORTER")))
            End If
            If (Not (ds.Tables("CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New CONSIGNEEDataTable(ds.Tables("CONSIGNEE")))
            End If
            If (Not (ds.Tables("ITINERARY")) Is Nothing) Then
                MyBase.Tables.Add(New ITINERARYDataTable(ds.Tables("ITINERARY")))
            End If
            If (Not (ds.Tables("GOODSITEM")) Is Nothing) Then
                MyBase.Tables.Add(New GOODSITEMDataTable(ds.Tables("GOODSITEM")))
            End If
            If (Not (ds.Tables("GOODS_CONSIGNEE")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONSIGNEEDataTable(ds.Tables("GOODS_CONSIGNEE")))
            End If
            If (Not (ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable(ds.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES")))
            End If
            If (Not (ds.Tables("GOODS_SPECIALMENTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_SPECIALMENTIONSDataTable(ds.Tables("GOODS_SPECIALMENTIONS")))
            End If
            If (Not (ds.Tables("GOODS_EXPORTER")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_EXPORTERDataTable(ds.Tables("GOODS_EXPORTER")))
            End If
            If (Not (ds.Tables("GOODS_CONTAINERS")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_CONTAINERSDataTable(ds.Tables("GOODS_CONTAINERS")))
            End If
            If (Not (ds.Tables("GOODS_PACKAGES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PACKAGESDataTable(ds.Tables("GOODS_PACKAGES")))
            End If
            If (Not (ds.Tables("REPRESENATIVE")) Is Nothing) Then
                MyBase.Tables.Add(New REPRESENATIVEDataTable(ds.Tables("REPRESENATIVE")))
            End If
            If (Not (ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")) Is Nothing) Then
                MyBase.Tables.Add(New GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable(ds.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES")))
            End If
            If (Not (ds.Tables("SGICodes")) Is Nothing) Then
                MyBase.Tables.Add(New SGICodesDataTable(ds.Tables("SGICodes")))
            End If
            If (Not (ds.Tables("AuthConsignee")) Is Nothing) Then
                MyBase.Tables.Add(New AuthConsigneeDataTable(ds.Tables("AuthConsignee")))
            End If
            If (Not (ds.Tables("EXPORTER_SEC")) Is Nothing) Then
                MyBase.Tables.Add(New EXPORTER_SECDataTable(ds.Tables("EXPORTER_SEC")))
            End If
            If (Not (ds.Tables("CONSIGNEE_SEC")) Is Nothing) Then
                MyBase.Tables.Add(New CONSIGNEE_SECDataTable(ds.Tables("CONSIGNEE_SEC")))
            End If
            If (Not (ds.Tables("CARRIER")) Is Nothing) Then
                MyBase.Tables.Add(New CARRIERDataTable(ds.Tables("CARRIER")))
            End If
            If (Not (ds.Tables("GUARANTEENONVALIDEC")) Is Nothing) Then
                MyBase.Tables.Add(New GUARANTEENONVALIDECDataTable(ds.Tables("GUARANTEENONVALIDEC")))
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
        Me.tablePRINCIPAL = CType(MyBase.Tables("PRINCIPAL"),PRINCIPALDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRINCIPAL) Is Nothing) Then
                Me.tablePRINCIPAL.InitVars
            End If
        End If
        Me.tableDEPCUSTOMS = CType(MyBase.Tables("DEPCUSTOMS"),DEPCUSTOMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDEPCUSTOMS) Is Nothing) Then
                Me.tableDEPCUSTOMS.InitVars
            End If
        End If
        Me.tableTRANSITCUSTOMS = CType(MyBase.Tables("TRANSITCUSTOMS"),TRANSITCUSTOMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRANSITCUSTOMS) Is Nothing) Then
                Me.tableTRANSITCUSTOMS.InitVars
            End If
        End If
        Me.tableDESTCUSTOMS = CType(MyBase.Tables("DESTCUSTOMS"),DESTCUSTOMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDESTCUSTOMS) Is Nothing) Then
                Me.tableDESTCUSTOMS.InitVars
            End If
        End If
        Me.tableGUARANTEETYPES = CType(MyBase.Tables("GUARANTEETYPES"),GUARANTEETYPESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGUARANTEETYPES) Is Nothing) Then
                Me.tableGUARANTEETYPES.InitVars
            End If
        End If
        Me.tableGUARANTEES = CType(MyBase.Tables("GUARANTEES"),GUARANTEESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGUARANTEES) Is Nothing) Then
                Me.tableGUARANTEES.InitVars
            End If
        End If
        Me.tableGuaranteesNonValidCountries = CType(MyBase.Tables("GuaranteesNonValidCountries"),GuaranteesNonValidCountriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGuaranteesNonValidCountries) Is Nothing) Then
                Me.tableGuaranteesNonValidCountries.InitVars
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
        Me.tableCONTROLRESULT = CType(MyBase.Tables("CONTROLRESULT"),CONTROLRESULTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONTROLRESULT) Is Nothing) Then
                Me.tableCONTROLRESULT.InitVars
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
        Me.tableITINERARY = CType(MyBase.Tables("ITINERARY"),ITINERARYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableITINERARY) Is Nothing) Then
                Me.tableITINERARY.InitVars
            End If
        End If
        Me.tableGOODSITEM = CType(MyBase.Tables("GOODSITEM"),GOODSITEMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODSITEM) Is Nothing) Then
                Me.tableGOODSITEM.InitVars
            End If
        End If
        Me.tableGOODS_CONSIGNEE = CType(MyBase.Tables("GOODS_CONSIGNEE"),GOODS_CONSIGNEEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_CONSIGNEE) Is Nothing) Then
                Me.tableGOODS_CONSIGNEE.InitVars
            End If
        End If
        Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES = CType(MyBase.Tables("GOODS_PREVIOUSADMINISTRATIVEREFERENCES"),GOODS_PREVIOUSADMINISTRATIVEREFERENCESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES) Is Nothing) Then
                Me.tableGOODS_PREVIOUSADMINISTRATIVEREFERENCES.InitVars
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
        Me.tableREPRESENATIVE = CType(MyBase.Tables("REPRESENATIVE"),REPRESENATIVEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREPRESENATIVE) Is Nothing) Then
                Me.tableREPRESENATIVE.InitVars
            End If
        End If
        Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES = CType(MyBase.Tables("GOODS_PRODUCEDDOCUMENTSCERTIFICATES"),GOODS_PRODUCEDDOCUMENTSCERTIFICATESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES) Is Nothing) Then
                Me.tableGOODS_PRODUCEDDOCUMENTSCERTIFICATES.InitVars
            End If
        End If
        Me.tableSGICodes = CType(MyBase.Tables("SGICodes"),SGICodesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSGICodes) Is Nothing) Then
                Me.tableSGICodes.InitVars
            End If
        End If
        Me.tableAuthConsignee = CType(MyBase.Tables("AuthConsignee"),AuthConsigneeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuthConsignee) Is Nothing) Then
                Me.tableAuthConsignee.InitVars
            End If
        End If
        Me.tableEXPORTER_SEC = CType(MyBase.Tables("EXPORTER_SEC"),EXPORTER_SECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEXPORTER_SEC) Is Nothing) Then
                Me.tableEXPORTER_SEC.InitVars
            End If
        End If
        Me.tableCONSIGNEE_SEC = CType(MyBase.Tables("CONSIGNEE_SEC"),CONSIGNEE_SECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCONSIGNEE_SEC) Is Nothing) Then
                Me.tableCONSIGNEE_SEC.InitVars
            End If
        End If
        Me.tableCARRIER = CType(MyBase.Tables("CARRIER"),CARRIERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCARRIER) Is Nothing) Then
                Me.tableCARRIER.InitVars
            End If
        End If
        Me.tableGUARANTEENONVALIDEC = CType(MyBase.Tables("GUARANTEENONVALIDEC"),GUARANTEENONVALIDECDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGUARANTEENONVALIDEC) Is Nothing) Then
                Me.tableGUARANTEENONVALIDEC.InitVars
            End If
        End If
        Me.relationSEALSINFO_SEALSID = Me.Relations("SEALSINFO_SEALSID")
        Me.relationGUARANTEETYPES_GUARANTEES = Me.Relations("GUARANTEETYPES_GUARANTEES")
        Me.relationGUARANTEES_GuaranteesNonValidCountries = Me.Relations("GUARANTEES_GuaranteesNonValidCountries")
        Me.relationGOODSITEM_GOODS_EXPORTER = Me.Relations("GOODSITEM_GOODS_EXPORTER")
        Me.relationGOODSITEM_GOODS_SPECIALMENTIONS = Me.Relations("GOODSITEM_GOODS_SPECIALMENTIONS")
        Me.relationGOODSITEM_GOODS_PACKAGES = Me.Relations("GOODSITEM_GOODS_PACKAGES")
        Me.relationGOODSITEM_GOODS_CONTAINERS = Me.Relations("GOODSITEM_GOODS_CONTAINERS")
        Me.relationGOODSITEM_GOODS_CONSIGNEE = Me.Relations("GOODSITEM_GOODS_CONSIGNEE")
        Me.relationGOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES = Me.Relations("GOODSITEM_GOODS_PREVIOUSADMINISTRATIVEREFERENCES")
        Me.relationGOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES = Me.Relations("GOODSITEM_GOODS_PRODUCEDDOCUMENTSCERTIFICATES")
        Me.relationGOODSITEM_SGICodes = Me.Relations("GOODSITEM_SGICodes")
        Me.relationGUARANTEES_GUARANTEENONVALIDEC = Me.Relations("GUARANTEES_GUARANTEENONVALIDEC")
    End Sub
    
End Class
