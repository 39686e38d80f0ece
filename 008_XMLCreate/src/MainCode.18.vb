Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Text
Imports System.Globalization


Partial Public Class MainCode

#Region "Load T1 from Disk"

    ''' <summary>
    ''' Reads a tilde-separated transit export (T1, T2, T2L, T2LF) into a new docT1, the same way
    ''' LoadEDEFromDisk reads an EDE file: lines are grouped by record tag, the header comes from
    ''' records 0001 and 0005, and every child record is loaded under one generated T1ID. A
    ''' missing required field or record ends the load in the feedback dialog and returns Nothing.
    ''' </summary>
    Private Function LoadT1FromDisk(ByVal FName As String) As docT1
        ' Stays Nothing unless a line starting with "cyvetor" is read; the check further down then
        ' falls back to the DeclarationPlace setting.
        Dim Preamble() As String
        Dim tmpds As New docT1
        ' Unique and foreign-key checks are suspended, so rows load even when their keys clash or
        ' point at missing parents. The dataset is returned in that state.
        tmpds.EnforceConstraints = False
        ' Every decimal is parsed with en-US rules, so "12.5" reads as 12.5 whatever the machine's
        ' culture is.
        Dim en As New CultureInfo("en-US")

        ' Holds the parsed lines, with the 4-character record tag in EntityID and all split fields
        ' in EntityData. The loaders below can then pull each record type with Select, whatever
        ' order the file uses.
        Dim dt As New DataTable
        dt.Columns.Add("EntityID", GetType(String))
        dt.Columns.Add("EntityData", GetType(String()))

        Try
            ' Encoding.Default is the system's ANSI code page, so the export must be written in
            ' that code page for the text to read correctly.
            Dim oSR As New StreamReader(FName, Encoding.Default)
            Dim TempString As String = oSR.ReadLine()
            Do While Not (TempString Is Nothing)
                ' Field 0 starts with the record tag, and the numbers in the comments below are
                ' indexes into this array.
                Dim itms() As String = TempString.Split("~")
                ' Any line whose first field starts with "cyvetor", in any case, is the preamble,
                ' and a later preamble line replaces an earlier one. Every other line needs at
                ' least 4 non-blank characters in its first field; the tag is the first 4
                ' characters of that field, so "0005X" files under "0005". Shorter lines, blank
                ' ones included, are dropped.
                If itms(0).ToLower.StartsWith("cyvetor") = False Then
                    If itms(0).Trim.Length >= 4 Then
                        dt.Rows.Add(itms(0).Substring(0, 4), itms)
                    End If
                Else
                    Preamble = itms
                End If
                TempString = oSR.ReadLine()
            Loop
            oSR.Close()

            ' This single GUID is written into the header and into every child row; it is the only
            ' link between them in the returned dataset.
            Dim T1_GUID As Guid = Guid.NewGuid
            Dim newitm As docT1.T1_OperationRow = tmpds.T1_Operation.NewT1_OperationRow
            newitm.T1ID = T1_GUID
            newitm.DeclarationSeqNr = 1

            '0001: field 4 yyyyMMdd, field 5 HHmm, 6 sender, 7 receiver
            Dim data1() As String = dt.Select("EntityID ='0001'")(0)("EntityData")
            ' Indexing the Select result with (0) throws when the file has no 0001 record, and the
            ' Catch below ends the load. Substring pieces convert implicitly to Integer, so field
            ' 5 "1430" gives 14:30 with seconds 0. A shorter field or a non-digit throws.
            newitm.MsgDateTime = New DateTime(data1(4).Substring(0, 4), data1(4).Substring(4, 2), data1(4).Substring(6, 2), _
             data1(5).Substring(0, 2), data1(5).Substring(2, 2), 0)
            newitm.MsgSender = Convert.ToString(data1(6))
            ' Removes "GR00" wherever it occurs, not just at the start: "GR001234" becomes "1234".
            newitm.MsgReceiver = Convert.ToString(data1(7)).Replace("GR00", "")

            ' The preamble supplies the place from field 1, the message identification from field
            ' 2 and the MRN from field 8, each only when the line is long enough. Without a
            ' preamble, only the place is filled, from settings.
            If Preamble IsNot Nothing Then
                If Preamble.Length > 1 Then newitm.DeclarationPlace = Preamble(1)
                If Preamble.Length > 2 Then newitm.MessageIdentification = Preamble(2).TrimEnd()
                If Preamble.Length > 8 AndAlso Preamble(8).Length > 0 Then newitm.MRN = Preamble(8)
            Else
                newitm.DeclarationPlace = My.Settings.DeclarationPlace
            End If

            '0005: transit declaration header
            data1 = dt.Select("EntityID ='0005'")(0)("EntityData")
            ' Declaration type, LRN and total items are the only 0005 fields that must be filled;
            ' each missing one throws, and its message is what the feedback dialog shows. Type and
            ' LRN are trimmed first, so spaces alone count as missing, while total items is not
            ' trimmed.
            If data1(2).Trim.Length > 0 Then
                newitm.DeclarationType = data1(2).Trim
            Else
                Throw New Exception("Δεν έχετε συμπληρώσει τον τύπο διασάφησης")
            End If
            If data1(3).Trim.Length > 0 Then
                newitm.LRN = data1(3).Trim
            Else
                Throw New Exception("Δεν έχετε συμπληρώσει τον αριθμό αναφοράς (LRN)")
            End If
            ' The declaration date is not checked: an empty or short field throws in Substring and
            ' ends the load.
            newitm.DeclarationDate = New DateTime(data1(4).Substring(0, 4), data1(4).Substring(4, 2), data1(4).Substring(6, 2))
            If data1(5).Length > 0 Then
                ' Under Option Strict Off the text is converted to the column's type at run time;
                ' text that does not convert throws and ends the load.
                newitm.TotalItems = data1(5)
            Else
                Throw New Exception("Δέν εχετε συμπληρωσει συνολικο αριθμό ειδών")
            End If
            ' Fields 6 to 20 are indexed without a length check, so a 0005 record with fewer than
            ' 21 fields fails here or further on.
            If data1(6).Length > 0 Then newitm.TotalPackages = data1(6)
            If data1(7).Length > 0 Then newitm.TotalGrossMass = Convert.ToDecimal(data1(7), en)
            If data1(8).Length > 0 Then newitm.CountryOfDispatchCode = data1(8)
            If data1(9).Length > 0 Then newitm.CountryOfDestinationCode = data1(9)
            If data1(10).Length > 0 Then newitm.DepartureCustom = data1(10).Replace("GR00", "")
            If data1(11).Length > 0 Then newitm.DestinationCustom = data1(11).Replace("GR00", "")
            If data1(12).Length > 0 Then newitm.LocationOfGoodsCode = data1(12)
            If data1(13).Length > 0 Then newitm.LocationofGoods = data1(13)
            If data1(14).Length > 0 Then newitm.InlandTransportMode = data1(14)
            If data1(15).Length > 0 Then newitm.BorderTransportMode = data1(15)
            If data1(16).Length > 0 Then newitm.DepartureVesselName = data1(16)
            If data1(17).Length > 0 Then newitm.DepartureVesselFlag = data1(17)
            If data1(18).Length > 0 Then newitm.BorderVesselName = data1(18)
            If data1(19).Length > 0 Then newitm.BorderVesselFlag = data1(19)
            ' Containerized gets 1 only when the field is exactly "1"; "Y", " 1" or an empty field
            ' give 0.
            newitm.Containerized = ToBoolean(IIf(data1(20) = "1", 1, 0))
            ' Fields 21 to 33 are optional and may be left off the end of the record.
            If data1.Length > 21 Then If data1(21).Length > 0 Then newitm.SpecificCircumstanceIndicator = data1(21)
            If data1.Length > 22 Then If data1(22).Length > 0 Then newitm.TransportChargesPaymentType = data1(22)
            If data1.Length > 23 Then If data1(23).Length > 0 Then newitm.CommercialReference = data1(23)
            If data1.Length > 24 Then If data1(24).Length > 0 Then newitm.ConveyanceReference = data1(24)
            ' Unlike its neighbours, Security is set whenever the field exists, so an empty field
            ' 25 still stores the 0 value.
            If data1.Length > 25 Then newitm.Security = ToBoolean(IIf(data1(25) = "1", 1, 0))
            If data1.Length > 26 Then If data1(26).Length > 0 Then newitm.ControlResultCode = data1(26)
            ' A yyyyMMdd value, as for the declaration date; the time part is midnight.
            If data1.Length > 27 Then If data1(27).Length > 0 Then newitm.ArrivalDateLimit = New DateTime(data1(27).Substring(0, 4), data1(27).Substring(4, 2), data1(27).Substring(6, 2))
            If data1.Length > 28 Then If data1(28).Length > 0 Then newitm.TIN = data1(28)
            If data1.Length > 29 Then If data1(29).Length > 0 Then newitm.RepresentativeName = data1(29)
            If data1.Length > 30 Then If data1(30).Length > 0 Then newitm.RepresentativeCapacity = data1(30)
            If data1.Length > 31 Then If data1(31).Length > 0 Then newitm.BrokerTIN = data1(31).Trim
            If data1.Length > 32 Then If data1(32).Length > 0 Then newitm.BrokerCountryID = data1(32).Trim
            If data1.Length > 33 Then If data1(33).Length > 0 Then newitm.BrokerAddress = data1(33)

            '0006: parties. Field 2 names the party, and the columns of that party are filled.
            For Each orow As DataRow In dt.Select("EntityID ='0006'", "")
                Dim data2() As String = orow("EntityData")
                Dim party As String
                ' Party codes are matched after trimming and upper-casing, so " ce" is the
                ' consignee. Any other code ends the whole load.
                Select Case data2(2).Trim.ToUpper
                    Case "PR" : party = "Principal"
                    Case "CO" : party = "Consignor"
                    Case "CE" : party = "Consignee"
                    Case "CA" : party = "Carrier"
                    Case "SO" : party = "ConsignorSecurity"
                    Case "SE" : party = "ConsigneeSecurity"
                    Case Else
                        Throw New Exception("Άγνωστος συναλλασσόμενος: " & data2(2))
                End Select
                ' The column name is built from the party: code "CE" fills ConsigneeName,
                ' ConsigneeTIN and so on. A second record for the same party overwrites only the
                ' fields it fills.
                If data2(3).Length > 0 Then newitm(party & "Name") = data2(3)
                If data2(4).Length > 0 Then newitm(party & "TIN") = data2(4)
                ' Street addresses are cut to their first 35 characters.
                If data2(5).Length > 0 Then newitm(party & "AddressStreet") = Left(data2(5), 35)
                If data2(6).Length > 0 Then newitm(party & "PostalCode") = data2(6)
                If data2(7).Length > 0 Then newitm(party & "CityName") = data2(7)
                If data2(8).Length > 0 Then newitm(party & "CountryID") = data2(8)
                If data2.Length > 9 Then If data2(9).Length > 0 Then newitm(party & "TINType") = ToInteger(data2(9))
                ' The holder ID is stored only for the principal, even when field 10 is filled on
                ' other parties.
                If data2.Length > 10 And party = "Principal" Then If data2(10).Length > 0 Then newitm.HolderIDTIR = data2(10)
            Next

            ' The header is added only after the parties have been written to it. It must be in
            ' the table before the goods loop, since the gross-mass update after that loop reads
            ' it back as T1_Operation(0).
            tmpds.T1_Operation.AddT1_OperationRow(newitm)

            '0007: goods items
            Dim hasGR As Boolean = True
            Dim sSummary As Decimal
            For Each orow As DataRow In dt.Select("EntityID ='0007'", "")
                Dim data2() As String = orow("EntityData")
                Dim newitm1 As docT1.T1_CargoesRow = tmpds.T1_Cargoes.NewT1_CargoesRow
                newitm1.T1ID = T1_GUID
                ' CargoSeqNr, like the other sequence numbers below, is converted from text at run
                ' time, and a missing field 2 or non-numeric text ends the load.
                newitm1.CargoSeqNr = data2(2)
                If data2(3).Length > 0 Then newitm1.MarksAndNumbers = data2(3)
                If data2(4).Length > 0 Then newitm1.Description = data2(4)
                If data2(5).Length > 0 Then newitm1.Taric = data2(5)
                ' On this single-line If, both the assignment and the addition belong to the Then
                ' part, and Else only clears hasGR. For example, items of 10.5 and 4.5 give a sum
                ' of 15, which replaces the header total below; if either is empty, the header
                ' keeps its own field 7.
                If data2(6).Length > 0 Then newitm1.GrossMass = Convert.ToDecimal(data2(6), en) : sSummary += newitm1.GrossMass Else hasGR = False
                If data2(7).Length > 0 Then newitm1.NetMass = Convert.ToDecimal(data2(7), en)
                ' Fields 3 to 9 are read without a length check, so each goods record needs at
                ' least 10 fields.
                If data2(8).Length > 0 Then newitm1.CountryOfDispatchCode = data2(8)
                If data2(9).Length > 0 Then newitm1.CountryOfDestinationCode = data2(9)
                If data2.Length > 10 Then If data2(10).Length > 0 Then newitm1.StatisticalValue = Convert.ToDecimal(data2(10), en)
                If data2.Length > 11 Then If data2(11).Length > 0 Then newitm1.DeclarationType = data2(11)
                If data2.Length > 12 Then If data2(12).Length > 0 Then newitm1.TransportChargesPaymentType = data2(12)
                If data2.Length > 13 Then If data2(13).Length > 0 Then newitm1.CommercialReference = data2(13)
                If data2.Length > 14 Then If data2(14).Length > 0 Then newitm1.UNDangerousGoodsCode = data2(14)
                If data2.Length > 15 Then If data2(15).Length > 0 Then newitm1.ConsignorName = data2(15)
                If data2.Length > 16 Then If data2(16).Length > 0 Then newitm1.ConsignorTIN = data2(16)
                If data2.Length > 17 Then If data2(17).Length > 0 Then newitm1.ConsignorAddressStreet = data2(17)
                If data2.Length > 18 Then If data2(18).Length > 0 Then newitm1.ConsignorPostalCode = data2(18)
                If data2.Length > 19 Then If data2(19).Length > 0 Then newitm1.ConsignorCityName = data2(19)
                If data2.Length > 20 Then If data2(20).Length > 0 Then newitm1.ConsignorCountryID = data2(20)
                If data2.Length > 21 Then If data2(21).Length > 0 Then newitm1.ConsigneeName = data2(21)
                If data2.Length > 22 Then If data2(22).Length > 0 Then newitm1.ConsigneeTIN = data2(22)
                If data2.Length > 23 Then If data2(23).Length > 0 Then newitm1.ConsigneeAddressStreet = data2(23)
                If data2.Length > 24 Then If data2(24).Length > 0 Then newitm1.ConsigneePostalCode = data2(24)
                If data2.Length > 25 Then If data2(25).Length > 0 Then newitm1.ConsigneeCityName = data2(25)
                If data2.Length > 26 Then If data2(26).Length > 0 Then newitm1.ConsigneeCountryID = data2(26)
                ' Each goods item gets its own row under the shared T1ID, keyed by CargoSeqNr;
                ' packages, containers and documents refer to it by that number.
                tmpds.T1_Cargoes.AddT1_CargoesRow(newitm1)
            Next
            ' As in the EDE loader, the items' gross masses replace the header total when every
            ' item has one.
            If hasGR = True AndAlso sSummary > 0 Then tmpds.T1_Operation(0).TotalGrossMass = sSummary

            '0008: packages
            For Each orow As DataRow In dt.Select("EntityID ='0008'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_PackagesRow = tmpds.T1_Packages.NewT1_PackagesRow
                newItm2.T1ID = T1_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.PackageSeqNr = data2(3)
                If data2(4).Length > 0 Then newItm2.MarksAndNumbers = data2(4)
                ' PackingCode is required and has no length check, so a package record needs at
                ' least 6 fields.
                newItm2.PackingCode = data2(5)
                If data2.Length > 6 Then If data2(6).Length > 0 Then newItm2.Quantity = data2(6)
                tmpds.T1_Packages.AddT1_PackagesRow(newItm2)
            Next

            '0009: containers
            For Each orow As DataRow In dt.Select("EntityID ='0009'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_ContainersRow = tmpds.T1_Containers.NewT1_ContainersRow
                newItm2.T1ID = T1_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.ContainerSeqNr = data2(3)
                ' Container records need at least 5 fields.
                newItm2.ContainerNo = data2(4)
                tmpds.T1_Containers.AddT1_ContainersRow(newItm2)
            Next

            '0010: previous documents. E1, E5 and E6 carry the declaration fields 7 to 12, E2 and
            ' IM the credited EDE fields 13 to 16.
            For Each orow As DataRow In dt.Select("EntityID ='0010'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_PreviousDocumentsRow = tmpds.T1_PreviousDocuments.NewT1_PreviousDocumentsRow
                newItm2.T1ID = T1_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.DocumentSeqNr = data2(3)
                newItm2.DocumentType = data2(4)
                If data2.Length > 5 Then If data2(5).Length > 0 Then newItm2.DocumentReference = data2(5)
                If data2.Length > 6 Then If data2(6).Length > 0 Then newItm2.AdditionalInformation = data2(6)
                ' Document types that IsIn matches with neither list store only fields 2 to 6. The
                ' E1/E5/E6 branch needs at least 12 fields, because field 11 has no length check.
                If IsIn(newItm2.DocumentType, "E1", "E5", "E6") Then
                    newItm2.DeclarationYear = data2(7)
                    newItm2.DeclarationCustom = data2(8).Replace("GR00", "")
                    newItm2.DeclarationType = data2(9)
                    newItm2.DeclarationID = data2(10)
                    If data2(11).Length > 0 Then newItm2.DeclarationArticle = data2(11)
                    ' Commas become points before parsing, so "1,5" and "1.5" both read 1.5. A
                    ' value with a thousands separator, such as "1,234.5", turns into "1.234.5"
                    ' and throws.
                    If data2.Length > 12 Then If data2(12).Length > 0 Then newItm2.DeclarationQuantity = Convert.ToDecimal(data2(12).Replace(",", "."), en)
                ElseIf IsIn(newItm2.DocumentType, "E2", "IM") Then
                    ' The E2/IM branch needs at least 15 fields for the MRN and article; fields 7
                    ' to 12 are ignored for these types.
                    newItm2.CreditEDEMRN = data2(13)
                    newItm2.CreditEDEArticle = data2(14)
                    If data2.Length > 15 Then If data2(15).Length > 0 Then newItm2.CreditEDENetMass = Convert.ToDecimal(data2(15).Replace(",", "."), en)
                    If data2.Length > 16 Then If data2(16).Length > 0 Then newItm2.CreditEDESuppUnits = Convert.ToDecimal(data2(16).Replace(",", "."), en)
                End If
                tmpds.T1_PreviousDocuments.AddT1_PreviousDocumentsRow(newItm2)
            Next

            '0011: produced documents and certificates
            For Each orow As DataRow In dt.Select("EntityID ='0011'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_CertificatesRow = tmpds.T1_Certificates.NewT1_CertificatesRow
                newItm2.T1ID = T1_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.CertificateSeqNr = data2(3)
                ' Fields 2 to 4 have no length check, so a certificate record needs at least 5
                ' fields.
                newItm2.DocumentType = data2(4)
                If data2.Length > 5 Then If data2(5).Length > 0 Then newItm2.DocumentReference = data2(5)
                If data2.Length > 6 Then If data2(6).Length > 0 Then newItm2.AdditionalInformation = data2(6)
                tmpds.T1_Certificates.AddT1_CertificatesRow(newItm2)
            Next

            '0012: special mentions
            For Each orow As DataRow In dt.Select("EntityID ='0012'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_SpecialMentionsRow = tmpds.T1_SpecialMentions.NewT1_SpecialMentionsRow
                newItm2.T1ID = T1_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.SpecialMentionSeqNr = data2(3)
                ' Special mention records need at least 5 fields; only the additional information
                ' in field 5 is optional.
                newItm2.SpecialMentionCode = data2(4)
                If data2.Length > 5 Then If data2(5).Length > 0 Then newItm2.AdditionalInformation = data2(5)
                tmpds.T1_SpecialMentions.AddT1_SpecialMentionsRow(newItm2)
            Next

            '0013: sensitive goods codes
            For Each orow As DataRow In dt.Select("EntityID ='0013'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_SGICodesRow = tmpds.T1_SGICodes.NewT1_SGICodesRow
                newItm2.T1ID = T1_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.SGICodeSeqNr = data2(3)
                newItm2.SGICode = data2(4)
                ' The quantity is parsed with en-US rules and no comma replacement, so "1,5" is
                ' read as 15.
                If data2.Length > 5 Then If data2(5).Length > 0 Then newItm2.SGIQuantity = Convert.ToDecimal(data2(5), en)
                tmpds.T1_SGICodes.AddT1_SGICodesRow(newItm2)
            Next

            '0014: seals
            For Each orow As DataRow In dt.Select("EntityID ='0014'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_SealingsRow = tmpds.T1_Sealings.NewT1_SealingsRow
                newItm2.T1ID = T1_GUID
                ' Seals are linked only through T1ID; they carry no goods item number.
                newItm2.SealSeqNr = data2(2)
                newItm2.SealNr = data2(3)
                tmpds.T1_Sealings.AddT1_SealingsRow(newItm2)
            Next

            '0015: offices of transit, with the expected arrival date
            For Each orow As DataRow In dt.Select("EntityID ='0015'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_CustomsRow = tmpds.T1_Customs.NewT1_CustomsRow
                newItm2.T1ID = T1_GUID
                newItm2.CustomSeqNr = data2(2)
                ' The office code loses "GR00" in the same way as the header's office codes.
                newItm2.CustomCode = data2(3).Replace("GR00", "")
                ' Only a date is kept for the arrival, with its time at midnight.
                If data2.Length > 4 Then If data2(4).Length > 0 Then newItm2.ArrivalTime = New DateTime(data2(4).Substring(0, 4), data2(4).Substring(4, 2), data2(4).Substring(6, 2))
                tmpds.T1_Customs.AddT1_CustomsRow(newItm2)
            Next

            '0016: countries of routing
            For Each orow As DataRow In dt.Select("EntityID ='0016'", "")
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docT1.T1_RoutingRow = tmpds.T1_Routing.NewT1_RoutingRow
                newItm2.T1ID = T1_GUID
                ' Routing countries also hang only on T1ID, in the order their sequence numbers
                ' give.
                newItm2.CountrySeqNr = data2(2)
                newItm2.CountryID = data2(3)
                tmpds.T1_Routing.AddT1_RoutingRow(newItm2)
            Next

            '0017: guarantees. Each new guarantee type in field 2 gets the next type number, and
            ' its references are numbered from 1. Field 7 lists the countries the guarantee is
            ' not valid for, separated by commas.
            For Each orow As DataRow In dt.Select("EntityID ='0017'", "")
                Dim data2() As String = orow("EntityData")
                Dim gType As docT1.T1_GuaranteeTypesRow = Nothing
                ' A linear search for a type already created for this load; at most one row per
                ' type text exists, because a new one is only made when none matched.
                For Each gt As docT1.T1_GuaranteeTypesRow In tmpds.T1_GuaranteeTypes
                    If gt.GuaranteeType = data2(2) Then gType = gt
                Next
                If gType Is Nothing Then
                    gType = tmpds.T1_GuaranteeTypes.NewT1_GuaranteeTypesRow
                    gType.T1ID = T1_GUID
                    ' Types are numbered in order of first appearance: the first distinct type
                    ' gets 1, the next one 2.
                    gType.GuaranteeTypeSeqNr = tmpds.T1_GuaranteeTypes.Count + 1
                    gType.GuaranteeType = data2(2)
                    tmpds.T1_GuaranteeTypes.AddT1_GuaranteeTypesRow(gType)
                End If
                Dim newItm2 As docT1.T1_GuaranteesRow = tmpds.T1_Guarantees.NewT1_GuaranteesRow
                newItm2.T1ID = T1_GUID
                newItm2.GuaranteeTypeSeqNr = gType.GuaranteeTypeSeqNr
                ' Counts the references already linked to this type through the dataset relation;
                ' the new row is not yet added, so it is not counted. Records of types A, A and B
                ' are numbered A/1, A/2 and B/1.
                newItm2.GuaranteeReferenceSeqNr = gType.GetT1_GuaranteesRows.Length + 1
                If data2.Length > 3 Then If data2(3).Length > 0 Then newItm2.GuaranteeReference = data2(3)
                If data2.Length > 4 Then If data2(4).Length > 0 Then newItm2.AccessCode = data2(4)
                If data2.Length > 5 Then If data2(5).Length > 0 Then newItm2.ReferenceDetails = data2(5)
                ' As with Security, the flag is set whenever field 6 exists, and it is 1 only for
                ' exactly "1".
                If data2.Length > 6 Then newItm2.NotValidForEC = ToBoolean(IIf(data2(6) = "1", 1, 0))
                tmpds.T1_Guarantees.AddT1_GuaranteesRow(newItm2)
                If data2.Length > 7 Then
                    ' Field 7 "DE, FR,," gives non-valid countries DE and FR; blank entries are
                    ' skipped.
                    For Each country As String In data2(7).Split(","c)
                        If country.Trim.Length > 0 Then
                            Dim nv As docT1.T1_GuaranteesNonValidCountriesRow = tmpds.T1_GuaranteesNonValidCountries.NewT1_GuaranteesNonValidCountriesRow
                            nv.T1ID = T1_GUID
                            nv.GuaranteeTypeSeqNr = newItm2.GuaranteeTypeSeqNr
                            ' Each non-valid country carries both sequence numbers of the
                            ' guarantee it was listed on.
                            nv.GuaranteeReferenceSeqNr = newItm2.GuaranteeReferenceSeqNr
                            nv.NonValidCountryID = country.Trim
                            tmpds.T1_GuaranteesNonValidCountries.AddT1_GuaranteesNonValidCountriesRow(nv)
                        End If
                    Next
                End If
            Next

            Return tmpds
        Catch ex As Exception
            ' Every failure above ends up here: a missing file, a missing 0001 or 0005 record, a
            ' record that is too short, a bad number or date, or an unknown party. No partial
            ' dataset is returned.
            Dim m As New frmFeedBack
            ' The dialog receives the message with its stack trace, together with the file name.
            m.Init(ex.Message & vbCrLf & ex.StackTrace, Nothing, FName, "")
            m.ShowDialog()
            m.Dispose()
            ' Callers must check for Nothing to tell a failed load from a loaded declaration.
            Return Nothing
        End Try
    End Function

#End Region

End Class
