Option Strict Off
Option Explicit On

Partial Public Class dsDeclaration
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FrhtDeclarationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnHMSN As Global.System.Data.DataColumn
        
        Private columnHTuposMhnumatos As Global.System.Data.DataColumn
        
        Private columnHStatusMhnumatos As Global.System.Data.DataColumn
        
        Private columnHKwdikosMhnumatos As Global.System.Data.DataColumn
        
        Private columnHHmeromhniaMhnumatos As Global.System.Data.DataColumn
        
        Private columnHWraMhnumatos As Global.System.Data.DataColumn
        
        Private columnHApostoleas As Global.System.Data.DataColumn
        
        Private columnHParalhpths As Global.System.Data.DataColumn
        
        Private columnHEndeixhEpexergasias As Global.System.Data.DataColumn
        
        Private columnHArithmosApostolhs As Global.System.Data.DataColumn
        
        Private columnHArithmosMhnumatos As Global.System.Data.DataColumn
        
        Private columnHKlashMhnumatos As Global.System.Data.DataColumn
        
        Private columnHArithmosEkdoshs As Global.System.Data.DataColumn
        
        Private columnHArithmosYpodiaireshsEkdoshs As Global.System.Data.DataColumn
        
        Private columnHElegktikoGrafeio As Global.System.Data.DataColumn
        
        Private columnHKwdikosSusxetishs As Global.System.Data.DataColumn
        
        Private columnHArithmosEfarmoghs As Global.System.Data.DataColumn
        
        Private columnHKwdikosProtaireothtas As Global.System.Data.DataColumn
        
        Private columnHAithshEpivevaiwshs As Global.System.Data.DataColumn
        
        Private columnHEndeixhDokimhs As Global.System.Data.DataColumn
        
        Private columnHArithmosAnaforasSumfwnias As Global.System.Data.DataColumn
        
        Private columnHKwdikosAnagnwrishsApostolea As Global.System.Data.DataColumn
        
        Private columnHApostelousaEfarmogh As Global.System.Data.DataColumn
        
        Private columnHKwdikosAnagnwrishsParalhpth As Global.System.Data.DataColumn
        
        Private columnHPralamvanousaEfarmogh As Global.System.Data.DataColumn
        
        Private columnHKoinaStoixeiaAnaforas As Global.System.Data.DataColumn
        
        Private columnHArithmosAkolouthias As Global.System.Data.DataColumn
        
        Private columnBMSN As Global.System.Data.DataColumn
        
        Private columnBTuposMhnumatos As Global.System.Data.DataColumn
        
        Private columnBHmeromhniaYpovolhs As Global.System.Data.DataColumn
        
        Private columnBTautothtaMetaforikouMesou As Global.System.Data.DataColumn
        
        Private columnBMetaforeas As Global.System.Data.DataColumn
        
        Private columnBEthnikothtaMetaforikouMesou As Global.System.Data.DataColumn
        
        Private columnBXwraProeleushs As Global.System.Data.DataColumn
        
        Private columnBToposFortwshs As Global.System.Data.DataColumn
        
        Private columnBToposEkfortwshs As Global.System.Data.DataColumn
        
        Private columnBHmeromhniaAfixhs As Global.System.Data.DataColumn
        
        Private columnBDhlwthentesStixoi As Global.System.Data.DataColumn
        
        Private columnBSunolikhPosothta As Global.System.Data.DataColumn
        
        Private columnBSunolikhMikthMazaSeKila As Global.System.Data.DataColumn
        
        Private columnBIdiothtaYpoxreouKtathesh As Global.System.Data.DataColumn
        
        Private columnBAFMYpoxreouKtatheshs As Global.System.Data.DataColumn
        
        Private columnBKwdikosTelwniouApostolhs As Global.System.Data.DataColumn
        
        Private columnBSunolikoiStixoiApospasmatos As Global.System.Data.DataColumn
        
        Private columnBIdiothtaAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBAFMAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBEidosTautothtasAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBStoixeiaTautothtasAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBEpwnumoAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBOnomaAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBDieuthinshAntiproswpou As Global.System.Data.DataColumn
        
        Private columnBArithmosYpovolhsDhlwtikou As Global.System.Data.DataColumn
        
        Private columnBTelwneioKatatheshsDhlwtikou As Global.System.Data.DataColumn
        
        Private columnBKwdikosTouSunodeutikouParastatikou As Global.System.Data.DataColumn
        
        Private columnBStoixeiaSunodeutikouParastatikou As Global.System.Data.DataColumn
        
        Private columnBArithmosKataxwrhshsTouDhlwtikou As Global.System.Data.DataColumn
        
        Private columnBTelwnweioEkdoshsApospasmatos As Global.System.Data.DataColumn
        
        Private columnBEtosEkdoshsApospasmatos As Global.System.Data.DataColumn
        
        Private columnBSunoloStoixwnC As Global.System.Data.DataColumn
        
        Private columnBSunoloPosothtasC As Global.System.Data.DataColumn
        
        Private columnBAFMAdeiasEktelwnisth As Global.System.Data.DataColumn
        
        Private columnBKwdikosXwrasAdeiasEktelwnisth As Global.System.Data.DataColumn
        
        Private columnDeclarationId As Global.System.Data.DataColumn
        
        Private columnHXarakthrismosMetaforas As Global.System.Data.DataColumn
        
        Private columnBTroposMetaforas As Global.System.Data.DataColumn
        
        Private columnBSunolikhPosothtaApospasmatos As Global.System.Data.DataColumn
        
        Private columnEntryDate As Global.System.Data.DataColumn
        
        Private columnCaseId As Global.System.Data.DataColumn
        
        Private columnPTautothtaMetaforikouMesou As Global.System.Data.DataColumn
        
        Private columnPEthnikothtaMetaforikouMesou As Global.System.Data.DataColumn
        
        Private columnPXwraProeleushs As Global.System.Data.DataColumn
        
        Private columnPToposFortwshs As Global.System.Data.DataColumn
        
        Private columnPToposEkfortwshs As Global.System.Data.DataColumn
        
        Private columnPKwdikosTelwniouApostolhs As Global.System.Data.DataColumn
        
        Private columnPTelwneioKatatheshsDhlwtikou As Global.System.Data.DataColumn
        
        Private columnPTelwnweioEkdoshsApospasmatos As Global.System.Data.DataColumn
        
        Private columnPKwdikosXwrasAdeiasEktelwnisth As Global.System.Data.DataColumn
        
        Private columnPTroposMetaforas As Global.System.Data.DataColumn
        
        Private columnCaseRef As Global.System.Data.DataColumn
        
        Private columnWarehouse As Global.System.Data.DataColumn
        
        Private columnAgencyVoyageDetail As Global.System.Data.DataColumn
        
        Private columnPreviousQuantity As Global.System.Data.DataColumn
        
        Private columnPreviousWeight As Global.System.Data.DataColumn
        
        Private columnIsClosed As Global.System.Data.DataColumn
        
        Private columnCapacity As Global.System.Data.DataColumn
        
        Private columnTotalCapacity As Global.System.Data.DataColumn
        
        Private columnCaptainName As Global.System.Data.DataColumn
        
        Private columnFirstPage As Global.System.Data.DataColumn
        
        Private columnAKLA As Global.System.Data.DataColumn
        
        Private columnDeliveryAgent As Global.System.Data.DataColumn
        
        Private columnWarehouseID As Global.System.Data.DataColumn
        
        Private columnTransporterID As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        Private columnWarehouseIdentification As Global.System.Data.DataColumn
        
        Private columnSubmitCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SubmitCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmitCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As FrhtDeclarationRow
            Get
                Return CType(Me.Rows(index),FrhtDeclarationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FrhtDeclarationRowChanging As FrhtDeclarationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FrhtDeclarationRowChanged As FrhtDeclarationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FrhtDeclarationRowDeleting As FrhtDeclarationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FrhtDeclarationRowDeleted As FrhtDeclarationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFrhtDeclarationRow(ByVal row As FrhtDeclarationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFrhtDeclarationRow( _
                    ByVal HMSN As String,  _
                    ByVal HTuposMhnumatos As String,  _
                    ByVal HStatusMhnumatos As String,  _
                    ByVal HKwdikosMhnumatos As String,  _
                    ByVal HHmeromhniaMhnumatos As Date,  _
                    ByVal HWraMhnumatos As String,  _
                    ByVal HApostoleas As String,  _
                    ByVal HParalhpths As String,  _
                    ByVal HEndeixhEpexergasias As String,  _
                    ByVal HArithmosApostolhs As String,  _
                    ByVal HArithmosMhnumatos As String,  _
                    ByVal HKlashMhnumatos As String,  _
                    ByVal HArithmosEkdoshs As String,  _
                    ByVal HArithmosYpodiaireshsEkdoshs As String,  _
                    ByVal HElegktikoGrafeio As String,  _
                    ByVal HKwdikosSusxetishs As String,  _
                    ByVal HArithmosEfarmoghs As String,  _
                    ByVal HKwdikosProtaireothtas As String,  _
                    ByVal HAithshEpivevaiwshs As String,  _
                    ByVal HEndeixhDokimhs As String,  _
                    ByVal HArithmosAnaforasSumfwnias As String,  _
                    ByVal HKwdikosAnagnwrishsApostolea As String,  _
                    ByVal HApostelousaEfarmogh As String,  _
                    ByVal HKwdikosAnagnwrishsParalhpth As String,  _
                    ByVal HPralamvanousaEfarmogh As String,  _
                    ByVal HKoinaStoixeiaAnaforas As String,  _
                    ByVal HArithmosAkolouthias As String,  _
                    ByVal BMSN As String,  _
                    ByVal BTuposMhnumatos As String,  _
                    ByVal BHmeromhniaYpovolhs As Date,  _
                    ByVal BTautothtaMetaforikouMesou As Global.System.Guid,  _
                    ByVal BMetaforeas As String,  _
                    ByVal BEthnikothtaMetaforikouMesou As String,  _
                    ByVal BXwraProeleushs As String,  _
                    ByVal BToposFortwshs As String,  _
                    ByVal BToposEkfortwshs As String,  _
                    ByVal BHmeromhniaAfixhs As Date,  _
                    ByVal BDhlwthentesStixoi As String,  _
                    ByVal BSunolikhPosothta As String,  _
                    ByVal BSunolikhMikthMazaSeKila As String,  _
                    ByVal BIdiothtaYpoxreouKtathesh As String,  _
                    ByVal BAFMYpoxreouKtatheshs As String,  _
                    ByVal BKwdikosTelwniouApostolhs As String,  _
                    ByVal BSunolikoiStixoiApospasmatos As String,  _
                    ByVal BIdiothtaAntiproswpou As String,  _
                    ByVal BAFMAntiproswpou As String,  _
                    ByVal BEidosTautothtasAntiproswpou As String,  _
                    ByVal BStoixeiaTautothtasAntiproswpou As String,  _
                    ByVal BEpwnumoAntiproswpou As String,  _
                    ByVal BOnomaAntiproswpou As String,  _
                    ByVal BDieuthinshAntiproswpou As String,  _
                    ByVal BArithmosYpovolhsDhlwtikou As String,  _
                    ByVal BTelwneioKatatheshsDhlwtikou As String,  _
                    ByVal BKwdikosTouSunodeutikouParastatikou As String,  _
                    ByVal BStoixeiaSunodeutikouParastatikou As String,  _
                    ByVal BArithmosKataxwrhshsTouDhlwtikou As String,  _
                    ByVal BTelwnweioEkdoshsApospasmatos As String,  _
                    ByVal BEtosEkdoshsApospasmatos As String,  _
                    ByVal BSunoloStoixwnC As String,  _
                    ByVal BSunoloPosothtasC As String,  _
                    ByVal BAFMAdeiasEktelwnisth As String,  _
                    ByVal BKwdikosXwrasAdeiasEktelwnisth As String,  _
                    ByVal DeclarationId As String,  _
                    ByVal HXarakthrismosMetaforas As String,  _
                    ByVal BTroposMetaforas As String,  _
                    ByVal BSunolikhPosothtaApospasmatos As String,  _
                    ByVal EntryDate As Date,  _
                    ByVal CaseId As Global.System.Guid,  _
                    ByVal PTautothtaMetaforikouMesou As String,  _
                    ByVal PEthnikothtaMetaforikouMesou As String,  _
                    ByVal PXwraProeleushs As String,  _
                    ByVal PToposFortwshs As String,  _
                    ByVal PToposEkfortwshs As String,  _
                    ByVal PKwdikosTelwniouApostolhs As String,  _
                    ByVal PTelwneioKatatheshsDhlwtikou As String,  _
                    ByVal PTelwnweioEkdoshsApospasmatos As String,  _
                    ByVal PKwdikosXwrasAdeiasEktelwnisth As String,  _
                    ByVal PTroposMetaforas As String,  _
                    ByVal CaseRef As String,  _
                    ByVal Warehouse As String,  _
                    ByVal AgencyVoyageDetail As Global.System.Guid,  _
                    ByVal PreviousQuantity As Integer,  _
                    ByVal PreviousWeight As Integer,  _
                    ByVal IsClosed As Boolean,  _
                    ByVal Capacity As Decimal,  _
                    ByVal TotalCapacity As Decimal,  _
                    ByVal CaptainName As String,  _
                    ByVal FirstPage As Integer,  _
                    ByVal AKLA As String,  _
                    ByVal DeliveryAgent As String,  _
                    ByVal WarehouseID As String,  _
                    ByVal TransporterID As String,  _
                    ByVal MRN As String,  _
                    ByVal WarehouseIdentification As String,  _
                    ByVal SubmitCount As Integer) As FrhtDeclarationRow
            Dim rowFrhtDeclarationRow As FrhtDeclarationRow = CType(Me.NewRow,FrhtDeclarationRow)
            Dim columnValuesArray() As Object = New Object() {HMSN, HTuposMhnumatos, HStatusMhnumatos, HKwdikosMhnumatos, HHmeromhniaMhnumatos, HWraMhnumatos, HApostoleas, HParalhpths, HEndeixhEpexergasias, HArithmosApostolhs, HArithmosMhnumatos, HKlashMhnumatos, HArithmosEkdoshs, HArithmosYpodiaireshsEkdoshs, HElegktikoGrafeio, HKwdikosSusxetishs, HArithmosEfarmoghs, HKwdikosProtaireothtas, HAithshEpivevaiwshs, HEndeixhDokimhs, HArithmosAnaforasSumfwnias, HKwdikosAnagnwrishsApostolea, HApostelousaEfarmogh, HKwdikosAnagnwrishsParalhpth, HPralamvanousaEfarmogh, HKoinaStoixeiaAnaforas, HArithmosAkolouthias, BMSN, BTuposMhnumatos, BHmeromhniaYpovolhs, BTautothtaMetaforikouMesou, BMetaforeas, BEthnikothtaMetaforikouMesou, BXwraProeleushs, BToposFortwshs, BToposEkfortwshs, BHmeromhniaAfixhs, BDhlwthentesStixoi, BSunolikhPosothta, BSunolikhMikthMazaSeKila, BIdiothtaYpoxreouKtathesh, BAFMYpoxreouKtatheshs, BKwdikosTelwniouApostolhs, BSunolikoiStixoiApospasmatos, BIdiothtaAntiproswpou, BAFMAntiproswpou, BEidosTautothtasAntiproswpou, BStoixeiaTautothtasAntiproswpou, BEpwnumoAntiproswpou, BOnomaAntiproswpou, BDieuthinshAntiproswpou, BArithmosYpovolhsDhlwtikou, BTelwneioKatatheshsDhlwtikou, BKwdikosTouSunodeutikouParastatikou, BStoixeiaSunodeutikouParastatikou, BArithmosKataxwrhshsTouDhlwtikou, BTelwnweioEkdoshsApospasmatos, BEtosEkdoshsApospasmatos, BSunoloStoixwnC, BSunoloPosothtasC, BAFMAdeiasEktelwnisth, BKwdikosXwrasAdeiasEktelwnisth, DeclarationId, HXarakthrismosMetaforas, BTroposMetaforas, BSunolikhPosothtaApospasmatos, EntryDate, CaseId, PTautothtaMetaforikouMesou, PEthnikothtaMetaforikouMesou, PXwraProeleushs, PToposFortwshs, PToposEkfortwshs, PKwdikosTelwniouApostolhs, PTelwneioKatatheshsDhlwtikou, PTelwnweioEkdoshsApospasmatos, PKwdikosXwrasAdeiasEktelwnisth, PTroposMetaforas, CaseRef, Warehouse, AgencyVoyageDetail, PreviousQuantity, PreviousWeight, IsClosed, Capacity, TotalCapacity, CaptainName, FirstPage, AKLA, DeliveryAgent, WarehouseID, TransporterID, MRN, WarehouseIdentification, SubmitCount}
            rowFrhtDeclarationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFrhtDeclarationRow)
            Return rowFrhtDeclarationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByDeclarationId(ByVal DeclarationId As String) As FrhtDeclarationRow
            Return CType(Me.Rows.Find(New Object() {DeclarationId}),FrhtDeclarationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FrhtDeclarationDataTable = CType(MyBase.Clone,FrhtDeclarationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FrhtDeclarationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnHMSN = MyBase.Columns("HMSN")
            Me.columnHTuposMhnumatos = MyBase.Columns("HTuposMhnumatos")
            Me.columnHStatusMhnumatos = MyBase.Columns("HStatusMhnumatos")
            Me.columnHKwdikosMhnumatos = MyBase.Columns("HKwdikosMhnumatos")
            Me.columnHHmeromhniaMhnumatos = MyBase.Columns("HHmeromhniaMhnumatos")
            Me.columnHWraMhnumatos = MyBase.Columns("HWraMhnumatos")
            Me.columnHApostoleas = MyBase.Columns("HApostoleas")
            Me.columnHParalhpths = MyBase.Columns("HParalhpths")
            Me.columnHEndeixhEpexergasias = MyBase.Columns("HEndeixhEpexergasias")
            Me.columnHArithmosApostolhs = MyBase.Columns("HArithmosApostolhs")
            Me.columnHArithmosMhnumatos = MyBase.Columns("HArithmosMhnumatos")
            Me.columnHKlashMhnumatos = MyBase.Columns("HKlashMhnumatos")
            Me.columnHArithmosEkdoshs = MyBase.Columns("HArithmosEkdoshs")
            Me.columnHArithmosYpodiaireshsEkdoshs = MyBase.Columns("HArithmosYpodiaireshsEkdoshs")
            Me.columnHElegktikoGrafeio = MyBase.Columns("HElegktikoGrafeio")
            Me.columnHKwdikosSusxetishs = MyBase.Columns("HKwdikosSusxetishs")
            Me.columnHArithmosEfarmoghs = MyBase.Columns("HArithmosEfarmoghs")
            Me.columnHKwdikosProtaireothtas = MyBase.Columns("HKwdikosProtaireothtas")
            Me.columnHAithshEpivevaiwshs = MyBase.Columns("HAithshEpivevaiwshs")
            Me.columnHEndeixhDokimhs = MyBase.Columns("HEndeixhDokimhs")
            Me.columnHArithmosAnaforasSumfwnias = MyBase.Columns("HArithmosAnaforasSumfwnias")
            Me.columnHKwdikosAnagnwrishsApostolea = MyBase.Columns("HKwdikosAnagnwrishsApostolea")
            Me.columnHApostelousaEfarmogh = MyBase.Columns("HApostelousaEfarmogh")
            Me.columnHKwdikosAnagnwrishsParalhpth = MyBase.Columns("HKwdikosAnagnwrishsParalhpth")
            Me.columnHPralamvanousaEfarmogh = MyBase.Columns("HPralamvanousaEfarmogh")
            Me.columnHKoinaStoixeiaAnaforas = MyBase.Columns("HKoinaStoixeiaAnaforas")
            Me.columnHArithmosAkolouthias = MyBase.Columns("HArithmosAkolouthias")
            Me.columnBMSN = MyBase.Columns("BMSN")
            Me.columnBTuposMhnumatos = MyBase.Columns("BTuposMhnumatos")
            Me.columnBHmeromhniaYpovolhs = MyBase.Columns("BHmeromhniaYpovolhs")
            Me.columnBTautothtaMetaforikouMesou = MyBase.Columns("BTautothtaMetaforikouMesou")
            Me.columnBMetaforeas = MyBase.Columns("BMetaforeas")
            Me.columnBEthnikothtaMetaforikouMesou = MyBase.Columns("BEthnikothtaMetaforikouMesou")
            Me.columnBXwraProeleushs = MyBase.Columns("BXwraProeleushs")
            Me.columnBToposFortwshs = MyBase.Columns("BToposFortwshs")
            Me.columnBToposEkfortwshs = MyBase.Columns("BToposEkfortwshs")
            Me.columnBHmeromhniaAfixhs = MyBase.Columns("BHmeromhniaAfixhs")
            Me.columnBDhlwthentesStixoi = MyBase.Columns("BDhlwthentesStixoi")
            Me.columnBSunolikhPosothta = MyBase.Columns("BSunolikhPosothta")
            Me.columnBSunolikhMikthMazaSeKila = MyBase.Columns("BSunolikhMikthMazaSeKila")
            Me.columnBIdiothtaYpoxreouKtathesh = MyBase.Columns("BIdiothtaYpoxreouKtathesh")
            Me.columnBAFMYpoxreouKtatheshs = MyBase.Columns("BAFMYpoxreouKtatheshs")
            Me.columnBKwdikosTelwniouApostolhs = MyBase.Columns("BKwdikosTelwniouApostolhs")
            Me.columnBSunolikoiStixoiApospasmatos = MyBase.Columns("BSunolikoiStixoiApospasmatos")
            Me.columnBIdiothtaAntiproswpou = MyBase.Columns("BIdiothtaAntiproswpou")
            Me.columnBAFMAntiproswpou = MyBase.Columns("BAFMAntiproswpou")
            Me.columnBEidosTautothtasAntiproswpou = MyBase.Columns("BEidosTautothtasAntiproswpou")
            Me.columnBStoixeiaTautothtasAntiproswpou = MyBase.Columns("BStoixeiaTautothtasAntiproswpou")
            Me.columnBEpwnumoAntiproswpou = MyBase.Columns("BEpwnumoAntiproswpou")
            Me.columnBOnomaAntiproswpou = MyBase.Columns("BOnomaAntiproswpou")
            Me.columnBDieuthinshAntiproswpou = MyBase.Columns("BDieuthinshAntiproswpou")
            Me.columnBArithmosYpovolhsDhlwtikou = MyBase.Columns("BArithmosYpovolhsDhlwtikou")
            Me.columnBTelwneioKatatheshsDhlwtikou = MyBase.Columns("BTelwneioKatatheshsDhlwtikou")
            Me.columnBKwdikosTouSunodeutikouParastatikou = MyBase.Columns("BKwdikosTouSunodeutikouParastatikou")
            Me.columnBStoixeiaSunodeutikouParastatikou = MyBase.Columns("BStoixeiaSunodeutikouParastatikou")
            Me.columnBArithmosKataxwrhshsTouDhlwtikou = MyBase.Columns("BArithmosKataxwrhshsTouDhlwtikou")
            Me.columnBTelwnweioEkdoshsApospasmatos = MyBase.Columns("BTelwnweioEkdoshsApospasmatos")
            Me.columnBEtosEkdoshsApospasmatos = MyBase.Columns("BEtosEkdoshsApospasmatos")
            Me.columnBSunoloStoixwnC = MyBase.Columns("BSunoloStoixwnC")
            Me.columnBSunoloPosothtasC = MyBase.Columns("BSunoloPosothtasC")
            Me.columnBAFMAdeiasEktelwnisth = MyBase.Columns("BAFMAdeiasEktelwnisth")
            Me.columnBKwdikosXwrasAdeiasEktelwnisth = MyBase.Columns("BKwdikosXwrasAdeiasEktelwnisth")
            Me.columnDeclarationId = MyBase.Columns("DeclarationId")
            Me.columnHXarakthrismosMetaforas = MyBase.Columns("HXarakthrismosMetaforas")
            Me.columnBTroposMetaforas = MyBase.Columns("BTroposMetaforas")
            Me.columnBSunolikhPosothtaApospasmatos = MyBase.Columns("BSunolikhPosothtaApospasmatos")
            Me.columnEntryDate = MyBase.Columns("EntryDate")
            Me.columnCaseId = MyBase.Columns("CaseId")
            Me.columnPTautothtaMetaforikouMesou = MyBase.Columns("PTautothtaMetaforikouMesou")
            Me.columnPEthnikothtaMetaforikouMesou = MyBase.Columns("PEthnikothtaMetaforikouMesou")
            Me.columnPXwraProeleushs = MyBase.Columns("PXwraProeleushs")
            Me.columnPToposFortwshs = MyBase.Columns("PToposFortwshs")
            Me.columnPToposEkfortwshs = MyBase.Columns("PToposEkfortwshs")
            Me.columnPKwdikosTelwniouApostolhs = MyBase.Columns("PKwdikosTelwniouApostolhs")
            Me.columnPTelwneioKatatheshsDhlwtikou = MyBase.Columns("PTelwneioKatatheshsDhlwtikou")
            Me.columnPTelwnweioEkdoshsApospasmatos = MyBase.Columns("PTelwnweioEkdoshsApospasmatos")
            Me.columnPKwdikosXwrasAdeiasEktelwnisth = MyBase.Columns("PKwdikosXwrasAdeiasEktelwnisth")
            Me.columnPTroposMetaforas = MyBase.Columns("PTroposMetaforas")
            Me.columnCaseRef = MyBase.Columns("CaseRef")
            Me.columnWarehouse = MyBase.Columns("Warehouse")
            Me.columnAgencyVoyageDetail = MyBase.Columns("AgencyVoyageDetail")
            Me.columnPreviousQuantity = MyBase.Columns("PreviousQuantity")
            Me.columnPreviousWeight = MyBase.Columns("PreviousWeight")
            Me.columnIsClosed = MyBase.Columns("IsClosed")
            Me.columnCapacity = MyBase.Columns("Capacity")
            Me.columnTotalCapacity = MyBase.Columns("TotalCapacity")
            Me.columnCaptainName = MyBase.Columns("CaptainName")
            Me.columnFirstPage = MyBase.Columns("FirstPage")
            Me.columnAKLA = MyBase.Columns("AKLA")
            Me.columnDeliveryAgent = MyBase.Columns("DeliveryAgent")
            Me.columnWarehouseID = MyBase.Columns("WarehouseID")
            Me.columnTransporterID = MyBase.Columns("TransporterID")
            Me.columnMRN = MyBase.Columns("MRN")
            Me.columnWarehouseIdentification = MyBase.Columns("WarehouseIdentification")
            Me.columnSubmitCount = MyBase.Columns("SubmitCount")
        End Sub
        
    End Class
    
End Class
