Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' The -p window: shows the loaded report, with its data and parameters, in the report viewer.
''' </summary>
Public Class frmPreview
    Public Sub SetReport(ByVal rpt As ReportDocument)
        CrystalReportViewer1.ReportSource = rpt
    End Sub
End Class
