' Turns three-digit numeric codes back into short text codes, some carrying a "#" and letter
' suffix, as part of the partial MainCode class. A single private function converts its argument
' to a string, matches it exactly against a fixed table running from "001" to "056", and returns
' the paired code. Any value outside the table comes back as its own string form. No state is
' kept, so calls can happen in any order.
Imports System.Drawing.Printing

Imports System
Imports System.Security
Imports System.Security.Cryptography
Imports System.DateTime
Imports System.Math
Imports System.Web
Imports System.Web.Services.Protocols
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Object
Imports Microsoft.Web.Services3
Imports Microsoft.Web.Services3.Design

Partial Public Class MainCode

#Region "  Members  "

#End Region

#Region " Methods "

    ''' <summary>
    ''' The parameter is untyped, so it accepts any object; the result is always a string, either a
    ''' mapped code or the input's string form.
    ''' </summary>
    Private Function RevertSupUnits(ByVal oldSupUnit) As String
        Dim unitstr As String
        ' Converting first lets numbers and strings share one comparison path, but no zero padding
        ' is added: integer 24 becomes "24", matches nothing and is returned as "24", while the
        ' string "024" maps to "KGM".
        unitstr = Convert.ToString(oldSupUnit)

        ' String matching here is exact and case-sensitive, so leading or trailing spaces or a
        ' different digit count fall through to the final return.
        Select Case unitstr

            Case "001"
                Return "ASV"

            ' Several numbers share one base code and differ only by the "#" suffix, so callers
            ' must keep the full returned string to tell them apart.
            Case "002"
                Return "ASV#X"

            Case "003"
                Return "CCT"

            Case "004"
                Return "CEN"

            Case "005"
                Return "CTM"

            Case "006"
                Return "DHS"

            Case "007"
                Return "DTN"

            Case "008"
                Return "DTN#E"

            Case "009"
                Return "DTN#F"

            Case "010"
                Return "DTN#G"

            Case "011"
                Return "DTN#L"

            Case "012"
                Return "DTN#M"

            Case "013"
                Return "DTN#N"

            Case "014"
                Return "DTN#S"

            Case "015"
                Return "DTN#Z"

            Case "016"
                Return "EUR"

            Case "017"
                Return "GFI"

            Case "018"
                Return "GRM"

            Case "019"
                Return "GRT"

            Case "020"
                Return "HLT"

            Case "021"
                Return "HMT"

            Case "022"
                Return "KCC"

            Case "023"
                Return "KCL"

            Case "024"
                Return "KGM"

            Case "025"
                Return "KGM#A"

            Case "026"
                Return "KGM#E"

            Case "027"
                Return "KGM#N"

            Case "028"
                Return "KGM#P"

            Case "029"
                Return "KGM#T"

            Case "030"
                Return "KLT"

            Case "031"
                Return "KMA"

            Case "032"
                Return "KNI"

            Case "033"
                Return "KNS"

            Case "034"
                Return "KPH"

            Case "035"
                Return "KPO"

            Case "036"
                Return "KPP"

            Case "037"
                Return "KSD"

            Case "038"
                Return "KSH"

            Case "039"
                Return "KUR"

            Case "040"
                Return "LPA"

            Case "041"
                Return "LTR"

            Case "042"
                Return "MIL"

            Case "043"
                Return "MTK"

            Case "044"
                Return "MTQ"

            Case "045"
                Return "MTQ#C"

            Case "046"
                Return "MTR"

            Case "047"
                Return "MWH"

            Case "048"
                Return "NAR"

            Case "049"
                Return "NAR#B"

            Case "050"
                Return "NCL"

            Case "051"
                Return "NPR"

            Case "052"
                Return "TJO"

            Case "053"
                Return "TNE"

            Case "054"
                Return "TNE#M"

            Case "055"
                Return "TNE#N"

            Case "056"
                Return "TNE#Z"

        End Select

        ' The fallback passes unknown values through unchanged rather than raising an error.
        Return unitstr
    End Function


#End Region

End Class
