''' <summary>
''' The -c window: lists which report file prints each dataset and saves the list to
''' xmlReporting.cfg in the working directory, where Main looks it up.
''' </summary>
Public Class frmConfigure
    Const ConfigFile As String = ".\xmlReporting.cfg"

    Private Sub frmConfigure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If System.IO.File.Exists(ConfigFile) Then
            DsConfiguration1.ReadXml(ConfigFile)
        End If
        ' Bound after reading: Mono's grid does not show rows read into an already bound table.
        dgConfig.DataSource = DsConfiguration1.Config
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dgConfig.EndEdit()
        Me.BindingContext(DsConfiguration1.Config).EndCurrentEdit()
        DsConfiguration1.WriteXml(ConfigFile)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
