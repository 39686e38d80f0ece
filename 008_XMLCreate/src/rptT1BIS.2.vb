' Sets up a DevExpress report: the constructor builds its parts through InitializeComponent, and
' Dispose frees the components container only when disposing and non-null, before the base
' cleanup.
Partial Public Class rptT1BIS
    Inherits DevExpress.XtraReports.UI.XtraReport

    Dim pageCount As Integer = -1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
