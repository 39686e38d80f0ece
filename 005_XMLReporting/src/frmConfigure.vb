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
        ' The grid holds copies of the rows, not a binding: under Mono a bound grid commits a blank
        ' row on entering its new row and drops what is typed into the next one.
        For Each c As DataColumn In DsConfiguration1.Config.Columns
            dgConfig.Columns.Add(c.ColumnName, c.ColumnName)
        Next
        For Each r As DataRow In DsConfiguration1.Config.Rows
            dgConfig.Rows.Add(r.ItemArray)
        Next
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        dgConfig.EndEdit()
        DsConfiguration1.Config.Clear()
        For Each r As DataGridViewRow In dgConfig.Rows
            If Not r.IsNewRow Then DsConfiguration1.Config.Rows.Add(r.Cells(0).Value, r.Cells(1).Value)
        Next
        DsConfiguration1.WriteXml(ConfigFile)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
