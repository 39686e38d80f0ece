' Converts one declaration held in a docEDE typed DataSet into a doc515A typed DataSet whose
' tables follow the CC515A message layout. Message, header, party and office rows come from the
' first EDE_Operation row. Each EDE_Cargoes row, taken in CargoSeqNr order, yields one GOODSITEM
' row plus child rows linked to it through the GOODSITEMRow relation property. Routing, declarant,
' terms, transaction, warehouse and representative rows follow. The conversion may stop to ask the
' user for a declaration type, and any exception is shown in a feedback form and Nothing is
' returned.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data

Partial Public Class MainCode
    ''' <summary>
    ''' Returns the filled doc515A, or Nothing when any row reports errors or an exception occurs.
    ''' EDE_Operation and EDE_Cargoes must each hold at least one row, because both are read at
    ''' index zero; an empty table throws and ends in the feedback form. Fields read in the bang
    ''' form (!Name) go through the row indexer, so a DBNull is copied across unchanged. A typed
    ''' property would instead throw when read on a null column.
    ''' </summary>
    Private Function ConvertEdeToDoc15A(ByVal doc As docEDE) As doc515A
        Try

            Dim newDoc As New doc515A

            'MESSAGE
            With doc.EDE_Operation(0)
                ' Exactly one MESSAGE row is created, and it comes from the first operation row.
                ' Every operation-level read in this method uses index zero, so any further
                ' operation rows play no part.
                Dim messageRow As doc515A.MESSAGERow = newDoc.MESSAGE.NewMESSAGERow
                messageRow.MessageSender = .MsgSender
                messageRow.MessageRecipient = .MsgReceiver
                ' This column is a string, so the leading zeros of the time are kept; for example,
                ' 09:07 becomes "0907".
                messageRow.TimeOfPreparation = .MsgDateTime.ToString("HHmm")
                ' The six-digit yyMMdd text is passed through CInt, so when the two-digit year
                ' starts with 0, that zero is dropped and only five digits remain.
                messageRow.DateOfPreparation = CInt(.MsgDateTime.ToString("yyMMdd"))
                messageRow.MessageIdentification = .MessageIdentification
                messageRow.MessageType = "CC515A"
                messageRow.SyntaxVersionNumber = CInt("3")
                ' The interchange control reference reuses the message identification, so both
                ' fields carry the same value.
                messageRow.InterchangeControlReference = .MessageIdentification
                messageRow.SyntaxIdentifier = "UNOC"
                messageRow.TestIndicator = "0"
                newDoc.MESSAGE.AddMESSAGERow(messageRow)
            End With
            '==================================================================================================================================
            'HEADER
            With doc.EDE_Operation(0)
                Dim headerRow As doc515A.HEADERRow = newDoc.HEADER.NewHEADERRow
                headerRow.ReferenceNumber = .LRN
                ' TypeOfDeclaration is taken from DeclarationTypeA. The separate Box 12 type is
                ' resolved further down and may require asking the user.
                headerRow("TypeOfDeclaration") = !DeclarationTypeA
                headerRow("CountryOfDestinationCode") = !CountryOfDestinationCode

                Dim LOGSub As Integer
                ' A location counts as a code only when its trimmed text is exactly ten characters
                ' and the untrimmed text starts with "GR". "GR12345678" qualifies, while "GR1234",
                ' or a value with a leading space before "GR", does not.
                If (Convert.ToString(!LocationofGoods).Trim.Length = 10 AndAlso Convert.ToString(!LocationofGoods).StartsWith("GR")) Then
                    LOGSub = 1
                Else
                    LOGSub = 0
                End If

                If LOGSub = 1 Then
                    ' In the code case, the raw value goes to the code column and the description
                    ' comes from GetAgreedLocationDescription. Otherwise, the free text itself
                    ' becomes the description and the code column stays unset.
                    headerRow("AgreedLocationOfGoodsCode") = !LocationofGoods
                    headerRow("AgreedLocationOfGoods") = GetAgreedLocationDescription(.LocationofGoods)
                Else
                    headerRow("AgreedLocationOfGoods") = !LocationofGoods
                End If
                ' The language indicator is computed from whatever text ended up in
                ' AgreedLocationOfGoods, so in the code case it follows the looked-up description
                ' rather than the code.
                headerRow.AgreedLocationOfGoodsLNG = CheckLanguage(Convert.ToString(headerRow("AgreedLocationOfGoods")))

                headerRow("CountryOfDispatch") = !CountryOfDispatchCode
                headerRow("InlandTransportMode") = !InlandTransportMode
                headerRow("TransportModeAtBorder") = !BorderTransportMode
                headerRow("IdentityOfMeansOfTransportAtDeparture") = !DepartureVesselName
                ' Each free-text field is paired with an LNG column filled by CheckLanguage on the
                ' same source text. The same pattern repeats below for places, names, descriptions
                ' and references.
                headerRow.IdentityOfMeansOfTransportAtDepartureLNG = CheckLanguage(Convert.ToString(!DepartureVesselName))
                headerRow("IdentityOfMeansOfTransportCrossingBorder") = !BorderVesselName
                headerRow.IdentityOfMeansOfTransportCrossingBorderLNG = CheckLanguage(Convert.ToString(!BorderVesselName))
                headerRow("NationalityOfMeansOfTransportCrossingBorder") = !BorderVesselFlag
                ' TypeOfMeansOfTransportCrossingBorder is filled from the same BorderTransportMode
                ' value as TransportModeAtBorder, so the two columns always match.
                headerRow("TypeOfMeansOfTransportCrossingBorder") = !BorderTransportMode
                ' The Containerized value is reduced to 1 or 0 through ToBoolean.
                headerRow.ContainerisedIndicator = IIf(ToBoolean(!Containerized), 1, 0)
                headerRow.DialogLanguageIndicatorAtDeparture = "EL"
                headerRow.ECSAccompanyingDocumentLanguageCode = "EL"

                headerRow.TotalNumberOfItems = .TotalItems
                headerRow.TotalNumberOfPackages = .TotalPackages
                ' Gross mass is written only when ToDecimal gives a value above zero; otherwise
                ' the column is left unset.
                If ToDecimal(!TotalGrossMass) > 0 Then
                    headerRow.TotalGrossMass = FormatNumeric(.TotalGrossMass)
                End If

                ' The declaration date is stored as an eight-digit yyyyMMdd integer.
                headerRow.DeclarationDate = CInt(.DeclarationDate.ToString("yyyyMMdd"))
                ' An empty place is replaced by a single space so the column always holds text.
                ' The LNG step after it still runs on the original, possibly empty, value.
                If IsEmpty(!DeclarationPlace) Then
                    headerRow("DeclarationPlace") = " "
                Else
                    headerRow("DeclarationPlace") = !DeclarationPlace
                End If

                headerRow.DeclarationPlaceLNG = CheckLanguage(Convert.ToString(!DeclarationPlace))

                headerRow("SpecificCircumstanceIndicator") = !SpecificCircumstanceIndicator
                ' A destination of QS, QR or QW overwrites the indicator copied on the previous
                ' line with "B".
                If IsIn(!CountryOfDestinationCode, "QS", "QR", "QW") Then
                    headerRow.SpecificCircumstanceIndicator = "B"
                End If
                headerRow("TransportCharges") = !TransportChargesPaymentType
                headerRow("CommercialReferenceNumber") = !CommercialReference
                ' The Box 12 type comes from DeclarationTypeB when that field is present.
                ' Otherwise, an input box listing the letters A, B, C, D, E, F, R, X, Y and Z is
                ' shown. The first non-blank answer is stored as typed, untrimmed and not checked
                ' against that list.
                If Not IsEmpty(!DeclarationTypeB) Then
                    headerRow("TypeOfDeclarationBox12") = !DeclarationTypeB
                Else
                    Dim tpd As String
                    Do
                        tpd = InputBox("Συμπληρώστε τον τυπο Δήλωσης (A,B,C,D,E,F,R,X,Y,Z)", "Τυπος Δηλωσης", "")
                        ' InputBox returns an empty string when cancelled, so cancelling brings
                        ' the prompt back. The loop only ends after non-blank input.
                        If tpd.Trim.Length > 0 Then
                            headerRow("TypeOfDeclarationBox12") = tpd
                            Exit Do
                        End If
                    Loop
                End If

                ' Manual entry year and accept date are only considered when a manual entry number
                ' exists. The accept date also needs its own value and is stored as an eight-digit
                ' yyyyMMdd integer.
                If Not IsEmpty(!ManualEntryNumber) Then
                    headerRow.ManualEntryNumber = .ManualEntryNumber
                    headerRow.ManualEntryYear = .ManualEntryYear
                    If Not IsEmpty(!AcceptDate) Then
                        headerRow.AcceptDate = CInt(.AcceptDate.ToString("yyyyMMdd"))
                    End If
                End If

                newDoc.HEADER.AddHEADERRow(headerRow)
            End With
            '==================================================================================================================================
            'EXPORTER
            With doc.EDE_Operation(0)
                ' The header-level exporter is built from the operation's consignor fields.
                Dim exporterRow As doc515A.EXPORTERRow = newDoc.EXPORTER.NewEXPORTERRow
                exporterRow("Name") = !ConsignorName
                ' Empty or whitespace-only address parts become "-", and non-blank ones are kept
                ' untrimmed. The "" + prefix makes the kept branch a String for the IIf result.
                exporterRow.StreetAndNumber = IIf(Convert.ToString(!ConsignorAddressStreet).Trim.Length > 0, "" + Convert.ToString(!ConsignorAddressStreet), "-")
                exporterRow.PostalCode = IIf(Convert.ToString(!ConsignorPostalCode).Trim.Length > 0, "" + Convert.ToString(!ConsignorPostalCode), "-")
                exporterRow.City = IIf(Convert.ToString(!ConsignorCityName).Trim.Length > 0, "" + Convert.ToString(!ConsignorCityName), "-")
                exporterRow("CountryCode") = !ConsignorCountryID
                exporterRow.NADLNG = CheckLanguage(Convert.ToString(!ConsignorName))
                ' A nine-character TIN gets a "GR" prefix, so "123456789" becomes "GR123456789".
                ' Any other length, including DBNull, is copied as is.
                If Convert.ToString(!ConsignorTIN).Length = 9 Then
                    exporterRow.TIN = "GR" + .ConsignorTIN
                Else
                    exporterRow("TIN") = !ConsignorTIN
                End If

                ' A two-character TIN is treated as a bare country code. When CountryCode is empty
                ' and the TIN is not numeric, the TIN moves into CountryCode; for example, TIN
                ' "DE" with no country gives CountryCode "DE". In every two-character case, the
                ' TIN ends up as an empty string.
                If Convert.ToString(exporterRow("TIN")).Length = 2 Then
                    If IsEmpty(exporterRow("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(exporterRow("TIN"))) Then
                        exporterRow.CountryCode = exporterRow.TIN
                    End If
                    exporterRow.TIN = ""
                End If

                newDoc.EXPORTER.AddEXPORTERRow(exporterRow)
            End With
            '==================================================================================================================================
            'CONSIGNEE
            With doc.EDE_Operation(0)
                Dim consigneeRow As doc515A.CONSIGNEERow = newDoc.CONSIGNEE.NewCONSIGNEERow
                ' Consignee address parts get the same "-" substitution as the exporter.
                consigneeRow("Name") = !ConsigneeName
                consigneeRow.StreetAndNumber = IIf(Convert.ToString(!ConsigneeAddressStreet).Trim.Length > 0, "" + Convert.ToString(!ConsigneeAddressStreet), "-")
                consigneeRow.PostalCode = IIf(Convert.ToString(!ConsigneePostalCode).Trim.Length > 0, "" + Convert.ToString(!ConsigneePostalCode), "-")
                consigneeRow.City = IIf(Convert.ToString(!ConsigneeCityName).Trim.Length > 0, "" + Convert.ToString(!ConsigneeCityName), "-")
                consigneeRow("CountryCode") = !ConsigneeCountryID
                consigneeRow.NADLNG = CheckLanguage(Convert.ToString(!ConsigneeName))
                ' Unlike the exporter, the consignee TIN never receives a "GR" prefix; only the
                ' two-character country rule applies.
                consigneeRow("TIN") = !ConsigneeTIN
                If Convert.ToString(consigneeRow("TIN")).Length = 2 Then
                    If IsEmpty(consigneeRow("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(consigneeRow("TIN"))) Then
                        consigneeRow.CountryCode = consigneeRow.TIN
                    End If
                    consigneeRow.TIN = ""
                End If

                newDoc.CONSIGNEE.AddCONSIGNEERow(consigneeRow)
            End With
            '==================================================================================================================================
            'EXPORTCUSTOMSOFFICE
            With doc.EDE_Operation(0)
                ' The export office row is added only when MsgReceiver has a value. A
                ' four-character office such as "1234" is expanded to "GR001234", while longer or
                ' shorter values pass through unchanged.
                If Not IsEmpty(!MsgReceiver) Then
                    Dim exportCustomsOfficeRow As doc515A.EXPORTCUSTOMSOFFICERow = newDoc.EXPORTCUSTOMSOFFICE.NewEXPORTCUSTOMSOFFICERow
                    If .MsgReceiver.Length = 4 Then
                        exportCustomsOfficeRow.ReferenceNumber = "GR00" & .MsgReceiver
                    Else
                        exportCustomsOfficeRow.ReferenceNumber = .MsgReceiver
                    End If
                    newDoc.EXPORTCUSTOMSOFFICE.AddEXPORTCUSTOMSOFFICERow(exportCustomsOfficeRow)
                End If
            End With
            '==================================================================================================================================
            'EXITCUSTOMSOFFICE
            With doc.EDE_Operation(0)
                ' The exit office follows the same four-character "GR00" rule using
                ' DepartureCustom, and it is left out entirely when that field is empty.
                If Not IsEmpty(!DepartureCustom) Then
                    Dim exitCustomsOfficeRow As doc515A.EXITCUSTOMSOFFICERow = newDoc.EXITCUSTOMSOFFICE.NewEXITCUSTOMSOFFICERow
                    If .DepartureCustom.Length = 4 Then
                        exitCustomsOfficeRow.ReferenceNumber = "GR00" & .DepartureCustom
                    Else
                        exitCustomsOfficeRow.ReferenceNumber = .DepartureCustom
                    End If
                    newDoc.EXITCUSTOMSOFFICE.AddEXITCUSTOMSOFFICERow(exitCustomsOfficeRow)
                End If
            End With
            '==================================================================================================================================
            For Each cargoRows As docEDE.EDE_CargoesRow In doc.EDE_Cargoes.Select("", "CargoSeqNr ASC", DataViewRowState.CurrentRows)
                'GOODSITEM
                Dim goodsitemRow As doc515A.GOODSITEMRow = newDoc.GOODSITEM.NewGOODSITEMRow
                ' Cargo rows come from current rows sorted by CargoSeqNr ascending. Goods items
                ' are therefore added in sequence order, and deleted cargo rows are skipped.
                With cargoRows
                    goodsitemRow.ItemNumber = .CargoSeqNr
                    ' Carriage-return/line-feed pairs in the description are replaced by single
                    ' spaces. A lone CR or LF is left as it is.
                    goodsitemRow.GoodsDescription = Convert.ToString(!Description).Replace(Chr(13) & Chr(10), " ")
                    goodsitemRow.GoodsDescriptionLNG = CheckLanguage(goodsitemRow.GoodsDescription)
                    ' Gross mass, net mass, statistical value and supplementary units are each
                    ' written only when above zero; otherwise the column stays unset.
                    If ToDecimal(!GrossMass) > 0 Then
                        goodsitemRow.GrossMass = FormatNumeric(.GrossMass)
                    End If
                    If ToDecimal(!NetMass) > 0 Then
                        goodsitemRow.NetMass = FormatNumeric(.NetMass)
                    End If
                    goodsitemRow("CountryOfDispatch") = !CountryOfDispatchCode
                    goodsitemRow("CountryOfDestination") = !CountryOfDestinationCode

                    goodsitemRow("TransportCharges") = !TransportChargesPaymentType
                    ' The requested and previous procedure codes come from the cargo. The NATPRO
                    ' and WAREHOUSE rules further down test these same two keys.
                    goodsitemRow.ProcedureRequested = .CustomsProcedureKey
                    goodsitemRow.PreviousProcedure = .OldCustomsProcedureKey
                    goodsitemRow("NationalProcedure") = !Code37bKey

                    If ToDecimal(!StatisticalValue) > 0 Then
                        ' The currency is fixed to "EUR" whenever a statistical value is present;
                        ' no currency column of the cargo is consulted.
                        goodsitemRow.StatisticalValueCurrency = "EUR"
                        goodsitemRow.StatisticalValueAmount = FormatNumeric(.StatisticalValue)
                    End If

                    goodsitemRow("CountryOfOrigin") = !CargoOrigin

                    If ToDecimal(!SupplementaryUnits) > 0 Then
                        goodsitemRow.SupplementaryUnits = FormatNumeric(!SupplementaryUnits)
                    End If

                    goodsitemRow("CommercialReferenceNumber") = !CommercialReference

                    goodsitemRow("UNDangerousGoodsCode") = !UNDangerousGoodsCode

                    ' The goods item is added here. Every child loop below then links its rows to
                    ' it through the GOODSITEMRow property.
                    newDoc.GOODSITEM.AddGOODSITEMRow(goodsitemRow)
                End With
                '==================================================================================================================================
                'GOODS_PREVIOUSADMINISTRATIVEREFERENCES
                For Each rasidRows As docEDE.EDE_PreviousDocumentsRow In cargoRows.GetEDE_PreviousDocumentsRows
                    ' Each previous document of the cargo yields one reference row. The extra
                    ' fields depend on the DocumentType/DocumentTypeKey pair tested below; a pair
                    ' matching no branch keeps only category, type and reference.
                    With rasidRows
                        Dim currGoodsPreviousAdmRefRow As doc515A.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow = newDoc.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                        currGoodsPreviousAdmRefRow("PreviousDocumentCategory") = !DocumentType
                        currGoodsPreviousAdmRefRow("PreviousDocumentType") = !DocumentTypeKey
                        currGoodsPreviousAdmRefRow("PreviousDocumentReference") = !DocumentReference
                        currGoodsPreviousAdmRefRow.PreviousDocumentReferenceLNG = CheckLanguage(Convert.ToString(!DocumentReference))
                        ' Category X with any key other than 337 takes quantity, item,
                        ' bill-of-lading number and bill-of-lading type from the document row's
                        ' declaration columns.
                        If Convert.ToString(!DocumentType) = "X" And Convert.ToString(!DocumentTypeKey) <> "337" Then
                            currGoodsPreviousAdmRefRow.PreviousDocumentQuantity = FormatNumeric(.DeclarationQuantity)
                            currGoodsPreviousAdmRefRow.PreviousDocumentItem = .DeclarationArticle
                            currGoodsPreviousAdmRefRow("PreviousDocumentBLNumber") = !DeclarationAWB
                            currGoodsPreviousAdmRefRow("PreviousDocumentBLType") = !DeclarationBLType
                        ElseIf (Convert.ToString(!DocumentType) = "Y" Or Convert.ToString(!DocumentType) = "Z") And IsIn(Convert.ToString(!DocumentTypeKey), "IM", "EX", "EU", "CO") Or (Convert.ToString(!DocumentType) = "X" And Convert.ToString(!DocumentTypeKey) = "337") Then
                            ' In VB, And binds tighter than Or, so this branch means (Y or Z with
                            ' key IM, EX, EU or CO) or (X with key 337). It takes the MRN, item
                            ' and quantity from the credit columns.
                            currGoodsPreviousAdmRefRow("PreviousDocumentMRN") = !CreditEDEMRN

                            If Not IsEmpty(!CreditEDEArticle) Then

                                ' Slashes are removed from the article, so "12/3" becomes "123".
                                currGoodsPreviousAdmRefRow("PreviousDocumentItem") = !CreditEDEArticle.ToString.Replace("/", "")
                            End If


                            ' When there is no credit quantity, the cargo's net mass is used as
                            ' the quantity instead.
                            If Not IsEmpty(!CreditEDEQuantity) Then
                                currGoodsPreviousAdmRefRow.PreviousDocumentQuantity = FormatNumeric(.CreditEDEQuantity)
                            Else
                                currGoodsPreviousAdmRefRow.PreviousDocumentQuantity = FormatNumeric(cargoRows.NetMass)
                            End If
                            ' A numeric zero in CreditEDESuppUnits suppresses supplementary units
                            ' altogether. Otherwise, the cargo's units are written first and then
                            ' replaced by the credit units when those are above zero. For example,
                            ' cargo 10 with credit 4 gives 4, cargo 10 with an empty credit gives
                            ' 10, and a credit of 0 gives nothing.
                            Dim suppunits0 As Boolean = False
                            If IsNumeric(rasidRows("CreditEDESuppUnits")) Then
                                If rasidRows.CreditEDESuppUnits = 0 Then
                                    suppunits0 = True
                                End If
                            End If
                            If Not suppunits0 Then
                                If Not IsEmpty(cargoRows("SupplementaryUnits")) Then
                                    currGoodsPreviousAdmRefRow("PreviousDocumentSupUnits") = FormatNumeric(cargoRows("SupplementaryUnits"))
                                End If
                                If ToDecimal(rasidRows("CreditEDESuppUnits")) > 0 Then
                                    currGoodsPreviousAdmRefRow("PreviousDocumentSupUnits") = FormatNumeric(rasidRows("CreditEDESuppUnits"))
                                End If
                            End If
                            ' Only for X/337, the packing code of the cargo's first package row
                            ' fills PreviousDocumentSumDecPac. A cargo with no packages leaves it
                            ' unset.
                            If Convert.ToString(!DocumentType) = "X" And Convert.ToString(!DocumentTypeKey) = "337" Then
                                If cargoRows.GetEDE_PackagesRows.Length > 0 Then
                                    currGoodsPreviousAdmRefRow.PreviousDocumentSumDecPac = cargoRows.GetEDE_PackagesRows(0).PackingCode
                                End If
                            End If

                        ElseIf Convert.ToString(!DocumentType) = "Z" And IsIn(Convert.ToString(!DocumentTypeKey), "820", "821", "822", "952") Then
                            ' Category Z with key 820, 821, 822 or 952 uses the T1 MRN and the T1
                            ' article, the article converted with CInt. Only keys 821 and 952 also
                            ' add the cargo's net mass as the quantity.
                            currGoodsPreviousAdmRefRow.PreviousDocumentMRN = .T1MRN

                            currGoodsPreviousAdmRefRow.PreviousDocumentItem = CInt(.T1Article)
                            If IsIn(Convert.ToString(!DocumentTypeKey), "821", "952") Then
                                currGoodsPreviousAdmRefRow.PreviousDocumentQuantity = FormatNumeric(cargoRows("NetMass"))


                            End If
                        End If
                        ' ItemNumber comes from the previous-document row's own CargoSeqNr, and
                        ' the row is also linked to the current goods item.
                        currGoodsPreviousAdmRefRow.ItemNumber = .CargoSeqNr
                        currGoodsPreviousAdmRefRow.GOODSITEMRow = goodsitemRow
                        newDoc.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(currGoodsPreviousAdmRefRow)

                    End With
                Next
                '======================================================================================================
                'GOODS_PRODUCEDDOCUMENTSCERTIFICATES
                For Each certificateRows As docEDE.EDE_CertificatesRow In cargoRows.GetEDE_CertificatesRows
                    ' One produced-document row is created per certificate of the cargo, each tied
                    ' to the current goods item.
                    With certificateRows
                        Dim goodsProducedDocsAndCertsRow As doc515A.GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow = newDoc.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow

                        goodsProducedDocsAndCertsRow.DocumentType = .DocumentType
                        goodsProducedDocsAndCertsRow.GOODSITEMRow = goodsitemRow
                        ' An empty reference is replaced by "x", but the LNG step below still uses
                        ' the original, empty value.
                        If IsEmpty(!DocumentReference) Then
                            goodsProducedDocsAndCertsRow("DocumentReference") = "x"
                        Else

                            goodsProducedDocsAndCertsRow("DocumentReference") = !DocumentReference
                        End If
                        goodsProducedDocsAndCertsRow.DocumentReferenceLNG = CheckLanguage(Convert.ToString(!DocumentReference))

                        newDoc.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(goodsProducedDocsAndCertsRow)
                    End With
                Next
                '==================================================================================================================================
                'GOODS_SPECIALMENTIONS
                For Each specialmentionsRow As docEDE.EDE_SpecialMentionsRow In cargoRows.GetEDE_SpecialMentionsRows
                    ' Special mentions copy the code and the free text one-to-one, and add a
                    ' language indicator for the text.
                    With specialmentionsRow
                        Dim goodsSpecialmentionsRow As doc515A.GOODS_SPECIALMENTIONSRow = newDoc.GOODS_SPECIALMENTIONS.NewGOODS_SPECIALMENTIONSRow
                        goodsSpecialmentionsRow.GOODSITEMRow = goodsitemRow
                        goodsSpecialmentionsRow.AdditionalInformationCoded = .SpecialMentionCode
                        goodsSpecialmentionsRow("Text") = !AdditionalInformation
                        goodsSpecialmentionsRow.TextLNG = CheckLanguage(Convert.ToString(!AdditionalInformation))
                        newDoc.GOODS_SPECIALMENTIONS.AddGOODS_SPECIALMENTIONSRow(goodsSpecialmentionsRow)
                    End With
                Next
                '==================================================================================================================================
                'GOODS_EXPORTER
                With cargoRows
                    ' The goods-level exporter is emitted only when the operation's
                    ' ConsignorSpecialMention is "00200" and this cargo has its own ConsignorTIN.
                    ' The party data is then read from the cargo row, not the operation row.
                    If Convert.ToString(doc.EDE_Operation(0)("ConsignorSpecialMention")) = "00200" Then
                        If Not IsEmpty(!ConsignorTIN) Then
                            Dim goodsExporterRow As doc515A.GOODS_EXPORTERRow = newDoc.GOODS_EXPORTER.NewGOODS_EXPORTERRow
                            goodsExporterRow.GOODSITEMRow = goodsitemRow
                            goodsExporterRow("Name") = !ConsignorName
                            goodsExporterRow.StreetAndNumber = IIf(Convert.ToString(!ConsignorAddressStreet).Trim.Length > 0, "" + Convert.ToString(!ConsignorAddressStreet), "-")
                            goodsExporterRow.PostalCode = IIf(Convert.ToString(!ConsignorPostalCode).Trim.Length > 0, "" + Convert.ToString(!ConsignorPostalCode), "-")
                            goodsExporterRow.City = IIf(Convert.ToString(!ConsignorCityName).Trim.Length > 0, "" + Convert.ToString(!ConsignorCityName), "-")
                            goodsExporterRow.CountryCode = .ConsignorCountryID
                            goodsExporterRow.NADLNG = CheckLanguage(Convert.ToString(!ConsignorName))
                            ' Here the "GR" prefix needs both a nine-character TIN and country
                            ' "GR", whereas the header exporter checks only the length. The
                            ' two-character TIN rule that follows is the same as in the header.
                            If Convert.ToString(!ConsignorTIN).Length = 9 And .ConsignorCountryID = "GR" Then
                                goodsExporterRow.TIN = "GR" + .ConsignorTIN
                            Else
                                goodsExporterRow("TIN") = !ConsignorTIN
                            End If

                            If Convert.ToString(goodsExporterRow("TIN")).Length = 2 Then
                                If IsEmpty(goodsExporterRow("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(goodsExporterRow("TIN"))) Then
                                    goodsExporterRow.CountryCode = goodsExporterRow.TIN
                                End If
                                goodsExporterRow.TIN = ""
                            End If

                            newDoc.GOODS_EXPORTER.AddGOODS_EXPORTERRow(goodsExporterRow)
                        End If
                    End If
                End With
                '==================================================================================================================================
                'GOODS_CONSIGNEE
                With cargoRows
                    ' The goods-level consignee mirrors the exporter block. It requires
                    ' ConsigneeSpecialMention "00200" on the operation and a non-empty cargo
                    ' ConsigneeName, and its TIN never gets a "GR" prefix.
                    If Convert.ToString(doc.EDE_Operation(0)("ConsigneeSpecialMention")) = "00200" Then
                        If Not IsEmpty(!ConsigneeName) Then
                            Dim goodsConsigneeRow As doc515A.GOODS_CONSIGNEERow = newDoc.GOODS_CONSIGNEE.NewGOODS_CONSIGNEERow
                            goodsConsigneeRow.GOODSITEMRow = goodsitemRow
                            goodsConsigneeRow("Name") = !ConsigneeName
                            goodsConsigneeRow.StreetAndNumber = IIf(Convert.ToString(!ConsigneeAddressStreet).Trim.Length > 0, "" + Convert.ToString(!ConsigneeAddressStreet), "-")
                            goodsConsigneeRow.PostalCode = IIf(Convert.ToString(!ConsigneePostalCode).Trim.Length > 0, "" + Convert.ToString(!ConsigneePostalCode), "-")
                            goodsConsigneeRow.City = IIf(Convert.ToString(!ConsigneeCityName).Trim.Length > 0, "" + Convert.ToString(!ConsigneeCityName), "-")
                            goodsConsigneeRow.CountryCode = .ConsigneeCountryID
                            goodsConsigneeRow.NADLNG = CheckLanguage(Convert.ToString(!ConsigneeName))
                            goodsConsigneeRow("TIN") = !ConsigneeTIN
                            If Convert.ToString(goodsConsigneeRow("TIN")).Length = 2 Then
                                If IsEmpty(goodsConsigneeRow("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(goodsConsigneeRow("TIN"))) Then
                                    goodsConsigneeRow.CountryCode = goodsConsigneeRow.TIN
                                End If
                                goodsConsigneeRow.TIN = ""
                            End If

                            newDoc.GOODS_CONSIGNEE.AddGOODS_CONSIGNEERow(goodsConsigneeRow)
                        End If
                    End If
                End With
                '==================================================================================================================================
                'GOODS_COMMODITY
                With cargoRows
                    ' A commodity row is added only when the Taric text is non-blank.
                    If ToString(!Taric).Trim.Length > 0 Then
                        Dim goodsCommodityRow As doc515A.GOODS_COMMODITYRow = newDoc.GOODS_COMMODITY.NewGOODS_COMMODITYRow
                        goodsCommodityRow.GOODSITEMRow = goodsitemRow
                        ' Dots are stripped and the first eight characters kept, so
                        ' "8471.30.00.00" becomes "84713000". The TARIC code is fixed to "00".
                        goodsCommodityRow.CombinedNomenclature = Convert.ToString(!Taric).Replace(".", "").Substring(0, 8)
                        goodsCommodityRow.TARICCode = "00"
                        Dim taricb As String = Convert.ToString(!TaricB).Replace(".", "")

                        ' TaricB without dots supplies two four-character additional codes, each
                        ' defaulting to "0000". For example, "1234.5678" gives "1234" and "5678",
                        ' "1234" gives "1234" and "0000", and fewer than four characters gives
                        ' "0000" twice.
                        goodsCommodityRow.TARICFirstAdditionalCode = If(taricb.Length >= 4, taricb.Substring(0, 4), "0000")
                        goodsCommodityRow.TARICSecondAdditionalCode = If(taricb.Length >= 8, taricb.Substring(4, 4), "0000")
                        goodsCommodityRow.NationalAdditionalCode = "0000"
                        newDoc.GOODS_COMMODITY.AddGOODS_COMMODITYRow(goodsCommodityRow)
                    End If
                End With
                '==================================================================================================================================
                'GOODS_CONTAINERS
                For Each containerRows As docEDE.EDE_ContainersRow In cargoRows.GetEDE_ContainersRows
                    With containerRows
                        ' One container row is created per container number of the cargo.
                        Dim goodsContainersRow As doc515A.GOODS_CONTAINERSRow = newDoc.GOODS_CONTAINERS.NewGOODS_CONTAINERSRow
                        goodsContainersRow.GOODSITEMRow = goodsitemRow
                        goodsContainersRow.ContainerNumber = .ContainerNo
                        newDoc.GOODS_CONTAINERS.AddGOODS_CONTAINERSRow(goodsContainersRow)
                    End With
                Next
                '==================================================================================================================================
                'GOODS_PACKAGES
                For Each packageRows As docEDE.EDE_PackagesRow In cargoRows.GetEDE_PackagesRows
                    With packageRows
                        Dim goodsPackagesRow As doc515A.GOODS_PACKAGESRow = newDoc.GOODS_PACKAGES.NewGOODS_PACKAGESRow
                        goodsPackagesRow.GOODSITEMRow = goodsitemRow

                        ' Missing marks are replaced by a fixed Greek placeholder text. The LNG
                        ' indicator below is computed from the stored text, placeholder included.
                        If IsEmpty(!MarksAndNumbers) Then
                            goodsPackagesRow.MarksAndNumberOfPackages = "ΧΩΡΙΣ ΣΗΜΑΝΣΗ"
                        Else
                            goodsPackagesRow.MarksAndNumberOfPackages = .MarksAndNumbers
                        End If

                        goodsPackagesRow.KindOfPackages = .PackingCode
                        ' Quantity may go to packages, pieces or neither, as decided per
                        ' packing code by the two checks.
                        If AllowNumberOfPackages(Convert.ToString(!PackingCode)) Then
                            goodsPackagesRow.NumberOfPackages = .Quantity
                        End If
                        If AllowNumberOfPieces(Convert.ToString(!PackingCode)) Then
                            goodsPackagesRow.NumberOfPieces = .Quantity
                        End If
                        goodsPackagesRow.MarksAndNumberOfPackagesLNG = CheckLanguage(CStr(goodsPackagesRow("MarksAndNumberOfPackages")))
                        newDoc.GOODS_PACKAGES.AddGOODS_PACKAGESRow(goodsPackagesRow)
                    End With
                Next
                '==================================================================================================================================
                'GOODS_VEHICLES
                For Each vehicleRows As docEDE.EDE_VehiclesRow In cargoRows.GetEDE_VehiclesRows
                    With vehicleRows
                        ' One vehicle row is created per engine ID, with WarehouseID always set to
                        ' an empty string.
                        Dim goodsVehiclesRow As doc515A.GOODS_VEHICLESRow = newDoc.GOODS_VEHICLES.NewGOODS_VEHICLESRow
                        goodsVehiclesRow.GOODSITEMRow = goodsitemRow
                        goodsVehiclesRow.EngineID = .EngineID
                        goodsVehiclesRow.WarehouseID = ""
                        newDoc.GOODS_VEHICLES.AddGOODS_VEHICLESRow(goodsVehiclesRow)
                    End With
                Next
                '==================================================================================================================================
                'NATPRO
                For Each productRows As docEDE.EDE_ProductsRow In cargoRows.GetEDE_ProductsRows
                    With productRows
                        ' One national product row is created per product, carrying the product ID
                        ' and a decimal quantity. WarNumNP1016 is then built by one of the rules
                        ' that follow.
                        Dim natproRow As doc515A.NATPRORow = newDoc.NATPRO.NewNATPRORow
                        natproRow.GOODSITEMRow = goodsitemRow
                        natproRow.ProIdNP1017 = CStr(!ProductID)
                        natproRow.ProQuaNP1018 = Convert.ToDecimal(!Quantity)
                        Dim ww As String = ""
                        ' Procedure "10" with previous "00" and national code F61 builds "EL" +
                        ' warehouse type (default "Y") + office left-padded with zeros to six +
                        ' licence left-padded to four. For example, an empty type, office "1234"
                        ' and licence "56" give "ELY0012340056". The licence falls back from
                        ' TaxDepositLicense to SavingWarehouseLicense, and the office from
                        ' TaxDepositCustom to the operation's MsgReceiver.
                        If cargoRows.CustomsProcedureKey = "10" AndAlso cargoRows.OldCustomsProcedureKey = "00" AndAlso Convert.ToString(cargoRows("Code37bKey")) = "F61" Then
                            Dim savingtax As String = ""
                            Dim taxlic As String = ""
                            Dim svtype As String = ""
                            If Not IsEmpty(cargoRows("SavingWarehouseType")) Then
                                svtype = cargoRows.SavingWarehouseType
                            Else
                                svtype = "Y"
                            End If

                            If Not IsEmpty(cargoRows("TaxDepositLicense")) Then
                                taxlic = cargoRows.TaxDepositLicense
                            Else
                                taxlic = Convert.ToString(cargoRows("SavingWarehouseLicense"))
                            End If
                            If IsEmpty(cargoRows("TaxDepositCustom")) Then
                                savingtax = doc.EDE_Operation(0).MsgReceiver
                            Else
                                savingtax = cargoRows.TaxDepositCustom
                            End If
                            natproRow.WarNumNP1016 = "EL" & svtype & StrDup(6 - Len(savingtax), "0"c) & savingtax & StrDup(4 - Len(taxlic), "0"c) & taxlic
                        Else
                            ' Otherwise, when there is an A–F warehouse type, a licence date and a
                            ' customs region, the number is: the two-digit year of the licence
                            ' date, "GR0000", the region, "CW", the type, and the licence
                            ' left-padded to five digits (so "42" becomes "00042").
                            ' SavingWarehouseLicense is tried first, then TaxDepositLicense. The
                            ' product's WarehouseLicense is the last fallback.
                            If Not IsEmpty(cargoRows("SavingWarehouseLicense")) AndAlso Not IsEmpty(cargoRows("TaxDepositLicenseDate")) AndAlso Not IsEmpty(cargoRows("SavingWarehouseCustomsRegion")) AndAlso IsIn(Convert.ToString(cargoRows("SavingWarehouseType")), "A", "B", "C", "D", "E", "F") Then
                                ww = cargoRows.TaxDepositLicenseDate.ToString("yy") + "GR0000" + Convert.ToString(cargoRows("SavingWarehouseCustomsRegion")) + "CW" + cargoRows.SavingWarehouseType + StrDup(5 - Len(Convert.ToString(cargoRows("SavingWarehouseLicense"))), "0"c) + Convert.ToString(cargoRows("SavingWarehouseLicense"))
                                natproRow.WarNumNP1016 = ww
                            ElseIf Not IsEmpty(cargoRows("TaxDepositLicense")) AndAlso Not IsEmpty(cargoRows("TaxDepositLicenseDate")) AndAlso Not IsEmpty(cargoRows("SavingWarehouseCustomsRegion")) AndAlso IsIn(Convert.ToString(cargoRows("SavingWarehouseType")), "A", "B", "C", "D", "E", "F") Then
                                ww = cargoRows.TaxDepositLicenseDate.ToString("yy") + "GR0000" + Convert.ToString(cargoRows("SavingWarehouseCustomsRegion")) + "CW" + cargoRows.SavingWarehouseType + StrDup(5 - Len(Convert.ToString(cargoRows("TaxDepositLicense"))), "0"c) + Convert.ToString(cargoRows("TaxDepositLicense"))
                                natproRow.WarNumNP1016 = ww
                            Else
                                natproRow.WarNumNP1016 = CStr(!WarehouseLicense)
                            End If
                        End If
                        newDoc.NATPRO.AddNATPRORow(natproRow)
                    End With
                Next
                '==================================================================================================================================
            Next
            ' Routing rows are taken from current rows with no sort order given. Each becomes one
            ' ITINERARY country entry.
            For Each itinerariesRows As docEDE.EDE_RoutingRow In doc.EDE_Routing.Select("", "", DataViewRowState.CurrentRows)
                'ITINERARY
                With itinerariesRows
                    Dim itineraryRow As doc515A.ITINERARYRow = newDoc.ITINERARY.NewITINERARYRow
                    itineraryRow.CountryOfRoutingCode = .CountryID
                    newDoc.ITINERARY.AddITINERARYRow(itineraryRow)
                End With
                '==================================================================================================================================
            Next
            '==================================================================================================================================
            'DECLARANT
            With doc.EDE_Operation(0)
                Dim declarantRow As doc515A.DECLARANTRow = newDoc.DECLARANT.NewDECLARANTRow
                ' For any broker type other than 1, the declarant is the message sender, with the
                ' broker address, country "GR" and a TIN prefixed by "GR" when it is nine
                ' characters. For type 1, name, country and language are blanked. The special
                ' mention is copied in both cases.
                If ToInteger(!BrokerType) <> 1 Then
                    declarantRow("Name") = !MsgSender
                    declarantRow("StreetAndNumber") = !BrokerAddress
                    declarantRow("CountryCode") = "GR"
                    If Convert.ToString(!BrokerTIN).Length = 9 Then
                        declarantRow("TIN") = "GR" + .BrokerTIN
                    Else
                        declarantRow("TIN") = !BrokerTIN
                    End If
                    declarantRow.NADLNG = "EL"
                Else
                    declarantRow("Name") = ""
                    declarantRow("CountryCode") = ""
                    declarantRow.NADLNG = ""
                End If
                declarantRow("SpecialMention") = !BrokerSpecialMention
                newDoc.DECLARANT.AddDECLARANTRow(declarantRow)
            End With
            '==================================================================================================================================
            'TERMS
            With doc.EDE_Operation(0)
                ' Terms are written only when delivery terms are present. The complement text
                ' prefers DeliveryTermsDescription and falls back to GetTOSDescription for the
                ' code, and its language indicator follows whichever text was chosen.
                If Not IsEmpty(!DeliveryTerms) Then
                    Dim termsRow As doc515A.TERMSRow = newDoc.TERMS.NewTERMSRow
                    termsRow.IncotermCode = .DeliveryTerms
                    If IsEmpty(!DeliveryTermsDescription) Then
                        termsRow.ComplementOfInfo = GetTOSDescription(.DeliveryTerms)
                    Else
                        termsRow("ComplementOfInfo") = !DeliveryTermsDescription
                    End If
                    termsRow.ComplementOfInfoLNG = CheckLanguage(Convert.ToString(termsRow("ComplementOfInfo")))
                    newDoc.TERMS.AddTERMSRow(termsRow)
                End If
            End With
            '==================================================================================================================================
            'TRANSACTION
            With doc.EDE_Operation(0)
                ' A transaction row exists only for a positive amount. An empty rate becomes "1";
                ' otherwise, the rate is rounded to five decimals before formatting, so 1.1234567
                ' becomes 1.12346.
                If ToDecimal(!CurrencyAmount) > 0 Then
                    Dim transactionRow As doc515A.TRANSACTIONRow = newDoc.TRANSACTION.NewTRANSACTIONRow
                    transactionRow.Currency = .CurrencyID
                    transactionRow.TotalAmountInvoiced = FormatNumeric(.CurrencyAmount)

                    If IsEmpty(!CurrencyRate) Then transactionRow.ExchangeRate = "1" Else transactionRow.ExchangeRate = FormatNumeric(Math.Round(.CurrencyRate, 5))
                    transactionRow("NatureOfTransactionCode") = !CommercialType
                    newDoc.TRANSACTION.AddTRANSACTIONRow(transactionRow)
                End If
            End With
            '==================================================================================================================================
            'WAREHOUSE

            If IsIn(doc.EDE_Cargoes(0).OldCustomsProcedureKey, "71", "76", "77", "78") Or IsIn(doc.EDE_Cargoes(0).CustomsProcedureKey, "71", "76", "77", "78") Then
                ' Warehouse data comes from the first cargo only. It is written only when that
                ' cargo's old or requested procedure is 71, 76, 77 or 78 and it has a warehouse
                ' type.
                If Not IsEmpty(doc.EDE_Cargoes(0)("SavingWarehouseType")) Then
                    With doc.EDE_Cargoes(0)
                        Dim warForWRow As doc515A.WAREHOUSERow = newDoc.WAREHOUSE.NewWAREHOUSERow
                        warForWRow.WarehouseType = .SavingWarehouseType
                        warForWRow("AuthorizationCountry") = !SavingWarehouseCountry
                        ' A licence longer than thirteen trimmed characters is taken as a complete
                        ' identification and copied untrimmed. Shorter ones are expanded with the
                        ' same year/GR0000/region/CW/type/padded-licence pattern as NATPRO,
                        ' provided the date, the region and an A–F type are present; otherwise
                        ' they are copied as is.
                        If Convert.ToString(!SavingWarehouseLicense).Trim.Length > 13 Then
                            warForWRow("WarehouseIdentification") = Convert.ToString(!SavingWarehouseLicense)
                        Else
                            If Not IsEmpty(!TaxDepositLicenseDate) AndAlso Not IsEmpty(!SavingWarehouseCustomsRegion) AndAlso IsIn(Convert.ToString(!SavingWarehouseType), "A", "B", "C", "D", "E", "F") Then
                                Dim ident As String = .TaxDepositLicenseDate.ToString("yy") + "GR0000" + Convert.ToString(!SavingWarehouseCustomsRegion) + "CW" + .SavingWarehouseType + StrDup(5 - Len(Convert.ToString(!SavingWarehouseLicense)), "0"c) + Convert.ToString(!SavingWarehouseLicense)
                                warForWRow("WarehouseIdentification") = ident
                            Else
                                warForWRow("WarehouseIdentification") = !SavingWarehouseLicense
                            End If
                        End If
                        newDoc.WAREHOUSE.AddWAREHOUSERow(warForWRow)
                    End With
                End If
            End If

            ' A representative row is added whenever BrokerType has a value, and that value
            ' becomes the status code.
            If Not IsEmpty(doc.EDE_Operation(0)("BrokerType")) Then
                Dim repRepre As doc515A.REPRESENATIVERow = newDoc.REPRESENATIVE.NewREPRESENATIVERow
                repRepre.RepresentativeStatusCode = doc.EDE_Operation(0).BrokerType
                newDoc.REPRESENATIVE.AddREPRESENATIVERow(repRepre)
            End If

            ' HasErrors reflects row errors set anywhere in newDoc. If any exist, Nothing is
            ' returned instead of the partly built document.
            If Not newDoc.HasErrors Then
                Return newDoc
            End If
            Return Nothing


        Catch ex As Exception
            ' Any exception during the conversion is shown through frmFeedBack with its message,
            ' stack trace and AsciiFilePath. The modal dialog blocks until it is closed, and then
            ' Nothing is returned, the same result callers get for a document with errors.
            Dim form As New frmFeedBack
            form.Init(ex.Message + vbNewLine + ex.StackTrace, Nothing, AsciiFilePath, "")
            form.ShowDialog()
            Return Nothing
        End Try
    End Function


End Class
