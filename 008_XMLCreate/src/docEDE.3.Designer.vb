Option Strict Off
Option Explicit On

Partial Public Class docEDE
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EDE_OperationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDeclarationTypeA = New Global.System.Data.DataColumn("DeclarationTypeA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationTypeA)
            Me.columnDeclarationTypeB = New Global.System.Data.DataColumn("DeclarationTypeB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationTypeB)
            Me.columnDeclarationTypeC = New Global.System.Data.DataColumn("DeclarationTypeC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationTypeC)
            Me.columnDocumentTypeID = New Global.System.Data.DataColumn("DocumentTypeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentTypeID)
            Me.columnDocumentType = New Global.System.Data.DataColumn("DocumentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentType)
            Me.columnTotalItems = New Global.System.Data.DataColumn("TotalItems", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItems)
            Me.columnTotalPackages = New Global.System.Data.DataColumn("TotalPackages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPackages)
            Me.columnCountryOfDestinationCode = New Global.System.Data.DataColumn("CountryOfDestinationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDestinationCode)
            Me.columnCountryOfDispatchCode = New Global.System.Data.DataColumn("CountryOfDispatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDispatchCode)
            Me.columnCountryOfDispatchName = New Global.System.Data.DataColumn("CountryOfDispatchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDispatchName)
            Me.columnBorderTransportID = New Global.System.Data.DataColumn("BorderTransportID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderTransportID)
            Me.columnDepartureTransportID = New Global.System.Data.DataColumn("DepartureTransportID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureTransportID)
            Me.columnDepartureVesselName = New Global.System.Data.DataColumn("DepartureVesselName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureVesselName)
            Me.columnDepartureVesselFlag = New Global.System.Data.DataColumn("DepartureVesselFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureVesselFlag)
            Me.columnContainerized = New Global.System.Data.DataColumn("Containerized", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerized)
            Me.columnBorderVesselName = New Global.System.Data.DataColumn("BorderVesselName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderVesselName)
            Me.columnBorderVesselFlag = New Global.System.Data.DataColumn("BorderVesselFlag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderVesselFlag)
            Me.columnInlandTransportModeID = New Global.System.Data.DataColumn("InlandTransportModeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInlandTransportModeID)
            Me.columnBorderTransportModeID = New Global.System.Data.DataColumn("BorderTransportModeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderTransportModeID)
            Me.columnBorderTransportMode = New Global.System.Data.DataColumn("BorderTransportMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderTransportMode)
            Me.columnInlandTransportMode = New Global.System.Data.DataColumn("InlandTransportMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInlandTransportMode)
            Me.columnPlaceOfLoading = New Global.System.Data.DataColumn("PlaceOfLoading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfLoading)
            Me.columnDepartureCustom = New Global.System.Data.DataColumn("DepartureCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureCustom)
            Me.columnDestinationCustom = New Global.System.Data.DataColumn("DestinationCustom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinationCustom)
            Me.columnTotalGrossMass = New Global.System.Data.DataColumn("TotalGrossMass", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGrossMass)
            Me.columnLRN = New Global.System.Data.DataColumn("LRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLRN)
            Me.columnLocationofGoods = New Global.System.Data.DataColumn("LocationofGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationofGoods)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnDeclarationPlace = New Global.System.Data.DataColumn("DeclarationPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationPlace)
            Me.columnSpecificCircumstanceIndicatorID = New Global.System.Data.DataColumn("SpecificCircumstanceIndicatorID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificCircumstanceIndicatorID)
            Me.columnSpecificCircumstanceIndicator = New Global.System.Data.DataColumn("SpecificCircumstanceIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificCircumstanceIndicator)
            Me.columnTransportChargesPaymentTypeID = New Global.System.Data.DataColumn("TransportChargesPaymentTypeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportChargesPaymentTypeID)
            Me.columnTransportChargesPaymentType = New Global.System.Data.DataColumn("TransportChargesPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportChargesPaymentType)
            Me.columnEdeID = New Global.System.Data.DataColumn("EdeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdeID)
            Me.columnConsignorID = New Global.System.Data.DataColumn("ConsignorID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorID)
            Me.columnConsignorName = New Global.System.Data.DataColumn("ConsignorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorName)
            Me.columnConsignorTIN = New Global.System.Data.DataColumn("ConsignorTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTIN)
            Me.columnConsignorAddressStreet = New Global.System.Data.DataColumn("ConsignorAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorAddressStreet)
            Me.columnConsignorPostalCode = New Global.System.Data.DataColumn("ConsignorPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorPostalCode)
            Me.columnConsignorCityName = New Global.System.Data.DataColumn("ConsignorCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorCityName)
            Me.columnConsignorCountryID = New Global.System.Data.DataColumn("ConsignorCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorCountryID)
            Me.columnConsignorTaxOfficeName = New Global.System.Data.DataColumn("ConsignorTaxOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTaxOfficeName)
            Me.columnConsignorSpecialMention = New Global.System.Data.DataColumn("ConsignorSpecialMention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSpecialMention)
            Me.columnConsigneeID = New Global.System.Data.DataColumn("ConsigneeID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeID)
            Me.columnConsigneeName = New Global.System.Data.DataColumn("ConsigneeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeName)
            Me.columnConsigneeTIN = New Global.System.Data.DataColumn("ConsigneeTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTIN)
            Me.columnConsigneeAddressStreet = New Global.System.Data.DataColumn("ConsigneeAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeAddressStreet)
            Me.columnConsigneePostalCode = New Global.System.Data.DataColumn("ConsigneePostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneePostalCode)
            Me.columnConsigneeCityName = New Global.System.Data.DataColumn("ConsigneeCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeCityName)
            Me.columnConsigneeCountryID = New Global.System.Data.DataColumn("ConsigneeCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeCountryID)
            Me.columnConsigneeTaxOfficeName = New Global.System.Data.DataColumn("ConsigneeTaxOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTaxOfficeName)
            Me.columnConsigneeSpecialMention = New Global.System.Data.DataColumn("ConsigneeSpecialMention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSpecialMention)
            Me.columnMsgSender = New Global.System.Data.DataColumn("MsgSender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgSender)
            Me.columnMsgReceiver = New Global.System.Data.DataColumn("MsgReceiver", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgReceiver)
            Me.columnMsgDateTime = New Global.System.Data.DataColumn("MsgDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMsgDateTime)
            Me.columnDeclarationSeqNr = New Global.System.Data.DataColumn("DeclarationSeqNr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationSeqNr)
            Me.columnBrokerID = New Global.System.Data.DataColumn("BrokerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerID)
            Me.columnBrokerTIN = New Global.System.Data.DataColumn("BrokerTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerTIN)
            Me.columnBrokerAddress = New Global.System.Data.DataColumn("BrokerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerAddress)
            Me.columnBrokerCountryID = New Global.System.Data.DataColumn("BrokerCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerCountryID)
            Me.columnBrokerType = New Global.System.Data.DataColumn("BrokerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerType)
            Me.columnCurrencyID = New Global.System.Data.DataColumn("CurrencyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyID)
            Me.columnCurrencyAmount = New Global.System.Data.DataColumn("CurrencyAmount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyAmount)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnDeliveryTerms = New Global.System.Data.DataColumn("DeliveryTerms", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryTerms)
            Me.columnDeliveryTermsDescription = New Global.System.Data.DataColumn("DeliveryTermsDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliveryTermsDescription)
            Me.columnKAP = New Global.System.Data.DataColumn("KAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKAP)
            Me.columnInvoiceDetails = New Global.System.Data.DataColumn("InvoiceDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDetails)
            Me.columnBankDetails = New Global.System.Data.DataColumn("BankDetails", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankDetails)
            Me.columnPersonInCharge = New Global.System.Data.DataColumn("PersonInCharge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonInCharge)
            Me.columnCommercialTypeID = New Global.System.Data.DataColumn("CommercialTypeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialTypeID)
            Me.columnCommercialType = New Global.System.Data.DataColumn("CommercialType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialType)
            Me.columnEDEType = New Global.System.Data.DataColumn("EDEType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDEType)
            Me.columnBrokerPtyxio = New Global.System.Data.DataColumn("BrokerPtyxio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerPtyxio)
            Me.columnCountryOfOrigin = New Global.System.Data.DataColumn("CountryOfOrigin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfOrigin)
            Me.columnCountryOfOriginName = New Global.System.Data.DataColumn("CountryOfOriginName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfOriginName)
            Me.columnCommercialReference = New Global.System.Data.DataColumn("CommercialReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialReference)
            Me.columnCaseID = New Global.System.Data.DataColumn("CaseID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseID)
            Me.columnCaseRef = New Global.System.Data.DataColumn("CaseRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseRef)
            Me.columnEDERef = New Global.System.Data.DataColumn("EDERef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDERef)
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.columnSavingNumber = New Global.System.Data.DataColumn("SavingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSavingNumber)
            Me.columnArrivalDate = New Global.System.Data.DataColumn("ArrivalDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDate)
            Me.columnEUConsignorTIN = New Global.System.Data.DataColumn("EUConsignorTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEUConsignorTIN)
            Me.columnMessageIdentification = New Global.System.Data.DataColumn("MessageIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageIdentification)
            Me.columnBrokerSpecialMention = New Global.System.Data.DataColumn("BrokerSpecialMention", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerSpecialMention)
            Me.columnManualEntryNumber = New Global.System.Data.DataColumn("ManualEntryNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryNumber)
            Me.columnManualEntryYear = New Global.System.Data.DataColumn("ManualEntryYear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManualEntryYear)
            Me.columnMethodOfPaymentKey = New Global.System.Data.DataColumn("MethodOfPaymentKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodOfPaymentKey)
            Me.columnComplementaryCode = New Global.System.Data.DataColumn("ComplementaryCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComplementaryCode)
            Me.columnMethodOfPayment = New Global.System.Data.DataColumn("MethodOfPayment", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMethodOfPayment)
            Me.columnConsignorTINType = New Global.System.Data.DataColumn("ConsignorTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTINType)
            Me.columnConsigneeTINType = New Global.System.Data.DataColumn("ConsigneeTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTINType)
            Me.columnLocationOfGoodsKey = New Global.System.Data.DataColumn("LocationOfGoodsKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationOfGoodsKey)
            Me.columnAuthLocationOfGoods = New Global.System.Data.DataColumn("AuthLocationOfGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthLocationOfGoods)
            Me.columnAcceptDate = New Global.System.Data.DataColumn("AcceptDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcceptDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnEdeID}, true))
            Me.columnDeclarationTypeA.AllowDBNull = false
            Me.columnDeclarationTypeA.MaxLength = 2
            Me.columnDeclarationTypeB.AllowDBNull = false
            Me.columnDeclarationTypeB.MaxLength = 2
            Me.columnDeclarationTypeC.MaxLength = 5
            Me.columnDocumentType.AllowDBNull = false
            Me.columnDocumentType.MaxLength = 2
            Me.columnTotalItems.AllowDBNull = false
            Me.columnTotalPackages.AllowDBNull = false
            Me.columnCountryOfDestinationCode.MaxLength = 2
            Me.columnCountryOfDispatchCode.MaxLength = 2
            Me.columnDepartureVesselName.MaxLength = 27
            Me.columnDepartureVesselFlag.MaxLength = 2
            Me.columnBorderVesselName.MaxLength = 27
            Me.columnBorderVesselFlag.MaxLength = 2
            Me.columnBorderTransportMode.MaxLength = 2
            Me.columnInlandTransportMode.MaxLength = 2
            Me.columnPlaceOfLoading.MaxLength = 17
            Me.columnDepartureCustom.AllowDBNull = false
            Me.columnDepartureCustom.MaxLength = 8
            Me.columnDestinationCustom.MaxLength = 8
            Me.columnTotalGrossMass.AllowDBNull = false
            Me.columnLRN.AllowDBNull = false
            Me.columnLRN.MaxLength = 22
            Me.columnLocationofGoods.MaxLength = 35
            Me.columnDeclarationDate.AllowDBNull = false
            Me.columnDeclarationPlace.AllowDBNull = false
            Me.columnDeclarationPlace.MaxLength = 35
            Me.columnSpecificCircumstanceIndicator.MaxLength = 1
            Me.columnTransportChargesPaymentType.MaxLength = 1
            Me.columnEdeID.AllowDBNull = false
            Me.columnEdeID.Unique = true
            Me.columnEdeID.Caption = "T1ID"
            Me.columnConsignorName.MaxLength = 35
            Me.columnConsignorTIN.MaxLength = 17
            Me.columnConsignorAddressStreet.AllowDBNull = false
            Me.columnConsignorAddressStreet.MaxLength = 35
            Me.columnConsignorPostalCode.AllowDBNull = false
            Me.columnConsignorPostalCode.MaxLength = 9
            Me.columnConsignorCityName.AllowDBNull = false
            Me.columnConsignorCityName.MaxLength = 35
            Me.columnConsignorCountryID.MaxLength = 2
            Me.columnConsigneeName.AllowDBNull = false
            Me.columnConsigneeName.MaxLength = 35
            Me.columnConsigneeTIN.MaxLength = 17
            Me.columnConsigneeAddressStreet.AllowDBNull = false
            Me.columnConsigneeAddressStreet.MaxLength = 35
            Me.columnConsigneePostalCode.AllowDBNull = false
            Me.columnConsigneePostalCode.MaxLength = 9
            Me.columnConsigneeCityName.AllowDBNull = false
            Me.columnConsigneeCityName.MaxLength = 35
            Me.columnConsigneeCountryID.AllowDBNull = false
            Me.columnConsigneeCountryID.MaxLength = 2
            Me.columnMsgSender.MaxLength = 40
            Me.columnMsgReceiver.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEDE_OperationRow() As EDE_OperationRow
            Return CType(Me.NewRow,EDE_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EDE_OperationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EDE_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EDE_OperationRowChangedEvent) Is Nothing) Then
                RaiseEvent EDE_OperationRowChanged(Me, New EDE_OperationRowChangeEvent(CType(e.Row,EDE_OperationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EDE_OperationRowChangingEvent) Is Nothing) Then
                RaiseEvent EDE_OperationRowChanging(Me, New EDE_OperationRowChangeEvent(CType(e.Row,EDE_OperationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EDE_OperationRowDeletedEvent) Is Nothing) Then
                RaiseEvent EDE_OperationRowDeleted(Me, New EDE_OperationRowChangeEvent(CType(e.Row,EDE_OperationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EDE_OperationRowDeletingEvent) Is Nothing) Then
                RaiseEvent EDE_OperationRowDeleting(Me, New EDE_OperationRowChangeEvent(CType(e.Row,EDE_OperationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEDE_OperationRow(ByVal row As EDE_OperationRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As docEDE = New docEDE
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EDE_OperationDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EDE_RoutingDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnEdeID As Global.System.Data.DataColumn
        
        Private columnCountrySeqNr As Global.System.Data.DataColumn
        
        Private columnCountryID As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_RoutingRowChanging As EDE_RoutingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_RoutingRowChanged As EDE_RoutingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_RoutingRowDeleting As EDE_RoutingRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EDE_RoutingRowDeleted As EDE_RoutingRowChangeEventHandler
        
    End Class
    
End Class
