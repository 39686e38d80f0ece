Partial Public Class dsDeclaration
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FrhtDeclarationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnHMSN = New Global.System.Data.DataColumn("HMSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHMSN)
            Me.columnHTuposMhnumatos = New Global.System.Data.DataColumn("HTuposMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHTuposMhnumatos)
            Me.columnHStatusMhnumatos = New Global.System.Data.DataColumn("HStatusMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHStatusMhnumatos)
            Me.columnHKwdikosMhnumatos = New Global.System.Data.DataColumn("HKwdikosMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKwdikosMhnumatos)
            Me.columnHHmeromhniaMhnumatos = New Global.System.Data.DataColumn("HHmeromhniaMhnumatos", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHHmeromhniaMhnumatos)
            Me.columnHWraMhnumatos = New Global.System.Data.DataColumn("HWraMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHWraMhnumatos)
            Me.columnHApostoleas = New Global.System.Data.DataColumn("HApostoleas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHApostoleas)
            Me.columnHParalhpths = New Global.System.Data.DataColumn("HParalhpths", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHParalhpths)
            Me.columnHEndeixhEpexergasias = New Global.System.Data.DataColumn("HEndeixhEpexergasias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEndeixhEpexergasias)
            Me.columnHArithmosApostolhs = New Global.System.Data.DataColumn("HArithmosApostolhs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosApostolhs)
            Me.columnHArithmosMhnumatos = New Global.System.Data.DataColumn("HArithmosMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosMhnumatos)
            Me.columnHKlashMhnumatos = New Global.System.Data.DataColumn("HKlashMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKlashMhnumatos)
            Me.columnHArithmosEkdoshs = New Global.System.Data.DataColumn("HArithmosEkdoshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosEkdoshs)
            Me.columnHArithmosYpodiaireshsEkdoshs = New Global.System.Data.DataColumn("HArithmosYpodiaireshsEkdoshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosYpodiaireshsEkdoshs)
            Me.columnHElegktikoGrafeio = New Global.System.Data.DataColumn("HElegktikoGrafeio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHElegktikoGrafeio)
            Me.columnHKwdikosSusxetishs = New Global.System.Data.DataColumn("HKwdikosSusxetishs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKwdikosSusxetishs)
            Me.columnHArithmosEfarmoghs = New Global.System.Data.DataColumn("HArithmosEfarmoghs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosEfarmoghs)
            Me.columnHKwdikosProtaireothtas = New Global.System.Data.DataColumn("HKwdikosProtaireothtas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKwdikosProtaireothtas)
            Me.columnHAithshEpivevaiwshs = New Global.System.Data.DataColumn("HAithshEpivevaiwshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHAithshEpivevaiwshs)
            Me.columnHEndeixhDokimhs = New Global.System.Data.DataColumn("HEndeixhDokimhs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHEndeixhDokimhs)
            Me.columnHArithmosAnaforasSumfwnias = New Global.System.Data.DataColumn("HArithmosAnaforasSumfwnias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosAnaforasSumfwnias)
            Me.columnHKwdikosAnagnwrishsApostolea = New Global.System.Data.DataColumn("HKwdikosAnagnwrishsApostolea", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKwdikosAnagnwrishsApostolea)
            Me.columnHApostelousaEfarmogh = New Global.System.Data.DataColumn("HApostelousaEfarmogh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHApostelousaEfarmogh)
            Me.columnHKwdikosAnagnwrishsParalhpth = New Global.System.Data.DataColumn("HKwdikosAnagnwrishsParalhpth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKwdikosAnagnwrishsParalhpth)
            Me.columnHPralamvanousaEfarmogh = New Global.System.Data.DataColumn("HPralamvanousaEfarmogh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHPralamvanousaEfarmogh)
            Me.columnHKoinaStoixeiaAnaforas = New Global.System.Data.DataColumn("HKoinaStoixeiaAnaforas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHKoinaStoixeiaAnaforas)
            Me.columnHArithmosAkolouthias = New Global.System.Data.DataColumn("HArithmosAkolouthias", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHArithmosAkolouthias)
            Me.columnBMSN = New Global.System.Data.DataColumn("BMSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBMSN)
            Me.columnBTuposMhnumatos = New Global.System.Data.DataColumn("BTuposMhnumatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTuposMhnumatos)
            Me.columnBHmeromhniaYpovolhs = New Global.System.Data.DataColumn("BHmeromhniaYpovolhs", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBHmeromhniaYpovolhs)
            Me.columnBTautothtaMetaforikouMesou = New Global.System.Data.DataColumn("BTautothtaMetaforikouMesou", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTautothtaMetaforikouMesou)
            Me.columnBMetaforeas = New Global.System.Data.DataColumn("BMetaforeas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBMetaforeas)
            Me.columnBEthnikothtaMetaforikouMesou = New Global.System.Data.DataColumn("BEthnikothtaMetaforikouMesou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEthnikothtaMetaforikouMesou)
            Me.columnBXwraProeleushs = New Global.System.Data.DataColumn("BXwraProeleushs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBXwraProeleushs)
            Me.columnBToposFortwshs = New Global.System.Data.DataColumn("BToposFortwshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBToposFortwshs)
            Me.columnBToposEkfortwshs = New Global.System.Data.DataColumn("BToposEkfortwshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBToposEkfortwshs)
            Me.columnBHmeromhniaAfixhs = New Global.System.Data.DataColumn("BHmeromhniaAfixhs", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBHmeromhniaAfixhs)
            Me.columnBDhlwthentesStixoi = New Global.System.Data.DataColumn("BDhlwthentesStixoi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDhlwthentesStixoi)
            Me.columnBSunolikhPosothta = New Global.System.Data.DataColumn("BSunolikhPosothta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSunolikhPosothta)
            Me.columnBSunolikhMikthMazaSeKila = New Global.System.Data.DataColumn("BSunolikhMikthMazaSeKila", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSunolikhMikthMazaSeKila)
            Me.columnBIdiothtaYpoxreouKtathesh = New Global.System.Data.DataColumn("BIdiothtaYpoxreouKtathesh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIdiothtaYpoxreouKtathesh)
            Me.columnBAFMYpoxreouKtatheshs = New Global.System.Data.DataColumn("BAFMYpoxreouKtatheshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAFMYpoxreouKtatheshs)
            Me.columnBKwdikosTelwniouApostolhs = New Global.System.Data.DataColumn("BKwdikosTelwniouApostolhs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKwdikosTelwniouApostolhs)
            Me.columnBSunolikoiStixoiApospasmatos = New Global.System.Data.DataColumn("BSunolikoiStixoiApospasmatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSunolikoiStixoiApospasmatos)
            Me.columnBIdiothtaAntiproswpou = New Global.System.Data.DataColumn("BIdiothtaAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBIdiothtaAntiproswpou)
            Me.columnBAFMAntiproswpou = New Global.System.Data.DataColumn("BAFMAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAFMAntiproswpou)
            Me.columnBEidosTautothtasAntiproswpou = New Global.System.Data.DataColumn("BEidosTautothtasAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEidosTautothtasAntiproswpou)
            Me.columnBStoixeiaTautothtasAntiproswpou = New Global.System.Data.DataColumn("BStoixeiaTautothtasAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBStoixeiaTautothtasAntiproswpou)
            Me.columnBEpwnumoAntiproswpou = New Global.System.Data.DataColumn("BEpwnumoAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEpwnumoAntiproswpou)
            Me.columnBOnomaAntiproswpou = New Global.System.Data.DataColumn("BOnomaAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOnomaAntiproswpou)
            Me.columnBDieuthinshAntiproswpou = New Global.System.Data.DataColumn("BDieuthinshAntiproswpou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDieuthinshAntiproswpou)
            Me.columnBArithmosYpovolhsDhlwtikou = New Global.System.Data.DataColumn("BArithmosYpovolhsDhlwtikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBArithmosYpovolhsDhlwtikou)
            Me.columnBTelwneioKatatheshsDhlwtikou = New Global.System.Data.DataColumn("BTelwneioKatatheshsDhlwtikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTelwneioKatatheshsDhlwtikou)
            Me.columnBKwdikosTouSunodeutikouParastatikou = New Global.System.Data.DataColumn("BKwdikosTouSunodeutikouParastatikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKwdikosTouSunodeutikouParastatikou)
            Me.columnBStoixeiaSunodeutikouParastatikou = New Global.System.Data.DataColumn("BStoixeiaSunodeutikouParastatikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBStoixeiaSunodeutikouParastatikou)
            Me.columnBArithmosKataxwrhshsTouDhlwtikou = New Global.System.Data.DataColumn("BArithmosKataxwrhshsTouDhlwtikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBArithmosKataxwrhshsTouDhlwtikou)
            Me.columnBTelwnweioEkdoshsApospasmatos = New Global.System.Data.DataColumn("BTelwnweioEkdoshsApospasmatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTelwnweioEkdoshsApospasmatos)
            Me.columnBEtosEkdoshsApospasmatos = New Global.System.Data.DataColumn("BEtosEkdoshsApospasmatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEtosEkdoshsApospasmatos)
            Me.columnBSunoloStoixwnC = New Global.System.Data.DataColumn("BSunoloStoixwnC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSunoloStoixwnC)
            Me.columnBSunoloPosothtasC = New Global.System.Data.DataColumn("BSunoloPosothtasC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSunoloPosothtasC)
            Me.columnBAFMAdeiasEktelwnisth = New Global.System.Data.DataColumn("BAFMAdeiasEktelwnisth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBAFMAdeiasEktelwnisth)
            Me.columnBKwdikosXwrasAdeiasEktelwnisth = New Global.System.Data.DataColumn("BKwdikosXwrasAdeiasEktelwnisth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBKwdikosXwrasAdeiasEktelwnisth)
            Me.columnDeclarationId = New Global.System.Data.DataColumn("DeclarationId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationId)
            Me.columnHXarakthrismosMetaforas = New Global.System.Data.DataColumn("HXarakthrismosMetaforas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHXarakthrismosMetaforas)
            Me.columnBTroposMetaforas = New Global.System.Data.DataColumn("BTroposMetaforas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBTroposMetaforas)
            Me.columnBSunolikhPosothtaApospasmatos = New Global.System.Data.DataColumn("BSunolikhPosothtaApospasmatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBSunolikhPosothtaApospasmatos)
            Me.columnEntryDate = New Global.System.Data.DataColumn("EntryDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntryDate)
            Me.columnCaseId = New Global.System.Data.DataColumn("CaseId", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseId)
            Me.columnPTautothtaMetaforikouMesou = New Global.System.Data.DataColumn("PTautothtaMetaforikouMesou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTautothtaMetaforikouMesou)
            Me.columnPEthnikothtaMetaforikouMesou = New Global.System.Data.DataColumn("PEthnikothtaMetaforikouMesou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPEthnikothtaMetaforikouMesou)
            Me.columnPXwraProeleushs = New Global.System.Data.DataColumn("PXwraProeleushs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPXwraProeleushs)
            Me.columnPToposFortwshs = New Global.System.Data.DataColumn("PToposFortwshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPToposFortwshs)
            Me.columnPToposEkfortwshs = New Global.System.Data.DataColumn("PToposEkfortwshs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPToposEkfortwshs)
            Me.columnPKwdikosTelwniouApostolhs = New Global.System.Data.DataColumn("PKwdikosTelwniouApostolhs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKwdikosTelwniouApostolhs)
            Me.columnPTelwneioKatatheshsDhlwtikou = New Global.System.Data.DataColumn("PTelwneioKatatheshsDhlwtikou", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTelwneioKatatheshsDhlwtikou)
            Me.columnPTelwnweioEkdoshsApospasmatos = New Global.System.Data.DataColumn("PTelwnweioEkdoshsApospasmatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTelwnweioEkdoshsApospasmatos)
            Me.columnPKwdikosXwrasAdeiasEktelwnisth = New Global.System.Data.DataColumn("PKwdikosXwrasAdeiasEktelwnisth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKwdikosXwrasAdeiasEktelwnisth)
            Me.columnPTroposMetaforas = New Global.System.Data.DataColumn("PTroposMetaforas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTroposMetaforas)
            Me.columnCaseRef = New Global.System.Data.DataColumn("CaseRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseRef)
            Me.columnWarehouse = New Global.System.Data.DataColumn("Warehouse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouse)
            Me.columnAgencyVoyageDetail = New Global.System.Data.DataColumn("AgencyVoyageDetail", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgencyVoyageDetail)
            Me.columnPreviousQuantity = New Global.System.Data.DataColumn("PreviousQuantity", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousQuantity)
            Me.columnPreviousWeight = New Global.System.Data.DataColumn("PreviousWeight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousWeight)
            Me.columnIsClosed = New Global.System.Data.DataColumn("IsClosed", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsClosed)
            Me.columnCapacity = New Global.System.Data.DataColumn("Capacity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapacity)
            Me.columnTotalCapacity = New Global.System.Data.DataColumn("TotalCapacity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCapacity)
            Me.columnCaptainName = New Global.System.Data.DataColumn("CaptainName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaptainName)
            Me.columnFirstPage = New Global.System.Data.DataColumn("FirstPage", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstPage)
            Me.columnAKLA = New Global.System.Data.DataColumn("AKLA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAKLA)
            Me.columnDeliveryAgent = New Global.System.Data.DataColumn("DeliveryAgent", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryAgent)
            Me.columnWarehouseID = New Global.System.Data.DataColumn("WarehouseID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseID)
            Me.columnTransporterID = New Global.System.Data.DataColumn("TransporterID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransporterID)
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.columnWarehouseIdentification = New Global.System.Data.DataColumn("WarehouseIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWarehouseIdentification)
            Me.columnSubmitCount = New Global.System.Data.DataColumn("SubmitCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitCount)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("dsDeclarationKey1", New Global.System.Data.DataColumn() {Me.columnDeclarationId}, true))
            Me.columnDeclarationId.AllowDBNull = false
            Me.columnDeclarationId.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFrhtDeclarationRow() As FrhtDeclarationRow
            Return CType(Me.NewRow,FrhtDeclarationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FrhtDeclarationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FrhtDeclarationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FrhtDeclarationRowChangedEvent) Is Nothing) Then
                RaiseEvent FrhtDeclarationRowChanged(Me, New FrhtDeclarationRowChangeEvent(CType(e.Row,FrhtDeclarationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FrhtDeclarationRowChangingEvent) Is Nothing) Then
                RaiseEvent FrhtDeclarationRowChanging(Me, New FrhtDeclarationRowChangeEvent(CType(e.Row,FrhtDeclarationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FrhtDeclarationRowDeletedEvent) Is Nothing) Then
                RaiseEvent FrhtDeclarationRowDeleted(Me, New FrhtDeclarationRowChangeEvent(CType(e.Row,FrhtDeclarationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FrhtDeclarationRowDeletingEvent) Is Nothing) Then
                RaiseEvent FrhtDeclarationRowDeleting(Me, New FrhtDeclarationRowChangeEvent(CType(e.Row,FrhtDeclarationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFrhtDeclarationRow(ByVal row As FrhtDeclarationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsDeclaration = New dsDeclaration()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "FrhtDeclarationDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
End Class
