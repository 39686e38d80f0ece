' Fills the labels of a printed transit report from the docT1 data set held in DocT1, each label
' setting its text in its own BeforePrint handler just before rendering. Seal count and numbers,
' the departure office, guarantee data and principal visibility are read from DocT1 tables, and
' two labels take fixed text from application settings. Several handlers index row 0 of
' T1_Operation, so that table must hold a row before printing. The conversion helpers at the end
' turn blank values into empty strings or type defaults.
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.UI

Partial Public Class rptT2L
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents DocT1 As docT1

    ''' <summary>
    ''' Shows the seal count as a word followed by its digit in parentheses, for 1 to 10 seals; any
    ''' other count, including 0, leaves the label empty.
    ''' </summary>
    Private Sub xrSeals_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSeals.BeforePrint
        xrSeals.Text = ""
        Dim iCount As Integer = Me.DocT1.T1_Sealings.Rows.Count
        Dim dCaption As String = ""

        Select Case iCount
            Case 1
                dCaption = "ΜΙΑ (1)"
            Case 2
                dCaption = "ΔΥΟ (2)"
            Case 3
                dCaption = "ΤΡΕΙΣ (3)"
            Case 4
                dCaption = "ΤΕΣΣΕΡΙΣ (4)"
            Case 5
                dCaption = "ΠΕΝΤΕ (5)"
            Case 6
                dCaption = "ΕΞΙ (6)"
            Case 7
                dCaption = "ΕΠΤΑ (7)"
            Case 8
                dCaption = "ΟΚΤΩ (8)"
            Case 9
                dCaption = "ΕΝΕΑ (9)"
            Case 10
                dCaption = "ΔΕΚΑ (10)"
            Case 0
                dCaption = ""
        End Select

        If iCount = 0 Then
            xrSeals.Text = ""
        Else
            xrSeals.Text = dCaption
        End If
    End Sub

    Private Sub xrsealtext_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrsealtext.BeforePrint
        Dim sCaption As String = ""
        xrsealtext.Text = ""
        ' Joins every seal number with a trailing space, e.g. seals A1 and B2 give "A1 B2 "; with
        ' no rows the label stays empty.
        For Each Row As docT1.T1_SealingsRow In Me.DocT1.T1_Sealings.Rows
            sCaption = sCaption & ToString(Row("SealNr")) & " "
        Next
        xrsealtext.Text = sCaption
    End Sub


    Private Sub xrDepCustom_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrDepCustom.BeforePrint
        ' A blank departure office leaves the label untouched, so it keeps whatever text it
        ' already had.
        If Not IsEmpty(Me.DocT1.T1_Operation(0)("DepartureCustom")) Then
            ' A four-character code is printed in full form, e.g. 1234 becomes GR001234; codes of
            ' any other length are printed unchanged.
            If Me.DocT1.T1_Operation(0).DepartureCustom.Length = 4 Then
                xrDepCustom.Text = "GR00" & Me.DocT1.T1_Operation(0).DepartureCustom
            Else
                xrDepCustom.Text = Me.DocT1.T1_Operation(0).DepartureCustom
            End If

        End If
    End Sub

    Private Sub xrNoValidGuarantee_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrNoValidGuarantee.BeforePrint
        Dim dCaption As String = ""
        ' Joins at most the first four non-valid countries with " , "; rows after the fourth are
        ' not printed.
        If Me.DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 0 Then dCaption = ToString(Me.DocT1.T1_GuaranteesNonValidCountries(0)("NonValidCountryID"))
        If Me.DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 1 Then dCaption = dCaption & " , " & ToString(Me.DocT1.T1_GuaranteesNonValidCountries(1)("NonValidCountryID"))
        If Me.DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 2 Then dCaption = dCaption & " , " & ToString(Me.DocT1.T1_GuaranteesNonValidCountries(2)("NonValidCountryID"))
        If Me.DocT1.T1_GuaranteesNonValidCountries.Rows.Count > 3 Then dCaption = dCaption & " , " & ToString(Me.DocT1.T1_GuaranteesNonValidCountries(3)("NonValidCountryID"))
        xrNoValidGuarantee.Text = dCaption

    End Sub

    Private Sub xrGuaranteeType_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrGuaranteeType.BeforePrint
        xrGuaranteeType.Text = ""
        If Me.DocT1.T1_GuaranteeTypes.Rows.Count > 0 Then
            xrGuaranteeType.Text = Me.DocT1.T1_GuaranteeTypes(0).GuaranteeType
        End If
    End Sub

    ''' <summary>
    ''' Shared by the five principal labels; when the declaration type starts with T2L, the label
    ''' that fired is hidden.
    ''' </summary>
    Private Sub xrPrincipalTIN_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPrincipalName.BeforePrint, xrPrincipalPostCode.BeforePrint, xrPrincipalCity.BeforePrint, xrPrincipalAddress.BeforePrint, xrPrincipalTIN.BeforePrint
        If Me.DocT1.T1_Operation(0).DeclarationType.StartsWith("T2L") = True Then
            CType(sender, XRLabel).Visible = False
        End If
    End Sub

    Private Sub xrSender_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSender.BeforePrint
        xrSender.Text = My.Settings.Item("T2LSignature").ToString

    End Sub

    Private Sub xrSenderAEO_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSenderAEO.BeforePrint
        xrSenderAEO.Text = My.Settings.Item("T2LDocument").ToString

    End Sub
    ''' <summary>
    ''' Compares string forms, so the number 1 and the text "1" count as equal.
    ''' </summary>
    Private Function IsIn(ByVal Value As Object, ByVal ParamArray ValuesList() As Object) As Boolean
        Dim ValueAsString As String = Convert.ToString(Value)
        For Each item As Object In ValuesList
            If Convert.ToString(item) = ValueAsString Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' An empty Guid counts as empty; any other value is empty when its string form has length
    ''' zero, which covers Nothing and DBNull.
    ''' </summary>
    Private Function IsEmpty(ByVal Value As Object) As Boolean
        If Value IsNot Nothing AndAlso Value.GetType Is GetType(System.Guid) Then
            Dim guidValue As Guid = CType(Value, Guid)
            If guidValue = Nothing Then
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
    ''' Blank input returns Nothing, which becomes 0 for an Integer.
    ''' </summary>
    Private Function ToInteger(ByVal Value As Object) As Integer
        If Me.ToString(Value).Length = 0 Then Return Nothing
        Return Convert.ToInt32(Value)
    End Function


    Private Function ToString(ByVal Value As Object) As String
        Return Convert.ToString(Value)
    End Function


    ''' <summary>
    ''' Goes through ToInteger, so "0" gives False, "1" gives True, and blank input gives False.
    ''' </summary>
    Private Function ToBoolean(ByVal Value As Object) As Boolean
        If Me.ToString(Value).Length = 0 Then Return Nothing
        Return Convert.ToBoolean(ToInteger(Value))
    End Function


    Private Function ToDecimal(ByVal Value As Object) As Decimal
        If Me.ToString(Value).Length = 0 Then Return Nothing
        Return Convert.ToDecimal(Value)
    End Function


    ''' <summary>
    ''' Blank input gives Date's default value instead of throwing.
    ''' </summary>
    Private Function ToDateTime(ByVal Value As Object) As Date
        If Me.ToString(Value).Length = 0 Then Return Nothing
        Return Convert.ToDateTime(Value)
    End Function


End Class
