' Converts one electronic declaration data set (docEDE) into a new EA15A message data set, filling
' the target one table at a time. Message, header, exporter, consignee, customs offices, declarant
' and representative come from the first operation row. Each cargo row, taken in CargoSeqNr order,
' becomes a goods item, and its previous documents, certificates, commodity code, taxes and
' packages are attached to that item. Warehouse and deferred-payment data are read from the first
' cargo row only. Any exception is shown in a feedback form and, like a result with row errors,
' makes the function return Nothing.
Imports System.Data.OleDb
Imports Microsoft.VisualBasic
Imports System.Data.SqlClient

Partial Public Class MainCode

#Region "Convert Electronic DataSet to DataSet"

    ''' <summary>
    ''' Builds and returns a filled docEA15A, or Nothing when conversion throws or the finished data
    ''' set reports errors. The source must have at least one EDE_Operation row, because index 0 is
    ''' read throughout. Any failure inside the Try, including a bad index or Substring, is routed
    ''' to the Catch below.
    ''' </summary>
    Private Function ConvertEdeToDocEA15A(ByVal doc As docEDE) As docEA15A
        Dim docEA As New docEA15A
        Try
            Dim rowREPRESENATIVE As docEA15A.REPRESENATIVERow
            Dim rowMESSAGE As docEA15A.MESSAGERow
            Dim rowHEADER As docEA15A.HEADERRow
            Dim agreeprice As Object
            Dim rowEXPORTER As docEA15A.EXPORTERRow
            Dim rowCONSIGNEE As docEA15A.CONSIGNEERow
            Dim rowEXPORTCUSTOMSOFFICE As docEA15A.EXPORTCUSTOMSOFFICERow
            Dim rowEXITCUSTOMSOFFICE As docEA15A.EXITCUSTOMSOFFICERow
            Dim rowGOODSITEM As docEA15A.GOODSITEMRow
            Dim total As Object
            Dim rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES As docEA15A.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
            Dim rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES As docEA15A.GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
            Dim rowGOODS_COMMODITY As docEA15A.GOODS_COMMODITYRow
            Dim srt As String
            Dim rowGOODS_TAXES As docEA15A.GOODS_TAXESRow
            Dim rowGOODS_PACKAGES As docEA15A.GOODS_PACKAGESRow
            Dim obWarehouse As docEA15A.WAREHOUSERow
            Dim whIdentification As String
            Dim rowPOSTPONE As docEA15A.POSTPONERow
            Dim rowDECLARANT As docEA15A.DECLARANTRow

            With doc.EDE_Operation(0)
                rowMESSAGE = docEA.MESSAGE.NewMESSAGERow
                rowMESSAGE.MessageSender = .MsgSender
                rowMESSAGE.MessageRecipient = .MsgReceiver
                ' Both fields are formatted from the same timestamp. A time of 14:05 gives "1405".
                ' The date becomes a yyMMdd string turned into an integer, so CInt drops a leading
                ' zero in the two-digit year.
                rowMESSAGE.TimeOfPreparation = .MsgDateTime.ToString("HHmm")
                rowMESSAGE.DateOfPreparation = CInt(.MsgDateTime.ToString("yyMMdd"))
                rowMESSAGE.MessageIdentification = .MessageIdentification
                ' The interchange reference reuses the message identification, so both fields
                ' always carry the same value.
                rowMESSAGE.InterchangeControlReference = .MessageIdentification
                rowMESSAGE.MessageType = "EA15A"
                rowMESSAGE.SyntaxVersionNumber = CInt("3")
                rowMESSAGE.SyntaxIdentifier = "UNOC"
                rowMESSAGE.TestIndicator = "0"

                docEA.MESSAGE.AddMESSAGERow(rowMESSAGE)
            End With

            With doc.EDE_Operation(0)
                rowHEADER = docEA.HEADER.NewHEADERRow
                rowHEADER.ReferenceNumber = .LRN
                ' Fields written through the string indexer copy the source value as is, including
                ' DBNull, so empty source columns stay empty in the target instead of failing a
                ' typed setter.
                rowHEADER("TypeOfDeclaration") = .Item("DeclarationTypeA")
                rowHEADER("CountryOfDestinationCode") = .Item("CountryOfDestinationCode")
                rowHEADER("CountryOfDispatch") = .Item("CountryOfDispatchCode")
                ' Only a value whose trimmed length is 10 and which starts with "GR" counts as a
                ' location code, such as "GR12345678". It is then stored as a code, and its
                ' description is looked up. Any other value is copied as free text into the
                ' description field.
                If Convert.ToString(.Item("LocationofGoods")).Trim.Length = 10 AndAlso Convert.ToString(.Item("LocationofGoods")).StartsWith("GR") Then
                    rowHEADER("AgreedLocationOfGoodsCode") = .Item("LocationofGoods")
                    rowHEADER("AgreedLocationOfGoods") = GetAgreedLocationDescription(.LocationofGoods)
                Else
                    rowHEADER("AgreedLocationOfGoods") = .Item("LocationofGoods")
                End If
                ' The language tag is computed from whichever text ended up in
                ' AgreedLocationOfGoods, so it follows the branch chosen above.
                rowHEADER.AgreedLocationOfGoodsLNG = CheckLanguage(Convert.ToString(rowHEADER("AgreedLocationOfGoods")))
                rowHEADER("TransportModeAtBorder") = .Item("BorderTransportMode")
                rowHEADER("IdentityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselName")
                rowHEADER("NationalityOfMeansOfTransportCrossingBorder") = .Item("BorderVesselFlag")
                rowHEADER.TotalNumberOfItems = .TotalItems
                rowHEADER.TotalNumberOfPackages = .TotalPackages
                ' Mass is written only when positive. Zero, empty or non-numeric input leaves the
                ' column unset rather than writing 0.
                If ToDecimal(.Item("TotalGrossMass")) > 0 Then
                    rowHEADER("TotalGrossMass") = FormatNumeric(.TotalGrossMass)
                End If
                rowHEADER.DeclarationDate = CInt(.DeclarationDate.ToString("yyyyMMdd"))
                rowHEADER("DeclarationPlace") = .Item("DeclarationPlace")
                rowHEADER.DeclarationPlaceLNG = CheckLanguage(Convert.ToString(.Item("DeclarationPlace")))

                ' Sums TaxNetValue over every tax row of the declaration. With no tax rows,
                ' Compute returns DBNull, IsNumeric fails, and GrandTotalTaxesAmount stays unset.
                agreeprice = doc.EDE_TaxCharges.Compute("SUM(TaxNetValue)", "")
                If IsNumeric(agreeprice) Then rowHEADER.GrandTotalTaxesAmount = FormatNumeric(agreeprice)

                rowHEADER("TypeOfDeclarationBox12") = .Item("DeclarationTypeB")
                rowHEADER("ManualEntryNumber") = .Item("ManualEntryNumber")
                rowHEADER("ManualEntryYear") = .Item("ManualEntryYear")

                docEA.HEADER.AddHEADERRow(rowHEADER)
            End With

            With doc.EDE_Operation(0)
                rowEXPORTER = docEA.EXPORTER.NewEXPORTERRow

                rowEXPORTER("Name") = .Item("ConsignorName")
                ' Blank street, postal code or city are replaced by "-", so these address fields
                ' are never empty in the output.
                rowEXPORTER.StreetAndNumber = IIf(Convert.ToString(.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsignorAddressStreet")), "-")
                rowEXPORTER.PostalCode = IIf(Convert.ToString(.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsignorPostalCode")), "-")
                rowEXPORTER.City = IIf(Convert.ToString(.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsignorCityName")), "-")
                If Not IsEmpty(.Item("ConsignorCountryID")) Then rowEXPORTER.CountryCode = .ConsignorCountryID
                rowEXPORTER.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsignorName")))
                If Not IsEmpty(.Item("ConsignorTIN")) Then
                    ' Prefixes the country code when the TIN does not already start with it.
                    ' Example: TIN "123456789" with country "GR" becomes "GR123456789". When the
                    ' country is empty, StartsWith("") is true and the TIN is copied unchanged.
                    If Not Convert.ToString(.Item("ConsignorTIN")).StartsWith(Convert.ToString(.Item("ConsignorCountryID"))) Then
                        rowEXPORTER.TIN = Convert.ToString(.Item("ConsignorCountryID")) & .ConsignorTIN
                    Else
                        rowEXPORTER("TIN") = .Item("ConsignorTIN")
                    End If
                    ' A two-character result is treated as a bare country code and not as a TIN.
                    ' For example, TIN "DE" with no country gives CountryCode "DE" and an empty
                    ' TIN, unless a country was already set or the value is numeric.
                    If Convert.ToString(rowEXPORTER("TIN")).Length = 2 Then
                        If IsEmpty(rowEXPORTER("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(rowEXPORTER("TIN"))) Then
                            rowEXPORTER.CountryCode = rowEXPORTER.TIN
                        End If
                        rowEXPORTER.TIN = ""
                    End If
                    If Not IsEmpty(.Item("ConsignorTINType")) Then rowEXPORTER("TinType") = Convert.ToString(.Item("ConsignorTINType"))
                End If

                docEA.EXPORTER.AddEXPORTERRow(rowEXPORTER)
            End With

            With doc.EDE_Operation(0)
                ' The consignee block is written unless both name and TIN are empty. A consignee
                ' with only a TIN still gets a row, with its name left DBNull.
                If Not (IsEmpty(.Item("ConsigneeName")) And IsEmpty(.Item("ConsigneeTIN"))) Then
                    rowCONSIGNEE = docEA.CONSIGNEE.NewCONSIGNEERow

                    rowCONSIGNEE("Name") = .Item("ConsigneeName")
                    rowCONSIGNEE.StreetAndNumber = IIf(Convert.ToString(.Item("ConsigneeAddressStreet")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeAddressStreet")), "-")
                    rowCONSIGNEE.PostalCode = IIf(Convert.ToString(.Item("ConsigneePostalCode")).Trim.Length > 0, Convert.ToString(.Item("ConsigneePostalCode")), "-")
                    rowCONSIGNEE.City = IIf(Convert.ToString(.Item("ConsigneeCityName")).Trim.Length > 0, Convert.ToString(.Item("ConsigneeCityName")), "-")
                    If Not IsEmpty(.Item("ConsigneeCountryID")) Then rowCONSIGNEE.CountryCode = .ConsigneeCountryID
                    rowCONSIGNEE.NADLNG = CheckLanguage(Convert.ToString(.Item("ConsigneeName")))

                    If Not IsEmpty(.Item("ConsigneeTIN")) Then
                        ' Uses the same country-prefix rule as the exporter. Unlike the exporter,
                        ' no two-character check follows here.
                        If Not Convert.ToString(.Item("ConsigneeTIN")).StartsWith(Convert.ToString(.Item("ConsigneeCountryID"))) Then
                            rowCONSIGNEE.TIN = Convert.ToString(.Item("ConsigneeCountryID")) & .ConsigneeTIN
                        Else
                            rowCONSIGNEE("TIN") = .Item("ConsigneeTIN")
                        End If
                        If Not IsEmpty(.Item("ConsigneeTINType")) Then
                            rowCONSIGNEE("TinType") = Convert.ToString(.Item("ConsigneeTINType"))
                        Else
                            ' When the source gives no TIN type, the consignee falls back to type
                            ' "10". The exporter gets no such default.
                            rowCONSIGNEE.TINType = "10"
                        End If
                    End If

                    docEA.CONSIGNEE.AddCONSIGNEERow(rowCONSIGNEE)
                End If
            End With

            With doc.EDE_Operation(0)
                If Not IsEmpty(.Item("MsgReceiver")) Then
                    rowEXPORTCUSTOMSOFFICE = docEA.EXPORTCUSTOMSOFFICE.NewEXPORTCUSTOMSOFFICERow
                    ' A four-character office code is widened by the "GR00" prefix: "1234" becomes
                    ' "GR001234". Codes of any other length are copied unchanged. The exit office
                    ' below follows the same rule.
                    If .MsgReceiver.Length = 4 Then
                        rowEXPORTCUSTOMSOFFICE.ReferenceNumber = "GR00" & .MsgReceiver
                    Else
                        rowEXPORTCUSTOMSOFFICE.ReferenceNumber = .MsgReceiver
                    End If
                    docEA.EXPORTCUSTOMSOFFICE.AddEXPORTCUSTOMSOFFICERow(rowEXPORTCUSTOMSOFFICE)
                End If
            End With

            With doc.EDE_Operation(0)
                If Not IsEmpty(.Item("DepartureCustom")) Then
                    rowEXITCUSTOMSOFFICE = docEA.EXITCUSTOMSOFFICE.NewEXITCUSTOMSOFFICERow
                    If .DepartureCustom.Length = 4 Then
                        rowEXITCUSTOMSOFFICE.ReferenceNumber = "GR00" & .DepartureCustom
                    Else
                        rowEXITCUSTOMSOFFICE.ReferenceNumber = .DepartureCustom
                    End If

                    docEA.EXITCUSTOMSOFFICE.AddEXITCUSTOMSOFFICERow(rowEXITCUSTOMSOFFICE)
                End If
            End With

            ' Select with an empty filter returns every current row, which leaves out deleted
            ' ones, sorted by CargoSeqNr. Goods items are therefore numbered and added in sequence
            ' order, whatever the row order of the table.
            For Each EDE_CargoesRow As docEDE.EDE_CargoesRow In doc.EDE_Cargoes.Select("", "CargoSeqNr ASC", DataViewRowState.CurrentRows)
                rowGOODSITEM = docEA.GOODSITEM.NewGOODSITEMRow

                With EDE_CargoesRow
                    rowGOODSITEM.ItemNumber = .CargoSeqNr
                    If Convert.ToString(.Item("MarksAndNumbers")).Trim.Length > 0 Then
                        ' Marks and description are joined with a space and every CRLF becomes a
                        ' space. The result is then cut to its first 280 characters when its
                        ' trimmed length is over 280.
                        rowGOODSITEM.GoodsDescription = Convert.ToString(.Item("MarksAndNumbers")).Replace(vbCrLf, " ") & " " & Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    Else
                        rowGOODSITEM.GoodsDescription = Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    End If
                    If rowGOODSITEM.GoodsDescription.Trim.Length > 280 Then rowGOODSITEM.GoodsDescription = rowGOODSITEM.GoodsDescription.Substring(0, 280)
                    ' The description language is fixed as "EL" here instead of being detected
                    ' with CheckLanguage, as the other text fields are.
                    rowGOODSITEM.GoodsDescriptionLNG = "EL"
                    If ToDecimal(.Item("GrossMass")) > 0 Then rowGOODSITEM("GrossMass") = FormatNumeric(.GrossMass)
                    If ToDecimal(.Item("NetMass")) > 0 Then rowGOODSITEM("NetMass") = FormatNumeric(.NetMass)
                    rowGOODSITEM("ProcedureRequested") = .Item("CustomsProcedureKey")
                    rowGOODSITEM("PreviousProcedure") = .Item("OldCustomsProcedureKey")
                    rowGOODSITEM("NationalProcedure") = .Item("Code37bKey")
                    If ToDecimal(.Item("StatisticalValue")) > 0 Then rowGOODSITEM.StatisticalValueAmount = FormatNumeric(.StatisticalValue)
                    rowGOODSITEM("CountryOfOrigin") = .Item("CargoOrigin")
                    If ToDecimal(.Item("SupplementaryUnits")) > 0 Then rowGOODSITEM.SupplementaryUnits = FormatNumeric(.SupplementaryUnits)
                    rowGOODSITEM("ProducedDocuments") = .Item("SpecialMentions")

                    ' The per-item tax total uses the same SUM as the header, filtered on this
                    ' cargo's sequence number. An item without tax rows gets DBNull and leaves
                    ' TotalItemTaxesAmount unset.
                    total = doc.EDE_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr =" & EDE_CargoesRow.CargoSeqNr.ToString)
                    If IsNumeric(total) Then rowGOODSITEM.TotalItemTaxesAmount = FormatNumeric(total)

                    ' The goods item is added before its child rows are built, so each child below
                    ' links through GOODSITEMRow to a row already in the table.
                    docEA.GOODSITEM.AddGOODSITEMRow(rowGOODSITEM)
                End With

                For Each EDE_PreviousDocumentsRow As docEDE.EDE_PreviousDocumentsRow In EDE_CargoesRow.GetEDE_PreviousDocumentsRows
                    With EDE_PreviousDocumentsRow
                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES = docEA.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow

                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentCategory") = .Item("DocumentType")
                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentType") = .Item("DocumentTypeKey")
                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentReference") = .Item("DocumentReference")
                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))

                        ' Type "X" with any key other than "337" takes its quantity, item, bill
                        ' number and bill type from the declaration columns of the
                        ' previous-document row.
                        If Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) <> "337" Then
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantity = FormatNumeric(.DeclarationQuantity)
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItem = .DeclarationArticle
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentBLNumber") = .Item("DeclarationAWB")
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentBLType") = .Item("DeclarationBLType")
                        ElseIf (Convert.ToString(.Item("DocumentType")) = "Y" Or Convert.ToString(.Item("DocumentType")) = "Z") And IsIn(Convert.ToString(.Item("DocumentTypeKey")), "IM", "EX", "EU", "CO") Or Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) = "337" Then
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentMRN") = .Item("CreditEDEMRN")
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentItem") = .Item("CreditEDEArticle").ToString.Replace("/", "")

                            ' When the credit quantity is empty, the cargo's net mass is used as
                            ' the previous-document quantity.
                            If Not IsEmpty(.Item("CreditEDEQuantity")) Then
                                rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantity = FormatNumeric(.CreditEDEQuantity)
                            Else
                                rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantity = FormatNumeric(EDE_CargoesRow.NetMass)
                            End If

                            Dim blnPrevDecSUAczero As Boolean = False
                            ' Supplementary units are left out entirely when the credit value is
                            ' numeric and exactly zero. Otherwise the cargo's units are written
                            ' first and then overwritten by the credit units if those are
                            ' positive.
                            If IsNumeric(EDE_PreviousDocumentsRow("CreditEDESuppUnits")) Then
                                If EDE_PreviousDocumentsRow.CreditEDESuppUnits = 0 Then
                                    blnPrevDecSUAczero = True
                                End If
                            End If

                            If Not blnPrevDecSUAczero Then
                                If Not IsEmpty(EDE_CargoesRow("SupplementaryUnits")) Then rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentSupUnits") = FormatNumeric(EDE_CargoesRow("SupplementaryUnits"))
                                If ToDecimal(EDE_PreviousDocumentsRow("CreditEDESuppUnits")) > 0 Then rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES("PreviousDocumentSupUnits") = FormatNumeric(EDE_PreviousDocumentsRow("CreditEDESuppUnits"))
                            End If
                            If Convert.ToString(.Item("DocumentType")) = "X" And Convert.ToString(.Item("DocumentTypeKey")) = "337" Then
                                ' For key 337, the packing code of the cargo's first package row
                                ' is copied, provided any package rows exist.
                                If EDE_CargoesRow.GetEDE_PackagesRows.Length > 0 Then rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentSumDecPac = EDE_CargoesRow.GetEDE_PackagesRows()(0).PackingCode
                            End If
                        ElseIf Convert.ToString(.Item("DocumentType")) = "Z" And IsIn(Convert.ToString(.Item("DocumentTypeKey")), "820", "821", "822", "952") Then
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentMRN = .T1MRN
                            rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentItem = .T1Article
                            If IsIn(Convert.ToString(.Item("DocumentTypeKey")), "821", "952") Then
                                rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.PreviousDocumentQuantity = FormatNumeric(EDE_CargoesRow("NetMass"))
                            End If
                        End If

                        ' The item number comes from the previous-document row's own CargoSeqNr,
                        ' while the parent link is the current goods item.
                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.ItemNumber = .CargoSeqNr
                        rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES.GOODSITEMRow = rowGOODSITEM

                        docEA.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(rowGOODS_PREVIOUSADMINISTRATIVEREFERENCES)
                    End With
                Next

                For Each EDE_CertificatesRow As docEDE.EDE_CertificatesRow In EDE_CargoesRow.GetEDE_CertificatesRows
                    With EDE_CertificatesRow
                        rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES = docEA.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow

                        rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentType = .DocumentType
                        rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES.GOODSITEMRow = rowGOODSITEM
                        ' An empty reference is replaced by "x". The language tag below is still
                        ' computed from the original empty value, not from "x".
                        If IsEmpty(.Item("DocumentReference")) Then
                            rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES("DocumentReference") = "x"
                        Else
                            rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES("DocumentReference") = .Item("DocumentReference")
                        End If
                        rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES.DocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                        docEA.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(rowGOODS_PRODUCEDDOCUMENTSCERTIFICATES)
                    End With
                Next

                With EDE_CargoesRow
                    ' A commodity row is written only when Taric is non-blank. After dots are
                    ' removed, the code needs at least 10 characters; a shorter one makes
                    ' Substring throw and ends in the Catch.
                    If ToString(.Item("Taric")).Trim.Length > 0 Then
                        rowGOODS_COMMODITY = docEA.GOODS_COMMODITY.NewGOODS_COMMODITYRow

                        rowGOODS_COMMODITY.GOODSITEMRow = rowGOODSITEM
                        ' Example: "8471.30.00.00" becomes "8471300000", giving nomenclature
                        ' "84713000" and TARIC code "00".
                        rowGOODS_COMMODITY.CombinedNomenclature = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(0, 8)
                        rowGOODS_COMMODITY.TARICCode = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(8, 2)
                        srt = Convert.ToString(.Item("TaricB")).Replace(".", "")
                        ' When TaricB is blank, the additional codes are taken from whatever
                        ' follows the first 10 digits of Taric.
                        If srt.Length <= 0 Then srt = Convert.ToString(.Item("Taric")).Replace(".", "").Substring(10)
                        ' The additional codes are cut from srt in 4-character slices, with
                        ' defaults for missing slices. Example: srt "12345678" gives "1234",
                        ' "5678" and the national default "1000", since srt is shorter than 12.
                        If srt.Length >= 4 Then
                            rowGOODS_COMMODITY.TARICFirstAdditionalCode = srt.Substring(0, 4)
                        Else
                            rowGOODS_COMMODITY.TARICFirstAdditionalCode = "0000"
                        End If
                        If srt.Length >= 8 Then
                            rowGOODS_COMMODITY.TARICSecondAdditionalCode = srt.Substring(4, 4)
                        Else
                            rowGOODS_COMMODITY.TARICSecondAdditionalCode = "0000"
                        End If
                        rowGOODS_COMMODITY.NationalAdditionalCode = If(srt.Length >= 12, srt.Substring(8, 4), "1000")

                        docEA.GOODS_COMMODITY.AddGOODS_COMMODITYRow(rowGOODS_COMMODITY)
                    End If
                End With

                For Each EDE_TaxChargesRow As docEDE.EDE_TaxChargesRow In EDE_CargoesRow.GetEDE_TaxChargesRows
                    With EDE_TaxChargesRow
                        rowGOODS_TAXES = docEA.GOODS_TAXES.NewGOODS_TAXESRow

                        rowGOODS_TAXES.GOODSITEMRow = rowGOODSITEM
                        rowGOODS_TAXES.TypeOfTax = .TaxID
                        ' Base, rate and amount are each written as "0" when not positive, so
                        ' every tax row always carries all three values.
                        If ToDecimal(.Item("TaxBaseValue")) > 0 Then
                            rowGOODS_TAXES.TaxBase = FormatNumeric(.TaxBaseValue)
                        Else
                            rowGOODS_TAXES.TaxBase = "0"
                        End If
                        If ToDecimal(.Item("TaxFactor")) > 0 Then
                            rowGOODS_TAXES.RateOfTax = FormatNumeric(.TaxFactor)
                        Else
                            rowGOODS_TAXES.RateOfTax = "0"
                        End If
                        If ToDecimal(.Item("TaxNetValue")) > 0 Then
                            rowGOODS_TAXES.AmountOfTax = FormatNumeric(.TaxNetValue)
                        Else
                            rowGOODS_TAXES.AmountOfTax = "0"
                        End If
                        rowGOODS_TAXES("MethodOfPayment") = .Item("PaymentTerm")

                        docEA.GOODS_TAXES.AddGOODS_TAXESRow(rowGOODS_TAXES)
                    End With
                Next

                For Each EDE_PackagesRow As docEDE.EDE_PackagesRow In EDE_CargoesRow.GetEDE_PackagesRows
                    With EDE_PackagesRow
                        rowGOODS_PACKAGES = docEA.GOODS_PACKAGES.NewGOODS_PACKAGESRow

                        rowGOODS_PACKAGES.GOODSITEMRow = rowGOODSITEM
                        ' Packages without marks get a fixed default text, and the language tag
                        ' below is computed from whichever text was stored.
                        If IsEmpty(.Item("MarksAndNumbers")) Then
                            rowGOODS_PACKAGES.MarksAndNumberOfPackages = "ΧΩΡΙΣ ΣΗΜΑΝΣΗ"
                        Else
                            rowGOODS_PACKAGES.MarksAndNumberOfPackages = .MarksAndNumbers
                        End If

                        rowGOODS_PACKAGES.MarksAndNumberOfPackagesLNG = CheckLanguage(rowGOODS_PACKAGES.MarksAndNumberOfPackages)

                        rowGOODS_PACKAGES.KindOfPackages = .PackingCode
                        ' The same Quantity can fill packages, pieces or neither, depending
                        ' on what the packing code allows.
                        If AllowNumberOfPackages(Convert.ToString(.Item("PackingCode"))) Then rowGOODS_PACKAGES.NumberOfPackages = ToInteger(.Item("Quantity"))
                        If AllowNumberOfPieces(Convert.ToString(.Item("PackingCode"))) Then rowGOODS_PACKAGES.NumberOfPieces = ToInteger(.Item("Quantity"))

                        docEA.GOODS_PACKAGES.AddGOODS_PACKAGESRow(rowGOODS_PACKAGES)
                    End With
                Next
            Next

            ' Only the first cargo row in table order is consulted here, not the lowest
            ' CargoSeqNr. A warehouse row is written when either procedure key is 71, 76, 77 or 78
            ' and a warehouse type is given.
            With doc.EDE_Cargoes(0)
                If IsIn(.OldCustomsProcedureKey, "71", "76", "77", "78") Or IsIn(.CustomsProcedureKey, "71", "76", "77", "78") Then
                    If Not IsEmpty(.Item("SavingWarehouseType")) Then
                        obWarehouse = docEA.WAREHOUSE.NewWAREHOUSERow
                        obWarehouse.WarehouseType = .SavingWarehouseType
                        obWarehouse("AuthorizationCountry") = .Item("SavingWarehouseCountry")
                        ' A license longer than 13 characters is taken as a complete
                        ' identification. Otherwise, when a license date and a customs region
                        ' exist and the type is A to F, the identification is assembled from
                        ' parts.
                        If Convert.ToString(.Item("SavingWarehouseLicense")).Trim.Length > 13 Then
                            obWarehouse("WarehouseIdentification") = Convert.ToString(.Item("SavingWarehouseLicense"))
                        ElseIf Not IsEmpty(.Item("TaxDepositLicenseDate")) AndAlso Not IsEmpty(.Item("SavingWarehouseCustomsRegion")) AndAlso IsIn(Convert.ToString(.Item("SavingWarehouseType")), "A", "B", "C", "D", "E", "F") Then
                            ' Layout: two-digit year of the license date, "GR0000", the customs
                            ' region, "CW", the warehouse type, then the license left-padded with
                            ' zeros to 5 characters. License "42" contributes "00042".
                            whIdentification = .TaxDepositLicenseDate.ToString("yy") & "GR0000" & Convert.ToString(.Item("SavingWarehouseCustomsRegion")) & "CW" & .SavingWarehouseType & StrDup(5 - Len(Convert.ToString(.Item("SavingWarehouseLicense"))), "0"c) & Convert.ToString(.Item("SavingWarehouseLicense"))
                            obWarehouse("WarehouseIdentification") = whIdentification
                        Else
                            obWarehouse("WarehouseIdentification") = .Item("SavingWarehouseLicense")
                        End If
                        docEA.WAREHOUSE.AddWAREHOUSERow(obWarehouse)
                    End If
                End If
            End With
            With doc.EDE_Cargoes(0)
                ' Presence is tested on DeferredPaymentID, but the code written is taken from
                ' DeferredPaymentKey.
                If Not IsEmpty(.Item("DeferredPaymentID")) Then
                    rowPOSTPONE = docEA.POSTPONE.NewPOSTPONERow
                    rowPOSTPONE.PostponeCode = .DeferredPaymentKey
                    docEA.POSTPONE.AddPOSTPONERow(rowPOSTPONE)
                End If
            End With

            With doc.EDE_Operation(0)
                rowDECLARANT = docEA.DECLARANT.NewDECLARANTRow

                ' The declarant's name comes from the message sender. Postal code and country are
                ' fixed, and the city is the declaration place.
                rowDECLARANT("Name") = .Item("MsgSender")
                rowDECLARANT("StreetAndNumber") = .Item("BrokerAddress")
                rowDECLARANT.PostalCode = "-"
                rowDECLARANT("CountryCode") = "GR"
                rowDECLARANT.City = Convert.ToString(doc.EDE_Operation(0)("DeclarationPlace"))
                ' A nine-character broker TIN gets the "GR" prefix. Other lengths, including
                ' empty, are copied unchanged.
                If Convert.ToString(.Item("BrokerTIN")).Length = 9 Then
                    rowDECLARANT.TIN = "GR" & .BrokerTIN
                Else
                    rowDECLARANT("TIN") = .Item("BrokerTIN")
                End If
                rowDECLARANT.NADLNG = "EL"
                If .BrokerType = "1" Then rowDECLARANT.SpecialMention = "00400" 'Χωρίς αντιπρόσωπο

                docEA.DECLARANT.AddDECLARANTRow(rowDECLARANT)
            End With

            ' A representative row is always added, its status code taken directly from
            ' BrokerType.
            rowREPRESENATIVE = docEA.REPRESENATIVE.NewREPRESENATIVERow
            rowREPRESENATIVE.RepresentativeStatusCode = doc.EDE_Operation(0).BrokerType
            docEA.REPRESENATIVE.AddREPRESENATIVERow(rowREPRESENATIVE)

            ' When any row in docEA reports errors, this Return is skipped and execution falls
            ' through to Return Nothing.
            If Not (docEA.HasErrors = True) Then Return docEA
        Catch ex As Exception
            Dim frm As frmFeedBack = New frmFeedBack
            ' The message and stack trace are shown together with AsciiFilePath in a modal
            ' feedback form, and then the function returns Nothing.
            frm.Init(ex.Message & vbCrLf & ex.StackTrace, Nothing, AsciiFilePath, "")
            frm.ShowDialog()
        End Try
        Return Nothing
    End Function

#End Region

End Class
