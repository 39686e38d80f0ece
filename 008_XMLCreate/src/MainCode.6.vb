' Converts one transit declaration dataset (docT1) into a TF015A message dataset (docTF15A) for
' XML output. The first T1_Operation row is read again in each region to fill one MESSAGE, HEADER,
' DECLARANT and EXPORTER row, plus DESTCUSTOMS and DEPCUSTOMS rows when their office codes are
' present. Cargo rows are then walked in CargoSeqNr order, each producing one GOODSITEM row
' followed by its previous-document, certificate and special-mention rows. The helpers IsEmpty,
' ToDecimal, FormatNumeric and CheckLanguage shape the values on the way. The caller gets Nothing
' instead of the dataset if any row ends up flagged with errors.
Imports System.Windows.Forms
Imports System.Security.Cryptography
Imports DevExpress.XtraReports.UI
Imports XMLCreate.ValidationCode
Imports GR.Decelerations.TEMPO.IE928

Partial Public Class MainCode
#Region "Declaration Places"

#End Region

#Region "Convert t1 to TEMPO IE015A"

    ''' <summary>
    ''' Requires doc.T1_Operation to hold at least one row, because every header region reads
    ''' Item(0); any further operation rows are ignored. Only current cargo rows and the child rows
    ''' reached through their relations are copied into the result.
    ''' </summary>
    Private Function ConvertT2LToDocTF15A(ByVal doc As docT1) As docTF15A

        Dim DocF15A As New docTF15A

        Dim MESSAGErow As DocTF15A.MESSAGERow
        Dim HEADERrow As DocTF15A.HEADERRow
        Dim DECLARANTrow As DocTF15A.DECLARANTRow
        Dim EXPORTERrow As DocTF15A.EXPORTERRow
        Dim DESTCUSTOMSrow As DocTF15A.DESTCUSTOMSRow
        Dim DEPCUSTOMSrow As DocTF15A.DEPCUSTOMSRow
        Dim Temp_str As String
        Dim T2L_ContainersrowTemp As docT1.T1_ContainersRow
        Dim GOODSITEMrow As DocTF15A.GOODSITEMRow
        Dim T2L_Containersrow As docT1.T1_ContainersRow
        Dim T2L_PreviousDocumentsrow As DocT1.T1_PreviousDocumentsRow
        Dim GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow As DocTF15A.GOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
        Dim T2L_Certificatesrow As DocT1.T1_CertificatesRow
        Dim GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow As DocTF15A.GOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
        Dim T2L_SpecialMentionsrow As DocT1.T1_SpecialMentionsRow
        Dim GOODS_SPECIALMENTIONSrow As DocTF15A.GOODS_SPECIALMENTIONSRow

#Region "Message"

        Dim T2L_Operationrow As DocT1.T1_OperationRow = doc.T1_Operation.Item(0)

        MESSAGErow = DocF15A.MESSAGE.NewMESSAGERow

        MESSAGErow.MessageSender = T2L_Operationrow.MsgSender
        MESSAGErow.MessageRecipient = T2L_Operationrow.MsgReceiver
        ' Time is kept as text such as "0905" so the leading zero survives. The date goes through
        ' CInt, so a yyMMdd value whose year starts with zero loses that digit and has five
        ' digits.
        MESSAGErow.TimeOfPreparation = T2L_Operationrow.MsgDateTime.ToString("HHmm")
        MESSAGErow.DateOfPreparation = CInt(T2L_Operationrow.MsgDateTime.ToString("yyMMdd"))
        If Not IsEmpty(T2L_Operationrow.Item("MessageIdentification")) Then
            MESSAGErow.MessageIdentification = T2L_Operationrow.MessageIdentification
        Else
            ' Without an explicit MessageIdentification, one is built from the LRN by stripping
            ' zero runs after slashes (longest first), then slashes, spaces and dots. For example
            ' "AB/001 23.4" loses "/00", giving "AB1 23.4", and then "AB1234".
            Temp_str = T2L_Operationrow.LRN.Replace("/00000", "").Replace("/0000", "").Replace("/000", "").Replace("/00", "").Replace("/0", "").Replace("/", "").Replace(" ", "").Replace(".", "")
            ' The identifier is cut to at most 14 characters. Spaces were already removed, so the
            ' trimmed length equals the length used by Substring.
            If Temp_str.Trim.Length <= 14 Then
                MESSAGErow.MessageIdentification = Temp_str
            Else
                MESSAGErow.MessageIdentification = Temp_str.Substring(0, 14)
            End If
        End If
      
        MESSAGErow.MessageType = "TF015A"
        MESSAGErow.TestIndicator = "0"

        DocF15A.MESSAGE.AddMESSAGERow(MESSAGErow)

        ' Each region below fetches the same first operation row into a new local. Clearing this
        ' one only drops the reference.
        T2L_Operationrow = Nothing

#End Region

#Region "Header"

        Dim t2l_operation_ As DocT1.T1_OperationRow = doc.T1_Operation.Item(0)

        HEADERrow = DocF15A.HEADER.NewHEADERRow

        HEADERrow.ReferenceNumber = t2l_operation_.LRN
        ' Assigning through Item(name) copies DBNull as it is, while reading the typed property of
        ' a null column would throw. Optional fields therefore use this form throughout.
        HEADERrow.Item("TypeOfDeclaration") = t2l_operation_.Item("DeclarationType")
        HEADERrow.Item("CountryOfDestinationCode") = t2l_operation_.Item("CountryOfDestinationCode")
        HEADERrow.Item("CountryOfDispatch") = t2l_operation_.Item("CountryOfDispatchCode")
        HEADERrow.TotalNumberOfItems = t2l_operation_.TotalItems
        ' Total gross mass is written only when positive, so a zero or empty value leaves the
        ' column unset rather than writing 0.
        If ToDecimal(t2l_operation_.Item("TotalGrossMass")) > 0 Then
            HEADERrow.Item("TotalGrossMass") = FormatNumeric(t2l_operation_.TotalGrossMass)
        End If
        ' The declaration date is stored as an eight-digit yyyyMMdd integer, unlike the six-digit
        ' message date above.
        HEADERrow.DeclarationDate = CInt(t2l_operation_.DeclarationDate.ToString("yyyyMMdd"))
        HEADERrow.Item("DeclarationPlace") = t2l_operation_.Item("DeclarationPlace")
        HEADERrow.DeclarationPlaceLNG = CheckLanguage(Convert.ToString(t2l_operation_.Item("DeclarationPlace")))
        HEADERrow.T1ID = doc.T1_Operation(0).T1ID

        DocF15A.HEADER.AddHEADERRow(HEADERrow)
        t2l_operation_ = Nothing

#End Region

#Region "Declarant"

        Dim t2l_operation1_ As DocT1.T1_OperationRow = doc.T1_Operation.Item(0)

        DECLARANTrow = DocF15A.DECLARANT.NewDECLARANTRow

        ' The declarant name comes from MsgSender, the same value used as MessageSender.
        DECLARANTrow.Item("Name") = t2l_operation1_.Item("MsgSender")
        ' A blank or whitespace-only broker address becomes "-", and the next line cuts longer
        ' addresses to 35 characters.
        DECLARANTrow.StreetAndNumber = IIf(Convert.ToString(t2l_operation1_.Item("BrokerAddress")).Trim.Length > 0, Convert.ToString(t2l_operation1_.Item("BrokerAddress")), "-")
        If DECLARANTrow.StreetAndNumber.Length > 35 Then DECLARANTrow.StreetAndNumber = DECLARANTrow.StreetAndNumber.Substring(0, 35)
        DECLARANTrow.PostalCode = "-"
        DECLARANTrow.City = IIf(Convert.ToString(t2l_operation1_.Item("DeclarationPlace")).Trim.Length > 0, Convert.ToString(t2l_operation1_.Item("DeclarationPlace")), "-")
        If Not IsEmpty(t2l_operation1_.Item("BrokerCountryID")) Then
            DECLARANTrow.CountryCode = t2l_operation1_.BrokerCountryID
        End If
        DECLARANTrow.NADLNG = CheckLanguage(Convert.ToString(t2l_operation1_.Item("MsgSender")))
        ' A nine-character broker TIN gets the "GR" prefix, so "123456789" becomes "GR123456789".
        ' Other lengths are copied raw, including DBNull.
        If Convert.ToString(t2l_operation1_.Item("BrokerTIN")).Length = 9 Then
            DECLARANTrow.TIN = "GR" & t2l_operation1_.BrokerTIN
        Else
            DECLARANTrow.Item("TIN") = t2l_operation1_.Item("BrokerTIN")
        End If
        ' TINType is set only when some TIN value ended up in the row.
        If Not IsEmpty(DECLARANTrow.Item("TIN")) Then
            DECLARANTrow.TINType = "0"
        End If

        DocF15A.DECLARANT.AddDECLARANTRow(DECLARANTrow)
        t2l_operation1_ = Nothing

#End Region

#Region "Exporter"

        Dim T1_Operationrow As DocT1.T1_OperationRow = doc.T1_Operation.Item(0)

        EXPORTERrow = DocF15A.EXPORTER.NewEXPORTERRow

        EXPORTERrow.Item("Name") = T1_Operationrow.Item("ConsignorName")
        EXPORTERrow.StreetAndNumber = IIf(Convert.ToString(T1_Operationrow.Item("ConsignorAddressStreet")).Trim.Length > 0, Convert.ToString(T1_Operationrow.Item("ConsignorAddressStreet")), "-")
        If EXPORTERrow.StreetAndNumber.Length > 35 Then EXPORTERrow.StreetAndNumber = EXPORTERrow.StreetAndNumber.Substring(0, 35)
        EXPORTERrow.PostalCode = IIf(Convert.ToString(T1_Operationrow.Item("ConsignorPostalCode")).Trim.Length > 0, Convert.ToString(T1_Operationrow.Item("ConsignorPostalCode")), "-")
        EXPORTERrow.City = IIf(Convert.ToString(T1_Operationrow.Item("ConsignorCityName")).Trim.Length > 0, Convert.ToString(T1_Operationrow.Item("ConsignorCityName")), "-")
        If Not IsEmpty(T1_Operationrow.Item("ConsignorCountryID")) Then
            EXPORTERrow.CountryCode = T1_Operationrow.ConsignorCountryID
        End If
        EXPORTERrow.NADLNG = CheckLanguage(Convert.ToString(T1_Operationrow.Item("ConsignorName")))
        If Not IsEmpty(T1_Operationrow.Item("ConsignorTIN")) Then

            ' The consignor TIN gets the country code as a prefix unless it already starts with
            ' it. Country "DE" and TIN "12345" give "DE12345". When the country is empty,
            ' StartsWith("") is true and the TIN is kept unchanged.
            If Convert.ToString(T1_Operationrow.Item("ConsignorTIN")).StartsWith(Convert.ToString(T1_Operationrow.Item("ConsignorCountryID"))) = False Then
                EXPORTERrow.TIN = Convert.ToString(T1_Operationrow.Item("ConsignorCountryID")) & T1_Operationrow.ConsignorTIN
            Else
                EXPORTERrow.Item("TIN") = T1_Operationrow.Item("ConsignorTIN")
            End If

        End If
        ' A two-character TIN is treated as a bare country code and cleared. If it is not numeric
        ' and no country was set, it first moves into CountryCode. For example, TIN "IT" with no
        ' country gives CountryCode "IT" and an empty TIN.
        If Convert.ToString(EXPORTERrow.Item("TIN")).Length = 2 Then
            If IsEmpty(EXPORTERrow.Item("CountryCode")) AndAlso Not IsNumeric(Convert.ToString(EXPORTERrow.Item("TIN"))) Then
                EXPORTERrow.CountryCode = EXPORTERrow.TIN
            End If
            EXPORTERrow.TIN = ""
        End If
        If Not IsEmpty(EXPORTERrow.Item("TIN")) Then
            EXPORTERrow.TINType = "0"
        End If

        DocF15A.EXPORTER.AddEXPORTERRow(EXPORTERrow)
        T1_Operationrow = Nothing

#End Region

#Region "DestinationCustoms"

        Dim t1_operation2_ As DocT1.T1_OperationRow = doc.T1_Operation.Item(0)

        ' The destination office row is added only when a code exists. A four-character code is
        ' padded with "GR00" to eight characters, so "1234" becomes "GR001234".
        If Not IsEmpty(t1_operation2_.Item("DestinationCustom")) Then
            DESTCUSTOMSrow = DocF15A.DESTCUSTOMS.NewDESTCUSTOMSRow

            If t1_operation2_.DestinationCustom.Length = 4 Then
                DESTCUSTOMSrow.ReferenceNumber = "GR00" & t1_operation2_.DestinationCustom
            Else
                DESTCUSTOMSrow.ReferenceNumber = t1_operation2_.DestinationCustom
            End If

            DocF15A.DESTCUSTOMS.AddDESTCUSTOMSRow(DESTCUSTOMSrow)
        End If
        t1_operation2_ = Nothing
#End Region

#Region "DepartureCustoms"

        Dim T2L_Operationrow3_ As DocT1.T1_OperationRow = doc.T1_Operation.Item(0)

        ' Follows the same rule as the destination office, with the same "GR00" padding for
        ' four-character codes.
        If Not IsEmpty(T2L_Operationrow3_.Item("DepartureCustom")) Then
            DEPCUSTOMSrow = DocF15A.DEPCUSTOMS.NewDEPCUSTOMSRow

            If T2L_Operationrow3_.DepartureCustom.Length = 4 Then
                DEPCUSTOMSrow.ReferenceNumber = "GR00" & T2L_Operationrow3_.DepartureCustom
            Else
                DEPCUSTOMSrow.ReferenceNumber = T2L_Operationrow3_.DepartureCustom
            End If

            DocF15A.DEPCUSTOMS.AddDEPCUSTOMSRow(DEPCUSTOMSrow)
        End If
        T2L_Operationrow3_ = Nothing
#End Region

#Region "Containers/Goods"

        ' The empty filter with CurrentRows skips deleted cargo rows, and the sort makes items
        ' appear in ascending CargoSeqNr order whatever their order in the table.
        For Each T2L_Cargoesrow As DocT1.T1_CargoesRow In doc.T1_Cargoes.Select("", "CargoSeqNr ASC", DataViewRowState.CurrentRows)

            ' Container numbers are joined as a prefix such as "Cnrs:C1,C2". The trailing comma
            ' left by the loop is trimmed afterwards.
            Dim Containers_ As String = ""
            If T2L_Cargoesrow.GetT1_ContainersRows.Length > 0 Then
                Containers_ = "Cnrs:"
            End If
            For Each T2L_Containersrowrow As docT1.T1_ContainersRow In T2L_Cargoesrow.GetT1_ContainersRows
                Containers_ &= T2L_Containersrowrow.ContainerNo & ","
            Next
            Containers_ = Containers_.TrimEnd(","c)

            GOODSITEMrow = DocF15A.GOODSITEM.NewGOODSITEMRow

            With T2L_Cargoesrow
                GOODSITEMrow.ItemNumber = .CargoSeqNr
                ' The description joins the container prefix, marks and description with single
                ' spaces. Any part that is absent is left out together with its space, and CRLF
                ' pairs inside the texts become spaces.
                If Containers_.Length > 0 Then
                    If Convert.ToString(.Item("MarksAndNumbers")).Trim.Length > 0 Then
                        GOODSITEMrow.GoodsDescription = Containers_ & " " & Convert.ToString(.Item("MarksAndNumbers")).Replace(vbCrLf, " ") & " " & Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    Else
                        GOODSITEMrow.GoodsDescription = Containers_ & " " & Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    End If
                Else
                    If Convert.ToString(.Item("MarksAndNumbers")).Trim.Length > 0 Then
                        GOODSITEMrow.GoodsDescription = Convert.ToString(.Item("MarksAndNumbers")).Replace(vbCrLf, " ") & " " & Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    Else
                        GOODSITEMrow.GoodsDescription = Convert.ToString(.Item("Description")).Replace(vbCrLf, " ")
                    End If
                End If
                ' The combined description is cut to 280 characters.
                If GOODSITEMrow.GoodsDescription.Trim.Length > 280 Then GOODSITEMrow.GoodsDescription = GOODSITEMrow.GoodsDescription.Substring(0, 280)
                ' Every goods item repeats the declaration type of the first operation row.
                GOODSITEMrow.TypeOfDeclaration = doc.T1_Operation.Item(0).DeclarationType

                ' The goods description language is fixed to "EL" instead of going through
                ' CheckLanguage like the other text fields.
                GOODSITEMrow.GoodsDescriptionLNG = "EL"
                GOODSITEMrow.Item("CountryOfDispatch") = .Item("CountryOfDispatchCode")
                ' Gross and net mass are set only when positive, so zero masses stay unset, as
                ' with the header total.
                If ToDecimal(.Item("GrossMass")) > 0 Then
                    GOODSITEMrow.GrossMass = FormatNumeric(.GrossMass)
                End If
                If ToDecimal(.Item("NetMass")) > 0 Then
                    GOODSITEMrow.NetMass = FormatNumeric(.NetMass)
                End If
                ' Taric is cut to at most 10 characters after dots, underscores and spaces are
                ' removed, and shorter codes are kept whole. For example, "8471.30.00.00" becomes
                ' "8471300000".
                Dim Taric_ As String = .Taric.Replace(".", "").Replace("_", "").Replace(" ", "")
                GOODSITEMrow.Commodity_code = Taric_.Substring(0, Math.Min(10, Taric_.Length))

                ' GOODSITEMrow stays referenced after this add. The certificate and
                ' special-mention rows below link to it, so they must be built in the same loop
                ' pass after it.
                DocF15A.GOODSITEM.AddGOODSITEMRow(GOODSITEMrow)
            End With
#End Region

#Region "T2L_PreviousDocuments"

            For Each T2L_PreviousDocumentsrow In T2L_Cargoesrow.GetT1_PreviousDocumentsRows

                With T2L_PreviousDocumentsrow

                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow = DocF15A.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.NewGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow
                    ' Previous references are tied to the goods item through ItemNumber copied
                    ' from the document's own CargoSeqNr, not through a parent row like
                    ' certificates and mentions.
                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow.ItemNumber = .CargoSeqNr

                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow.Item("PreviousDocumentReference") = .Item("DocumentReference")
                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow.PreviousDocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow.Item("PreviousDocumentType") = .Item("DocumentType")
                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow.Item("AdditionalInformation") = .Item("AdditionalInformation")
                    GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow.AdditionalInformationLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))

                    DocF15A.GOODS_PREVIOUSADMINISTRATIVEREFERENCES.AddGOODS_PREVIOUSADMINISTRATIVEREFERENCESRow(GOODS_PREVIOUSADMINISTRATIVEREFERENCESrow)
                End With

            Next

#End Region

#Region "T2L_Certificates"

            For Each T2L_Certificatesrow In T2L_Cargoesrow.GetT1_CertificatesRows

                With T2L_Certificatesrow
                    GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow = DocF15A.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.NewGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow
                    GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.DocumentType = .DocumentType
                    GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.GOODSITEMRow = GOODSITEMrow
                    ' An empty certificate reference is sent as "x". The language on the following
                    ' line is still taken from the original source value, not from "x".
                    If IsEmpty(.Item("DocumentReference")) Then
                        GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.Item("DocumentReference") = "x"
                    Else
                        GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.Item("DocumentReference") = .Item("DocumentReference")
                    End If

                    GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.DocumentReferenceLNG = CheckLanguage(Convert.ToString(.Item("DocumentReference")))
                    GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.Item("AdditionalInfo") = .Item("AdditionalInformation")
                    GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow.AdditionalInfoLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))

                    DocF15A.GOODS_PRODUCEDDOCUMENTSCERTIFICATES.AddGOODS_PRODUCEDDOCUMENTSCERTIFICATESRow(GOODS_PRODUCEDDOCUMENTSCERTIFICATESrow)
                End With

            Next

#End Region

#Region "T2L_SpecialMentions"

            ' Each special mention is attached to the goods item of the current cargo and carries
            ' its code and free text.
            For Each T2L_SpecialMentionsrow In T2L_Cargoesrow.GetT1_SpecialMentionsRows

                With T2L_SpecialMentionsrow

                    GOODS_SPECIALMENTIONSrow = DocF15A.GOODS_SPECIALMENTIONS.NewGOODS_SPECIALMENTIONSRow
                    GOODS_SPECIALMENTIONSrow.GOODSITEMRow = GOODSITEMrow
                    GOODS_SPECIALMENTIONSrow.AdditionalInformationCoded = .SpecialMentionCode
                    GOODS_SPECIALMENTIONSrow.Item("Text") = .Item("AdditionalInformation")
                    GOODS_SPECIALMENTIONSrow.TextLNG = CheckLanguage(Convert.ToString(.Item("AdditionalInformation")))

                    DocF15A.GOODS_SPECIALMENTIONS.AddGOODS_SPECIALMENTIONSRow(GOODS_SPECIALMENTIONSrow)

                End With

            Next
#End Region

        Next


        ' HasErrors is true when any row in any table of the dataset has an error set. In that
        ' case the whole conversion returns Nothing, so callers must check for it.
        If DocF15A.HasErrors Then
            Return Nothing
        Else
            Return DocF15A
        End If

    End Function

#End Region

End Class
