Imports System.IO
Imports DevExpress.XtraReports.UI

''' <summary>Runs BarCode's Main as the command line does; a timer on the test thread reads and closes the
''' window Main opens (the labels' preview or the error message box).</summary>
Public Class MainTests

    ''' <summary>
    ''' labels.xml beside the test assembly.
    ''' </summary>
    Private Shared ReadOnly Labels As String = Path.Combine(Path.GetDirectoryName(GetType(MainTests).Assembly.Location), "labels.xml")

    Private Shared Function RunMain(ByVal args() As String, ByRef opened As Form) As Integer
        Dim seen As Form = Nothing
        ' This timer is System.Windows.Forms.Timer, so it ticks on the test thread while Main's
        ' window runs its message loop. The first visible form stops it and is recorded and
        ' closed.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Visible Then
                                           timer.Stop()
                                           seen = f
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            Return BarCode.main.Main(args)
        Finally
            timer.Dispose()
            ' opened is set in Finally, and the timer is disposed there so it cannot tick during a
            ' later test.
            opened = seen
        End Try
    End Function

    ''' <summary>
    ''' A depth-first search that returns the first ReportPreviewControl at any depth, or Nothing.
    ''' </summary>
    Private Shared Function FindPreview(ByVal parent As Control) As ReportPreviewControl
        For Each c As Control In parent.Controls
            If TypeOf c Is ReportPreviewControl Then Return CType(c, ReportPreviewControl)
            Dim inner As ReportPreviewControl = FindPreview(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub ValidRowsGiveOneLabelPerQty()
        Dim opened As Form = Nothing
        Dim rc As Integer = RunMain({Labels, "2", "1", "2.5", "1.6", ""}, opened)

        Assert.Equal(0, rc)
        Assert.IsType(Of BarCode.Form1)(opened)
        Dim pages = FindPreview(opened).Report.PrintingSystem.Document.Pages
        ' Each page holds one label. The first item's two pages come from its quantity, followed
        ' by one page for the second item.
        Assert.Equal({"4006381333931", "4006381333931", "5901234123457"}, pages.Select(Function(p) p.GetText("xrBarCode")).ToArray())
        Assert.Equal({"Olive oil 1L", "Olive oil 1L", "Feta 400g"}, pages.Select(Function(p) p.GetText("xrItemName")).ToArray())
        Assert.Equal("088888888", pages(2).GetText("xrFiscalCode"))
    End Sub

    <Fact>
    Public Sub BarcodeWiderThanLabelIsRefused()
        Dim opened As Form = Nothing
        ' The same file with EAN13 as the last argument fails the width check, and Main returns
        ' -2.
        Dim rc As Integer = RunMain({Labels, "3", "1", "2.5", "1.6", "EAN13"}, opened)

        Assert.Equal(-2, rc)
        ' The window closed is the error message box (Mono keeps its text in msgbox_text), not the labels.
        Assert.Equal("Error", opened.Text)
        Dim message = opened.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Contains("Barcode Width exceeds Label width", Convert.ToString(message.GetValue(opened)))
    End Sub

    <Fact>
    Public Sub WrongArgumentCountPrintsUsage()
        Dim out As New StringWriter
        Dim old As TextWriter = Console.Out
        Console.SetOut(out)
        Try
            ' A single argument is too few. Main prints the usage text and still returns 0.
            Assert.Equal(0, BarCode.main.Main({Labels}))
        Finally
            Console.SetOut(old)
        End Try
        Assert.StartsWith("Usage: BarCode <XML file>", out.ToString())
    End Sub

End Class
