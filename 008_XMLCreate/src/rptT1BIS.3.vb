Partial Public Class rptT1BIS
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
