Option Strict Off
Option Explicit On

Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_OperationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDeclarationTypeA As Global.System.Data.DataColumn
        
        Private columnDeclarationTypeB As Global.System.Data.DataColumn
        
        Private columnDeclarationTypeC As Global.System.Data.DataColumn
        
        Private columnDocumentTypeID As Global.System.Data.DataColumn
        
        Private columnDocumentType As Global.System.Data.DataColumn
        
        Private columnTotalItems As Global.System.Data.DataColumn
        
        Private columnTotalPackages As Global.System.Data.DataColumn
        
        Private columnCountryOfDestinationCode As Global.System.Data.DataColumn
        
        Private columnCountryOfDispatchCode As Global.System.Data.DataColumn
        
        Private columnCountryOfDispatchName As Global.System.Data.DataColumn
        
        Private columnBorderTransportID As Global.System.Data.DataColumn
        
        Private columnDepartureTransportID As Global.System.Data.DataColumn
        
        Private columnDepartureVesselName As Global.System.Data.DataColumn
        
        Private columnDepartureVesselFlag As Global.System.Data.DataColumn
        
        Private columnContainerized As Global.System.Data.DataColumn
        
        Private columnBorderVesselName As Global.System.Data.DataColumn
        
        Private columnBorderVesselFlag As Global.System.Data.DataColumn
        
        Private columnInlandTransportModeID As Global.System.Data.DataColumn
        
        Private columnBorderTransportModeID As Global.System.Data.DataColumn
        
        Private columnBorderTransportMode As Global.System.Data.DataColumn
        
        Private columnInlandTransportMode As Global.System.Data.DataColumn
        
        Private columnPlaceOfLoading As Global.System.Data.DataColumn
        
        Private columnDepartureCustom As Global.System.Data.DataColumn
        
        Private columnDestinationCustom As Global.System.Data.DataColumn
        
        Private columnTotalGrossMass As Global.System.Data.DataColumn
        
        Private columnLRN As Global.System.Data.DataColumn
        
        Private columnLocationofGoods As Global.System.Data.DataColumn
        
        Private columnDeclarationDate As Global.System.Data.DataColumn
        
        Private columnDeclarationPlace As Global.System.Data.DataColumn
        
        Private columnSpecificCircumstanceIndicatorID As Global.System.Data.DataColumn
        
        Private columnSpecificCircumstanceIndicator As Global.System.Data.DataColumn
        
        Private columnTransportChargesPaymentTypeID As Global.System.Data.DataColumn
        
        Private columnTransportChargesPaymentType As Global.System.Data.DataColumn
        
        Private columnEdeID As Global.System.Data.DataColumn
        
        Private columnConsignorID As Global.System.Data.DataColumn
        
        Private columnConsignorName As Global.System.Data.DataColumn
        
        Private columnConsignorTIN As Global.System.Data.DataColumn
        
        Private columnConsignorAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsignorPostalCode As Global.System.Data.DataColumn
        
        Private columnConsignorCityName As Global.System.Data.DataColumn
        
        Private columnConsignorCountryID As Global.System.Data.DataColumn
        
        Private columnConsignorTaxOfficeName As Global.System.Data.DataColumn
        
        Private columnConsignorSpecialMention As Global.System.Data.DataColumn
        
        Private columnConsigneeID As Global.System.Data.DataColumn
        
        Private columnConsigneeName As Global.System.Data.DataColumn
        
        Private columnConsigneeTIN As Global.System.Data.DataColumn
        
        Private columnConsigneeAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsigneePostalCode As Global.System.Data.DataColumn
        
        Private columnConsigneeCityName As Global.System.Data.DataColumn
        
        Private columnConsigneeCountryID As Global.System.Data.DataColumn
        
        Private columnConsigneeTaxOfficeName As Global.System.Data.DataColumn
        
        Private columnConsigneeSpecialMention As Global.System.Data.DataColumn
        
        Private columnMsgSender As Global.System.Data.DataColumn
        
        Private columnMsgReceiver As Global.System.Data.DataColumn
        
        Private columnMsgDateTime As Global.System.Data.DataColumn
        
        Private columnDeclarationSeqNr As Global.System.Data.DataColumn
        
        Private columnBrokerID As Global.System.Data.DataColumn
        
        Private columnBrokerTIN As Global.System.Data.DataColumn
        
        Private columnBrokerAddress As Global.System.Data.DataColumn
        
        Private columnBrokerCountryID As Global.System.Data.DataColumn
        
        Private columnBrokerType As Global.System.Data.DataColumn
        
        Private columnCurrencyID As Global.System.Data.DataColumn
        
        Private columnCurrencyAmount As Global.System.Data.DataColumn
        
        Private columnCurrencyRate As Global.System.Data.DataColumn
        
        Private columnDeliveryTerms As Global.System.Data.DataColumn
        
        Private columnDeliveryTermsDescription As Global.System.Data.DataColumn
        
        Private columnKAP As Global.System.Data.DataColumn
        
        Private columnInvoiceDetails As Global.System.Data.DataColumn
        
        Private columnBankDetails As Global.System.Data.DataColumn
        
        Private columnPersonInCharge As Global.System.Data.DataColumn
        
        Private columnCommercialTypeID As Global.System.Data.DataColumn
        
        Private columnCommercialType As Global.System.Data.DataColumn
        
        Private columnEDEType As Global.System.Data.DataColumn
        
        Private columnBrokerPtyxio As Global.System.Data.DataColumn
        
        Private columnCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnCountryOfOriginName As Global.System.Data.DataColumn
        
        Private columnCommercialReference As Global.System.Data.DataColumn
        
        Private columnCaseID As Global.System.Data.DataColumn
        
        Private columnCaseRef As Global.System.Data.DataColumn
        
        Private columnEDERef As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        Private columnSavingNumber As Global.System.Data.DataColumn
        
        Private columnArrivalDate As Global.System.Data.DataColumn
        
        Private columnEUConsignorTIN As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        Private columnBrokerSpecialMention As Global.System.Data.DataColumn
        
        Private columnManualEntryNumber As Global.System.Data.DataColumn
        
        Private columnManualEntryYear As Global.System.Data.DataColumn
        
        Private columnMethodOfPaymentKey As Global.System.Data.DataColumn
        
        Private columnComplementaryCode As Global.System.Data.DataColumn
        
        Private columnMethodOfPayment As Global.System.Data.DataColumn
        
        Private columnConsignorTINType As Global.System.Data.DataColumn
        
        Private columnConsigneeTINType As Global.System.Data.DataColumn
        
        Private columnLocationOfGoodsKey As Global.System.Data.DataColumn
        
        Private columnAuthLocationOfGoods As Global.System.Data.DataColumn
        
        Private columnAcceptDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEDE_OperationRow( _
                    ByVal DeclarationTypeA As String,  _
                    ByVal DeclarationTypeB As String,  _
                    ByVal DeclarationTypeC As String,  _
                    ByVal DocumentTypeID As System.Guid,  _
                    ByVal DocumentType As String,  _
                    ByVal TotalItems As Integer,  _
                    ByVal TotalPackages As Integer,  _
                    ByVal CountryOfDestinationCode As String,  _
                    ByVal CountryOfDispatchCode As String,  _
                    ByVal CountryOfDispatchName As String,  _
                    ByVal BorderTransportID As System.Guid,  _
                    ByVal DepartureTransportID As System.Guid,  _
                    ByVal DepartureVesselName As String,  _
                    ByVal DepartureVesselFlag As String,  _
                    ByVal Containerized As Boolean,  _
                    ByVal BorderVesselName As String,  _
                    ByVal BorderVesselFlag As String,  _
                    ByVal InlandTransportModeID As System.Guid,  _
                    ByVal BorderTransportModeID As System.Guid,  _
                    ByVal BorderTransportMode As String,  _
                    ByVal InlandTransportMode As String,  _
                    ByVal PlaceOfLoading As String,  _
                    ByVal DepartureCustom As String,  _
                    ByVal DestinationCustom As String,  _
                    ByVal TotalGrossMass As Decimal,  _
                    ByVal LRN As String,  _
                    ByVal LocationofGoods As String,  _
                    ByVal DeclarationDate As Date,  _
                    ByVal DeclarationPlace As String,  _
                    ByVal SpecificCircumstanceIndicatorID As System.Guid,  _
                    ByVal SpecificCircumstanceIndicator As String,  _
                    ByVal TransportChargesPaymentTypeID As System.Guid,  _
                    ByVal TransportChargesPaymentType As String,  _
                    ByVal EdeID As System.Guid,  _
                    ByVal ConsignorID As String,  _
                    ByVal ConsignorName As String,  _
                    ByVal ConsignorTIN As String,  _
                    ByVal ConsignorAddressStreet As String,  _
                    ByVal ConsignorPostalCode As String,  _
                    ByVal ConsignorCityName As String,  _
                    ByVal ConsignorCountryID As String,  _
                    ByVal ConsignorTaxOfficeName As String,  _
                    ByVal ConsignorSpecialMention As String,  _
                    ByVal ConsigneeID As String,  _
                    ByVal ConsigneeName As String,  _
                    ByVal ConsigneeTIN As String,  _
                    ByVal ConsigneeAddressStreet As String,  _
                    ByVal ConsigneePostalCode As String,  _
                    ByVal ConsigneeCityName As String,  _
                    ByVal ConsigneeCountryID As String,  _
                    ByVal ConsigneeTaxOfficeName As String,  _
                    ByVal ConsigneeSpecialMention As String,  _
                    ByVal MsgSender As String,  _
                    ByVal MsgReceiver As String,  _
                    ByVal MsgDateTime As Date,  _
                    ByVal DeclarationSeqNr As Integer,  _
                    ByVal BrokerID As String,  _
                    ByVal BrokerTIN As String,  _
                    ByVal BrokerAddress As String,  _
                    ByVal BrokerCountryID As String,  _
                    ByVal BrokerType As String,  _
                    ByVal CurrencyID As String,  _
                    ByVal CurrencyAmount As Decimal,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal DeliveryTerms As String,  _
                    ByVal DeliveryTermsDescription As String,  _
                    ByVal KAP As String,  _
                    ByVal InvoiceDetails As String,  _
                    ByVal BankDetails As String,  _
                    ByVal PersonInCharge As String,  _
                    ByVal CommercialTypeID As System.Guid,  _
                    ByVal CommercialType As String,  _
                    ByVal EDEType As Integer,  _
                    ByVal BrokerPtyxio As String,  _
                    ByVal CountryOfOrigin As String,  _
                    ByVal CountryOfOriginName As String,  _
                    ByVal CommercialReference As String,  _
                    ByVal CaseID As System.Guid,  _
                    ByVal CaseRef As String,  _
                    ByVal EDERef As String,  _
                    ByVal MRN As String,  _
                    ByVal SavingNumber As String,  _
                    ByVal ArrivalDate As Date,  _
                    ByVal EUConsignorTIN As String,  _
                    ByVal MessageIdentification As String,  _
                    ByVal BrokerSpecialMention As String,  _
                    ByVal ManualEntryNumber As String,  _
                    ByVal ManualEntryYear As String,  _
                    ByVal MethodOfPaymentKey As String,  _
                    ByVal ComplementaryCode As String,  _
                    ByVal MethodOfPayment As System.Guid,  _
                    ByVal ConsignorTINType As Integer,  _
                    ByVal ConsigneeTINType As Integer,  _
                    ByVal LocationOfGoodsKey As String,  _
                    ByVal AuthLocationOfGoods As String,  _
                    ByVal AcceptDate As Date) As EDE_OperationRow
            Dim rowEDE_OperationRow As EDE_OperationRow = CType(Me.NewRow,EDE_OperationRow)
            Dim columnValuesArray() As Object = New Object() {DeclarationTypeA, DeclarationTypeB, DeclarationTypeC, DocumentTypeID, DocumentType, TotalItems, TotalPackages, CountryOfDestinationCode, CountryOfDispatchCode, CountryOfDispatchName, BorderTransportID, DepartureTransportID, DepartureVesselName, DepartureVesselFlag, Containerized, BorderVesselName, BorderVesselFlag, InlandTransportModeID, BorderTransportModeID, BorderTransportMode, InlandTransportMode, PlaceOfLoading, DepartureCustom, DestinationCustom, TotalGrossMass, LRN, LocationofGoods, DeclarationDate, DeclarationPlace, SpecificCircumstanceIndicatorID, SpecificCircumstanceIndicator, TransportChargesPaymentTypeID, TransportChargesPaymentType, EdeID, ConsignorID, ConsignorName, ConsignorTIN, ConsignorAddressStreet, ConsignorPostalCode, ConsignorCityName, ConsignorCountryID, ConsignorTaxOfficeName, ConsignorSpecialMention, ConsigneeID, ConsigneeName, ConsigneeTIN, ConsigneeAddressStreet, ConsigneePostalCode, ConsigneeCityName, ConsigneeCountryID, ConsigneeTaxOfficeName, ConsigneeSpecialMention, MsgSender, MsgReceiver, MsgDateTime, DeclarationSeqNr, BrokerID, BrokerTIN, BrokerAddress, BrokerCountryID, BrokerType, CurrencyID, CurrencyAmount, CurrencyRate, DeliveryTerms, DeliveryTermsDescription, KAP, InvoiceDetails, BankDetails, PersonInCharge, CommercialTypeID, CommercialType, EDEType, BrokerPtyxio, CountryOfOrigin, CountryOfOriginName, CommercialReference, CaseID, CaseRef, EDERef, MRN, SavingNumber, ArrivalDate, EUConsignorTIN, MessageIdentification, BrokerSpecialMention, ManualEntryNumber, ManualEntryYear, MethodOfPaymentKey, ComplementaryCode, MethodOfPayment, ConsignorTINType, ConsigneeTINType, LocationOfGoodsKey, AuthLocationOfGoods, AcceptDate}
            rowEDE_OperationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEDE_OperationRow)
            Return rowEDE_OperationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEdeID(ByVal EdeID As System.Guid) As EDE_OperationRow
            Return CType(Me.Rows.Find(New Object() {EdeID}),EDE_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EDE_OperationDataTable = CType(MyBase.Clone,EDE_OperationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EDE_OperationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDeclarationTypeA = MyBase.Columns("DeclarationTypeA")
            Me.columnDeclarationTypeB = MyBase.Columns("DeclarationTypeB")
            Me.columnDeclarationTypeC = MyBase.Columns("DeclarationTypeC")
            Me.columnDocumentTypeID = MyBase.Columns("DocumentTypeID")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnTotalItems = MyBase.Columns("TotalItems")
            Me.columnTotalPackages = MyBase.Columns("TotalPackages")
            Me.columnCountryOfDestinationCode = MyBase.Columns("CountryOfDestinationCode")
            Me.columnCountryOfDispatchCode = MyBase.Columns("CountryOfDispatchCode")
            Me.columnCountryOfDispatchName = MyBase.Columns("CountryOfDispatchName")
            Me.columnBorderTransportID = MyBase.Columns("BorderTransportID")
            Me.columnDepartureTransportID = MyBase.Columns("DepartureTransportID")
            Me.columnDepartureVesselName = MyBase.Columns("DepartureVesselName")
            Me.columnDepartureVesselFlag = MyBase.Columns("DepartureVesselFlag")
            Me.columnContainerized = MyBase.Columns("Containerized")
            Me.columnBorderVesselName = MyBase.Columns("BorderVesselName")
            Me.columnBorderVesselFlag = MyBase.Columns("BorderVesselFlag")
            Me.columnInlandTransportModeID = MyBase.Columns("InlandTransportModeID")
            Me.columnBorderTransportModeID = MyBase.Columns("BorderTransportModeID")
            Me.columnBorderTransportMode = MyBase.Columns("BorderTransportMode")
            Me.columnInlandTransportMode = MyBase.Columns("InlandTransportMode")
            Me.columnPlaceOfLoading = MyBase.Columns("PlaceOfLoading")
            Me.columnDepartureCustom = MyBase.Columns("DepartureCustom")
            Me.columnDestinationCustom = MyBase.Columns("DestinationCustom")
            Me.columnTotalGrossMass = MyBase.Columns("TotalGrossMass")
            Me.columnLRN = MyBase.Columns("LRN")
            Me.columnLocationofGoods = MyBase.Columns("LocationofGoods")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnDeclarationPlace = MyBase.Columns("DeclarationPlace")
            Me.columnSpecificCircumstanceIndicatorID = MyBase.Columns("SpecificCircumstanceIndicatorID")
            Me.columnSpecificCircumstanceIndicator = MyBase.Columns("SpecificCircumstanceIndicator")
            Me.columnTransportChargesPaymentTypeID = MyBase.Columns("TransportChargesPaymentTypeID")
            Me.columnTransportChargesPaymentType = MyBase.Columns("TransportChargesPaymentType")
            Me.columnEdeID = MyBase.Columns("EdeID")
            Me.columnConsignorID = MyBase.Columns("ConsignorID")
            Me.columnConsignorName = MyBase.Columns("ConsignorName")
            Me.columnConsignorTIN = MyBase.Columns("ConsignorTIN")
            Me.columnConsignorAddressStreet = MyBase.Columns("ConsignorAddressStreet")
            Me.columnConsignorPostalCode = MyBase.Columns("ConsignorPostalCode")
            Me.columnConsignorCityName = MyBase.Columns("ConsignorCityName")
            Me.columnConsignorCountryID = MyBase.Columns("ConsignorCountryID")
            Me.columnConsignorTaxOfficeName = MyBase.Columns("ConsignorTaxOfficeName")
            Me.columnConsignorSpecialMention = MyBase.Columns("ConsignorSpecialMention")
            Me.columnConsigneeID = MyBase.Columns("ConsigneeID")
            Me.columnConsigneeName = MyBase.Columns("ConsigneeName")
            Me.columnConsigneeTIN = MyBase.Columns("ConsigneeTIN")
            Me.columnConsigneeAddressStreet = MyBase.Columns("ConsigneeAddressStreet")
            Me.columnConsigneePostalCode = MyBase.Columns("ConsigneePostalCode")
            Me.columnConsigneeCityName = MyBase.Columns("ConsigneeCityName")
            Me.columnConsigneeCountryID = MyBase.Columns("ConsigneeCountryID")
            Me.columnConsigneeTaxOfficeName = MyBase.Columns("ConsigneeTaxOfficeName")
            Me.columnConsigneeSpecialMention = MyBase.Columns("ConsigneeSpecialMention")
            Me.columnMsgSender = MyBase.Columns("MsgSender")
            Me.columnMsgReceiver = MyBase.Columns("MsgReceiver")
            Me.columnMsgDateTime = MyBase.Columns("MsgDateTime")
            Me.columnDeclarationSeqNr = MyBase.Columns("DeclarationSeqNr")
            Me.columnBrokerID = MyBase.Columns("BrokerID")
            Me.columnBrokerTIN = MyBase.Columns("BrokerTIN")
            Me.columnBrokerAddress = MyBase.Columns("BrokerAddress")
            Me.columnBrokerCountryID = MyBase.Columns("BrokerCountryID")
            Me.columnBrokerType = MyBase.Columns("BrokerType")
            Me.columnCurrencyID = MyBase.Columns("CurrencyID")
            Me.columnCurrencyAmount = MyBase.Columns("CurrencyAmount")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnDeliveryTerms = MyBase.Columns("DeliveryTerms")
            Me.columnDeliveryTermsDescription = MyBase.Columns("DeliveryTermsDescription")
            Me.columnKAP = MyBase.Columns("KAP")
            Me.columnInvoiceDetails = MyBase.Columns("InvoiceDetails")
            Me.columnBankDetails = MyBase.Columns("BankDetails")
            Me.columnPersonInCharge = MyBase.Columns("PersonInCharge")
            Me.columnCommercialTypeID = MyBase.Columns("CommercialTypeID")
            Me.columnCommercialType = MyBase.Columns("CommercialType")
            Me.columnEDEType = MyBase.Columns("EDEType")
            Me.columnBrokerPtyxio = MyBase.Columns("BrokerPtyxio")
            Me.columnCountryOfOrigin = MyBase.Columns("CountryOfOrigin")
            Me.columnCountryOfOriginName = MyBase.Columns("CountryOfOriginName")
            Me.columnCommercialReference = MyBase.Columns("CommercialReference")
            Me.columnCaseID = MyBase.Columns("CaseID")
            Me.columnCaseRef = MyBase.Columns("CaseRef")
            Me.columnEDERef = MyBase.Columns("EDERef")
            Me.columnMRN = MyBase.Columns("MRN")
            Me.columnSavingNumber = MyBase.Columns("SavingNumber")
            Me.columnArrivalDate = MyBase.Columns("ArrivalDate")
            Me.columnEUConsignorTIN = MyBase.Columns("EUConsignorTIN")
            Me.columnMessageIdentification = MyBase.Columns("MessageIdentification")
            Me.columnBrokerSpecialMention = MyBase.Columns("BrokerSpecialMention")
            Me.columnManualEntryNumber = MyBase.Columns("ManualEntryNumber")
            Me.columnManualEntryYear = MyBase.Columns("ManualEntryYear")
            Me.columnMethodOfPaymentKey = MyBase.Columns("MethodOfPaymentKey")
            Me.columnComplementaryCode = MyBase.Columns("ComplementaryCode")
            Me.columnMethodOfPayment = MyBase.Columns("MethodOfPayment")
            Me.columnConsignorTINType = MyBase.Columns("ConsignorTINType")
            Me.columnConsigneeTINType = MyBase.Columns("ConsigneeTINType")
            Me.columnLocationOfGoodsKey = MyBase.Columns("LocationOfGoodsKey")
            Me.columnAuthLocationOfGoods = MyBase.Columns("AuthLocationOfGoods")
            Me.columnAcceptDate = MyBase.Columns("AcceptDate")
        End Sub
        
    End Class
    
End Class
