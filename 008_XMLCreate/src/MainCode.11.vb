' Builds a docEDE dataset from a tilde-delimited text file. Each line is split into fields and
' staged in a two-column DataTable keyed by the first four characters of its first field, and a
' line starting with "cyvetor" is kept aside as the preamble. The first '0001' and '3116' lines
' fill a single EDE_Operation header row. Every other handled record type is then fetched from the
' staging table with Select and turned into child rows, all sharing one new Guid as EdeID. When a
' preamble is present it supplies or overrides several values; when it is absent, My.Settings and
' the dsConfiguration warehouse table are used instead. Any exception shows a frmFeedBack dialog,
' and the function then returns Nothing.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.IO
Imports System.Text
Imports System.Globalization


Partial Public Class MainCode

#Region "Load XML from Disk"

    ''' <summary>
    ''' Returns the filled dataset, or Nothing after showing the feedback dialog. With Option Strict
    ''' Off, many assignments below convert String fields to numbers, dates and arrays at run time.
    ''' A field in an unexpected format therefore raises an exception that lands in the Catch block
    ''' rather than failing at compile time.
    ''' </summary>
    Private Function LoadEDEFromDisk(ByVal FName As String) As docEDE
        ' Stays Nothing unless a preamble line is read; each later use tests it for Nothing before
        ' indexing.
        Dim Preamble() As String
        Dim tmpds As New docEDE
        ' Turns off unique and foreign-key checks while rows are added, so child tables can be
        ' filled from independent record lines in any order.
        tmpds.EnforceConstraints = False

        ' Staging table: EntityID holds the four-character record type and EntityData holds the
        ' whole split field array, so later Select calls can fetch every line of one type.
        Dim dt As New DataTable
        dt.Columns.Add("EntityID", GetType(String))
        dt.Columns.Add("EntityData", GetType(String()))

        Try
            ' Reads with the system default encoding. Fields are positional, so a line with a
            ' different layout shifts every index used below.
            Dim oSR As New StreamReader(FName, Encoding.Default)
            Dim TempString As String

            Dim ITEM_GUID As Guid
            TempString = oSR.ReadLine()
            Do While Not (TempString Is Nothing)
                ' Split keeps empty fields, so index n is always the n-th tilde-separated field
                ' and index 0 is the record type.
                Dim itms() As String = TempString.Split("~")

                ' A line whose first field starts with "cyvetor", in any case, is the preamble. If
                ' there are several, the last one wins. Every other line is keyed by the first
                ' four characters of its first field. Lines whose trimmed first field is shorter
                ' than four characters are dropped.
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

            'Get Stuff from new DS

            '0001
            ITEM_GUID = Guid.NewGuid
            Dim tmpNr As String
            Dim newitm As docEDE.EDE_OperationRow
            newitm = tmpds.EDE_Operation.NewEDE_OperationRow
            ' One new Guid per call identifies this declaration, and every child row below is
            ' stamped with the same EdeID.
            newitm.EdeID = ITEM_GUID
            newitm.DeclarationSeqNr = 1

            ' Only the first '0001' line is used. If there is none, indexing the empty Select
            ' result throws and the Catch reports it. The Object cell is cast to String()
            ' implicitly.
            Dim data1() As String = dt.Select("EntityID ='0001'")(0)("EntityData")
            ' Field 4 is read as yyyyMMdd and field 5 as HHmm. Characters 0-3, 4-5 and 6-7 give
            ' year, month and day, and 0-1 and 2-3 give hour and minute, each converted from
            ' string to Integer at run time. Seconds are zero.
            newitm.MsgDateTime = New DateTime(data1(4).Substring(0, 4), data1(4).Substring(4, 2), data1(4).Substring(6, 2), _
             data1(5).Substring(0, 2), data1(5).Substring(2, 2), 0)
            newitm.MsgSender = Convert.ToString(data1(6))
            ' "GR00" is removed wherever it appears, so a receiver such as "GR00XXXX" is stored as
            ' "XXXX".
            newitm.MsgReceiver = Convert.ToString(data1(7)).Replace("GR00", "")


            ' A preamble sets DeclarationPlace from its second field. Without one,
            ' My.Settings.DeclarationPlace fills it only while the row's value is still empty
            ' according to IsEmpty.
            If Preamble IsNot Nothing Then
                If Preamble.Length > 0 Then
                    tmpNr = Preamble(1)
                    newitm.DeclarationPlace = tmpNr
                End If
            Else
                If IsEmpty(newitm.Item("DeclarationPlace")) Then newitm.DeclarationPlace = My.Settings.DeclarationPlace
            End If

            ' From here on data1 is the first '3116' line, the declaration body. Most fields are
            ' copied only when non-empty, so unset columns stay DBNull.
            data1 = dt.Select("EntityID ='3116'")(0)("EntityData")


            ' Field 4 is again yyyyMMdd, and no time part is taken.
            newitm.DeclarationDate = New DateTime(data1(4).Substring(0, 4), data1(4).Substring(4, 2), data1(4).Substring(6, 2))

            If data1(5).Length > 0 Then newitm.DeclarationTypeA = data1(5)
            If data1(6).Length > 0 Then newitm.DeclarationTypeB = data1(6)
            If data1(7).Length > 0 Then newitm.DeclarationTypeC = data1(7)
            If data1(8).Length > 0 Then newitm.DocumentType = data1(8)

            If data1(9).Length > 0 Then newitm.ConsignorCountryID = data1(9)
            If data1(10).Length > 0 Then newitm.ConsignorTIN = data1(10)
            ' Fields 10 and 11 both feed ConsignorTIN; when both are filled, field 11 wins because
            ' it is assigned last.
            If data1(11).Length > 0 Then newitm.ConsignorTIN = data1(11)
            If data1(13).Length > 0 Then newitm.ConsignorName = data1(13)
            If data1(14).Length > 0 Then
                ' Streets longer than 35 characters are cut to their first 35 with Left; shorter
                ' ones are copied as they are.
                If data1(14).Length > 35 Then
                    newitm.ConsignorAddressStreet = Left(data1(14), 35)
                Else
                    newitm.ConsignorAddressStreet = data1(14)
                End If
            End If
            If data1(15).Length > 0 Then newitm.ConsignorCityName = data1(15)
            If data1(16).Length > 0 Then newitm.ConsignorPostalCode = data1(16)
            If data1(17).Length > 0 Then newitm.ConsignorSpecialMention = data1(17)
            ' TotalItems is mandatory. An empty field 20 throws a Greek message, which reaches the
            ' user through the Catch dialog and aborts the whole load.
            If data1(20).Length > 0 Then
                newitm.TotalItems = data1(20)
            Else
                Throw New Exception("Δέν εχετε συμπληρωσει συνολικο αριθμό ειδών")
            End If
            If data1(21).Length > 0 Then newitm.TotalPackages = data1(21)
            If data1(22).Length > 0 Then newitm.LRN = data1(22)

            ' With a preamble, its third field with trailing spaces removed becomes the message
            ' identification. Without one, it is the first nine characters of the LRN in field 22
            ' plus the last five of the trimmed LRN. For example, "ABCDEFGHIJKLMNOPQRST" gives
            ' "ABCDEFGHI" & "PQRST" = "ABCDEFGHIPQRST".
            If Preamble IsNot Nothing Then
                If Preamble.Length > 2 Then
                    newitm.MessageIdentification = Preamble(2).TrimEnd()
                End If
            Else
                newitm.MessageIdentification = data1(22).Substring(0, 9) & Right(data1(22).TrimEnd(), 5)
            End If

            If data1(23).Length > 0 Then newitm.ConsigneeCountryID = data1(23)
            If data1(24).Length > 0 Then newitm.ConsigneeTIN = data1(24)
            ' As for the consignor, field 25 overrides field 24 when both are filled.
            If data1(25).Length > 0 Then newitm.ConsigneeTIN = data1(25)
            If data1(27).Length > 0 Then newitm.ConsigneeName = data1(27)
            If data1(28).Length > 0 Then
                If data1(28).Length > 35 Then
                    newitm.ConsigneeAddressStreet = Left(data1(28), 35)
                Else
                    newitm.ConsigneeAddressStreet = data1(28)
                End If
            End If
            If data1(29).Length > 0 Then newitm.ConsigneeCityName = data1(29)
            If data1(30).Length > 0 Then newitm.ConsigneePostalCode = data1(30)
            If data1(31).Length > 0 Then newitm.ConsigneeSpecialMention = data1(31)
            If data1(34).Length > 0 Then newitm.PersonInCharge = data1(34)
            If data1(35).Length > 0 Then newitm.KAP = data1(35)
            ' Broker country and TIN are trimmed, while most other header fields keep their
            ' padding.
            If data1(36).Length > 0 Then newitm.BrokerCountryID = data1(36).Trim
            If data1(37).Length > 0 Then newitm.BrokerTIN = data1(37).Trim

            If data1(38).Length > 0 Then newitm.BrokerType = data1(38)
            If data1(39).Length > 0 Then newitm.BrokerSpecialMention = data1(39)

            If data1(40).Trim.Length > 0 Then newitm.CountryOfDispatchCode = data1(40)
            If data1(41).Trim.Length > 0 Then newitm.CountryOfDestinationCode = data1(41)

            ' EDEType is first derived from dispatch (40) and destination (41): 1 when only the
            ' destination is "GR", 2 when only dispatch is "GR". DeclarationTypeA then overrides,
            ' with "IM" forcing 1 and "EX" forcing 2; dispatch "DE", destination "GR" and type
            ' "EX" end as 2. If both or neither country is "GR" and type A is neither code,
            ' EDEType stays unset.
            If data1(41) = "GR" And data1(40) <> "GR" Then newitm.EDEType = 1
            If data1(40) = "GR" And data1(41) <> "GR" Then newitm.EDEType = 2
            If newitm.DeclarationTypeA = "IM" Then newitm.EDEType = 1
            If newitm.DeclarationTypeA = "EX" Then newitm.EDEType = 2

            If data1(42).Length > 0 Then newitm.DepartureVesselName = data1(42)
            If data1(43).Length > 0 Then newitm.DepartureVesselFlag = data1(43)
            ' Only a field equal to "0" gives False. Any other value, including an empty one,
            ' marks the declaration as containerized.
            newitm.Containerized = ToBoolean(IIf(data1(45) = "0", 0, 1))

            If data1(46).Trim.Length > 0 Then newitm.DeliveryTerms = data1(46)

            ' Preamble fields 6 and 7, when present and non-empty, supply the delivery terms
            ' description and complementary code, which the '3116' line does not carry.
            If Preamble IsNot Nothing Then
                If Preamble.Length > 6 Then
                    If Preamble(6).Length > 0 Then newitm.DeliveryTermsDescription = Preamble(6)
                End If
                If Preamble.Length > 7 Then
                    If Preamble(7).Length > 0 Then newitm.ComplementaryCode = Preamble(7)
                End If
            End If

            If data1(47).Trim.Length > 0 Then newitm.BorderVesselName = data1(47)
            If data1(48).Trim.Length > 0 Then newitm.BorderVesselFlag = data1(48)

            If data1(50).Trim.Length > 0 Then newitm.CurrencyID = data1(50)
            ' Amounts are parsed with en-US rules, so "." is the decimal separator whatever the
            ' machine culture; "1234.50" becomes 1234.5.
            If data1(51).Length > 0 Then newitm.CurrencyAmount = Convert.ToDecimal(data1(51), New CultureInfo("en-US"))
            If data1(52).Length > 0 Then newitm.CurrencyRate = Convert.ToDecimal(data1(52), New CultureInfo("en-US"))

            ' CommercialType is the two fields joined, and it is set only when both are present.
            If data1(53).Length > 0 And data1(54).Length > 0 Then newitm.CommercialType = data1(53) & data1(54)

            If data1(55).Trim.Length > 0 Then newitm.BorderTransportMode = data1(55)
            If data1(56).Trim.Length > 0 Then newitm.InlandTransportMode = data1(56)
            If data1(57).Length > 0 Then newitm.PlaceOfLoading = data1(57)

            If data1(58).Length > 0 Then newitm.InvoiceDetails = data1(58)
            If data1(59).Trim.Length > 0 Then newitm.DepartureCustom = data1(59).Replace("GR00", "")
            ' Fields from index 60 on are optional, so shorter lines are accepted and the length
            ' guards keep each index inside the array.
            If data1.Length > 60 Then If data1(60).Length > 0 Then newitm.LocationofGoods = data1(60)
            ' This is only the declared total. It is replaced after the cargo loop by the sum of
            ' cargo gross masses when every cargo has one.
            If data1.Length > 61 Then If data1(61).Trim.Length > 0 Then newitm.TotalGrossMass = Convert.ToDecimal(data1(61), New CultureInfo("en-US"))
            If data1.Length > 62 Then If data1(62).Length > 0 Then newitm.SpecificCircumstanceIndicator = data1(62)
            If data1.Length > 63 Then If data1(63).Length > 0 Then newitm.TransportChargesPaymentType = data1(63)
            If data1.Length > 64 Then If data1(64).Length > 0 Then newitm.CommercialReference = data1(64)

            ' A non-empty ninth preamble field sets both ManualEntryNumber and MRN, because the
            ' colon keeps both statements under the single-line If. ManualEntryYear then becomes
            ' the current year.
            If Preamble IsNot Nothing Then
                If Preamble.Length > 8 Then
                    If Preamble(8).Length > 0 Then newitm.ManualEntryNumber = Preamble(8) : newitm.MRN = Preamble(8)
                    If Preamble(8).Length > 0 Then newitm.ManualEntryYear = Now.Year.ToString
                End If
            End If

            ' The header row is added before any child rows, because the cargo loop writes back to
            ' it through EDE_Operation(0).
            tmpds.EDE_Operation.AddEDE_OperationRow(newitm)

            'icS: 3131
            Dim oRows As DataRow() = dt.Select("EntityID ='3131'", "")
            ' Each '3131' line becomes one routing row, with its sequence number and country code
            ' taken from fields 2 and 3.
            For Each ose As DataRow In oRows
                Dim data2() As String = ose("EntityData")
                Dim newicS As docEDE.EDE_RoutingRow
                newicS = tmpds.EDE_Routing.NewEDE_RoutingRow
                newicS.EdeID = ITEM_GUID
                newicS.CountrySeqNr = data2(2)
                newicS.CountryID = data2(3)
                tmpds.EDE_Routing.AddEDE_RoutingRow(newicS)
            Next

            'Cargoes
            Dim hasGR As Boolean = True
            'isc As 3118
            Dim sSummary As Decimal
            ' Each '3118' line is one cargo. hasGR turns False as soon as one cargo lacks a gross
            ' mass, and sSummary accumulates the masses that are present, starting from zero.
            oRows = dt.Select("EntityID ='3118'", "")
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newitm1 As docEDE.EDE_CargoesRow
                newitm1 = tmpds.EDE_Cargoes.NewEDE_CargoesRow
                newitm1.EdeID = ITEM_GUID
                newitm1.CargoSeqNr = data2(2)
                If data2(3).Length > 0 Then newitm1.MarksAndNumbers = data2(3)

                ' Cargo lines can set header values. Each non-empty field 4 overwrites
                ' EUConsignorTIN on the single header row, so the last cargo that carries one
                ' decides.
                If data2(4).Length > 0 Then tmpds.EDE_Operation(0).Item("EUConsignorTIN") = data2(4)

                ' Field 5 needs at least ten characters and is regrouped as 4.4.2, so "1234567890"
                ' becomes "1234.5678.90". A shorter value makes Substring throw into the Catch.
                If data2(5).Length > 0 Then newitm1.Taric = String.Format("{0}.{1}.{2}", data2(5).Substring(0, 4), data2(5).Substring(4, 4), data2(5).Substring(8, 2))


                ' TaricB always has three dot-separated parts, with "0000" standing in for each
                ' empty field; fields "1234", "" and "5678" give "1234.0000.5678".
                Dim taricNr As String
                If data2(6).Length > 0 Then
                    taricNr = data2(6)
                Else
                    taricNr = "0000"
                End If
                If data2(7).Length > 0 Then
                    taricNr = taricNr & "." & data2(7)
                Else
                    taricNr = taricNr & ".0000"
                End If
                If data2(8).Length > 0 Then
                    taricNr = taricNr & "." & data2(8)
                Else
                    taricNr = taricNr & ".0000"
                End If
                newitm1.TaricB = taricNr

                ' Each non-empty origin also overwrites the header's CountryOfOrigin, so the last
                ' such cargo wins.
                If data2(9).Length > 0 Then newitm1.CargoOrigin = data2(9) : tmpds.EDE_Operation(0).CountryOfOrigin = data2(9)


                ' In this single-line If, both the assignment and the addition to sSummary run
                ' when field 10 is present. An empty field runs the Else branch and clears hasGR.
                If data2(10).Length > 0 Then newitm1.GrossMass = Convert.ToDecimal(data2(10), New CultureInfo("en-US")) : sSummary += newitm1.GrossMass Else hasGR = False
                If data2(11).Length > 0 Then newitm1.PreferenceKey = data2(11)

                If data2(12).Length > 0 Then newitm1.NetMass = Convert.ToDecimal(data2(12), New CultureInfo("en-US"))

                ' Procedure keys are copied even when empty, so these columns hold empty strings
                ' rather than DBNull.
                newitm1.CustomsProcedureKey = data2(13)
                newitm1.OldCustomsProcedureKey = data2(14)

                If data2(15).Length > 0 Then newitm1.Code44aKey = data2(15)
                If data2(16).Length > 0 Then newitm1.Code44bKey = data2(16)
                If data2(17).Length > 0 Then newitm1.TarrifQuota = data2(17)
                If data2(18).Length > 0 Then newitm1.SupplementaryUnits = Convert.ToDecimal(data2(18), New CultureInfo("en-US"))

                If data2(19).Length > 0 Then newitm1.ProductPrice = Convert.ToDecimal(data2(19), New CultureInfo("en-US"))
                If data2(21).Length > 0 Then newitm1.StatisticalValue = Convert.ToDecimal(data2(21), New CultureInfo("en-US"))
                ' Code37bKey is the two fields joined and is set only when both exist.
                If data2(22).Length > 0 And data2(23).Length > 0 Then
                    newitm1.Code37bKey = data2(22) & data2(23)
                End If
                If data2(24).Length > 0 Then newitm1.DeferredPaymentKey = data2(24)
                If data2(25).Length > 0 Then newitm1.TaxDepositCustom = data2(25)
                If data2(26).Length > 0 Then newitm1.TaxDepositLicense = data2(26)
                If data2(27).Length > 0 Then newitm1.TaxDepositLicenseDate = New DateTime(data2(27).Substring(0, 4), data2(27).Substring(4, 2), data2(27).Substring(6, 2))

                ' With a preamble, its fifth field fills TaxDepositCustom only when field 25 is
                ' empty. Without a preamble, the configuration row whose WarehouseID equals
                ' TaxDepositLicense supplies WarehouseCustom and replaces any field 25 value. If
                ' no row matches, the value is left unchanged.
                If Preamble IsNot Nothing Then
                    If Preamble.Length > 4 And data2(25).Length = 0 Then
                        newitm1.TaxDepositCustom = Preamble(4)
                    End If

                Else
                    ' Convert.ToString on the Item value turns an unset (DBNull) license into an
                    ' empty lookup key.
                    Dim WHSE As dsConfiguration.XMLConfigurationRow = dsConfiguration.XMLConfiguration.FindByWarehouseID((Convert.ToString(newitm1.Item("TaxDepositLicense"))))
                    If WHSE IsNot Nothing Then
                        newitm1.TaxDepositCustom = Convert.ToString(WHSE.Item("WarehouseCustom"))
                    End If
                End If

                If data2(28).Length > 0 Then newitm1.SavingWarehouseCustomsRegion = data2(28)

                If data2(29).Length > 0 Then newitm1.SavingWarehouseLicense = data2(29)

                If data2(30).Length > 0 Then newitm1.SavingWarehouseType = data2(30)
                If data2(31).Length > 0 Then newitm1.SavingWarehouseCountry = data2(31)

                ' This runs after field 27 was parsed and can replace that date. A non-empty
                ' fourth preamble field "nn" becomes 1 January of year 20nn. Without a preamble,
                ' the WarehouseDate of the configuration row matching SavingWarehouseLicense is
                ' used, when there is one.
                If Preamble IsNot Nothing Then
                    If Preamble.Length > 3 Then
                        If Preamble(3).Length > 0 Then
                            newitm1.TaxDepositLicenseDate = New DateTime("20" & Preamble(3), 1, 1)
                        End If
                    End If
                Else
                    Dim WHSE As dsConfiguration.XMLConfigurationRow = dsConfiguration.XMLConfiguration.FindByWarehouseID((Convert.ToString(newitm1.Item("SavingWarehouseLicense"))))
                    If WHSE IsNot Nothing Then
                        newitm1.TaxDepositLicenseDate = WHSE.WarehouseDate
                    End If
                End If
                ' The sixth preamble field fills SavingWarehouseType only when field 30 is empty
                ' and the preamble value is non-empty. Without a preamble, the configured
                ' WarehouseType for SavingWarehouseLicense overrides field 30 whenever a match
                ' exists.
                If Preamble IsNot Nothing Then
                    If Preamble.Length > 5 And data2(30).Length = 0 Then
                        If Preamble(5).Length > 0 Then
                            newitm1.SavingWarehouseType = Preamble(5)
                        End If
                    End If
                Else
                    Dim WHSE As dsConfiguration.XMLConfigurationRow = dsConfiguration.XMLConfiguration.FindByWarehouseID((Convert.ToString(newitm1.Item("SavingWarehouseLicense"))))
                    If WHSE IsNot Nothing Then
                        newitm1.SavingWarehouseType = Convert.ToString(WHSE.Item("WarehouseType"))
                    End If
                End If

                If data2(32).Length > 0 Then newitm1.Description = data2(32)
                ' Indexes 33 and up are optional trailing fields, and each is read only when the
                ' line is long enough.
                If data2.Length > 33 Then If data2(33).Length > 0 Then newitm1.TarrifSupplementaryUnitsID = data2(33)
                If data2.Length > 34 Then If data2(34).Length > 0 Then newitm1.SpecialMentions = data2(34)
                If data2.Length > 35 Then If data2(35).Length > 0 Then newitm1.Code43 = data2(35)
                ' Fields 40-42 all feed the cargo ConsignorTIN, and fields 50-52 feed
                ' ConsigneeTIN; the last non-empty one wins.
                If data2.Length > 40 Then If data2(40).Length > 0 Then newitm1.ConsignorTIN = data2(40)
                If data2.Length > 41 Then If data2(41).Length > 0 Then newitm1.ConsignorTIN = data2(41)
                If data2.Length > 42 Then If data2(42).Length > 0 Then newitm1.ConsignorTIN = data2(42)
                If data2.Length > 43 Then If data2(43).Length > 0 Then newitm1.ConsignorName = data2(43)
                If data2.Length > 44 Then If data2(44).Length > 0 Then newitm1.ConsignorAddressStreet = data2(44)
                If data2.Length > 45 Then If data2(45).Length > 0 Then newitm1.ConsignorCityName = data2(45)
                If data2.Length > 46 Then If data2(46).Length > 0 Then newitm1.ConsignorPostalCode = data2(46)

                If data2.Length > 50 Then If data2(50).Length > 0 Then newitm1.ConsigneeTIN = data2(50)
                If data2.Length > 51 Then If data2(51).Length > 0 Then newitm1.ConsigneeTIN = data2(51)
                If data2.Length > 52 Then If data2(52).Length > 0 Then newitm1.ConsigneeTIN = data2(52)
                If data2.Length > 53 Then If data2(53).Length > 0 Then newitm1.ConsigneeName = data2(53)
                If data2.Length > 54 Then If data2(54).Length > 0 Then newitm1.ConsigneeAddressStreet = data2(54)
                If data2.Length > 55 Then If data2(55).Length > 0 Then newitm1.ConsigneeCityName = data2(55)
                If data2.Length > 56 Then If data2(56).Length > 0 Then newitm1.ConsigneePostalCode = data2(56)

                ' The cargo row is added before the check, so the supplementary-units row can be
                ' linked to it as parent.
                tmpds.EDE_Cargoes.AddEDE_CargoesRow(newitm1)
                Dim changed As Boolean = False
                ' A supplementary-units row is created only when the cargo has a tariff unit ID
                ' and a quantity above zero. Its key comes from RevertSupUnits and its sequence
                ' number is always 1. '3124' lines add further rows to the same table, so one
                ' cargo can get rows from both sources.
                If IsEmpty(newitm1.Item("TarrifSupplementaryUnitsID")) = False AndAlso ToDecimal(newitm1.Item("SupplementaryUnits")) > 0 Then changed = True

                If changed = True Then
                    Dim newItm2 As docEDE.EDE_SupUnitsRow
                    newItm2 = tmpds.EDE_SupUnits.NewEDE_SupUnitsRow
                    newItm2.SupUnitKey = RevertSupUnits(newitm1.TarrifSupplementaryUnitsID)
                    newItm2.SupUnitQty = newitm1.SupplementaryUnits
                    newItm2.SupUnitSeqNr = 1
                    newItm2.CargoSeqNr = newitm1.CargoSeqNr
                    'connect to Parent
                    newItm2.EDE_CargoesRowParent = newitm1
                    newItm2.EdeID = ITEM_GUID
                    tmpds.EDE_SupUnits.AddEDE_SupUnitsRow(newItm2)

                End If

            Next

            'total Gross Mass
            Dim changed1 As Boolean = False
            ' The sum replaces the header total only when every cargo had a gross mass and the sum
            ' is positive; cargoes of 10.5 and 4.5 give 15. If any cargo lacked one, or there were
            ' no cargo lines, field 61 of '3116' is kept.
            If hasGR = True AndAlso sSummary > 0 Then changed1 = True
            If changed1 = True Then tmpds.EDE_Operation(0).TotalGrossMass = sSummary


            'Packages: 3128
            oRows = dt.Select("EntityID ='3128'", "")
            ' Each '3128' line becomes a package row. Field 6, the packing code, is copied even
            ' when empty.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_PackagesRow
                newItm2 = tmpds.EDE_Packages.NewEDE_PackagesRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.PackageSeqNr = data2(3)
                newItm2.PackingCode = data2(6)

                If data2(4).Length > 0 Then newItm2.MarksAndNumbers = data2(4)

                ' Quantity may come from field 7 or field 8; when both are filled, field 8 wins.
                If data2.Length > 7 Then If data2(7).Length > 0 Then newItm2.Quantity = data2(7)
                If data2.Length > 8 Then If data2(8).Length > 0 Then newItm2.Quantity = data2(8)
                tmpds.EDE_Packages.AddEDE_PackagesRow(newItm2)
            Next

            'Containers: 3126
            oRows = dt.Select("EntityID ='3126'", "")
            ' Each '3126' line becomes a container row, keyed by the cargo and container sequence
            ' numbers in fields 2 and 3.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_ContainersRow
                newItm2 = tmpds.EDE_Containers.NewEDE_ContainersRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.ContainerSeqNr = data2(3)
                newItm2.ContainerNo = data2(4)
                tmpds.EDE_Containers.AddEDE_ContainersRow(newItm2)
            Next

            'Certificates: 3125
            oRows = dt.Select("EntityID ='3125'", "")
            ' Each '3125' line is a certificate; DocumentReference is set only when field 5 is
            ' non-empty.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_CertificatesRow
                newItm2 = tmpds.EDE_Certificates.NewEDE_CertificatesRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.CertificateSeqNr = data2(3)
                newItm2.DocumentType = data2(4)
                If data2(5).Length > 0 Then newItm2.DocumentReference = data2(5)
                tmpds.EDE_Certificates.AddEDE_CertificatesRow(newItm2)
            Next

            ' 3120 Vehicles
            oRows = dt.Select("EntityID ='3120'", "")
            ' Each '3120' line is a vehicle. Fields 4-7 are copied as strings even when empty.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_VehiclesRow
                newItm2 = tmpds.EDE_Vehicles.NewEDE_VehiclesRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.VehicleSeqNr = data2(3)

                newItm2.VehicleTypeKey = Convert.ToString(data2(4))
                newItm2.EngineID = Convert.ToString(data2(5))
                newItm2.FuelType = Convert.ToString(data2(6))
                newItm2.EngineType = Convert.ToString(data2(7))

                ' Fields from index 8 on are optional and skipped when blank. CC and IsNew pass
                ' through ToInteger and ToBoolean, and index 12 is not read.
                If data2.Length > 8 Then If data2(8).Trim.Length > 0 Then newItm2.ModelYear = Convert.ToString(data2(8))
                If data2.Length > 9 Then If data2(9).Trim.Length > 0 Then newItm2.Model = Convert.ToString(data2(9))
                If data2.Length > 10 Then If data2(10).Trim.Length > 0 Then newItm2.CC = ToInteger(data2(10))
                If data2.Length > 11 Then If data2(11).Trim.Length > 0 Then newItm2.IsNew = ToBoolean(data2(11))
                If data2.Length > 13 Then If data2(13).Trim.Length > 0 Then newItm2.VehicleFactoryType = Convert.ToString(data2(13))
                tmpds.EDE_Vehicles.AddEDE_VehiclesRow(newItm2)
            Next

            ' 3122 Products
            oRows = dt.Select("EntityID ='3122'", "")
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_ProductsRow
                newItm2 = tmpds.EDE_Products.NewEDE_ProductsRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.ProductSeqNr = data2(3)
                newItm2.ProductID = data2(4)
                ' Quantity is parsed unconditionally with en-US rules, so an empty field 5 raises
                ' an exception and ends the load through the Catch.
                newItm2.Quantity = Convert.ToDecimal(data2(5), New CultureInfo("en-US"))

                tmpds.EDE_Products.AddEDE_ProductsRow(newItm2)

            Next

            ' PreviousDocuments: 3130
            oRows = dt.Select("EntityID ='3130'", "")
            ' Each '3130' line is a previous document. The If chain below chooses which fields
            ' apply from DocumentType and DocumentTypeKey.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_PreviousDocumentsRow
                newItm2 = tmpds.EDE_PreviousDocuments.NewEDE_PreviousDocumentsRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.DocumentSeqNr = data2(3)
                newItm2.DocumentTypeKey = data2(4)
                newItm2.DocumentType = data2(5)
                ' Commas in fields 13, 20 and 21 become dots before en-US parsing. Without this,
                ' "12,5" would be read with the comma as a thousands separator and give 125
                ' instead of 12.5.
                If data2.Length > 13 Then
                    data2(13) = data2(13).Replace(",", ".")
                End If
                If data2.Length > 20 Then
                    data2(20) = data2(20).Replace(",", ".")
                End If
                If data2.Length > 21 Then
                    data2(21) = data2(21).Replace(",", ".")
                End If

                ' Type "X" with any key except "337" refers to an earlier declaration. Fields 8-11
                ' give its customs office, year, ID and type, and field 12 gives the article,
                ' which is required and throws when empty.
                If newItm2.DocumentType = "X" And newItm2.DocumentTypeKey <> "337" Then
                    newItm2.DeclarationCustom = data2(8)
                    newItm2.DeclarationYear = data2(9)
                    newItm2.DeclarationID = data2(10)
                    newItm2.DeclarationType = data2(11)
                    If data2(12).Length > 0 Then
                        newItm2.DeclarationArticle = data2(12)
                    Else
                        Throw New Exception("Δεν εχετε συμπληρώσει αριθμό πιστουμενου στιχου στη θεση 40 προηγουμενα παραστατικά")
                    End If
                    newItm2.DeclarationQuantity = Convert.ToDecimal(data2(13), New CultureInfo("en-US"))
                    ' The BL type is stored only when numeric. The AWB is stored only when not
                    ' blank, with trailing spaces removed.
                    If data2.Length > 14 Then If data2(14).Length > 0 Then If IsNumeric(data2(14)) Then newItm2.DeclarationBLType = data2(14)
                    If data2.Length > 15 Then If data2(15).Length > 0 Then If ToString(data2(15)).Trim.Length > 0 Then newItm2.DeclarationAWB = ToString(data2(15)).TrimEnd
                ElseIf (newItm2.DocumentType = "Y" Or newItm2.DocumentType = "Z") And IsIn(newItm2.DocumentTypeKey, "IM", "EX", "EU", "CO") Or newItm2.DocumentType = "X" And newItm2.DocumentTypeKey = "337" Then
                    ' Field 6 is an MRN split by position. Characters 0-1 give the year after
                    ' "20", 2-9 the customs office with "GR00" removed, and 10-16 the number. For
                    ' example, "YYGR00CCCCNNNNNNN" gives "20YY", "CCCC" and "NNNNNNN".
                    If data2(6).Length > 0 Then newItm2.CreditEDEMRN = data2(6)
                    If data2(6).Length > 0 Then newItm2.CreditEDEYear = "20" & data2(6).Substring(0, 2)
                    If data2(6).Length > 0 Then newItm2.CreditEDECustom = data2(6).Substring(2, 8).Replace("GR00", "")
                    If data2(6).Length > 0 Then newItm2.CreditEDEID = data2(6).Substring(10, 7)
                    ' Slashes are stripped from the quantity before parsing, and field 21 is read
                    ' as supplementary units.
                    If data2.Length > 20 Then If data2(20).Length > 0 Then newItm2.CreditEDEQuantity = Convert.ToDecimal(data2(20).Replace("/", ""), New CultureInfo("en-US"))
                    If data2.Length > 21 Then If data2(21).Length > 0 Then newItm2.CreditEDESuppUnits = Convert.ToDecimal(data2(21), New CultureInfo("en-US"))

                    ' The article number is copied for every document in this branch, with its
                    ' slashes removed.
                    newItm2.CreditEDEArticle = data2(7).Replace("/", "")
                    If newItm2.DocumentType = "Z" Then
                        If data2.Length > 20 Then If data2(20).Length > 0 Then newItm2.CreditEDEQuantity = Convert.ToDecimal(data2(20).Replace("/", ""), New CultureInfo("en-US"))
                        If data2.Length > 21 Then If data2(21).Length > 0 Then newItm2.CreditEDESuppUnits = Convert.ToDecimal(data2(21), New CultureInfo("en-US"))
                    End If

                ElseIf newItm2.DocumentType = "Z" And IsIn(newItm2.DocumentTypeKey, "820", "821", "822", "952") Then
                    ' For type "Z" with the four listed keys, a non-empty field 6 must be at least
                    ' 17 characters long. It is then split the same way as the MRN above, and
                    ' shorter values throw.
                    If data2(6).Length > 0 Then
                        If data2(6).Length >= 17 Then
                            newItm2.T1MRN = data2(6)
                            newItm2.T1Year = "20" & data2(6).Substring(0, 2)
                            newItm2.T1Custom = data2(6).Substring(2, 8).Replace("GR00", "")
                            newItm2.T1Nr = data2(6).Substring(10, 7)
                        Else
                            Throw New Exception("ΤΟ ΜΡΝ που έχετε δηλώσει στα προηγουμενα παραστατικά ειναι μικρότερο απο 17 χαρακτήρες")
                        End If
                    End If
                    If data2(7).Length > 0 Then newItm2.T1Article = data2(7)
                    ' When field 20 exists it must be numeric. IsNumeric returns False for an
                    ' empty string, so an empty field 20 also throws here.
                    If data2.Length > 20 Then
                        If IsNumeric(data2(20)) = True Then
                            If data2(20).Length > 0 Then newItm2.CreditEDEQuantity = Convert.ToDecimal(data2(20), New CultureInfo("en-US"))
                        Else
                            Throw New Exception("Λάθος στην συμπλήρωση του πιστουμενου στίχου. Δεν εχετε δηλώσει αριθμό στίχου")
                        End If
                    End If
                Else
                    ' Any other type and key combination keeps only the free-text reference from
                    ' field 16.
                    If data2.Length > 16 Then If data2(16).Length > 0 Then newItm2.DocumentReference = data2(16)

                End If
                tmpds.EDE_PreviousDocuments.AddEDE_PreviousDocumentsRow(newItm2)
            Next

            'Cargo values
            For Each newItm1 As docEDE.EDE_CargoesRow In tmpds.EDE_Cargoes
                ' Every cargo gets three value rows with IDs 1, 2 and 3 and fixed Greek
                ' descriptions, tied to the cargo through EDE_CargoesRow. Only ID 1 carries data:
                ' the header's currency, rate and full amount, copied through Item so DBNull
                ' passes through. It also gets the cargo's StatisticalValue when that is above
                ' zero.
                Dim newItm2 As docEDE.EDE_CargoValueRow
                newItm2 = tmpds.EDE_CargoValue.NewEDE_CargoValueRow
                newItm2.EdeID = ITEM_GUID
                newItm2.EDE_CargoesRow = newItm1
                newItm2.CargoSeqNr = newItm1.CargoSeqNr
                newItm2.CargoValueID = 1
                newItm2.Description = "ΑΞΙΑ"
                newItm2.Item("CurrencyID") = newitm.Item("CurrencyID")
                newItm2.Item("CurrencyRate") = newitm.Item("CurrencyRate")
                newItm2.Item("CurrencyNetValue") = newitm.Item("CurrencyAmount")
                If ToDecimal(newItm1.Item("StatisticalValue")) > 0 Then newItm2.NetValue = newItm1.StatisticalValue
                tmpds.EDE_CargoValue.AddEDE_CargoValueRow(newItm2)

                newItm2 = tmpds.EDE_CargoValue.NewEDE_CargoValueRow
                newItm2.EdeID = ITEM_GUID
                newItm2.EDE_CargoesRow = newItm1
                newItm2.CargoSeqNr = newItm1.CargoSeqNr
                newItm2.CargoValueID = 2
                newItm2.Description = "ΝΑΥΛΟΣ"
                tmpds.EDE_CargoValue.AddEDE_CargoValueRow(newItm2)

                newItm2 = tmpds.EDE_CargoValue.NewEDE_CargoValueRow
                newItm2.EdeID = ITEM_GUID
                newItm2.EDE_CargoesRow = newItm1
                newItm2.CargoSeqNr = newItm1.CargoSeqNr
                newItm2.CargoValueID = 3
                newItm2.Description = "ΑΣΦΑΛΕΙΑ"
                tmpds.EDE_CargoValue.AddEDE_CargoValueRow(newItm2)
            Next

            '3121 TaxCharges
            oRows = dt.Select("EntityID ='3121'", "")
            ' Each '3121' line is a tax charge. Field 5 is not read, and field 6, the net value,
            ' is required and parsed with en-US rules. Fields 7-9 are optional.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_TaxChargesRow
                newItm2 = tmpds.EDE_TaxCharges.NewEDE_TaxChargesRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.TaxChargesID = data2(3)
                newItm2.TaxID = data2(4)

                newItm2.TaxNetValue = Convert.ToDecimal(data2(6), New CultureInfo("en-US"))
                If data2.Length > 7 Then
                    If data2(7).Length > 0 Then newItm2.TaxBaseValue = Convert.ToDecimal(data2(7), New CultureInfo("en-US"))
                End If
                If data2.Length > 8 Then
                    If data2(8).Length > 0 Then newItm2.TaxFactor = Convert.ToDecimal(data2(8), New CultureInfo("en-US"))
                End If
                If data2.Length > 9 Then
                    If data2(9).Length > 0 Then newItm2.PaymentTerm = data2(9)
                End If
                tmpds.EDE_TaxCharges.AddEDE_TaxChargesRow(newItm2)
            Next

            '3124 Supunits
            oRows = dt.Select("EntityID ='3124'", "")
            ' Each '3124' line adds a supplementary-units row with its key copied as given. Field
            ' 3 is not read, and neither a sequence number nor a parent link is set here.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_SupUnitsRow
                newItm2 = tmpds.EDE_SupUnits.NewEDE_SupUnitsRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.SupUnitKey = data2(4)
                If data2(5).Length > 0 Then newItm2.SupUnitQty = Convert.ToDecimal(data2(5), New CultureInfo("en-US"))

                tmpds.EDE_SupUnits.AddEDE_SupUnitsRow(newItm2)
            Next

            'SpecMentions 3127
            oRows = dt.Select("EntityID ='3127'", "")
            ' Each '3127' line adds a special mention; AdditionalInformation comes from field 5
            ' only when that field exists and is non-empty.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_SpecialMentionsRow
                newItm2 = tmpds.EDE_SpecialMentions.NewEDE_SpecialMentionsRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.SpecialMentionSeqNr = data2(3)
                newItm2.SpecialMentionCode = data2(4)
                If data2.Length > 5 Then
                    If data2(5).Length > 0 Then newItm2.AdditionalInformation = data2(5)
                End If
                tmpds.EDE_SpecialMentions.AddEDE_SpecialMentionsRow(newItm2)
            Next

            'Guarantees 3140
            oRows = dt.Select("EntityID ='3140'", "")
            ' GRN is copied whenever field 4 exists, even when empty. The guarantee value is set
            ' only when field 5 is non-empty.
            For Each orow As DataRow In oRows
                Dim data2() As String = orow("EntityData")
                Dim newItm2 As docEDE.EDE_GuaranteesRow
                newItm2 = tmpds.EDE_Guarantees.NewEDE_GuaranteesRow
                newItm2.EdeID = ITEM_GUID
                newItm2.CargoSeqNr = data2(2)
                newItm2.GuaranteeSeqNr = data2(3)
                If data2.Length > 4 Then newItm2.GRN = Convert.ToString(data2(4))
                If data2.Length > 5 Then
                    If data2(5).Length > 0 Then newItm2.GuaranteeValue = Convert.ToDecimal(data2(5), New CultureInfo("en-US"))
                End If
                tmpds.EDE_Guarantees.AddEDE_GuaranteesRow(newItm2)
            Next

            ' Only the docEDE dataset is returned; the staging table is left behind.
            Return tmpds
        Catch ex As Exception
            ' Any failure, including the explicit Greek validation messages above, is shown with
            ' its stack trace and the file name in the feedback form. The function then returns
            ' Nothing, so callers must check for it before using the result.
            Dim m As New frmFeedBack
            m.Init(ex.Message & vbCrLf & ex.StackTrace, Nothing, FName, "")
            m.ShowDialog()
            m.Dispose()
            Return Nothing
        End Try
    End Function

#End Region


End Class
