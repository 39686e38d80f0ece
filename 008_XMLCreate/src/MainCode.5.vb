' Builds a CC015B transit declaration dataset (docIE15B) from a stored T1 declaration dataset
' (docT1) in a single pass through ConvertT1ToDocIE15B. The message header, declaration header,
' parties, customs offices, seals, authorised consignee, itinerary, representative and guarantees
' all come from the first T1_Operation row and the tables hanging off the operation. Goods items
' and their child rows (previous documents, certificates, special mentions, item-level parties,
' containers, packages, SGI codes) come from T1_Cargoes and the rows related to each cargo. Child
' rows are attached to the output row built just before them through typed parent properties.
' Security-only sections are written only when the operation's Security value converts to True,
' and the dataset is returned only when it reports no row errors.
Imports System.xml
Imports System.xml.Serialization
Imports System.Data.SqlClient
Imports System.Math

Partial Public Class MainCode

    ''' <summary>
    ''' Every header-level section reads row 0 of T1_Operation, so the source must hold at least one
    ''' operation row or the indexer throws. Other operation rows are ignored. Each output section
    ''' follows the same steps: create a row from the target typed table, fill it, then add it to
    ''' that table.
    ''' </summary>
    Private Function ConvertT1ToDocIE15B(ByVal doc As docT1) As docIE15B
        Dim docIE15B As New docIE15B
        Dim operation As docT1.T1_OperationRow
        Dim messRow As docIE15B.MESSAGERow
        messRow = docIE15B.MESSAGE.NewMESSAGERow

        With messRow
            ' The message envelope is filled first. TimeOfPreparation is a four-character 24-hour
            ' HHmm string. DateOfPreparation is the yyMMdd text of the same timestamp converted to
            ' an integer.
            operation = doc.T1_Operation(0)
            '''Σύνθεση στοιχείων κεφαλίδας μηνύματος (MESSAGE)
            .MessageSender = operation.MsgSender
            .MessageRecipient = operation.MsgReceiver
            .TimeOfPreparation = operation.MsgDateTime.ToString("HHmm")
            .DateOfPreparation = CInt(operation.MsgDateTime.ToString("yyMMdd"))
            ' A stored MessageIdentification is used as is for both identifiers. Otherwise both
            ' are derived from the LRN in the Else branch.
            If Not IsEmpty(operation.Item("MessageIdentification")) Then
                .MessageIdentification = operation.MessageIdentification
                .InterchangeControlReference = operation.MessageIdentification
            Else
                ' The replacements run from the longest zero run to the shortest, so the longest
                ' match is removed first. Example: "X1/00045 7" has no "/00000" or "/0000", loses
                ' "/000" to give "X145 7", and then loses the space to give "X1457". Any remaining
                ' slashes, spaces and dots are dropped as well.
                Dim lrn As String = operation.LRN.Replace("/00000", "").Replace("/0000", "").Replace("/000", "").Replace("/00", "").Replace("/0", "").Replace("/", "").Replace(" ", "").Replace(".", "")
                ' The derived identifier is capped at 14 characters. A 20-character result keeps
                ' only its first 14 characters, and a shorter result is kept whole. The same value
                ' goes into both the message identification and the interchange reference.
                If (lrn.Trim.Length <= 14) Then
                    .MessageIdentification = lrn
                    .InterchangeControlReference = lrn
                Else
                    .MessageIdentification = lrn.Substring(0, 14)
                    .InterchangeControlReference = lrn.Substring(0, 14)
                End If
            End If
            ' These are fixed envelope constants for this message type. CInt("3") simply yields
            ' the integer 3.
            .MessageType = "CC015B"
            .SyntaxVersionNumber = CInt("3")
            .SyntaxIdentifier = "UNOC"
            .TestIndicator = "0"
            docIE15B.MESSAGE.AddMESSAGERow(messRow)
        End With
        operation = Nothing
        Dim headRow As docIE15B.HEADERRow
        With doc.T1_Operation(0)
            '''Σύνθεση στοιχείων κεφαλίδας
            headRow = docIE15B.HEADER.NewHEADERRow
            ' The header uses the LRN unchanged as its reference number, unlike the stripped form
            ' used for the message identifiers above.
            headRow.ReferenceNumber = .LRN
            headRow("TypeOfDeclaration") = .Item("DeclarationType")
            headRow("CountryOfDestinationCode") = .Item("CountryOfDestinationCode")
            ' Without a location code, the free-text location is copied across. With a code, the
            ' code is stored and the description is looked up from it, so the two columns always
            ' come from one source or the other, never both.
            If IsEmpty(.Item("LocationOfGoodsCode")) Then
                headRow("AgreedLocationOfGoods") = .Item("LocationofGoods")
            Else
                headRow("AgreedLocationOfGoodsCode") = .Item("LocationOfGoodsCode")
                headRow("AgreedLocationOfGoods") = GetAgreedLocationDescription(ToString(.Item("LocationOfGoodsCode")))
            End If
            ' The language tag is computed from whichever AgreedLocationOfGoods value was chosen
            ' above, so it must run after that If block.
            headRow.AgreedLocationOfGoodsLNG = CheckLanguage(Convert.ToString(headRow.Item("AgreedLocationOfGoods")))
            headRow("CountryOfDispatch") = .Item("CountryOfDispatchCode")
            headRow("InlandTransportMode") = .Item("InlandTransportMode")
            ' TransportModeAtBorder and TypeOfMeansOfTransportCrossingBorder (set a few lines
            ' below) are both filled from the same BorderTransportMode column.
            headRow("TransportModeAtBorder") = .Item("BorderTransportMode")
            headRow("IdentityOfMeansOfTransportAtDeparture") = .Item("DepartureVesselName")
            headRow.IdentityOfMeansOfTransportAtDepartureLNG = CheckLanguage(Convert.ToString(.Item("DepartureVesselName")))
            headRow("NationalityOfMeansOfTransportAtDeparture") = .Item("DepartureVesselFlag")
            headRow("IdentityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselName")
            headRow.IdentityOfMeansOfTransportCrossingBorderLNG = CheckLanguage(Convert.ToString(.Item("BorderVesselName")))
            headRow("NationalityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselFlag")
            headRow("TypeOfMeansOfTransportCrossingBorder") = .Item("BorderTransportMode")
            ' The Containerized flag becomes 1 when it converts to True and 0 otherwise. The same
            ' flag later decides whether container rows are written for each goods item.
            headRow.ContainerisedIndicator = IIf(ToBoolean(.Item("Containerized")), 1, 0)
            ' Both language indicators are fixed to "EL" whatever the data holds.
            headRow.DialogLanguageIndicatorAtDeparture = "EL"
            headRow.NCTSAccompanyingDocumentLanguageCode = "EL"
            headRow.TotalNumberOfItems = .TotalItems
            headRow.TotalNumberOfPackages = .TotalPackages
            ' TotalGrossMass is written only when it is positive. A zero or empty value leaves the
            ' column unset instead of writing 0.
            If ToDecimal(.Item("TotalGrossMass")) > 0 Then headRow("TotalGrossMass") = FormatNumeric(.TotalGrossMass)
            ' DeclarationDate is stored as an eight-digit yyyyMMdd integer, while the transit
            ' arrival time further down is kept as a yyyyMMdd string.
            headRow.DeclarationDate = CInt(.DeclarationDate.ToString("yyyyMMdd"))
            headRow("DeclarationPlace") = .Item("DeclarationPlace")
            headRow.DeclarationPlaceLNG = CheckLanguage(Convert.ToString(.Item("DeclarationPlace")))
            headRow("SpecificCircumstanceIndicator") = .Item("SpecificCircumstanceIndicator")

            ' This must follow the plain copy on the line above. For destination codes QS or QR,
            ' it overwrites whatever SpecificCircumstanceIndicator was stored with "B".
            If IsIn(.Item("CountryOfDestinationCode"), "QS", "QR") Then
                headRow("SpecificCircumstanceIndicator") = "B"
            End If
            headRow("TransportCharges") = .Item("TransportChargesPaymentType")
            headRow("CommercialReferenceNumber") = .Item("CommercialReference")
            headRow("ConveyanceReferenceNumber") = .Item("ConveyanceReference")
            ' SecurityIndicator is set to "1" only when Security is True and stays unset
            ' otherwise. The same flag also gates the carrier, the security exporter and
            ' consignee, the itinerary and the security fields of each goods item.
            If ToBoolean(.Item("Security")) Then
                headRow.SecurityIndicator = "1"
            End If

            headRow.T1ID = doc.T1_Operation(0).T1ID
            docIE15B.HEADER.AddHEADERRow(headRow)
        End With

        With doc.T1_Operation(0)
            '''Σύνθεση στοιχείων αντισυμβαλλόμενου
            Dim principalRow As docIE15B.PRINCIPALRow
            principalRow = docIE15B.PRINCIPAL.NewPRINCIPALRow
            principalRow.Item("Name") = .Item("PrincipalName")
            ' Whitespace-only address parts count as blank and are replaced by "-". Every party
            ' block in this method uses this rule for street, postal code and city.
            principalRow.StreetAndNumber = IIf(Convert.ToString(.Item("PrincipalAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("PrincipalAddressStreet")), "-")
            principalRow.PostalCode = IIf(Convert.ToString(.Item("PrincipalPostalCode")).Trim.Length > 0, Convert.ToString(.Item("PrincipalPostalCode")), "-")
            principalRow.City = IIf(Convert.ToString(.Item("PrincipalCityName")).Trim.Length > 0, Convert.ToString(.Item("PrincipalCityName")), "-")
            If Not IsEmpty(.Item("PrincipalCountryID")) Then principalRow.CountryCode = .PrincipalCountryID
            principalRow.NADLNG = CheckLanguage(Convert.ToString(.Item("PrincipalName")))
            ' TIN rules for the principal, checked in order. An "EL" prefix is swapped for "GR"
            ' ("EL123456789" becomes "GR123456789"). A TIN not starting with the country ID gets
            ' "GR" added in front. Otherwise it is kept. An empty country ID makes StartsWith("")
            ' return True, so the TIN is then kept as stored.
            If Not IsEmpty(.Item("PrincipalTIN")) Then
                If Convert.ToString(.Item("PrincipalTIN")).StartsWith("EL") Then
                    principalRow.Item("TIN") = "GR" & Convert.ToString(.Item("PrincipalTIN")).Substring(2)
                Else
                    If Not Convert.ToString(.Item("PrincipalTIN")).StartsWith(Convert.ToString(.Item("PrincipalCountryID"))) Then
                        principalRow.Item("TIN") = "GR" & Convert.ToString(.Item("PrincipalTIN"))
                    Else
                        principalRow.Item("TIN") = Convert.ToString(.Item("PrincipalTIN"))
                    End If
                End If
            End If
            principalRow.Item("HolderIDTIR") = .Item("HolderIDTIR")
            ' HolderIDTIR is tested after TIN, so when both are present TINType ends up "1". It is
            ' "0" when only a TIN exists, and it stays unset when neither exists.
            If Not IsEmpty(principalRow.Item("TIN")) Then principalRow.TINType = "0"
            If Not IsEmpty(principalRow.Item("HolderIDTIR")) Then principalRow.TINType = "1"
            docIE15B.PRINCIPAL.AddPRINCIPALRow(principalRow)
        End With

        With doc.T1_Operation(0)
            '''Σύνθεση στοιχείων εξαγωγέα
            Dim exporterRow As docIE15B.EXPORTERRow
            exporterRow = docIE15B.EXPORTER.NewEXPORTERRow
            exporterRow.Item("Name") = .Item("ConsignorName")
            exporterRow.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorAddressStreet")), "-")
            exporterRow.PostalCode = IIf(Convert.ToString(.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorPostalCode")), "-")
            exporterRow.City = IIf(Convert.ToString(.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorCityName")), "-")
            If Not IsEmpty(.Item("ConsignorCountryID")) Then exporterRow.CountryCode = .ConsignorCountryID
            exporterRow.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorName")))
            If Not IsEmpty(.Item("ConsignorTIN")) Then
                ' The leading country prefix is removed here, which assumes a two-letter country
                ' code. A TIN without the prefix, or with no country stored, is kept as stored.
                If Not IsEmpty(.Item("ConsignorCountryID")) AndAlso Convert.ToString(.Item("ConsignorTIN")).StartsWith(Convert.ToString(.Item("ConsignorCountryID"))) Then
                    exporterRow.TIN = Convert.ToString(.Item("ConsignorTIN")).Substring(2)
                Else
                    exporterRow.Item("TIN") = .Item("ConsignorTIN")
                End If
            End If
            ' A TIN left with exactly two characters is treated as a bare country code and is
            ' cleared. Example: ConsignorTIN "DE" with no country stored stays "DE" above, then
            ' moves into CountryCode and TIN becomes empty. With CountryID "DE", the prefix strip
            ' above already leaves an empty TIN.
            If Convert.ToString(exporterRow.Item("TIN")).Length = 2 Then
                If IsEmpty(exporterRow.Item("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(exporterRow.Item("TIN"))) Then
                    exporterRow.CountryCode = exporterRow.TIN
                End If
                exporterRow.TIN = ""
            End If
            ' TINType is written only when a TIN survives the steps above. The stored type is used
            ' if present, and "7" is used otherwise.
            If Not IsEmpty(exporterRow.Item("TIN")) Then
                If Not IsEmpty(.Item("ConsignorTINType")) Then
                    exporterRow.TINType = Convert.ToString(.Item("ConsignorTINType"))
                Else
                    exporterRow.TINType = "7"
                End If
            End If
            docIE15B.EXPORTER.AddEXPORTERRow(exporterRow)
        End With

        ' The carrier block runs only for security declarations, so a non-security declaration
        ' never has a CARRIER row.
        If ToBoolean(doc.T1_Operation(0).Item("Security")) Then
            With doc.T1_Operation(0)
                '''Σύνθεση στοιχείων μεταφορέα
                Dim carrierRow As docIE15B.CARRIERRow
                carrierRow = docIE15B.CARRIER.NewCARRIERRow
                carrierRow.Item("Name") = .Item("CarrierName")
                carrierRow.StreetAndNumber = IIf(Convert.ToString(.Item("CarrierAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("CarrierAddressStreet")), "-")
                carrierRow.PostalCode = IIf(Convert.ToString(.Item("CarrierPostalCode")).Trim.Length > 0, Convert.ToString(.Item("CarrierPostalCode")), "-")
                carrierRow.City = IIf(Convert.ToString(.Item("CarrierCityName")).Trim.Length > 0, Convert.ToString(.Item("CarrierCityName")), "-")
                If Not IsEmpty(.Item("CarrierCountryID")) Then carrierRow.CountryCode = .CarrierCountryID
                carrierRow.NADLNG = CheckLanguage(Convert.ToString(.Item("CarrierName")))
                If Not IsEmpty(.Item("CarrierTIN")) Then
                    ' Unlike the exporter, the carrier's TIN gets the country ID added in front
                    ' when it is missing. Example: CountryID "IT" and TIN "123" give "IT123". With
                    ' an empty country ID, StartsWith("") is True and the TIN is kept as stored.
                    If Not Convert.ToString(.Item("CarrierTIN")).StartsWith(Convert.ToString(.Item("CarrierCountryID"))) Then
                        carrierRow.TIN = Convert.ToString(.Item("CarrierCountryID")) & .CarrierTIN
                    Else
                        carrierRow.Item("TIN") = .Item("CarrierTIN")
                    End If
                End If
                ' The same two-character rule as for the exporter applies. It mainly catches a TIN
                ' that equals the country code once a prefix has been handled.
                If Convert.ToString(carrierRow.Item("TIN")).Length = 2 Then
                    If IsEmpty(carrierRow.Item("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(carrierRow.Item("TIN"))) Then
                        carrierRow.CountryCode = carrierRow.TIN
                    End If
                    carrierRow.TIN = ""
                End If
                If Not IsEmpty(carrierRow.Item("TIN")) Then
                    If Not IsEmpty(.Item("CarrierTINType")) Then
                        carrierRow.TINType = Convert.ToString(.Item("CarrierTINType"))
                    Else
                        carrierRow.TINType = "7"
                    End If
                End If
                docIE15B.CARRIER.AddCARRIERRow(carrierRow)
            End With
        End If

        With doc.T1_Operation(0)
            '''Σύνθεση στοιχείων αποδέκτη
            Dim consigneeRow As docIE15B.CONSIGNEERow
            consigneeRow = docIE15B.CONSIGNEE.NewCONSIGNEERow
            consigneeRow.Item("Name") = .Item("ConsigneeName")
            consigneeRow.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeAddressStreet")), "-")
            consigneeRow.PostalCode = IIf(Convert.ToString(.Item("ConsigneePostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneePostalCode")), "-")
            consigneeRow.City = IIf(Convert.ToString(.Item("ConsigneeCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeCityName")), "-")
            If Not IsEmpty(.Item("ConsigneeCountryID")) Then consigneeRow.CountryCode = .ConsigneeCountryID
            consigneeRow.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeName")))
            ' The consignee uses the exporter's rule. A TIN starting with the stored country ID
            ' loses its first two characters, and any other TIN, or a TIN with no country stored,
            ' is copied as stored.
            If Not IsEmpty(.Item("ConsigneeTIN")) Then
                If Not IsEmpty(.Item("ConsigneeCountryID")) AndAlso Convert.ToString(.Item("ConsigneeTIN")).StartsWith(Convert.ToString(.Item("ConsigneeCountryID"))) Then
                    consigneeRow.TIN = Convert.ToString(.Item("ConsigneeTIN")).Substring(2)
                Else
                    consigneeRow.Item("TIN") = .Item("ConsigneeTIN")
                End If
            End If
            ' A leftover two-character TIN may become the country code when none is set and the
            ' value is not numeric. It is then cleared, so no TINType is written for it below.
            If Convert.ToString(consigneeRow.Item("TIN")).Length = 2 Then
                If IsEmpty(consigneeRow.Item("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(consigneeRow.Item("TIN"))) Then
                    consigneeRow.CountryCode = consigneeRow.TIN
                End If
                consigneeRow.TIN = ""
            End If
            If Not IsEmpty(consigneeRow.Item("TIN")) Then
                If Not IsEmpty(.Item("ConsigneeTINType")) Then
                    consigneeRow.TINType = Convert.ToString(.Item("ConsigneeTINType"))
                Else
                    consigneeRow.TINType = "7"
                End If
            End If
            docIE15B.CONSIGNEE.AddCONSIGNEERow(consigneeRow)
        End With

        If ToBoolean(doc.T1_Operation(0).Item("Security")) Then
            With doc.T1_Operation(0)
                '''Σύνθεση στοιχείων εξαγωγέα ασφαλείας
                Dim exporterSecRow As docIE15B.EXPORTER_SECRow
                exporterSecRow = docIE15B.EXPORTER_SEC.NewEXPORTER_SECRow
                exporterSecRow.Item("Name") = .Item("ConsignorSecurityName")
                exporterSecRow.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorSecurityAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorSecurityAddressStreet")), "-")
                exporterSecRow.PostalCode = IIf(Convert.ToString(.Item("ConsignorSecurityPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorSecurityPostalCode")), "-")
                exporterSecRow.City = IIf(Convert.ToString(.Item("ConsignorSecurityCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorSecurityCityName")), "-")
                If Not IsEmpty(.Item("ConsignorSecurityCountryID")) Then exporterSecRow.CountryCode = .ConsignorSecurityCountryID
                exporterSecRow.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorSecurityName")))
                ' The security exporter adds the country ID in front, as the carrier block does.
                ' No two-character check follows, so the built value is kept even if it is only a
                ' country code.
                If Not IsEmpty(.Item("ConsignorSecurityTIN")) Then
                    If Not Convert.ToString(.Item("ConsignorSecurityTIN")).StartsWith(Convert.ToString(.Item("ConsignorSecurityCountryID"))) Then
                        exporterSecRow.TIN = Convert.ToString(.Item("ConsignorSecurityCountryID")) & .ConsignorSecurityTIN
                    Else
                        exporterSecRow.Item("TIN") = .Item("ConsignorSecurityTIN")
                    End If
                End If
                ' The default TINType is "7" when a TIN exists but no type is stored.
                If Not IsEmpty(exporterSecRow.Item("TIN")) Then
                    If Not IsEmpty(.Item("ConsignorSecurityTINType")) Then
                        exporterSecRow.TINType = Convert.ToString(.Item("ConsignorSecurityTINType"))
                    Else
                        exporterSecRow.TINType = "7"
                    End If
                End If
                docIE15B.EXPORTER_SEC.AddEXPORTER_SECRow(exporterSecRow)
            End With
            With doc.T1_Operation(0)
                '''Σύνθεση στοιχείων αποδέκτη ασφαλείας
                Dim consigneeSecRow As docIE15B.CONSIGNEE_SECRow
                consigneeSecRow = docIE15B.CONSIGNEE_SEC.NewCONSIGNEE_SECRow
                consigneeSecRow.Item("Name") = .Item("ConsigneeSecurityName")
                consigneeSecRow.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeSecurityAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeSecurityAddressStreet")), "-")
                consigneeSecRow.PostalCode = IIf(Convert.ToString(.Item("ConsigneeSecurityPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeSecurityPostalCode")), "-")
                consigneeSecRow.City = IIf(Convert.ToString(.Item("ConsigneeSecurityCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeSecurityCityName")), "-")
                If Not IsEmpty(.Item("ConsigneeSecurityCountryID")) Then consigneeSecRow.CountryCode = .ConsigneeSecurityCountryID
                consigneeSecRow.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeSecurityName")))
                If Not IsEmpty(.Item("ConsigneeSecurityTIN")) Then
                    ' The same prefixing rule as for the security exporter applies. It keys on
                    ' ConsigneeSecurityCountryID, which may differ from the ordinary consignee's
                    ' country.
                    If Not Convert.ToString(.Item("ConsigneeSecurityTIN")).StartsWith(Convert.ToString(.Item("ConsigneeSecurityCountryID"))) Then
                        consigneeSecRow.TIN = Convert.ToString(.Item("ConsigneeSecurityCountryID")) & .ConsigneeSecurityTIN
                    Else
                        consigneeSecRow.Item("TIN") = .Item("ConsigneeSecurityTIN")
                    End If
                End If
                If Not IsEmpty(consigneeSecRow.Item("TIN")) Then
                    If Not IsEmpty(.Item("ConsigneeSecurityTINType")) Then
                        consigneeSecRow.TINType = Convert.ToString(.Item("ConsigneeSecurityTINType"))
                    Else
                        consigneeSecRow.TINType = "7"
                    End If
                End If

                docIE15B.CONSIGNEE_SEC.AddCONSIGNEE_SECRow(consigneeSecRow)
            End With
        End If



        With doc.T1_Operation(0)
            '''Σύνθεση στοιχείων τελωνείου προορισμού
            If Not IsEmpty(.Item("DestinationCustom")) Then
                Dim destCustomsRow As docIE15B.DESTCUSTOMSRow
                destCustomsRow = docIE15B.DESTCUSTOMS.NewDESTCUSTOMSRow
                ' A four-character office code gets "GR00" added in front to make a full
                ' reference. Example: "1234" becomes "GR001234". Any other length is copied
                ' unchanged. The departure and transit offices below use the same rule.
                If .DestinationCustom.Length = 4 Then
                    destCustomsRow.ReferenceNumber = "GR00" + .DestinationCustom
                Else
                    destCustomsRow.ReferenceNumber = .DestinationCustom
                End If
                docIE15B.DESTCUSTOMS.AddDESTCUSTOMSRow(destCustomsRow)
            End If
        End With

        With doc.T1_Operation(0)
            '''Σύνθεση στοιχείων τελωνείου αναχώρησης
            If Not IsEmpty(.Item("DepartureCustom")) Then
                Dim depCustomsRow As docIE15B.DEPCUSTOMSRow
                depCustomsRow = docIE15B.DEPCUSTOMS.NewDEPCUSTOMSRow
                If .DepartureCustom.Length = 4 Then
                    depCustomsRow.ReferenceNumber = "GR00" + .DepartureCustom
                Else
                    depCustomsRow.ReferenceNumber = .DepartureCustom
                End If
                docIE15B.DEPCUSTOMS.AddDEPCUSTOMSRow(depCustomsRow)
            End If
        End With
      
        Dim tCustomRow As docT1.T1_CustomsRow
        ' Selecting with DataViewRowState.CurrentRows skips deleted rows, so removed transit
        ' offices are not sent. An empty sort string leaves the order to the table.
        For Each tCustomRow In doc.T1_Customs.Select("", "", DataViewRowState.CurrentRows)
            '''Σύνθεση στοιχείων τελωνείου προς το οποίο οδηγείται το εμπόρευμα
            Dim transCustomsRow As docIE15B.TRANSITCUSTOMSRow
            transCustomsRow = docIE15B.TRANSITCUSTOMS.NewTRANSITCUSTOMSRow
            If tCustomRow.CustomCode.Length = 4 Then
                transCustomsRow.ReferenceNumber = "GR00" + tCustomRow.CustomCode
            Else
                transCustomsRow.ReferenceNumber = tCustomRow.CustomCode
            End If
            ' ArrivalTime is optional. When present it is written as a yyyyMMdd string.
            If Not IsEmpty(tCustomRow.Item("ArrivalTime")) Then transCustomsRow.ArrivalTime = tCustomRow.ArrivalTime.ToString("yyyyMMdd")
            docIE15B.TRANSITCUSTOMS.AddTRANSITCUSTOMSRow(transCustomsRow)
        Next

        With doc.T1_Operation(0)
            ' The control result section appears only when a ControlResultCode is stored. Its date
            ' limit is an eight-digit yyyyMMdd integer and is left unset when ArrivalDateLimit is
            ' empty.
            If Not IsEmpty(.Item("ControlResultCode")) Then
                Dim controlResultRow As docIE15B.CONTROLRESULTRow
                controlResultRow = docIE15B.CONTROLRESULT.NewCONTROLRESULTRow
                controlResultRow.Item("ControlResultCode") = .Item("ControlResultCode")
                If Not IsEmpty(.Item("ArrivalDateLimit")) Then controlResultRow.DateLimit = CInt(.ArrivalDateLimit.ToString("yyyyMMdd"))
                docIE15B.CONTROLRESULT.AddCONTROLRESULTRow(controlResultRow)
            End If
        End With

        ' At most one SEALSINFO row is written, and only when the source holds at least one seal
        ' row.
        If doc.T1_Sealings.Rows.Count > 0 Then
            Dim sealingsRow As docIE15B.SEALSINFORow
            sealingsRow = docIE15B.SEALSINFO.NewSEALSINFORow
            ' The count comes from the row collection. The seal IDs below are tied to this row
            ' through SealsNumber (relation SEALSINFO_SEALSID), so they carry the same number.
            sealingsRow.SealsNumber = doc.T1_Sealings.Rows.Count
            docIE15B.SEALSINFO.AddSEALSINFORow(sealingsRow)
            Dim numSeals As Integer = 0
            Dim sealRow As docT1.T1_SealingsRow
            ' Each current seal becomes one SEALSID row. Assigning SEALSINFORow links it to the
            ' single info row added above, so that parent must already be in its table.
            For Each sealRow In doc.T1_Sealings.Select("", "", DataViewRowState.CurrentRows)
                numSeals = numSeals + 1
                Dim sealIDRow As docIE15B.SEALSIDRow
                sealIDRow = docIE15B.SEALSID.NewSEALSIDRow
                sealIDRow.SealsIdentity = sealRow.SealNr
                sealIDRow.SealsIdentityLNG = CheckLanguage(sealRow.SealNr)
                sealIDRow.SEALSINFORow = sealingsRow
                docIE15B.SEALSID.AddSEALSIDRow(sealIDRow)
            Next
        End If

        With doc.T1_Operation(0)
            ' The authorised consignee row depends on the operation's TIN column. When a stored
            ' TINType is missing, it falls back to "0", not the "7" used for exporters and
            ' consignees.
            If Not IsEmpty(doc.T1_Operation(0).Item("TIN")) Then
                Dim authConsigneeRow As docIE15B.AuthConsigneeRow
                authConsigneeRow = docIE15B.AuthConsignee.NewAuthConsigneeRow
                authConsigneeRow.TIN = doc.T1_Operation(0).TIN
                If Not IsEmpty(authConsigneeRow.Item("TIN")) Then
                    If Not IsEmpty(.Item("AuthorisedConsigneeTINType")) Then
                        authConsigneeRow.TINType = Convert.ToString(.Item("AuthorisedConsigneeTINType"))
                    Else
                        authConsigneeRow.TINType = "0"
                    End If
                End If
                docIE15B.AuthConsignee.AddAuthConsigneeRow(authConsigneeRow)
            End If
        End With

        If ToBoolean(doc.T1_Operation(0).Item("Security")) Then
            Dim itineraryRow As docIE15B.ITINERARYRow
            Dim itinRow As docT1.T1_RoutingRow
            ' Each current routing row becomes one ITINERARY row holding only its country code,
            ' and only for security declarations.
            For Each itinRow In doc.T1_Routing.Select("", "", DataViewRowState.CurrentRows)
                itineraryRow = docIE15B.ITINERARY.NewITINERARYRow
                itineraryRow.CountryOfRoutingCode = itinRow.CountryID
                docIE15B.ITINERARY.AddITINERARYRow(itineraryRow)
            Next
        End If

        With doc.T1_Operation(0)
            ' The representative is written only when a name is stored. The capacity and its
            ' language tag are copied even when the capacity is empty.
            If Not IsEmpty(.Item("RepresentativeName")) Then
                Dim representativeRow As docIE15B.REPRESENATIVERow
                representativeRow = docIE15B.REPRESENATIVE.NewREPRESENATIVERow
                representativeRow.RepresentativeName = .RepresentativeName
                representativeRow.Item("RepresentativeCapacity") = .Item("RepresentativeCapacity")
                representativeRow.RepresentativeCapacityLNG = CheckLanguage(Convert.ToString(.Item("RepresentativeCapacity")))
                docIE15B.REPRESENATIVE.AddREPRESENATIVERow(representativeRow)
            End If
        End With

        Dim guarRefSeqNr As Integer = 0
        Dim guarTypeSeqNr As Integer = 0
        Dim guarTypeRow As docT1.T1_GuaranteeTypesRow
        Dim guarantyTypeRow As docIE15B.GUARANTEETYPESRow

        ' Guarantee types are read in GuaranteeTypeSeqNr order and renumbered from 1 in that
        ' order, so gaps are closed. Stored numbers 2 and 5 become 1 and 2.
        For Each guarTypeRow In doc.T1_GuaranteeTypes.Select("", "GuaranteeTypeSeqNr", DataViewRowState.CurrentRows)
            guarTypeSeqNr = guarTypeSeqNr + 1
            guarantyTypeRow = docIE15B.GUARANTEETYPES.NewGUARANTEETYPESRow
            guarantyTypeRow.GuaranteeType = guarTypeRow.GuaranteeType
            guarantyTypeRow.GuaranteeTypeSeqNr = guarTypeSeqNr
            guarantyTypeRow.T1ID = guarTypeRow.T1ID
            docIE15B.GUARANTEETYPES.AddGUARANTEETYPESRow(guarantyTypeRow)
            ' The reference counter restarts for each guarantee type, so guarantee numbers run 1,
            ' 2, … within their own type.
            guarRefSeqNr = 0

            Dim guarRow As docT1.T1_GuaranteesRow
            For Each guarRow In guarTypeRow.GetT1_GuaranteesRows
                ' Deleted child guarantees are skipped and do not use up a sequence number, since
                ' the counter is incremented only inside this check.
                If guarRow.RowState <> DataRowState.Deleted Then
                    '''Σύνθεση στοιχείων εγγύησης
                    guarRefSeqNr = guarRefSeqNr + 1
                    Dim guaranteesRow As docIE15B.GUARANTEESRow
                    guaranteesRow = docIE15B.GUARANTEES.NewGUARANTEESRow
                    guaranteesRow.T1ID = guarantyTypeRow.T1ID
                    guaranteesRow.Item("AccessCode") = guarRow.Item("AccessCode")
                    guaranteesRow.Item("ReferenceDetails") = guarRow.Item("ReferenceDetails")
                    guaranteesRow.Item("GuaranteeReference") = guarRow.Item("GuaranteeReference")
                    ' Assigning GUARANTEETYPESRowParent ties the guarantee to the type row added
                    ' just above. The type row must therefore be in its table before this line.
                    guaranteesRow.GUARANTEETYPESRowParent = guarantyTypeRow
                    guaranteesRow.GuaranteeReferenceSeqNr = guarRefSeqNr
                    docIE15B.GUARANTEES.AddGUARANTEESRow(guaranteesRow)
                    Dim guaranteeNonValidECRow As docIE15B.GUARANTEENONVALIDECRow
                    ' Each kept guarantee gets exactly one GUARANTEENONVALIDEC row. It holds 1
                    ' when NotValidForEC converts to True and 0 otherwise, and is linked through
                    ' GUARANTEESRowParent.
                    guaranteeNonValidECRow = docIE15B.GUARANTEENONVALIDEC.NewGUARANTEENONVALIDECRow
                    guaranteeNonValidECRow.NotValidForEC = IIf(ToBoolean(guarRow.Item("NotValidForEC")), 1, 0)
                    guaranteeNonValidECRow.GUARANTEESRowParent = guaranteesRow
                    docIE15B.GUARANTEENONVALIDEC.AddGUARANTEENONVALIDECRow(guaranteeNonValidECRow)
                    guaranteesRow.GuaranteeReferenceSeqNr = guaranteesRow.GuaranteeReferenceSeqNr
                    guaranteesRow.GuaranteeTypeSeqNr = guaranteesRow.GuaranteeTypeSeqNr
                    guaranteesRow.T1ID = guaranteesRow.T1ID

                    Dim nonValidRow As docT1.T1_GuaranteesNonValidCountriesRow
                    For Each nonValidRow In guarRow.GetT1_GuaranteesNonValidCountriesRows
                        ' Non-valid country rows follow the same rule as guarantees: deleted ones
                        ' are skipped. Each kept row carries the renumbered type and reference
                        ' sequence numbers of its parent guarantee.
                        If nonValidRow.RowState <> DataRowState.Deleted Then
                            Dim guarNonValidRow As docIE15B.GuaranteesNonValidCountriesRow
                            guarNonValidRow = docIE15B.GuaranteesNonValidCountries.NewGuaranteesNonValidCountriesRow
                            guarNonValidRow.T1ID = guaranteesRow.T1ID
                            guarNonValidRow.GUARANTEESRowParent = guaranteesRow
                            guarNonValidRow.GuaranteeTypeSeqNr = guarTypeSeqNr
                            guarNonValidRow.GuaranteeReferenceSeqNr = guarRefSeqNr
                            guarNonValidRow.NonValidCountryID = nonValidRow.NonValidCountryID
                            docIE15B.GuaranteesNonValidCountries.AddGuaranteesNonValidCountriesRow(guarNonValidRow)
                        End If
                    Next
                End If
            Next
        Next

        Dim cargoRow As docT1.T1_CargoesRow
        Dim goodItemRow As docIE15B.GOODSITEMRow
        ' Cargoes are processed in ascending CargoSeqNr order. Each one yields one GOODSITEM row,
        ' and all per-item child rows in this loop attach to it.
        For Each cargoRow In doc.T1_Cargoes.Select("", "CargoSeqNr ASC", DataViewRowState.CurrentRows)
            goodItemRow = docIE15B.GOODSITEM.NewGOODSITEMRow

            With cargoRow
                ' ItemNumber is the stored CargoSeqNr as is. Unlike guarantee types, cargo numbers
                ' are not renumbered, so gaps stay.
                goodItemRow.ItemNumber = .CargoSeqNr
                If Convert.ToString(.Item("MarksAndNumbers")).Trim.Length > 0 Then
                    ' Line breaks become spaces. When marks exist they are placed before the
                    ' description with one space between, for example marks "M1" and description
                    ' "BOXES" give "M1 BOXES".
                    goodItemRow.GoodsDescription = Convert.ToString(.Item("MarksAndNumbers")).Replace(vbCrLf, " ") & " " & Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                Else
                    goodItemRow.GoodsDescription = Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                End If
                ' The description is cut to its first 140 characters when its trimmed length
                ' exceeds 140. The language tag is fixed to "EL".
                If goodItemRow.GoodsDescription.Trim.Length > 140 Then goodItemRow.GoodsDescription = goodItemRow.GoodsDescription.Substring(0, 140)
                goodItemRow.GoodsDescriptionLNG = "EL"
                goodItemRow.Item("CountryOfDispatch") = .Item("CountryOfDispatchCode")
                goodItemRow.Item("CountryOfDestination") = .Item("CountryOfDestinationCode")
                If ToDecimal(.Item("StatisticalValue")) > 0 Then goodItemRow.StatisticalValueAmount = FormatNumeric(.StatisticalValue)
                If ToDecimal(.Item("GrossMass")) > 0 Then goodItemRow.GrossMass = FormatNumeric(.GrossMass)
                If ToDecimal(.Item("NetMass")) > 0 Then goodItemRow.NetMass = FormatNumeric(.NetMass)
                ' Item-level transport charges and commercial reference are written only for
                ' security declarations, and only when NotCommonValueToCargoes returns True for
                ' that column. The UN dangerous goods code needs only the Security flag.
                If ToBoolean(doc.T1_Operation(0).Item("Security")) Then
                    If NotCommonValueToCargoes(doc, "TransportChargesPaymentType") Then goodItemRow.Item("TransportCharges") = .Item("TransportChargesPaymentType")
                    If NotCommonValueToCargoes(doc, "CommercialReference") Then goodItemRow.Item("CommercialReferenceNumber") = .Item("CommercialReference")
                    goodItemRow.Item("UNDangerousGoodsCode") = .Item("UNDangerousGoodsCode")
                End If
                ' Dots, underscores and spaces are stripped, then at most 10 characters are taken;
                ' a shorter code is kept whole. Example: "8471.30.00.00" becomes "8471300000".
                Dim Taric_ As String = .Taric.Replace(".", "").Replace("_", "").Replace(" ", "")
                goodItemRow.Commodity_code = Taric_.Substring(0, Math.Min(10, Taric_.Length))
                docIE15B.GOODSITEM.AddGOODSITEMRow(goodItemRow)
            End With

            Dim prevRow As docT1.T1_PreviousDocumentsRow
            ' Each previous document becomes one row linked to the current goods item.
            ' DocumentType picks which group of fields is filled.
            For Each prevRow In cargoRow.GetT1_PreviousDocumentsRows
                With prevRow
                    Dim goodsPrevAdmin As docIE15B.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                    goodsPrevAdmin = docIE15B.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                    goodsPrevAdmin.ItemNumber = .CargoSeqNr
                    goodsPrevAdmin.GOODSITEMRow = goodItemRow
                    ' Types E1, E5 and E6 carry declaration details. DeclarationQuantity is used
                    ' when it is numeric. Otherwise the quantity of the cargo's first package is
                    ' used, and nothing is written when the cargo has no packages.
                    If .DocumentType = "E1" Or .DocumentType = "E5" Or .DocumentType = "E6" Then
                        goodsPrevAdmin.Item("DeclarationArticle") = .Item("DeclarationArticle")
                        goodsPrevAdmin.Item("DeclarationYear") = .Item("DeclarationYear")
                        goodsPrevAdmin.Item("DeclarationArticle") = .Item("DeclarationArticle")
                        goodsPrevAdmin.Item("DeclarationCustom") = .Item("DeclarationCustom")
                        goodsPrevAdmin.Item("DeclarationID") = .Item("DeclarationID")
                        goodsPrevAdmin.Item("DeclarationType") = .Item("DeclarationType")

                        If IsNumeric(.Item("DeclarationQuantity")) Then
                            goodsPrevAdmin.Item("DeclarationQuantity") = FormatNumeric((.Item("DeclarationQuantity")))
                        Else
                            If cargoRow.GetT1_PackagesRows.Length > 0 Then
                                goodsPrevAdmin.Item("DeclarationQuantity") = FormatNumeric((cargoRow.GetT1_PackagesRows(0).Item("Quantity")))
                            End If
                        End If
                        ' The packing code is always taken from the first package row. It stays
                        ' unset when the cargo has none.
                        If cargoRow.GetT1_PackagesRows.Length > 0 Then
                            goodsPrevAdmin.Item("DeclarationPacking") = cargoRow.GetT1_PackagesRows(0).Item("PackingCode")
                        End If
                    ' Types E2 and IM carry credit details instead. A supplementary-unit or
                    ' net-mass value that is not positive is written as the string "0" rather than
                    ' left unset.
                    ElseIf .DocumentType = "E2" Or .DocumentType = "IM" Then
                        goodsPrevAdmin.CreditEDEArticle = .CreditEDEArticle
                        goodsPrevAdmin.CreditEDEMRN = .CreditEDEMRN
                        If ToDecimal(.Item("CreditEDESuppUnits")) > 0 Then
                            goodsPrevAdmin.CreditEDESuppUnits = FormatNumeric((.CreditEDESuppUnits))
                        Else
                            goodsPrevAdmin.CreditEDESuppUnits = "0"
                        End If
                        If ToDecimal(.Item("CreditEDENetMass")) > 0 Then
                            goodsPrevAdmin.CreditEDENetMass = FormatNumeric((.CreditEDENetMass))
                        Else
                            goodsPrevAdmin.CreditEDENetMass = "0"
                        End If
                    Else
                        ' Any other document type carries only a free-text reference and its
                        ' language tag.
                        goodsPrevAdmin.Item("PreviousDocumentReference") = .Item("DocumentReference")
                        goodsPrevAdmin.PreviousDocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                    End If
                    ' The document type and additional information are copied for every branch
                    ' above.
                    goodsPrevAdmin.Item("PreviousDocumentType") = .Item("DocumentType")
                    goodsPrevAdmin.Item("AdditionalInformation") = .Item("AdditionalInformation")
                    goodsPrevAdmin.AdditionalInformationLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))
                    docIE15B.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(goodsPrevAdmin)
                End With
            Next

            Dim certRow As docT1.T1_CertificatesRow
            For Each certRow In cargoRow.GetT1_CertificatesRows
                With certRow
                    Dim goodsProdDoc As docIE15B.GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
                    goodsProdDoc = docIE15B.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
                    goodsProdDoc.DocumentType = .DocumentType
                    goodsProdDoc.GOODSITEMRow = goodItemRow
                    ' An empty certificate reference is replaced by "x" in the output. The
                    ' language tag on the next line is still computed from the stored value, not
                    ' from "x".
                    If IsEmpty(.Item("DocumentReference")) Then
                        goodsProdDoc.Item("DocumentReference") = "x"
                    Else
                        goodsProdDoc.Item("DocumentReference") = .Item("DocumentReference")
                    End If
                    goodsProdDoc.DocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                    goodsProdDoc.Item("AdditionalInfo") = .Item("AdditionalInformation")
                    goodsProdDoc.AdditionalInfoLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))
                    docIE15B.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(goodsProdDoc)
                End With
            Next

            Dim mention As docT1.T1_SpecialMentionsRow
            Dim specMention As docIE15B.GOODS_SPECIALMENTIONSRow
            ' Each special mention becomes one row with its coded value, free text and language
            ' tag, linked to the current goods item.
            For Each mention In cargoRow.GetT1_SpecialMentionsRows
                specMention = docIE15B.GOODS_SPECIALMENTIONS.NewGOODS_SPECIALMENTIONSRow
                With mention
                    specMention.GOODSITEMRow = goodItemRow
                    specMention.AdditionalInformationCoded = .SpecialMentionCode
                    specMention.Item("Text") = .Item("AdditionalInformation")
                    specMention.TextLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))
                    docIE15B.GOODS_SPECIALMENTIONS.AddGOODS_SPECIALMENTIONSRow(specMention)
                End With
            Next

            ' An item-level exporter is written only when NotCommonValueToCargoes returns True for
            ' ConsignorName and the cargo holds a ConsignorTIN. Its CountryCode is copied
            ' directly, without the emptiness check used in the header-level party blocks.
            If NotCommonValueToCargoes(doc, "ConsignorName") Then
                If Not IsEmpty(cargoRow.Item("ConsignorTIN")) Then
                    With cargoRow
                        '''Σύνθεση στοιχείων εξαγωγέα εμπορεύματος κατά το διασυνοριακό πέρασμα
                        Dim goodsExporter As docIE15B.GOODS_EXPORTERRow
                        goodsExporter = docIE15B.GOODS_EXPORTER.NewGOODS_EXPORTERRow
                        goodsExporter.GOODSITEMRow = goodItemRow
                        goodsExporter.Item("Name") = .Item("ConsignorName")
                        goodsExporter.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorAddressStreet")), "-")
                        goodsExporter.PostalCode = IIf(Convert.ToString(.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorPostalCode")), "-")
                        goodsExporter.City = IIf(Convert.ToString(.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorCityName")), "-")
                        goodsExporter.CountryCode = .ConsignorCountryID
                        goodsExporter.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorName")))
                        ' A nine-character TIN gets "GR" added in front ("123456789" becomes
                        ' "GR123456789"). Other lengths are copied unchanged, and a two-character
                        ' result is then cleared.
                        If Convert.ToString(.Item("ConsignorTIN")).Length = 9 Then
                            goodsExporter.TIN = "GR" & .ConsignorTIN
                        Else
                            goodsExporter.Item("TIN") = .Item("ConsignorTIN")
                        End If
                        If Convert.ToString(goodsExporter.Item("TIN")).Length = 2 Then
                            goodsExporter.TIN = ""
                        End If
                        ' The item-level exporter's TINType is always "0", whatever the cargo
                        ' stores, and it is set even when the TIN was cleared.
                        goodsExporter.TINType = "0"
                        docIE15B.GOODS_EXPORTER.AddGOODS_EXPORTERRow(goodsExporter)
                    End With
                End If
            End If

            If NotCommonValueToCargoes(doc, "ConsigneeName") Then
                ' The item-level consignee is gated on the consignee name, not on a TIN as the
                ' exporter is. The TIN is copied unchanged with no prefix handling, and TINType is
                ' fixed to "0".
                If Not IsEmpty(cargoRow.Item("ConsigneeName")) Then
                    With cargoRow
                        '''Σύνθεση στοιχείων αποδέκτη εμπορεύματος κατά το διασυνοριακό πέρασμα
                        Dim goodsConsignee As docIE15B.GOODS_CONSIGNEERow
                        goodsConsignee = docIE15B.GOODS_CONSIGNEE.NewGOODS_CONSIGNEERow
                        goodsConsignee.GOODSITEMRow = goodItemRow
                        goodsConsignee.Item("Name") = .Item("ConsigneeName")
                        goodsConsignee.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeAddressStreet")), "-")
                        goodsConsignee.PostalCode = IIf(Convert.ToString(.Item("ConsigneePostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneePostalCode")), "-")
                        goodsConsignee.City = IIf(Convert.ToString(.Item("ConsigneeCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeCityName")), "-")
                        goodsConsignee.CountryCode = .ConsigneeCountryID
                        goodsConsignee.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeName")))
                        goodsConsignee.Item("TIN") = .Item("ConsigneeTIN")
                        goodsConsignee.TINType = "0"
                        docIE15B.GOODS_CONSIGNEE.AddGOODS_CONSIGNEERow(goodsConsignee)
                    End With
                End If
            End If

            ' Container numbers are written per item only when the operation's Containerized value
            ' converts to True. Container rows of a non-containerised operation are ignored.
            If ToBoolean(doc.T1_Operation(0).Item("Containerized")) Then
                Dim containerRow As docT1.T1_ContainersRow
                Dim goodsContainer As docIE15B.GOODS_CONTAINERSRow
                For Each containerRow In cargoRow.GetT1_ContainersRows
                    With containerRow
                        goodsContainer = docIE15B.GOODS_CONTAINERS.NewGOODS_CONTAINERSRow
                        goodsContainer.GOODSITEMRow = goodItemRow
                        goodsContainer.ContainerNumber = .ContainerNo
                        docIE15B.GOODS_CONTAINERS.AddGOODS_CONTAINERSRow(goodsContainer)
                    End With
                Next
            End If

            Dim packRow As docT1.T1_PackagesRow
            For Each packRow In cargoRow.GetT1_PackagesRows
                With packRow
                    Dim goodsPckg As docIE15B.GOODS_PACKAGESRow
                    goodsPckg = docIE15B.GOODS_PACKAGES.NewGOODS_PACKAGESRow
                    goodsPckg.GOODSITEMRow = goodItemRow
                    ' Empty marks are replaced by the fixed Greek text "ΧΩΡΙΣ ΣΗΜΑΝΣΗ". The
                    ' language tag is computed from the value actually stored in the output row,
                    ' so it reflects that replacement.
                    If IsEmpty(.Item("MarksAndNumbers")) Then
                        goodsPckg.MarksAndNumberOfPackages = "ΧΩΡΙΣ ΣΗΜΑΝΣΗ"
                    Else
                        goodsPckg.MarksAndNumberOfPackages = .MarksAndNumbers
                    End If
                    goodsPckg.MarksAndNumberOfPackagesLNG = CheckLanguage(goodsPckg.MarksAndNumberOfPackages)
                    goodsPckg.KindOfPackages = .PackingCode
                    ' Both checks depend only on the packing code and are independent. The same
                    ' Quantity can land in NumberOfPackages, in NumberOfPieces or in
                    ' neither.
                    If AllowNumberOfPackages(Convert.ToString(.Item("PackingCode"))) Then goodsPckg.NumberOfPackages = ToInteger(.Item("Quantity"))
                    If AllowNumberOfPieces(Convert.ToString(.Item("PackingCode"))) Then goodsPckg.NumberOfPieces = ToInteger(.Item("Quantity"))
                    docIE15B.GOODS_PACKAGES.AddGOODS_PACKAGESRow(goodsPckg)
                End With
            Next

            Dim sgiCodeRow As docT1.T1_SGICodesRow
            Dim sgiRow As docIE15B.SGICodesRow
            ' SGI codes keep their stored sequence numbers. A quantity that is not positive is
            ' written as the string "0".
            For Each sgiCodeRow In cargoRow.GetT1_SGICodesRows
                With sgiCodeRow
                    sgiRow = docIE15B.SGICodes.NewSGICodesRow
                    sgiRow.GOODSITEMRow = goodItemRow
                    sgiRow.SGICode = sgiCodeRow.SGICode
                    sgiRow.SGICodeSeqNr = sgiCodeRow.SGICodeSeqNr
                    If ToDecimal(.Item("SGIQuantity")) > 0 Then
                        sgiRow.SGIQuantity = FormatNumeric(sgiCodeRow.SGIQuantity)
                    Else
                        sgiRow.SGIQuantity = "0"
                    End If
                    docIE15B.SGICodes.AddSGICodesRow(sgiRow)
                End With
            Next

        Next

        ' Callers receive Nothing instead of the dataset whenever any row in the built dataset
        ' carries an error, so they must check for Nothing before use.
        If Not docIE15B.HasErrors Then Return docIE15B Else Return Nothing
    End Function

End Class
