Partial Public Class docEFK
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EFK_OperationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDeclarationTypeA As Global.System.Data.DataColumn
        
        Private columnDeclarationTypeB As Global.System.Data.DataColumn
        
        Private columnDocumentType As Global.System.Data.DataColumn
        
        Private columnTotalItems As Global.System.Data.DataColumn
        
        Private columnTotalPackages As Global.System.Data.DataColumn
        
        Private columnCountryOfDestinationCode As Global.System.Data.DataColumn
        
        Private columnCountryOfDispatchCode As Global.System.Data.DataColumn
        
        Private columnCountryOfDispatchName As Global.System.Data.DataColumn
        
        Private columnDepartureVessel As Global.System.Data.DataColumn
        
        Private columnDepartureVesselName As Global.System.Data.DataColumn
        
        Private columnDepartureVesselFlag As Global.System.Data.DataColumn
        
        Private columnContainerized As Global.System.Data.DataColumn
        
        Private columnInlandTransportModeID As Global.System.Data.DataColumn
        
        Private columnInlandTransportMode As Global.System.Data.DataColumn
        
        Private columnTotalGrossMass As Global.System.Data.DataColumn
        
        Private columnLRN As Global.System.Data.DataColumn
        
        Private columnDeclarationDate As Global.System.Data.DataColumn
        
        Private columnAcceptDate As Global.System.Data.DataColumn
        
        Private columnDeclarationPlace As Global.System.Data.DataColumn
        
        Private columnEFKID As Global.System.Data.DataColumn
        
        Private columnConsignorFlag As Global.System.Data.DataColumn
        
        Private columnConsignorVatFlag As Global.System.Data.DataColumn
        
        Private columnConsignorID As Global.System.Data.DataColumn
        
        Private columnConsignorName As Global.System.Data.DataColumn
        
        Private columnConsignorTIN As Global.System.Data.DataColumn
        
        Private columnConsignorAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsignorPostalCode As Global.System.Data.DataColumn
        
        Private columnConsignorCityName As Global.System.Data.DataColumn
        
        Private columnConsignorCountryID As Global.System.Data.DataColumn
        
        Private columnConsignorTaxOfficeName As Global.System.Data.DataColumn
        
        Private columnConsigneeFlag As Global.System.Data.DataColumn
        
        Private columnConsigneeVatFlag As Global.System.Data.DataColumn
        
        Private columnConsigneeID As Global.System.Data.DataColumn
        
        Private columnConsigneeName As Global.System.Data.DataColumn
        
        Private columnConsigneeTIN As Global.System.Data.DataColumn
        
        Private columnConsigneeAddressStreet As Global.System.Data.DataColumn
        
        Private columnConsigneePostalCode As Global.System.Data.DataColumn
        
        Private columnConsigneeCityName As Global.System.Data.DataColumn
        
        Private columnConsigneeCountryID As Global.System.Data.DataColumn
        
        Private columnConsigneeTaxOfficeName As Global.System.Data.DataColumn
        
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
        
        Private columnPersonInCharge As Global.System.Data.DataColumn
        
        Private columnEFKType As Global.System.Data.DataColumn
        
        Private columnBrokerPtyxio As Global.System.Data.DataColumn
        
        Private columnCountryOfOrigin As Global.System.Data.DataColumn
        
        Private columnCountryOfOriginName As Global.System.Data.DataColumn
        
        Private columnCommercialReference As Global.System.Data.DataColumn
        
        Private columnCaseID As Global.System.Data.DataColumn
        
        Private columnCaseRef As Global.System.Data.DataColumn
        
        Private columnEFKRef As Global.System.Data.DataColumn
        
        Private columnMRN As Global.System.Data.DataColumn
        
        Private columnSavingNumber As Global.System.Data.DataColumn
        
        Private columnApprovalNumber As Global.System.Data.DataColumn
        
        Private columnVesselRegNoFlag As Global.System.Data.DataColumn
        
        Private columnVesselRegNo As Global.System.Data.DataColumn
        
        Private columnVesselPort As Global.System.Data.DataColumn
        
        Private columnVesselIMO As Global.System.Data.DataColumn
        
        Private columnVesselPortKey As Global.System.Data.DataColumn
        
        Private columnVesselFlag As Global.System.Data.DataColumn
        
        Private columnVesselType As Global.System.Data.DataColumn
        
        Private columnVesselTypeKey As Global.System.Data.DataColumn
        
        Private columnVesselCapacity As Global.System.Data.DataColumn
        
        Private columnVesselHorsePower As Global.System.Data.DataColumn
        
        Private columnVesselName As Global.System.Data.DataColumn
        
        Private columnSpecialConsigneeLicense As Global.System.Data.DataColumn
        
        Private columnSpecialConsigneeCustom As Global.System.Data.DataColumn
        
        Private columnSpecialConsigneeLicenseYear As Global.System.Data.DataColumn
        
        Private columnSpecialConsigneeType As Global.System.Data.DataColumn
        
        Private columnSimplifiedProcedure As Global.System.Data.DataColumn
        
        Private columnDispatchOffice As Global.System.Data.DataColumn
        
        Private columnManualEntryReference As Global.System.Data.DataColumn
        
        Private columnManualEntryOffice As Global.System.Data.DataColumn
        
        Private columnBrokerSpecialMention As Global.System.Data.DataColumn
        
        Private columnMessageIdentification As Global.System.Data.DataColumn
        
        Private columnObligeeIdentification As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaseIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaseID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaseRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaseRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EFKRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFKRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MRNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMRN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SavingNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSavingNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ApprovalNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApprovalNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselRegNoFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselRegNoFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselRegNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselRegNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselPort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselIMOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselIMO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselPortKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselPortKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselTypeKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselTypeKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselCapacityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselCapacity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselHorsePowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselHorsePower
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VesselNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVesselName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialConsigneeLicenseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialConsigneeLicense
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialConsigneeCustomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialConsigneeCustom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialConsigneeLicenseYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialConsigneeLicenseYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialConsigneeTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialConsigneeType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SimplifiedProcedureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimplifiedProcedure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DispatchOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDispatchOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManualEntryReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualEntryReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ManualEntryOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManualEntryOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BrokerSpecialMentionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrokerSpecialMention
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
        Public ReadOnly Property ObligeeIdentificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligeeIdentification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EFK_OperationRow
            Get
                Return CType(Me.Rows(index),EFK_OperationRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EFK_OperationRowChanging As EFK_OperationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EFK_OperationRowChanged As EFK_OperationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EFK_OperationRowDeleting As EFK_OperationRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EFK_OperationRowDeleted As EFK_OperationRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEFK_OperationRow(ByVal row As EFK_OperationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEFK_OperationRow( _
                    ByVal DeclarationTypeA As String,  _
                    ByVal DeclarationTypeB As String,  _
                    ByVal DocumentType As String,  _
                    ByVal TotalItems As Integer,  _
                    ByVal TotalPackages As Decimal,  _
                    ByVal CountryOfDestinationCode As String,  _
                    ByVal CountryOfDispatchCode As String,  _
                    ByVal CountryOfDispatchName As String,  _
                    ByVal DepartureVessel As System.Guid,  _
                    ByVal DepartureVesselName As String,  _
                    ByVal DepartureVesselFlag As String,  _
                    ByVal Containerized As Boolean,  _
                    ByVal InlandTransportModeID As System.Guid,  _
                    ByVal InlandTransportMode As String,  _
                    ByVal TotalGrossMass As Decimal,  _
                    ByVal LRN As String,  _
                    ByVal DeclarationDate As Date,  _
                    ByVal AcceptDate As Date,  _
                    ByVal DeclarationPlace As String,  _
                    ByVal EFKID As System.Guid,  _
                    ByVal ConsignorFlag As Integer,  _
                    ByVal ConsignorVatFlag As Integer,  _
                    ByVal ConsignorID As String,  _
                    ByVal ConsignorName As String,  _
                    ByVal ConsignorTIN As String,  _
                    ByVal ConsignorAddressStreet As String,  _
                    ByVal ConsignorPostalCode As String,  _
                    ByVal ConsignorCityName As String,  _
                    ByVal ConsignorCountryID As String,  _
                    ByVal ConsignorTaxOfficeName As String,  _
                    ByVal ConsigneeFlag As Integer,  _
                    ByVal ConsigneeVatFlag As Integer,  _
                    ByVal ConsigneeID As String,  _
                    ByVal ConsigneeName As String,  _
                    ByVal ConsigneeTIN As String,  _
                    ByVal ConsigneeAddressStreet As String,  _
                    ByVal ConsigneePostalCode As String,  _
                    ByVal ConsigneeCityName As String,  _
                    ByVal ConsigneeCountryID As String,  _
                    ByVal ConsigneeTaxOfficeName As String,  _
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
                    ByVal PersonInCharge As String,  _
                    ByVal EFKType As Integer,  _
                    ByVal BrokerPtyxio As String,  _
                    ByVal CountryOfOrigin As String,  _
                    ByVal CountryOfOriginName As String,  _
                    ByVal CommercialReference As String,  _
                    ByVal CaseID As System.Guid,  _
                    ByVal CaseRef As String,  _
                    ByVal EFKRef As String,  _
                    ByVal MRN As String,  _
                    ByVal SavingNumber As String,  _
                    ByVal ApprovalNumber As String,  _
                    ByVal VesselRegNoFlag As Integer,  _
                    ByVal VesselRegNo As String,  _
                    ByVal VesselPort As System.Guid,  _
                    ByVal VesselIMO As String,  _
                    ByVal VesselPortKey As String,  _
                    ByVal VesselFlag As String,  _
                    ByVal VesselType As System.Guid,  _
                    ByVal VesselTypeKey As String,  _
                    ByVal VesselCapacity As Integer,  _
                    ByVal VesselHorsePower As Integer,  _
                    ByVal VesselName As String,  _
                    ByVal SpecialConsigneeLicense As Integer,  _
                    ByVal SpecialConsigneeCustom As String,  _
                    ByVal SpecialConsigneeLicenseYear As String,  _
                    ByVal SpecialConsigneeType As Integer,  _
                    ByVal SimplifiedProcedure As Boolean,  _
                    ByVal DispatchOffice As String,  _
                    ByVal ManualEntryReference As String,  _
                    ByVal ManualEntryOffice As String,  _
                    ByVal BrokerSpecialMention As String,  _
                    ByVal MessageIdentification As String,  _
                    ByVal ObligeeIdentification As String) As EFK_OperationRow
            Dim rowEFK_OperationRow As EFK_OperationRow = CType(Me.NewRow,EFK_OperationRow)
            Dim columnValuesArray() As Object = New Object() {DeclarationTypeA, DeclarationTypeB, DocumentType, TotalItems, TotalPackages, CountryOfDestinationCode, CountryOfDispatchCode, CountryOfDispatchName, DepartureVessel, DepartureVesselName, DepartureVesselFlag, Containerized, InlandTransportModeID, InlandTransportMode, TotalGrossMass, LRN, DeclarationDate, AcceptDate, DeclarationPlace, EFKID, ConsignorFlag, ConsignorVatFlag, ConsignorID, ConsignorName, ConsignorTIN, ConsignorAddressStreet, ConsignorPostalCode, ConsignorCityName, ConsignorCountryID, ConsignorTaxOfficeName, ConsigneeFlag, ConsigneeVatFlag, ConsigneeID, ConsigneeName, ConsigneeTIN, ConsigneeAddressStreet, ConsigneePostalCode, ConsigneeCityName, ConsigneeCountryID, ConsigneeTaxOfficeName, MsgSender, MsgReceiver, MsgDateTime, DeclarationSeqNr, BrokerID, BrokerTIN, BrokerAddress, BrokerCountryID, BrokerType, CurrencyID, CurrencyAmount, CurrencyRate, DeliveryTerms, DeliveryTermsDescription, PersonInCharge, EFKType, BrokerPtyxio, CountryOfOrigin, CountryOfOriginName, CommercialReference, CaseID, CaseRef, EFKRef, MRN, SavingNumber, ApprovalNumber, VesselRegNoFlag, VesselRegNo, VesselPort, VesselIMO, VesselPortKey, VesselFlag, VesselType, VesselTypeKey, VesselCapacity, VesselHorsePower, VesselName, SpecialConsigneeLicense, SpecialConsigneeCustom, SpecialConsigneeLicenseYear, SpecialConsigneeType, SimplifiedProcedure, DispatchOffice, ManualEntryReference, ManualEntryOffice, BrokerSpecialMention, MessageIdentification, ObligeeIdentification}
            rowEFK_OperationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEFK_OperationRow)
            Return rowEFK_OperationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByEFKID(ByVal EFKID As System.Guid) As EFK_OperationRow
            Return CType(Me.Rows.Find(New Object() {EFKID}),EFK_OperationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EFK_OperationDataTable = CType(MyBase.Clone,EFK_OperationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EFK_OperationDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDeclarationTypeA = MyBase.Columns("DeclarationTypeA")
            Me.columnDeclarationTypeB = MyBase.Columns("DeclarationTypeB")
            Me.columnDocumentType = MyBase.Columns("DocumentType")
            Me.columnTotalItems = MyBase.Columns("TotalItems")
            Me.columnTotalPackages = MyBase.Columns("TotalPackages")
            Me.columnCountryOfDestinationCode = MyBase.Columns("CountryOfDestinationCode")
            Me.columnCountryOfDispatchCode = MyBase.Columns("CountryOfDispatchCode")
            Me.columnCountryOfDispatchName = MyBase.Columns("CountryOfDispatchName")
            Me.columnDepartureVessel = MyBase.Columns("DepartureVessel")
            Me.columnDepartureVesselName = MyBase.Columns("DepartureVesselName")
            Me.columnDepartureVesselFlag = MyBase.Columns("DepartureVesselFlag")
            Me.columnContainerized = MyBase.Columns("Containerized")
            Me.columnInlandTransportModeID = MyBase.Columns("InlandTransportModeID")
            Me.columnInlandTransportMode = MyBase.Columns("InlandTransportMode")
            Me.columnTotalGrossMass = MyBase.Columns("TotalGrossMass")
            Me.columnLRN = MyBase.Columns("LRN")
            Me.columnDeclarationDate = MyBase.Columns("DeclarationDate")
            Me.columnAcceptDate = MyBase.Columns("AcceptDate")
            Me.columnDeclarationPlace = MyBase.Columns("DeclarationPlace")
            Me.columnEFKID = MyBase.Columns("EFKID")
            Me.columnConsignorFlag = MyBase.Columns("ConsignorFlag")
            Me.columnConsignorVatFlag = MyBase.Columns("ConsignorVatFlag")
            Me.columnConsignorID = MyBase.Columns("ConsignorID")
            Me.columnConsignorName = MyBase.Columns("ConsignorName")
            Me.columnConsignorTIN = MyBase.Columns("ConsignorTIN")
            Me.columnConsignorAddressStreet = MyBase.Columns("ConsignorAddressStreet")
            Me.columnConsignorPostalCode = MyBase.Columns("ConsignorPostalCode")
            Me.columnConsignorCityName = MyBase.Columns("ConsignorCityName")
            Me.columnConsignorCountryID = MyBase.Columns("ConsignorCountryID")
            Me.columnConsignorTaxOfficeName = MyBase.Columns("ConsignorTaxOfficeName")
            Me.columnConsigneeFlag = MyBase.Columns("ConsigneeFlag")
            Me.columnConsigneeVatFlag = MyBase.Columns("ConsigneeVatFlag")
            Me.columnConsigneeID = MyBase.Columns("ConsigneeID")
            Me.columnConsigneeName = MyBase.Columns("ConsigneeName")
            Me.columnConsigneeTIN = MyBase.Columns("ConsigneeTIN")
            Me.columnConsigneeAddressStreet = MyBase.Columns("ConsigneeAddressStreet")
            Me.columnConsigneePostalCode = MyBase.Columns("ConsigneePostalCode")
            Me.columnConsigneeCityName = MyBase.Columns("ConsigneeCityName")
            Me.columnConsigneeCountryID = MyBase.Columns("ConsigneeCountryID")
            Me.columnConsigneeTaxOfficeName = MyBase.Columns("ConsigneeTaxOfficeName")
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
            Me.columnPersonInCharge = MyBase.Columns("PersonInCharge")
            Me.columnEFKType = MyBase.Columns("EFKType")
            Me.columnBrokerPtyxio = MyBase.Columns("BrokerPtyxio")
            Me.columnCountryOfOrigin = MyBase.Columns("CountryOfOrigin")
            Me.columnCountryOfOriginName = MyBase.Columns("CountryOfOriginName")
            Me.columnCommercialReference = MyBase.Columns("CommercialReference")
            Me.columnCaseID = MyBase.Columns("CaseID")
            Me.columnCaseRef = MyBase.Columns("CaseRef")
            Me.columnEFKRef = MyBase.Columns("EFKRef")
            Me.columnMRN = MyBase.Columns("MRN")
            Me.columnSavingNumber = MyBase.Columns("SavingNumber")
            Me.columnApprovalNumber = MyBase.Columns("ApprovalNumber")
            Me.columnVesselRegNoFlag = MyBase.Columns("VesselRegNoFlag")
            Me.columnVesselRegNo = MyBase.Columns("VesselRegNo")
            Me.columnVesselPort = MyBase.Columns("VesselPort")
            Me.columnVesselIMO = MyBase.Columns("VesselIMO")
            Me.columnVesselPortKey = MyBase.Columns("VesselPortKey")
            Me.columnVesselFlag = MyBase.Columns("VesselFlag")
            Me.columnVesselType = MyBase.Columns("VesselType")
            Me.columnVesselTypeKey = MyBase.Columns("VesselTypeKey")
            Me.columnVesselCapacity = MyBase.Columns("VesselCapacity")
            Me.columnVesselHorsePower = MyBase.Columns("VesselHorsePower")
            Me.columnVesselName = MyBase.Columns("VesselName")
            Me.columnSpecialConsigneeLicense = MyBase.Columns("SpecialConsigneeLicense")
            Me.columnSpecialConsigneeCustom = MyBase.Columns("SpecialConsigneeCustom")
            Me.columnSpecialConsigneeLicenseYear = MyBase.Columns("SpecialConsigneeLicenseYear")
            Me.columnSpecialConsigneeType = MyBase.Columns("SpecialConsigneeType")
            Me.columnSimplifiedProcedure = MyBase.Columns("SimplifiedProcedure")
            Me.columnDispatchOffice = MyBase.Columns("DispatchOffice")
            Me.columnManualEntryReference = MyBase.Columns("ManualEntryReference")
            Me.columnManualEntryOffice = MyBase.Columns("ManualEntryOffice")
            Me.columnBrokerSpecialMention = MyBase.Columns("BrokerSpecialMention")
            Me.columnMessageIdentification = MyBase.Columns("MessageIdentification")
            Me.columnObligeeIdentification = MyBase.Columns("ObligeeIdentification")
        End Sub
        
    End Class
    
End Class
