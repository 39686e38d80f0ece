' Reads tilde-separated text files into typed datasets and writes a dataset out as indented XML.
' Both loaders split every line on '~', file it under the first four characters of its first field
' in a scratch table, and then pick records by code: the 0001 record and one header record fill a
' single parent row, and each repeated detail record adds a child row linked by a shared id. When
' anything throws, either loader shows frmFeedBack and returns Nothing. CreateXML stores the
' dataset and the writer in the class fields ds and tw, which ParseRootTable, GetFirstLevelTables
' and GetTableChilren then read. The XML holds the root table's attributes and elements first,
' then the parentless tables in ascending Sequence order.
Option Strict Off
Imports System.Text
Imports System.Xml
Imports System.Data
Imports System.IO
Imports System.Globalization

Partial Public Class MainCode


    ''' <summary>
    ''' Builds a docDAO from one file. The 0001 record gives the send date, sender and receiver, the
    ''' first 0125 record fills the single DAO_Operation row, and each 0126 record becomes a
    ''' DAO_Cargoes row. The 0125 and 0126 fields are read by fixed index with no length check, so a
    ''' record with too few fields throws and ends in the Catch, as does a file that lacks a 0001 or
    ''' 0125 record.
    ''' </summary>
    Private Function LoadDAOFromDisk(ByVal Fname As String) As XMLCreate.docDAO
        Dim myDC As New XMLCreate.docDAO
        ' Scratch index of the file. EntityID holds the four-character record code and EntityData
        ' holds the whole split line as a String array, so later Select calls can fetch records by
        ' code.
        Dim tablix As New DataTable
        tablix.Columns.Add("EntityID", GetType(String))
        tablix.Columns.Add("EntityData", GetType(String()))
        Try
            ' Encoding.Default decodes with the platform default code page, so the Greek
            ' vehicle-kind words below only match if the file was written in that encoding.
            Using reader As New System.IO.StreamReader(Fname, System.Text.Encoding.Default)

            Dim sLine As String = reader.ReadLine
            Dim parts As String(), HeaderParts As String(), itemParts As String()


            While Not sLine Is Nothing
                ' Fields are positional: "0126~A~~B" splits into four parts with an empty third,
                ' so empty fields keep their index and later code can test Length > 0.
                parts = sLine.Split("~"c)
                ' Lines whose first field begins with cyvetor, in any letter case, are kept apart
                ' from the data records and never enter tablix.
                If Not parts(0).ToLower.StartsWith("cyvetor") Then 'a data line
                    ' A first field shorter than four characters after trimming cannot supply a
                    ' code, so the line is dropped. Otherwise its first four characters become
                    ' EntityID, so "0126X" is filed as 0126.
                    If parts(0).Trim.Length >= 4 Then
                        tablix.Rows.Add(parts(0).Substring(0, 4), parts)
                    End If
                Else 'cyvetor header line
                    HeaderParts = parts
                End If

                sLine = reader.ReadLine() 'read next line from the file
            End While


            ' Only the first 0001 record is used. With none, indexing (0) throws and the method
            ' returns Nothing through the Catch.
            itemParts = CType(tablix.Select("EntityID ='0001'")(0)("EntityData"), String())

            Dim nRow As docDAO.DAO_OperationRow
            nRow = myDC.DAO_Operation.NewDAO_OperationRow()
            ' One fresh Guid is the key shared by the operation row and all of its cargo rows.
            Dim DAOID As Guid = Guid.NewGuid
            nRow.DAOID = DAOID

            ' Field 4 is read as yyyyMMdd (characters 0-3 year, 4-5 month, 6-7 day) and field 5 as
            ' HHmm, with seconds set to zero. Under Option Strict Off the substrings convert
            ' implicitly to Integer, so non-digit text or an impossible date throws.
            nRow.DeclarationDate = New Date(itemParts(4).Substring(0, 4), itemParts(4).Substring(4, 2), itemParts(4).Substring(6, 2), itemParts(5).Substring(0, 2), itemParts(5).Substring(2, 2), 0)
            nRow.MsgSender = Convert.ToString(itemParts(6))
            ' Any GR00 occurring in the receiver code is removed before it is stored.
            nRow.MsgReceiver = Convert.ToString(itemParts(7)).Replace("GR00", "")

            ' The first 0125 record supplies the operation fields. Each assignment below runs only
            ' for a non-empty field, so a blank field leaves its column unset.
            itemParts = CType(tablix.Select("EntityID ='0125'")(0)("EntityData"), String())

            If itemParts(19) = "1" Then       '29/3/2012 Χωριζει τις αποστειλεις απο τις παραλαβες για τα παραστατικα.
                ' DispatchOffice is taken from field 4 only when field 19 is exactly "1"; any
                ' other flag value leaves it unset.
                If itemParts(4).Length > 0 Then nRow.DispatchOffice = itemParts(4)
            End If

            If itemParts(7).Length > 0 Then nRow.WarehouseLicense = itemParts(7)
            If itemParts(9).Length > 0 Then nRow.ConsignorTIN = itemParts(9)
            If itemParts(10).Length > 0 Then nRow.ConsignorName = itemParts(10)
            If itemParts(13).Length > 0 Then nRow.ConsignorPostalCode = itemParts(13)
            If itemParts(14).Length > 0 Then nRow.ConsignorAddressStreet = itemParts(14)
            If itemParts(16).Length > 0 Then nRow.ConsignorPhone = itemParts(16)
            If itemParts(17).Length > 0 Then nRow.ConsignorTIN = itemParts(17)
            If itemParts(18).Length > 0 Then nRow.ConsignorTINFlag = itemParts(18)
            If itemParts(21).Length > 0 Then nRow.CountryOfOrigin = itemParts(21)
            If itemParts(24).Length > 0 Then nRow.ConsigneeTIN = itemParts(24)
            If itemParts(25).Length > 0 Then nRow.ConsigneeName = itemParts(25)
            If itemParts(28).Length > 0 Then nRow.ConsigneeAddressStreet = itemParts(28)
            If itemParts(29).Length > 0 Then nRow.ConsigneeTINFlag = itemParts(29)
            If itemParts(30).Length > 0 Then nRow.Days = itemParts(30)
            If itemParts(34).Length > 0 Then nRow.ManualEntryReference = itemParts(34)
            If itemParts(35).Length > 0 Then nRow.ManualEntryYear = itemParts(35)
            If itemParts(36).Length > 0 Then nRow.ManualEntryReference = itemParts(36)
            If itemParts(37).Length > 0 Then nRow.ManualEntryYear = itemParts(37)
            If itemParts(40).Length > 0 Then nRow.LRN = itemParts(40)
            ' A non-empty field 41 replaces the receiver that was set from the 0001 record.
            If itemParts(41).Length > 0 Then nRow.MsgReceiver = itemParts(41)

            ' The row is added once all its fields are set, before the cargo rows that carry its
            ' DAOID are created.
            myDC.DAO_Operation.AddDAO_OperationRow(nRow)

            Dim p As Integer = 0
            Dim cRow As XMLCreate.docDAO.DAO_CargoesRow
            Dim myRow As DataRow
            ' Each 0126 record becomes one cargo row, and p numbers them 1, 2, 3 in the order
            ' Select returns them.
            For Each myRow In tablix.Select("EntityID ='0126'", "")
                itemParts = CType(myRow("EntityData"), String())
                p += 1

                cRow = myDC.DAO_Cargoes.NewDAO_CargoesRow()
                cRow.DAOID = DAOID
                cRow.CargoSeqNr = p
                If itemParts(3).Length > 0 Then cRow.FrameNumber = itemParts(3)
                If itemParts(4).Length > 0 Then cRow.VehicleModelName = itemParts(4)
                If itemParts(5).Length > 0 Then cRow.VehicleLicenceReference = itemParts(5)
                If itemParts(6).Length > 0 Then
                    ' Trailing spaces and letter case are ignored, and the singular and plural
                    ' forms of each kind map to the same key, e.g. "ΛΕΩΦΟΡΕΙΑ " gives "4". An
                    ' unlisted word leaves CarKindKey unset.
                    Select Case itemParts(6).TrimEnd.ToUpper
                        Case "ΕΠΙΒΑΤΙΚΑ", "ΕΠΙΒΑΤΙΚΟ"
                            cRow.CarKindKey = "1"
                        Case "ΛΕΩΦΟΡΕΙΟ", "ΛΕΩΦΟΡΕΙΑ"
                            cRow.CarKindKey = "4"
                        Case "ΥΒΡΙΔΙΚΟ", "ΥΒΡΙΔΙΚΑ"
                            cRow.CarKindKey = "18"
                        Case "ΜΟΤΟΣΥΚΛΕΤΑ", "ΜΟΤΟΣΥΚΛΕΤΕΣ"
                            cRow.CarKindKey = "3"
                    End Select


                End If

                myDC.DAO_Cargoes.AddDAO_CargoesRow(cRow)
            Next
            End Using
            ' The return sits inside the Using, which still disposes the reader.
            Return myDC
        Catch ex As Exception

            ' Any failure, whether a missing file, an absent record, a short record or a bad date,
            ' is shown modally with its message, stack trace and the file name. Nothing is then
            ' returned, so callers must test the result.
            Dim fb As New frmFeedBack
            fb.Init(ex.Message & vbNewLine & ex.StackTrace, Nothing, Fname, "")
            fb.ShowDialog()
            fb.Dispose()
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Builds a dsDeclaration from one file, using the same line indexing as LoadDAOFromDisk. The
    ''' 0001 record and the first 0100 record fill one FrhtDeclaration row, and each 0101 record
    ''' adds a FrhtDeclarationDetails row. Past a fixed minimum, fields are guarded by a length
    ''' check, so a shorter record just leaves its trailing columns unset.
    ''' </summary>
    Private Function LoadDCLFromDisk(ByVal Fname As String) As XMLCreate.dsDeclaration
        Dim myDC As New XMLCreate.dsDeclaration
        Dim tablix As New DataTable
        tablix.Columns.Add("EntityID", GetType(String))
        tablix.Columns.Add("EntityData", GetType(String()))
        Try
            Using reader As New System.IO.StreamReader(Fname, System.Text.Encoding.Default)

            Dim sLine As String = reader.ReadLine
            Dim parts As String(), HeaderParts As String(), itemParts As String()


            While Not sLine Is Nothing
                parts = sLine.Split("~"c)
                If Not parts(0).ToLower.StartsWith("cyvetor") Then 'a data line
                    If parts(0).Trim.Length >= 4 Then
                        tablix.Rows.Add(parts(0).Substring(0, 4), parts)
                    End If
                Else 'cyvetor header line
                    HeaderParts = parts
                End If

                sLine = reader.ReadLine() 'read next line from the file
            End While

            ' The first 0001 record is required; if it is absent, the lookup throws into the
            ' Catch.
            itemParts = CType(tablix.Select("EntityID ='0001'")(0)("EntityData"), String())

            Dim nRow As dsDeclaration.FrhtDeclarationRow
            nRow = myDC.FrhtDeclaration.NewFrhtDeclarationRow()

            ' Constant id that ties the header row to its detail rows. Each call builds only one
            ' declaration, so one value suffices.
            Dim DeclarationID As String = "1"
            ' Only the date is taken, from yyyyMMdd in field 4; the time in field 5 is kept
            ' separately as raw text.
            If itemParts(4).Length > 0 Then nRow.HHmeromhniaMhnumatos = New Date(itemParts(4).Substring(0, 4), itemParts(4).Substring(4, 2), itemParts(4).Substring(6, 2))
            If itemParts(5).Length > 0 Then nRow.HWraMhnumatos = itemParts(5)
            If itemParts(6).Length > 0 Then nRow.HApostoleas = itemParts(6)
            ' Receiver field 7 is stored twice, as the receiver and as the customs office of
            ' lodging.
            If itemParts(7).Length > 0 Then
                nRow.HParalhpths = itemParts(7)
                nRow.BTelwneioKatatheshsDhlwtikou = itemParts(7)
            End If

            ' The first 0100 record supplies the declaration body. Fields 3 to 15 are read without
            ' a length check, so the record needs at least 16 fields.
            itemParts = CType(tablix.Select("EntityID ='0100'")(0)("EntityData"), String())

            If itemParts(3).Length > 0 Then nRow.BHmeromhniaYpovolhs = New Date(itemParts(3).Substring(0, 4), itemParts(3).Substring(4, 2), itemParts(3).Substring(6, 2))
            nRow.DeclarationId = DeclarationID

            ' Transport-mode codes are remapped: 10 gives 1, 20 gives 3, 30 gives 2 and 40 gives
            ' 4. Anything else, e.g. 50, is copied unchanged.
            If itemParts(4).Length > 0 Then
                Dim InFlowType As String = itemParts(4).ToString
                If InFlowType = "10" Then
                    nRow.BTroposMetaforas = "1"
                ElseIf InFlowType = "20" Then
                    nRow.BTroposMetaforas = "3"
                ElseIf InFlowType = "30" Then
                    nRow.BTroposMetaforas = "2"
                ElseIf InFlowType = "40" Then
                    nRow.BTroposMetaforas = "4"
                Else
                    nRow.BTroposMetaforas = Convert.ToString(itemParts(4))
                End If
            End If
            If itemParts(5).Length > 0 Then nRow.PTautothtaMetaforikouMesou = itemParts(5)
            If itemParts(6).Length > 0 Then nRow.BMetaforeas = itemParts(6)
            If itemParts(7).Length > 0 Then nRow.BEthnikothtaMetaforikouMesou = itemParts(7)
            If itemParts(8).Length > 0 Then nRow.BXwraProeleushs = itemParts(8)
            If itemParts(9).Length > 0 Then nRow.BToposFortwshs = itemParts(9)
            If itemParts(10).Length > 0 Then nRow.BToposEkfortwshs = itemParts(10)
            If itemParts(11).Length > 0 Then nRow.BHmeromhniaAfixhs = New Date(itemParts(11).Substring(0, 4), itemParts(11).Substring(4, 2), itemParts(11).Substring(6, 2))
            If itemParts(12).Length > 0 Then nRow.BDhlwthentesStixoi = itemParts(12)
            If itemParts(13).Length > 0 Then nRow.BSunolikhPosothta = itemParts(13)
            If itemParts(14).Length > 0 Then nRow.BSunolikhMikthMazaSeKila = itemParts(14)
            If itemParts(15).Length > 0 Then nRow.BIdiothtaYpoxreouKtathesh = itemParts(15)
            ' From here on each index is guarded. For example, a record of 20 fields fills indexes
            ' 16 and 19 but skips 20 onward.
            If itemParts.Length > 16 Then
                If itemParts(16).Length > 0 Then nRow.BAFMYpoxreouKtatheshs = itemParts(16)
            End If
            If itemParts.Length > 19 Then
                If itemParts(19).Length > 0 Then nRow.BTelwnweioEkdoshsApospasmatos = itemParts(19)
            End If
            If itemParts.Length > 20 Then
                If itemParts(20).Length > 0 Then nRow.BSunolikoiStixoiApospasmatos = itemParts(20)
            End If
            If itemParts.Length > 21 Then
                If itemParts(21).Length > 0 Then nRow.BSunolikhPosothtaApospasmatos = itemParts(21)
            End If
            If itemParts.Length > 22 Then
                If itemParts(22).Length > 0 Then nRow.BIdiothtaAntiproswpou = itemParts(22)
            End If
            If itemParts.Length > 23 Then
                If itemParts(23).Length > 0 Then nRow.BAFMAntiproswpou = itemParts(23)
            End If
            If itemParts.Length > 24 Then
                If itemParts(24).Length > 0 Then nRow.BEidosTautothtasAntiproswpou = itemParts(24)
            End If
            If itemParts.Length > 25 Then
                If itemParts(25).Length > 0 Then nRow.BStoixeiaTautothtasAntiproswpou = itemParts(25)
            End If
            If itemParts.Length > 26 Then
                If itemParts(26).Length > 0 Then nRow.BEpwnumoAntiproswpou = itemParts(26)
            End If
            If itemParts.Length > 27 Then
                If itemParts(27).Length > 0 Then nRow.BOnomaAntiproswpou = itemParts(27)
            End If
            If itemParts.Length > 28 Then
                If itemParts(28).Length > 0 Then nRow.BDieuthinshAntiproswpou = itemParts(28)
            End If
            If itemParts.Length > 29 Then
                If itemParts(29).Length > 0 Then nRow.BArithmosYpovolhsDhlwtikou = itemParts(29)
            End If
            If itemParts.Length > 30 Then
                If itemParts(30).Length > 0 Then nRow.BKwdikosTelwniouApostolhs = itemParts(30)
            End If
            If itemParts.Length > 31 Then
                If itemParts(31).Length > 0 Then nRow.BKwdikosTouSunodeutikouParastatikou = itemParts(31)
            End If
            If itemParts.Length > 32 Then
                If itemParts(32).Length > 0 Then nRow.BStoixeiaSunodeutikouParastatikou = itemParts(32)
            End If
            If itemParts.Length > 34 Then
                If itemParts(34).Length > 0 Then nRow.BTelwnweioEkdoshsApospasmatos = itemParts(34)
            End If
            If itemParts.Length > 35 Then
                If itemParts(35).Length > 0 Then nRow.BEtosEkdoshsApospasmatos = itemParts(35)
            End If
            If itemParts.Length > 36 Then
                If itemParts(36).Length > 0 Then nRow.BSunoloStoixwnC = itemParts(36)
            End If
            If itemParts.Length > 37 Then
                If itemParts(37).Length > 0 Then nRow.BSunoloPosothtasC = itemParts(37)
            End If
            If itemParts.Length > 38 Then
                If itemParts(38).Length > 0 Then nRow.BAFMAdeiasEktelwnisth = itemParts(38)
            End If
            If itemParts.Length > 39 Then
                If itemParts(39).Length > 0 Then nRow.BKwdikosXwrasAdeiasEktelwnisth = itemParts(39)
            End If

            ' The header row is added before the detail rows, so they refer to an existing
            ' declaration.
            myDC.FrhtDeclaration.AddFrhtDeclarationRow(nRow)

            Dim p As Integer = 0
            Dim dRow As XMLCreate.dsDeclaration.FrhtDeclarationDetailsRow
            Dim myRow As DataRow
            ' Each 0101 record adds a detail line, numbered by p from 1 in Select order. Field 2
            ' is read unguarded, so a record needs at least three fields.
            For Each myRow In tablix.Select("EntityID ='0101'", "")
                itemParts = CType(myRow("EntityData"), String())
                p += 1

                dRow = myDC.FrhtDeclarationDetails.NewFrhtDeclarationDetailsRow()
                dRow.DeclarationId = DeclarationID
                dRow.LineId = p
                ' Every 0101 record is a goods line (LineType 0), which the DX315A converter selects.
                dRow.LineType = 0
                If itemParts(2).Length > 0 Then dRow.DAuxwnArithmosStixou = itemParts(2)
                If itemParts.Length > 3 Then
                    If itemParts(3).Length > 0 Then dRow.DEidosFortwtikhs = itemParts(3)
                End If
                If itemParts.Length > 4 Then
                    If itemParts(4).Length > 0 Then dRow.DArithmosGenikhsFortwtikhs = itemParts(4)
                End If
                If itemParts.Length > 5 Then
                    If itemParts(5).Length > 0 Then dRow.DKwdikosSunodeutikouParastatikou = itemParts(5)
                End If
                If itemParts.Length > 6 Then
                    If itemParts(6).Length > 0 Then dRow.DStoixeiaSunodeutikouParastatikou = itemParts(6)
                End If
                If itemParts.Length > 7 Then
                    If itemParts(7).Length > 0 Then dRow.DArithmoiKaiShmeia = itemParts(7)
                End If
                If itemParts.Length > 8 Then
                    If itemParts(8).Length > 0 Then dRow.DKwdikosSuskeuasias = itemParts(8)
                End If
                If itemParts.Length > 9 Then
                    If itemParts(9).Length > 0 Then dRow.DDhlwtheisaPosothta = itemParts(9)
                End If
                If itemParts.Length > 10 Then
                    If itemParts(10).Length > 0 Then dRow.DPerigrafhEmporeumatos = itemParts(10)
                End If
                If itemParts.Length > 11 Then
                    ' Parsed with en-US, so the decimal separator is a dot whatever the machine's
                    ' culture: "12.5" gives 12.5.
                    If itemParts(11).Length > 0 Then dRow.DSunolikhMikthMazaEmporeumatosStixou = Convert.ToDecimal(itemParts(11), CultureInfo.GetCultureInfo("en-US"))
                End If
                If itemParts.Length > 12 Then
                    If itemParts(12).Length > 0 Then dRow.DKwdikosTupouKatastashs = itemParts(12)
                End If
                If itemParts.Length > 13 Then
                    If itemParts(13).Length > 0 Then dRow.DToposAnaxwrhshs = itemParts(13)
                End If
                If itemParts.Length > 14 Then
                    If itemParts(14).Length > 0 Then dRow.DToposProorismou = itemParts(14)
                End If
                If itemParts.Length > 15 Then
                    If itemParts(15).Length > 0 Then dRow.ENSReferenceNumber = itemParts(15)
                End If
                If itemParts.Length > 16 Then
                    If itemParts(16).Length > 0 Then dRow.ENSItemNumber = itemParts(16)
                End If

                myDC.FrhtDeclarationDetails.AddFrhtDeclarationDetailsRow(dRow)
            Next
            End Using
            Return myDC
        Catch ex As Exception
            ' As in LoadDAOFromDisk, any failure is reported modally and Nothing is returned.
            Dim fb As New frmFeedBack
            fb.Init(ex.Message & vbNewLine & ex.StackTrace, Nothing, Fname, "")
            fb.ShowDialog()
            fb.Dispose()
            Return Nothing
        End Try


    End Function

    ''' <summary>
    ''' Writes _ds to the Output path as indented UTF-8 XML. The dataset is stored in ds and the
    ''' writer in tw, the shared state that the helpers called here read.
    ''' </summary>
    Private Sub CreateXML(ByVal _ds As DataSet, ByVal Output As String)

        ds = _ds
        tw = New XmlTextWriter(Output, Encoding.UTF8)

        tw.Formatting = Formatting.Indented
        tw.WriteStartDocument()

        ' GetRootElement supplies the key of the table that becomes the document element.
        Dim sRoot As String = GetRootElement()

        ' With UseXMLTags the element name comes from the table's PropertyTag extended property;
        ' otherwise the table name is used.
        If UseXMLTags Then
            tw.WriteStartElement(ds.Tables(sRoot).ExtendedProperties(PropertyTag))
        Else
            tw.WriteStartElement(ds.Tables(sRoot).TableName)

        End If

        'Read ExtendedProperties of table sRoot that contain xmlns definitions
        For Each nkey As Object In ds.Tables(sRoot).ExtendedProperties.Keys
            ' Namespace declarations must be written as attributes right after the start tag,
            ' before any content. A key of exactly "xmlns" declares the default namespace, while a
            ' longer key such as "xmlns:xsi" loses its first six characters, giving the prefix
            ' "xsi".
            If Convert.ToString(nkey).StartsWith("xmlns") Then
                If Convert.ToString(nkey).Length > 5 Then
                    tw.WriteAttributeString("xmlns", Convert.ToString(nkey).Substring(6), Nothing, Convert.ToString(ds.Tables(sRoot).ExtendedProperties(nkey)))

                Else
                    tw.WriteAttributeString("xmlns", Convert.ToString(ds.Tables(sRoot).ExtendedProperties(nkey)))

                End If

            End If
        Next

        ' The root table's columns become attributes and child elements of the root before any
        ' other table is written.
        ParseRootTable(ds.Tables(sRoot))

        ' Tables with no parent relation are written under the root in ascending Sequence, so
        ' Sequences 3, 1, 2 come out as 1, 2, 3.
        Dim tblFirst As DataSet = GetFirstLevelTables()
        Dim dr As DataRow
        For Each dr In tblFirst.Tables(0).Select("", "Sequence")
            ParseTable(ds.Tables(dr!TableName), Nothing)
        Next

        ' Closes the root element, then flushes and closes the file so it is complete on return.
        tw.WriteEndElement()
        tw.WriteEndDocument()
        tw.Flush()
        tw.Close()

    End Sub

    ''' <summary>
    ''' Lists each child table of TableName that has a Sequence extended property, together with the
    ''' relation that links it. Rows follow ChildRelations order, and the integer Sequence column
    ''' lets a caller sort them. A child without Sequence is left out, with a message box unless it
    ''' carries ROOT.
    ''' </summary>
    Private Function GetTableChilren(ByVal TableName As String) As DataSet
        'Returns subtables that are sorted by extended property value SEQUENCE

        Dim dsX As New DataSet()
        dsX.Tables.Add("TablesSeries")
        dsX.Tables(0).Columns.Add("TableName", GetType(String))
        dsX.Tables(0).Columns.Add("RelationName", GetType(String))
        dsX.Tables(0).Columns.Add("Sequence", GetType(Integer))

        Dim dr As DataRow
        Dim dst As DataTable

        For Each rel As DataRelation In ds.Tables(TableName).ChildRelations
            dst = rel.ChildTable
            If dst.ExtendedProperties.ContainsKey(Sequence) Then
                dr = dsX.Tables(0).NewRow
                dr("TableName") = dst.TableName
                dr("RelationName") = rel.RelationName
                dr("Sequence") = dst.ExtendedProperties(Sequence)
                dsX.Tables(0).Rows.Add(dr)
            Else
                If Not dst.ExtendedProperties.ContainsKey("ROOT") Then MsgBox(String.Format("Ο πινακας {0} αγνοήθηκε γιατί δεν έχει sequence", dst.TableName))
            End If
        Next

        Return dsX

    End Function


    ''' <summary>
    ''' Lists every parentless table in ds that has a Sequence property, for CreateXML to write in
    ''' Sequence order. A parentless table without Sequence is left out: one carrying ROOT is
    ''' skipped quietly, and any other raises a message box.
    ''' </summary>
    Private Function GetFirstLevelTables() As DataSet
        Dim dsX As New DataSet()
        dsX.Tables.Add("TablesSeries")
        dsX.Tables(0).Columns.Add("TableName", GetType(String))
        dsX.Tables(0).Columns.Add("Sequence", GetType(Integer))

        Dim dr As DataRow
        For Each dst As DataTable In ds.Tables
            If dst.ParentRelations.Count = 0 Then
                If dst.ExtendedProperties.ContainsKey(Sequence) Then
                    dr = dsX.Tables(0).NewRow
                    dr("TableName") = dst.TableName
                    dr("Sequence") = dst.ExtendedProperties(Sequence)
                    dsX.Tables(0).Rows.Add(dr)
                Else
                    If Not dst.ExtendedProperties.ContainsKey("ROOT") Then MsgBox(String.Format("Ο πινακας {0} αγνοήθηκε γιατί δεν έχει sequence", dst.TableName))
                End If
            End If

        Next

        Return dsX

    End Function

    ''' <summary>
    ''' Writes every row of the root table into the root element that is already open, in two
    ''' passes. The first pass writes all attribute-mapped columns and the second writes the rest as
    ''' child elements, because XmlWriter accepts attributes only before any element content. Empty
    ''' values, including DBNull, which Convert.ToString turns into "", are skipped, as are columns
    ''' with an EXCLUDE property.
    ''' </summary>
    Private Sub ParseRootTable(ByVal dt As DataTable)
        For Each dr As DataRow In dt.Rows
            For Each dc As DataColumn In dt.Columns
                If Convert.ToString(dr(dc.ColumnName)).Length > 0 AndAlso Not dc.ExtendedProperties.ContainsKey("EXCLUDE") Then
                    If dc.ColumnMapping = MappingType.Attribute Then tw.WriteAttributeString(Convert.ToString(dc.ColumnName), Convert.ToString(dr(dc.ColumnName)))
                End If
            Next
        Next
        For Each dr As DataRow In dt.Rows
            For Each dc As DataColumn In dt.Columns
                If Convert.ToString(dr(dc.ColumnName)).Length > 0 AndAlso Not dc.ExtendedProperties.ContainsKey("EXCLUDE") AndAlso dc.ColumnMapping <> MappingType.Attribute Then
                    ' In XML-tag mode a column without PropertyTag is not written at all;
                    ' otherwise the column name is used as the element name.
                    If UseXMLTags Then
                        If dc.ExtendedProperties.ContainsKey(PropertyTag) Then tw.WriteElementString(dc.ExtendedProperties(PropertyTag), dr(dc.ColumnName))
                    Else
                        tw.WriteElementString(dc.ColumnName, dr(dc.ColumnName))

                    End If


                End If
            Next
        Next
    End Sub

End Class
