' Shows a save dialog limited to XML files as soon as the form loads, seeded with OutPutFileName.
' The chosen path, or an empty string on cancel, is left in that field, DialogResult is set to
' match, and the form closes itself.
Imports System.Xml
Public Class frmDialog
    ''' <summary>
    ''' Set this before showing the form to suggest a file name, and read it afterwards to get the
    ''' result.
    ''' </summary>
    Public OutPutFileName As String = ""
    Private Sub frmDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim saveFileDialog1 As New SaveFileDialog()

        saveFileDialog1.RestoreDirectory = True

        saveFileDialog1.FileName = OutPutFileName
        saveFileDialog1.Filter = "XML files (*.XML)|*.XML"


        If saveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            OutPutFileName = saveFileDialog1.FileName
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
            ' Cleared so the preset name is never mistaken for a chosen file.
            OutPutFileName = ""
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        End If

        Me.Close()
    End Sub


End Class
