Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_OperationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDeclarationType = New Global.System.Data.DataColumn("DeclarationType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationType)
            Me.columnTotalItems = New Global.System.Data.DataColumn("TotalItems", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItems)
            Me.columnTotalPackages = New Global.System.Data.DataColumn("TotalPackages", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPackages)
            Me.columnCountryOfDestinationName = New Global.System.Data.DataColumn("CountryOfDestinationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDestinationName)
            Me.columnCountryOfDestinationCode = New Global.System.Data.DataColumn("CountryOfDestinationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDestinationCode)
            Me.columnCountryOfDispatchCode = New Global.System.Data.DataColumn("CountryOfDispatchCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDispatchCode)
            Me.columnCountryOfDispatchName = New Global.System.Data.DataColumn("CountryOfDispatchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountryOfDispatchName)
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
            Me.columnControlResultCode = New Global.System.Data.DataColumn("ControlResultCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlResultCode)
            Me.columnArrivalDateLimit = New Global.System.Data.DataColumn("ArrivalDateLimit", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDateLimit)
            Me.columnSealsNumber = New Global.System.Data.DataColumn("SealsNumber", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSealsNumber)
            Me.columnTotalGrossMass = New Global.System.Data.DataColumn("TotalGrossMass", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGrossMass)
            Me.columnLRN = New Global.System.Data.DataColumn("LRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLRN)
            Me.columnLocationOfGoodsCode = New Global.System.Data.DataColumn("LocationOfGoodsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationOfGoodsCode)
            Me.columnLocationofGoods = New Global.System.Data.DataColumn("LocationofGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationofGoods)
            Me.columnAuthorisedLocationOfGoods = New Global.System.Data.DataColumn("AuthorisedLocationOfGoods", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorisedLocationOfGoods)
            Me.columnCustomsSubPlace = New Global.System.Data.DataColumn("CustomsSubPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomsSubPlace)
            Me.columnDeclarationDate = New Global.System.Data.DataColumn("DeclarationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationDate)
            Me.columnDeclarationPlace = New Global.System.Data.DataColumn("DeclarationPlace", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeclarationPlace)
            Me.columnBorderVesselType = New Global.System.Data.DataColumn("BorderVesselType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderVesselType)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnSpecificCircumstanceIndicatorID = New Global.System.Data.DataColumn("SpecificCircumstanceIndicatorID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificCircumstanceIndicatorID)
            Me.columnSpecificCircumstanceIndicator = New Global.System.Data.DataColumn("SpecificCircumstanceIndicator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecificCircumstanceIndicator)
            Me.columnTransportChargesPaymentTypeID = New Global.System.Data.DataColumn("TransportChargesPaymentTypeID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportChargesPaymentTypeID)
            Me.columnTransportChargesPaymentType = New Global.System.Data.DataColumn("TransportChargesPaymentType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransportChargesPaymentType)
            Me.columnCommercialReference = New Global.System.Data.DataColumn("CommercialReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommercialReference)
            Me.columnSecurity = New Global.System.Data.DataColumn("Security", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecurity)
            Me.columnConveyanceReference = New Global.System.Data.DataColumn("ConveyanceReference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConveyanceReference)
            Me.columnPlaceOfUnloading = New Global.System.Data.DataColumn("PlaceOfUnloading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaceOfUnloading)
            Me.columnT1ID = New Global.System.Data.DataColumn("T1ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1ID)
            Me.columnRepresentativeName = New Global.System.Data.DataColumn("RepresentativeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentativeName)
            Me.columnRepresentativeCapacity = New Global.System.Data.DataColumn("RepresentativeCapacity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentativeCapacity)
            Me.columnPrincipalID = New Global.System.Data.DataColumn("PrincipalID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalID)
            Me.columnPrincipalName = New Global.System.Data.DataColumn("PrincipalName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalName)
            Me.columnPrincipalTIN = New Global.System.Data.DataColumn("PrincipalTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalTIN)
            Me.columnPrincipalAddressStreet = New Global.System.Data.DataColumn("PrincipalAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalAddressStreet)
            Me.columnPrincipalPostalCode = New Global.System.Data.DataColumn("PrincipalPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalPostalCode)
            Me.columnPrincipalCityName = New Global.System.Data.DataColumn("PrincipalCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalCityName)
            Me.columnPrincipalCountryID = New Global.System.Data.DataColumn("PrincipalCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalCountryID)
            Me.columnHolderIDTIR = New Global.System.Data.DataColumn("HolderIDTIR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolderIDTIR)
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
            Me.columnConsignorTaxOfficeName = New Global.System.Data.DataColumn("ConsignorTaxOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTaxOfficeName)
            Me.columnConsignorCountryID = New Global.System.Data.DataColumn("ConsignorCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorCountryID)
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
            Me.columnConsigneeTaxOfficeName = New Global.System.Data.DataColumn("ConsigneeTaxOfficeName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTaxOfficeName)
            Me.columnConsigneeCountryID = New Global.System.Data.DataColumn("ConsigneeCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeCountryID)
            Me.columnCarrierID = New Global.System.Data.DataColumn("CarrierID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierID)
            Me.columnCarrierName = New Global.System.Data.DataColumn("CarrierName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierName)
            Me.columnCarrierTIN = New Global.System.Data.DataColumn("CarrierTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierTIN)
            Me.columnCarrierAddressStreet = New Global.System.Data.DataColumn("CarrierAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierAddressStreet)
            Me.columnCarrierPostalCode = New Global.System.Data.DataColumn("CarrierPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierPostalCode)
            Me.columnCarrierCityName = New Global.System.Data.DataColumn("CarrierCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierCityName)
            Me.columnCarrierCountryID = New Global.System.Data.DataColumn("CarrierCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierCountryID)
            Me.columnConsignorSecurityID = New Global.System.Data.DataColumn("ConsignorSecurityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityID)
            Me.columnConsignorSecurityName = New Global.System.Data.DataColumn("ConsignorSecurityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityName)
            Me.columnConsignorSecurityTIN = New Global.System.Data.DataColumn("ConsignorSecurityTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityTIN)
            Me.columnConsignorSecurityAddressStreet = New Global.System.Data.DataColumn("ConsignorSecurityAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityAddressStreet)
            Me.columnConsignorSecurityPostalCode = New Global.System.Data.DataColumn("ConsignorSecurityPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityPostalCode)
            Me.columnConsignorSecurityCityName = New Global.System.Data.DataColumn("ConsignorSecurityCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityCityName)
            Me.columnConsignorSecurityCountryID = New Global.System.Data.DataColumn("ConsignorSecurityCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityCountryID)
            Me.columnConsigneeSecurityID = New Global.System.Data.DataColumn("ConsigneeSecurityID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityID)
            Me.columnConsigneeSecurityName = New Global.System.Data.DataColumn("ConsigneeSecurityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityName)
            Me.columnConsigneeSecurityTIN = New Global.System.Data.DataColumn("ConsigneeSecurityTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityTIN)
            Me.columnConsigneeSecurityAddressStreet = New Global.System.Data.DataColumn("ConsigneeSecurityAddressStreet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityAddressStreet)
            Me.columnConsigneeSecurityPostalCode = New Global.System.Data.DataColumn("ConsigneeSecurityPostalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityPostalCode)
            Me.columnConsigneeSecurityCityName = New Global.System.Data.DataColumn("ConsigneeSecurityCityName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityCityName)
            Me.columnConsigneeSecurityCountryID = New Global.System.Data.DataColumn("ConsigneeSecurityCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityCountryID)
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
            Me.columnBrokerType = New Global.System.Data.DataColumn("BrokerType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerType)
            Me.columnBrokerPtyxio = New Global.System.Data.DataColumn("BrokerPtyxio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerPtyxio)
            Me.columnBrokerCountryID = New Global.System.Data.DataColumn("BrokerCountryID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerCountryID)
            Me.columnBrokerAddress = New Global.System.Data.DataColumn("BrokerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerAddress)
            Me.columnBrokerTIN = New Global.System.Data.DataColumn("BrokerTIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrokerTIN)
            Me.columnCarnetTir = New Global.System.Data.DataColumn("CarnetTir", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarnetTir)
            Me.columnMRN = New Global.System.Data.DataColumn("MRN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMRN)
            Me.columnResult = New Global.System.Data.DataColumn("Result", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResult)
            Me.columnSimplifiedProcedure = New Global.System.Data.DataColumn("SimplifiedProcedure", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimplifiedProcedure)
            Me.columnCaseRef = New Global.System.Data.DataColumn("CaseRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseRef)
            Me.columnCaseID = New Global.System.Data.DataColumn("CaseID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaseID)
            Me.columnBorderTransportID = New Global.System.Data.DataColumn("BorderTransportID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorderTransportID)
            Me.columnInlandTransportID = New Global.System.Data.DataColumn("InlandTransportID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInlandTransportID)
            Me.columnSubmitCount = New Global.System.Data.DataColumn("SubmitCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmitCount)
            Me.columnConsignorTINType = New Global.System.Data.DataColumn("ConsignorTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorTINType)
            Me.columnConsigneeTINType = New Global.System.Data.DataColumn("ConsigneeTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeTINType)
            Me.columnCarrierTINType = New Global.System.Data.DataColumn("CarrierTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierTINType)
            Me.columnConsignorSecurityTINType = New Global.System.Data.DataColumn("ConsignorSecurityTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsignorSecurityTINType)
            Me.columnConsigneeSecurityTINType = New Global.System.Data.DataColumn("ConsigneeSecurityTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsigneeSecurityTINType)
            Me.columnPrincipalTINType = New Global.System.Data.DataColumn("PrincipalTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrincipalTINType)
            Me.columnAuthorisedConsigneeTINType = New Global.System.Data.DataColumn("AuthorisedConsigneeTINType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAuthorisedConsigneeTINType)
            Me.columnMessageIdentification = New Global.System.Data.DataColumn("MessageIdentification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessageIdentification)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnT1ID}, true))
            Me.columnDeclarationType.AllowDBNull = false
            Me.columnDeclarationType.MaxLength = 5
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
            Me.columnDestinationCustom.AllowDBNull = false
            Me.columnDestinationCustom.MaxLength = 8
            Me.columnControlResultCode.MaxLength = 2
            Me.columnTotalGrossMass.AllowDBNull = false
            Me.columnLRN.AllowDBNull = false
            Me.columnLRN.MaxLength = 22
            Me.columnLocationOfGoodsCode.MaxLength = 17
            Me.columnLocationofGoods.MaxLength = 35
            Me.columnAuthorisedLocationOfGoods.MaxLength = 17
            Me.columnCustomsSubPlace.MaxLength = 17
            Me.columnDeclarationDate.AllowDBNull = false
            Me.columnDeclarationPlace.AllowDBNull = false
            Me.columnDeclarationPlace.MaxLength = 35
            Me.columnBorderVesselType.MaxLength = 2
            Me.columnTIN.MaxLength = 17
            Me.columnSpecificCircumstanceIndicator.MaxLength = 1
            Me.columnTransportChargesPaymentType.MaxLength = 1
            Me.columnCommercialReference.MaxLength = 70
            Me.columnConveyanceReference.MaxLength = 35
            Me.columnPlaceOfUnloading.MaxLength = 35
            Me.columnT1ID.AllowDBNull = false
            Me.columnT1ID.Unique = true
            Me.columnRepresentativeName.MaxLength = 35
            Me.columnRepresentativeCapacity.MaxLength = 35
            Me.columnPrincipalName.AllowDBNull = false
            Me.columnPrincipalName.MaxLength = 35
            Me.columnPrincipalTIN.MaxLength = 17
            Me.columnPrincipalAddressStreet.AllowDBNull = false
            Me.columnPrincipalAddressStreet.MaxLength = 35
            Me.columnPrincipalPostalCode.AllowDBNull = false
            Me.columnPrincipalPostalCode.MaxLength = 9
            Me.columnPrincipalCityName.AllowDBNull = false
            Me.columnPrincipalCityName.MaxLength = 35
            Me.columnPrincipalCountryID.AllowDBNull = false
            Me.columnPrincipalCountryID.MaxLength = 2
            Me.columnHolderIDTIR.MaxLength = 17
            Me.columnConsignorName.AllowDBNull = false
            Me.columnConsignorName.MaxLength = 35
            Me.columnConsignorTIN.MaxLength = 17
            Me.columnConsignorAddressStreet.AllowDBNull = false
            Me.columnConsignorAddressStreet.MaxLength = 35
            Me.columnConsignorPostalCode.AllowDBNull = false
            Me.columnConsignorPostalCode.MaxLength = 9
            Me.columnConsignorCityName.AllowDBNull = false
            Me.columnConsignorCityName.MaxLength = 35
            Me.columnConsignorCountryID.AllowDBNull = false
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
            Me.columnCarrierName.MaxLength = 35
            Me.columnCarrierTIN.MaxLength = 17
            Me.columnCarrierAddressStreet.MaxLength = 35
            Me.columnCarrierPostalCode.MaxLength = 9
            Me.columnCarrierCityName.MaxLength = 35
            Me.columnCarrierCountryID.MaxLength = 2
            Me.columnConsignorSecurityName.MaxLength = 35
            Me.columnConsignorSecurityTIN.MaxLength = 17
            Me.columnConsignorSecurityAddressStreet.MaxLength = 35
            Me.columnConsignorSecurityPostalCode.MaxLength = 9
            Me.columnConsignorSecurityCityName.MaxLength = 35
            Me.columnConsignorSecurityCountryID.MaxLength = 2
            Me.columnConsigneeSecurityName.MaxLength = 35
            Me.columnConsigneeSecurityTIN.MaxLength = 17
            Me.columnConsigneeSecurityAddressStreet.MaxLength = 35
            Me.columnConsigneeSecurityPostalCode.MaxLength = 9
            Me.columnConsigneeSecurityCityName.MaxLength = 35
            Me.columnConsigneeSecurityCountryID.MaxLength = 2
            Me.columnMsgSender.MaxLength = 40
            Me.columnMsgReceiver.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewT1_OperationRow() As T1_OperationRow
            Return CType(Me.NewRow,T1_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T1_OperationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T1_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T1_OperationRowChanged(Me, New T1_OperationRowChangeEvent(CType(e.Row,T1_OperationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T1_OperationRowChanging(Me, New T1_OperationRowChangeEvent(CType(e.Row,T1_OperationRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T1_OperationRowDeleted(Me, New T1_OperationRowChangeEvent(CType(e.Row,T1_OperationRow), e.Action))
        End Sub
        
    End Class
    
End Class
