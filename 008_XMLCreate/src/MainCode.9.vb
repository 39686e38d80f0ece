' Builds a docEF15 excise-declaration dataset from a docEFK dataset, reading the first
' EFK_Operation row for all header-level data and every current EFK_Cargoes row for the item
' lines. The header, registration body and declaration rows are created first, and later rows hang
' off them through the typed parent properties (BodyRow, ExciseTaxesDeclarationRow,
' ExciseTaxesDeclarationConsigneeRow, ExciseTaxesRowRow), so the section order matters. Consignor,
' obligee and consignee codes are mapped onto the target's own codes, and the consignee type
' chooses which optional consignee child tables get filled. Each cargo line then gets its child
' rows for previous documents, certificates, products, vehicles, taxes, supplementary units and
' special mentions. Any exception, including the validation ones thrown here, is shown in a
' feedback dialog and the function returns Nothing.
Imports DevExpress.XtraReports.UI

Imports System.Web.Services.Protocols
Imports Microsoft.Web.Services3
Imports Microsoft.Web.Services3.Messaging
Imports Microsoft.Web.Services3.Design
Imports System.Web.Services
Imports System.Xml.Serialization

Partial Public Class MainCode


#Region "EFK Methods"
    ''' <summary>
    ''' Returns a fully populated docEF15 on success, or Nothing after showing the error dialog, so
    ''' callers must check the result for Nothing before using it. The source dataset is also
    ''' modified: empty ConsignorFlag and SavingWarehouseType fields are given default values in
    ''' place.
    ''' </summary>
    Private Function ConvertEFKToDocEF15(ByVal doc As docEFK) As docEF15
        Dim docEF As New docEF15

        Try
            Dim eOP As docEFK.EFK_OperationRow
            ' Only the first operation row is used; if the table is empty this line throws and the
            ' Catch block returns Nothing.
            eOP = doc.EFK_Operation(0)

#Region "Header"

            Dim rHead As docEF15.HeaderRow
            rHead = docEF.Header.NewHeaderRow

            rHead.MessageSender = eOP.MsgSender
            ' A four-character receiver code gets the "GR00" prefix, so "1234" becomes "GR001234";
            ' a code of any other length is copied unchanged.
            If eOP.MsgReceiver.Length = 4 Then
                rHead.MessageRecipient = "GR00" & eOP.MsgReceiver
            Else
                rHead.MessageRecipient = eOP.MsgReceiver
            End If

            ' Time and date go into separate fields, both taken from the same MsgDateTime value.
            rHead.TimeOfPreparation = eOP.MsgDateTime.ToString("HH:mm:ss")
            rHead.DateOfPreparation = eOP.MsgDateTime.ToString("yyyy-MM-dd")


            rHead.MessageIdentifier = eOP.MessageIdentification

            docEF.Header.AddHeaderRow(rHead)

#End Region

#Region "DeclarationOfExciseTaxesRegistration"

            ' This registration row is the body parent that the declaration, consignor, obligee
            ' and consignee rows link to through BodyRow, so it has to exist before them.
            Dim rDOETR As docEF15.DeclarationOfExciseTaxesRegistrationRow
            rDOETR = docEF.DeclarationOfExciseTaxesRegistration.NewDeclarationOfExciseTaxesRegistrationRow
            rDOETR.EFKID = doc.EFK_Operation(0).EFKID
            docEF.DeclarationOfExciseTaxesRegistration.AddDeclarationOfExciseTaxesRegistrationRow(rDOETR)

#End Region

#Region "ExciseTaxesDeclaration"

            Dim rExciseTaxesDeclaration As docEF15.ExciseTaxesDeclarationRow
            rExciseTaxesDeclaration = docEF.ExciseTaxesDeclaration.NewExciseTaxesDeclarationRow

            rExciseTaxesDeclaration.EFKID = doc.EFK_Operation(0).EFKID

            ' Links the declaration to the body row created above; that relation has to be set
            ' before the row is added to its table.
            rExciseTaxesDeclaration.BodyRow = rDOETR

            rExciseTaxesDeclaration.LocalReferenceNumber = eOP.LRN
            rExciseTaxesDeclaration.CalculationOfTaxesDate = eOP.DeclarationDate.ToString("yyyy-MM-dd")

            ' Unlike MessageRecipient above, the registration office is always prefixed with
            ' "GR00", whatever the length of the receiver code.
            rExciseTaxesDeclaration.RegistrationOffice = "GR00" & eOP.MsgReceiver

            rExciseTaxesDeclaration.DeclarationTypeCode = eOP.DocumentType

            ' DeclarationTypeB is required and must be "4" or "9", which become DocumentState "0"
            ' or "1". Any other value, or an empty one, throws with a Greek message that reaches
            ' the user through the Catch block.
            If Not IsEmpty(eOP.Item("DeclarationTypeB")) Then
                Select Case eOP.DeclarationTypeB
                    Case "4"
                        rExciseTaxesDeclaration.DocumentState = "0"
                    Case "9"
                        rExciseTaxesDeclaration.DocumentState = "1"
                    Case Else
                        Throw New Exception("Ο τυπος Δηλωσης ΕΦΚ δεν ειναι σωστός. Επιτρεπτές τιμές 4 ή 9 ")
                End Select
            Else
                Throw New Exception("Ο τυπος Δηλωσης ΕΦΚ δεν εχει συμπληρωθεί. Επιτρεπτές τιμές 4 ή 9 ")
            End If

            rExciseTaxesDeclaration.ThroughSimplifiedProcedureFlag = "0"
            rExciseTaxesDeclaration.DocumentNumber = 1
            ' Counts the documents on the assumption that the first document carries one item and
            ' each later one carries two. For example, 5 items give Ceiling(4/2)+1 = 3, 6 items
            ' give Ceiling(5/2)+1 = 4, and 1 item gives 1.
            rExciseTaxesDeclaration.TotalDocuments = Math.Ceiling((eOP.TotalItems - 1) / 2) + 1 'αφαιρουμε το πρώτο Είδος 
            rExciseTaxesDeclaration.NumberOfRows = eOP.TotalItems
            rExciseTaxesDeclaration.TotalPackages = eOP.TotalPackages
            ' The Containerized field becomes the integer 1 when ToBoolean reports true, and 0
            ' otherwise.
            rExciseTaxesDeclaration.ExistenceOfContainerFlag = IIf(ToBoolean(eOP.Item("Containerized")), 1, 0)

            ' Copying through Item moves the raw column value across as it is, so a missing source
            ' value stays missing in the target.
            rExciseTaxesDeclaration.Item("DeliveryConditions") = eOP.Item("DeliveryTerms")

            rExciseTaxesDeclaration.Item("Currency") = eOP.Item("CurrencyID")

            ' Amount and rate are set only when they are greater than zero, so zero or negative
            ' values leave the target fields unset.
            If ToDecimal(eOP.Item("CurrencyAmount")) > 0 Then rExciseTaxesDeclaration.InvoiceAmount = FormatNumeric(eOP.CurrencyAmount)
            If ToDecimal(eOP.Item("CurrencyRate")) > 0 Then rExciseTaxesDeclaration.ExchangeFactor = FormatNumeric(eOP.CurrencyRate)

            ' For EUR the exchange factor is forced to "1", which overrides any rate set just
            ' above.
            If Not IsEmpty(rExciseTaxesDeclaration.Item("Currency")) Then
                If ToString(rExciseTaxesDeclaration.Item("Currency")) = "EUR" Then
                    rExciseTaxesDeclaration.ExchangeFactor = "1"
                End If
            End If

            rExciseTaxesDeclaration.CertificateIssuanceFlag = "1"
            rExciseTaxesDeclaration.ChemicalAnalysisPerformedFlag = "0"

            If Not IsEmpty(eOP.Item("CountryOfDestinationCode")) Then
                rExciseTaxesDeclaration.DestinationCountry = eOP.CountryOfDestinationCode
            End If

            If Not IsEmpty(eOP.Item("CountryOfDispatchCode")) Then
                rExciseTaxesDeclaration.DispatchCountry = eOP.CountryOfDispatchCode
            End If

            rExciseTaxesDeclaration.Item("FinancialResponsibleTaxId") = eOP.Item("PersonInCharge")
            ' Sets the flag to "1" only when SimplifiedProcedure converts to true, replacing the
            ' default "0" written earlier.
            rExciseTaxesDeclaration.ThroughSimplifiedProcedureFlag = IIf(ToBoolean(eOP.Item("SimplifiedProcedure")), "1", "0")


            If Not IsEmpty(eOP.Item("DispatchOffice")) Then
                rExciseTaxesDeclaration.Item("OfficeOfDispatch") = "GR00" & Convert.ToString(eOP.Item("DispatchOffice"))
            End If

            ' Fallback details are written only when both the manual-entry office and the
            ' reference are present. If either is missing the flag is "0" and neither value is
            ' copied.
            If Not (IsEmpty(eOP.Item("ManualEntryOffice")) OrElse IsEmpty(eOP.Item("ManualEntryReference"))) Then
                rExciseTaxesDeclaration.Fallbackflag = "1"
                rExciseTaxesDeclaration.FallbackOffice = "GR00" & eOP.ManualEntryOffice
                rExciseTaxesDeclaration.FallbackDocumentReference = eOP.ManualEntryReference
            Else
                rExciseTaxesDeclaration.Fallbackflag = "0"
            End If

            rExciseTaxesDeclaration.PaymentMethodCode = "A"

            docEF.ExciseTaxesDeclaration.AddExciseTaxesDeclarationRow(rExciseTaxesDeclaration)

#End Region

#Region "SubmittingOperator"

            Dim rSO As docEF15.SubmittingOperatorRow
            rSO = docEF.SubmittingOperator.NewSubmittingOperatorRow
            rSO.EFKID = eOP.EFKID

            ' The broker TIN identifies the submitting operator and the consignee TIN identifies
            ' the submitting trader.
            rSO.SubmittingOperatorIdentification = eOP.BrokerTIN
            rSO.SubmittingTraderIdentification = eOP.ConsigneeTIN
            docEF.SubmittingOperator.AddSubmittingOperatorRow(rSO)
#End Region

#Region "DeliveryDetails"

            ' A delivery-details row is created only when a departure vessel name exists;
            ' otherwise the table stays empty.
            If Not IsEmpty(eOP.Item("DepartureVesselName")) Then
                Dim rDD As docEF15.DeliveryDetailsRow
                rDD = docEF.DeliveryDetails.NewDeliveryDetailsRow
                rDD.TransportVehicleCountry = eOP.DepartureVesselFlag
                rDD.TransportVehicleIdentificationNumber = eOP.DepartureVesselName
                rDD.EFKID = eOP.EFKID
                rDD.NationalTransportMode = eOP.InlandTransportMode
                rDD.ExciseTaxesDeclarationRow = rExciseTaxesDeclaration
                docEF.DeliveryDetails.AddDeliveryDetailsRow(rDD)
            End If

#End Region

#Region "ClearingAgent"

            ' BrokerType 1 becomes agent type "3" with the TIN as AFM and a fixed special
            ' reference code, type 2 becomes "1" and type 3 becomes "2", both using an EORI. For
            ' any other BrokerType the row is still added, but with only EFKID and the parent link
            ' set.
            If Not IsEmpty(eOP.Item("BrokerTIN")) Then
                Dim rClA As docEF15.ClearingAgentRow
                rClA = docEF.ClearingAgent.NewClearingAgentRow
                Select Case eOP.BrokerType
                    Case "1"
                        rClA.ClearingAgentType = "3"
                        rClA.ClearingAgentAfm = eOP.BrokerTIN
                        rClA.SpecialReferenceCode = "00300"
                    Case "2"
                        rClA.ClearingAgentType = "1"
                        ' Adds the broker country code in front of the TIN when the TIN does not
                        ' already start with it and its first two characters are numeric. For
                        ' example, country "GR" with TIN "123456789" gives "GR123456789".
                        If Not eOP.BrokerTIN.StartsWith(Convert.ToString(eOP.Item("BrokerCountryID"))) And IsNumeric(Left(eOP.BrokerTIN, 2)) Then 'νεo ΑΦΜ 2012
                            rClA.ClearingAgentEORI = Convert.ToString(eOP.Item("BrokerCountryID")) & eOP.BrokerTIN
                        Else
                            rClA.ClearingAgentEORI = eOP.BrokerTIN
                        End If
                    Case "3"
                        rClA.ClearingAgentType = "2"
                        If Not eOP.BrokerTIN.StartsWith(Convert.ToString(eOP.Item("BrokerCountryID"))) And IsNumeric(Left(eOP.BrokerTIN, 2)) Then 'νεo ΑΦΜ 2012
                            rClA.ClearingAgentEORI = Convert.ToString(eOP.Item("BrokerCountryID")) & eOP.BrokerTIN
                        Else
                            rClA.ClearingAgentEORI = eOP.BrokerTIN
                        End If
                End Select

                rClA.EFKID = eOP.EFKID
                rClA.ExciseTaxesDeclarationRow = rExciseTaxesDeclaration
                docEF.ClearingAgent.AddClearingAgentRow(rClA)
            End If

#End Region

#Region "ExciseTaxesDeclarationConsignor"

            ' Writes the default value 1 into the source operation row itself, so the checks below
            ' and the obligee mapping all see flag 1.
            If IsEmpty(eOP.Item("ConsignorFlag")) Then eOP.Item("ConsignorFlag") = 1
            Dim rETDC As docEF15.ExciseTaxesDeclarationConsignorRow
            ' A consignor row is created only for flags 1 and 2, which become consignor types "0"
            ' and "1"; other flags produce no consignor row.
            If IsIn(eOP.ConsignorFlag, 1, 2) Then
                rETDC = docEF.ExciseTaxesDeclarationConsignor.NewExciseTaxesDeclarationConsignorRow
                rETDC.BodyRow = rDOETR
                rETDC.ExciseTaxesDeclarationConsignorType = IIf(eOP.ConsignorFlag = 1, "0", "1")

                ' The warehouse reference is taken from the first cargo row only, even when there
                ' are several cargo lines.
                Dim rCargo As docEFK.EFK_CargoesRow = doc.EFK_Cargoes(0)
                Dim ThLic As String = ""
                Dim SavingWareHouse As String = ""

                ' A licence longer than 13 trimmed characters is treated as a complete reference
                ' and copied untrimmed. Shorter values are used as parts of a reference built
                ' below.
                If Convert.ToString(rCargo.Item("SavingWarehouseLicense")).Trim.Length > 13 Then
                    rETDC.TaxOrVehicleWarehouseReference = Convert.ToString(rCargo.Item("SavingWarehouseLicense"))
                Else
                    If IsEmpty(rCargo.Item("SavingWarehouseType")) Then
                        rCargo.SavingWarehouseType = "A"
                    End If
                    ' TaxDepositLicense, when present, takes priority over SavingWarehouseLicense
                    ' as the warehouse part of the reference.
                    If Not IsEmpty(rCargo.Item("TaxDepositLicense")) Then
                        SavingWareHouse = rCargo.TaxDepositLicense
                    Else
                        SavingWareHouse = Convert.ToString(rCargo.Item("SavingWarehouseLicense"))
                    End If

                    ' When no tax-deposit customs office is given, the operation's message
                    ' receiver is used instead.
                    If IsEmpty(rCargo.Item("TaxDepositCustom")) Then
                        ThLic = doc.EFK_Operation(0).MsgReceiver
                    Else
                        ThLic = rCargo.TaxDepositCustom
                    End If
                    ' Builds "EL" + warehouse type + office zero-padded to 6 + warehouse
                    ' zero-padded to 4. For example, type "A", office "1234" and warehouse "56"
                    ' give "ELA0012340056", which is 13 characters when the type is one character.
                    rETDC.TaxOrVehicleWarehouseReference = "EL" & rCargo.SavingWarehouseType & StrDup(6 - Len(ThLic), "0"c) & ThLic & StrDup(4 - Len(SavingWareHouse), "0"c) & SavingWareHouse
                End If
                docEF.ExciseTaxesDeclarationConsignor.AddExciseTaxesDeclarationConsignorRow(rETDC)
            End If

#End Region

#Region "ExciseTaxesObligee"

            Dim rETO As docEF15.ExciseTaxesObligeeRow
            rETO = docEF.ExciseTaxesObligee.NewExciseTaxesObligeeRow

            rETO.EFKID = eOP.EFKID
            rETO.RowID = 1
            rETO.BodyRow = rDOETR

            ' For ConsignorFlag 6 the identification comes from the consignor TIN, with type 1
            ' when ConsignorVatFlag is 0 and type 3 otherwise.
            If eOP.ConsignorFlag = 6 Then
                rETO.ObligeeIdentificationType = IIf(eOP.ConsignorVatFlag = 0, 1, 3)
                rETO.Item("ObligeeIdentification") = eOP.Item("ConsignorTIN")
            End If

            ' Flags 1 to 5 map to the same obligee type and flag 6 maps to 7. Only flags 1 and 2
            ' also need an obligee identification taken from the operation row.
            Select Case eOP.ConsignorFlag
                Case 1
                    rETO.ObligeeType = 1
                    Dim sAel As String
                    ' When the operation row has no obligee identification, the user is asked for
                    ' one in a modal InputBox. Because cancel returns an empty string, the loop
                    ' repeats until a non-blank value is entered.
                    If IsEmpty(doc.EFK_Operation(0).Item("ObligeeIdentification")) Then
                        Do
                            sAel = InputBox("Συμπληρώστε τον αριθμό του Εγκεκριμένου Αποθηκευτή", "Αναγνωριστικός Αριθμός", "")
                            If sAel.Trim.Length > 0 Then
                                rETO.Item("ObligeeIdentification") = sAel
                                Exit Do
                            End If
                        Loop
                    Else
                        rETO.ObligeeIdentification = doc.EFK_Operation(0).ObligeeIdentification
                    End If


                Case 2
                    rETO.ObligeeType = 2
                    Dim sAel As String
                    ' Same prompt-until-filled behaviour as for flag 1, here for obligee type 2.
                    If IsEmpty(doc.EFK_Operation(0).Item("ObligeeIdentification")) Then
                        Do
                            sAel = InputBox("Συμπληρώστε τον αριθμό του Εγκεκριμένου Αποθηκευτή", "Αναγνωριστικός Αριθμός", "")
                            If sAel.Trim.Length > 0 Then
                                rETO.Item("ObligeeIdentification") = sAel
                                Exit Do
                            End If
                        Loop
                    Else
                        rETO.ObligeeIdentification = doc.EFK_Operation(0).ObligeeIdentification
                    End If

                Case 3
                    rETO.ObligeeType = 3

                Case 4
                    rETO.ObligeeType = 4

                Case 5
                    rETO.ObligeeType = 5

                Case 6
                    rETO.ObligeeType = 7

            End Select

            docEF.ExciseTaxesObligee.AddExciseTaxesObligeeRow(rETO)
#End Region

#Region "ExciseTaxesDeclarationConsignee"

            ' ConsigneeFlag and ConsigneeVatFlag are both required. Either one missing throws, and
            ' the whole conversion ends in the Catch block.
            If IsEmpty(eOP.Item("ConsigneeFlag")) Then
                Throw New Exception("Δεν έχει δηλωθεί ο Τυπος Παραλήπτη")
            End If

            If IsEmpty(eOP.Item("ConsigneeVatFlag")) Then
                Throw New Exception("Δεν έχει δηλωθεί ο Τυπος Ταυτότητας Παραλήπτη")
            End If

            Dim rETDCO As docEF15.ExciseTaxesDeclarationConsigneeRow
            rETDCO = docEF.ExciseTaxesDeclarationConsignee.NewExciseTaxesDeclarationConsigneeRow
            rETDCO.EFKID = eOP.EFKID
            rETDCO.RowID = 1
            rETDCO.BodyRow = rDOETR
            rETDCO.Item("ConsigneeIdentification") = eOP.Item("ConsigneeTIN")

            ' ConsigneeVatFlag 0 becomes identification type 1, and any other value becomes 3.
            rETDCO.ConsigneeIdentificationType = IIf(eOP.ConsigneeVatFlag = 0, 1, 3)
            ' Consignee flags 1 to 4 become the string types "0" to "3". The three sections below
            ' test these strings to decide which child tables to fill, so a flag outside 1 to 4
            ' fills none of them.
            Select Case eOP.ConsigneeFlag
                Case 1
                    rETDCO.ConsigneeType = "0"
                Case 2
                    rETDCO.ConsigneeType = "1"
                Case 3
                    rETDCO.ConsigneeType = "2"
                Case 4
                    rETDCO.ConsigneeType = "3"
            End Select

            docEF.ExciseTaxesDeclarationConsignee.AddExciseTaxesDeclarationConsigneeRow(rETDCO)

#End Region

#Region "SpecialConsignee"

            'Προσθήκη Special Consignee όταν είναι Εγκεκριμένος Παραλήπτης
            If rETDCO.ConsigneeType = "1" Then
                ' Runs only for consignee type "1", and adds a single special-consignee row linked
                ' to the consignee row.
                Dim rSc As docEF15.SpecialConsigneeRow
                rSc = docEF.SpecialConsignee.NewSpecialConsigneeRow
                rSc.RowID = 1
                rSc.SpecialConsigneeLicenseType = eOP.SpecialConsigneeLicense
                rSc.SpecialConsigneeLicenseNumber = eOP.SpecialConsigneeType
                rSc.ExciseTaxesDeclarationConsigneeRow = rETDCO
                docEF.SpecialConsignee.AddSpecialConsigneeRow(rSc)
            End If
#End Region

#Region "ComplementaryConsignees"
            ' Each EFK_Consignees row becomes one complementary consignee. RowID is fixed at 1 and
            ' DetailRowID counts 1, 2, 3 and so on in table order.
            If rETDCO.ConsigneeType = "3" Then 'Αποθηκη  Εγκεκριμένου επαγγελματία χρήστη (Αποθήκη ΕΑΧ) 
                Dim iComplRowID As Integer = 0
                For Each rConsignee As docEFK.EFK_ConsigneesRow In doc.EFK_Consignees
                    Dim rComplementaryConsignees As docEF15.ComplementaryConsigneesRow
                    rComplementaryConsignees = docEF.ComplementaryConsignees.NewComplementaryConsigneesRow
                    rComplementaryConsignees.RowID = 1
                    iComplRowID = iComplRowID + 1
                    rComplementaryConsignees.DetailRowID = iComplRowID
                    rComplementaryConsignees.ExciseTaxesDeclarationConsigneeRow = rETDCO
                    ' The flag is 1 only when the source value converts to -1, the numeric form of
                    ' True in Visual Basic; any other value gives 0.
                    rComplementaryConsignees.ExemptionBeneficiaryFlag = IIf(ToDecimal(rConsignee.Item("ExceptionBeneficiaryFlag")) = -1, 1, 0)

                    ' The ownership percentage is written only when it is greater than zero.
                    If ToDecimal(rConsignee.Item("OwnershipPercentage")) > 0 Then
                        rComplementaryConsignees.OwnershipPercentage = FormatNumeric(rConsignee.OwnershipPercentage)
                    End If

                    ' VAT 0 becomes trader identification type 1, VAT 1 becomes type 3, and any
                    ' other value becomes type 2.
                    Select Case rConsignee.VAT
                        Case 0
                            rComplementaryConsignees.TraderIdentificationType = 1
                        Case 1
                            rComplementaryConsignees.TraderIdentificationType = 3
                        Case Else
                            rComplementaryConsignees.TraderIdentificationType = 2
                    End Select

                    docEF.ComplementaryConsignees.AddComplementaryConsigneesRow(rComplementaryConsignees)

                    ' Contact details are added only for identification types 2 and 3, that is,
                    ' when VAT is not 0.
                    If IsIn(rComplementaryConsignees.TraderIdentificationType, 2, 3) Then
                        Dim rCCCD As docEF15.ComplementaryConsigneesContactDetailsRow
                        rCCCD = docEF.ComplementaryConsigneesContactDetails.NewComplementaryConsigneesContactDetailsRow
                        rCCCD.ComplementaryConsigneesRow = rComplementaryConsignees
                        ' The name is split on spaces: the first word goes to LastNames and the
                        ' second to Forenames, and any further words are dropped. For example,
                        ' "Alpha Beta Gamma" gives "Alpha" and "Beta". A single word gets the
                        ' forename "-".
                        If rConsignee.ConsigneeName.Split(" "c).Length > 1 Then
                            rCCCD.LastNames = rConsignee.ConsigneeName.Split(" "c)(0)
                            rCCCD.Forenames = rConsignee.ConsigneeName.Split(" "c)(1)
                        Else
                            rCCCD.LastNames = rConsignee.ConsigneeName
                            rCCCD.Forenames = "-"
                        End If
                        If Not IsEmpty(rConsignee.Item("ConsigneeAddress")) Then
                            rCCCD.Item("Address") = rConsignee.Item("ConsigneeAddress")
                        Else
                            rCCCD.Item("Address") = "-"
                        End If
                        docEF.ComplementaryConsigneesContactDetails.AddComplementaryConsigneesContactDetailsRow(rCCCD)
                    End If
                Next
            End If

#End Region

#Region "VesselRegistrationDetails"
            ' Vessel registration details are filled only for consignee type "2", and all values
            ' are taken from the operation row.
            If rETDCO.ConsigneeType = "2" Then '2: Είδη ανεφοδιασμού
                Dim rVRD15 As docEF15.VesselRegistrationDetailsRow
                rVRD15 = docEF.VesselRegistrationDetails.NewVesselRegistrationDetailsRow
                rVRD15.ExciseTaxesDeclarationConsigneeRow = rETDCO
                rVRD15.RowID = 1
                rVRD15.Item("VesselCapacity") = eOP.Item("VesselCapacity")
                rVRD15.Item("VesselCategory") = eOP.Item("VesselTypeKey")
                rVRD15.Item("VesselCountryOfOrigin") = eOP.Item("VesselFlag")
                rVRD15.Item("VesselHorsePower") = eOP.Item("VesselHorsePower")
                rVRD15.Item("VesselIMO") = eOP.Item("VesselIMO")
                rVRD15.Item("VesselName") = eOP.Item("VesselName")
                rVRD15.Item("VesselPortOfRegistration") = eOP.Item("VesselPortKey")
                rVRD15.Item("VesselRegistrationNumber") = eOP.Item("VesselRegNo")
                ' VesselRegNoFlag "0" becomes registration type "1" and "1" becomes "2". Any other
                ' value leaves the field unset.
                If ToString(eOP.Item("VesselRegNoFlag")) = "0" Then
                    rVRD15.Item("VesselRegistrationType") = "1"
                ElseIf ToString(eOP.Item("VesselRegNoFlag")) = "1" Then
                    rVRD15.Item("VesselRegistrationType") = "2"
                End If

                docEF.VesselRegistrationDetails.AddVesselRegistrationDetailsRow(rVRD15)
            End If

#End Region

#Region "Cargo"
            Dim iRowCountC As Integer = 0
            ' Selecting CurrentRows skips deleted cargo rows. The counter gives the lines numbers
            ' 1, 2, 3 and so on, and each child row below uses that number as its RowID.
            For Each rCargo As docEFK.EFK_CargoesRow In doc.EFK_Cargoes.Select("", "", DataViewRowState.CurrentRows)
                Dim rET As docEF15.ExciseTaxesRowRow
                rET = docEF.ExciseTaxesRow.NewExciseTaxesRowRow
                iRowCountC = iRowCountC + 1
                With rCargo
                    rET.EFKID = .EFKID
                    rET.ExciseTaxesDeclarationRowNumber = iRowCountC
                    ' Line breaks are turned into spaces and trailing blanks are removed. Marks
                    ' and description are set only when something other than blanks is left.
                    If Convert.ToString(rCargo.Item("MarksAndNumbers")).Replace(vbNewLine, " ").Trim.Length > 0 Then
                        rET.Item("SymbolNumbers") = Convert.ToString(rCargo.Item("MarksAndNumbers")).Replace(vbNewLine, " ").TrimEnd
                    End If
                    If Convert.ToString(rCargo.Item("Description")).Replace(vbNewLine, " ").Trim.Length > 0 Then
                        rET.Item("ProductDescription") = Convert.ToString(rCargo.Item("Description")).Replace(vbNewLine, " ").TrimEnd
                    End If
                    ' Spaces, underscores and dots are stripped, and the first 10 characters are
                    ' kept. A cleaned code shorter than 10 characters makes Substring throw.
                    rET.TaricCode = Convert.ToString(rCargo.Item("Taric")).Replace(" ", "").Replace("_", "").Replace(".", "").Substring(0, 10)

                    ' TaricB is read as 4-character blocks, and blocks equal to "0000" are
                    ' ignored. Because each later block overwrites the earlier ones, the last
                    ' non-zero block wins: "1234 0000 5678" gives "5678".
                    Dim TaricAdd As String = Convert.ToString(rCargo.Item("TaricB")).Replace(" ", "").Replace("_", "").Replace(".", "")
                    If TaricAdd.Length >= 4 Then
                        If Not TaricAdd.Substring(0, 4) = "0000" Then
                            rET.TaricAdditionCode = TaricAdd.Substring(0, 4)
                        End If
                    End If
                    If TaricAdd.Length >= 8 Then
                        If Not TaricAdd.Substring(4, 4) = "0000" Then
                            rET.TaricAdditionCode = TaricAdd.Substring(4, 4)
                        End If
                    End If
                    If TaricAdd.Length >= 12 Then
                        If Not TaricAdd.Substring(8, 4) = "0000" Then
                            rET.TaricAdditionCode = TaricAdd.Substring(8, 4)
                        End If
                    End If

                    ' TaxQuantity comes from TaxUnits when that is positive. If it is still empty
                    ' after the supplementary-units block, it falls back to SupplementaryUnits
                    ' with the same unit.
                    If ToDecimal(rCargo.Item("TaxUnits")) > 0 Then rET.TaxQuantity = FormatNumeric(rCargo.TaxUnits)
                    If Not IsEmpty(rCargo.Item("TarrifSupplementaryUnitsID")) Then
                        rET.Item("MeasuringUnitsType") = RevertSupUnits(rCargo.Item("TarrifSupplementaryUnitsID"))
                    End If

                    ' A positive SupplementaryUnits value fills the additional quantity and unit.
                    ' A filled AdditionalMeasuringUnits later triggers the first
                    ' SupplementaryComputationInformation row for this line.
                    If ToDecimal(rCargo.Item("SupplementaryUnits")) > 0 Then
                        rET.AdditionalTaxQuantity = FormatNumeric(rCargo.SupplementaryUnits)
                        If Not IsEmpty(rCargo.Item("TarrifSupplementaryUnitsID")) Then
                            rET.Item("AdditionalMeasuringUnits") = RevertSupUnits(rCargo.Item("TarrifSupplementaryUnitsID"))
                        End If
                        If IsEmpty(rET.Item("TaxQuantity")) Then
                            rET.TaxQuantity = FormatNumeric(rCargo.SupplementaryUnits)
                            If Not IsEmpty(rCargo.Item("TarrifSupplementaryUnitsID")) Then
                                rET.Item("MeasuringUnitsType") = RevertSupUnits(rCargo.Item("TarrifSupplementaryUnitsID"))
                            End If
                        End If
                    End If

                    rET.Item("Plato") = rCargo.Item("Plato")

                    ' Like the other amounts, compensations, tax value, weights and prices are
                    ' written only when greater than zero.
                    If ToDecimal(rCargo.Item("ClearingEFK")) > 0 Then rET.ExciseTaxCompensation = FormatNumeric(rCargo.ClearingEFK)
                    If ToDecimal(rCargo.Item("ClearingOGA")) > 0 Then rET.OgaAmountCompensation = FormatNumeric(rCargo.ClearingOGA)

                    If ToDecimal(rCargo.Item("TaxValue")) > 0 Then rET.TaxValue = FormatNumeric(rCargo.TaxValue)
                    rET.Item("CountryOfOrigin") = rCargo.Item("CargoOrigin")

                    If ToDecimal(rCargo.Item("GrossMass")) > 0 Then rET.GrossWeight = FormatNumeric(rCargo.GrossMass)
                    If ToDecimal(rCargo.Item("NetMass")) > 0 Then rET.NetWeight = FormatNumeric(rCargo.NetMass)
                    rET.Item("ConditionIdentification") = rCargo.Item("CustomsProcedureKey")
                    rET.Item("PreviousConditionIdentification") = rCargo.Item("OldCustomsProcedureKey")

                    ' The exemption code is built from both Code44 keys, but only when the first
                    ' key is present.
                    If Not IsEmpty(rCargo.Item("Code44aKey")) Then
                        rET.ExemptionCode = RevertAteleia(rCargo.Code44aKey, rCargo.Code44bKey)
                    End If

                    If ToDecimal(rCargo.Item("ProductPrice")) > 0 Then rET.NetValue = FormatNumeric(rCargo.ProductPrice)
                    If ToDecimal(rCargo.Item("StatisticalValue")) > 0 Then rET.StatisticalValue = FormatNumeric(rCargo.StatisticalValue)
                    rET.Item("SuspensionTypeCode") = rCargo.Item("DeferredPaymentKey")
                End With

                docEF.ExciseTaxesRow.AddExciseTaxesRowRow(rET)

                'PreviousDocuments
                If ToInteger(rCargo.Item("PreviousDocumentType")) <> 0 Then
                    Dim rPrevD As docEF15.PreviousDocumentsRow
                    rPrevD = docEF.PreviousDocuments.NewPreviousDocumentsRow
                    rPrevD.ExciseTaxesDeclarationRowNumber = rET.ExciseTaxesDeclarationRowNumber
                    rPrevD.ExciseTaxesRowRow = rET
                    rPrevD.PreviousDocumentType = rCargo.PreviousDocumentType
                    rPrevD.RowID = 1
                    docEF.PreviousDocuments.AddPreviousDocumentsRow(rPrevD)

                    Select Case rCargo.PreviousDocumentType
                        Case 1 ' εφμεα
                            Dim rPrevAsded As docEF15.PreviousAsdeDocumentRow
                            rPrevAsded = docEF.PreviousAsdeDocument.NewPreviousAsdeDocumentRow


                            rPrevAsded.RowID = rET.ExciseTaxesDeclarationRowNumber
                            rPrevAsded.PreviousDocumentsRow = rPrevD

                            rPrevAsded.AsdeReferenceNumber = rCargo.PreviousDocumentNumber
                            rPrevAsded.AsdeRowNumber = rCargo.PreviousDocumentArticle

                            docEF.PreviousAsdeDocument.AddPreviousAsdeDocumentRow(rPrevAsded)
                        Case 2 'εαάδ
                            Dim rPrevEaad As docEF15.PreviousEaadDocumentRow
                            rPrevEaad = docEF.PreviousEaadDocument.NewPreviousEaadDocumentRow
                            rPrevEaad.RowID = rET.ExciseTaxesDeclarationRowNumber
                            rPrevEaad.PreviousDocumentsRow = rPrevD
                            rPrevEaad.AadReferenceCode = rCargo.PreviousDocumentNumber
                            rPrevEaad.SequenceNumber = rCargo.PreviousDocumentArticle

                            docEF.PreviousEaadDocument.AddPreviousEaadDocumentRow(rPrevEaad)
                        Case 3 ' Χ/Α
                            Dim rPrevS As docEF15.PreviousStampRequestDocumentRow
                            rPrevS = docEF.PreviousStampRequestDocument.NewPreviousStampRequestDocumentRow
                            rPrevS.RowID = rET.ExciseTaxesDeclarationRowNumber
                            rPrevS.PreviousDocumentsRow = rPrevD
                            rPrevS.DeclarationReferenceNumber = rCargo.PreviousDocumentNumber
                            docEF.PreviousStampRequestDocument.AddPreviousStampRequestDocumentRow(rPrevS)

                        Case 4 ' Α/Α
                            Dim rPrevA As docEF15.PreviousVehicleArrivalDocumentRow
                            rPrevA = docEF.PreviousVehicleArrivalDocument.NewPreviousVehicleArrivalDocumentRow
                            rPrevA.RowID = rET.ExciseTaxesDeclarationRowNumber
                            rPrevA.PreviousDocumentsRow = rPrevD
                            rPrevA.DeclarationReferenceNumber = rCargo.PreviousDocumentNumber
                            docEF.PreviousVehicleArrivalDocument.AddPreviousVehicleArrivalDocumentRow(rPrevA)

                        Case 5 ' ΑΟΟ
                            Dim rPrevAOO As docEF15.PreviousVehicleMovementDocumentRow
                            rPrevAOO = docEF.PreviousVehicleMovementDocument.NewPreviousVehicleMovementDocumentRow
                            rPrevAOO.RowID = rET.ExciseTaxesDeclarationRowNumber
                            rPrevAOO.PreviousDocumentsRow = rPrevD
                            rPrevAOO.DeclarationReferenceNumber = rCargo.PreviousDocumentNumber
                            docEF.PreviousVehicleMovementDocument.AddPreviousVehicleMovementDocumentRow(rPrevAOO)

                        ' Type 6 points to an earlier excise declaration, and the previous article
                        ' number is stored as that declaration's row number.
                        Case 6
                            Dim rPrevSetd As docEF15.PreviousExciseTaxesDeclarationDocumentRow
                            rPrevSetd = docEF.PreviousExciseTaxesDeclarationDocument.NewPreviousExciseTaxesDeclarationDocumentRow
                            rPrevSetd.RowID = rET.ExciseTaxesDeclarationRowNumber
                            rPrevSetd.PreviousDocumentsRow = rPrevD
                            rPrevSetd.DeclarationReferenceNumber = rCargo.PreviousDocumentNumber
                            rPrevSetd.ExciseTaxesDeclarationRowNumber = rCargo.PreviousDocumentArticle
                            docEF.PreviousExciseTaxesDeclarationDocument.AddPreviousExciseTaxesDeclarationDocumentRow(rPrevSetd)
                    End Select
                End If

                Dim iRowCount As Integer
                iRowCount = 0
                ' Certificates are numbered from 1 again for each cargo line, and RowID ties them
                ' to the line number.
                For Each rCert As docEFK.EFK_CertificatesRow In rCargo.GetEFK_CertificatesRows
                    iRowCount = iRowCount + 1
                    Dim rRefD As docEF15.ReferenceDocumentsRow
                    rRefD = docEF.ReferenceDocuments.NewReferenceDocumentsRow
                    rRefD.ExciseTaxesRowRow = rET
                    rRefD.RowID = rET.ExciseTaxesDeclarationRowNumber
                    rRefD.DetailRowID = iRowCount
                    rRefD.ReferenceDocumentId = rCert.DocumentType
                    rRefD.ReferenceDocumentNumber = rCert.DocumentReference
                    docEF.ReferenceDocuments.AddReferenceDocumentsRow(rRefD)
                Next

                ' Unlike the other detail tables, DetailRowID here comes from the source
                ' ExciseGoodSeqNr and not from a local counter.
                For Each rEG As docEFK.EFK_ExciseGoodsRow In rCargo.GetEFK_ExciseGoodsRows
                    Dim rNP As docEF15.NationalProductsRow
                    rNP = docEF.NationalProducts.NewNationalProductsRow
                    rNP.ExciseTaxesRowRow = rET
                    rNP.RowID = rET.ExciseTaxesDeclarationRowNumber
                    rNP.DetailRowID = rEG.ExciseGoodSeqNr
                    rNP.NationalProductId = rEG.ExciseGoodID
                    rNP.Quantity = FormatNumeric(rEG.Quantity)
                    docEF.NationalProducts.AddNationalProductsRow(rNP)
                Next

                'Vehicle Details
                Dim iRowCountV As Integer = 0
                For Each rVeh As docEFK.EFK_VehiclesRow In rCargo.GetEFK_VehiclesRows
                    iRowCountV = iRowCountV + 1
                    Dim rVD As docEF15.VehicleDetailsRow
                    rVD = docEF.VehicleDetails.NewVehicleDetailsRow
                    rVD.ExciseTaxesRowRow = rET
                    rVD.RowID = rET.ExciseTaxesDeclarationRowNumber
                    rVD.DetailRowID = iRowCountV
                    rVD.Item("FrameNumber") = rVeh.Item("EngineID")
                    rVD.Item("CarKind") = rVeh.Item("VehicleTypeKey")
                    rVD.Item("ImporterCodeOrBrandName") = rVeh.Item("Mark")
                    rVD.Item("EngineCapacity") = rVeh.Item("CC")
                    rVD.Item("FuelType") = rVeh.Item("FuelType")
                    rVD.Item("VehicleModelName") = rVeh.Item("Model")
                    ' A vehicle counts as used (flag 1) when IsNew is not true.
                    rVD.VehicleUsedFlag = IIf(Not ToBoolean(rVeh.Item("IsNew")), 1, 0)
                    rVD.Item("EngineType") = rVeh.Item("EngineType")
                    rVD.Item("MakeYear") = rVeh.Item("ModelYear")

                    ' ImportedDate falls back to January 1 of ModelYear when no imported date is
                    ' given. When both are empty it stays unset.
                    If Not IsEmpty(rVeh.Item("ImportedDate")) Then
                        rVD.ImportedDate = rVeh.ImportedDate.ToString("yyyy-MM-dd")
                    ElseIf Not IsEmpty(rVeh.Item("ModelYear")) Then
                        rVD.ImportedDate = New Date(CInt(rVeh.ModelYear), 1, 1).ToString("yyyy-MM-dd")
                    End If

                    ' The first-allowance date is written only for used vehicles. It takes
                    ' ModelDate first and otherwise January 1 of ModelYear.
                    If rVD.VehicleUsedFlag = "1" Then
                        If Not IsEmpty(rVeh.Item("ModelDate")) Then
                            rVD.FirstAllowanceDate = rVeh.ModelDate.ToString("yyyy-MM-dd")
                        ElseIf Not IsEmpty(rVeh.Item("ModelYear")) Then
                            rVD.FirstAllowanceDate = New Date(CInt(rVeh.ModelYear), 1, 1).ToString("yyyy-MM-dd")
                        End If
                    End If
                    ' An empty factory type is sent as "-".
                    If Not IsEmpty(rVeh.Item("VehicleFactoryType")) Then
                        rVD.VehicleFactoryType = rVeh.VehicleFactoryType
                    Else
                        rVD.VehicleFactoryType = "-"
                    End If
                    rVD.VehicleRebateFlag = "0"
                    docEF.VehicleDetails.AddVehicleDetailsRow(rVD)
                Next

                'Tax Computation
                Dim iRowCountT As Integer = 0
                ' Each tax charge becomes one computation row, with DetailRowID counting from 1
                ' for each cargo line. Suspension is always "0" and payment method "A".
                For Each rTC As docEFK.EFK_TaxChargesRow In rCargo.GetEFK_TaxChargesRows
                    iRowCountT = iRowCountT + 1
                    Dim rTXC As docEF15.TaxComputationRow
                    rTXC = docEF.TaxComputation.NewTaxComputationRow
                    rTXC.ExciseTaxesRowRow = rET
                    rTXC.RowID = rET.ExciseTaxesDeclarationRowNumber

                    rTXC.DetailRowID = iRowCountT
                    rTXC.SuspensionFlag = "0"

                    rTXC.AmountOfTaxes = FormatNumeric(rTC.Item("TaxNetValue"))
                    rTXC.TaxBase = FormatNumeric(rTC.Item("TaxBaseValue"))
                    rTXC.TaxRate = FormatNumeric(rTC.Item("TaxFactor"))
                    rTXC.Item("PaymentMethodCode") = "A"
                    rTXC.Item("NationalAccountingCode") = rTC.Item("TaxID")
                    docEF.TaxComputation.AddTaxComputationRow(rTXC)
                Next

                Dim iRowCountSUI As Integer = 0
                ' The first supplementary-computation row comes from the line's
                ' AdditionalMeasuringUnits and AdditionalTaxQuantity, and only when that unit is
                ' set.
                If Not IsEmpty(rET.Item("AdditionalMeasuringUnits")) Then
                    iRowCountSUI = iRowCountSUI + 1
                    Dim rSUI As docEF15.SupplementaryComputationInformationRow
                    rSUI = docEF.SupplementaryComputationInformation.NewSupplementaryComputationInformationRow
                    rSUI.ExciseTaxesRowRow = rET
                    rSUI.RowID = rET.ExciseTaxesDeclarationRowNumber
                    rSUI.SupplementaryComputationInfo = RevertSupUnits(Convert.ToString(rET.Item("AdditionalMeasuringUnits")))
                    rSUI.SupplementaryComputationValue = FormatNumeric(rET.Item("AdditionalTaxQuantity"))
                    docEF.SupplementaryComputationInformation.AddSupplementaryComputationInformationRow(rSUI)
                End If

                For Each rPack As docEFK.EFK_PackagesRow In rCargo.GetEFK_PackagesRows
                    ' Packages are skipped when their unit ID matches the text in
                    ' AdditionalMeasuringUnits. Every other package adds its own
                    ' supplementary-computation row with its quantity.
                    If Convert.ToString(rPack.Item("SupplementaryUnitID")) = Convert.ToString(rET.Item("AdditionalMeasuringUnits")) Then Continue For

                    iRowCountSUI = iRowCountSUI + 1
                    Dim rSUI As docEF15.SupplementaryComputationInformationRow
                    rSUI = docEF.SupplementaryComputationInformation.NewSupplementaryComputationInformationRow
                    rSUI.ExciseTaxesRowRow = rET
                    rSUI.RowID = rET.ExciseTaxesDeclarationRowNumber
                    rSUI.SupplementaryComputationInfo = RevertSupUnits(rPack.SupplementaryUnitID)
                    rSUI.SupplementaryComputationValue = FormatNumeric(rPack.Item("Quantity"))
                    docEF.SupplementaryComputationInformation.AddSupplementaryComputationInformationRow(rSUI)
                Next

                'Special Mentions
                Dim irow As Integer = 0
                ' At most one special-mentions row is added per line. CR, LF and CRLF become
                ' spaces, and the text is cut to 70 characters, so 85 characters become the first
                ' 70.
                If IsEmpty(rCargo.Item("SpecialMentions")) = False Then
                    irow = irow + 1
                    Dim rSPM As docEF15.SpecialMentionsRow
                    rSPM = docEF.SpecialMentions.NewSpecialMentionsRow
                    rSPM.ExciseTaxesRowRow = rET
                    rSPM.RowID = rET.ExciseTaxesDeclarationRowNumber
                    rSPM.DetailRowID = irow
                    If Convert.ToString(rCargo.Item("SpecialMentions")).TrimEnd.Replace(vbNewLine, " ").Replace(vbCr, " ").Replace(vbLf, " ").Length > 70 Then
                        rSPM.Text = Convert.ToString(rCargo.Item("SpecialMentions")).TrimEnd.Replace(vbNewLine, " ").Replace(vbCr, " ").Replace(vbLf, " ").Substring(0, 70)
                    Else
                        rSPM.Text = Convert.ToString(rCargo.Item("SpecialMentions")).TrimEnd.Replace(vbNewLine, " ").Replace(vbCr, " ").Replace(vbLf, " ")
                    End If
                    docEF.SpecialMentions.AddSpecialMentionsRow(rSPM)
                End If

            Next
#End Region

            Return docEF
        Catch ex As Exception
            Dim f As New frmFeedBack
            f.Init(ex.Message & vbNewLine & ex.StackTrace, Nothing, AsciiFilePath, "")
            f.ShowDialog()
            Return Nothing
        End Try
    End Function

#End Region

End Class
