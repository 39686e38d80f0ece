''' <summary>
''' Builds a CasesPivot form, loads the command-line file into it when that file exists, then shows
''' it modally.
''' </summary>
Module ModMain

    Public Enum PivotTypeEnum
        Accounts = 1
        Cases = 2
    End Enum

    Dim frm As CasesPivot

    <STAThread()> _
    Public Sub Main()
        Dim mFileName As String
        frm = New CasesPivot

        mFileName = Command().Trim(""""c)

        If System.IO.File.Exists(mFileName) Then
            frm.LoadData(mFileName)
        End If

        frm.ShowDialog()
    End Sub

End Module
