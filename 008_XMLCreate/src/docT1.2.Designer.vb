Option Strict Off
Option Explicit On

Partial Public Class docT1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class T1_OperationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDeclarationType As Global.System.Data.DataColumn
        
        Private columnTotalItems As Global.System.Data.DataColumn
        
        Private columnTotalPackages As Global.System.Data.DataColumn
        
        Private columnCountryOfDestinationName As Global.System.Data.DataColumn
        
        Private columnCountryOfDestinationCode As Global.System.Data.DataColumn
        
        Private columnCountryOfDispatchCode As Global.System.Data.DataColumn
        
        Private columnCountryOfDispatchName As Global.System.Data.DataColumn
        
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
        
        Private columnControlResultCode As Global.System.Data.DataColumn
        
        Private columnArrivalDateLimit As Global.System.Data.DataColumn
        
        Private columnSealsNumber As Global.System.Data.DataColumn
        
        Private columnTotalGrossMass As Global.System.Data.DataColumn
        
        Private columnLRN As Global.System.Data.DataColumn
        
        Private columnLocationOfGoodsCode As Global.System.Data.DataColumn
        
        Private columnLocationofGoods As Global.System.Data.DataColumn
        
        Private columnAuthorisedLocationOfGoods As Global.System.Data.DataColumn
        
        Private columnCustomsSubPlace As Global.System.Data.DataColumn
        
        Private columnDeclarationDate As Global.System.Data.DataColumn
        
        Private columnDeclarationPlace As Global.System.Data.DataColumn
        
        Private columnBorderVesselType As Global.System.Data.DataColumn
        
        Private columnTIN As Global.System.Data.DataColumn
        
        Private columnSpecificCircumstanceIndicatorID As Global.System.Data.DataColumn
        
        Private columnSpecificCircumstanceIndicator As Global.System.Data.DataColumn
        
        Private columnTransportChargesPaymentTypeID As Global.System.Data.DataColumn
        
        Private columnTransportChargesPaymentType As Global.System.Data.DataColumn
        
        Private columnCommercialReference As Global.System.Data.DataColumn
        
        Private columnSecurity As Global.System.Data.DataColumn
        
        Private columnConveyanceReference As Global.System.Data.DataColumn
        
        Private columnPlaceOfUnloading As Global.System.Data.DataColumn
        
        Private columnT1ID As Global.System.Data.DataColumn
        
        Private columnRepresentativeName As Global.System.Data.DataColumn
        
        Private columnRepresentativeCapacity As Global.System.Data.DataColumn
        
        Private columnPrincipalID As Global.System.Data.DataColumn
        
        Private columnPrincipalName As Global.System.Data.DataColumn
        
        Private columnPrincipalTIN As Global.System.Data.DataColumn
        
        Private columnPrincipalAddressStreet As Global.System.Data.DataColumn
        
        Private columnPrincipalPostalCode As Global.System.Data.DataColumn
        
        Private columnPrincipalCityName As Global.System.Data.DataColumn
        
        Private columnPrincipalCountryID As Global.System.Data.DataColumn
        
        Private columnHolderIDTIR As Global.System.Data.DataColumn
        
        Private columnConsignorID As Global.System.Data.DataColumn
        
        Private columnConsignorName As Global.System.Data.DataColumn
        
        Private columnConsignorTIN As Global.System.Data.DataColumn
        
        Private columnConsignorAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsignorPostalCode As Global.System.Data.DataColumn
        
        Private columnConsignorCityName As Global.System.Data.DataColumn
        
        Private columnConsignorTaxOfficeName As Global.System.Data.DataColumn
        
        Private columnConsignorCountryID As Global.System.Data.DataColumn
        
        Private columnConsigneeID As Global.System.Data.DataColumn
        
        Private columnConsigneeName As Global.System.Data.DataColumn
        
        Private columnConsigneeTIN As Global.System.Data.DataColumn
        
        Private columnConsigneeAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsigneePostalCode As Global.System.Data.DataColumn
        
        Private columnConsigneeCityName As Global.System.Data.DataColumn
        
        Private columnConsigneeTaxOfficeName As Global.System.Data.DataColumn
        
        Private columnConsigneeCountryID As Global.System.Data.DataColumn
        
        Private columnCarrierID As Global.System.Data.DataColumn
        
        Private columnCarrierName As Global.System.Data.DataColumn
        
        Private columnCarrierTIN As Global.System.Data.DataColumn
        
        Private columnCarrierAddressStreet As Global.System.Data.DataColumn
        
        Private columnCarrierPostalCode As Global.System.Data.DataColumn
        
        Private columnCarrierCityName As Global.System.Data.DataColumn
        
        Private columnCarrierCountryID As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityID As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityName As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityTIN As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityPostalCode As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityCityName As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityCountryID As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityID As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityName As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityTIN As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityPostalCode As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityCityName As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityCountryID As Global.System.Data.DataColumn
        
        Private columnMsgSender As Global.System.Data.DataColumn
        
        Private columnMsgReceiver As Global.System.Data.DataColumn
        
        Private columnMsgDateTime As Global.System.Data.DataColumn
        
        Private columnDeclarationSeqNr As Global.System.Data.DataColumn
        
        Private columnBrokerID As Global.System.Data.DataColumn
        
        Private columnBrokerType As Global.System.Data.DataColumn
        
        Private columnBrokerPtyxio As Global.System.Data.DataColumn
        
        Private columnBrokerCountryID As Global.System.Data.DataColumn
        
        Private columnBrokerAddress As Global.System.Data.DataColumn
        
        Private columnBrokerTIN As Global.System.Data.DataColumn
        
        Private columnCarnetTir As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        Private columnResult As Global.System.Data.DataColumn
        
        Private columnSimplifiedProcedure As Global.System.Data.DataColumn
        
        Private columnCaseRef As Global.System.Data.DataColumn
        
        Private columnCaseID As Global.System.Data.DataColumn
        
        Private columnBorderTransportID As Global.System.Data.DataColumn
        
        Private columnInlandTransportID As Global.System.Data.DataColumn
        
        Private columnSubmitCount As Global.System.Data.DataColumn
        
        Private columnConsignorTINType As Global.System.Data.DataColumn
        
        Private columnConsigneeTINType As Global.System.Data.DataColumn
        
        Private columnCarrierTINType As Global.System.Data.DataColumn
        
        Private columnConsignorSecurityTINType As Global.System.Data.DataColumn
        
        Private columnConsigneeSecurityTINType As Global.System.Data.DataColumn
        
        Private columnPrincipalTINType As Global.System.Data.DataColumn
        
        Private columnAuthorisedConsigneeTINType As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MessageIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMessageIdentification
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As T1_OperationRow
            Get
                Return CType(Me.Rows(index),T1_OperationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T1_OperationRowChanging As T1_OperationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T1_OperationRowChanged As T1_OperationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T1_OperationRowDeleting As T1_OperationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event T1_OperationRowDeleted As T1_OperationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddT1_OperationRow(ByVal row As T1_OperationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddT1_OperationRow( _
                    ByVal DeclarationType As String,  _
                    ByVal TotalItems As Integer,  _
                    ByVal TotalPackages As Integer,  _
                    ByVal CountryOfDestinationName As String,  _
                    ByVal CountryOfDestinationCode As String,  _
                    ByVal CountryOfDispatchCode As String,  _
                    ByVal CountryOfDispatchName As String,  _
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
                    ByVal ControlResultCode As String,  _
                    ByVal ArrivalDateLimit As Date,  _
                    ByVal SealsNumber As Short,  _
                    ByVal TotalGrossMass As Decimal,  _
                    ByVal LRN As String,  _
                    ByVal LocationOfGoodsCode As String,  _
                    ByVal LocationofGoods As String,  _
                    ByVal AuthorisedLocationOfGoods As String,  _
                    ByVal CustomsSubPlace As String,  _
                    ByVal DeclarationDate As Date,  _
                    ByVal DeclarationPlace As String,  _
                    ByVal BorderVesselType As String,  _
                    ByVal TIN As String,  _
                    ByVal SpecificCircumstanceIndicatorID As System.Guid,  _
                    ByVal SpecificCircumstanceIndicator As String,  _
                    ByVal TransportChargesPaymentTypeID As System.Guid,  _
                    ByVal TransportChargesPaymentType As String,  _
                    ByVal CommercialReference As String,  _
                    ByVal Security As Boolean,  _
                    ByVal ConveyanceReference As String,  _
                    ByVal PlaceOfUnloading As String,  _
                    ByVal T1ID As System.Guid,  _
                    ByVal RepresentativeName As String,  _
                    ByVal RepresentativeCapacity As String,  _
                    ByVal PrincipalID As String,  _
                    ByVal PrincipalName As String,  _
                    ByVal PrincipalTIN As String,  _
                    ByVal PrincipalAddressStreet As String,  _
                    ByVal PrincipalPostalCode As String,  _
                    ByVal PrincipalCityName As String,  _
                    ByVal PrincipalCountryID As String,  _
                    ByVal HolderIDTIR As String,  _
                    ByVal ConsignorID As String,  _
                    ByVal ConsignorName As String,  _
                    ByVal ConsignorTIN As String,  _
                    ByVal ConsignorAddressStreet As String,  _
                    ByVal ConsignorPostalCode As String,  _
                    ByVal ConsignorCityName As String,  _
                    ByVal ConsignorTaxOfficeName As String,  _
                    ByVal ConsignorCountryID As String,  _
                    ByVal ConsigneeID As String,  _
                    ByVal ConsigneeName As String,  _
                    ByVal ConsigneeTIN As String,  _
                    ByVal ConsigneeAddressStreet As String,  _
                    ByVal ConsigneePostalCode As String,  _
                    ByVal ConsigneeCityName As String,  _
                    ByVal ConsigneeTaxOfficeName As String,  _
                    ByVal ConsigneeCountryID As String,  _
                    ByVal CarrierID As String,  _
                    ByVal CarrierName As String,  _
                    ByVal CarrierTIN As String,  _
                    ByVal CarrierAddressStreet As String,  _
                    ByVal CarrierPostalCode As String,  _
                    ByVal CarrierCityName As String,  _
                    ByVal CarrierCountryID As String,  _
                    ByVal ConsignorSecurityID As String,  _
                    ByVal ConsignorSecurityName As String,  _
                    ByVal ConsignorSecurityTIN As String,  _
                    ByVal ConsignorSecurityAddressStreet As String,  _
                    ByVal ConsignorSecurityPostalCode As String,  _
                    ByVal ConsignorSecurityCityName As String,  _
                    ByVal ConsignorSecurityCountryID As String,  _
                    ByVal ConsigneeSecurityID As String,  _
                    ByVal ConsigneeSecurityName As String,  _
                    ByVal ConsigneeSecurityTIN As String,  _
                    ByVal ConsigneeSecurityAddressStreet As String,  _
                    ByVal ConsigneeSecurityPostalCode As String,  _
                    ByVal ConsigneeSecurityCityName As String,  _
                    ByVal ConsigneeSecurityCountryID As String,  _
                    ByVal MsgSender As String,  _
                    ByVal MsgReceiver As String,  _
                    ByVal MsgDateTime As Date,  _
                    ByVal DeclarationSeqNr As Integer,  _
                    ByVal BrokerID As String,  _
                    ByVal BrokerType As String,  _
                    ByVal BrokerPtyxio As String,  _
                    ByVal BrokerCountryID As String,  _
                    ByVal BrokerAddress As String,  _
                    ByVal BrokerTIN As String,  _
                    ByVal CarnetTir As String,  _
                    ByVal MRN As String,  _
                    ByVal Result As String,  _
                    ByVal SimplifiedProcedure As Boolean,  _
                    ByVal CaseRef As String,  _
                    ByVal CaseID As System.Guid,  _
                    ByVal BorderTransportID As System.Guid,  _
                    ByVal InlandTransportID As System.Guid,  _
                    ByVal SubmitCount As Integer,  _
                    ByVal ConsignorTINType As Integer,  _
                    ByVal ConsigneeTINType As Integer,  _
                    ByVal CarrierTINType As Integer,  _
                    ByVal ConsignorSecurityTINType As Integer,  _
                    ByVal ConsigneeSecurityTINType As Integer,  _
                    ByVal PrincipalTINType As Integer,  _
                    ByVal AuthorisedConsigneeTINType As Integer,  _
                    ByVal MessageIdentification As String) As T1_OperationRow
            Dim rowT1_OperationRow As T1_OperationRow = CType(Me.NewRow,T1_OperationRow)
            Dim columnValuesArray() As Object = New Object() {DeclarationType, TotalItems, TotalPackages, CountryOfDestinationName, CountryOfDestinationCode, CountryOfDispatchCode, CountryOfDispatchName, DepartureVesselName, DepartureVesselFlag, Containerized, BorderVesselName, BorderVesselFlag, InlandTransportModeID, BorderTransportModeID, BorderTransportMode, InlandTransportMode, PlaceOfLoading, DepartureCustom, DestinationCustom, ControlResultCode, ArrivalDateLimit, SealsNumber, TotalGrossMass, LRN, LocationOfGoodsCode, LocationofGoods, AuthorisedLocationOfGoods, CustomsSubPlace, DeclarationDate, DeclarationPlace, BorderVesselType, TIN, SpecificCircumstanceIndicatorID, SpecificCircumstanceIndicator, TransportChargesPaymentTypeID, TransportChargesPaymentType, CommercialReference, Security, ConveyanceReference, PlaceOfUnloading, T1ID, RepresentativeName, RepresentativeCapacity, PrincipalID, PrincipalName, PrincipalTIN, PrincipalAddressStreet, PrincipalPostalCode, PrincipalCityName, PrincipalCountryID, HolderIDTIR, ConsignorID, ConsignorName, ConsignorTIN, ConsignorAddressStreet, ConsignorPostalCode, ConsignorCityName, ConsignorTaxOfficeName, ConsignorCountryID, ConsigneeID, ConsigneeName, ConsigneeTIN, ConsigneeAddressStreet, ConsigneePostalCode, ConsigneeCityName, ConsigneeTaxOfficeName, ConsigneeCountryID, CarrierID, CarrierName, CarrierTIN, CarrierAddressStreet, CarrierPostalCode, CarrierCityName, CarrierCountryID, ConsignorSecurityID, ConsignorSecurityName, ConsignorSecurityTIN, ConsignorSecurityAddressStreet, ConsignorSecurityPostalCode, ConsignorSecurityCityName, ConsignorSecurityCountryID, ConsigneeSecurityID, ConsigneeSecurityName, ConsigneeSecurityTIN, ConsigneeSecurityAddressStreet, ConsigneeSecurityPostalCode, ConsigneeSecurityCityName, ConsigneeSecurityCountryID, MsgSender, MsgReceiver, MsgDateTime, DeclarationSeqNr, BrokerID, BrokerType, BrokerPtyxio, BrokerCountryID, BrokerAddress, BrokerTIN, CarnetTir, MRN, Result, SimplifiedProcedure, CaseRef, CaseID, BorderTransportID, InlandTransportID, SubmitCount, ConsignorTINType, ConsigneeTINType, CarrierTINType, ConsignorSecurityTINType, ConsigneeSecurityTINType, PrincipalTINType, AuthorisedConsigneeTINType, MessageIdentification}
            rowT1_OperationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT1_OperationRow)
            Return rowT1_OperationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByT1ID(ByVal T1ID As System.Guid) As T1_OperationRow
            Return CType(Me.Rows.Find(New Object() {T1ID}),T1_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T1_OperationDataTable = CType(MyBase.Clone,T1_OperationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T1_OperationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDeclarationType = MyBase.Columns("DeclarationType")
            Me.columnTotalItems = MyBase.Columns("TotalItems")
            Me.columnTotalPackages = MyBase.Columns("TotalPackages")
            Me.columnCountryOfDestinationName = MyBase.Columns("CountryOfDestinationName")
            Me.columnCountryOfDestinationCode = MyBase.Columns("CountryOfDestinationCode")
            Me.columnCountryOfDispatchCode = MyBase.Columns("CountryOfDispatchCode")
            Me.columnCountryOfDispatchName = MyBase.Columns("CountryOfDispatchName")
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
            Me.columnControlResultCode = MyBase.Columns("ControlResultCode")
            Me.columnArrivalDateLimit = MyBase.Columns("ArrivalDateLimit")
            Me.columnSealsNumber = MyBase.Columns("SealsNumber")
            Me.columnTotalGrossMass = MyBase.Columns("TotalGrossMass")
            Me.columnLRN = MyBase.Columns("LRN")
            Me.columnLocationOfGoodsCode = MyBase.Columns("LocationOfGoodsCode")
            Me.columnLocationofGoods = MyBase.Columns("LocationofGoods")
            Me.columnAuthorisedLocationOfGoods = MyBase.Columns("AuthorisedLocationOfGoods")
            Me.columnCustomsSubPlace = MyBase.Columns("CustomsSubPlace")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnDeclarationPlace = MyBase.Columns("DeclarationPlace")
            Me.columnBorderVesselType = MyBase.Columns("BorderVesselType")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnSpecificCircumstanceIndicatorID = MyBase.Columns("SpecificCircumstanceIndicatorID")
            Me.columnSpecificCircumstanceIndicator = MyBase.Columns("SpecificCircumstanceIndicator")
            Me.columnTransportChargesPaymentTypeID = MyBase.Columns("TransportChargesPaymentTypeID")
            Me.columnTransportChargesPaymentType = MyBase.Columns("TransportChargesPaymentType")
            Me.columnCommercialReference = MyBase.Columns("CommercialReference")
            Me.columnSecurity = MyBase.Columns("Security")
            Me.columnConveyanceReference = MyBase.Columns("ConveyanceReference")
            Me.columnPlaceOfUnloading = MyBase.Columns("PlaceOfUnloading")
            Me.columnT1ID = MyBase.Columns("T1ID")
            Me.columnRepresentativeName = MyBase.Columns("RepresentativeName")
            Me.columnRepresentativeCapacity = MyBase.Columns("RepresentativeCapacity")
            Me.columnPrincipalID = MyBase.Columns("PrincipalID")
            Me.columnPrincipalName = MyBase.Columns("PrincipalName")
            Me.columnPrincipalTIN = MyBase.Columns("PrincipalTIN")
            Me.columnPrincipalAddressStreet = MyBase.Columns("PrincipalAddressStreet")
            Me.columnPrincipalPostalCode = MyBase.Columns("PrincipalPostalCode")
            Me.columnPrincipalCityName = MyBase.Columns("PrincipalCityName")
            Me.columnPrincipalCountryID = MyBase.Columns("PrincipalCountryID")
            Me.columnHolderIDTIR = MyBase.Columns("HolderIDTIR")
            Me.columnConsignorID = MyBase.Columns("ConsignorID")
            Me.columnConsignorName = MyBase.Columns("ConsignorName")
            Me.columnConsignorTIN = MyBase.Columns("ConsignorTIN")
            Me.columnConsignorAddressStreet = MyBase.Columns("ConsignorAddressStreet")
            Me.columnConsignorPostalCode = MyBase.Columns("ConsignorPostalCode")
            Me.columnConsignorCityName = MyBase.Columns("ConsignorCityName")
            Me.columnConsignorTaxOfficeName = MyBase.Columns("ConsignorTaxOfficeName")
            Me.columnConsignorCountryID = MyBase.Columns("ConsignorCountryID")
            Me.columnConsigneeID = MyBase.Columns("ConsigneeID")
            Me.columnConsigneeName = MyBase.Columns("ConsigneeName")
            Me.columnConsigneeTIN = MyBase.Columns("ConsigneeTIN")
            Me.columnConsigneeAddressStreet = MyBase.Columns("ConsigneeAddressStreet")
            Me.columnConsigneePostalCode = MyBase.Columns("ConsigneePostalCode")
            Me.columnConsigneeCityName = MyBase.Columns("ConsigneeCityName")
            Me.columnConsigneeTaxOfficeName = MyBase.Columns("ConsigneeTaxOfficeName")
            Me.columnConsigneeCountryID = MyBase.Columns("ConsigneeCountryID")
            Me.columnCarrierID = MyBase.Columns("CarrierID")
            Me.columnCarrierName = MyBase.Columns("CarrierName")
            Me.columnCarrierTIN = MyBase.Columns("CarrierTIN")
            Me.columnCarrierAddressStreet = MyBase.Columns("CarrierAddressStreet")
            Me.columnCarrierPostalCode = MyBase.Columns("CarrierPostalCode")
            Me.columnCarrierCityName = MyBase.Columns("CarrierCityName")
            Me.columnCarrierCountryID = MyBase.Columns("CarrierCountryID")
            Me.columnConsignorSecurityID = MyBase.Columns("ConsignorSecurityID")
            Me.columnConsignorSecurityName = MyBase.Columns("ConsignorSecurityName")
            Me.columnConsignorSecurityTIN = MyBase.Columns("ConsignorSecurityTIN")
            Me.columnConsignorSecurityAddressStreet = MyBase.Columns("ConsignorSecurityAddressStreet")
            Me.columnConsignorSecurityPostalCode = MyBase.Columns("ConsignorSecurityPostalCode")
            Me.columnConsignorSecurityCityName = MyBase.Columns("ConsignorSecurityCityName")
            Me.columnConsignorSecurityCountryID = MyBase.Columns("ConsignorSecurityCountryID")
            Me.columnConsigneeSecurityID = MyBase.Columns("ConsigneeSecurityID")
            Me.columnConsigneeSecurityName = MyBase.Columns("ConsigneeSecurityName")
            Me.columnConsigneeSecurityTIN = MyBase.Columns("ConsigneeSecurityTIN")
            Me.columnConsigneeSecurityAddressStreet = MyBase.Columns("ConsigneeSecurityAddressStreet")
            Me.columnConsigneeSecurityPostalCode = MyBase.Columns("ConsigneeSecurityPostalCode")
            Me.columnConsigneeSecurityCityName = MyBase.Columns("ConsigneeSecurityCityName")
            Me.columnConsigneeSecurityCountryID = MyBase.Columns("ConsigneeSecurityCountryID")
            Me.columnMsgSender = MyBase.Columns("MsgSender")
            Me.columnMsgReceiver = MyBase.Columns("MsgReceiver")
            Me.columnMsgDateTime = MyBase.Columns("MsgDateTime")
            Me.columnDeclarationSeqNr = MyBase.Columns("DeclarationSeqNr")
            Me.columnBrokerID = MyBase.Columns("BrokerID")
            Me.columnBrokerType = MyBase.Columns("BrokerType")
            Me.columnBrokerPtyxio = MyBase.Columns("BrokerPtyxio")
            Me.columnBrokerCountryID = MyBase.Columns("BrokerCountryID")
            Me.columnBrokerAddress = MyBase.Columns("BrokerAddress")
            Me.columnBrokerTIN = MyBase.Columns("BrokerTIN")
            Me.columnCarnetTir = MyBase.Columns("CarnetTir")
            Me.columnMRN = MyBase.Columns("MRN")
            Me.columnResult = MyBase.Columns("Result")
            Me.columnSimplifiedProcedure = MyBase.Columns("SimplifiedProcedure")
            Me.columnCaseRef = MyBase.Columns("CaseRef")
            Me.columnCaseID = MyBase.Columns("CaseID")
            Me.columnBorderTransportID = MyBase.Columns("BorderTransportID")
            Me.columnInlandTransportID = MyBase.Columns("InlandTransportID")
            Me.columnSubmitCount = MyBase.Columns("SubmitCount")
            Me.columnConsignorTINType = MyBase.Columns("ConsignorTINType")
            Me.columnConsigneeTINType = MyBase.Columns("ConsigneeTINType")
            Me.columnCarrierTINType = MyBase.Columns("CarrierTINType")
            Me.columnConsignorSecurityTINType = MyBase.Columns("ConsignorSecurityTINType")
            Me.columnConsigneeSecurityTINType = MyBase.Columns("ConsigneeSecurityTINType")
            Me.columnPrincipalTINType = MyBase.Columns("PrincipalTINType")
            Me.columnAuthorisedConsigneeTINType = MyBase.Columns("AuthorisedConsigneeTINType")
            Me.columnMessageIdentification = MyBase.Columns("MessageIdentification")
        End Sub
        
    End Class
    
End Class
