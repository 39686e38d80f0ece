''' <summary>The labels' print preview: one label a page, laid out at the sizes given on the command line.</summary>
Public Class Form1

    Public Sub LoadData(ByVal ds As dsLabelTable, ByVal BarCodeWidth As Decimal, ByVal BarCodeHeight As Decimal, ByVal LabelWidth As Decimal, ByVal LabelHeight As Decimal, ByVal Symbology As String)
        Dim rpt As New rptBarCodes
        rpt.SetLayout(BarCodeWidth, BarCodeHeight, LabelWidth, LabelHeight, Symbology)
        rpt.DataSource = ds
        rpt.CreateDocument()
        Me.Preview.Report = rpt
        Me.Text = String.Format("BarCode - {0} labels", rpt.PrintingSystem.Document.PageCount)
    End Sub

End Class
