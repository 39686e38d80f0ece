' Fills a DevExpress report from a typed docEDE DataSet. SetDataSource first merges the caller's
' data into DocEDE1, and that must happen before printing. Each BeforePrint handler then reads the
' first row of EDE_Operation or EDE_Cargoes, or the cargo 1 rows of the value and tax tables, and
' writes formatted text into its own label or into fixed table cells. Those handlers index Rows(0)
' directly, so the merged data needs at least one operation row and one cargo row. NormEdeType
' maps the numeric declaration type to a fixed label, and NormalizeCertificates packs certificate
' references into three length-limited lines.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing

Partial Public Class rptEDESecurity

    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrEDEType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents xrCertificates As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel33 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel51 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel54 As DevExpress.XtraReports.UI.XRLabel

    ''' <summary>
    ''' Copies the caller's tables into DocEDE1, matching them by table name, so every BeforePrint
    ''' handler below reads the merged rows.
    ''' </summary>
    Public Sub SetDataSource(ByVal dataSource As DataSet)
        '
        ' You can assign datasource to Main report and to subreports as well
        '
        DocEDE1.EnforceConstraints = False
        DocEDE1.Merge(dataSource)
    End Sub

    ''' <summary>
    ''' The body is empty, so any values passed in are ignored.
    ''' </summary>
    Public Sub ConfigureReport(ByVal ParamArray initValues() As Object)
    End Sub

    Private Sub xrContainerized_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrContainerized.BeforePrint
        ' Prints the Containerized flag of the first operation row as the digit "1" or "0".
        If Convert.ToBoolean(DocEDE1.EDE_Operation.Rows(0).Item("Containerized")) Then
            xrContainerized.Text = "1"
        Else
            xrContainerized.Text = "0"
        End If
    End Sub

    Private Sub xrWarehouse_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrWarehouse.BeforePrint

        ' Uses the saving-warehouse reference only when all three of its parts pass IsEmpty as
        ' non-empty. Otherwise it falls back to the warehouse name, and to the warehouse ID when
        ' the name is empty too.
        If IsEmpty(DocEDE1.EDE_Cargoes.Rows(0).Item("SavingWarehouseType")) _
            OrElse IsEmpty(DocEDE1.EDE_Cargoes.Rows(0).Item("SavingWarehouseLicense")) _
                OrElse IsEmpty(DocEDE1.EDE_Cargoes.Rows(0).Item("SavingWarehouseCustomsRegion")) Then

            If IsEmpty(DocEDE1.EDE_Cargoes.Rows(0).Item("WarehouseName")) Then
                xrWarehouse.Text = Convert.ToString(DocEDE1.EDE_Cargoes.Rows(0).Item("WarehouseID"))
            Else
                xrWarehouse.Text = DocEDE1.EDE_Cargoes(0).WarehouseName

            End If

        Else
            ' Parts are joined as Type.Region.License. Region comes before License, which differs
            ' from the order of the check above. Type "A", region "1234" and license "X1" give
            ' "A.1234.X1".
            xrWarehouse.Text = DocEDE1.EDE_Cargoes(0).SavingWarehouseType & "." & _
                                          DocEDE1.EDE_Cargoes(0).SavingWarehouseCustomsRegion & "." & _
                                          DocEDE1.EDE_Cargoes(0).SavingWarehouseLicense
        End If

        ' Runs after the choice above and overrides it: a license longer than 13 characters once
        ' trimmed is printed alone and untrimmed.
        If Convert.ToString(DocEDE1.EDE_Cargoes.Rows(0).Item("SavingWarehouseLicense")).Trim.Length > 13 Then
            xrWarehouse.Text = Convert.ToString(DocEDE1.EDE_Cargoes.Rows(0).Item("SavingWarehouseLicense"))
        End If

    End Sub

    ''' <summary>
    ''' No previous-document rows clears the label. More than one row prints the fixed code "00200".
    ''' Exactly one row is formatted according to its DocumentType and DocumentTypeKey.
    ''' </summary>
    Private Sub xrPreviousDocument_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPreviousDocument.BeforePrint
        With DocEDE1.EDE_Cargoes(0)
            If .GetEDE_PreviousDocumentsRows.Length > 0 Then
                If .GetEDE_PreviousDocumentsRows.Length > 1 Then
                    xrPreviousDocument.Text = "00200"
                Else

                    With .GetEDE_PreviousDocumentsRows(0)

                        ' Type X with any key but 337 prints Year-ID/Article/Quantity. Year 2015,
                        ' ID 123 and article 4 give "2015-123/4/" followed by the FormatNumeric
                        ' quantity.
                        If .DocumentType = "X" And .DocumentTypeKey <> "337" Then
                            xrPreviousDocument.Text = String.Format("{0}-{1}/{2}/{3}", _
                                                                     .DeclarationYear, _
                                                                     .DeclarationID, _
                                                                     .DeclarationArticle, _
                                                                     FormatNumeric(.Item("DeclarationQuantity")))
                        ElseIf ((.DocumentType = "Y" Or .DocumentType = "Z") And Me.IsIn(.DocumentTypeKey, "IM", "EX", "EU", "CO")) _
                            Or (.DocumentType = "X" And .DocumentTypeKey = "337") Then

                            ' Credit-declaration formats keep only the last two digits of the year
                            ' and append the 18th character of the MRN (Substring(17, 1)) to the
                            ' ID. An MRN shorter than 18 characters therefore throws. A
                            ' 4-character custom code gets a "GR" prefix; codes of other lengths
                            ' are used as they are.
                            If Convert.ToString(.CreditEDECustom).Length = 4 Then
                                ' When DeclarationTypeB is "X", DeclarationTypeA goes between "GR"
                                ' and the custom code. Otherwise "00" is used, so year 2015 with
                                ' custom "1234" starts "15GR001234-".
                                If DocEDE1.EDE_Operation(0).DeclarationTypeB = "X" Then
                                    xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", _
                                                                        Strings.Right(Convert.ToString(.CreditEDEYear), 2), _
                                                                        "GR" & DocEDE1.EDE_Operation(0).DeclarationTypeA & Convert.ToString(.CreditEDECustom), _
                                                                        .CreditEDEID & CType(.CreditEDEMRN, String).Substring(17, 1), _
                                                                        .CreditEDEArticle, _
                                                                        FormatNumeric(.Item("CreditEDEQuantity")))
                                Else
                                    xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", _
                                                                        Strings.Right(Convert.ToString(.CreditEDEYear), 2), _
                                                                        "GR00" & Convert.ToString(.CreditEDECustom), _
                                                                        .CreditEDEID & CType(.CreditEDEMRN, String).Substring(17, 1), _
                                                                        .CreditEDEArticle, _
                                                                        FormatNumeric(.Item("CreditEDEQuantity")))
                                End If

                                ' Only inside the 4-character case: an IM key with a year after
                                ' 2013 overwrites the text just built and uses a "GRIM" prefix.
                                ' Year 2014 with custom "1234" starts "14GRIM1234-".
                                If .DocumentTypeKey = "IM" And CInt(.CreditEDEYear) > 2013 Then
                                    xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", _
                                                                Strings.Right(Convert.ToString(.CreditEDEYear), 2), _
                                                                "GRIM" & Convert.ToString(.CreditEDECustom), _
                                                                .CreditEDEID & CType(.CreditEDEMRN, String).Substring(17, 1), _
                                                                .CreditEDEArticle, _
                                                                FormatNumeric(.Item("CreditEDEQuantity")))

                                End If

                            Else
                                ' A custom code that is not 4 characters long is printed without
                                ' any prefix.
                                xrPreviousDocument.Text = String.Format("{0}{1}-{2}/{3}/{4}", _
                                                                    Strings.Right(Convert.ToString(.CreditEDEYear), 2), _
                                                                    Convert.ToString(.CreditEDECustom), _
                                                                    .CreditEDEID & CType(.CreditEDEMRN, String).Substring(17, 1), _
                                                                    .CreditEDEArticle, _
                                                                    FormatNumeric(.Item("CreditEDEQuantity")))
                            End If
                        ' T1 documents print Custom, then Nr followed by the 18th MRN character,
                        ' then /Article. This needs an MRN of the same length as the credit
                        ' formats above.
                        ElseIf .DocumentType = "Z" And IsIn(.DocumentTypeKey, "820", "821", "822", "952") Then
                            'T1
                            xrPreviousDocument.Text = String.Format("{0}{1}/{2}", _
                                .T1Custom, _
                                    .T1Nr & CType(.T1MRN, String).Substring(17, 1), _
                                    FormatNumeric(.Item("T1Article")))
                        Else
                            'others
                            xrPreviousDocument.Text = String.Concat(.Item("DocumentType"), "-", .Item("DocumentTypeKey"), "-", .Item("DocumentReference"))
                        End If

                    End With
                End If
            Else
                ' Clears text left from a previous print pass when the cargo has no previous
                ' documents.
                xrPreviousDocument.Text = ""
            End If

        End With
    End Sub

    Private Sub xrMsgReceiver_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrMsgReceiver.BeforePrint
        ' A 4-character receiver code is widened with "GR00", so "1234" prints "GR001234". Any
        ' other length prints as stored.
        If DocEDE1.EDE_Operation(0).MsgReceiver.Length = 4 Then
            xrMsgReceiver.Text = "GR00" & DocEDE1.EDE_Operation(0).MsgReceiver
        Else
            xrMsgReceiver.Text = DocEDE1.EDE_Operation(0).MsgReceiver
        End If
    End Sub

    ''' <summary>
    ''' Shows at most three value rows of cargo 1 in a fixed 3×4 grid of cells, followed by a total.
    ''' </summary>
    Private Sub xrCargoValueTable_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCargoValueTable.BeforePrint
        'EDE_CargoValue

        Dim ValueCount As Integer

        ' VB array bounds are upper indices, so (2, 3) gives 3 rows by 4 columns and matches the
        ' twelve cells assigned below.
        Dim TableArr(,) As XRTableCell = New XRTableCell(2, 3) {}

        TableArr(0, 0) = xrCurr1
        TableArr(0, 1) = xrCurrValue1
        TableArr(0, 2) = xrCurrRate1
        TableArr(0, 3) = xrNetValue1
        TableArr(1, 0) = xrCurr2
        TableArr(1, 1) = xrCurrValue2
        TableArr(1, 2) = xrCurrRate2
        TableArr(1, 3) = xrNetValue2
        TableArr(2, 0) = xrCurr3
        TableArr(2, 1) = xrCurrValue3
        TableArr(2, 2) = xrCurrRate3
        TableArr(2, 3) = xrNetValue3

        ValueCount = 0

        Dim CargoValueRowArr() As DataRow

        ' Keeps only cargo 1 rows, ordered by CargoValueID, so the grid rows follow the value IDs.
        CargoValueRowArr = DocEDE1.EDE_CargoValue.Select("CargoSeqNr = 1", "CargoSeqNr,CargoValueID")

        For vi As Integer = 0 To CargoValueRowArr.Length - 1

            With DirectCast(CargoValueRowArr(vi), XMLCreate.docEDE.EDE_CargoValueRow)
                ' Stops after the third row because the grid has no fourth row. Rows past the
                ' third are still counted in the total.
                If ValueCount = 3 Then Exit For

                TableArr(ValueCount, 0).Text = Convert.ToString(.Item("CurrencyID"))

                ' For EUR the value column repeats NetValue. Other currencies show NetValue times
                ' the rate, rounded to 2 places, so 100 at rate 1.1 prints 110.00. A zero or
                ' negative amount leaves the cell untouched.
                If Convert.ToString(.Item("CurrencyID")) = "EUR" Then
                    If ToDecimal(.Item("NetValue")) > 0 Then
                        TableArr(ValueCount, 1).Text = ToDecimal(.Item("NetValue")).ToString("n2")
                    End If
                Else
                    If ToDecimal(.Item("NetValue")) > 0 And ToDecimal(.Item("CurrencyRate")) > 0 Then
                        TableArr(ValueCount, 1).Text = Math.Round(ToDecimal(.Item("NetValue")) * ToDecimal(.Item("CurrencyRate")), 2).ToString("n2")
                    End If
                End If

                If ToDecimal(.Item("CurrencyRate")) > 0 Then
                    ' The rate is shown with six decimals, so 1.1 prints as 1.100000, with
                    ' separators set by the current culture.
                    TableArr(ValueCount, 2).Text = ToDecimal(.Item("CurrencyRate")).ToString("n6")
                End If

                If ToDecimal(.Item("NetValue")) > 0 Then
                    TableArr(ValueCount, 3).Text = ToDecimal(.Item("NetValue")).ToString("n2")
                End If

            End With

            ValueCount = ValueCount + 1

        Next

        If ValueCount > 0 Then
            ' Sums the raw NetValue column over every cargo 1 row, not only the three shown. The
            ' count check skips Compute when there are no rows.
            xrNetValueSum.Text = ToDecimal(DocEDE1.EDE_CargoValue.Compute("SUM(NetValue)", "CargoSeqNr = 1 and NetValue is not null")).ToString("n2")
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as the value table: up to seven tax rows of cargo 1 fill a fixed 7×5 grid of
    ''' cells, followed by a total.
    ''' </summary>
    Private Sub xrTaxTable_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable.BeforePrint
        'EDE_TaxCharges

        Dim TaxCount As Integer

        ' Upper bounds (6, 4) give 7 rows by 5 columns, matching the 35 cells assigned below.
        Dim TableArr(,) As XRTableCell = New XRTableCell(6, 4) {}

        TableArr(0, 0) = xrTaxID1
        TableArr(0, 1) = xrTaxBaseValue1
        TableArr(0, 2) = xrTaxPercent1
        TableArr(0, 3) = xrTaxNetValue1
        TableArr(0, 4) = xrTaxPayment1
        TableArr(1, 0) = xrTaxID2
        TableArr(1, 1) = xrTaxBaseValue2
        TableArr(1, 2) = xrTaxPercent2
        TableArr(1, 3) = xrTaxNetValue2
        TableArr(1, 4) = xrTaxPayment2
        TableArr(2, 0) = xrTaxID3
        TableArr(2, 1) = xrTaxBaseValue3
        TableArr(2, 2) = xrTaxPercent3
        TableArr(2, 3) = xrTaxNetValue3
        TableArr(2, 4) = xrTaxPayment3
        TableArr(3, 0) = xrTaxID4
        TableArr(3, 1) = xrTaxBaseValue4
        TableArr(3, 2) = xrTaxPercent4
        TableArr(3, 3) = xrTaxNetValue4
        TableArr(3, 4) = xrTaxPayment4
        TableArr(4, 0) = xrTaxID5
        TableArr(4, 1) = xrTaxBaseValue5
        TableArr(4, 2) = xrTaxPercent5
        TableArr(4, 3) = xrTaxNetValue5
        TableArr(4, 4) = xrTaxPayment5
        TableArr(5, 0) = xrTaxID6
        TableArr(5, 1) = xrTaxBaseValue6
        TableArr(5, 2) = xrTaxPercent6
        TableArr(5, 3) = xrTaxNetValue6
        TableArr(5, 4) = xrTaxPayment6
        TableArr(6, 0) = xrTaxID7
        TableArr(6, 1) = xrTaxBaseValue7
        TableArr(6, 2) = xrTaxPercent7
        TableArr(6, 3) = xrTaxNetValue7
        TableArr(6, 4) = xrTaxPayment7

        TaxCount = 0

        Dim TaxRowArr() As DataRow

        TaxRowArr = DocEDE1.EDE_TaxCharges.Select("CargoSeqNr = 1", "CargoSeqNr,TaxChargesID")

        For vi As Integer = 0 To TaxRowArr.Length - 1

            With DirectCast(TaxRowArr(vi), XMLCreate.docEDE.EDE_TaxChargesRow)
                ' Seven is the grid's row count. Extra rows are dropped from the grid but still
                ' counted in the total.
                If TaxCount = 7 Then Exit For

                TableArr(TaxCount, 0).Text = Convert.ToString(.Item("TaxID"))

                If ToDecimal(.Item("TaxBaseValue")) > 0 Then
                    TableArr(TaxCount, 1).Text = ToDecimal(.Item("TaxBaseValue")).ToString("n2")
                End If

                If ToDecimal(.Item("TaxFactor")) > 0 Then
                    TableArr(TaxCount, 2).Text = ToDecimal(.Item("TaxFactor")).ToString("n2")
                End If

                If ToDecimal(.Item("TaxNetValue")) > 0 Then
                    TableArr(TaxCount, 3).Text = ToDecimal(.Item("TaxNetValue")).ToString("n2")
                End If

                ' The payment term is printed whatever its value, unlike the numeric columns,
                ' which are filled only when positive.
                TableArr(TaxCount, 4).Text = Convert.ToString(.Item("PaymentTerm"))
            End With

            TaxCount = TaxCount + 1

        Next

        If TaxCount > 0 Then
            ' Totals TaxNetValue across every cargo 1 tax row and ignores null values.
            xrTaxNetValueSum.Text = ToDecimal(DocEDE1.EDE_TaxCharges.Compute("SUM(TaxNetValue)", "CargoSeqNr = 1 and TaxNetValue is not null")).ToString("n2")
        End If

    End Sub

    Private Sub xrLocationOfGoods_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrLocationOfGoods.BeforePrint
        With DocEDE1.EDE_Operation(0)

            ' Priority order is the location key, then the location name, then the authorised
            ' location. If all three are empty, the label keeps its current text.
            If Not IsEmpty(.Item("LocationOfGoodsKey")) Then
                xrLocationOfGoods.Text = .LocationOfGoodsKey
            ElseIf Not IsEmpty(.Item("LocationofGoods")) Then
                xrLocationOfGoods.Text = .LocationofGoods
            ElseIf Not IsEmpty(.Item("AuthLocationOfGoods")) Then
                xrLocationOfGoods.Text = .AuthLocationOfGoods
            End If

        End With

    End Sub

    Private Sub xrEDEType_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrEDEType.BeforePrint
        xrEDEType.Text = NormEdeType()
    End Sub

    ''' <summary>
    ''' Declaration types 1 to 12 each map to a fixed label, and any other value gives an empty
    ''' string.
    ''' </summary>
    Private Function NormEdeType() As String

        With DocEDE1.EDE_Operation(0)
            Select Case .EDEType

                Case 1
                    Return "ΔΙΑΣ/ΣΗ ΕΙΣΑΓΩΓΗΣ"
                Case 2
                    Return "ΔΙΑΣ/ΣΗ ΕΞΑΓΩΓΗΣ"
                Case 3
                    Return "ΔΙΑΣ/ΣΗ ΑΠΟΤΑΜΙΕΥΣΗΣ"
                Case 4
                    Return "ΑΝΑΛΩΣΗ ΑΠΟ ΑΠΟΤ/ΣΗ"
                Case 5
                    Return "ΕΠΑΝΕΞ/ΓΗ ΑΠΟ ΤΕΛ/ΣΗ"
                Case 6
                    Return "ΕΞΑΓΩΓΗ ΓΙΑ ΤΕΛ/ΣΗ"
                Case 7
                    Return "ΕΠΑΝΕΙΣ/ΓΗ ΑΠΟ ΤΕΛ/ΣΗ"
                Case 8
                    Return "ΣΥΓΚΕΝΤΡΩΤΙΚΗ ΔΙΑΣ/ΣΗ"
                Case 9
                    Return "ΕΞΑΓΩΓΗ ΑΠΟ ΑΠΟΤ/ΣΗ"
                Case 10
                    Return "ΕΞΑΓΩΓΗ ΕΦΟΔΙΟΥ"
                Case 11
                    Return "ΠΡΟΣΩΡΙΝΗ ΕΞΑΓΩΓΗ"
                Case 12
                    Return "ΕΙΣΑΓΩΓΗ ΕΦΟΔΙΟΥ"
                Case Else
                    Return ""

            End Select

        End With

    End Function

    ''' <summary>
    ''' Builds one "Type:Reference" entry per certificate of the given cargo. It then packs the
    ''' entries, joined by ", ", into a first line of at most 75 characters, a second of at most 95
    ''' starting where the first stopped, and a third holding the rest.
    ''' </summary>
    Private Function NormalizeCertificates(ByVal CargoesRow As docEDE.EDE_CargoesRow) As List(Of String)
        Dim CertCol As New List(Of String)

        '1. Συνθέτω τις αρχικές γραμμές του κελιού
        For Each CertRow As docEDE.EDE_CertificatesRow In CargoesRow.GetEDE_CertificatesRows
            ' References shorter than 7 characters, measured after trimming, are padded with
            ' spaces up to that width. Reference "AB1" gains four trailing spaces. The padding
            ' goes after the untrimmed value.
            If Convert.ToString(CertRow.Item("DocumentReference")).Trim.Length < 7 Then
                CertCol.Add(CertRow.DocumentType & ":" & Convert.ToString(CertRow.Item("DocumentReference")) & _
                            StrDup(7 - Convert.ToString(CertRow.Item("DocumentReference")).Trim.Length, " "c))
            Else
                CertCol.Add(CertRow.DocumentType & ":" & Convert.ToString(CertRow.Item("DocumentReference")))
            End If
        Next

        Dim line1 As String = ""
        Dim line2 As String = ""
        Dim line3 As String = ""
        Dim line4 As String = ""
        ' 9999 means "nothing left over". If every entry fits in a line, the next loop starts at
        ' 9999 and never runs, so the later lines stay empty.
        Dim last_row_id1 As Integer = 9999
        Dim last_row_id2 As Integer = 9999

        For vk As Integer = 0 To CertCol.Count - 1
            ' The test always counts the ", " separator, even for the first entry. With
            ' 30-character entries the lengths are 32, then 62, then 94, which is over 75, so the
            ' first line holds two entries.
            If (line1 & ", " & CertCol(vk)).Length > 75 Then
                ' line1 is the working buffer, while line2 keeps the finished first line. line2 is
                ' also refreshed on each pass in case the loop ends without overflowing.
                line2 = line1
                last_row_id1 = vk
                Exit For
            Else
                If line1.Trim.Length = 0 Then
                    line1 = CertCol(vk)
                Else
                    line1 = line1 & ", " & CertCol(vk)
                End If
            End If
            line2 = line1
        Next
        ' line1 is cleared and reused as the buffer for the second line, which starts at the entry
        ' that overflowed the first.
        line1 = ""
        For vk As Integer = last_row_id1 To CertCol.Count - 1
            ' Continuing the 30-character example: entries 2 to 4 reach 94 characters, and adding
            ' entry 5 gives 126, so the third line starts at index 5.
            If (line1 & ", " & CertCol(vk)).Length > 95 Then
                line3 = line1
                last_row_id2 = vk
                Exit For
            Else
                If line1.Trim.Length = 0 Then
                    line1 = CertCol(vk)
                Else
                    line1 = line1 & ", " & CertCol(vk)
                End If
            End If
            line3 = line1
        Next

        line1 = ""

        ' The remaining entries are joined with no length limit.
        For vk As Integer = last_row_id2 To CertCol.Count - 1
            If line4 = "" Then
                line4 = CertCol(vk)
            Else
                line4 = line4 & ", " & CertCol(vk)
            End If
        Next

        Dim CertificatesColl As New List(Of String)

        ' Always returns exactly three strings, in display order, and some of them may be empty.
        CertificatesColl.Add(line2)
        CertificatesColl.Add(line3)
        CertificatesColl.Add(line4)

        Return CertificatesColl

    End Function


End Class
