' Fills the report's cells just before each one prints: the tax table for one cargo per page,
' grand tax totals on the final page, the declaration type label, and certificate and
' special-mention text. The two tax handlers derive a cargo sequence number from the shared
' pageCount field and read the EDE_TaxCharges and EDE_Cargoes tables of DocEDE1. A negative
' pageCount makes both handlers skip their work. The certificate and mention handlers pass the
' cargo row behind the report's current record to helpers that pack items into three lines: up to
' 75 characters, then up to 95, then the rest. The remaining helpers convert, compare and look up
' values.
Imports DevExpress.XtraReports.UI
Imports System.Globalization
Partial Public Class rptEDEBIS
    Inherits XtraReport

#Region " Private Functions  "

    ''' <summary>
    ''' Fills the third tax table of a page with the charges of one cargo, showing at most seven
    ''' charges plus their net-value sum.
    ''' </summary>
    Private Sub xrTaxTable3_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTaxTable3.BeforePrint


        If Me.pageCount < 0 Then Exit Sub

        ' Each page covers three cargoes and this table holds the third, so page 0 maps to
        ' CargoSeqNr 4 and page 1 to CargoSeqNr 7.
        Dim TaxLine As Integer = Me.pageCount * 3 + 4 '-- CargoSeqNr inside xml file

        Dim j, i As Integer

#Region " Cargo List Table Formatting "
        Dim oCells(,) As XRTableCell = {{xrTaxID15, xrTaxBaseValue15, xrTaxPercent15, xrTaxNetValue15, xrTaxPayment15}, _
                                      {xrTaxID16, xrTaxBaseValue16, xrTaxPercent16, xrTaxNetValue16, xrTaxPayment16}, _
                                      {xrTaxID17, xrTaxBaseValue17, xrTaxPercent17, xrTaxNetValue17, xrTaxPayment17}, _
                                      {xrTaxID18, xrTaxBaseValue18, xrTaxPercent18, xrTaxNetValue18, xrTaxPayment18}, _
                                      {xrTaxID19, xrTaxBaseValue19, xrTaxPercent19, xrTaxNetValue19, xrTaxPayment19}, _
                                      {xrTaxID20, xrTaxBaseValue20, xrTaxPercent20, xrTaxNetValue20, xrTaxPayment20}, _
                                      {xrTaxID21, xrTaxBaseValue21, xrTaxPercent21, xrTaxNetValue21, xrTaxPayment21}}

        ' Every cell is blanked first, so a page with fewer charges does not keep the text printed
        ' on the previous page.
        For i = 0 To 6
            For j = 0 To 4
                oCells(i, j).Text = ""
            Next j
        Next i
        xrTaxNetValueSum3.Text = ""
#End Region

#Region " Cargo Fill appropriate data in cells "
        Dim iCount As Integer = 0
        ' Matching charges come back ordered by TaxChargesID, which sets their row order in the
        ' table.
        Dim dr() As DataRow = DocEDE1.EDE_TaxCharges.Select("CargoSeqNr = " & TaxLine, "CargoSeqNr,TaxChargesID")
        Dim oTaxCharges As docEDE.EDE_TaxChargesRow


        For i = 0 To dr.Length - 1
            oTaxCharges = dr(i)
            ' Charges beyond the seventh have no row to go in and are dropped from the display.
            If (iCount = 7) Then Exit For

            oCells(iCount, 0).Text = Convert.ToString(oTaxCharges.Item("TaxID"))

            ' Zero, negative or empty amounts leave the cell blank rather than printing 0.00;
            ' ToDecimal turns an empty value into 0, so it also fails the test.
            If ToDecimal(oTaxCharges.Item("TaxBaseValue")) > 0 Then oCells(iCount, 1).Text = ToDecimal(oTaxCharges.Item("TaxBaseValue")).ToString("n2")
            If ToDecimal(oTaxCharges.Item("TaxFactor")) > 0 Then oCells(iCount, 2).Text = ToDecimal(oTaxCharges.Item("TaxFactor")).ToString("n2")
            If ToDecimal(oTaxCharges.Item("TaxNetValue")) > 0 Then oCells(iCount, 3).Text = ToDecimal(oTaxCharges.Item("TaxNetValue")).ToString("n2")
            oCells(iCount, 4).Text = Convert.ToString(oTaxCharges.Item("PaymentTerm"))

            iCount = iCount + 1
        Next i

        If iCount > 0 Then
            ' The sum is taken over every charge of this cargo with a net value, including any
            ' beyond the seventh that were not shown.
            xrTaxNetValueSum3.Text = ToDecimal(DocEDE1.EDE_TaxCharges.Compute( _
                                     "SUM(TaxNetValue)", "CargoSeqNr = " & TaxLine _
                                     & " and TaxNetValue is not null")).ToString("n2")
        End If
#End Region

    End Sub

    ''' <summary>
    ''' Prints per-TaxID totals and a grand total, but only on the page whose third cargo number
    ''' reaches the highest CargoSeqNr in EDE_Cargoes.
    ''' </summary>
    Private Sub xrTotals_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrTotals.BeforePrint


        If (Me.pageCount < 0) Then Exit Sub

        Dim len As Integer

        len = (Me.pageCount * 3) + 4 '-- CargoSeqNr inside xml file

        ' With a highest CargoSeqNr of 7, page 1 (7 >= 7) fills the totals, while page 0 (4 < 7)
        ' leaves before any cell is touched.
        If len < CInt(DocEDE1.EDE_Cargoes.Compute("MAX(CargoSeqNr)", "")) Then Exit Sub

#Region " Cargo List Table Formatting "
        Dim oCells(,) As XRTableCell = {{xrTaxID22, xrTaxNetValue22}, _
                                      {xrTaxID23, xrTaxNetValue23}, _
                                      {xrTaxID24, xrTaxNetValue24}, _
                                      {xrTaxID25, xrTaxNetValue25}, _
                                      {xrTaxID26, xrTaxNetValue26}, _
                                      {xrTaxID27, xrTaxNetValue27}, _
                                      {xrTaxID28, xrTaxNetValue28}}

        For i As Integer = 0 To 6
            For j As Integer = 0 To 1
                oCells(i, j).Text = ""
            Next j
        Next i
        xrTotalTax.Text = ""
#End Region

#Region " Sum of all TAX by TAX ID "
        ' Net values are summed per TaxID across all cargoes; a charge with an empty net value
        ' adds 0 through ToDecimal but still creates its key.
        Dim oDic As New Dictionary(Of String, Decimal)
        For Each oTaxCharges As docEDE.EDE_TaxChargesRow In DocEDE1.EDE_TaxCharges.Rows
            If Not oDic.ContainsKey(oTaxCharges.TaxID) Then
                oDic.Add(oTaxCharges.TaxID, ToDecimal(oTaxCharges.Item("TaxNetValue")))
            Else
                oDic(oTaxCharges.TaxID) = oDic(oTaxCharges.TaxID) + ToDecimal(oTaxCharges.Item("TaxNetValue"))
            End If
        Next
        Dim iCount As Integer = 0
        ' At most seven distinct TaxIDs get a row; later ones are not shown.
        For Each tid As String In oDic.Keys
            If iCount = 7 Then Exit For
            oCells(iCount, 0).Text = tid
            oCells(iCount, 1).Text = ToDecimal(oDic(tid)).ToString("n2")
            iCount = iCount + 1
        Next
#End Region

#Region " Sum TAX Net Values only if there are 7 or less TAX tables, in this page "
        If iCount > 0 Then
            ' The grand total covers every non-null net value in the table, so it also includes
            ' TaxIDs past the seventh.
            xrTotalTax.Text = ToDecimal(DocEDE1.EDE_TaxCharges.Compute("SUM(TaxNetValue)", "TaxNetValue is not null")).ToString("n2")
        End If
#End Region

    End Sub

#End Region

#Region " EDE Type "

    Private Sub xrEDEType_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrEDEType.BeforePrint

        xrEDEType.Text = NormEdeType()

    End Sub

#End Region

#Region " ΕΓΡΑΦΑ "

    ''' <summary>
    ''' Only the first two of the three wrapped certificate lines are printed; the third is
    ''' discarded here.
    ''' </summary>
    Private Sub xrCertificates_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCertificates.BeforePrint

        Dim oCert As List(Of String) = NormalizeCertificates(DirectCast(GetCurrentRow, DataRowView).Row)
        xrCertificates.Text = oCert(0) + ControlChars.CrLf + oCert(1)

    End Sub

#End Region

#Region " ΕΙΔΙΚΕΣ ΜΝΕΙΕΣ "

    ''' <summary>
    ''' Free text from the first cargo wins; the code list of the current row is used only when that
    ''' text is blank.
    ''' </summary>
    Private Sub xrSpecialMentions_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSpecialMentions.BeforePrint

        Dim sMentions As New List(Of String)
        sMentions = NormalizeSpecialMentions(DirectCast(GetCurrentRow, DataRowView).Row)

        With DocEDE1.EDE_Cargoes(0)
            ' The blank test ignores line breaks and surrounding spaces, so text made of only
            ' CRLFs counts as empty.
            If (Convert.ToString(.Item("SpecialMentions")).Replace(ControlChars.CrLf, "").Trim.Length > 0) Then

                ' Line breaks become spaces so the free text flows as one paragraph.
                xrSpecialMentions.Text = Convert.ToString(.Item("SpecialMentions")).Replace(ControlChars.CrLf, " ")

            Else
                xrSpecialMentions.Text = sMentions(0) + ControlChars.CrLf + sMentions(1)
            End If
        End With

    End Sub

#End Region

#Region " Helper Functions  "

    ''' <summary>
    ''' Maps the EDEType of the first operation row to its printed label; codes outside 1 to 12 give
    ''' an empty string.
    ''' </summary>
    Private Function NormEdeType() As String

        Select Case DocEDE1.EDE_Operation(0).EDEType
            Case 1 : Return "ΔΙΑΣ/ΣΗ ΕΙΣΑΓΩΓΗΣ"
            Case 2 : Return "ΔΙΑΣ/ΣΗ ΕΞΑΓΩΓΗΣ"
            Case 3 : Return "ΔΙΑΣ/ΣΗ ΑΠΟΤΑΜΙΕΥΣΗΣ"
            Case 4 : Return "ΑΝΑΛΩΣΗ ΑΠΟ ΑΠΟΤ/ΣΗ"
            Case 5 : Return "ΕΠΑΝΕΞ/ΓΗ ΑΠΟ ΤΕΛ/ΣΗ"
            Case 6 : Return "ΕΞΑΓΩΓΗ ΓΙΑ ΤΕΛ/ΣΗ"
            Case 7 : Return "ΕΠΑΝΕΙΣ/ΓΗ ΑΠΟ ΤΕΛ/ΣΗ"
            Case 8 : Return "ΣΥΓΚΕΝΤΡΩΤΙΚΗ ΔΙΑΣ/ΣΗ"
            Case 9 : Return "ΕΞΑΓΩΓΗ ΑΠΟ ΑΠΟΤ/ΣΗ"
            Case 10 : Return "ΕΞΑΓΩΓΗ ΕΦΟΔΙΟΥ"
            Case 11 : Return "ΠΡΟΣΩΡΙΝΗ ΕΞΑΓΩΓΗ"
            Case 12 : Return "ΕΙΣΑΓΩΓΗ ΕΦΟΔΙΟΥ"
            Case Else : Return ""
        End Select

    End Function

    '-- Terminate Document with 3 lines only
    Private Function NormalizeCertificates(ByVal CargoesRow As docEDE.EDE_CargoesRow) As List(Of String)
        ' Cert1 and Cert2 are capped at 75 and 95 characters; Cert3 takes whatever is left with no
        ' length limit.
        Dim sCert As String = ""
        Dim Cert1 As String = ""
        Dim Cert2 As String = ""
        Dim Cert3 As String = ""

        Dim oCerts As New List(Of String) '-- CertList

        Dim l01, l02, l03 As Integer

        '-- Normalize all certificates in this list
        For Each oCert As docEDE.EDE_CertificatesRow In CargoesRow.GetEDE_CertificatesRows
            ' References shorter than 7 trimmed characters get spaces appended so each entry has a
            ' minimum width, e.g. a 4-character reference gets 3 spaces.
            If Convert.ToString(oCert.Item("DocumentReference")).Trim.Length < 7 Then
                oCerts.Add(oCert.DocumentType & ":" & Convert.ToString(oCert.Item("DocumentReference")) & StrDup(7 - Convert.ToString(oCert.Item("DocumentReference")).Trim.Length, " "c))
            Else
                oCerts.Add(oCert.DocumentType & ":" & Convert.ToString(oCert.Item("DocumentReference")))
            End If
        Next

#Region " Terminate Document with 3 lines only "
        ' 9999 acts as "no break found": a later loop starting there does not run, so the
        ' following lines stay empty when everything fits on an earlier line.
        Dim l02Break As Integer = 9999
        Dim l03Break As Integer = 9999

        For l01 = 0 To oCerts.Count - 1
            If (sCert & ", " & oCerts(l01)).Length > 75 Then
                Cert1 = sCert : l02Break = l01 : Exit For
            Else
                If sCert.Trim.Length = 0 Then
                    sCert = oCerts(l01)
                Else
                    sCert = sCert & ", " & oCerts(l01)
                End If
            End If
            Cert1 = sCert
        Next

        sCert = ""
        For l02 = l02Break To oCerts.Count - 1
            If (sCert & ", " & oCerts(l02)).Length > 95 Then
                Cert2 = sCert : l03Break = l02 : Exit For
            Else
                If sCert.Trim.Length = 0 Then
                    sCert = oCerts(l02)
                Else
                    sCert = sCert & ", " & oCerts(l02)
                End If
            End If
            Cert2 = sCert
        Next

        sCert = ""
        For l03 = l03Break To oCerts.Count - 1
            If Cert3 = "" Then Cert3 = oCerts(l03) Else Cert3 = Cert3 & ", " & oCerts(l03)
        Next
#End Region

        Dim lst As New List(Of String)

        lst.Add(Cert1)
        lst.Add(Cert2)
        lst.Add(Cert3)

        Return lst

    End Function

    '-- Terminate Document with 3 lines only
    Private Function NormalizeSpecialMentions(ByVal CargoesRow As docEDE.EDE_CargoesRow) As List(Of String)
        Dim sSpcMention As String = ""
        Dim SpMen1 As String = ""
        Dim SpMen2 As String = ""
        Dim SpMen3 As String = ""

        '-- Enumerate Special Mentions
        Dim oMentions As New List(Of String)

        For Each oSpcMen As docEDE.EDE_SpecialMentionsRow In CargoesRow.GetEDE_SpecialMentionsRows
            oMentions.Add(oSpcMen.SpecialMentionCode)
        Next

#Region " Terminate Document with 3 lines "
        Dim l01, l02, l03 As Integer

        Dim l02Break As Integer = 9999
        Dim l03Break As Integer = 9999

        For l01 = 0 To oMentions.Count - 1
            ' Unlike the certificate version, the test measures the exact string that would
            ' result, including the fixed label placed before the first code.
            If If(sSpcMention.Trim.Length = 0, "Ειδ.Μνείες:" & oMentions(l01), sSpcMention & ", " & oMentions(l01)).Length > 75 Then
                SpMen1 = sSpcMention : l02Break = l01 : Exit For
            Else
                If sSpcMention.Trim.Length = 0 Then
                    sSpcMention = "Ειδ.Μνείες:" & oMentions(l01)
                Else
                    sSpcMention = sSpcMention & ", " & oMentions(l01)
                End If
            End If
            SpMen1 = sSpcMention
        Next

        sSpcMention = ""
        For l02 = l02Break To oMentions.Count - 1
            If If(sSpcMention.Trim.Length = 0, oMentions(l02), sSpcMention & ", " & oMentions(l02)).Length > 95 Then
                SpMen2 = sSpcMention : l03Break = l02 : Exit For
            Else
                If sSpcMention.Trim.Length = 0 Then
                    sSpcMention = oMentions(l02)
                Else
                    sSpcMention = sSpcMention & ", " & oMentions(l02)
                End If
            End If
            SpMen2 = sSpcMention
        Next

        sSpcMention = ""
        For l03 = l03Break To oMentions.Count - 1
            If SpMen3 = "" Then SpMen3 = oMentions(l03) Else SpMen3 = SpMen3 & " " & oMentions(l03)
        Next
#End Region

        Dim lst As New List(Of String)

        lst.Add(SpMen1)
        lst.Add(SpMen2)
        lst.Add(SpMen3)

        Return lst

    End Function

    ''' <summary>
    ''' Returns True when every row holds an equal value in the column, compared with Equals on the
    ''' boxed values; an empty table also returns True.
    ''' </summary>
    Private Function IsCommonValue(ByVal dt As DataTable, ByVal ColumnName As String) As Boolean

        Dim comval As Object = Nothing
        For Each dr As DataRow In dt.Rows
            ' The first row's value is the reference; any later row that differs ends the scan.
            If comval IsNot Nothing AndAlso (Not dr.Item(ColumnName).Equals(comval)) Then Return False
            If comval Is Nothing Then comval = dr.Item(ColumnName)
        Next

        Return True

    End Function


    '-- Format a Numeric value
    Private Function FormatNumeric(ByVal number As Object) As String

        ' Zero, and values that ToDecimal treats as empty, both give "0".
        If ToDecimal(number) = 0 Then Return "0"
        ' en-US formatting makes the decimal point always "." whatever the machine culture; a
        ' value without a fractional part is returned unchanged.
        If Not Convert.ToString(Convert.ToDecimal(number), System.Globalization.CultureInfo.GetCultureInfo("en-US")).Contains(".") Then Return Convert.ToString(Convert.ToDecimal(number), System.Globalization.CultureInfo.GetCultureInfo("en-US")).Replace(",", "")

        ' Trailing zeros and then a bare point are removed, so 12.500 becomes "12.5" and 3.00
        ' becomes "3".
        Return Convert.ToString(Convert.ToDecimal(number), System.Globalization.CultureInfo.GetCultureInfo("en-US")).TrimEnd("0"c).TrimEnd("."c).Replace(",", "")

    End Function

#Region " Formating Functions "

    '-- Convert a value representing an Integer.
    Private Function ToInteger(ByVal Value As Object) As Integer
        ' Nothing, DBNull and empty strings all convert to an empty string and give 0 instead of
        ' throwing.
        If ToString(Value).Length = 0 Then Return 0
        Return Convert.ToInt32(Value)
    End Function

    '-- Convert Value to String.
    Private Function ToString(ByVal Value As Object) As String
        Return Convert.ToString(Value)
    End Function

    '-- Convert a Value representing a Boolean.
    Private Function ToBoolean(ByVal Value As Object) As Boolean
        If ToString(Value).Length = 0 Then Return False
        ' Goes through ToInteger, so any non-zero number gives True and an empty value gives
        ' False.
        Return Convert.ToBoolean(ToInteger(Value))
    End Function

    '-- Convert a Value represeting a Currency.
    Private Function ToDecimal(ByVal Value As Object) As Decimal
        ' An empty value gives 0 so that callers can compare and format amounts without null
        ' checks.
        If ToString(Value).Length = 0 Then Return 0D
        Return Convert.ToDecimal(Value)
    End Function

    '-- Convert Value to Date. Empty date is returned as #1/1/0001# (i.e. DateTime.MinValue)
    Private Function ToDateTime(ByVal Value As Object) As DateTime
        If ToString(Value).Length = 0 Then Return DateTime.MinValue
        Return Convert.ToDateTime(Value)
    End Function

    '-- Checks weather value matches the any item from the given list or not
    '-- Return value:
    '--  True: If value is equal to at least one of the list items
    '--  False: If none of the list items match the given value
    Private Function IsIn(ByVal Value As Object, ByVal ParamArray ValuesList() As Object) As Boolean
        Dim v As Object, myValue As String
        ' Comparison is by string form, so 1 and "1" count as equal.
        myValue = Convert.ToString(Value)

        For Each v In ValuesList
            If Convert.ToString(v) = myValue Then Return True
        Next
        Return False
    End Function

    '-- Check if the given value is empty or not
    Private Function IsEmpty(ByVal Value As Object) As Boolean
        ' Guid.Empty counts as empty; for any other type, only a value whose string form is empty
        ' (Nothing, DBNull, "") does.
        If Not Value Is Nothing AndAlso Value.GetType Is GetType(Guid) Then
            If CType(Value, Guid) = Guid.Empty Then Return True Else Return False
        Else
            If Convert.ToString(Value).Length = 0 Then Return True Else Return False
        End If
    End Function

#End Region

#Region "NumberOfPackagesValidator"

    Private Function AllowNumberOfPackages(ByVal PackingCode As String) As Boolean

        Select Case PackingCode
            ' These nine codes report False; any other code, including an empty one, is allowed.
            Case "VQ", "VG", "VL", "VY", "VR", "VO", "NE", "NF", "NG"
                Return False
        End Select

        Return True

    End Function

    '-- PackingQuantity Validator
    Private Function AllowNumberOfPieces(ByVal PackingCode As String) As Boolean

        Select Case PackingCode
            ' NE, NF and NG are the only codes that allow pieces, and they are also among the
            ' codes that disallow packages, so for them the two checks exclude each other.
            Case "NE", "NF", "NG"
                Return True
        End Select

        Return False

    End Function

#End Region

    '-- Returns "EL" if the text holds a Greek capital letter, otherwise "EN"
    Private Function CheckLanguage(ByVal str As String) As String

        ' An empty input gives an empty string rather than "EN".
        If str.Length = 0 Then Return ""

        Dim chars() As Char = str.ToCharArray()
        Dim sLang As String = "EN"

        For i As Integer = 0 To chars.Length - 1
            ' Each character is compared as a string against the two bounding letters; any one
            ' match sets "EL", and the loop does not stop early.
            If CStr(chars(i)) >= "Α" And CStr(chars(i)) <= "Ω" Then sLang = "EL"
        Next

        Return sLang

    End Function

    '-- Description of a Terms of Sale code
    Private Function GetTOSDescription(ByVal tos As String) As String

        ' The code is upper-cased first, so "fob" and "FOB" give the same description.
        Select Case tos.ToUpper()
            Case "CFR"
                Return "Cost And Freight"
            Case "CIF"
                Return "Cost,Insurance,Freight"
            Case "CIP"
                Return "Carriage and Insurance Paid to"
            Case "CPT"
                Return "Carriage Paid to "
            Case "DAF"
                Return "Delivered at Frontier"
            Case "DDP"
                Return "Delivered Duty Paid"
            Case "DDU"
                Return "Delivered Duty Unpaid"
            Case "DEQ"
                Return "Delivered Ex Quay"
            Case "DES"
                Return "Delivered Ex Ship"
            Case "EXW"
                Return "Ex Works"
            Case "FAS"
                Return "Free Alongside Ship"
            Case "FCA"
                Return "Free Carrier"
            Case "FOB"
                Return "Free On Board"
            Case Else
                ' Unknown codes give a single space rather than an empty string.
                Return " "
        End Select

    End Function

#End Region

End Class
