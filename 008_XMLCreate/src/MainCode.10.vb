' Builds outgoing XML messages from loaded declaration datasets, and routes an input text file to
' the loader that matches its content. Each public Make...XMLDirectly entry point converts its
' source dataset into a message dataset with a Convert... function. It then shows frmDialog with a
' proposed output file name, writes the file with CreateXML and, if the user answers OK, passes
' the same file to UploadXml with the message type that matches the conversion.
' ConvertDCLToDocDX315 fills header blocks from the first declaration row, then adds one goods
' item, with its child rows, for each qualifying detail line. GetDeclarationDataset stores the
' file path in the shared AsciiFilePath before loading, and the conversion's error dialog later
' passes that path along.
Imports System.Web
Imports System.XML
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports
Imports DevExpress.XtraEditors
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Text
Imports XMLCreate.TSwebservice

Partial Public Class MainCode

#Region "...Make Runtime XML"
    ''' <summary>
    ''' Chooses between two message kinds using only the DeclarationType of the first operation row.
    ''' T2L and T2LF go through the transit conversion and upload as NCTS_TF015; any other value
    ''' goes through the export conversion and uploads as NCTS_IE015. The operation table must
    ''' contain at least one row, otherwise the indexing fails and the error reaches the caller.
    ''' </summary>
    Public Sub MakeT1XMLDirectly(ByVal docT As docT1, Optional ByVal OutPutFileName As String = "515.xml")
        Try
            Dim DeclarationType As String = docT.T1_Operation(0).DeclarationType
            If IsIn(DeclarationType, "T2L", "T2LF") Then
                ' Μεταφορά
                Dim docTF As docTF15A = ConvertT2LToDocTF15A(docT)
                ' A converter that returns Nothing ends the call quietly: no file is written and
                ' no upload is offered.
                If Not docTF Is Nothing Then
                    Dim myfrmDialog As New frmDialog
                    myfrmDialog.OutPutFileName = OutPutFileName
                    myfrmDialog.Show()
                    ' The name is read back from the dialog after Show, so a blank or
                    ' whitespace-only name skips both writing and uploading.
                    If myfrmDialog.OutPutFileName.Trim.Length > 0 Then
                        CreateXML(docTF, myfrmDialog.OutPutFileName)
                        ' Upload is offered only after the file is written, so answering Cancel
                        ' still leaves the XML file on disk.
                        If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                            UploadXml(myfrmDialog.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.NCTS_TF015)
                        End If
                    End If
                End If

            Else
                ' Εξαγωγή
                Dim docIE As docIE15B = ConvertT1ToDocIE15B(docT)
                If Not docIE Is Nothing Then
                    Dim myfrmDialog As New frmDialog
                    myfrmDialog.OutPutFileName = OutPutFileName
                    myfrmDialog.Show()
                    If myfrmDialog.OutPutFileName.Trim.Length > 0 Then
                        CreateXML(docIE, myfrmDialog.OutPutFileName)
                        If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                            UploadXml(myfrmDialog.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.NCTS_IE015)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are not handled here; the caller receives them.
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Builds a DX315A manifest dataset from a declaration dataset. Every exception raised inside,
    ''' including the validation errors thrown for a missing warehouse, customs office, status code
    ''' or packaging, is caught below. It is shown in a feedback dialog and the function returns
    ''' Nothing, so MakeDCLXMLDirectly writes nothing.
    ''' </summary>
    Private Function ConvertDCLToDocDX315(ByVal docD As dsDeclaration) As docDX315A
        Try

            Dim myRet As New docDX315A


            'Message Header
            Dim Message As docDX315A.MESSAGERow = myRet.MESSAGE.NewMESSAGERow
            ' The date is formatted as yyMMdd and converted to an integer, so a leading zero in
            ' the year is dropped from the stored value.
            Message.DatOfPreMES9 = CInt(Now.ToString("yyMMdd"))
            ' The replacements run in order. For example "12/00.345 6" becomes "1200.345 6", then
            ' "12345 6", then "123456". "00." has to be removed before the bare "." because
            ' removing the dots first would stop "00." from ever matching.
            Dim MessageId As String = docD.FrhtDeclaration(0).BArithmosYpovolhsDhlwtikou.Replace("/", "").Replace("00.", "").Replace(".", "").Replace(" ", "")
            ' When the submit count is positive, the base is cut so that base plus suffix fits 14
            ' characters. For example, a 16-character base with SubmitCount 3 keeps 13 characters
            ' and then appends "3". If the suffix itself exceeds 14 characters, Math.Max leaves an
            ' empty base.
            If ToInteger(docD.FrhtDeclaration(0).Item("SubmitCount")) > 0 Then
                Dim Suffix As String = CStr(docD.FrhtDeclaration(0).Item("SubmitCount"))
                If MessageId.Length > 14 - Suffix.Length Then
                    MessageId = MessageId.Substring(0, Math.Max(0, 14 - Suffix.Length))
                End If
                MessageId = MessageId & Suffix
            End If
            ' The base is shortened before the submit count is appended, so the count is kept
            ' within the 14-character limit.
            If MessageId.Trim.Length > 14 Then
                ' Covers a base longer than 14 characters when there is no submit count. The test
                ' uses the trimmed length, but Substring cuts the untrimmed value.
                MessageId = MessageId.Substring(0, 14)
            End If
            Message.MesIdeMES19 = MessageId
            ' The receiver is the declaration's receiver code with "GR00" in front.
            Message.MesRecMES6 = "GR00" & docD.FrhtDeclaration(0).HParalhpths
            Message.MesSenMES3 = docD.FrhtDeclaration(0).HApostoleas
            Message.MesTypMES20 = "DX315A"
            Message.TesIndMES18 = "0"
            Message.TimOfPreMES10 = Now.ToString("HHmm")
            myRet.MESSAGE.AddMESSAGERow(Message)


            'HEADER
            Dim HEADER As docDX315A.HEADERRow = myRet.HEADER.NewHEADERRow
            ' Optional fields are tested through Item first because reading a typed column that
            ' holds DBNull throws; the typed accessor is used only after that check.
            If Not IsEmpty(docD.FrhtDeclaration(0).Item("BHmeromhniaAfixhs")) Then
                HEADER.ArrDatTim2144 = docD.FrhtDeclaration(0).BHmeromhniaAfixhs.ToString("yyyyMMddHHmm")
            End If
            ' The hour string is appended directly after the yyyyMMdd date with no separator, so
            ' HWraMhnumatos must already be in the expected time format.
            HEADER.DecDatTimHEA114 = docD.FrhtDeclaration(0).BHmeromhniaYpovolhs.ToString("yyyyMMdd") & docD.FrhtDeclaration(0).HWraMhnumatos
            ' Assigning through Item copies DBNull across without throwing when the source country
            ' is empty.
            HEADER.Item("CouOfProCodHEA777") = docD.FrhtDeclaration(0).Item("BXwraProeleushs")
            If Not IsEmpty(docD.FrhtDeclaration(0).Item("BToposFortwshs")) Then
                HEADER.Item("PlaLoaGOOITE334") = docD.FrhtDeclaration(0).Item("BToposFortwshs")
                HEADER.PlaLoaGOOITE334LNG = CheckLanguage(docD.FrhtDeclaration(0).Item("BToposFortwshs"))
            End If
            If Not IsEmpty(docD.FrhtDeclaration(0).Item("BToposEkfortwshs")) Then
                HEADER.Item("PlaUnlGOOITE334") = docD.FrhtDeclaration(0).Item("BToposEkfortwshs")
                HEADER.CodPlUnHEA357LNG = CheckLanguage(docD.FrhtDeclaration(0).Item("BToposEkfortwshs"))
            End If
            If ToInteger(docD.FrhtDeclaration(0).Item("SubmitCount")) > 0 Then
                ' Unlike the message id, the reference number keeps slashes and dots and only
                ' drops spaces. The submit count is appended with no length limit.
                HEADER.RefNumHEA4 = docD.FrhtDeclaration(0).BArithmosYpovolhsDhlwtikou.Replace(" ", "") & CStr(docD.FrhtDeclaration(0).Item("SubmitCount"))
            Else
                HEADER.RefNumHEA4 = docD.FrhtDeclaration(0).BArithmosYpovolhsDhlwtikou.Replace(" ", "")
            End If
            ' Null masses are filtered out of the SUM. FormatNumeric turns the Compute result into
            ' the text written to the message.
            HEADER.TotGroMasHEA307 = FormatNumeric(docD.FrhtDeclarationDetails.Compute("SUM(DSunolikhMikthMazaEmporeumatosStixou)", "DSunolikhMikthMazaEmporeumatosStixou IS NOT NULL"))
            ' Counts are written as plain digits without group separators.
            HEADER.TotNumofComGooHEA = ToInteger(docD.FrhtDeclarationDetails.Compute("COUNT(DeclarationId)", "DKwdikosTupouKatastashs = 'C'")).ToString()
            HEADER.TotNumofComPacHEA = FormatNumeric(docD.FrhtDeclarationDetails.Compute("SUM(DDhlwtheisaPosothta)", "DKwdikosTupouKatastashs = 'C'"))
            ' The empty filter counts every detail row, including lines the goods loop below skips
            ' (non-zero LineType or CN packaging). This total can therefore differ from the number
            ' of GOODSITEM rows produced.
            HEADER.TotNumOfIteHEA305 = ToInteger(docD.FrhtDeclarationDetails.Compute("COUNT(DeclarationId)", "")).ToString()
            HEADER.TotNumOfPacHEA306 = FormatNumeric(docD.FrhtDeclarationDetails.Compute("SUM(DDhlwtheisaPosothta)", ""))
            HEADER.TraModAtBorHEA76 = docD.FrhtDeclaration(0).BTroposMetaforas
            myRet.HEADER.AddHEADERRow(HEADER)

            ' The vessel block is added only when a transport identity is present. For transport
            ' modes 1, 4 and 8 the identity field takes BMetaforeas instead, but the language is
            ' still detected from PTautothtaMetaforikouMesou.
            If Not IsEmpty(docD.FrhtDeclaration(0).Item("PTautothtaMetaforikouMesou")) Then
                Dim VESSEL_HEADER As docDX315A.VESSEL_HEADERRow = myRet.VESSEL_HEADER.NewVESSEL_HEADERRow
                If IsIn(docD.FrhtDeclaration(0).BTroposMetaforas, "1", "4", "8") Then
                    VESSEL_HEADER.IdeOfMeaOfTra2 = docD.FrhtDeclaration(0).BMetaforeas
                Else
                    VESSEL_HEADER.IdeOfMeaOfTra2 = docD.FrhtDeclaration(0).PTautothtaMetaforikouMesou
                End If
                VESSEL_HEADER.IdeOfMeaOfTra2LNG = CheckLanguage(docD.FrhtDeclaration(0).PTautothtaMetaforikouMesou)
                VESSEL_HEADER.Item("NatOfMeaOfTra3") = docD.FrhtDeclaration(0).Item("BEthnikothtaMetaforikouMesou")
                myRet.VESSEL_HEADER.AddVESSEL_HEADERRow(VESSEL_HEADER)
            End If


            ' The declarant uses the sender name and TIN with country GR; city, postcode and
            ' street are filled with "-".
            Dim DECLARANT As docDX315A.DECLARANTRow = myRet.DECLARANT.NewDECLARANTRow
            DECLARANT.CitPLD1 = "-"
            DECLARANT.CouCodPLD1 = "GR"
            DECLARANT.NamPLD1 = docD.FrhtDeclaration(0).HApostoleas
            DECLARANT.PosCodPLD1 = "-"
            DECLARANT.StrAndNumPLD1 = "-"
            DECLARANT.TINPLD1 = docD.FrhtDeclaration(0).BAFMYpoxreouKtatheshs
            DECLARANT.PERLODSUMDECLNG = "EL"
            myRet.DECLARANT.AddDECLARANTRow(DECLARANT)

            ' The carrier repeats the same party and the same placeholders as the declarant.
            Dim CARRIER As docDX315A.CARRIERRow = myRet.CARRIER.NewCARRIERRow
            CARRIER.NamTRACARENT604 = docD.FrhtDeclaration(0).HApostoleas
            CARRIER.Item("CouCodTRACARENT605") = "GR"
            CARRIER.Item("CtyTRACARENT603") = "-"
            CARRIER.Item("PstCodTRACARENT606") = "-"
            CARRIER.StrNumTRACARENT607 = "-"
            CARRIER.Item("TINTRACARENT602") = docD.FrhtDeclaration(0).BAFMYpoxreouKtatheshs
            CARRIER.TRACARENT601LNG = "EL"
            myRet.CARRIER.AddCARRIERRow(CARRIER)

            ' When no warehouse is stored, the user is prompted repeatedly until a non-blank
            ' answer is given. Only blankness is checked, not length or digits. The answer is
            ' written back into the source dataset, so later conversions of the same dataset do
            ' not ask again.
            If IsEmpty(docD.FrhtDeclaration(0).Item("WarehouseIdentification")) Then
                Dim warehouseID As String
                Do
                    warehouseID = InputBox("Άποθηκη Προσωρινής Εναπόθεσης", "Δωστε τον αρ.Αποθηκης (11ψηφία)")
                    If warehouseID.Trim.Length > 0 Then
                        docD.FrhtDeclaration(0).WarehouseIdentification = warehouseID
                        Exit Do
                    End If
                Loop
            End If
            If Not IsEmpty(docD.FrhtDeclaration(0).Item("WarehouseIdentification")) Then
                Dim WAREHOUSE As docDX315A.WAREHOUSERow = myRet.WAREHOUSE.NewWAREHOUSERow
                WAREHOUSE.WarTypTEMSTOR1 = "1"
                WAREHOUSE.Item("WarIdeNEWTEMSTO7") = docD.FrhtDeclaration(0).Item("WarehouseIdentification")
                myRet.WAREHOUSE.AddWAREHOUSERow(WAREHOUSE)
            Else
                Throw New Exception("Δεν έχετε δηλώσει Αποθήκη")
            End If

            'CUSTOMS
            If Not IsEmpty(docD.FrhtDeclaration(0).Item("BTelwneioKatatheshsDhlwtikou")) Then
                Dim CUSTOMS As docDX315A.CUSTOMSRow = myRet.CUSTOMS.NewCUSTOMSRow
                ' A four-character office code gets "GR00" in front, for example "1234" becomes
                ' "GR001234"; codes of any other length are copied unchanged.
                If docD.FrhtDeclaration(0).BTelwneioKatatheshsDhlwtikou.Trim.Length = 4 Then
                    CUSTOMS.RefNumCUSOFF2077 = "GR00" & docD.FrhtDeclaration(0).BTelwneioKatatheshsDhlwtikou
                Else
                    CUSTOMS.RefNumCUSOFF2077 = docD.FrhtDeclaration(0).BTelwneioKatatheshsDhlwtikou
                End If
                myRet.CUSTOMS.AddCUSTOMSRow(CUSTOMS)
            Else
                Throw New Exception("Δεν έχετε δηλώσει Τελωνείο")
            End If

            Dim CONTACT As docDX315A.CONTACTRow = myRet.CONTACT.NewCONTACTRow
            CONTACT.ConPer111 = docD.FrhtDeclaration(0).HApostoleas
            CONTACT.ConPerTel333 = "-"
            myRet.CONTACT.AddCONTACTRow(CONTACT)

            ' Running item number. It counts only the rows the loop selects, so IteNumGDS7 runs 1,
            ' 2, 3 and so on even when LineIds have gaps.
            Dim i As Integer = 0


            ' Only LineType 0 rows that have a packaging code other than CN become goods items,
            ' processed in LineID order.
            For Each NewDR As dsDeclaration.FrhtDeclarationDetailsRow In docD.FrhtDeclarationDetails.Select("LineType = 0 and DKwdikosSuskeuasias IS NOT NULL and DKwdikosSuskeuasias <> 'CN'", "LineID")
                'Goods Item
                Dim GOODSITEM As docDX315A.GOODSITEMRow = myRet.GOODSITEM.NewGOODSITEMRow

                i = i + 1
                ' A missing status code aborts the whole conversion, and the message names the
                ' offending line.
                If IsEmpty(NewDR.Item("DKwdikosTupouKatastashs")) Then
                    Throw New Exception("Δεν έχετε συμπληρώσει τον κωδικό τυπου κατάστασης στo στίχο δηλωτικού " & NewDR.LineId.ToString)
                Else
                    GOODSITEM.CusStaGDS2470 = NewDR.DKwdikosTupouKatastashs

                    ' The status value "TRANSIT" is shortened to "TRANS"; other values pass
                    ' through unchanged.
                    If Convert.ToString(GOODSITEM.Item("CusStaGDS2470")) = "TRANSIT" Then
                        GOODSITEM.CusStaGDS2470 = "TRANS"
                    End If
                End If

                ' GID carries the detail LineId. Every child row below copies it and links to this
                ' goods item, each with DID 1, so each child table gets at most one row per item.
                GOODSITEM.GID = NewDR.LineId
                GOODSITEM.GooDesGDS23 = NewDR.DPerigrafhEmporeumatos
                GOODSITEM.GroMasGDS46 = FormatNumeric(NewDR.DSunolikhMikthMazaEmporeumatosStixou)
                GOODSITEM.ID = docD.FrhtDeclaration(0).DeclarationId
                GOODSITEM.IteNumGDS7 = CStr(i)
                myRet.GOODSITEM.AddGOODSITEMRow(GOODSITEM)


                'Certificates
                If Not IsEmpty(NewDR.Item("DArithmosGenikhsFortwtikhs")) Then
                    Dim CERTIFICATES As docDX315A.CERTIFICATESRow = myRet.CERTIFICATES.NewCERTIFICATESRow
                    CERTIFICATES.GID = GOODSITEM.GID
                    CERTIFICATES.GOODSITEMRow = GOODSITEM
                    CERTIFICATES.DID = 1
                    CERTIFICATES.DocRefDC23 = NewDR.DArithmosGenikhsFortwtikhs
                    CERTIFICATES.DocRefDCLNG = CheckLanguage(NewDR.DArithmosGenikhsFortwtikhs)
                    ' Load-document kinds "1" to "4" each map to a fixed document type code; any
                    ' other kind leaves DocTypDC21 unset.
                    If NewDR.DEidosFortwtikhs = "1" Then
                        CERTIFICATES.DocTypDC21 = "N740"
                    End If
                    If NewDR.DEidosFortwtikhs = "2" Then
                        CERTIFICATES.DocTypDC21 = "N720"
                    End If
                    If NewDR.DEidosFortwtikhs = "3" Then
                        CERTIFICATES.DocTypDC21 = "N730"
                    End If
                    If NewDR.DEidosFortwtikhs = "4" Then
                        CERTIFICATES.DocTypDC21 = "N705"
                    End If
                    myRet.CERTIFICATES.AddCERTIFICATESRow(CERTIFICATES)
                End If

                'Prev Doc
                If Not IsEmpty(NewDR.Item("DKwdikosSunodeutikouParastatikou")) Then

                    Dim PREVDOCS As docDX315A.PREVDOCSRow = myRet.PREVDOCS.NewPREVDOCSRow
                    PREVDOCS.GID = GOODSITEM.GID
                    PREVDOCS.DID = 1
                    PREVDOCS.GOODSITEMRow = GOODSITEM
                    PREVDOCS.PreDocTypGIP1 = NewDR.DKwdikosSunodeutikouParastatikou
                    PREVDOCS.Item("PreDocRefGIP1") = NewDR.Item("DStoixeiaSunodeutikouParastatikou")
                    myRet.PREVDOCS.AddPREVDOCSRow(PREVDOCS)

                End If

                'ENS
                If Not IsEmpty(NewDR.Item("ENSReferenceNumber")) Then
                    ' A line with an ENS reference gets an ENS row plus one ENSDET child holding
                    ' the ENS item number.
                    Dim ENS As docDX315A.ENSRow = myRet.ENS.NewENSRow
                    ENS.GID = GOODSITEM.GID
                    ENS.DID = 1
                    ENS.GOODSITEMRow = GOODSITEM
                    ENS.MRNGi111 = NewDR.ENSReferenceNumber
                    myRet.ENS.AddENSRow(ENS)
                    Dim ENSDET As docDX315A.ENSDETRow = myRet.ENSDET.NewENSDETRow
                    ENSDET.ENSRowParent = ENS
                    ENSDET.GID = ENS.GID
                    ENSDET.DID = 1
                    ENSDET.GiCusDatRefDetMRN7 = NewDR.ENSItemNumber.ToString()
                    myRet.ENSDET.AddENSDETRow(ENSDET)
                Else
                    'Special Mention
                    Dim SPEMENT As docDX315A.SPEMENTRow = myRet.SPEMENT.NewSPEMENTRow
                    ' Lines without an ENS reference get a special-mention row with the fixed code
                    ' "90900" instead.
                    SPEMENT.GOODSITEMRow = GOODSITEM
                    SPEMENT.GID = GOODSITEM.GID
                    SPEMENT.DID = 1
                    SPEMENT.AddInfCodMT23 = "90900"
                    myRet.SPEMENT.AddSPEMENTRow(SPEMENT)
                End If


                'Αν υπαρχει συσκευασια
                If Not IsEmpty(NewDR.Item("DKwdikosSuskeuasias")) Then
                    Dim PACKAGES As docDX315A.PACKAGESRow = myRet.PACKAGES.NewPACKAGESRow
                    PACKAGES.GID = GOODSITEM.GID
                    PACKAGES.DID = 1
                    PACKAGES.GOODSITEMRow = GOODSITEM
                    PACKAGES.MarNumOfPacGSL21 = "-"
                    PACKAGES.MarNumOfPacGSL21LNG = "EN"
                    PACKAGES.KinOfPacGS23 = NewDR.DKwdikosSuskeuasias
                    ' AllowNumberOfPackages decides whether the declared quantity is written as a
                    ' number of packages or as a number of pieces; only one of the two columns is
                    ' filled.
                    If AllowNumberOfPackages(PACKAGES.KinOfPacGS23) Then
                        PACKAGES.Item("NumOfPacGS24") = NewDR.DDhlwtheisaPosothta.ToString()
                    Else
                        PACKAGES.Item("NumOfPieGS25") = NewDR.DDhlwtheisaPosothta.ToString()
                    End If

                    myRet.PACKAGES.AddPACKAGESRow(PACKAGES)
                Else
                    Throw New Exception("Δεν έχετε δηλώσει συσκευασία στο στίχο " & NewDR.LineId.ToString)
                End If

                'HSCode
                If Not IsEmpty(NewDR.Item("HSCode")) Then
                    ' A commodity row is added only when the line has an HS code.
                    Dim COMMODITY As docDX315A.COMMODITYRow = myRet.COMMODITY.NewCOMMODITYRow
                    COMMODITY.GID = GOODSITEM.GID
                    COMMODITY.DID = 1
                    COMMODITY.ComNomCMD1 = NewDR.HSCode
                    COMMODITY.GOODSITEMRow = GOODSITEM
                    myRet.COMMODITY.AddCOMMODITYRow(COMMODITY)
                End If

                '' --------------------------CONTAINER IF EXISTS-----------------------------------------------------
                If Not IsEmpty(NewDR.Item("DArithmoiKaiShmeia")) Then
                    ' A container row is added only when the line carries marks and numbers, which
                    ' are used as the container number.
                    Dim myContainer As docDX315A.ContainerRow = myRet.Container.NewContainerRow
                    myContainer.GID = GOODSITEM.GID
                    myContainer.DID = 1
                    myContainer.GOODSITEMRow = GOODSITEM
                    myContainer.Item("ConNumNR21") = NewDR.DArithmoiKaiShmeia
                    myRet.Container.AddContainerRow(myContainer)
                End If
            Next


            Return myRet
        Catch ex As Exception
            ' The stack trace and AsciiFilePath are passed to the feedback form. AsciiFilePath
            ' holds the file most recently opened through GetDeclarationDataset.
            Dim myFeed As New frmFeedBack
            myFeed.Init(ex.Message & vbCrLf & ex.StackTrace, Nothing, AsciiFilePath, "")
            myFeed.ShowDialog()
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Follows the same convert, confirm name, write and optional upload sequence for EF15 excise
    ''' messages.
    ''' </summary>
    Public Sub MakeEFKXMLDirectly(ByVal docE As docEFK, Optional ByVal OutPutFileName As String = "EF15.xml")
        Try
            Dim docEF15 As docEF15 = ConvertEFKToDocEF15(docE)
            If Not docEF15 Is Nothing Then

                Dim myfrmDialog As New frmDialog
                myfrmDialog.OutPutFileName = OutPutFileName
                myfrmDialog.Show()
                If myfrmDialog.OutPutFileName.Trim.Length > 0 Then
                    CreateXML(docEF15, myfrmDialog.OutPutFileName)
                    If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                        UploadXml(myfrmDialog.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.EMCS_EF15)
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sequence for VA15 messages built from the docDAO dataset.
    ''' </summary>
    Public Sub MakeDAOXMLDirectly(ByVal docD As docDAO, Optional ByVal OutPutFileName As String = "DA.xml")
        Try
            Dim docVA15 As docVA15 = ConvertDAOToDocVA15(docD)
            If Not docVA15 Is Nothing Then

                Dim myfrmDialog As New frmDialog
                myfrmDialog.OutPutFileName = OutPutFileName
                myfrmDialog.Show()
                If myfrmDialog.OutPutFileName.Trim.Length > 0 Then
                    CreateXML(docVA15, myfrmDialog.OutPutFileName)
                    If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                        UploadXml(myfrmDialog.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.EMCS_VA15)
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same sequence for DX315 manifests. Conversion errors are shown by
    ''' ConvertDCLToDocDX315 itself, so here they arrive as Nothing rather than as an exception.
    ''' </summary>
    Public Sub MakeDCLXMLDirectly(ByVal docD As dsDeclaration, Optional ByVal OutPutFileName As String = "MF.xml")
        Try
            Dim docDX315 As docDX315A = ConvertDCLToDocDX315(docD)
            If Not docDX315 Is Nothing Then

                Dim myfrmDialog As New frmDialog
                myfrmDialog.OutPutFileName = OutPutFileName
                myfrmDialog.Show()
                If myfrmDialog.OutPutFileName.Trim.Length > 0 Then
                    CreateXML(docDX315, myfrmDialog.OutPutFileName)
                    If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                        UploadXml(myfrmDialog.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.DCL_DX315)
                    End If
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Picks a loader by content, not by extension. A first line starting with "actor_afm" goes
    ''' straight to the MYF loader. Otherwise each line is split on "~" and its first four
    ''' characters are the entity id. Lines starting with "cyvetor" in any case are ignored, as are
    ''' lines whose first field is shorter than four characters. Returns Nothing when no known
    ''' entity id is found.
    ''' </summary>
    Private Function GetDeclarationDataset(ByVal fname As String) As DataSet
        ' The path is stored before any loader runs, so later conversions can refer to the source
        ' file.
        AsciiFilePath = fname
        Dim myf1 As New DataTable
        myf1.Columns.Add("EntityID", GetType(String))
        myf1.Columns.Add("EntityData", GetType(String()))
        ' Encoding.Default reads the file with the system's ANSI code page.
        Dim R As New System.IO.StreamReader(fname, System.Text.Encoding.Default)
        Dim StrLine As String = R.ReadLine
        ' Only the very first line is examined for the MYF marker.
        If StrLine IsNot Nothing AndAlso StrLine.StartsWith("actor_afm") Then
            R.Close()
            Return getMYFDataset(fname)
        Else
            Do Until StrLine Is Nothing
                ' A line with no "~" yields a single field holding the whole line.
                Dim aln() As String = StrLine.Split("~")
                If Not aln(0).ToLower.StartsWith("cyvetor") Then
                    If aln(0).Trim.Length >= 4 Then
                        myf1.Rows.Add(aln(0).Substring(0, 4), aln)
                    End If
                End If
                StrLine = R.ReadLine
            Loop
            R.Close()

            ' The ids are checked in a fixed order, so a file containing several known ids goes to
            ' the first match in this order. Each loader re-reads the file from its path rather
            ' than using the rows collected here.
            Dim Test() As DataRow
            Test = myf1.Select("EntityID ='3116'")
            If Test.Length > 0 Then
                Return LoadEDEFromDisk(fname)
            End If

            Test = myf1.Select("EntityID ='0005'")
            If Test.Length > 0 Then
                Return LoadT1FromDisk(fname)
            End If

            Test = myf1.Select("EntityID ='0108'")
            If Test.Length > 0 Then
                Return LoadEFKFromDisk(fname)
            End If

            Test = myf1.Select("EntityID ='0126'")
            If Test.Length > 0 Then
                Return LoadDAOFromDisk(fname)
            End If

            Test = myf1.Select("EntityID ='0100'")
            If Test.Length > 0 Then
                Return LoadDCLFromDisk(fname)
            End If

            ' No recognised entity id was found in any line.
            Return Nothing
        End If
    End Function

End Class
