' Fills the T1 report's controls at print time from the typed docT1 dataset bound to the report.
' xrTotals sums tax charges per TaxID into a fixed seven-row table and a grand total, and its
' PrintOnPage handler lets it appear only on the final page. The per-cargo handlers read the
' current data row through GetCurrentRow and format its description, its certificates and up to
' three value rows with currency conversion. Small converters such as ToDecimal turn empty or
' DBNull values into 0, False or a default date, so the formatting code never has to check for
' nulls itself.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Partial Public Class rptT1BIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Private Sub xrTotals_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTotals.BeforePrint
        ' A negative pageCount skips the whole block, so the cells keep whatever text they already
        ' hold.
        If pageCount >= 0 Then
            Dim tCargoEnd As Integer = pageCount * 3 + 2
            ' For example, pageCount = 2 gives PrintCargoEnd = 10; if the largest CargoSeqNr is
            ' 12, the handler exits early and leaves the totals untouched.
            Dim PrintCargoEnd As Integer = pageCount * 3 + 4
            If PrintCargoEnd < CInt(Me.DocT1.T1_Cargoes.Compute("MAX(CargoSeqNr)", "")) Then
                Exit Sub
            End If
            ' Seven rows by two columns: column 0 is the TaxID cell and column 1 is the matching
            ' net value cell. This fixes the table capacity at seven tax IDs.
            Dim xrTaxID(,) As DevExpress.XtraReports.UI.XRTableCell = New DevExpress.XtraReports.UI.XRTableCell(6, 1) {{xrTaxID22, xrTaxNetValue22}, {xrTaxID23, xrTaxNetValue23}, {xrTaxID24, xrTaxNetValue24}, {xrTaxID25, xrTaxNetValue25}, {xrTaxID26, xrTaxNetValue26}, {xrTaxID27, xrTaxNetValue27}, {xrTaxID28, xrTaxNetValue28}}


            ' All cells are cleared first, so a pass with fewer tax IDs than the previous one
            ' leaves no old text in the unused rows.
            For i As Integer = 0 To 6
                For j As Integer = 0 To 1
                    xrTaxID(i, j).Text = ""
                Next
            Next
            xrTotalTax.Text = ""

            Dim TaxCharges As New Dictionary(Of String, Decimal)

            ' Net values are summed per TaxID, skipping rows whose ChargeType is "α" or "A". A
            ' DBNull ChargeType converts to an empty string and is counted. For example, two rows
            ' for one TaxID with 10.00 and 5.50 give 15.50.
            For Each row As docT1.T1_TaxChargesRow In Me.DocT1.T1_TaxCharges.Rows
                If Not Convert.ToString(row.Item("ChargeType")) = "α" And Not Convert.ToString(row.Item("ChargeType")) = "A" Then
                    If Not TaxCharges.ContainsKey(row.TaxID) Then
                        TaxCharges.Add(row.TaxID, ToDecimal(row.Item("TaxNetValue")))
                    Else
                        TaxCharges(row.TaxID) += ToDecimal(row.Item("TaxNetValue"))
                    End If
                End If
            Next
            Dim TaxIDsCount As Integer = 0
            For Each TaxID As String In TaxCharges.Keys
                ' Only the first seven distinct TaxIDs get a row; any further IDs are not shown in
                ' the table.
                If TaxIDsCount = 7 Then
                    Exit For
                End If
                xrTaxID(TaxIDsCount, 0).Text = TaxID
                xrTaxID(TaxIDsCount, 1).Text = ToDecimal(TaxCharges.Item(TaxID)).ToString("n2")
                TaxIDsCount += 1
            Next
            If TaxIDsCount > 0 Then
                ' The total is computed over every qualifying row, so it can exceed the sum of the
                ' visible cells when there are more than seven IDs. The filter uses the same
                ' ChargeType exclusion as the loop above, and null net values add nothing, just as
                ' ToDecimal turns them into 0 there.
                xrTotalTax.Text = ToDecimal(Me.DocT1.T1_TaxCharges.Compute("SUM(TaxNetValue)", "(ChargeType is null or (ChargeType <> 'α' and ChargeType <> 'A')) and TaxNetValue is not null")).ToString("n2")
            End If

        End If
    End Sub

    Private Sub xrEDEType_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrEDEType.BeforePrint
        xrEDEType.Text = NormEdeType()
    End Sub


    Private Function NormEdeType() As String
        ' Reads the first T1_Operation row, so at least one operation row must exist when this
        ' runs.
        Return "ΔΙΑΜΕΤΑΚΟΜΙΣΗ (" & Me.DocT1.T1_Operation(0).DeclarationType & ")"
    End Function


    Private Sub xrCertificates_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCertificates.BeforePrint
        ' Only the first two of the three wrapped lines are printed, separated by CR LF.
        Dim CertificatesNormalized As List(Of String) = NormalizeCertificates(DirectCast(DirectCast(Me.GetCurrentRow(), System.Data.DataRowView).Row, docT1.T1_CargoesRow))
        xrCertificates.Text = CertificatesNormalized(0) & ControlChars.CrLf & CertificatesNormalized(1)
    End Sub


    ''' <summary>
    ''' Greedily packs "DocumentType:Reference" items into three lines: the first up to 75
    ''' characters, the second up to 95, and the third takes whatever remains with no limit. With no
    ''' certificates, all three strings are empty.
    ''' </summary>
    Private Function NormalizeCertificates(ByVal CargoesRow As docT1.T1_CargoesRow) As List(Of String)
        Dim Certificates As New List(Of String)
        Dim Result As String = ""
        Dim Line2 As String = ""
        Dim Line3 As String = ""
        Dim Line4 As String = ""
        ' 9999 is a sentinel for "nothing spilled over". If the earlier line takes every item, the
        ' next loop starts past Count - 1 and never runs.
        Dim LastCertPosL2 As Integer = 9999
        Dim LastCertPosL3 As Integer = 9999
        Dim CertificatesL As List(Of String)

        For Each CertRow As docT1.T1_CertificatesRow In CargoesRow.GetT1_CertificatesRows
            If Convert.ToString(CertRow.Item("DocumentReference")).Trim.Length < 7 Then
                ' Pads a reference whose trimmed length is under 7 with enough spaces to make up
                ' 7. For example, "AB12" becomes "AB12" plus three spaces.
                Certificates.Add(CertRow.DocumentType & ":" & Convert.ToString(CertRow.Item("DocumentReference")) & StrDup(7 - Convert.ToString(CertRow.Item("DocumentReference")).Trim.Length, " "c))
            Else
                Certificates.Add(CertRow.DocumentType & ":" & Convert.ToString(CertRow.Item("DocumentReference")))
            End If
        Next


        For i As Integer = 0 To Certificates.Count - 1
            ' The test counts ", " even when Result is still empty. An item therefore needs at
            ' most 73 characters to start the first line; a 74-character first item pushes every
            ' item to the second line.
            If (Result & ", " & Certificates(i)).Length > 75 Then
                Line2 = Result
                LastCertPosL2 = i
                Exit For
            End If
            If Result.Trim.Length = 0 Then
                Result = Certificates(i)
            Else
                Result += ", " & Certificates(i)
            End If
            Line2 = Result
        Next
        Result = ""

        For i As Integer = LastCertPosL2 To Certificates.Count - 1
            If (Result & ", " & Certificates(i)).Length > 95 Then
                Line3 = Result
                LastCertPosL3 = i
                Exit For
            End If
            If Result.Trim.Length = 0 Then
                Result = Certificates(i)
            Else
                Result += ", " & Certificates(i)
            End If
            Line3 = Result
        Next
        Result = ""

        For i As Integer = LastCertPosL3 To Certificates.Count - 1
            If Line4 = "" Then
                Line4 = Certificates(i)
            Else
                Line4 &= ", " & Certificates(i)
            End If
        Next

        CertificatesL = New List(Of String)
        CertificatesL.Add(Line2)
        CertificatesL.Add(Line3)
        CertificatesL.Add(Line4)
        Return CertificatesL
    End Function


    ''' <summary>
    ''' Works the same way as NormalizeCertificates, except that the first line starts with a fixed
    ''' Greek prefix, and the third line joins codes with a space instead of ", ".
    ''' </summary>
    Private Function NormalizeSpecialMentions(ByVal CargoesRow As docT1.T1_CargoesRow) As List(Of String)
        Dim SpecialMentions As New List(Of String)
        Dim Result As String = ""
        Dim Line2 As String = ""
        Dim Line3 As String = ""
        Dim Line4 As String = ""
        Dim LastCertPosL2 As Integer = 9999
        Dim LastCertPosL3 As Integer = 9999
        Dim SpecialMentionsL As List(Of String)

        For Each SpementionRow As docT1.T1_SpecialMentionsRow In CargoesRow.GetT1_SpecialMentionsRows
            SpecialMentions.Add(SpementionRow.SpecialMentionCode)
        Next


        For i As Integer = 0 To SpecialMentions.Count - 1
            ' Unlike the certificate version, this test measures the prefix with the first code
            ' rather than a leading ", ".
            If If(Result.Trim.Length = 0, "Ειδ.Μνείες:" & SpecialMentions(i), Result & ", " & SpecialMentions(i)).Length > 75 Then
                Line2 = Result
                LastCertPosL2 = i
                Exit For
            End If
            If Result.Trim.Length = 0 Then
                Result = "Ειδ.Μνείες:" & SpecialMentions(i)
            Else
                Result += ", " & SpecialMentions(i)
            End If
            Line2 = Result
        Next
        Result = ""

        For i As Integer = LastCertPosL2 To SpecialMentions.Count - 1
            If If(Result.Trim.Length = 0, SpecialMentions(i), Result & ", " & SpecialMentions(i)).Length > 95 Then
                Line3 = Result
                LastCertPosL3 = i
                Exit For
            End If
            If Result.Trim.Length = 0 Then
                Result = SpecialMentions(i)
            Else
                Result += ", " & SpecialMentions(i)
            End If
            Line3 = Result
        Next
        Result = ""

        For i As Integer = LastCertPosL3 To SpecialMentions.Count - 1
            If Line4 = "" Then
                Line4 = SpecialMentions(i)
            Else
                Line4 &= " " & SpecialMentions(i)
            End If
        Next

        SpecialMentionsL = New List(Of String)
        SpecialMentionsL.Add(Line2)
        SpecialMentionsL.Add(Line3)
        SpecialMentionsL.Add(Line4)
        Return SpecialMentionsL
    End Function

    Private Sub xrDescription_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrDescription.BeforePrint
        xrDescription.Text = Convert.ToString(DirectCast(Me.GetCurrentRow(), System.Data.DataRowView).Row.Item("Description"))
    End Sub

    Private Sub xrCargoValue_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCargoValue.BeforePrint
        xrCargoValue.Text = ""
        Dim CargoValueText As String = ""
        Dim CargoValueText1 As String = ""
        Dim CargoValueText2 As String = ""
        ' Each cargo value row becomes one line: currency, converted amount, rate, then net value.
        ' Rows 0, 1 and 2 appear under three different fixed labels, and any row past the third is
        ' ignored.
        With DirectCast(DirectCast(Me.GetCurrentRow(), System.Data.DataRowView).Row, docT1.T1_CargoesRow).GetT1_CargoValueRows
            If .Length > 0 Then
                Dim CargoValue As docT1.T1_CargoValueRow = DirectCast(DirectCast(Me.GetCurrentRow(), System.Data.DataRowView).Row, docT1.T1_CargoesRow).GetT1_CargoValueRows()(0)
                If Convert.ToString(CargoValue.Item("CurrencyID")) = "EUR" Then
                    ' For EUR the rate is the literal " x 1,000000" and the net value appears in
                    ' both amount columns, with no multiplication.
                    CargoValueText = Convert.ToString(CargoValue.Item("CurrencyID")) & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12) & ControlChars.Tab & " x 1,000000" & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12)
                Else
                    ' The net value is multiplied by CurrencyRate and rounded to 2 decimals. For
                    ' example, 100 × 1.1 gives 110.00. The rate is shown with n6 cut to 8
                    ' characters, so 1.1 prints as "1.100000" and 12.5 as "12.50000".
                    Dim CurrencyValueWithRate As Decimal = Math.Round(ToDecimal(CargoValue.Item("NetValue")) * ToDecimal(CargoValue.Item("CurrencyRate")), 2)
                    CargoValueText = Convert.ToString(CargoValue.Item("CurrencyID")) & ControlChars.Tab & Me.FormatLeadingSpaces(CurrencyValueWithRate.ToString("n2"), 12) & ControlChars.Tab & " x " & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("CurrencyRate")).ToString("n6"), 8) & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12)
                End If
            End If

            If .Length > 1 Then
                Dim CargoValue As docT1.T1_CargoValueRow = DirectCast(DirectCast(Me.GetCurrentRow(), System.Data.DataRowView).Row, docT1.T1_CargoesRow).GetT1_CargoValueRows()(1)
                If Convert.ToString(CargoValue.Item("CurrencyID")) = "EUR" Then
                    CargoValueText1 = Convert.ToString(CargoValue.Item("CurrencyID")) & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12) & ControlChars.Tab & " x 1,000000" & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12)
                Else
                    Dim CurrencyValueWithRate As Decimal = Math.Round(ToDecimal(CargoValue.Item("NetValue")) * ToDecimal(CargoValue.Item("CurrencyRate")), 2)
                    CargoValueText1 = Convert.ToString(CargoValue.Item("CurrencyID")) & ControlChars.Tab & Me.FormatLeadingSpaces(CurrencyValueWithRate.ToString("n2"), 12) & ControlChars.Tab & " x " & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("CurrencyRate")).ToString("n6"), 8) & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12)
                End If
            End If

            If .Length > 2 Then
                Dim CargoValue As docT1.T1_CargoValueRow = DirectCast(DirectCast(Me.GetCurrentRow(), System.Data.DataRowView).Row, docT1.T1_CargoesRow).GetT1_CargoValueRows()(2)
                If Convert.ToString(CargoValue.Item("CurrencyID")) = "EUR" Then
                    CargoValueText2 = Convert.ToString(CargoValue.Item("CurrencyID")) & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12) & ControlChars.Tab & " x 1,000000" & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12)
                Else
                    Dim CurrencyValueWithRate As Decimal = Math.Round(ToDecimal(CargoValue.Item("NetValue")) * ToDecimal(CargoValue.Item("CurrencyRate")), 2)
                    CargoValueText2 = Convert.ToString(CargoValue.Item("CurrencyID")) & ControlChars.Tab & Me.FormatLeadingSpaces(CurrencyValueWithRate.ToString("n2"), 12) & ControlChars.Tab & " x " & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("CurrencyRate")).ToString("n6"), 8) & ControlChars.Tab & Me.FormatLeadingSpaces(ToDecimal(CargoValue.Item("NetValue")).ToString("n2"), 12)
                End If
            End If
        End With


        ' Each label is added only when its line has text. Because a second or third row implies a
        ' first row, the CR LF joins never lead the text.
        If CargoValueText.Trim.Length > 0 Then
            xrCargoValue.Text = "ΑΞΙΑ : " & ControlChars.Tab & CargoValueText
        End If
        If CargoValueText1.Trim.Length > 0 Then
            xrCargoValue.Text &= ControlChars.CrLf & "ΝΑΥΛΟΣ : " & ControlChars.Tab & CargoValueText1
        End If
        If CargoValueText2.Trim.Length > 0 Then
            xrCargoValue.Text &= ControlChars.CrLf & "ΑΣΦΑΛΕΙΑ : " & ControlChars.Tab & CargoValueText2
        End If
    End Sub

    ''' <summary>
    ''' Keeps the leftmost Len characters, then pads on the left to right-align the value. For
    ''' example, "1,234.50" with Len 12 gets four leading spaces. Longer input loses its rightmost
    ''' characters, not the leading ones.
    ''' </summary>
    Private Function FormatLeadingSpaces(ByVal Str As String, ByVal Len As Integer) As String
        If Str.Length > Len Then
            Str = Str.Substring(0, Len)
        End If
        Return Space(Len - Str.Length) & Str
    End Function

    Private Sub xrTotals_PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs) Handles xrTotals.PrintOnPage
        ' Cancels printing on every page except the last, so the totals band appears once, at the
        ' end of the document.
        If e.PageIndex < PrintingSystem.Document.PageCount - 1 Then
            e.Cancel = True
        Else
            e.Cancel = False
        End If
    End Sub

    ''' <summary>
    ''' Compares values as strings, so 5 matches "5", and Nothing matches "" because both convert to
    ''' an empty string.
    ''' </summary>
    Private Function IsIn(ByVal Value As Object, ByVal ParamArray ValuesList As Object()) As Boolean
        Dim v As String = Convert.ToString(Value)
        For Each vl As Object In ValuesList
            If Convert.ToString(vl) = v Then
                Return True
            End If
        Next
        Return False
    End Function

    Private Function IsEmpty(ByVal Value As Object) As Boolean
        ' Guid.Empty counts as empty. Any other value is empty only when it converts to a
        ' zero-length string, as Nothing and DBNull do; whitespace is not empty.
        If Value IsNot Nothing AndAlso Value.GetType Is GetType(Guid) Then
            If DirectCast(Value, Guid) = Guid.Empty Then
                Return True
            Else
                Return False
            End If
        End If
        If Convert.ToString(Value).Length = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' An empty or DBNull value gives 0. Any other value goes to Convert.ToInt32, which throws on
    ''' non-numeric text.
    ''' </summary>
    Private Function ToInteger(ByVal Value As Object) As Integer
        If ToString(Value).Length = 0 Then
            Return 0
        Else
            Return Convert.ToInt32(Value)
        End If
    End Function
    ''' <summary>
    ''' This one-argument overload is the one the other converters call, not the parameterless
    ''' Object.ToString.
    ''' </summary>
    Private Function ToString(ByVal Value As Object) As String
        Return Convert.ToString(Value)
    End Function
    ''' <summary>
    ''' Converts through ToInteger, so "0" gives False and any non-zero number gives True. Text such
    ''' as "True" fails in Convert.ToInt32 before any Boolean conversion happens.
    ''' </summary>
    Private Function ToBoolean(ByVal Value As Object) As Boolean
        If ToString(Value).Length = 0 Then
            Return False
        Else
            Return Convert.ToBoolean(ToInteger(Value))
        End If
    End Function
    ''' <summary>
    ''' Empty and DBNull become 0, which lets the tax and cargo sums treat missing amounts as zero.
    ''' </summary>
    Private Function ToDecimal(ByVal Value As Object) As Decimal
        If ToString(Value).Length = 0 Then
            Return Decimal.Zero
        Else
            Return Convert.ToDecimal(Value)
        End If
    End Function
    ''' <summary>
    ''' An empty value returns Nothing, which for Date is the type's default value, not a null.
    ''' </summary>
    Private Function ToDateTime(ByVal Value As Object) As Date
        If ToString(Value).Length = 0 Then
            Return Nothing
        Else
            Return Convert.ToDateTime(Value)
        End If
    End Function

End Class
