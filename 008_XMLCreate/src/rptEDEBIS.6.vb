' Translates a code, given as a prefix and a number, into a different code string for the
' rptEDEBIS report class. The only routine is one lookup function with no shared state, so it can
' be called at any time and in any order. The inputs are joined and matched against a fixed table.
' A recognised key yields its mapped code or an empty string, and an unrecognised one is returned
' as it is.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Imports DevExpress.XtraPrinting

Partial Public Class rptEDEBIS
    Inherits XtraReport

    ''' <summary>
    ''' Several keys can map to one result, for example both "Α57" and "Α60" give "A57", so a result
    ''' cannot always be turned back into a single input pair.
    ''' </summary>
    Private Function RevertAteleia(ByVal Code44a As String, ByVal Code44b As String) As String
        ' The two parts are joined with no separator, so ("Γ", "15") and ("Γ1", "5") both become
        ' "Γ15" and give "G10". With &, a Nothing part counts as an empty string.
        Dim st As String = Code44a & Code44b
        ' Matching compares exact characters. A prefix letter from another alphabet that only
        ' looks the same does not match its case, so it reaches Case Else.
        Select Case st
            Case "Α57", "Α60" : Return "A57"
            Case "Α58", "Α59" : Return "A58"
            Case "Α61" : Return "A59"
            Case "Α62" : Return "A60"

            Case "Γ15" : Return "G10"
            Case "Γ02" : Return "G11"
            Case "Γ03" : Return "G12"
            Case "Γ11", "Γ12", "Γ64" : Return "G23"
            Case "Γ66", "Γ68" : Return "G43"
            Case "Γ67", "Γ69" : Return "G44"

            Case "Η01" : Return "H01"
            Case "Θ63" : Return "F63"
            Case "Θ01" : Return "F65"

            Case "O53" : Return "K53"

            Case "Ξ01" : Return "R01"
            Case "Ξ17" : Return "R17"
            Case "Ξ18" : Return "R18"
            Case "Ξ19" : Return "R19"
            Case "Ξ20" : Return "R20"
            Case "Ξ21" : Return "R21"
            Case "Ξ22" : Return "R22"
            Case "Ξ23" : Return "R23"
            Case "Ξ24" : Return "R24"
            ' Some recognised keys, such as "Ξ25" and "Ξ26", return an empty string. Callers must
            ' treat "" as a deliberate result that differs from passing the code through.
            Case "Ξ26" : Return ""
            Case "Ξ25" : Return ""
            Case "Ξ30" : Return "R30"
            Case "Ξ31" : Return "R31"
            Case "Ξ32" : Return "R32"
            Case "Ξ33" : Return "R33"
            Case "Ξ34" : Return "R34"
            Case "Ξ35" : Return "R35"
            Case "Ξ36" : Return "R36"
            Case "Ξ37" : Return "R37"
            Case "Ξ38" : Return "R38"
            Case "Ξ39" : Return "R39"
            Case "Ξ40" : Return "R40"
            Case "Ξ41" : Return "R41"
            Case "Ξ42" : Return "R42"
            Case "Ξ43" : Return "R43"
            Case "Ξ44" : Return "R44"
            Case "Ξ45" : Return "R45"
            Case "Ξ46" : Return "R46"
            Case "Ξ47" : Return "R47"
            Case "Ξ48" : Return "R48"

            Case "Φ76" : Return "B17"
            Case "Φ77" : Return "B18"
            Case "Φ78" : Return "B19"
            Case "Φ79" : Return ""
            Case "Φ91" : Return "X23"

            Case "O49" : Return "V01"
            Case "O50" : Return "V02"
            Case "O51" : Return "V03"
            Case "O52" : Return "V04"
            Case "Φ71" : Return "V05"
            Case "Φ72" : Return "V06"
            Case "Φ73" : Return "V07"
            Case "Φ89" : Return "V08"
            Case "Φ96" : Return "V13"
            Case "Φ97" : Return "V14"
            Case "Φ98" : Return "V15"
            Case "Φ99" : Return "V16"
            Case "Φ85" : Return "V17"
            Case "Φ86" : Return "V18"
            Case "Φ87" : Return "V19"
            Case "Φ75" : Return "V20"

            Case "Φ80" : Return "S30"
            Case "Φ82" : Return "S48"
            Case "Φ81" : Return "S31"

            Case "Φ88" : Return "E06"
            Case "Φ05" : Return "E09"

            Case "Π01" : Return "U01"
            Case "Π02" : Return "U02"
            Case "Π03" : Return "U03"
            Case "Π04" : Return "U04"
            Case "Π05" : Return "U05"
            Case "Π06" : Return "U06"
            Case "Π07" : Return "U07"
            Case "Π08" : Return "U08"
            Case "Π09" : Return "U09"
            Case "Π10" : Return "U10"
            ' Only the ten listed numbers 01 to 10 are cleared. "O11" is not listed, so it falls
            ' through to Case Else and is returned unchanged.
            Case "O01", "O02", "O03", "O04", "O05", "O06", "O07", "O08", "O09", "O10" : Return ""


            Case "Α01", "Α02", "Α03", "Α04", "Α05", "Α06", "Α07", "Α08", "Α09", "Α10" : Return ""

            Case "Ι01" : Return "S18"

            Case "Γ01" : Return ""
            Case "Φ83" : Return ""
            Case "Φ92" : Return ""
            Case "Φ93" : Return ""
            ' Any unlisted combination comes back exactly as joined. For example, Nothing and "15"
            ' give "15".
            Case Else : Return st
        End Select
    End Function

End Class
