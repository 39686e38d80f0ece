Option Strict Off
Option Explicit On

Partial Public Class docIA15A
    Inherits Global.System.Data.DataSet
    
    Private Sub docIA15A_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Dim xmlTag As String = "XMLTAG"
        Dim xmlRowOrder As String = "SEQUENCE"

        Me.HEADER.ExtendedProperties.Add(xmlTag, "HEAHEA")
        Me.HEADER.ExtendedProperties.Add(xmlRowOrder, 0)

        Me.EXPORTER.ExtendedProperties.Add(xmlTag, "TRACONCO1")
        Me.EXPORTER.ExtendedProperties.Add(xmlRowOrder, 1)
        Me.CONSIGNEE.ExtendedProperties.Add(xmlTag, "TRACONCE1")
        Me.CONSIGNEE.ExtendedProperties.Add(xmlRowOrder, 2)

        Me.CONTROLRESULT.ExtendedProperties.Add(xmlTag, "CONRESERS")
        Me.CONTROLRESULT.ExtendedProperties.Add(xmlRowOrder, 3)

        Me.GOODSITEM.ExtendedProperties.Add(xmlTag, "GOOITEGDS")
        Me.GOODSITEM.ExtendedProperties.Add(xmlRowOrder, 4)

        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.ExtendedProperties.Add(xmlTag, "PREADMREFAR2")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.ExtendedProperties.Add(xmlRowOrder, 0)

        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.ExtendedProperties.Add(xmlTag, "PRODOCDC2")
        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.ExtendedProperties.Add(xmlRowOrder, 1)

        Me.GOODS_COMMODITY.ExtendedProperties.Add(xmlTag, "COMCODGODITM")
        Me.GOODS_COMMODITY.ExtendedProperties.Add(xmlRowOrder, 2)

        Me.GOODS_TAXES.ExtendedProperties.Add(xmlTag, "CALTAXGOD")
        Me.GOODS_TAXES.ExtendedProperties.Add(xmlRowOrder, 3)

        Me.GOODS_PACKAGES.ExtendedProperties.Add(xmlTag, "PACGS2")
        Me.GOODS_PACKAGES.ExtendedProperties.Add(xmlRowOrder, 4)

        Me.Goods_SupUnits.ExtendedProperties.Add(xmlTag, "TAXADDELE100")
        Me.Goods_SupUnits.ExtendedProperties.Add(xmlRowOrder, 5)

        Me.GOODS_POSTPONE.ExtendedProperties.Add(xmlTag, "POSPAYGI400")
        Me.GOODS_POSTPONE.ExtendedProperties.Add(xmlRowOrder, 6)

        Me.GOODS_Relief.ExtendedProperties.Add(xmlTag, "REL800")
        Me.GOODS_Relief.ExtendedProperties.Add(xmlRowOrder, 7)

        Me.Goods_Warehouse.ExtendedProperties.Add(xmlTag, "WARIDGI700")
        Me.Goods_Warehouse.ExtendedProperties.Add(xmlRowOrder, 8)

        Me.DECLARANT.ExtendedProperties.Add(xmlTag, "TRAREP")
        Me.DECLARANT.ExtendedProperties.Add(xmlRowOrder, 5)
        Me.REPRESENATIVE.ExtendedProperties.Add(xmlTag, "STATREP385")
        Me.REPRESENATIVE.ExtendedProperties.Add(xmlRowOrder, 6)

        Me.ENTRYCUSTOMSOFFICE.ExtendedProperties.Add(xmlTag, "ENTCUSOFF")
        Me.ENTRYCUSTOMSOFFICE.ExtendedProperties.Add(xmlRowOrder, 7)

        Me.IMPORTCUSTOMSOFFICE.ExtendedProperties.Add(xmlTag, "IMPCUSOFF")
        Me.IMPORTCUSTOMSOFFICE.ExtendedProperties.Add(xmlRowOrder, 8)

        Me.MESSAGE.ExtendedProperties.Add(xmlTag, "IA15A")
        Me.MESSAGE.ExtendedProperties.Add("ROOT", "True")

        Me.MESSAGE.MessageSenderColumn.ExtendedProperties.Add(xmlTag, "MesSenMES3")
        Me.MESSAGE.MessageRecipientColumn.ExtendedProperties.Add(xmlTag, "MesRecMES6")
        Me.MESSAGE.DateOfPreparationColumn.ExtendedProperties.Add(xmlTag, "DatOfPreMES9")
        Me.MESSAGE.TimeOfPreparationColumn.ExtendedProperties.Add(xmlTag, "TimOfPreMES10")
        Me.MESSAGE.PriorityColumn.ExtendedProperties.Add(xmlTag, "PriMES15")
        Me.MESSAGE.TestIndicatorColumn.ExtendedProperties.Add(xmlTag, "TesIndMES18")
        Me.MESSAGE.MessageIdentificationColumn.ExtendedProperties.Add(xmlTag, "MesIdeMES19")
        Me.MESSAGE.MessageTypeColumn.ExtendedProperties.Add(xmlTag, "MesTypMES20")
        Me.MESSAGE.CorrelationIdentifierColumn.ExtendedProperties.Add(xmlTag, "CorIdeMES25")
        Me.HEADER.ReferenceNumberColumn.ExtendedProperties.Add(xmlTag, "RefNumHEA4")
        Me.HEADER.TypeOfDeclarationColumn.ExtendedProperties.Add(xmlTag, "TypOfDecHEA24")
        Me.HEADER.CountryOfDestinationCodeColumn.ExtendedProperties.Add(xmlTag, "CouOfDesCodHEA30")
        Me.HEADER.AgreedLocationOfGoodsCodeColumn.ExtendedProperties.Add(xmlTag, "AgrLocOfGooCodHEA38")
        Me.HEADER.AgreedLocationOfGoodsColumn.ExtendedProperties.Add(xmlTag, "AgrLocOfGooHEA39")
        Me.HEADER.AgreedLocationOfGoodsLNGColumn.ExtendedProperties.Add(xmlTag, "AgrLocOfGooHEA39LNG")
        Me.HEADER.CountryOfDispatchColumn.ExtendedProperties.Add(xmlTag, "CouOfDisCodHEA55")
        Me.HEADER.TransportModeAtBorderColumn.ExtendedProperties.Add(xmlTag, "TraModAtBorHEA76")
        Me.HEADER.IdentityOfMeansOfTransportCrossingBorderColumn.ExtendedProperties.Add(xmlTag, "IdeOfMeaOfTraCroHEA85")
        Me.HEADER.NationalityOfMeansOfTransportCrossingBorderColumn.ExtendedProperties.Add(xmlTag, "NatOfMeaOfTraCroHEA87")
        Me.HEADER.AcceptanceDateColumn.ExtendedProperties.Add(xmlTag, "AccDatHEA158")
        Me.HEADER.TotalNumberOfItemsColumn.ExtendedProperties.Add(xmlTag, "TotNumOfIteHEA305")
        Me.HEADER.TotalNumberOfPackagesColumn.ExtendedProperties.Add(xmlTag, "TotNumOfPacHEA306")
        Me.HEADER.TotalGrossMassColumn.ExtendedProperties.Add(xmlTag, "TotGroMasHEA307")
        Me.HEADER.DeclarationDateColumn.ExtendedProperties.Add(xmlTag, "DecDatHEA383")
        Me.HEADER.DeclarationPlaceColumn.ExtendedProperties.Add(xmlTag, "DecPlaHEA394")
        Me.HEADER.DeclarationPlaceLNGColumn.ExtendedProperties.Add(xmlTag, "DecPlaHEA394LNG")
        Me.HEADER.TypeOfDeclarationBox12Column.ExtendedProperties.Add(xmlTag, "TypOfDecBx12HEA651")
        Me.HEADER.ManualEntryNumberColumn.ExtendedProperties.Add(xmlTag, "ManEntNumHEA1028")
        Me.HEADER.ManualEntryYearColumn.ExtendedProperties.Add(xmlTag, "ManEntYeaHEA1029")
        Me.HEADER.MethodOfPaymentColumn.ExtendedProperties.Add(xmlTag, "MetOfPayHEA590")
        Me.EXPORTER.NameColumn.ExtendedProperties.Add(xmlTag, "NamCO17")
        Me.EXPORTER.StreetAndNumberColumn.ExtendedProperties.Add(xmlTag, "StrAndNumCO122")
        Me.EXPORTER.PostalCodeColumn.ExtendedProperties.Add(xmlTag, "PosCodCO123")
        Me.EXPORTER.CityColumn.ExtendedProperties.Add(xmlTag, "CitCO124")
        Me.EXPORTER.CountryCodeColumn.ExtendedProperties.Add(xmlTag, "CouCO125")
        Me.EXPORTER.NADLNGColumn.ExtendedProperties.Add(xmlTag, "NADLNGCO")
        Me.EXPORTER.TINColumn.ExtendedProperties.Add(xmlTag, "IDNumNORTRA2")
        Me.EXPORTER.TinTypeColumn.ExtendedProperties.Add(xmlTag, "IdTypNORTRA1")
        Me.CONSIGNEE.NameColumn.ExtendedProperties.Add(xmlTag, "NamCE17")
        Me.CONSIGNEE.StreetAndNumberColumn.ExtendedProperties.Add(xmlTag, "StrAndNumCE122")
        Me.CONSIGNEE.PostalCodeColumn.ExtendedProperties.Add(xmlTag, "PosCodCE123")
        Me.CONSIGNEE.CityColumn.ExtendedProperties.Add(xmlTag, "CitCE124")
        Me.CONSIGNEE.CountryCodeColumn.ExtendedProperties.Add(xmlTag, "CouCE125")
        Me.CONSIGNEE.NADLNGColumn.ExtendedProperties.Add(xmlTag, "NADLNGCE")
        Me.CONSIGNEE.TINColumn.ExtendedProperties.Add(xmlTag, "IDNumNEETRA2")
        Me.CONSIGNEE.TINTypeColumn.ExtendedProperties.Add(xmlTag, "IDTypNEETRA1")
        Me.CONTROLRESULT.ControlResultCodeColumn.ExtendedProperties.Add(xmlTag, "ConResCodERS16")
        Me.CONTROLRESULT.DateLimitColumn.ExtendedProperties.Add(xmlTag, "DatLimERS69")
        Me.GOODSITEM.ItemNumberColumn.ExtendedProperties.Add(xmlTag, "IteNumGDS7")
        Me.GOODSITEM.GoodsDescriptionColumn.ExtendedProperties.Add(xmlTag, "GooDesGDS23")
        Me.GOODSITEM.GoodsDescriptionLNGColumn.ExtendedProperties.Add(xmlTag, "GooDesGDS23LNG")
        Me.GOODSITEM.GrossMassColumn.ExtendedProperties.Add(xmlTag, "GroMasGDS46")
        Me.GOODSITEM.NetMassColumn.ExtendedProperties.Add(xmlTag, "NetMasGDS48")
        Me.GOODSITEM.ProcedureRequestedColumn.ExtendedProperties.Add(xmlTag, "ProReqGDI1")
        Me.GOODSITEM.PreviousProcedureColumn.ExtendedProperties.Add(xmlTag, "PreProGDI1")
        Me.GOODSITEM.NationalProcedureColumn.ExtendedProperties.Add(xmlTag, "ComNatProGIM1")
        Me.GOODSITEM.CountryOfOriginColumn.ExtendedProperties.Add(xmlTag, "CouOfOriGDI1")
        Me.GOODSITEM.SupplementaryUnitsColumn.ExtendedProperties.Add(xmlTag, "SupUniGDI1")
        Me.GOODSITEM.PreferenceColumn.ExtendedProperties.Add(xmlTag, "Pre4046")
        Me.GOODSITEM.StatisticalValueAmountColumn.ExtendedProperties.Add(xmlTag, "StaValAmoGDI1")
        Me.GOODSITEM.NonCodedProducedDocumentsColumn.ExtendedProperties.Add(xmlTag, "NonCodProdDocGI")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentTypeColumn.ExtendedProperties.Add(xmlTag, "PreDocTypAR21")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceColumn.ExtendedProperties.Add(xmlTag, "PreDocRefAR26")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNGColumn.ExtendedProperties.Add(xmlTag, "PreDocRefLNG")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentCategoryColumn.ExtendedProperties.Add(xmlTag, "PreDocCatPREADMREF21")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRNColumn.ExtendedProperties.Add(xmlTag, "PreDocMrnAR1004")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItemColumn.ExtendedProperties.Add(xmlTag, "PreDocIteAR1005")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantityColumn.ExtendedProperties.Add(xmlTag, "PreDocQuaAR1006")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSupUnitsColumn.ExtendedProperties.Add(xmlTag, "PreDocSupAR1007")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPacColumn.ExtendedProperties.Add(xmlTag, "PreDocSumDecPacAR1035")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLTypeColumn.ExtendedProperties.Add(xmlTag, "PreDocBilOfLadTyp10")
        Me.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentBLNumberColumn.ExtendedProperties.Add(xmlTag, "PreDocBilOfLadNum11")
        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentTypeColumn.ExtendedProperties.Add(xmlTag, "DocTypDC21")
        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceColumn.ExtendedProperties.Add(xmlTag, "DocRefDC23")
        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNGColumn.ExtendedProperties.Add(xmlTag, "DocRefDCLNG")
        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInformationColumn.ExtendedProperties.Add(xmlTag, "DocInfDC1008")
        Me.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentInformationLNGColumn.ExtendedProperties.Add(xmlTag, "DocInfDC1008LNG")
        Me.GOODS_COMMODITY.CombinedNomenclatureColumn.ExtendedProperties.Add(xmlTag, "ComNomCMD1")
        Me.GOODS_COMMODITY.TARICCodeColumn.ExtendedProperties.Add(xmlTag, "TARCodCMD1")
        Me.GOODS_COMMODITY.TARICFirstAdditionalCodeColumn.ExtendedProperties.Add(xmlTag, "TARFirAddCodCMD1")
        Me.GOODS_COMMODITY.TARICSecondAdditionalCodeColumn.ExtendedProperties.Add(xmlTag, "TARSecAddCodCMD1")
        Me.GOODS_COMMODITY.NationalAdditionalCodeColumn.ExtendedProperties.Add(xmlTag, "NAtAddCodCMD1")
        Me.GOODS_TAXES.TypeOfTaxColumn.ExtendedProperties.Add(xmlTag, "TypOfTaxCTX1")
        Me.GOODS_TAXES.TaxBaseColumn.ExtendedProperties.Add(xmlTag, "TaxBasCTX1")
        Me.GOODS_TAXES.RateOfTaxColumn.ExtendedProperties.Add(xmlTag, "RatOfTaxCTX1")
        Me.GOODS_TAXES.AmountOfTaxColumn.ExtendedProperties.Add(xmlTag, "AmoOfTaxTCL1")
        Me.GOODS_TAXES.MethodOfPaymentColumn.ExtendedProperties.Add(xmlTag, "MetOfPayCTX1")
        Me.GOODS_TAXES.CalculationTypeColumn.ExtendedProperties.Add(xmlTag, "CalTypTAXCALGI")
        Me.GOODS_TAXES.InReliefColumn.ExtendedProperties.Add(xmlTag, "InRelTAXCALGI")
        Me.GOODS_TAXES.SuspensionDueDateColumn.ExtendedProperties.Add(xmlTag, "SusDueDatTAXCALGI")
        Me.GOODS_PACKAGES.MarksAndNumberOfPackagesColumn.ExtendedProperties.Add(xmlTag, "MarNumOfPacGS21")
        Me.GOODS_PACKAGES.MarksAndNumberOfPackagesLNGColumn.ExtendedProperties.Add(xmlTag, "MarNumOfPacGS21LNG")
        Me.GOODS_PACKAGES.KindOfPackagesColumn.ExtendedProperties.Add(xmlTag, "KinOfPacGS23")
        Me.GOODS_PACKAGES.NumberOfPackagesColumn.ExtendedProperties.Add(xmlTag, "NumOfPacGS24")
        Me.GOODS_PACKAGES.NumberOfPiecesColumn.ExtendedProperties.Add(xmlTag, "NumOfPieGS25")
        Me.Goods_SupUnits.SupUnitKeyColumn.ExtendedProperties.Add(xmlTag, "SupUniCodTAXADDELE101")
        Me.Goods_SupUnits.SupUnitValueColumn.ExtendedProperties.Add(xmlTag, "AmoOfSupUniTAXADDELE100")
        Me.GOODS_POSTPONE.PostponeCodeColumn.ExtendedProperties.Add(xmlTag, "PosPayCodPOSPAYGI404")
        Me.GOODS_Relief.ReliefCodeColumn.ExtendedProperties.Add(xmlTag, "RelRelCod02")
        Me.Goods_Warehouse.WarehouseTypeColumn.ExtendedProperties.Add(xmlTag, "WartypWARIDGI10")
        Me.Goods_Warehouse.AuthorizationCountryColumn.ExtendedProperties.Add(xmlTag, "AutCouWARIDGI20")
        Me.Goods_Warehouse.WarehouseIdentificationColumn.ExtendedProperties.Add(xmlTag, "WarIdeWARIDEGI19")
        Me.DECLARANT.NameColumn.ExtendedProperties.Add(xmlTag, "NamTRE1")
        Me.DECLARANT.StreetAndNumberColumn.ExtendedProperties.Add(xmlTag, "StrAndNumTRE1")
        Me.DECLARANT.PostalCodeColumn.ExtendedProperties.Add(xmlTag, "PosCodTRE1")
        Me.DECLARANT.CityColumn.ExtendedProperties.Add(xmlTag, "CitTRE1")
        Me.DECLARANT.CountryCodeColumn.ExtendedProperties.Add(xmlTag, "CouCodTRE1")
        Me.DECLARANT.NADLNGColumn.ExtendedProperties.Add(xmlTag, "TRAREPLNG")
        Me.DECLARANT.TINColumn.ExtendedProperties.Add(xmlTag, "TINTRE1")
        Me.DECLARANT.SpecialMentionColumn.ExtendedProperties.Add(xmlTag, "SpeMenTRE410")
        Me.REPRESENATIVE.RepresentativeStatusCodeColumn.ExtendedProperties.Add(xmlTag, "RepStatCodSTATREP386")
        Me.IMPORTCUSTOMSOFFICE.ReferenceNumberColumn.ExtendedProperties.Add(xmlTag, "RefNumIMPCUSOFF")
        Me.ENTRYCUSTOMSOFFICE.ReferenceNumberColumn.ExtendedProperties.Add(xmlTag, "EnCusOffRefNum01")
    End Sub
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MESSAGEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMessageSender As Global.System.Data.DataColumn
        
        Private columnMessageRecipient As Global.System.Data.DataColumn
        
        Private columnDateOfPreparation As Global.System.Data.DataColumn
        
        Private columnTimeOfPreparation As Global.System.Data.DataColumn
        
        Private columnPriority As Global.System.Data.DataColumn
        
        Private columnTestIndicator As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        Private columnMessageType As Global.System.Data.DataColumn
        
        Private columnCorrelationIdentifier As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MESSAGE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageSenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageSender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageRecipientColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageRecipient
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DateOfPreparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfPreparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TimeOfPreparationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeOfPreparation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PriorityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriority
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TestIndicatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestIndicator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageIdentification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CorrelationIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrelationIdentifier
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MESSAGERow
            Get
                Return CType(Me.Rows(index),MESSAGERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowChanging As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowChanged As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowDeleting As MESSAGERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MESSAGERowDeleted As MESSAGERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMESSAGERow(ByVal row As MESSAGERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMESSAGERow( _
                    ByVal MessageSender As String,  _
                    ByVal MessageRecipient As String,  _
                    ByVal DateOfPreparation As Integer,  _
                    ByVal TimeOfPreparation As String,  _
                    ByVal Priority As String,  _
                    ByVal TestIndicator As String,  _
                    ByVal MessageIdentification As String,  _
                    ByVal MessageType As String,  _
                    ByVal CorrelationIdentifier As String) As MESSAGERow
            Dim rowMESSAGERow As MESSAGERow = CType(Me.NewRow,MESSAGERow)
            Dim columnValuesArray() As Object = New Object() {MessageSender, MessageRecipient, DateOfPreparation, TimeOfPreparation, Priority, TestIndicator, MessageIdentification, MessageType, CorrelationIdentifier}
            rowMESSAGERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMESSAGERow)
            Return rowMESSAGERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MESSAGEDataTable = CType(MyBase.Clone,MESSAGEDataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
