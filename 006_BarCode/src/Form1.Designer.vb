<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Preview As DevExpress.XtraReports.UI.ReportPreviewControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Preview = New DevExpress.XtraReports.UI.ReportPreviewControl
        Me.SuspendLayout()
        Me.Preview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Preview.Name = "Preview"
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.Preview)
        Me.Name = "Form1"
        Me.Text = "BarCode"
        Me.ResumeLayout(False)
    End Sub

End Class
