Imports DevExpress
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports System.Drawing

Partial Public Class rptEDEBIS
    Inherits DevExpress.XtraReports.UI.XtraReport

#Region " Constructors and instance variables (fields) "
    'Required by the Designer;
    'it can be modified using the Designer.  
    'Do not modify it using the code editor.

    ''' <summary>
    ''' Set to -1 after MyBase.New returns and before InitializeComponent runs.
    ''' </summary>
    Dim pageCount As Integer = -1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    'NOTE: The following procedure is required by the Designer;
    'it can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit Dispose, not from the finalizer, and only if
        ' any exist.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, so the base report is released either way.
        MyBase.Dispose(disposing)
    End Sub

End Class
