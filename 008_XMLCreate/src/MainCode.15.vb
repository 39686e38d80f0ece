' Converts one month's aggregated totals from a dsMonthlyMYF dataset into a dsGSISPackages dataset
' and supplies small conversion and lookup helpers for the rest of the partial MainCode class.
' CreateGSISPackages builds one package row from the first header row, then groups the MYFTotals
' rows by RecordType: 1/2 become revenues, 3/4 expenses, 5 a single summed cash register row and 6
' a single summed other-expenses row. Each child row is linked to its parent row, so the package
' row must exist before any group or detail row is attached. Amounts and taxes are written as
' Greek-formatted text, and dates as yyyy-MM-dd. The ToString, ToInteger, ToDecimal, ToBoolean and
' IsEmpty helpers treat Nothing, DBNull and empty strings alike as an empty value.
Imports System
Imports System.Data
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Security.Cryptography.X509Certificates
Imports QueueService
Imports DevExpress.Utils.OpenXml

Partial Public Class MainCode


#Region "GSIS PACKAGING"
    ''' <summary>
    ''' Reads only ds.Header(0), so the dataset needs at least one header row. PackageType and
    ''' ActionType are local and set to 0, so all four sections run and every group's action is
    ''' "replace". Every row gets id "1".
    ''' </summary>
    Public Function CreateGSISPackages(ByVal ds As dsMonthlyMYF) As dsGSISPackages

        Dim out As New dsGSISPackages


        With out
            Dim pk As dsGSISPackages.packageRow
            pk = .package.NewpackageRow

            pk.id = "1"
            Dim PackageType As Integer = 0
            Dim ActionType As Integer = 0


            pk.actor_afm = ds.Header(0).actor_afm

            ' The branch is copied only when it is neither blank nor "0"; otherwise the column
            ' stays unset.
            If ds.Header(0).branch.Trim.Length > 0 Then
                If ds.Header(0).branch.Trim <> "0" Then
                    pk.branch = ds.Header(0).branch
                End If
            End If
            pk.month = ds.Header(0).month
            pk.year = ds.Header(0).year


            ' The package row is added before any child row, because each group row and the
            ' otherExpenses row point back to pk through its parent relation.
            .package.AddpackageRow(pk)

            If PackageType = 0 Or PackageType = 2 Then
                Dim gr As dsGSISPackages.groupedRevenuesRow
                gr = .groupedRevenues.NewgroupedRevenuesRow

                If ActionType = 0 Then
                    gr.action = "replace"
                Else
                    gr.action = "incremental"
                End If
                gr.id = "1"
                gr.packageRow = pk


                ' Only current rows are read, so deleted rows are ignored.
                Dim rs() As System.Data.DataRow = ds.MYFTotals.Select("RecordType in (1,2)", "", DataViewRowState.CurrentRows)
                ' The group row is created above but added only when at least one record exists,
                ' so a month with no revenue records yields no groupedRevenues row at all.
                If rs.Length > 0 Then
                    .groupedRevenues.AddgroupedRevenuesRow(gr)
                    For Each r As dsMonthlyMYF.MYFTotalsRow In rs
                        Dim rrevenue As dsGSISPackages.revenueRow = .revenue.NewrevenueRow


                        rrevenue.groupedRevenuesRow = gr

                        rrevenue.id = "1"
                        ' RecordType 1 is written as a normal revenue and 2 as a credit. The
                        ' filter above admits no other type, so note is always set.
                        If r.RecordType = 1 Then
                            rrevenue.note = "normal"

                        ElseIf r.RecordType = 2 Then
                            rrevenue.note = "credit"

                        End If

                        rrevenue.afm = r.AssociateVAT
                        ' The el-GR culture formats with "." as group separator and "," as decimal
                        ' mark. Removing "." keeps only the decimal comma. For example 1234.5
                        ' becomes "1.234,50" and then "1234,50".
                        rrevenue.amount = r.TotalAmount.ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")
                        rrevenue.tax = r.TotalTax.ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")

                        ' The count is written as plain digits, with no group separator.
                        rrevenue.invoices = r.TotalInvoices.ToString("0", Globalization.CultureInfo.InvariantCulture)
                        ' RefDate must hold a value here, since a null RefDate would make the
                        ' typed accessor throw.
                        rrevenue._date = r.RefDate.ToString("yyyy-MM-dd")

                        .revenue.AddrevenueRow(rrevenue)
                    Next

                End If

            End If


            If PackageType = 0 Or PackageType = 1 Then
                Dim ge As dsGSISPackages.groupedExpensesRow
                ge = .groupedExpenses.NewgroupedExpensesRow

                If ActionType = 0 Then
                    ge.action = "replace"
                Else
                    ge.action = "incremental"
                End If
                ge.id = "1"
                ge.packageRow = pk

                Dim rs() As System.Data.DataRow = ds.MYFTotals.Select("RecordType in (3,4)", "", DataViewRowState.CurrentRows)
                If rs.Length > 0 Then
                    .groupedExpenses.AddgroupedExpensesRow(ge)
                    For Each r As dsMonthlyMYF.MYFTotalsRow In rs

                        Dim rexpense As dsGSISPackages.expenseRow = .expense.NewexpenseRow


                        rexpense.groupedExpensesRow = ge

                        rexpense.id = "1"
                        ' Same note mapping as revenues, with 3 as normal and 4 as credit.
                        If r.RecordType = 3 Then
                            rexpense.note = "normal"

                        ElseIf r.RecordType = 4 Then
                            rexpense.note = "credit"

                        End If

                        rexpense.afm = r.AssociateVAT
                        rexpense.amount = r.TotalAmount.ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")
                        rexpense.tax = r.TotalTax.ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")

                        rexpense.invoices = r.TotalInvoices.ToString("0", Globalization.CultureInfo.InvariantCulture)
                        rexpense._date = r.RefDate.ToString("yyyy-MM-dd")

                        ' NonObl is read by column name through ToBoolean, so a null or empty
                        ' value gives "0" and any non-zero integer gives "1".
                        If ToBoolean(r("NonObl")) Then
                            rexpense.nonObl = "1"
                        Else
                            rexpense.nonObl = "0"
                        End If
                        .expense.AddexpenseRow(rexpense)
                    Next

                End If

            End If

            If PackageType = 0 Or PackageType = 2 Then
                Dim TotalAmmount As Object
                Dim TotalTax As Object
                Dim MaxRefDate As Object

                ' All RecordType 5 rows are collapsed into one cash register entry. Compute
                ' returns DBNull when no row matches, so IsNumeric below is False and the whole
                ' section is skipped.
                TotalAmmount = ds.MYFTotals.Compute("SUM(TotalAmount)", "RecordType = 5 and TotalAmount is not null")
                TotalTax = ds.MYFTotals.Compute("SUM(TotalTax)", "RecordType = 5  and TotalTax is not null")
                MaxRefDate = ds.MYFTotals.Compute("MAX(RefDate)", "RecordType = 5 and RefDate is not null")

                If IsNumeric(TotalAmmount) Then
                    Dim gcr As dsGSISPackages.groupedCashRegistersRow
                    gcr = .groupedCashRegisters.NewgroupedCashRegistersRow

                    If ActionType = 0 Then
                        gcr.action = "replace"
                    Else
                        gcr.action = "incremental"
                    End If
                    gcr.id = "1"
                    gcr.packageRow = pk

                    .groupedCashRegisters.AddgroupedCashRegistersRow(gcr)

                    Dim rcash As dsGSISPackages.cashregisterRow = .cashregister.NewcashregisterRow


                    rcash.groupedCashRegistersRow = gcr

                    rcash.id = "1"
                    ' The register id is a single space rather than an actual register identifier,
                    ' since the totals are already summed across registers.
                    rcash.cashreg_id = " "
                    rcash.amount = ToDecimal(TotalAmmount).ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")
                    ' TotalTax may still be DBNull if every matching tax is null. ToDecimal turns
                    ' that into 0, which is written as "0,00".
                    rcash.tax = ToDecimal(TotalTax).ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")

                    ' When no matching row has a RefDate, MAX gives DBNull, IsEmpty is True and
                    ' the date column stays unset.
                    If Not IsEmpty(MaxRefDate) Then
                        rcash._date = CDate(MaxRefDate).ToString("yyyy-MM-dd")
                    End If
                    .cashregister.AddcashregisterRow(rcash)
                End If
            End If

            If PackageType = 0 Or PackageType = 1 Then
                Dim TotalAmmount As Object
                Dim TotalTax As Object
                Dim MaxRefDate As Object

                ' RecordType 6 rows are summed the same way as cash registers, following the same
                ' skip rule for no matching rows.
                TotalAmmount = ds.MYFTotals.Compute("SUM(TotalAmount)", "RecordType = 6 and TotalAmount is not null")
                TotalTax = ds.MYFTotals.Compute("SUM(TotalTax)", "RecordType = 6  and TotalTax is not null")
                MaxRefDate = ds.MYFTotals.Compute("MAX(RefDate)", "RecordType = 6 and RefDate is not null")

                If IsNumeric(TotalAmmount) Then


                    ' Unlike the other sections, other expenses have no grouping row and attach
                    ' straight to the package row.
                    Dim roe As dsGSISPackages.otherExpensesRow = .otherExpenses.NewotherExpensesRow


                    roe.id = "1"
                    roe.packageRow = pk

                    roe.amount = ToDecimal(TotalAmmount).ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")
                    roe.tax = ToDecimal(TotalTax).ToString("n2", Globalization.CultureInfo.GetCultureInfo("el-GR")).Replace(".", "")
                    If Not IsEmpty(MaxRefDate) Then
                        roe._date = CDate(MaxRefDate).ToString("yyyy-MM-dd")
                    End If
                    .otherExpenses.AddotherExpensesRow(roe)
                End If
            End If


        End With

        Return out


    End Function
#End Region
    ''' <summary>
    ''' Compares every row's value with the first row's using Equals, so any difference returns
    ''' False. An empty table returns True. DBNull in the first row matches only other DBNull
    ''' values.
    ''' </summary>
    Private Function IsCommonValue(ByVal dt As DataTable, ByVal ColumnName As String) As Boolean
        Dim lastValue As Object = Nothing
        For Each dr As DataRow In dt.Rows
            If lastValue IsNot Nothing AndAlso Not dr.Item(ColumnName).Equals(lastValue) Then
                Return False
            End If
            If lastValue Is Nothing Then
                lastValue = dr.Item(ColumnName)
            End If

        Next
        Return True
    End Function


    ''' <summary>
    ''' Returns a plain invariant-style number with trailing fractional zeros removed. For example
    ''' 12.500 gives "12.5", 10.00 goes "10." to "10", and 0 gives "0". Values with no decimal point
    ''' skip the trimming, which would otherwise turn 100 into "1".
    ''' </summary>
    Private Function FormatNumeric(ByVal number As Object) As String
        If ToDecimal(number) = 0 Then
            Return "0"
        ElseIf Not Convert.ToString(Convert.ToDecimal(number), Globalization.CultureInfo.GetCultureInfo("en-US")).Contains(".") Then
            Return Convert.ToString(Convert.ToDecimal(number), Globalization.CultureInfo.GetCultureInfo("en-US")).Replace(",", "")

        Else
            Return (Convert.ToString(Convert.ToDecimal(number), Globalization.CultureInfo.GetCultureInfo("en-US")).TrimEnd(New Char() {"0"c}).TrimEnd(New Char() {"."c}).Replace(",", ""))
        End If
    End Function
    ''' <summary>
    ''' Empty input (Nothing, DBNull or "") gives 0. Anything else must be convertible by
    ''' Convert.ToInt32 or it throws.
    ''' </summary>
    Private Function ToInteger(ByVal Value As Object) As Integer
        If ToString(Value).Length = 0 Then
            Return 0
        Else
            Return Convert.ToInt32(Value)
        End If
    End Function

    ''' <summary>
    ''' Convert.ToString turns Nothing and DBNull into an empty string, which is what lets the other
    ''' helpers test emptiness by length.
    ''' </summary>
    Private Function ToString(ByVal Value As Object) As String
        Return Convert.ToString(Value)
    End Function

    ''' <summary>
    ''' Converts through ToInteger, so 0 is False and any other integer is True. Empty input is
    ''' False.
    ''' </summary>
    Private Function ToBoolean(ByVal Value As Object) As Boolean
        If ToString(Value).Length = 0 Then
            Return False
        Else
            Return Convert.ToBoolean(ToInteger(Value))
        End If
    End Function

    ''' <summary>
    ''' Empty input gives 0 instead of throwing, which CreateGSISPackages relies on for null tax
    ''' sums.
    ''' </summary>
    Private Function ToDecimal(ByVal Value As Object) As Decimal
        If ToString(Value).Length = 0 Then
            Return 0
        Else
            Return Convert.ToDecimal(Value)
        End If
    End Function

    ''' <summary>
    ''' Empty input returns Nothing, which for Date is the default value, so callers cannot tell it
    ''' apart from an actual minimum date.
    ''' </summary>
    Private Function ToDateTime(ByVal Value As Object) As Date
        If ToString(Value).Length = 0 Then
            Return Nothing
        Else
            Return Convert.ToDateTime(Value)
        End If
    End Function

    ''' <summary>
    ''' Compares string forms, so 1 and "1" match. Returns False for an empty list.
    ''' </summary>
    Private Function IsIn(ByVal Value As Object, ByVal ParamArray ValuesList() As Object) As Boolean
        Dim _Value As String = Convert.ToString(Value)
        For Each v As Object In ValuesList
            If Convert.ToString(v) = _Value Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' A Guid counts as empty only when it equals Guid.Empty. Other values are empty when their
    ''' string form has length 0, so a whitespace string is not empty.
    ''' </summary>
    Private Function IsEmpty(ByVal Value As Object) As Boolean
        If Value IsNot Nothing AndAlso Value.GetType Is GetType(System.Guid) Then
            If DirectCast(Value, System.Guid) = System.Guid.Empty Then Return True Else Return False
        Else
            If Convert.ToString(Value).Length = 0 Then Return True Else Return False
        End If
    End Function

    ''' <summary>
    ''' Case-sensitive exact match. NE, NF and NG also appear in AllowNumberOfPieces, so for those
    ''' codes pieces are allowed but packages are not.
    ''' </summary>
    Private Function AllowNumberOfPackages(ByVal PackingCode As String) As Boolean

        Select Case PackingCode
            Case "VQ", "VG", "VL", "VY", "VR", "VO", "NE", "NF", "NG"
                Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' Only these three codes allow a number of pieces. Every other code, including an empty one,
    ''' returns False.
    ''' </summary>
    Private Function AllowNumberOfPieces(ByVal PackingCode As String) As Boolean
        Select Case PackingCode
            Case "NE", "NF", "NG"
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Returns "EL" if any character falls between Α and Ω, otherwise "EN". An empty string returns
    ''' "" rather than a language, and a Nothing argument throws on Length.
    ''' </summary>
    Private Function CheckLanguage(ByVal str As String) As String
        If str.Length = 0 Then
            Return ""
        Else

            Dim chars() As Char = str.ToCharArray
            Dim language As String = "EN"
            For i As Integer = 0 To chars.Length - 1
                If chars(i) >= "Α" And chars(i) <= "Ω" Then
                    language = "EL"
                End If
            Next
            Return language
        End If

    End Function
    ''' <summary>
    ''' Matching ignores case through ToUpper. Unknown codes return a single space, not an empty
    ''' string. A Nothing argument throws.
    ''' </summary>
    Private Function GetTOSDescription(ByVal tos As String) As String
        Select Case tos.ToUpper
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
                Return " "
        End Select


    End Function
    ''' <summary>
    ''' There is no declared return type, so the result is an Object holding a String. Matching is
    ''' exact and case-sensitive, and unknown codes return an empty string. Two codes map to the
    ''' same text.
    ''' </summary>
    Private Function GetAgreedLocationDescription(ByVal AgreedLocationCode As String)

        Select Case AgreedLocationCode

            Case ("GR03040001") : Return "OLYMPIC HANDLING"
            Case ("GR03040002") : Return "GOLDAIR HANDLING"
            Case ("GR03040003") : Return "SWISSPORT"
            Case ("GR03040004") : Return "EAT (DHL)"

            Case ("GR03040005") : Return "ΕΛΤΑ/ΤΑΧΥΜΕΤΑΦΟΡΕΣ Α.Ε"
            Case ("GR03040006") : Return "ΚΕΝΤΡ.ΕΠΙΒΑΤΙΚΟΣ ΣΤΑΘΜΟΣ (ΜΤΒ)"

            Case ("GR03040007") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ EKO"
            Case ("GR03040008") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ SHELL"
            Case ("GR03040009") : Return " ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ MAMIDOIL "
            Case ("GR03040010") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ BP ΕΛΛΗΝΙΚΗ ΑΕ"
            Case ("GR03040011") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ HAFCO CYCLON"
            Case ("GR03040012") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ MOBIL OIL"
            Case ("GR03040013") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ OΛΥΜΠΙΑΚΗ ΕΚΔΑΑ"
            Case ("GR03040014") : Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ OFC-OLYMPIC FUEL"


            Case ("GR03040015") : Return "ΑΠΟΘΗΚΗ ΑΠΟΤ/ΣΗΣ INTRACOM DEFENSE"
            Case ("GR40050001") : Return "ΑΠΟΘΗΚΗ PCDC"
            Case ("GR40050002") : Return "ΥΠΑΙΘΡΙΟ ΣΕΠ"
            Case ("GR40050003") : Return "ΠΥΛΗ ΣΕΠ"
            Case ("GR40050004") : Return "ΣΤΑΘΜΟΣ ΤΡΑΙΝΟΥ ΣΕΠ"

            Case ("GR40050005") : Return "Γ4"
            Case ("GR40050006") : Return "ΥΠΑΙΘΡΙΟ(ΟΛΠ)"
            Case ("GR40050007") : Return "ΠΥΛΗ(ΟΛΠ)"
            Case ("GR40050008") : Return "ΣΤΑΘΜΟΣ ΤΡΑΙΝΟΥ ΟΛΠ"

            Case ("GR40060001") : Return "Γ1 ΑΠ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ CAR TERMINAL"
            Case ("GR40060002") : Return "Γ2 ΑΠ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ CAR TERMINAL"
            Case ("GR40060003") : Return "Γ3(ΑΠΟΘ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ)"
            Case ("GR40060004") : Return "Γ5(ΑΠΟΘ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ)"
            Case ("GR40060005") : Return "ΠΕΡΙΒΑΛΛΟΝ ΧΩΡΟΣ ΤΕΛΩΝΕΙΟΥ"

            Case ("GR11020001") : Return "ΠΕΡΙΒΑΛΛΟΝ ΧΩΡΟΣ ΤΕΛΩΝΕΙΟΥ"

            Case Else : Return ""
        End Select
    End Function
    ''' <summary>
    ''' Collects the distinct trimmed, non-blank values of the column across all T1_Cargoes rows. It
    ''' returns True only when at least two differ, so blank or null cells never count as a
    ''' difference and one value plus blanks gives False.
    ''' </summary>
    Private Function NotCommonValueToCargoes(ByVal DOC As docT1, ByVal ColumnToCheck As String) As Boolean

        Dim values As New List(Of String)

        For Each dr As docT1.T1_CargoesRow In DOC.T1_Cargoes.Rows
            If Not IsEmpty(dr.Item(ColumnToCheck)) AndAlso Convert.ToString(dr.Item(ColumnToCheck)).Trim.Length > 0 Then
                If Not values.Contains(Convert.ToString(dr.Item(ColumnToCheck)).Trim) Then
                    values.Add(Convert.ToString(dr.Item(ColumnToCheck)).Trim)
                End If

            End If
        Next
        If values.Count > 1 Then
            Return True

        Else
            Return False

        End If

    End Function




End Class
