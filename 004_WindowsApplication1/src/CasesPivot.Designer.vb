Partial Class CasesPivot
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DsTest1 As WindowsApplication1.dsTest
    Friend WithEvents fieldcase As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldcaseline As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldentrydate As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldcustomercode As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldcustomername As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldconsignee As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldagent As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldvessel As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldpol As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldpod As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldterms As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldteu As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldweight As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldvolume As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents brFile As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents brExport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents brExcell As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents brExportToExcell As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents brLoad As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents brView As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents brDate As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents brYear As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents br3Month As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents brMonth As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents brDay As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents fieldentrydate2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents fieldimpexp As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldtranstype As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldrevenues As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldexpences As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldresult As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldshareflag As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents brLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LedgerPivot As DevExpress.XtraPivotGrid.PivotGridControl
    Friend WithEvents DsLedger1 As WindowsApplication1.dsLedger
    Friend WithEvents fieldDosol As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDocSeira As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDocNumber As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldEntryDate1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountCode01 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountName01 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountCode02 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountName02 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountCode03 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountName03 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountCode04 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountName04 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountCode05 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAccountName05 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDosolType As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDebit As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCredit As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldComments As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTzirosFlag As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTziros As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTzirosVat As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDiaqesimaFlag As DevExpress.XtraPivotGrid.PivotGridField

End Class
