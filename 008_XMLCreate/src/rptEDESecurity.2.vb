' Helper routines for the rptEDESecurity report. They pack a cargo's special-mention codes into
' three length-bounded text lines, test whether a column holds a single value across rows, and
' format decimals without trailing zeros. They also turn packing, transport-term and
' agreed-location codes into flags or text, and detect Greek capitals. The conversion helpers all
' go through the private ToString, so Nothing and DBNull become an empty string and map to 0,
' False or a default date instead of failing. No helper keeps state between calls.
Imports System
Imports System.Data
Imports System.Drawing
Imports DevExpress.XtraReports.UI
Imports System.Globalization
Imports System.Collections.Generic
Partial Public Class rptEDESecurity
    Inherits XtraReport

#Region " Helpers "

    Private Function NormalizeSpecialMentions(ByVal CargoesRow As docEDE.EDE_CargoesRow) As List(Of String)

        Dim SMList As New List(Of String)
        ' 9999 marks "no overflow": if every code fits earlier, the later loops start past the end
        ' and leave their lines empty.
        Dim MaxLine1, MaxLine2 As Integer
        MaxLine1 = 9999
        MaxLine2 = 9999

        For Each SMRow As docEDE.EDE_SpecialMentionsRow In CargoesRow.GetEDE_SpecialMentionsRows
            SMList.Add(SMRow.SpecialMentionCode)
        Next


        Dim Line1, Line1_, Line2, Line2_, Line3, Line3_ As String
        Line1 = ""
        Line1_ = ""
        Line2 = ""
        Line2_ = ""
        Line3 = ""
        Line3_ = ""


        For i As Integer = 0 To SMList.Count - 1
            If If(Line1.Trim.Length = 0, "Ειδ.Μνείες:" + SMList(i), Line1 + ", " + SMList(i)).Length > 75 Then
                Line1_ = Line1
                MaxLine1 = i
                Exit For
            Else

                If Line1.Trim.Length = 0 Then
                    Line1 = "Ειδ.Μνείες:" + SMList(i)
                Else
                    Line1 += ", " + SMList(i)
                End If


            End If

            ' Keeps Line1_ current after each accepted code, so it holds the full line when the
            ' loop ends without overflowing.
            Line1_ = Line1
        Next

        Line2 = ""
        For i As Integer = MaxLine1 To SMList.Count - 1
            If If(Line2.Trim.Length = 0, SMList(i), Line2 + ", " + SMList(i)).Length > 95 Then
                Line2_ = Line2
                MaxLine2 = i
                Exit For
            Else

                If Line2.Trim.Length = 0 Then
                    Line2 = SMList(i)
                Else
                    Line2 += ", " + SMList(i)
                End If

            End If

            Line2_ = Line2


        Next


        Line3 = ""
        For i As Integer = MaxLine2 To SMList.Count - 1
            If Line3_ = "" Then
                Line3_ = SMList(i)
            Else
                Line3_ += " " + SMList(i)
            End If

        Next

        Dim NewList As New List(Of String)
        NewList.Add(Line1_)
        NewList.Add(Line2_)
        NewList.Add(Line3_)


        Return NewList


    End Function
    ''' <summary>
    ''' Takes the first row's value as the reference and compares each later row with Equals.
    ''' Returns True for a table with zero or one row.
    ''' </summary>
    Private Function IsCommonValue(ByVal dt As DataTable, ByVal ColumnName As String) As Boolean
        Dim PrevValue As Object = Nothing
        For Each Row As DataRow In dt.Rows
            If Not PrevValue Is Nothing Then
                If Not Row(ColumnName).Equals(PrevValue) Then
                    Return False
                End If
            Else
                PrevValue = Row(ColumnName)
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Returns "0" early so empty or DBNull input never reaches Convert.ToDecimal, which would fail
    ''' on it. Values without a decimal point skip trimming, which keeps "100" from becoming "1".
    ''' Otherwise 12.500 becomes "12.5" and 3.000 becomes "3." and then "3".
    ''' </summary>
    Private Function FormatNumeric(ByVal number As Object) As String
        If ToDecimal(number) = 0 Then Return "0"
        If Not Convert.ToString(Convert.ToDecimal(number), CultureInfo.GetCultureInfo("en-US")).Contains(".") Then _
            Return Convert.ToString(Convert.ToDecimal(number), CultureInfo.GetCultureInfo("en-US")).Replace(",", "")
        Return Convert.ToString(Convert.ToDecimal(number), CultureInfo.GetCultureInfo("en-US")).TrimEnd("0"c).TrimEnd("."c).Replace(",", "")
    End Function

#Region "Conversion Methods"

    ''' <summary>
    ''' Empty input gives 0; any other value goes to Convert.ToInt32, which throws on non-numeric
    ''' text.
    ''' </summary>
    Private Function ToInteger(ByVal Value As Object) As Integer
        If ToString(Value).Length = 0 Then Return 0
        Return Convert.ToInt32(Value)
    End Function
    ''' <summary>
    ''' Nothing and DBNull both yield an empty string, which the other conversions use as their
    ''' emptiness test.
    ''' </summary>
    Private Function ToString(ByVal Value As Object) As String
        Return Convert.ToString(Value)
    End Function
    ''' <summary>
    ''' Goes through ToInteger, so 1/"1" give True and 0/"0" give False; text such as "True" fails
    ''' in the integer conversion.
    ''' </summary>
    Private Function ToBoolean(ByVal Value As Object) As Boolean
        If ToString(Value).Length = 0 Then Return False
        Return Convert.ToBoolean(ToInteger(Value))
    End Function
    Private Function ToDecimal(ByVal Value As Object) As Decimal
        If ToString(Value).Length = 0 Then Return 0
        Return Convert.ToDecimal(Value)
    End Function
    Private Function ToDateTime(ByVal Value As Object) As DateTime
        ' Nothing converts to DateTime.MinValue, the default for empty input.
        If ToString(Value).Length = 0 Then Return Nothing
        Return Convert.ToDateTime(Value)
    End Function
#End Region

#Region "CheckIF Methods"

    ''' <summary>
    ''' Compares string forms, so the number 5 matches "5" in the list.
    ''' </summary>
    Private Function IsIn(ByVal Value As Object, ByVal ParamArray ValuesList() As Object) As Boolean
        Dim TestValue As String = Convert.ToString(Value)
        For Each ListValue As Object In ValuesList
            If Convert.ToString(ListValue) = TestValue Then
                Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Guid.Empty counts as empty; for any other value, emptiness means its string form is empty
    ''' (Nothing, DBNull or "").
    ''' </summary>
    Private Function IsEmpty(ByVal Value As Object) As Boolean
        If Not Value Is Nothing AndAlso Value.GetType Is GetType(System.Guid) Then
            If CType(Value, System.Guid) = System.Guid.Empty Then
                Return True
            Else
                Return False
            End If
        Else
            If Convert.ToString(Value).Length = 0 Then
                Return True
            Else
                Return False
            End If
        End If
    End Function
    ''' <summary>
    ''' The codes NE, NF and NG suppress package counts here but are the only codes for which
    ''' AllowNumberOfPieces returns True.
    ''' </summary>
    Private Function AllowNumberOfPackages(ByVal PackingCode As String) As Boolean
        Select Case PackingCode
            Case "VQ", "VG", "VL", "VY", "VR", "VO", "NE", "NF", "NG"
                Return False
            Case Else
                Return True
        End Select
    End Function
    Private Function AllowNumberOfPieces(ByVal PackingCode As String) As Boolean
        Return PackingCode = "NE" OrElse PackingCode = "NF" OrElse PackingCode = "NG"
    End Function

#End Region

#Region " Language Detection (Greek-English) "

    ''' <summary>
    ''' Returns "EL" if any character falls in the Greek capital range Α–Ω, otherwise "EN"; text
    ''' with only lowercase Greek letters lies outside that range and yields "EN". Empty input
    ''' returns "".
    ''' </summary>
    Private Function CheckLanguage(ByVal str As String) As String
        If str.Length = 0 Then Return ""
        Dim charList() As Char
        Dim lang As String
        charList = str.ToCharArray()
        lang = "EN"
        Dim i As Integer
        For i = 0 To charList.Length - 1
            If charList(i) >= "Α" And charList(i) <= "Ω" Then lang = "EL"
        Next i
        Return lang
    End Function

#End Region

#Region " TransportTerms "

    ''' <summary>
    ''' Matches case-insensitively through ToUpper; an unknown code returns a single space rather
    ''' than an empty string.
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

#End Region

#Region " AgreeLocationsOfGoods "

    ''' <summary>
    ''' Exact, case-sensitive match on the full code; unknown codes return an empty string, typed as
    ''' Object.
    ''' </summary>
    Private Function GetAgreedLocationDescription(ByVal AgreedLocationCode As String) As Object

        Select Case AgreedLocationCode
            ' Custom Offices
            Case "GR03040001"
                Return "OLYMPIC HANDLING"
            Case "GR03040002"
                Return "GOLDAIR HANDLING"
            Case "GR03040003"
                Return "SWISSPORT"
            Case "GR03040004"
                Return "EAT (DHL)"
            Case "GR03040005"
                Return "ΕΛΤΑ/ΤΑΧΥΜΕΤΑΦΟΡΕΣ Α.Ε"
            Case "GR03040006"
                Return "ΚΕΝΤΡ.ΕΠΙΒΑΤΙΚΟΣ ΣΤΑΘΜΟΣ (ΜΤΒ)"
            Case "GR03040007"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ EKO"
            Case "GR03040008"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ SHELL"
            Case "GR03040009"
                Return " ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ MAMIDOIL "
            Case "GR03040010"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ BP ΕΛΛΗΝΙΚΗ ΑΕ"
            Case "GR03040011"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ HAFCO CYCLON"
            Case "GR03040012"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ MOBIL OIL"
            Case "GR03040013"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ OΛΥΜΠΙΑΚΗ ΕΚΔΑΑ"
            Case "GR03040014"
                Return "ΦΟΡ/ΚΗ ΑΠΟΘΗΚΗ OFC-OLYMPIC FUEL"
            Case "GR03040015"
                Return "ΑΠΟΘΗΚΗ ΑΠΟΤ/ΣΗΣ INTRACOM DEFENSE"

            ' PCDC
            Case "GR40050001"
                Return "ΑΠΟΘΗΚΗ PCDC"
            Case "GR40050002"
                Return "ΥΠΑΙΘΡΙΟ ΣΕΠ"
            Case "GR40050003"
                Return "ΠΥΛΗ ΣΕΠ"
            Case "GR40050004"
                Return "ΣΤΑΘΜΟΣ ΤΡΑΙΝΟΥ ΣΕΠ"
            Case "GR40050005"
                Return "Γ4"
            Case "GR40050006"
                Return "ΥΠΑΙΘΡΙΟ(ΟΛΠ)"
            Case "GR40050007"
                Return "ΠΥΛΗ(ΟΛΠ)"
            Case "GR40050008"
                Return "ΣΤΑΘΜΟΣ ΤΡΑΙΝΟΥ ΟΛΠ"

            ' CAR TERMINAL
            Case "GR40060001"
                Return "Γ1 ΑΠ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ CAR TERMINAL"
            Case "GR40060002"
                Return "Γ2 ΑΠ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ CAR TERMINAL"
            Case "GR40060003"
                Return "Γ3(ΑΠΟΘ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ)"
            Case "GR40060004"
                Return "Γ5(ΑΠΟΘ.ΠΡ.ΕΝΑΠΟΘΕΣΗΣ)"
            Case "GR40060005"
                Return "ΠΕΡΙΒΑΛΛΟΝ ΧΩΡΟΣ ΤΕΛΩΝΕΙΟΥ"

            Case Else
                Return ""

        End Select

    End Function

#End Region

    ''' <summary>
    ''' Collects the distinct trimmed non-empty values of the column over all cargo rows and returns
    ''' True only when more than one remains. Blanks are ignored, so one value mixed with empty
    ''' cells still gives False.
    ''' </summary>
    Private Function NotCommonValueToCargoes(ByVal DOC As docT1, ByVal ColumnToCheck As String) As Boolean
        Dim List As New List(Of String)
        For Each Carg As docT1.T1_CargoesRow In DOC.T1_Cargoes.Rows
            If Not IsEmpty(Carg(ColumnToCheck)) AndAlso Convert.ToString(Carg(ColumnToCheck)).Trim().Length > 0 Then
                If Not List.Contains(Convert.ToString(Carg(ColumnToCheck)).Trim()) Then List.Add(Convert.ToString(Carg(ColumnToCheck)).Trim())
            End If
        Next
        If List.Count > 1 Then
            Return True
        End If
        Return False
    End Function

#End Region

End Class
