' Reads a tilde-delimited text file into a new docEFK dataset: one operation row plus its
' consignee, cargo, certificate, excise-goods, vehicle, tax-charge and package rows.
' LoadEFKFromDisk first sorts each line by its four-character record code into a scratch
' DataTable, keeping the split fields as an array. It then pulls out each code with Select and
' maps fields by fixed position. All rows share one new Guid as EFKID, and child rows refer to
' their cargo through CargoSeqNr or parent-row links, so cargo rows must exist before excise goods
' look them up. Any failure is shown in a feedback dialog and yields Nothing.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Text
Imports System.Globalization
Imports DevExpress.XtraEditors

Partial Public Class MainCode


#Region "Load EFK"

    ''' <summary>
    ''' Fields are addressed by zero-based position in each split line, and position 0 carries the
    ''' record code. When two positions feed the same column, the assignment that runs later wins,
    ''' so the order of the If lines decides precedence. Values from the header line, when present,
    ''' take priority over configuration lookups and derived values.
    ''' </summary>
    Private Function LoadEFKFromDisk(ByVal FName As String) As docEFK
        Try
            Dim sr As New StreamReader(FName, System.Text.Encoding.Default)
            Dim S As String = sr.ReadLine
            Dim MyPackageID As Guid

            Dim EFKDocument As New docEFK
            ' Constraints are switched off so keys and relations are not checked as each row is
            ' added. Nothing here switches them back on, so the caller receives the dataset with
            ' checks still disabled.
            EFKDocument.EnforceConstraints = False
            ' Scratch table: EntityID holds the record code and EntityData the whole split line as
            ' a String array, so later steps can index any field of a record.
            Dim myDataTable As New DataTable


            myDataTable.Columns.Add("EntityID", GetType(System.String))
            myDataTable.Columns.Add("EntityData", GetType(System.String()))

            Dim firstLine() As String

            While S IsNot Nothing
                ' Splitting on "~" keeps empty fields, so positions stay fixed even when values
                ' are blank. A line with fewer fields gives a shorter array, which is why later
                ' reads of trailing positions check Length first.
                Dim entity() As String = S.Split("~")
                ' A line whose first field starts with "cyvetor", in any case, is the header line
                ' rather than a record. If there are several, the last one is kept. It supplies
                ' the place, message id and warehouse details used further down.
                If Not entity(0).ToLower.StartsWith("cyvetor") Then
                    ' Lines whose trimmed first field has fewer than four characters are dropped.
                    ' Otherwise the first four characters become the record code, so a first field
                    ' "0110abc" is filed under '0110'.
                    If entity(0).Trim.Length >= 4 Then
                        myDataTable.Rows.Add(entity(0).Substring(0, 4), entity)
                    End If
                Else
                    firstLine = entity
                End If
                S = sr.ReadLine
            End While
            sr.Close()

            ' One Guid per call identifies this load, and every row added below carries it as
            ' EFKID.
            MyPackageID = Guid.NewGuid
            'Load Operation

            Dim oEFK_Operation As docEFK.EFK_OperationRow = EFKDocument.EFK_Operation.NewEFK_OperationRow
            oEFK_Operation.EFKID = MyPackageID
            oEFK_Operation.DeclarationSeqNr = 1

            'DeclarationPlace
            Dim DataRowCustom() As DataRow
            ' Select(...)(0) takes the first record of that code and ignores any others. If the
            ' file has none, indexing the empty array throws, and the method returns Nothing
            ' through the catch.
            DataRowCustom = myDataTable.Select("EntityID ='0001'")
            Dim myentity As String() = DataRowCustom(0)("EntityData")

            ' Field 4 is read as yyyyMMdd and the first four characters of field 5 as HHmm, with
            ' seconds set to zero; a time of "0930" gives 09:30:00. Short or non-numeric text
            ' throws.
            oEFK_Operation.MsgDateTime = New Date(CType(myentity(4).Substring(0, 4), Int32), CType(myentity(4).Substring(4, 2), Int32), CType(myentity(4).Substring(6, 2), Int32), CType(myentity(5).Substring(0, 2), Int32), CType(myentity(5).Substring(2, 2), Int32), 0)
            oEFK_Operation.MsgSender = Convert.ToString(myentity(6))
            ' The receiver can be replaced further down by field 73 of the 0108 record when that
            ' field is non-empty.
            oEFK_Operation.MsgReceiver = Convert.ToString(myentity(7)).Replace("GR00", "")

            ' With a header line, its field 1 sets the place, which stays unset if the header has
            ' only one field. Without a header, the configured default is used only when IsEmpty
            ' reports the place as still empty.
            If firstLine IsNot Nothing Then
                If firstLine.Length > 1 Then
                    Dim DeclarationPlace As String = firstLine(1)
                    oEFK_Operation.DeclarationPlace = DeclarationPlace
                End If
            Else
                If IsEmpty(oEFK_Operation("DeclarationPlace")) Then
                    oEFK_Operation.DeclarationPlace = My.Settings.DeclarationPlace
                End If
            End If

            ' From here on, myentity holds the first 0108 record. Positions up to 78 are read
            ' without a length check, so a record with fewer than 79 fields throws.
            DataRowCustom = myDataTable.Select("EntityID ='0108'")
            myentity = DataRowCustom(0)("EntityData")

            ' AcceptDate is parsed as yyyyMMdd from field 2 only when that field has text; a blank
            ' field leaves the column null.
            If myentity(2).Length > 0 Then oEFK_Operation.AcceptDate = New Date(CType(myentity(2).Substring(0, 4), Int32), CType(myentity(2).Substring(4, 2), Int32), CType(myentity(2).Substring(6, 2), Int32))
            If myentity(3).Length > 0 Then oEFK_Operation.PersonInCharge = myentity(3)
            If myentity(6).Length > 0 Then oEFK_Operation.DocumentType = myentity(6)
            If myentity(9).Length > 0 Then oEFK_Operation.EFKRef = myentity(9)
            ' Field 10 equal to "0" maps to 0, and anything else, including blank, maps to 1
            ' before ToBoolean. A blank field is therefore treated the same as a non-zero one.
            oEFK_Operation.Containerized = ToBoolean(IIf(myentity(10) = "0", 0, 1))

            ' DeclarationTypeA is fixed to "COM" for every file loaded here.
            oEFK_Operation.DeclarationTypeA = "COM"

            If myentity(11).Length > 0 Then oEFK_Operation.CurrencyID = myentity(11)
            If myentity(15).Length > 0 : oEFK_Operation.DepartureVesselName = myentity(15) : End If
            If myentity(14).Length > 0 : oEFK_Operation.DepartureVesselFlag = myentity(14) : End If
            If myentity(16).Length > 0 : oEFK_Operation.CountryOfDestinationCode = myentity(16) : End If
            If myentity(17).Length > 0 : oEFK_Operation.DeliveryTerms = myentity(17) : End If
            If myentity(18).Length > 0 : oEFK_Operation.CountryOfDispatchCode = myentity(18) : End If
            ' A blank field 25 gives False. Otherwise the same "0"-versus-other rule used for
            ' Containerized applies.
            If myentity(25).Length > 0 : oEFK_Operation.SimplifiedProcedure = ToBoolean(IIf(myentity(25) = "0", 0, 1)) : Else : oEFK_Operation.SimplifiedProcedure = False : End If
            ' A blank field 42 falls back to inland transport mode "3".
            If myentity(42).Length > 0 : oEFK_Operation.InlandTransportMode = myentity(42) : Else : oEFK_Operation.InlandTransportMode = "3" : End If

            ' Amounts are parsed with en-US formatting, so "." is the decimal separator and "," a
            ' group separator whatever the machine culture; "1,250.75" parses to 1250.75.
            If myentity(43).Length > 0 Then oEFK_Operation.CurrencyAmount = Convert.ToDecimal(myentity(43), New CultureInfo("en-US"))

            If myentity(44).Length > 0 Then oEFK_Operation.ManualEntryReference = myentity(44)
            If myentity(46).Length > 0 Then oEFK_Operation.TotalItems = ToInteger(myentity(46))
            ' A blank package total becomes 0, whereas a blank item total leaves TotalItems unset.
            If myentity(47).Length > 0 Then oEFK_Operation.TotalPackages = ToInteger(myentity(47)) Else oEFK_Operation.TotalPackages = 0

            If myentity(48).Length > 0 Then oEFK_Operation.CurrencyRate = Convert.ToDecimal(myentity(48), New CultureInfo("en-US"))
            If myentity(52).Length > 0 Then oEFK_Operation.DeclarationTypeB = myentity(52)
            ' DeclarationDate is required: field 53 is parsed as yyyyMMdd with no emptiness check,
            ' so a blank value throws.
            oEFK_Operation.DeclarationDate = New Date(CType(myentity(53).Substring(0, 4), Int32), CType(myentity(53).Substring(4, 2), Int32), CType(myentity(53).Substring(6, 2), Int32))
            If myentity(72).Length > 0 : oEFK_Operation.LRN = myentity(72) : End If
            ' This overrides the receiver taken from the 0001 record.
            If myentity(73).Length > 0 Then oEFK_Operation.MsgReceiver = myentity(73)

            ' Header fields 6 and 7 are copied only when the header has that many fields and they
            ' are non-empty.
            If firstLine IsNot Nothing Then
                If firstLine.Length > 6 Then
                    If firstLine(6).Length > 0 Then
                        oEFK_Operation.DeliveryTermsDescription = firstLine(6)
                    End If
                End If
                If firstLine.Length > 7 Then
                    If firstLine(7).Length > 0 Then
                        oEFK_Operation.ObligeeIdentification = firstLine(7)
                    End If
                End If
            End If

            ' With a header line, its field 2, with trailing spaces removed, is the message id.
            ' Without one, the id is built from the 0108 record.
            If firstLine IsNot Nothing Then
                If firstLine.Length > 2 Then
                    oEFK_Operation.MessageIdentification = firstLine(2).TrimEnd()
                End If
            Else
                ' The id is the first nine characters plus the last five of the trimmed value;
                ' "ABCDEFGHIJKLMNOPQRST" gives "ABCDEFGHI" & "PQRST". Fewer than nine characters
                ' makes Substring throw. Field 72 is used only when field 22 is blank.
                If myentity(22).Length > 0 Then
                    oEFK_Operation.MessageIdentification = myentity(22).Substring(0, 9) & Right(myentity(22).TrimEnd(), 5)
                ElseIf myentity(72).Length > 0 Then
                    oEFK_Operation.MessageIdentification = myentity(72).Substring(0, 9) & Right(myentity(72).TrimEnd(), 5)
                End If
            End If


            If myentity(19).Length > 0 Then oEFK_Operation.ConsignorAddressStreet = myentity(19)
            ' Fields 20 and 21 both fill ConsignorTIN, and 21 is read second. When both have text,
            ' the TIN comes from 21 with VatFlag 1; from 20 alone, the flag is 0.
            If myentity(20).Length > 0 Then
                oEFK_Operation.ConsignorTIN = myentity(20)
                oEFK_Operation.ConsignorVatFlag = 0
            End If
            If myentity(21).Length > 0 Then
                oEFK_Operation.ConsignorTIN = myentity(21)
                oEFK_Operation.ConsignorVatFlag = 1
            End If
            ' Field 23 overrides field 22 for the consignor name.
            If myentity(22).Length > 0 Then oEFK_Operation.ConsignorName = myentity(22)
            If myentity(23).Length > 0 Then oEFK_Operation.ConsignorName = myentity(23)
            ' CType to Int32 throws on non-numeric text, which ends in the catch.
            If myentity(64).Length > 0 Then oEFK_Operation.ConsignorFlag = CType(myentity(64), Int32)

            If myentity(29).Length > 0 Then oEFK_Operation.ConsigneeAddressStreet = myentity(29)
            ' Same precedence as for the consignor: 31 overrides 30 and sets VatFlag 1, and 33
            ' overrides 32 for the name.
            If myentity(30).Length > 0 Then
                oEFK_Operation.ConsigneeTIN = myentity(30)
                oEFK_Operation.ConsigneeVatFlag = 0
            End If
            If myentity(31).Length > 0 Then
                oEFK_Operation.ConsigneeTIN = myentity(31)
                oEFK_Operation.ConsigneeVatFlag = 1
            End If
            If myentity(32).Length > 0 Then oEFK_Operation.ConsigneeName = myentity(32)
            If myentity(33).Length > 0 Then oEFK_Operation.ConsigneeName = myentity(33)
            If myentity(66).Length > 0 Then oEFK_Operation.ConsigneeFlag = CType(myentity(66), Int32)

            If myentity(34).Length > 0 Then oEFK_Operation.VesselRegNoFlag = ToInteger(myentity(34))
            If myentity(35).Length > 0 Then oEFK_Operation.VesselRegNo = myentity(35)

            If myentity(36).Length > 0 Then oEFK_Operation.VesselPortKey = myentity(36)
            If myentity(37).Length > 0 Then oEFK_Operation.VesselTypeKey = myentity(37)
            If myentity(38).Length > 0 Then oEFK_Operation.VesselFlag = myentity(38)
            If myentity(39).Length > 0 Then oEFK_Operation.VesselCapacity = ToInteger(myentity(39))
            If myentity(40).Length > 0 Then oEFK_Operation.VesselHorsePower = ToInteger(myentity(40))
            If myentity(41).Length > 0 Then oEFK_Operation.VesselName = myentity(41)

            ' License and type go through CType and throw on non-numeric text, while custom and
            ' year are kept as strings.
            If myentity(67).Length > 0 Then oEFK_Operation.SpecialConsigneeLicense = CType(myentity(67), Int32)
            If myentity(68).Length > 0 Then oEFK_Operation.SpecialConsigneeCustom = myentity(68)
            If myentity(69).Length > 0 Then oEFK_Operation.SpecialConsigneeType = CType(myentity(69), Int32)
            If myentity(70).Length > 0 Then oEFK_Operation.SpecialConsigneeLicenseYear = myentity(70)

            If myentity(74).Length > 0 Then oEFK_Operation.BrokerTIN = myentity(74)
            If myentity(75).Length > 0 Then oEFK_Operation.BrokerCountryID = myentity(75)
            If myentity(77).Length > 0 Then oEFK_Operation.BrokerSpecialMention = myentity(77)
            If myentity(78).Length > 0 Then oEFK_Operation.BrokerType = myentity(78)

            ' The operation row is added before any child so that consignee rows can link to it
            ' through EFK_OperationRow.
            EFKDocument.EFK_Operation.AddEFK_OperationRow(oEFK_Operation)

            Dim CargoIDandSeqNrsDataRows() As DataRow
            ' Each 0109 record becomes one consignee row. Positions 2 to 6 must exist, and later
            ' positions are read only when the record is long enough.
            CargoIDandSeqNrsDataRows = myDataTable.Select("EntityID ='0109'", "")

            For i As Int32 = 0 To CargoIDandSeqNrsDataRows.Length - 1
                Dim CargoIDandSeqNrs As DataRow = CargoIDandSeqNrsDataRows(i)
                myentity = CargoIDandSeqNrs("EntityData")

                'Load Consignee
                Dim oEFK_Consignees As docEFK.EFK_ConsigneesRow = EFKDocument.EFK_Consignees.NewEFK_ConsigneesRow

                With oEFK_Consignees
                    ' This sets the parent link to the operation row, in addition to the shared
                    ' EFKID.
                    .EFK_OperationRow = oEFK_Operation
                    .EFKID = MyPackageID
                    .ConsigneeSeqNr = ToInteger(myentity(2))

                    .VAT = ToInteger(myentity(3))
                    ' Field 5 overrides field 4 for the VAT number, and field 7 overrides field 6
                    ' for the name.
                    If myentity(4).Length > 0 Then .ConsigneeVAT = myentity(4)
                    If myentity(5).Length > 0 Then .ConsigneeVAT = myentity(5)
                    If myentity(6).Length > 0 Then .ConsigneeName = myentity(6)
                    If myentity.Length > 7 = True Then
                        If myentity(7).Length > 0 Then .ConsigneeName = myentity(7)
                    End If

                    If myentity.Length > 8 = True Then
                        If myentity(8).Length > 0 Then .ConsigneeAddress = myentity(8)
                    End If

                    If myentity.Length > 9 = True Then
                        ' A blank field 9 gives False; otherwise "0" maps to 0 and other text to 1
                        ' before ToBoolean. A record of only nine fields leaves the flag unset.
                        If myentity(9).Length > 0 Then .ExceptionBeneficiaryFlag = ToBoolean(IIf(myentity(9) = "0", 0, 1)) Else .ExceptionBeneficiaryFlag = False
                    End If

                    If myentity.Length > 10 = True Then
                        If myentity(10).Length > 0 Then .OwnershipPercentage = Convert.ToDecimal(myentity(10), CultureInfo.GetCultureInfo("en-US"))
                    End If

                End With

                EFKDocument.EFK_Consignees.AddEFK_ConsigneesRow(oEFK_Consignees)
            Next

            'Load Cargoes
            Dim CargoesDataRows() As DataRow
            ' Each 0110 record becomes a cargo row, tied to the operation only by EFKID. Positions
            ' up to 31 are read unguarded, and positions 37 to 42 are read later for certificates,
            ' also without a length check.
            CargoesDataRows = myDataTable.Select("EntityID ='0110'", "")

            For i As Int32 = 0 To CargoesDataRows.Length - 1
                Dim CargoesDataRow As DataRow = CargoesDataRows(i)
                myentity = CargoesDataRow("EntityData")

                Dim oEFK_Cargoes As docEFK.EFK_CargoesRow = EFKDocument.EFK_Cargoes.NewEFK_CargoesRow

                With oEFK_Cargoes

                    .EFKID = MyPackageID
                    ' CargoSeqNr is how other record types reach this cargo: excise goods look it
                    ' up, and vehicles, tax charges and packages copy it.
                    .CargoSeqNr = ToInteger(myentity(2))
                    ' Several positions fill the previous-document columns in turn: number from 5,
                    ' 55, 59, 63 and 66; year from 6, 56, 60, 65 and 67; custom from 4, 57, 61, 64
                    ' and 68; article from 58 and 62. Each later non-empty position overwrites the
                    ' earlier value, so the highest non-empty one wins. A number in both 5 and 59
                    ' ends up as 59's value.
                    If myentity(4).Length > 0 : .PreviousDocumentCustom = myentity(4) : End If
                    If myentity(5).Length > 0 : .PreviousDocumentNumber = myentity(5) : End If
                    If myentity(6).Length > 0 : .PreviousDocumentYear = myentity(6) : End If

                    If myentity(10).Length > 0 Then .CustomsProcedureKey = myentity(10)
                    If myentity(11).Length > 0 Then .Code44aKey = myentity(11)
                    If myentity(12).Length > 0 Then .Code44bKey = myentity(12)
                    If myentity(13).Length > 0 Then .GrossMass = Convert.ToDecimal(myentity(13), CultureInfo.GetCultureInfo("en-US"))
                    If myentity(14).Length > 0 Then .ProductPrice = Convert.ToDecimal(myentity(14), CultureInfo.GetCultureInfo("en-US"))
                    If myentity(15).Length > 0 Then .NetMass = Convert.ToDecimal(myentity(15), CultureInfo.GetCultureInfo("en-US"))
                    If myentity(16).Length > 0 Then .CargoOrigin = myentity(16)
                    If myentity(17).Length > 0 Then .OldCustomsProcedureKey = myentity(17)
                    ' A blank statistical value becomes 0 rather than staying null.
                    If myentity(20).Length > 0 Then .StatisticalValue = Convert.ToDecimal(myentity(20), CultureInfo.GetCultureInfo("en-US")) Else .StatisticalValue = 0
                    If myentity(28).Length > 0 Then .MarksAndNumbers = myentity(28)
                    If myentity(29).Length > 0 Then .Taric = myentity(29)
                    If myentity(30).Length > 0 Then .TaricB = myentity(30)
                    If myentity(31).Length > 0 Then .Description = myentity(31)
                    ' Fields from 32 onward are optional, and each is read only when the record is
                    ' long enough to hold it.
                    If myentity.Length > 32 Then
                        If myentity(32).Length > 0 Then .TarrifSupplementaryUnitsID = myentity(32)
                    End If
                    If myentity.Length > 33 Then
                        If myentity(33).Length > 0 Then .SupplementaryUnits = Convert.ToDecimal(myentity(33), CultureInfo.GetCultureInfo("en-US"))
                    End If
                    If myentity.Length > 36 Then
                        If myentity(36).Length > 0 Then .SpecialMentions = myentity(36)
                    End If
                    If myentity.Length > 43 Then
                        If myentity(43).Length > 0 Then .ClearingVat = Convert.ToDecimal(myentity(43), CultureInfo.GetCultureInfo("en-US"))
                    End If
                    If myentity.Length > 45 Then
                        If myentity(45).Length > 0 Then .TaxUnits = Convert.ToDecimal(myentity(45), CultureInfo.GetCultureInfo("en-US"))
                    End If

                    If myentity.Length > 47 Then
                        If myentity(47).Length > 0 Then .Plato = ToInteger(myentity(47))
                    End If
                    If myentity.Length > 49 Then
                        If myentity(49).Length > 0 Then .ClearingEFK = Convert.ToDecimal(myentity(49), CultureInfo.GetCultureInfo("en-US"))
                    End If
                    If myentity.Length > 52 Then
                        If myentity(52).Length > 0 Then .ClearingOGA = Convert.ToDecimal(myentity(52), CultureInfo.GetCultureInfo("en-US"))
                    End If


                    If myentity.Length > 53 Then
                        If myentity(53).Length > 0 Then .TaxValue = Convert.ToDecimal(myentity(53), CultureInfo.GetCultureInfo("en-US"))
                    End If
                    If myentity.Length > 54 Then
                        ' PreviousDocumentType has a single source, field 54.
                        If myentity(54).Length > 0 Then .PreviousDocumentType = ToInteger(myentity(54))
                    End If
                    If myentity.Length > 55 Then
                        If myentity(55).Length > 0 Then .PreviousDocumentNumber = myentity(55)
                    End If
                    If myentity.Length > 56 Then
                        If myentity(56).Length > 0 Then .PreviousDocumentYear = myentity(56)
                    End If
                    If myentity.Length > 57 Then
                        If myentity(57).Length > 0 Then .PreviousDocumentCustom = myentity(57)
                    End If

                    If myentity.Length > 58 Then
                        If myentity(58).Length > 0 Then .PreviousDocumentArticle = CType(myentity(58), Int32)
                    End If
                    If myentity.Length > 59 Then
                        If myentity(59).Length > 0 Then .PreviousDocumentNumber = myentity(59)
                    End If
                    If myentity.Length > 60 Then
                        If myentity(60).Length > 0 Then .PreviousDocumentYear = myentity(60)
                    End If
                    If myentity.Length > 61 Then
                        If myentity(61).Length > 0 Then .PreviousDocumentCustom = myentity(61)
                    End If
                    If myentity.Length > 62 Then
                        If myentity(62).Length > 0 Then .PreviousDocumentArticle = CType(myentity(62), Int32)
                    End If
                    If myentity.Length > 63 Then
                        If myentity(63).Length > 0 Then .PreviousDocumentNumber = myentity(63)
                    End If
                    If myentity.Length > 64 Then
                        If myentity(64).Length > 0 Then .PreviousDocumentCustom = myentity(64)
                    End If
                    If myentity.Length > 65 Then
                        If myentity(65).Length > 0 Then .PreviousDocumentYear = myentity(65)
                    End If
                    If myentity.Length > 66 Then
                        If myentity(66).Length > 0 Then .PreviousDocumentNumber = myentity(66)
                    End If
                    If myentity.Length > 67 Then
                        If myentity(67).Length > 0 Then .PreviousDocumentYear = myentity(67)
                    End If
                    If myentity.Length > 68 Then
                        If myentity(68).Length > 0 Then .PreviousDocumentCustom = myentity(68)
                    End If

                End With

                ' Tax-deposit details come from the first 0108 record, not from the cargo record,
                ' so every cargo gets the same values. That record is selected again on each pass.
                Dim myCargoEntity As String() = myDataTable.Select("EntityID ='0108'")(0)("EntityData")

                If myCargoEntity.Length > 57 Then
                    ' The license is taken from 57, then 59, then 61, and the custom from 60, then
                    ' 62. The last non-empty position wins, and the header line below can still
                    ' replace the custom.
                    If myCargoEntity(57).Length > 0 Then oEFK_Cargoes.TaxDepositLicense = myCargoEntity(57)
                End If

                If myCargoEntity.Length > 58 Then
                    If myCargoEntity(58).Length > 0 Then oEFK_Cargoes.SavingWarehouseCustomsRegion = myCargoEntity(58)
                End If

                If myCargoEntity.Length > 59 Then
                    If myCargoEntity(59).Length > 0 Then oEFK_Cargoes.TaxDepositLicense = myCargoEntity(59)
                End If

                If myCargoEntity.Length > 60 Then
                    If myCargoEntity(60).Length > 0 Then oEFK_Cargoes.TaxDepositCustom = myCargoEntity(60)
                End If

                If myCargoEntity.Length > 61 Then
                    If myCargoEntity(61).Length > 0 Then oEFK_Cargoes.TaxDepositLicense = myCargoEntity(61)
                End If

                If myCargoEntity.Length > 62 Then
                    If myCargoEntity(62).Length > 0 Then oEFK_Cargoes.TaxDepositCustom = myCargoEntity(62)
                End If

                ' Header fields 3 to 5 override the warehouse data. Without a header, the
                ' warehouse configuration is looked up by license instead.
                If firstLine IsNot Nothing Then
                    If firstLine.Length > 3 Then
                        ' Field 3 is prefixed with "20" and read as a year, giving 1 January of
                        ' that year, so two digits "nn" become year 20nn.
                        If firstLine(3).Length > 0 Then oEFK_Cargoes.TaxDepositLicenseDate = New Date(CType("20" & firstLine(3), Int32), 1, 1)
                    End If

                    If firstLine.Length > 4 Then
                        If firstLine(4).Length > 0 Then oEFK_Cargoes.TaxDepositCustom = firstLine(4)
                    End If
                    If firstLine.Length > 5 Then
                        If firstLine(5).Length > 0 Then oEFK_Cargoes.SavingWarehouseType = firstLine(5)
                    End If
                Else
                    ' The untyped indexer is used because the typed property throws when the
                    ' column is null. Convert.ToString turns the value into text for
                    ' FindByWarehouseID. When a row is found, its custom and type replace the
                    ' values set from the 0108 record; otherwise those values stay.
                    Dim WarehouseRow As dsConfiguration.XMLConfigurationRow = Me.dsConfiguration.XMLConfiguration.FindByWarehouseID(Convert.ToString(oEFK_Cargoes("TaxDepositLicense")))
                    If Not WarehouseRow Is Nothing Then
                        oEFK_Cargoes.TaxDepositCustom = Convert.ToString(WarehouseRow("WarehouseCustom"))
                        oEFK_Cargoes.SavingWarehouseType = Convert.ToString(WarehouseRow("WarehouseType"))
                    End If
                End If

                ' The cargo is added before its certificates and before the excise-goods loop,
                ' which finds it by CargoSeqNr in EFK_Cargoes.
                EFKDocument.EFK_Cargoes.AddEFK_CargoesRow(oEFK_Cargoes)


                ' Up to three certificates per cargo come from the field pairs 37/38, 39/40 and
                ' 41/42, each holding type then reference. CertificateSeqNr is fixed by the pair,
                ' not counted, so a cargo with only the second pair yields one certificate
                ' numbered 2.
                If myentity(37).Length > 0 Then
                    Dim oEFK_Certificates As docEFK.EFK_CertificatesRow = EFKDocument.EFK_Certificates.NewEFK_CertificatesRow
                    oEFK_Certificates.EFKID = MyPackageID
                    oEFK_Certificates.EFK_CargoesRowParent = oEFK_Cargoes
                    oEFK_Certificates.DocumentType = myentity(37)
                    oEFK_Certificates.DocumentReference = myentity(38)
                    oEFK_Certificates.CargoSeqNr = oEFK_Cargoes.CargoSeqNr
                    oEFK_Certificates.CertificateSeqNr = 1
                    EFKDocument.EFK_Certificates.AddEFK_CertificatesRow(oEFK_Certificates)
                End If

                If myentity(39).Length > 0 Then
                    Dim oEFK_Certificates As docEFK.EFK_CertificatesRow = EFKDocument.EFK_Certificates.NewEFK_CertificatesRow
                    oEFK_Certificates.EFKID = MyPackageID
                    oEFK_Certificates.EFK_CargoesRowParent = oEFK_Cargoes
                    oEFK_Certificates.DocumentType = myentity(39)
                    oEFK_Certificates.DocumentReference = myentity(40)
                    oEFK_Certificates.CargoSeqNr = oEFK_Cargoes.CargoSeqNr
                    oEFK_Certificates.CertificateSeqNr = 2
                    EFKDocument.EFK_Certificates.AddEFK_CertificatesRow(oEFK_Certificates)
                End If

                If myentity(41).Length > 0 Then
                    Dim oEFK_Certificates As docEFK.EFK_CertificatesRow = EFKDocument.EFK_Certificates.NewEFK_CertificatesRow
                    oEFK_Certificates.EFKID = MyPackageID
                    oEFK_Certificates.EFK_CargoesRowParent = oEFK_Cargoes
                    oEFK_Certificates.DocumentType = myentity(41)
                    oEFK_Certificates.DocumentReference = myentity(42)
                    oEFK_Certificates.CargoSeqNr = oEFK_Cargoes.CargoSeqNr
                    oEFK_Certificates.CertificateSeqNr = 3
                    EFKDocument.EFK_Certificates.AddEFK_CertificatesRow(oEFK_Certificates)
                End If

            Next

            ' Each 0111 record becomes an excise-goods row. Its parent is the cargo with the same
            ' CargoSeqNr among the rows already added; a number with no matching cargo makes the
            ' (0) index throw.
            Dim ExciseCustomsProductIDDataRows() As DataRow = myDataTable.Select("EntityID ='0111'", "")

            For i As Int32 = 0 To ExciseCustomsProductIDDataRows.Length - 1
                Dim ExciseCustomsProductIDDataRow As DataRow = ExciseCustomsProductIDDataRows(i)
                Dim oExciseGoods As docEFK.EFK_ExciseGoodsRow = EFKDocument.EFK_ExciseGoods.NewEFK_ExciseGoodsRow
                myentity = ExciseCustomsProductIDDataRow("EntityData")

                oExciseGoods.CargoSeqNr = ToInteger(myentity(2))
                oExciseGoods.EFKID = MyPackageID
                oExciseGoods.EFK_CargoesRowParent = EFKDocument.EFK_Cargoes.Select("CargoSeqNr = " & oExciseGoods.CargoSeqNr.ToString)(0)
                oExciseGoods.ExciseGoodID = myentity(4)
                'Load ExciseGoods
                oExciseGoods.ExciseGoodSeqNr = ToInteger(myentity(3))
                ' Quantity is parsed without a blank check, so an empty field throws.
                oExciseGoods.Quantity = Convert.ToDecimal(myentity(5), CultureInfo.GetCultureInfo("en-US"))

                EFKDocument.EFK_ExciseGoods.AddEFK_ExciseGoodsRow(oExciseGoods)
            Next

            ' Vehicle rows are tied to their cargo only by the copied CargoSeqNr, with no
            ' parent-row link. Fields 2 to 4 are required and fields 5 to 13 optional.
            Dim VehiclesDataRows() As DataRow = myDataTable.Select("EntityID ='0112'", "")

            For i As Int32 = 0 To VehiclesDataRows.Length - 1
                Dim VehiclesDataRow As DataRow = VehiclesDataRows(i)
                myentity = VehiclesDataRow("EntityData")
                Dim oEFK_Vehicles As docEFK.EFK_VehiclesRow = EFKDocument.EFK_Vehicles.NewEFK_VehiclesRow
                'Load Vehicles
                oEFK_Vehicles.EFKID = MyPackageID
                ' CType throws on blank or non-numeric sequence numbers.
                oEFK_Vehicles.CargoSeqNr = CType(myentity(2), Int32)
                oEFK_Vehicles.VehicleSeqNr = CType(myentity(3), Int32)
                oEFK_Vehicles.EngineID = Convert.ToString(myentity(4))
                If myentity.Length > 5 Then
                    If myentity(5).Length > 0 Then oEFK_Vehicles.CC = ToInteger(myentity(5))
                End If

                If myentity.Length > 6 Then
                    If myentity(6).Length > 0 Then oEFK_Vehicles.EngineType = Convert.ToString(myentity(6))
                End If
                If myentity.Length > 7 Then
                    If myentity(7).Length > 0 Then oEFK_Vehicles.FuelType = Convert.ToString(myentity(7))
                End If

                If myentity.Length > 8 Then
                    If myentity(8).Length > 0 Then oEFK_Vehicles.Mark = Convert.ToString(myentity(8))
                End If

                If myentity.Length > 9 Then
                    If myentity(9).Length > 0 Then oEFK_Vehicles.Model = Convert.ToString(myentity(9))
                End If

                If myentity.Length > 10 Then
                    If myentity(10).Length > 0 Then oEFK_Vehicles.ModelYear = Convert.ToString(myentity(10))
                End If

                If myentity.Length > 11 Then
                    If myentity(11).Length > 0 Then oEFK_Vehicles.VehicleTypeKey = Convert.ToString(myentity(11))
                End If

                If myentity.Length > 12 Then
                    ' IsNew passes the raw text to ToBoolean, unlike the "0"-versus-other mapping
                    ' used for the flags above.
                    If myentity(12).Length > 0 Then oEFK_Vehicles.IsNew = ToBoolean(myentity(12))
                End If

                If myentity.Length > 13 Then
                    If myentity(13).Length > 0 Then oEFK_Vehicles.VehicleFactoryType = Convert.ToString(myentity(13))
                End If


                EFKDocument.EFK_Vehicles.AddEFK_VehiclesRow(oEFK_Vehicles)
            Next

            ' Each 0114 record becomes a tax charge keyed by CargoSeqNr and TaxChargesID; field 7
            ' is not read.
            Dim TaxChargesDataRows() As DataRow = myDataTable.Select("EntityID ='0114'", "")

            For i As Int32 = 0 To TaxChargesDataRows.Length - 1
                Dim TaxChargesDataRow As DataRow = TaxChargesDataRows(i)
                myentity = TaxChargesDataRow("EntityData")

                Dim oEFK_TaxCharges As docEFK.EFK_TaxChargesRow = EFKDocument.EFK_TaxCharges.NewEFK_TaxChargesRow
                'Load TaxCharges
                oEFK_TaxCharges.EFKID = MyPackageID
                oEFK_TaxCharges.CargoSeqNr = CType(myentity(2), Int32)
                oEFK_TaxCharges.TaxChargesID = CType(myentity(3), Int32)
                oEFK_TaxCharges.TaxID = myentity(4)
                ' A blank net value becomes 0. Base value and factor also become 0 when blank, but
                ' stay unset when the record is too short to hold them.
                If myentity(5).Length > 0 Then
                    oEFK_TaxCharges.TaxNetValue = Convert.ToDecimal(myentity(5), New CultureInfo("en-US"))
                Else
                    oEFK_TaxCharges.TaxNetValue = 0
                End If
                If myentity.Length > 6 Then
                    If myentity(6).Length > 0 Then oEFK_TaxCharges.PaymentTerm = myentity(6)
                End If
                If myentity.Length > 8 Then
                    If myentity(8).Length > 0 Then
                        oEFK_TaxCharges.TaxBaseValue = Convert.ToDecimal(myentity(8), New CultureInfo("en-US"))
                    Else
                        oEFK_TaxCharges.TaxBaseValue = 0
                    End If
                End If
                If myentity.Length > 9 Then
                    If myentity(9).Length > 0 Then
                        oEFK_TaxCharges.TaxFactor = Convert.ToDecimal(myentity(9), New CultureInfo("en-US"))
                    Else
                        oEFK_TaxCharges.TaxFactor = 0
                    End If
                End If
                EFKDocument.EFK_TaxCharges.AddEFK_TaxChargesRow(oEFK_TaxCharges)
            Next

            ' Each 0115 record becomes a package row. Field 5 is not read, and Quantity is 0
            ' whenever field 6 is missing or blank.
            Dim PackagesDataRows() As DataRow = myDataTable.Select("EntityID ='0115'", "")

            For i As Int32 = 0 To PackagesDataRows.Length - 1
                Dim PackagesDataRow As DataRow = PackagesDataRows(i)
                myentity = PackagesDataRow("EntityData")

                Dim oEFK_Packages As docEFK.EFK_PackagesRow = EFKDocument.EFK_Packages.NewEFK_PackagesRow
                'Load Packages
                oEFK_Packages.EFKID = MyPackageID
                oEFK_Packages.CargoSeqNr = CType(myentity(2), Int32)
                oEFK_Packages.PackageSeqNr = CType(myentity(3), Int32)
                oEFK_Packages.SupplementaryUnitID = myentity(4)
                If myentity.Length > 6 Then
                    If myentity(6).Length > 0 Then
                        oEFK_Packages.Quantity = Convert.ToDecimal(myentity(6), CultureInfo.GetCultureInfo("en-US"))

                    Else
                        oEFK_Packages.Quantity = 0
                    End If
                Else
                    oEFK_Packages.Quantity = 0
                End If
                EFKDocument.EFK_Packages.AddEFK_PackagesRow(oEFK_Packages)
            Next

            ' Record codes not selected above are kept in the scratch table but never mapped into
            ' the dataset.
            Return EFKDocument

        Catch ex As Exception
            ' Any exception while reading or mapping, such as a missing record or a malformed
            ' number, shows its message, stack trace and the file name in frmFeedBack. The method
            ' then returns Nothing, so callers must test the result before use.
            Dim myFeedbackForm As New frmFeedBack
            myFeedbackForm.Init(ex.Message & vbNewLine & ex.StackTrace, Nothing, FName, "")
            myFeedbackForm.ShowDialog()
            myFeedbackForm.Dispose()
            Return Nothing
        End Try
    End Function

#End Region


End Class
