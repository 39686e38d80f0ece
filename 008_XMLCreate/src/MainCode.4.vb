' Converts the first operation of a docEDE declaration dataset, with its cargo lines, into a new
' docIA15A message dataset, one table row at a time. Message, header, exporter and consignee rows
' come first, then the optional import and entry customs office rows, all from the same
' EDE_Operation(0) row. Each cargo line, in CargoSeqNr order, then yields a GOODSITEM row, and
' every child row built for it is attached to that row through its GOODSITEMRow relation. The
' declarant and representative rows are added last. Any exception is shown to the user in a
' feedback dialog, and the function then returns Nothing.
Option Strict Off
Option Explicit On
Imports System.Security.Cryptography.X509Certificates
Imports Microsoft.Web.Services3
Imports Microsoft.Web.Services3.Addressing

Partial Public Class MainCode

    ''' <summary>
    ''' Returns the filled docIA15A, or Nothing when the dataset reports row errors or any step
    ''' throws, so callers must handle Nothing.
    ''' </summary>
    Private Function ConvertEdeToDocIA15A(ByVal doc As docEDE) As docIA15A
        Try
            ' xarakthristika ths e-mail pou apostelletai
            Dim docMsg As New docIA15A
            ' Only the first EDE_Operation row is read; an input with no operation row throws here
            ' and ends in the Catch block.
            With doc.EDE_Operation(0)
                Dim rowMsg As docIA15A.MESSAGERow
                rowMsg = docMsg.MESSAGE.NewMESSAGERow
                rowMsg.MessageSender = .MsgSender
                rowMsg.MessageRecipient = .MsgReceiver
                ' MsgDateTime must convert with CDate; a time of 14:05 becomes "1405", and the
                ' date part is written as two-digit year, month and day.
                rowMsg.TimeOfPreparation = CDate(.MsgDateTime).ToString("HHmm")
                rowMsg.DateOfPreparation = CDate(.MsgDateTime).ToString("yyMMdd")
                rowMsg.MessageIdentification = .MessageIdentification
                ' The correlation identifier is given the same value as the message
                ' identification.
                rowMsg.CorrelationIdentifier = .MessageIdentification
                rowMsg.MessageType = "IA15A"
                rowMsg.TestIndicator = "0"
                docMsg.MESSAGE.AddMESSAGERow(rowMsg)
            End With
            With doc.EDE_Operation(0)
                Dim rowHeader As docIA15A.HEADERRow
                rowHeader = docMsg.HEADER.NewHEADERRow
                rowHeader.ReferenceNumber = .LRN
                ' Values read through Item are copied as raw column values, so empty input stays
                ' empty; typed properties such as LRN, TotalItems and TotalPackages are read
                ' directly and must hold a value.
                rowHeader("TypeOfDeclaration") = .Item("DeclarationTypeA")
                rowHeader("CountryOfDestinationCode") = .Item("CountryOfDestinationCode")
                ' A location that is exactly 10 characters after trimming and starts with "GR" is
                ' sent as a code plus a looked-up description; any other value goes only into the
                ' free-text field. StartsWith tests the untrimmed value, so a leading space sends
                ' it down the free-text path.
                If Convert.ToString(.Item("LocationofGoods")).Trim.Length = 10 AndAlso Convert.ToString(.Item("LocationofGoods")).StartsWith("GR") Then
                    rowHeader("AgreedLocationOfGoodsCode") = .Item("LocationofGoods")
                    rowHeader("AgreedLocationOfGoods") = GetAgreedLocationDescription(.LocationofGoods)
                Else
                    rowHeader("AgreedLocationOfGoods") = .Item("LocationofGoods")
                End If
                ' The language is taken from whichever free-text value the branch above produced.
                rowHeader.AgreedLocationOfGoodsLNG = CheckLanguage(Convert.ToString(rowHeader("AgreedLocationOfGoods")))
                rowHeader("CountryOfDispatch") = .Item("CountryOfDispatchCode")
                rowHeader("TransportModeAtBorder") = .Item("BorderTransportMode")
                rowHeader("IdentityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselName")
                rowHeader("NationalityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselFlag")
                rowHeader.TotalNumberOfItems = .TotalItems
                rowHeader.TotalNumberOfPackages = .TotalPackages
                ' A total gross mass of zero or less leaves the column unset instead of sending 0.
                If ToDecimal(.Item("TotalGrossMass")) > 0 Then rowHeader("TotalGrossMass") = FormatNumeric(.TotalGrossMass)
                rowHeader.DeclarationDate = CDate(.DeclarationDate).ToString("yyyyMMdd")
                rowHeader("DeclarationPlace") = .Item("DeclarationPlace")
                rowHeader.DeclarationPlaceLNG = CheckLanguage(Convert.ToString(.Item("DeclarationPlace")))
                rowHeader("TypeOfDeclarationBox12") = .Item("DeclarationTypeB")
                rowHeader("ManualEntryNumber") = .Item("ManualEntryNumber")
                rowHeader("ManualEntryYear") = .Item("ManualEntryYear")
                ' The header payment method comes from the first tax charge row in the whole
                ' document, not from a particular cargo line.
                If doc.EDE_TaxCharges.Rows.Count > 0 Then rowHeader("MethodOfPayment") = doc.EDE_TaxCharges(0)("PaymentTerm")
                docMsg.HEADER.AddHEADERRow(rowHeader)
            End With
            With doc.EDE_Operation(0)
                Dim rowExporter As docIA15A.EXPORTERRow
                rowExporter = docMsg.EXPORTER.NewEXPORTERRow
                rowExporter("Name") = .Item("ConsignorName")
                ' Blank street, postal code or city values are replaced with "-" so these fields
                ' are never left empty.
                rowExporter.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorAddressStreet")), "-")
                rowExporter.PostalCode = IIf(Convert.ToString(.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorPostalCode")), "-")
                rowExporter.City = IIf(Convert.ToString(.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorCityName")), "-")
                If Not IsEmpty(.Item("ConsignorCountryID")) Then rowExporter.CountryCode = .ConsignorCountryID
                rowExporter.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorName")))
                If Not IsEmpty(.Item("ConsignorTIN")) Then
                    rowExporter("TIN") = .Item("ConsignorTIN")
                    ' When a TIN is given without a TIN type, the type defaults to "10".
                    If Not IsEmpty(.Item("ConsignorTINType")) Then rowExporter("TinType") = Convert.ToString(.Item("ConsignorTINType")) Else rowExporter.TinType = "10"
                End If
                ' A two-character TIN is never sent as a TIN. For example, TIN "DE" with no
                ' country code moves into CountryCode, while TIN "12", or any TIN when a country
                ' is already set, is just cleared.
                If Convert.ToString(rowExporter("TIN")).Length = 2 Then
                    If IsEmpty(rowExporter("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(rowExporter("TIN"))) Then rowExporter.CountryCode = rowExporter.TIN
                    rowExporter.TIN = ""
                End If
                docMsg.EXPORTER.AddEXPORTERRow(rowExporter)
            End With
            ' stoixeia toy paralhpth
            With doc.EDE_Operation(0)
                Dim rowConsignee As docIA15A.CONSIGNEERow
                rowConsignee = docMsg.CONSIGNEE.NewCONSIGNEERow
                rowConsignee("Name") = .Item("ConsigneeName")
                ' Same blank-to-"-" rule as for the exporter.
                rowConsignee.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeAddressStreet")), "-")
                rowConsignee.PostalCode = IIf(Convert.ToString(.Item("ConsigneePostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneePostalCode")), "-")
                rowConsignee.City = IIf(Convert.ToString(.Item("ConsigneeCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeCityName")), "-")
                If Not IsEmpty(.Item("ConsigneeCountryID")) Then rowConsignee.CountryCode = .ConsigneeCountryID
                rowConsignee.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeName")))
                If Not IsEmpty(.Item("ConsigneeTIN")) Then
                    rowConsignee("TIN") = .Item("ConsigneeTIN")
                    If Not IsEmpty(.Item("ConsigneeTINType")) Then rowConsignee("TinType") = Convert.ToString(.Item("ConsigneeTINType")) Else rowConsignee.TINType = "10" ' GLOBAL TAXPAYER NUMBER - GTN
                End If
                ' Same two-character TIN handling as for the exporter.
                If Convert.ToString(rowConsignee("TIN")).Length = 2 Then
                    If IsEmpty(rowConsignee("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(rowConsignee("TIN"))) Then rowConsignee.CountryCode = rowConsignee.TIN
                    rowConsignee.TIN = ""
                End If
                docMsg.CONSIGNEE.AddCONSIGNEERow(rowConsignee)
            End With
            'stoixeia toy teliknou proormoy topothetisis emporeymatwn
            With doc.EDE_Operation(0)
                ' The import customs office row is added only when MsgReceiver has a value.
                If Not IsEmpty(.Item("MsgReceiver")) Then
                    Dim rowIco As docIA15A.IMPORTCUSTOMSOFFICERow
                    rowIco = docMsg.IMPORTCUSTOMSOFFICE.NewIMPORTCUSTOMSOFFICERow
                    ' A four-character value gets the "GR00" prefix, so "ABCD" becomes "GR00ABCD";
                    ' values of any other length are used as they are.
                    If .MsgReceiver.Length = 4 Then rowIco.ReferenceNumber = "GR00" & .MsgReceiver Else rowIco.ReferenceNumber = .MsgReceiver
                    docMsg.IMPORTCUSTOMSOFFICE.AddIMPORTCUSTOMSOFFICERow(rowIco)
                End If
            End With
            With doc.EDE_Operation(0)
                ' The entry office row is built from DepartureCustom with the same four-character
                ' prefix rule, and only when that column has a value.
                If Not IsEmpty(.Item("DepartureCustom")) Then
                    Dim rowEco As docIA15A.ENTRYCUSTOMSOFFICERow
                    rowEco = docMsg.ENTRYCUSTOMSOFFICE.NewENTRYCUSTOMSOFFICERow
                    If .DepartureCustom.Length = 4 Then rowEco.ReferenceNumber = "GR00" & .DepartureCustom Else rowEco.ReferenceNumber = .DepartureCustom
                    docMsg.ENTRYCUSTOMSOFFICE.AddENTRYCUSTOMSOFFICERow(rowEco)
                End If
            End With
            'Goods Item block
            For Each rowCargo As docEDE.EDE_CargoesRow In doc.EDE_Cargoes.Select("", "CargoSeqNr ASC", DataViewRowState.CurrentRows)
                ' Cargo rows arrive sorted by CargoSeqNr ascending, so goods items are added in
                ' sequence order, and each item number is taken from that sequence number.
                Dim rowGoodsItem As docIA15A.GOODSITEMRow
                rowGoodsItem = docMsg.GOODSITEM.NewGOODSITEMRow
                rowGoodsItem.ItemNumber = rowCargo.CargoSeqNr
                If Convert.ToString(rowCargo("MarksAndNumbers")).Trim.Length > 0 Then
                    ' When marks are present they come before the description, joined by a space,
                    ' and line breaks in both become spaces.
                    rowGoodsItem.GoodsDescription = Convert.ToString(rowCargo("MarksAndNumbers")).Replace(vbCrLf, " ") & " " & Convert.ToString(rowCargo("Description")).Replace(vbCrLf, " ")
                Else
                    rowGoodsItem.GoodsDescription = Convert.ToString(rowCargo("Description")).Replace(vbCrLf, " ")
                End If
                ' Descriptions longer than 280 characters are cut to their first 280 characters.
                If rowGoodsItem.GoodsDescription.Trim.Length > 280 Then rowGoodsItem.GoodsDescription = rowGoodsItem.GoodsDescription.Substring(0, 280)
                ' The goods description language is fixed to "EL" and is not detected with
                ' CheckLanguage.
                rowGoodsItem.GoodsDescriptionLNG = "EL"
                ' Gross mass, net mass, statistical value and supplementary units are written only
                ' when greater than zero; otherwise the columns stay unset.
                If ToDecimal(rowCargo("GrossMass")) > 0 Then rowGoodsItem("GrossMass") = FormatNumeric(rowCargo.GrossMass)
                If ToDecimal(rowCargo("NetMass")) > 0 Then rowGoodsItem("NetMass") = FormatNumeric(rowCargo.NetMass)
                rowGoodsItem("ProcedureRequested") = rowCargo("CustomsProcedureKey")
                rowGoodsItem("PreviousProcedure") = rowCargo("OldCustomsProcedureKey")
                rowGoodsItem("NationalProcedure") = rowCargo("Code37bKey")
                If ToDecimal(rowCargo("StatisticalValue")) > 0 Then rowGoodsItem.StatisticalValueAmount = FormatNumeric(rowCargo.StatisticalValue)
                rowGoodsItem("CountryOfOrigin") = rowCargo("CargoOrigin")
                If ToDecimal(rowCargo("SupplementaryUnits")) > 0 Then rowGoodsItem.SupplementaryUnits = FormatNumeric(rowCargo.SupplementaryUnits)
                rowGoodsItem("NonCodedProducedDocuments") = rowCargo("SpecialMentions")
                rowGoodsItem("Preference") = rowCargo("PreferenceKey")

                docMsg.GOODSITEM.AddGOODSITEMRow(rowGoodsItem)

                'previous documents metakinhshs goods item
                For Each rowReferences As docEDE.EDE_PreviousDocumentsRow In rowCargo.GetEDE_PreviousDocumentsRows
                    With rowReferences
                        Dim rowPreviousDocuments As docIA15A.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                        rowPreviousDocuments = docMsg.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                        rowPreviousDocuments("PreviousDocumentCategory") = .Item("DocumentType")
                        rowPreviousDocuments("PreviousDocumentType") = .Item("DocumentTypeKey")
                        rowPreviousDocuments("PreviousDocumentReference") = .Item("DocumentReference")
                        rowPreviousDocuments.PreviousDocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                        ' Category "X" with any type key other than "337" takes its quantity,
                        ' item, bill number and bill type from the Declaration columns.
                        If Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) <> "337" Then
                            rowPreviousDocuments.PreviousDocumentQuantity = FormatNumeric(.DeclarationQuantity)
                            rowPreviousDocuments.PreviousDocumentItem = .DeclarationArticle
                            rowPreviousDocuments("PreviousDocumentBLNumber") = .Item("DeclarationAWB")
                            rowPreviousDocuments("PreviousDocumentBLType") = .Item("DeclarationBLType")
                        ElseIf (Convert.ToString(.Item("DocumentType")) = "Y" Or Convert.ToString(.Item("DocumentType")) = "Z") And IsIn(Convert.ToString(.Item("DocumentTypeKey")), "IM", "EX", "EU", "CO") Or Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) = "337" Then
                            rowPreviousDocuments("PreviousDocumentMRN") = .Item("CreditEDEMRN")
                            ' Slashes are removed from the referenced article, so "1/2" is sent as
                            ' "12".
                            rowPreviousDocuments("PreviousDocumentItem") = .Item("CreditEDEArticle").ToString.Replace("/", "")
                            If Not IsEmpty(.Item("CreditEDEQuantity")) Then
                                rowPreviousDocuments.PreviousDocumentQuantity = FormatNumeric(.CreditEDEQuantity)
                            Else
                                ' With no credit quantity, the quantity falls back to the cargo
                                ' line's net mass.
                                rowPreviousDocuments.PreviousDocumentQuantity = FormatNumeric(rowCargo.NetMass)
                            End If

                            Dim boolCreditEDESuppUnitsIsZero As Boolean = False

                            ' Only a numeric CreditEDESuppUnits equal to zero sets the flag; an
                            ' empty or non-numeric value leaves it False.
                            If IsNumeric(rowReferences("CreditEDESuppUnits")) Then
                                If rowReferences.CreditEDESuppUnits = 0 Then
                                    boolCreditEDESuppUnitsIsZero = True
                                End If
                            End If

                            ' An explicit zero suppresses supplementary units on the reference.
                            ' Otherwise the cargo's value is written first and a positive credit
                            ' value replaces it: cargo 5 with credit 3 sends 3, cargo 5 with no
                            ' credit sends 5, and credit 0 sends nothing.
                            If Not boolCreditEDESuppUnitsIsZero Then
                                If Not IsEmpty(rowCargo("SupplementaryUnits")) Then rowPreviousDocuments("PreviousDocumentSupUnits") = FormatNumeric(rowCargo("SupplementaryUnits"))
                                If ToDecimal(rowReferences("CreditEDESuppUnits")) > 0 Then rowPreviousDocuments("PreviousDocumentSupUnits") = FormatNumeric(rowReferences("CreditEDESuppUnits"))
                            End If

                            If Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) = "337" Then
                                ' For category "X" with key "337", the packing code of the cargo's
                                ' first package, if any, is copied.
                                If rowCargo.GetEDE_PackagesRows.Length > 0 Then rowPreviousDocuments.PreviousDocumentSumDecPac = rowCargo.GetEDE_PackagesRows(0).PackingCode
                            End If
                        ElseIf Convert.ToString(.Item("DocumentType")) = "Z" And IsIn(Convert.ToString(.Item("DocumentTypeKey")), "820", "821", "822", "952") Then
                            ' Category "Z" with keys 820, 821, 822 or 952 points at the T1 MRN and
                            ' article, and only keys 821 and 952 add the cargo's net mass as
                            ' quantity.
                            rowPreviousDocuments.PreviousDocumentMRN = .T1MRN
                            rowPreviousDocuments.PreviousDocumentItem = .T1Article
                            If IsIn(Convert.ToString(.Item("DocumentTypeKey")), "821", "952") Then rowPreviousDocuments.PreviousDocumentQuantity = FormatNumeric(rowCargo("NetMass"))
                        End If
                        ' The item number comes from the reference row's own CargoSeqNr, and the
                        ' row is then linked to the goods item just added.
                        rowPreviousDocuments.ItemNumber = .CargoSeqNr
                        rowPreviousDocuments.GOODSITEMRow = rowGoodsItem
                        rowPreviousDocuments.GOODSITEMRow = rowGoodsItem
                        docMsg.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(rowPreviousDocuments)
                    End With
                Next

                'Produced Documents - Certificates metakinhshs goods item
                For Each rowCertificates As docEDE.EDE_CertificatesRow In rowCargo.GetEDE_CertificatesRows
                    With rowCertificates
                        Dim rowCertificatesMain As docIA15A.GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
                        rowCertificatesMain = docMsg.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
                        rowCertificatesMain.DocumentType = .DocumentType
                        rowCertificatesMain.GOODSITEMRow = rowGoodsItem
                        ' An empty certificate reference is sent as "x" so the field always has a
                        ' value.
                        If IsEmpty(.Item("DocumentReference")) Then
                            rowCertificatesMain("DocumentReference") = "x"
                        Else
                            rowCertificatesMain("DocumentReference") = .Item("DocumentReference")
                        End If
                        ' The language is detected from the source reference, not from the "x"
                        ' placeholder.
                        rowCertificatesMain.DocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                        docMsg.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(rowCertificatesMain)
                    End With
                Next

                'Item Commodity metakinhshs goods item
                With rowCargo
                    ' The commodity row is built only when Taric has a value.
                    If Not IsEmpty(.Item("Taric")) Then
                        Dim rowCommodity As docIA15A.GOODS_COMMODITYRow
                        rowCommodity = docMsg.GOODS_COMMODITY.NewGOODS_COMMODITYRow
                        rowCommodity.GOODSITEMRow = rowGoodsItem
                        ' Once dots are removed, Taric must hold at least ten digits, or Substring
                        ' throws and the whole conversion ends in the Catch block. For
                        ' "1234.56.78.90", the first eight digits "12345678" form the combined
                        ' nomenclature and the next two, "90", form the TARIC code.
                        rowCommodity.CombinedNomenclature = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(0, 8)
                        rowCommodity.TARICCode = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(8, 2)
                        Dim additionalCodesString As String = Convert.ToString(.Item("TaricB")).Replace(".", "")
                        ' When TaricB is empty, the additional codes are taken from whatever Taric
                        ' digits follow the first ten.
                        If additionalCodesString.Length <= 0 Then additionalCodesString = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(10)
                        ' The additional codes are cut into 4-digit blocks. Twelve digits
                        ' "123456789012" give "1234", "5678" and "9012", while four digits "1234"
                        ' give "1234", "0000" and the national default "1000".
                        If additionalCodesString.Length >= 4 Then
                            rowCommodity.TARICFirstAdditionalCode = additionalCodesString.Substring(0, 4)
                        Else
                            rowCommodity.TARICFirstAdditionalCode = "0000"
                        End If
                        If additionalCodesString.Length >= 8 Then
                            rowCommodity.TARICSecondAdditionalCode = additionalCodesString.Substring(4, 4)
                        Else
                            rowCommodity.TARICSecondAdditionalCode = "0000"
                        End If
                        rowCommodity.NationalAdditionalCode = If(additionalCodesString.Length >= 12, additionalCodesString.Substring(8, 4), "1000")
                        docMsg.GOODS_COMMODITY.AddGOODS_COMMODITYRow(rowCommodity)
                    End If
                End With

                'tax metakinhshs goods item
                For Each rowTax As docEDE.EDE_TaxChargesRow In rowCargo.GetEDE_TaxChargesRows
                    ' Charge rows with tax ID "800" or "824" are not sent as taxes; they become
                    ' supplementary unit rows keyed by that ID, with the net value as the
                    ' quantity.
                    If rowTax.TaxID <> "800" And rowTax.TaxID <> "824" Then
                        With rowTax
                            Dim rowTaxMain As docIA15A.GOODS_TAXESRow
                            rowTaxMain = docMsg.GOODS_TAXES.NewGOODS_TAXESRow
                            rowTaxMain.GOODSITEMRow = rowGoodsItem
                            rowTaxMain.TypeOfTax = .TaxID
                            ' Base, rate and amount are all passed through FormatNumeric before
                            ' they are stored.
                            rowTaxMain.TaxBase = FormatNumeric(.Item("TaxBaseValue"))
                            rowTaxMain.RateOfTax = FormatNumeric(.Item("TaxFactor"))
                            rowTaxMain.AmountOfTax = FormatNumeric(.Item("TaxNetValue"))
                            rowTaxMain("MethodOfPayment") = .Item("PaymentTerm")
                            docMsg.GOODS_TAXES.AddGOODS_TAXESRow(rowTaxMain)
                        End With
                    Else
                        Dim rowSupUnits As docIA15A.Goods_SupUnitsRow
                        rowSupUnits = docMsg.Goods_SupUnits.NewGoods_SupUnitsRow
                        rowSupUnits.ItemNumber = rowGoodsItem.ItemNumber
                        rowSupUnits.GOODSITEMRow = rowGoodsItem
                        rowSupUnits.SupUnitKey = rowTax.TaxID
                        rowSupUnits.SupUnitValue = FormatNumeric(rowTax("TaxNetValue"))
                        docMsg.Goods_SupUnits.AddGoods_SupUnitsRow(rowSupUnits)
                    End If
                Next

                'supplementary units metakinhshs goods item
                For Each rowSupUnits As docEDE.EDE_SupUnitsRow In rowCargo.GetEDE_SupUnitsRows
                    With rowSupUnits
                        Dim rowSupUnitsMain As docIA15A.Goods_SupUnitsRow
                        ' Each supplementary unit row of the cargo line is copied, and its
                        ' quantity is formatted with FormatNumeric.
                        rowSupUnitsMain = docMsg.Goods_SupUnits.NewGoods_SupUnitsRow
                        rowSupUnitsMain.GOODSITEMRow = rowGoodsItem
                        rowSupUnitsMain.SupUnitKey = rowSupUnits.SupUnitKey
                        rowSupUnitsMain.SupUnitValue = FormatNumeric(rowSupUnits.SupUnitQty)
                        docMsg.Goods_SupUnits.AddGoods_SupUnitsRow(rowSupUnitsMain)
                    End With
                Next

                'packages metakinhshs goods item
                For Each rowPackages As docEDE.EDE_PackagesRow In rowCargo.GetEDE_PackagesRows
                    With rowPackages
                        Dim rowPackagesMain As docIA15A.GOODS_PACKAGESRow
                        rowPackagesMain = docMsg.GOODS_PACKAGES.NewGOODS_PACKAGESRow
                        rowPackagesMain.GOODSITEMRow = rowGoodsItem
                        If IsEmpty(.Item("MarksAndNumbers")) Then
                            ' Packages without marks get a fixed Greek placeholder text, so the
                            ' marks field is never empty.
                            rowPackagesMain.MarksAndNumberOfPackages = "ΧΩΡΙΣ ΣΗΜΑΝΣΗ"
                        Else
                            rowPackagesMain.MarksAndNumberOfPackages = .MarksAndNumbers
                        End If
                        rowPackagesMain.MarksAndNumberOfPackagesLNG = CheckLanguage(rowPackagesMain.MarksAndNumberOfPackages)
                        ' The packing code is copied as the kind of packages for every package
                        ' row.
                        rowPackagesMain.KindOfPackages = .PackingCode
                        ' The same Quantity can fill NumberOfPackages, NumberOfPieces or neither,
                        ' depending on what the packing code allows.
                        If AllowNumberOfPackages(Convert.ToString(.Item("PackingCode"))) Then rowPackagesMain.NumberOfPackages = ToInteger(.Item("Quantity"))
                        If AllowNumberOfPieces(Convert.ToString(.Item("PackingCode"))) Then rowPackagesMain.NumberOfPieces = ToInteger(.Item("Quantity"))
                        docMsg.GOODS_PACKAGES.AddGOODS_PACKAGESRow(rowPackagesMain)
                    End With
                Next

                ' Saving Warehouses
                If IsIn(rowCargo.OldCustomsProcedureKey, "71", "76", "77", "78") Or IsIn(rowCargo.CustomsProcedureKey, "71", "76", "77", "78") Then
                    ' A warehouse row is written only when the previous or requested procedure is
                    ' 71, 76, 77 or 78 and a warehouse type is present.
                    If Not IsEmpty(rowCargo("SavingWarehouseType")) Then
                        With rowCargo
                            Dim rowGW As docIA15A.Goods_WarehouseRow
                            rowGW = docMsg.Goods_Warehouse.NewGoods_WarehouseRow
                            rowGW.WarehouseType = .SavingWarehouseType
                            rowGW("AuthorizationCountry") = .Item("SavingWarehouseCountry")
                            ' A license longer than 13 characters after trimming is taken as a
                            ' complete identification and used as it is.
                            If Convert.ToString(.Item("SavingWarehouseLicense")).Trim.Length > 13 Then
                                rowGW("WarehouseIdentification") = Convert.ToString(.Item("SavingWarehouseLicense"))
                            Else
                                ' Otherwise, when the license date and customs region are present
                                ' and the type is A to F, an identification is built: the
                                ' two-digit year of the license date, "GR0000", the region, "CW",
                                ' the type, and the license left-padded with zeros to five
                                ' characters, so license "42" becomes "00042".
                                If Not IsEmpty(.Item("TaxDepositLicenseDate")) AndAlso Not IsEmpty(.Item("SavingWarehouseCustomsRegion")) AndAlso IsIn(Convert.ToString(.Item("SavingWarehouseType")), "A", "B", "C", "D", "E", "F") Then
                                    Dim savingWarehouseID As String = CDate(.TaxDepositLicenseDate).ToString("yy") & "GR0000" & Convert.ToString(.Item("SavingWarehouseCustomsRegion")) & "CW" & .SavingWarehouseType & StrDup(5 - Len(Convert.ToString(.Item("SavingWarehouseLicense"))), "0"c) & Convert.ToString(.Item("SavingWarehouseLicense"))
                                    rowGW("WarehouseIdentification") = savingWarehouseID
                                Else
                                    ' In any other case the raw license value is sent as the
                                    ' identification.
                                    rowGW("WarehouseIdentification") = .Item("SavingWarehouseLicense")
                                End If
                            End If
                            rowGW.GOODSITEMRow = rowGoodsItem
                            docMsg.Goods_Warehouse.AddGoods_WarehouseRow(rowGW)
                        End With
                    End If
                End If

                ' Deferred Payments
                If Not IsEmpty(rowCargo("DeferredPaymentID")) Then
                    ' A postpone row is added when DeferredPaymentID has a value, but its code is
                    ' taken from DeferredPaymentKey.
                    Dim rowGP As docIA15A.GOODS_POSTPONERow
                    rowGP = docMsg.GOODS_POSTPONE.NewGOODS_POSTPONERow
                    rowGP.GOODSITEMRow = rowGoodsItem
                    rowGP.PostponeCode = rowCargo.DeferredPaymentKey
                    rowGP.ItemNumber = rowCargo.CargoSeqNr
                    docMsg.GOODS_POSTPONE.AddGOODS_POSTPONERow(rowGP)
                End If

                ' A relief row is written only when both Code44aKey and Code44bKey are present;
                ' RevertAteleia combines the two into one relief code.
                If Not IsEmpty(rowCargo("Code44aKey")) AndAlso Not IsEmpty(rowCargo("Code44bKey")) Then
                    Dim rowGR As docIA15A.GOODS_ReliefRow
                    rowGR = docMsg.GOODS_Relief.NewGOODS_ReliefRow
                    rowGR.GOODSITEMRow = rowGoodsItem
                    rowGR.ReliefCode = RevertAteleia(rowCargo.Code44aKey, rowCargo.Code44bKey)
                    rowGR.ItemNumber = rowCargo.CargoSeqNr
                    docMsg.GOODS_Relief.AddGOODS_ReliefRow(rowGR)
                End If

            Next
            With doc.EDE_Operation(0)
                Dim rowDeclarant As docIA15A.DECLARANTRow
                rowDeclarant = docMsg.DECLARANT.NewDECLARANTRow
                ' The declarant name comes from the message sender. The postal code and country
                ' are fixed, and the city is the declaration place.
                rowDeclarant("Name") = .Item("MsgSender")
                rowDeclarant("StreetAndNumber") = .Item("BrokerAddress")
                rowDeclarant.PostalCode = "-"
                rowDeclarant("CountryCode") = "GR"
                rowDeclarant.City = Convert.ToString(doc.EDE_Operation(0)("DeclarationPlace"))
                ' A nine-character broker TIN gets the "GR" prefix, so "123456789" becomes
                ' "GR123456789"; a TIN of any other length is sent as it is.
                If Convert.ToString(.Item("BrokerTIN")).Length = 9 Then rowDeclarant.TIN = "GR" & .BrokerTIN Else rowDeclarant("TIN") = .Item("BrokerTIN")
                rowDeclarant.NADLNG = "EL"
                'EBH consolidators
                If .BrokerType = "1" Then rowDeclarant.SpecialMention = "00400"
                docMsg.DECLARANT.AddDECLARANTRow(rowDeclarant)
            End With
            ' Exactly one representative row is added, and its status code is copied from the
            ' operation's BrokerType.
            Dim rowRepresentative As docIA15A.REPRESENATIVERow
            rowRepresentative = docMsg.REPRESENATIVE.NewREPRESENATIVERow
            rowRepresentative.RepresentativeStatusCode = doc.EDE_Operation(0).BrokerType
            docMsg.REPRESENATIVE.AddREPRESENATIVERow(rowRepresentative)
            ' HasErrors covers every table in the message, so a row error in any table makes the
            ' function return Nothing instead of the dataset.
            If Not docMsg.HasErrors Then Return docMsg Else Return Nothing
        Catch exp As Exception
            ' Any exception is shown in a modal feedback dialog with its message and stack trace,
            ' and the function then returns Nothing.
            Dim frmError As New frmFeedBack
            frmError.Init(exp.Message & vbCrLf & exp.StackTrace, Nothing, AsciiFilePath, "")
            frmError.ShowDialog()
            Return Nothing
        End Try
    End Function

End Class
