' Converts one EDE import declaration dataset (docEDE) into a new docID15A dataset shaped for the
' ID15A message, and returns it, or Nothing when conversion fails. ConvertEdeToDocID15A reads the
' first EDE_Operation row for every declaration-level section: message, header, exporter,
' consignee, customs offices, declarant, terms, transaction and representative. For each cargo row
' it builds one goods item plus child rows for previous documents, certificates, special mentions,
' guarantees, parties, commodity codes, taxes, supplementary units, containers, packages,
' vehicles, warehouse, postponement and relief. Shared helpers such as CheckLanguage,
' FormatNumeric, IsEmpty and IsIn fill the language and number fields. Any exception is shown in a
' feedback dialog rather than passed to the caller.
Partial Public Class MainCode

#Region "EDE Declaration - DUMMY IMPORT DECLARATION-ID15A"

    ''' <summary>
    ''' Builds the target dataset section by section and returns it only if no row reports errors;
    ''' both the error case and any exception give Nothing, so callers must test the result before
    ''' using it.
    ''' </summary>
    Private Function ConvertEdeToDocID15A(ByVal doc As docEDE) As docID15A

        ' Every table filled below belongs to this single dataset, so child rows can be linked to
        ' goods item rows through its typed parent properties.
        Dim docDS As New docID15A

        'message
        Try


            ' Every declaration-level block reads only row 0 of EDE_Operation; an empty operation
            ' table raises an exception, which the Catch block turns into a feedback dialog and a
            ' Nothing result.
            With doc.EDE_Operation(0)
                Dim msgRow As docID15A.MESSAGERow

                ' One MESSAGE row is built per call, with the message type fixed to ID15A and the
                ' test indicator fixed to "0".
                msgRow = docDS.MESSAGE.NewMESSAGERow
                msgRow.MessageSender = .MsgSender
                msgRow.MessageRecipient = .MsgReceiver
                ' HHmm gives a four-digit 24-hour time string such as "0930", with the leading
                ' zero kept because it stays a string.
                msgRow.TimeOfPreparation = .MsgDateTime.ToString("HHmm")
                ' The yyMMdd text is converted with CInt, so the date is stored as a number and
                ' any leading zero in the year part is not kept.
                msgRow.DateOfPreparation = CInt(.MsgDateTime.ToString("yyMMdd"))
                msgRow.MessageIdentification = .MessageIdentification
                msgRow.MessageType = "ID15A"
                msgRow.TestIndicator = "0"

                docDS.MESSAGE.AddMESSAGERow(msgRow)

            End With

            ' The header copies most fields by column name through Item, which carries DBNull
            ' across as is instead of going through the typed properties.
            With doc.EDE_Operation(0)
                Dim headerRow As docID15A.HEADERRow
                'header
                headerRow = docDS.HEADER.NewHEADERRow
                ' The local reference number comes from LRN, and the declaration type comes from
                ' DeclarationTypeA; DeclarationTypeB is mapped later to the box 12 field.
                headerRow.ReferenceNumber = .LRN
                headerRow.Item("TypeOfDeclaration") = .Item("DeclarationTypeA")
                headerRow.Item("CountryOfDestinationCode") = .Item("CountryOfDestinationCode")

                ' A location value that is exactly 10 characters after trimming and starts with GR
                ' is treated as a code: it goes to the code field and its description is looked
                ' up. Any other value is copied straight into the description field, leaving the
                ' code empty.
                If Convert.ToString(.Item("LocationofGoods")).Trim.Length = 10 AndAlso Convert.ToString(.Item("LocationofGoods")).StartsWith("GR") Then
                    headerRow.Item("AgreedLocationOfGoodsCode") = .Item("LocationofGoods")
                    headerRow.Item("AgreedLocationOfGoods") = GetAgreedLocationDescription(.LocationofGoods)
                Else
                    headerRow.Item("AgreedLocationOfGoods") = .Item("LocationofGoods")
                End If
                ' The language tag is computed from whichever description the branch above stored,
                ' so it follows both the looked-up text and the raw text case.
                headerRow.AgreedLocationOfGoodsLNG = CheckLanguage(Convert.ToString(headerRow.Item("AgreedLocationOfGoods")))


                headerRow.Item("CountryOfDispatch") = .Item("CountryOfDispatchCode")
                headerRow.Item("InlandTransportMode") = .Item("InlandTransportMode")
                headerRow.Item("TransportModeAtBorder") = .Item("BorderTransportMode")
                headerRow.IdentityOfMeansOfTransportAtArrival = Convert.ToString(.Item("DepartureVesselName"))
                headerRow.IdentityOfMeansOfTransportAtArrivalLNG = CheckLanguage(Convert.ToString(.Item("DepartureVesselName")))

                headerRow.Item("NationalityOfMeansOfTransportAtArrival") = .Item("DepartureVesselFlag")

                headerRow.Item("IdentityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselName")
                headerRow.IdentityOfMeansOfTransportCrossingBorderLNG = CheckLanguage(Convert.ToString(.Item("BorderVesselName")))

                headerRow.Item("NationalityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselFlag")


                headerRow.Item("TransportModeAtBorder") = .Item("BorderTransportMode")
                ' The Containerized flag becomes the string "1" when true and "0" otherwise.
                headerRow.ContainerisedIndicator = CStr(IIf(ToBoolean(.Item("Containerized")), 1, 0))

                headerRow.TotalNumberOfItems = .TotalItems
                headerRow.TotalNumberOfPackages = .TotalPackages


                ' Gross mass is written only when it is above zero; zero or empty leaves the
                ' header field unset rather than writing 0.
                If ToDecimal(.Item("TotalGrossMass")) > 0 Then
                    headerRow.TotalGrossMass = FormatNumeric(.TotalGrossMass)
                End If

                headerRow.DeclarationDate = .DeclarationDate.ToString("yyyyMMdd")
                headerRow.Item("DeclarationPlace") = .Item("DeclarationPlace")
                headerRow.DeclarationPlaceLNG = CheckLanguage(Convert.ToString(.Item("DeclarationPlace")))
                headerRow.Item("SpecificCircumstanceIndicator") = .Item("SpecificCircumstanceIndicator")
                headerRow.Item("TransportCharges") = .Item("TransportChargesPaymentType")
                headerRow.Item("CommercialReferenceNumber") = .Item("CommercialReference")
                headerRow.Item("TypeOfDeclarationBox12") = .Item("DeclarationTypeB")
                headerRow.Item("ManualEntryNumber") = .Item("ManualEntryNumber")
                headerRow.Item("ManualEntryYear") = .Item("ManualEntryYear")
                ' Invoice and bank details are joined with a space, and RTrim drops the trailing
                ' space when the bank part is empty.
                headerRow.Item("FinancialDetails") = RTrim(Convert.ToString(.Item("InvoiceDetails")) & " " & Convert.ToString(.Item("BankDetails")))
                headerRow.Item("PlaceOfLoading") = .Item("PlaceOfLoading")


                ' The payment method comes from the operation key when present. Otherwise the
                ' PaymentTerm of the first EDE_TaxCharges row is used, and the field stays unset
                ' when there are no tax rows or that term is empty.
                If Not (IsEmpty(.Item("MethodOfPaymentKey"))) Then
                    headerRow.Item("MethodOfPayment") = .Item("MethodOfPaymentKey")
                Else
                    If (doc.EDE_TaxCharges.Rows.Count > 0) Then

                        If Not (IsEmpty(doc.EDE_TaxCharges.Rows(0)("PaymentTerm"))) Then
                            headerRow.Item("MethodOfPayment") = doc.EDE_TaxCharges.Rows(0)("PaymentTerm")
                        End If

                    End If
                End If

                ' The header is added only after all its fields are set, including the payment
                ' fallback above.
                docDS.HEADER.AddHEADERRow(headerRow)
            End With

            ' The declaration-level exporter is taken from the consignor columns of the operation
            ' row.
            With doc.EDE_Operation(0)
                Dim itemRow As docID15A.EXPORTERRow
                itemRow = docDS.EXPORTER.NewEXPORTERRow()

                'exporter info
                itemRow.Item("Name") = .Item("ConsignorName")
                ' Blank or whitespace-only street, postal code and city are replaced with "-", so
                ' these address fields are never left empty.
                itemRow.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorAddressStreet")), "-")
                itemRow.PostalCode = IIf(Convert.ToString(.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorPostalCode")), "-")
                itemRow.City = IIf(Convert.ToString(.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorCityName")), "-")
                If Not (IsEmpty(.Item("ConsignorCountryID"))) Then
                    itemRow.CountryCode = .ConsignorCountryID
                End If
                ' The name-and-address language tag is derived from the consignor name only.
                itemRow.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorName")))

                ' TIN normalisation: when the TIN does not already start with the country code and
                ' its first two characters are digits, the country code is prefixed. For example
                ' TIN "123456789" with country "GR" gives "GR123456789", while "DE12345" keeps its
                ' own letter prefix. An empty country code matches StartsWith, so the TIN is
                ' copied unchanged.
                If Not (IsEmpty(.Item("ConsignorTIN"))) Then
                    If Not Convert.ToString(.Item("ConsignorTIN")).StartsWith(Convert.ToString(.Item("ConsignorCountryID"))) Then
                        If IsNumeric(Convert.ToString(.Item("ConsignorTIN")).Substring(0, 2)) Then
                            itemRow.TIN = Convert.ToString(.Item("ConsignorCountryID")) & .ConsignorTIN
                        Else
                            itemRow.Item("TIN") = .Item("ConsignorTIN")
                        End If
                    Else
                        itemRow.Item("TIN") = .Item("ConsignorTIN")
                    End If
                End If

                ' A TIN of exactly two characters is treated as a bare country prefix: if it is
                ' not numeric and no country code was set, it becomes the country code. In either
                ' case the TIN is then cleared.
                If Convert.ToString(itemRow.Item("TIN")).Length = 2 Then
                    If IsEmpty(itemRow.Item("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(itemRow.Item("TIN"))) Then
                        itemRow.CountryCode = itemRow.TIN
                    End If
                    itemRow.TIN = ""
                End If

                'exporter special mention
                itemRow.Item("SpecialMention") = .Item("ConsignorSpecialMention")


                docDS.EXPORTER.AddEXPORTERRow(itemRow)
            End With

            ' The consignee is built with the same rules as the exporter, using the consignee
            ' columns: "-" for blank address parts, the country prefix added to digit-led TINs,
            ' and two-character TINs moved out.
            With doc.EDE_Operation(0)
                Dim itemRow As docID15A.CONSIGNEERow
                itemRow = docDS.CONSIGNEE.NewCONSIGNEERow()
                'consignee info
                itemRow.Item("Name") = .Item("ConsigneeName")
                itemRow.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeAddressStreet")), "-")
                itemRow.PostalCode = IIf(Convert.ToString(.Item("ConsigneePostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneePostalCode")), "-")
                itemRow.City = IIf(Convert.ToString(.Item("ConsigneeCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeCityName")), "-")

                If Not (IsEmpty(.Item("ConsigneeCountryID"))) Then
                    itemRow.CountryCode = .ConsigneeCountryID
                End If

                itemRow.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeName")))

                ' Same prefixing rule as the exporter: a TIN led by two digits and not starting
                ' with ConsigneeCountryID gets that country code in front.
                If Not (IsEmpty(.Item("ConsigneeTIN"))) Then
                    If Not Convert.ToString(.Item("ConsigneeTIN")).StartsWith(Convert.ToString(.Item("ConsigneeCountryID"))) Then
                        If IsNumeric(Convert.ToString(.Item("ConsigneeTIN")).Substring(0, 2)) Then
                            itemRow.TIN = Convert.ToString(.Item("ConsigneeCountryID")) & .ConsigneeTIN
                        Else
                            itemRow.Item("TIN") = .Item("ConsigneeTIN")
                        End If
                    Else
                        itemRow.Item("TIN") = .Item("ConsigneeTIN")
                    End If
                End If

                ' Two-character consignee TINs are cleared and, when non-numeric and no country is
                ' set, reused as the country code.
                If Convert.ToString(itemRow.Item("TIN")).Length = 2 Then
                    If IsEmpty(itemRow.Item("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(itemRow.Item("TIN"))) Then
                        itemRow.CountryCode = itemRow.TIN
                    End If
                    itemRow.TIN = ""
                End If

                'consignee special mention
                itemRow.Item("SpecialMention") = .Item("ConsigneeSpecialMention")
                docDS.CONSIGNEE.AddCONSIGNEERow(itemRow)
            End With

            ' The import customs office row is created only when a message receiver is present.
            With doc.EDE_Operation(0)
                'import customs office
                If Not IsEmpty(.Item("MsgReceiver")) Then
                    Dim officeRow As docID15A.IMPORTCUSTOMSOFFICERow

                    officeRow = docDS.IMPORTCUSTOMSOFFICE.NewIMPORTCUSTOMSOFFICERow()

                    ' A four-character office code is widened with a fixed prefix, so "1234"
                    ' becomes "GR001234"; codes of any other length are copied unchanged.
                    If .MsgReceiver.Length = 4 Then
                        officeRow.ReferenceNumber = "GR00" & .MsgReceiver

                    Else
                        officeRow.ReferenceNumber = .MsgReceiver
                    End If

                    docDS.IMPORTCUSTOMSOFFICE.AddIMPORTCUSTOMSOFFICERow(officeRow)
                End If

            End With

            'entry customs office
            With doc.EDE_Operation(0)

                'departure customs
                If Not IsEmpty(.Item("DepartureCustom")) Then

                    ' The entry office follows the same rule as the import office, but uses
                    ' DepartureCustom and is skipped when that column is empty.
                    Dim officeRow As docID15A.ENTRYCUSTOMSOFFICERow
                    officeRow = docDS.ENTRYCUSTOMSOFFICE.NewENTRYCUSTOMSOFFICERow()

                    ' Four-character codes get the "GR00" prefix; longer or shorter codes are
                    ' stored as given.
                    If .DepartureCustom.Length = 4 Then
                        officeRow.ReferenceNumber = "GR00" & .DepartureCustom
                    Else
                        officeRow.ReferenceNumber = .DepartureCustom
                    End If

                    docDS.ENTRYCUSTOMSOFFICE.AddENTRYCUSTOMSOFFICERow(officeRow)

                End If

            End With

            'goods items
            For Each cargo As docEDE.EDE_CargoesRow In doc.EDE_Cargoes.Select("", "CargoSeqNr ASC", DataViewRowState.CurrentRows)

                ' One goods item is built per cargo row. The Select call sorts by CargoSeqNr and
                ' skips deleted rows, so item order follows the sequence number, not insertion
                ' order.
                Dim itemRow As docID15A.GOODSITEMRow = docDS.GOODSITEM.NewGOODSITEMRow

                With cargo

                    itemRow.ItemNumber = .CargoSeqNr
                    ' Marks and numbers, when present, are placed before the description,
                    ' separated by a space. Line breaks in either part are flattened to spaces.
                    If Convert.ToString(.Item("MarksAndNumbers")).Trim.Length > 0 Then
                        itemRow.GoodsDescription = Convert.ToString(.Item("MarksAndNumbers")).Replace(vbCrLf, " ") & " " & Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    Else
                        itemRow.GoodsDescription = Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    End If
                    ' The combined description is cut to its first 280 characters; the length test
                    ' uses the trimmed text while the cut is applied to the untrimmed text.
                    If itemRow.GoodsDescription.Trim.Length > 280 Then
                        itemRow.GoodsDescription = itemRow.GoodsDescription.Substring(0, 280)
                    End If

                    ' The language tag is computed after truncation, so it reflects the text
                    ' actually sent.
                    itemRow.GoodsDescriptionLNG = CheckLanguage(Convert.ToString(itemRow.Item("GoodsDescription")))

                    ' Gross mass, net mass, statistical value and supplementary units are each
                    ' written only when above zero, leaving the field unset otherwise.
                    If ToDecimal(.Item("GrossMass")) > 0 Then
                        itemRow.GrossMass = FormatNumeric(.GrossMass)
                    End If

                    If ToDecimal(.Item("NetMass")) > 0 Then
                        itemRow.NetMass = FormatNumeric(.NetMass)
                    End If

                    itemRow.Item("TransportCharges") = .Item("TransportChargesPaymentType")
                    ' Both the requested and the previous procedure keys are copied; the warehouse
                    ' block further down tests either of them.
                    itemRow.ProcedureRequested = .CustomsProcedureKey
                    itemRow.PreviousProcedure = .OldCustomsProcedureKey
                    itemRow.Item("NationalProcedure") = .Item("Code37bKey")

                    ' Statistical value currency is fixed to EUR, and it is set only together with
                    ' a positive amount.
                    If ToDecimal(.Item("StatisticalValue")) > 0 Then
                        itemRow.StatisticalValueCurrency = "EUR"
                        itemRow.StatisticalValueAmount = FormatNumeric(.StatisticalValue)
                    End If

                    itemRow.Item("CountryOfOrigin") = .Item("CargoOrigin")


                    If ToDecimal(.Item("SupplementaryUnits")) > 0 Then
                        itemRow.SupplementaryUnits = FormatNumeric(.Item("SupplementaryUnits"))
                    End If

                    itemRow.Item("CommercialReferenceNumber") = .Item("CommercialReference")
                    itemRow.Item("UNDangerousGoodsCode") = .Item("UNDangerousGoodsCode")
                    itemRow.Item("Quota") = .Item("TarrifQuota")
                    ' Unlike the masses above, product price is formatted and written without a
                    ' positive-value check.
                    itemRow.Item("ProductPrice") = FormatNumeric(.Item("ProductPrice"))
                    itemRow.Item("Preference") = .Item("PreferenceKey")
                    itemRow.Item("EstimateValue") = .Item("Code43")

                End With

                ' The goods item is added to its table before any child row is created, and each
                ' child below is linked to it through its GOODSITEMRow property.
                docDS.GOODSITEM.AddGOODSITEMRow(itemRow)

                'previous administrative references
                For Each prevdocrow As docEDE.EDE_PreviousDocumentsRow In cargo.GetEDE_PreviousDocumentsRows

                    ' Each previous document of this cargo becomes one reference row. Category,
                    ' type and reference are always copied, and the further fields depend on which
                    ' branch the category and type key select.
                    With prevdocrow

                        Dim itemPrevDocRow As docID15A.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow = docDS.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                        itemPrevDocRow.Item("PreviousDocumentCategory") = .Item("DocumentType")
                        itemPrevDocRow.Item("PreviousDocumentType") = .Item("DocumentTypeKey")
                        itemPrevDocRow.Item("PreviousDocumentReference") = .Item("DocumentReference")
                        itemPrevDocRow.PreviousDocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))

                        'forMRN discard
                        If Convert.ToString(.Item("DocumentType")) = "X" And Not Convert.ToString(.Item("DocumentTypeKey")) = "337" Then

                            ' This branch handles category X with any key other than 337, and
                            ' copies the declared quantity, article and bill-of-lading number and
                            ' type.
                            itemPrevDocRow.PreviousDocumentQuantity = FormatNumeric(.DeclarationQuantity)
                            itemPrevDocRow.PreviousDocumentItem = .DeclarationArticle
                            itemPrevDocRow.Item("PreviousDocumentBLNumber") = .Item("DeclarationAWB")
                            itemPrevDocRow.Item("PreviousDocumentBLType") = .Item("DeclarationBLType")

                            'credit eoe
                        ElseIf (Convert.ToString(.Item("DocumentType")) = "Y" Or Convert.ToString(.Item("DocumentType")) = "Z") _
                                   And IsIn(Convert.ToString(.Item("DocumentTypeKey")), "IM", "EX", "EU", "CO") _
                                   Or Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) = "337" Then
                            ' VB evaluates And before Or, so this branch takes category Y or Z
                            ' with key IM, EX, EU or CO, or category X with key 337. The article
                            ' has its slashes removed, so "1/2" becomes "12".
                            itemPrevDocRow.Item("PreviousDocumentMRN") = .Item("CreditEDEMRN")
                            itemPrevDocRow.Item("PreviousDocumentItem") = .Item("CreditEDEArticle").ToString.Replace("/", "")

                            If Not IsEmpty(.Item("CreditEDEQuantity")) Then
                                itemPrevDocRow.PreviousDocumentQuantity = FormatNumeric(.CreditEDEQuantity)
                            Else
                                itemPrevDocRow.PreviousDocumentQuantity = FormatNumeric(cargo.NetMass)
                            End If
                            'ADDS SUPP UNITS TO CREDIT EOE ITEMS- ALLAGI STIX 23
                            Dim IsNo As Boolean = False
                            ' Supplementary units are suppressed only when CreditEDESuppUnits is
                            ' numeric and equal to zero. An empty or non-numeric value still
                            ' allows them.
                            If IsNumeric(prevdocrow("CreditEDESuppUnits")) Then
                                If prevdocrow.CreditEDESuppUnits = 0 Then
                                    IsNo = True
                                End If
                            End If

                            ' The cargo's supplementary units are written first, and a positive
                            ' credit value then overwrites them, so the credit value wins when
                            ' both exist.
                            If IsNo = False Then
                                If Not IsEmpty(cargo.Item("SupplementaryUnits")) Then
                                    itemPrevDocRow.Item("PreviousDocumentSupUnits") = FormatNumeric(cargo.Item("SupplementaryUnits"))
                                End If
                                If ToDecimal(prevdocrow.Item("CreditEDESuppUnits")) > 0 Then
                                    itemPrevDocRow.Item("PreviousDocumentSupUnits") = FormatNumeric(prevdocrow.Item("CreditEDESuppUnits"))
                                End If
                            End If

                            ' For the X/337 case only, the packing code of the cargo's first
                            ' package row is copied as the summary declaration package, and only
                            ' when such a row exists.
                            If Convert.ToString(prevdocrow.Item("DocumentType")) = "X" And Convert.ToString(prevdocrow.Item("DocumentTypeKey")) = "337" Then
                                If cargo.GetEDE_PackagesRows.Length > 0 Then
                                    itemPrevDocRow.PreviousDocumentSumDecPac = cargo.GetEDE_PackagesRows()(0).PackingCode
                                End If
                            End If

                            ' TR to EU DOCS 
                        ElseIf Convert.ToString(.Item("DocumentType")) = "Z" And IsIn(Convert.ToString(.Item("DocumentTypeKey")), "820", "821", "822", "952") Then

                            ' Category Z with key 820, 821, 822 or 952 takes the T1 MRN and
                            ' article instead of the credit fields.
                            itemPrevDocRow.PreviousDocumentMRN = .T1MRN
                            itemPrevDocRow.PreviousDocumentItem = .T1Article

                            ' For keys 821 and 952 the cargo net mass is written first, and a
                            ' non-empty CreditEDEQuantity then replaces it.
                            If IsIn(Convert.ToString(.Item("DocumentTypeKey")), "821", "952") Then
                                itemPrevDocRow.PreviousDocumentQuantity = FormatNumeric(cargo.Item("NetMass"))
                            End If

                            If Not IsEmpty(.Item("CreditEDEQuantity")) Then
                                itemPrevDocRow.PreviousDocumentQuantity = FormatNumeric(.CreditEDEQuantity)
                            End If

                        End If

                        ' Item number and goods item link are set for every reference row,
                        ' whichever branch ran, including combinations that matched no branch.
                        itemPrevDocRow.ItemNumber = .CargoSeqNr
                        itemPrevDocRow.GOODSITEMRow = itemRow

                        itemPrevDocRow.GOODSITEMRow = itemRow

                        docDS.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(itemPrevDocRow)
                    End With

                Next

                'certificate row
                For Each certrow As docEDE.EDE_CertificatesRow In cargo.GetEDE_CertificatesRows
                    ' Each certificate becomes a produced-document row linked to the current goods
                    ' item.
                    With certrow
                        Dim itemCertRow As docID15A.GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow = docDS.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow

                        itemCertRow.DocumentType = .DocumentType
                        itemCertRow.GOODSITEMRow = itemRow
                        ' An empty certificate reference is replaced with "x", but the language
                        ' tag below is computed from the original, possibly empty, reference.
                        If IsEmpty(.Item("DocumentReference")) Then
                            itemCertRow.Item("DocumentReference") = "x"
                        Else
                            itemCertRow.Item("DocumentReference") = .Item("DocumentReference")
                        End If
                        itemCertRow.DocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))

                        docDS.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(itemCertRow)
                    End With
                Next

                'special mentions row
                For Each specrow As docEDE.EDE_SpecialMentionsRow In cargo.GetEDE_SpecialMentionsRows

                    ' Each special mention keeps its code and free text, with a language tag
                    ' computed from the text.
                    With specrow
                        Dim itemSpecRow As docID15A.GOODS_SPECIALMENTIONSRow = docDS.GOODS_SPECIALMENTIONS.NewGOODS_SPECIALMENTIONSRow

                        itemSpecRow.GOODSITEMRow = itemRow
                        itemSpecRow.AdditionalInformationCoded = .SpecialMentionCode
                        itemSpecRow.Item("Text") = .Item("AdditionalInformation")
                        itemSpecRow.TextLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))

                        docDS.GOODS_SPECIALMENTIONS.AddGOODS_SPECIALMENTIONSRow(itemSpecRow)
                    End With

                Next

                'guarantees row
                For Each guarantee As docEDE.EDE_GuaranteesRow In cargo.GetEDE_GuaranteesRows

                    ' Each guarantee keeps its GRN and a formatted guarantee value.
                    With guarantee
                        Dim itemGrn As docID15A.GOODS_GUARANTEESRow = docDS.GOODS_GUARANTEES.NewGOODS_GUARANTEESRow

                        itemGrn.GOODSITEMRow = itemRow
                        itemGrn.GRN = .GRN
                        itemGrn.GuaranteeValue = FormatNumeric(.Item("GuaranteeValue"))

                        docDS.GOODS_GUARANTEES.AddGOODS_GUARANTEESRow(itemGrn)
                    End With
                Next

                'goods exporter
                If Convert.ToString(doc.EDE_Operation(0).Item("ConsignorSpecialMention")) = "00200" Then
                    ' Goods-level exporter rows are made only when the operation's consignor
                    ' special mention is "00200" and this cargo carries its own consignor TIN; the
                    ' party data then comes from the cargo row, not from the operation row.
                    If Not IsEmpty(cargo.Item("ConsignorTIN")) Then
                        With cargo
                            Dim itemExp As docID15A.GOODS_EXPORTERRow = docDS.GOODS_EXPORTER.NewGOODS_EXPORTERRow
                            itemExp.GOODSITEMRow = itemRow
                            itemExp.Item("Name") = .Item("ConsignorName")
                            itemExp.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorAddressStreet")), "-")
                            itemExp.PostalCode = IIf(Convert.ToString(.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorPostalCode")), "-")
                            itemExp.City = IIf(Convert.ToString(.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorCityName")), "-")
                            itemExp.CountryCode = .ConsignorCountryID
                            itemExp.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorName")))

                            ' A nine-character cargo consignor TIN gets "GR" in front, so
                            ' "123456789" becomes "GR123456789". Any other length is copied
                            ' unchanged.
                            If Convert.ToString(.Item("ConsignorTIN")).Length = 9 Then
                                itemExp.TIN = "GR" & .ConsignorTIN
                            Else
                                itemExp.Item("TIN") = .Item("ConsignorTIN")
                            End If

                            docDS.GOODS_EXPORTER.AddGOODS_EXPORTERRow(itemExp)
                        End With
                    End If
                End If

                'goods consignee
                If Convert.ToString(doc.EDE_Operation(0).Item("ConsigneeSpecialMention")) = "00200" Then
                    ' Goods-level consignee rows need the operation's consignee special mention to
                    ' be "00200" and a consignee name on the cargo; the TIN is copied without any
                    ' prefixing.
                    If Not IsEmpty(cargo.Item("ConsigneeName")) Then
                        With cargo

                            Dim itemCons As docID15A.GOODS_CONSIGNEERow = docDS.GOODS_CONSIGNEE.NewGOODS_CONSIGNEERow
                            itemCons.GOODSITEMRow = itemRow
                            itemCons.Item("Name") = .Item("ConsigneeName")
                            itemCons.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeAddressStreet")), "-")
                            itemCons.PostalCode = IIf(Convert.ToString(.Item("ConsigneePostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneePostalCode")), "-")
                            itemCons.City = IIf(Convert.ToString(.Item("ConsigneeCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeCityName")), "-")
                            itemCons.CountryCode = .ConsigneeCountryID
                            itemCons.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeName")))
                            itemCons.Item("TIN") = .Item("ConsigneeTIN")

                            docDS.GOODS_CONSIGNEE.AddGOODS_CONSIGNEERow(itemCons)

                        End With
                    End If
                End If

                With cargo

                    'goods commodity row
                    If ToString(.Item("Taric")).Trim.Length > 0 Then

                        ' The commodity row is built only for a non-blank Taric value; after dots
                        ' are removed, the code below expects at least 10 characters.
                        Dim itemComm As docID15A.GOODS_COMMODITYRow = docDS.GOODS_COMMODITY.NewGOODS_COMMODITYRow

                        itemComm.GOODSITEMRow = itemRow
                        ' Digits 1–8 of the dot-free code form the combined nomenclature and
                        ' digits 9–10 the TARIC code. For example "8703.23.19.90" becomes
                        ' "8703231990", which gives "87032319" and "90".
                        itemComm.CombinedNomenclature = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(0, 8)
                        itemComm.TARICCode = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(8, 2)

                        ' Additional codes come from TaricB without dots or, when that is empty,
                        ' from whatever follows the first 10 digits of Taric.
                        Dim addCodes As String = Convert.ToString(.Item("TaricB")).Replace(".", "")

                        ' This fallback runs only when TaricB is empty, so a non-empty TaricB
                        ' fully replaces any extra Taric digits.
                        If addCodes.Length <= 0 Then
                            addCodes = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(10)
                        End If

                        ' The additional codes are read in four-character slots: the first and
                        ' second TARIC codes default to "0000", and the national code defaults to
                        ' "1000". For example, empty codes give "0000", "0000" and "1000", while
                        ' eight characters fill both TARIC slots and leave the national default.
                        If addCodes.Length >= 4 Then
                            itemComm.TARICFirstAdditionalCode = addCodes.Substring(0, 4)
                        Else
                            itemComm.TARICFirstAdditionalCode = "0000"
                        End If

                        If addCodes.Length >= 8 Then
                            itemComm.TARICSecondAdditionalCode = addCodes.Substring(4, 4)
                        Else
                            itemComm.TARICSecondAdditionalCode = "0000"
                        End If

                        If addCodes.Length >= 12 Then
                            itemComm.NationalAdditionalCode = addCodes.Substring(8, 4)
                        Else
                            itemComm.NationalAdditionalCode = "1000"
                        End If

                        docDS.GOODS_COMMODITY.AddGOODS_COMMODITYRow(itemComm)

                    End If

                End With

                'goods taxes row
                For Each taxrow As docEDE.EDE_TaxChargesRow In cargo.GetEDE_TaxChargesRows()

                    ' Tax rows with IDs 800, 824 and 816 are not sent as taxes. They are turned
                    ' into supplementary unit rows, and every other ID becomes a GOODS_TAXES row.
                    If taxrow.TaxID <> "800" And taxrow.TaxID <> "824" And taxrow.TaxID <> "816" Then

                        With taxrow
                            Dim itemTax As docID15A.GOODS_TAXESRow = docDS.GOODS_TAXES.NewGOODS_TAXESRow
                            itemTax.GOODSITEMRow = itemRow
                            itemTax.TypeOfTax = .TaxID
                            itemTax.TaxBase = FormatNumeric(.Item("TaxBaseValue"))
                            itemTax.RateOfTax = FormatNumeric(.Item("TaxFactor"))
                            itemTax.AmountOfTax = FormatNumeric(.Item("TaxNetValue"))
                            itemTax.Item("MethodOfPayment") = .Item("PaymentTerm")

                            docDS.GOODS_TAXES.AddGOODS_TAXESRow(itemTax)
                        End With

                    Else
                        'goods suunits row
                        Dim itemSup As docID15A.Goods_SupUnitsRow = docDS.Goods_SupUnits.NewGoods_SupUnitsRow
                        ' For these rerouted IDs the tax ID becomes the unit key and TaxNetValue
                        ' becomes the unit value.
                        itemSup.GOODSITEMRow = itemRow
                        itemSup.SupUnitKey = taxrow.TaxID
                        itemSup.SupUnitValue = FormatNumeric(taxrow.Item("TaxNetValue"))

                        docDS.Goods_SupUnits.AddGoods_SupUnitsRow(itemSup)
                    End If


                Next

                'goods containers row
                For Each controw As docEDE.EDE_ContainersRow In cargo.GetEDE_ContainersRows

                    ' Each container number of the cargo becomes one container row under the
                    ' current goods item.
                    With controw
                        Dim itemCont As docID15A.GOODS_CONTAINERSRow = docDS.GOODS_CONTAINERS.NewGOODS_CONTAINERSRow
                        itemCont.GOODSITEMRow = itemRow
                        itemCont.ContainerNumber = .ContainerNo
                        docDS.GOODS_CONTAINERS.AddGOODS_CONTAINERSRow(itemCont)
                    End With

                Next

                'goods suunits row
                For Each supunrow As docEDE.EDE_SupUnitsRow In cargo.GetEDE_SupUnitsRows

                    ' Explicit supplementary units are added to the same Goods_SupUnits table as
                    ' the rerouted tax rows, so an item can hold rows from both sources.
                    With supunrow
                        Dim itemSup As docID15A.Goods_SupUnitsRow = docDS.Goods_SupUnits.NewGoods_SupUnitsRow
                        itemSup.GOODSITEMRow = itemRow
                        itemSup.SupUnitKey = .SupUnitKey
                        itemSup.SupUnitValue = FormatNumeric(.SupUnitQty)

                        docDS.Goods_SupUnits.AddGoods_SupUnitsRow(itemSup)
                    End With

                Next

                ' goods packages
                For Each packrow As docEDE.EDE_PackagesRow In cargo.GetEDE_PackagesRows()

                    ' Each package row is linked to the goods item, with its kind taken from the
                    ' packing code.
                    With packrow
                        Dim itemPack As docID15A.GOODS_PACKAGESRow = docDS.GOODS_PACKAGES.NewGOODS_PACKAGESRow
                        itemPack.GOODSITEMRow = itemRow

                        ' Empty marks are replaced with a fixed placeholder text, and its language
                        ' tag is computed from whichever text was stored.
                        If IsEmpty(.Item("MarksAndNumbers")) Then
                            itemPack.MarksAndNumberOfPackages = "ΧΩΡΙΣ ΣΗΜΑΝΣΗ"
                        Else
                            itemPack.MarksAndNumberOfPackages = .MarksAndNumbers
                        End If
                        itemPack.MarksAndNumberOfPackagesLNG = CheckLanguage(itemPack.MarksAndNumberOfPackages)

                        itemPack.KindOfPackages = .PackingCode

                        ' The quantity goes to packages, pieces or neither, depending on
                        ' what the packing code allows.
                        If AllowNumberOfPackages(Convert.ToString(.Item("PackingCode"))) Then
                            ' Quantity is written as number of packages, number of pieces, both or
                            ' neither, depending on what the two helper checks return for the
                            ' packing code.
                            itemPack.NumberOfPackages = ToInteger(.Item("Quantity"))
                        End If

                        If AllowNumberOfPieces(Convert.ToString(.Item("PackingCode"))) Then
                            itemPack.NumberOfPieces = ToInteger(.Item("Quantity"))
                        End If

                        docDS.GOODS_PACKAGES.AddGOODS_PACKAGESRow(itemPack)
                    End With

                Next

                'goods vehicles
                For Each vehrow As docEDE.EDE_VehiclesRow In cargo.GetEDE_VehiclesRows()

                    ' A vehicle row is added only when EngineID is present; a vehicle without an
                    ' engine ID produces no row at all.
                    With vehrow
                        Dim itemVehi As docID15A.Goods_VehiclesRow = docDS.Goods_Vehicles.NewGoods_VehiclesRow
                        itemVehi.GOODSITEMRow = itemRow
                        itemVehi.ItemNumber = cargo.CargoSeqNr

                        ' For Taric codes starting with 8711 only the engine ID and item number
                        ' are stored, and the remaining vehicle fields are skipped.
                        If Not IsEmpty(.Item("EngineID")) Then
                            itemVehi.Item("EngineID") = .Item("EngineID")

                            If Not cargo.Taric.StartsWith("8711") Then

                                itemVehi.Item("EngineType") = .Item("EngineType")
                                If IsEmpty(.Item("FuelType")) Then
                                    itemVehi.Item("FuelType") = "-"
                                Else
                                    itemVehi.Item("FuelType") = .Item("FuelType")
                                End If
                                itemVehi.Item("CC") = .Item("CC")
                                ' IsNew is written as "0" when the flag is true and "1" otherwise.
                                itemVehi.Item("IsNew") = CStr(IIf(ToBoolean(.Item("IsNew")), 0, 1))
                                itemVehi.Item("Model") = .Item("Model")
                                itemVehi.Item("ModelYear") = .Item("ModelYear")
                                itemVehi.Item("VehicleType") = .Item("VehicleTypeKey")
                                ' When ImportedDate is empty but a model year exists, the first of
                                ' January of that model year is used, in yyyyMMdd form.
                                If Not IsEmpty(.Item("ImportedDate")) Then
                                    itemVehi.Item("ImportedDate") = CDate(.Item("ImportedDate")).ToString("yyyyMMdd")
                                Else
                                    If Not IsEmpty(itemVehi.Item("ModelYear")) Then
                                        itemVehi.Item("ImportedDate") = New Date(CInt(itemVehi.Item("ModelYear")), 1, 1).ToString("yyyyMMdd")
                                    End If
                                End If

                                If Not IsEmpty(.Item("ModelDate")) Then
                                    itemVehi.Item("ModelDate") = CDate(.Item("ModelDate")).ToString("yyyyMMdd")
                                End If
                                itemVehi.Item("VehicleFactoryType") = .Item("VehicleFactoryType")
                            End If

                            docDS.Goods_Vehicles.AddGoods_VehiclesRow(itemVehi)
                        End If
                    End With
                Next

                'goods warehouse
                If IsIn(cargo.CustomsProcedureKey, "71", "76", "77", "78") Or IsIn(cargo.OldCustomsProcedureKey, "71", "76", "77", "78") Then
                    ' A warehouse row is written only when the current or previous procedure key
                    ' is 71, 76, 77 or 78 and a warehouse type is set.
                    If Not IsEmpty(cargo.Item("SavingWarehouseType")) Then


                        ' The warehouse identification is taken from the license in one of three
                        ' ways, and the chosen value is stored on the same row.
                        With cargo
                            'prepare warehouse record
                            Dim itemWh As docID15A.Goods_WarehouseRow = docDS.Goods_Warehouse.NewGoods_WarehouseRow
                            ' The warehouse type and authorisation country are copied as given,
                            ' whichever identification branch follows.
                            itemWh.WarehouseType = .SavingWarehouseType
                            itemWh.Item("AuthorizationCountry") = .Item("SavingWarehouseCountry")

                            ' A license longer than 13 characters after trimming is taken as a
                            ' complete identification and stored unchanged.
                            If Convert.ToString(.Item("SavingWarehouseLicense")).Trim.Length > 13 Then

                                itemWh.Item("WarehouseIdentification") = Convert.ToString(.Item("SavingWarehouseLicense"))

                            Else

                                ' A shorter license is also stored unchanged when the license date
                                ' or customs region is missing, or when the warehouse type is not
                                ' A to F.
                                If IsEmpty(.Item("TaxDepositLicenseDate")) OrElse IsEmpty(.Item("SavingWarehouseCustomsRegion")) OrElse
                                   Not IsIn(Convert.ToString(.Item("SavingWarehouseType")), "A", "B", "C", "D", "E", "F") Then

                                    itemWh.Item("WarehouseIdentification") = .Item("SavingWarehouseLicense")

                                Else

                                    ' Otherwise the identification is assembled as two-digit
                                    ' license year, then "GR0000", then region, then "CW", then
                                    ' type, then the license left-padded with zeros to five
                                    ' characters. For example region "05", type "A" and license
                                    ' "123" give yy + "GR000005CWA00123".
                                    Dim strLicence As String = _
                                    .TaxDepositLicenseDate.ToString("yy") & "GR0000" & _
                                    Convert.ToString(.Item("SavingWarehouseCustomsRegion")) & "CW" & _
                                    .SavingWarehouseType & StrDup(5 - Len(Convert.ToString(.Item("SavingWarehouseLicense"))), "0"c) & Convert.ToString(.Item("SavingWarehouseLicense"))


                                    itemWh.Item("WarehouseIdentification") = strLicence

                                End If
                            End If

                            ' The warehouse row is linked to the goods item just before it is
                            ' added.
                            itemWh.GOODSITEMRow = itemRow
                            docDS.Goods_Warehouse.AddGoods_WarehouseRow(itemWh)

                        End With


                    End If
                End If

                'goods postpone row
                If Not IsEmpty(cargo.Item("DeferredPaymentID")) Then

                    ' Postponement is keyed on DeferredPaymentID being present, but the code
                    ' stored is DeferredPaymentKey.
                    Dim itemPostpone As docID15A.GOODS_POSTPONERow = docDS.GOODS_POSTPONE.NewGOODS_POSTPONERow
                    itemPostpone.GOODSITEMRow = itemRow
                    itemPostpone.PostponeCode = cargo.DeferredPaymentKey
                    itemPostpone.ItemNumber = cargo.CargoSeqNr

                    docDS.GOODS_POSTPONE.AddGOODS_POSTPONERow(itemPostpone)

                End If

                'goods relief row
                If Not IsEmpty(cargo.Item("Code44aKey")) AndAlso Not IsEmpty(cargo.Item("Code44bKey")) Then

                    ' Relief rows need both the 44a and 44b keys; RevertAteleia turns the pair
                    ' into the single relief code.
                    Dim itemRelief As docID15A.GOODS_ReliefRow = docDS.GOODS_Relief.NewGOODS_ReliefRow
                    itemRelief.GOODSITEMRow = itemRow
                    itemRelief.ReliefCode = RevertAteleia(cargo.Code44aKey, cargo.Code44bKey)
                    itemRelief.ItemNumber = cargo.CargoSeqNr
                    docDS.GOODS_Relief.AddGOODS_ReliefRow(itemRelief)

                End If

            Next

            'routing
            For Each rour As docEDE.EDE_RoutingRow In doc.EDE_Routing.Select("", "", DataViewRowState.CurrentRows)

                ' Each current routing row gives one itinerary country. The Select call uses no
                ' sort, so the table's own row order is kept.
                With rour
                    Dim itemRout As docID15A.ITINERARYRow = docDS.ITINERARY.NewITINERARYRow
                    itemRout.CountryOfRoutingCode = .CountryID
                    docDS.ITINERARY.AddITINERARYRow(itemRout)
                End With

            Next


            'declarant
            With doc.EDE_Operation(0)
                ' The declarant row is built from the operation's broker fields.
                Dim itemDecl As docID15A.DECLARANTRow = docDS.DECLARANT.NewDECLARANTRow
                ' When BrokerType is not 1, the message sender and broker address fill the
                ' declarant, with the country fixed to "GR".
                If Not (ToInteger(.Item("BrokerType")) = 1) Then

                    itemDecl.Item("Name") = .Item("MsgSender")
                    itemDecl.Item("StreetAndNumber") = .Item("BrokerAddress")
                    itemDecl.Item("CountryCode") = "GR"

                    ' A nine-character broker TIN gets "GR" in front, and any other length is
                    ' copied as is.
                    If Convert.ToString(.Item("BrokerTIN")).Length = 9 Then
                        itemDecl.Item("TIN") = "GR" & .BrokerTIN
                    Else
                        itemDecl.Item("TIN") = .Item("BrokerTIN")
                    End If

                    itemDecl.NADLNG = CheckLanguage(Convert.ToString(itemDecl.Item("Name")))

                Else
                    ' BrokerType 1 leaves name, country and language as empty strings instead of
                    ' unset, and no TIN is written.
                    itemDecl.Item("Name") = ""
                    itemDecl.Item("CountryCode") = ""
                    itemDecl.NADLNG = ""

                End If

                ' The broker special mention is copied in both cases.
                itemDecl.Item("SpecialMention") = .Item("BrokerSpecialMention")
                docDS.DECLARANT.AddDECLARANTRow(itemDecl)


            End With

            'terms
            With doc.EDE_Operation(0)
                ' Terms are written only when delivery terms exist.
                If Not IsEmpty(.Item("DeliveryTerms")) Then
                    Dim itemTerm As docID15A.TERMSRow = docDS.TERMS.NewTERMSRow
                    itemTerm.IncotermCode = .DeliveryTerms

                    ' The terms description falls back to GetTOSDescription for the incoterm when
                    ' no description is given.
                    If IsEmpty(.Item("DeliveryTermsDescription")) Then
                        itemTerm.ComplementOfInfo = GetTOSDescription(.DeliveryTerms)
                    Else
                        itemTerm.Item("ComplementOfInfo") = .Item("DeliveryTermsDescription")
                    End If

                    itemTerm.ComplementOfInfoLNG = CheckLanguage(Convert.ToString(itemTerm.Item("ComplementOfInfo")))

                    ' The complementary code defaults to "1" when the operation has none.
                    If Not IsEmpty(doc.EDE_Operation(0).Item("ComplementaryCode")) Then
                        itemTerm.ComplementaryCode = doc.EDE_Operation(0).ComplementaryCode
                    Else
                        itemTerm.ComplementaryCode = "1"
                    End If

                    docDS.TERMS.AddTERMSRow(itemTerm)
                End If
            End With

            'transaction
            With doc.EDE_Operation(0)
                ' A transaction row is made only for a positive invoiced amount; zero or empty
                ' omits the whole section.
                If ToDecimal(.Item("CurrencyAmount")) > 0 Then

                    Dim itemTrans As docID15A.TRANSACTIONRow = docDS.TRANSACTION.NewTRANSACTIONRow

                    itemTrans.Currency = .CurrencyID
                    itemTrans.TotalAmountInvoiced = FormatNumeric(.CurrencyAmount)

                    ' A missing exchange rate becomes 1, and a given rate is rounded to five
                    ' decimals before formatting.
                    If IsEmpty(.Item("CurrencyRate")) Then
                        itemTrans.ExchangeRate = 1
                    Else
                        itemTrans.ExchangeRate = FormatNumeric(Math.Round(.CurrencyRate, 5))
                    End If

                    itemTrans.Item("NatureOfTransactionCode") = .Item("CommercialType")

                    docDS.TRANSACTION.AddTRANSACTIONRow(itemTrans)

                End If
            End With

            'representative
            Dim represRow As docID15A.REPRESENATIVERow = docDS.REPRESENATIVE.NewREPRESENATIVERow
            ' The representative row is added unconditionally, carrying BrokerType as its status
            ' code.
            represRow.RepresentativeStatusCode = doc.EDE_Operation(0).BrokerType
            docDS.REPRESENATIVE.AddREPRESENATIVERow(represRow)


            ' A row with errors anywhere in the dataset makes the whole conversion return Nothing.
            If Not docDS.HasErrors Then
                Return docDS
            Else
                Return Nothing
            End If

        Catch ex As Exception

            ' Any exception shows its message and stack trace in a modal feedback dialog, together
            ' with AsciiFilePath, and blocks until the dialog is closed.
            Dim fb As New frmFeedBack
            fb.Init(ex.Message & vbNewLine & ex.StackTrace, Nothing, Me.AsciiFilePath, "")
            fb.ShowDialog()

            ' After the dialog closes the function returns Nothing, so the caller gets the same
            ' result as for a dataset with errors.
            Return Nothing
        End Try

    End Function


#End Region


End Class
