Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports XMLCreate

' Form1's Print job without its open dialog: MainCode.PrintEDEDirectly reads a declaration text file
' and previews its forms. Each preview window is closed here and its report kept; the values are
' read off the pages that CreateDocument built from the report's controls.
Public Class PrintTests
    Implements IDisposable

    Private WithEvents closer As New Timer With {.Interval = 100}
    Private ReadOnly previews As New List(Of XtraReport)
    Private ReadOnly others As New List(Of String)

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
    End Sub

    Private Sub ClosePreviews(sender As Object, e As EventArgs) Handles closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(w) w.Visible).ToArray()
            If TypeOf f Is ReportPreviewForm Then
                previews.Add(CType(f, ReportPreviewForm).Report)
            Else
                others.Add(f.GetType().Name & ": " & f.Text)
            End If
            f.Close()
        Next
    End Sub

    Private Sub Print(file As String)
        closer.Start()
        Try
            Call New MainCode().PrintEDEDirectly(Path.Combine(Path.GetDirectoryName(GetType(PrintTests).Assembly.Location), "Print", file))
        Finally
            closer.Stop()
        End Try
        Assert.Empty(others)
    End Sub

    Private Shared Function Texts(page As Page, name As String) As String()
        Return page.Bricks.Where(Function(b) b.Name = name).Select(Function(b) b.Text.Split(ControlChars.Cr, ControlChars.Lf)(0)).ToArray()
    End Function

    ' Five cargoes: the main form shows the declaration and its first cargo (filled by its
    ' BeforePrint handlers), the continuation form cargoes 2 to 4 on its first page and 5 on the
    ' second, each page with the taxes of the cargo its tax table is for.
    <Fact>
    Public Sub EdeFileGivesMainFormAndContinuationPages()
        Print("ede_5items.txt")

        Assert.Equal(2, previews.Count)
        Assert.IsType(Of rptEDESecurity)(previews(0))
        Dim main As Page = previews(0).PrintingSystem.Document.Pages.Single()
        Assert.Equal("24GR1234EX0000031", main.GetText("XrLabel59"))
        Assert.Equal("EXPORTER SA", main.GetText("XrLabel1"))
        Assert.Equal("0", main.GetText("xrContainerized"))
        Assert.Equal("A.01.123", main.GetText("xrWarehouse"))
        Assert.Equal("N-380-INV-77", main.GetText("xrPreviousDocument"))
        Assert.Equal("GR001234", main.GetText("xrMsgReceiver"))
        Assert.Equal("EUR", main.GetText("xrCurr1"))
        Assert.Equal("C00", main.GetText("xrTaxID1"))
        Assert.Equal("GR40050001", main.GetText("xrLocationOfGoods"))
        Assert.StartsWith("Ειδ.Μνείες:DG0", main.GetText("xrSpecialMentions"))

        Assert.IsType(Of rptEDEBIS)(previews(1))
        Dim pages As List(Of Page) = previews(1).PrintingSystem.Document.Pages
        Assert.Equal(2, pages.Count)
        Assert.Equal({"MONITORS", "KEYBOARDS", "PRINTERS"}, Texts(pages(0), "xrDescription"))
        Assert.Equal({"CABLES"}, Texts(pages(1), "xrDescription"))
        Assert.Equal("A00", pages(0).GetText("xrTaxID1"))
        Assert.Equal("B00", pages(1).GetText("xrTaxID1"))
    End Sub

    ' Special mention codes that would bring the main form's first line to 76 characters put the
    ' last code on the second line: a line holds at most 75.
    <Fact>
    Public Sub SpecialMentionsPastTheLineLimitGoOnTheNextLine()
        Print("ede_mentions.txt")

        Dim text As String = previews.Single().PrintingSystem.Document.Pages.Single().GetText("xrSpecialMentions")
        Assert.Equal({"Ειδ.Μνείες:DG0, 10100, 10200, 10300, 10400, 10500, DG1, DG2, DG3, DG4", "10600"}, text.Split({vbCrLf}, StringSplitOptions.None))
    End Sub

    ' A T2L file gives the single T2L form: the MRN in its barcode, the signature and document
    ' settings printed, the principal hidden.
    <Fact>
    Public Sub T2lFileGivesT2lFormWithMrn()
        Dim settings = CType(GetType(MainCode).Assembly.GetType("XMLCreate.My.MySettings").GetProperty("Default").GetValue(Nothing), Configuration.ApplicationSettingsBase)
        settings("T2LSignature") = "SIGNED BY TEST"
        settings("T2LDocument") = "AEO GR-0001"
        Try
            Print("t2l_mrn.txt")
        Finally
            settings.Reload()
        End Try

        Dim report As XtraReport = previews.Single()
        Assert.IsType(Of rptT2L)(report)
        Dim page As Page = report.PrintingSystem.Document.Pages.Single()
        Assert.Equal("24GR001234T2000042", page.GetText("XrBarCode1"))
        Assert.Equal("24GR1234TL0000042", page.GetText("XrLabel59"))
        Assert.Equal("SIGNED BY TEST", page.GetText("xrSender"))
        Assert.Equal("AEO GR-0001", page.GetText("xrSenderAEO"))
        Assert.Null(page.GetText("xrPrincipalName"))
    End Sub
End Class
