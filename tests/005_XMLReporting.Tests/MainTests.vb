Imports System.IO
Imports Xunit

Public Class MainTests
    ''' <summary>
    ''' The "data" folder beside the test assembly, holding orders.xml and xmlReporting.cfg.
    ''' </summary>
    Shared ReadOnly DataDir As String = Path.Combine(Path.GetDirectoryName(GetType(MainTests).Assembly.Location), "data")

    ' Runs the program's Main in dir (where it looks for xmlReporting.cfg); onWindow gets the first
    ' window it opens (a dialog or message box) and must close it; with none given, it is closed.
    Shared Function RunMain(ByVal dir As String, ByVal onWindow As Action(Of Form), ByVal ParamArray args() As String) As Integer
        ' Application.Idle fires once Main's message loop is waiting for input, so the first
        ' visible form is the window Main opened. The handler removes itself before acting, so it
        ' runs only once.
        Dim handler As EventHandler =
            Sub()
                Dim shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Visible)
                If shown Is Nothing Then Return
                RemoveHandler Application.Idle, handler
                If onWindow Is Nothing Then shown.Close() Else onWindow(shown)
            End Sub
        Dim previous = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        AddHandler Application.Idle, handler
        Try
            Return XMLReporting.Main.Main(args)
        Finally
            ' The handler is also removed here, so a Main that opens no window leaves nothing
            ' attached for the next test. The previous directory is restored as well.
            RemoveHandler Application.Idle, handler
            Environment.CurrentDirectory = previous
        End Try
    End Function

    Shared Function AllText(ByVal c As Control) As String
        ' This gathers the text of a control and of all its descendants, one per line. A test can
        ' then search a window without knowing which control shows a value.
        Return c.Text & vbLf & String.Join(vbLf, c.Controls.Cast(Of Control).Select(AddressOf AllText))
    End Function

    <Fact>
    Public Sub PreviewShowsTheDataRowsAndParameters()
        Dim shownType As Type = Nothing, text As String = ""
        Dim rc = RunMain(DataDir, Sub(f)
                                      shownType = f.GetType()
                                      text = AllText(f)
                                      f.Close()
                                  End Sub, "orders.xml", "Orders", "-p")
        Assert.Equal(0, rc)
        Assert.Equal("frmPreview", shownType.Name)
        Assert.Contains("Period: 2024-03", text)
        ' " +" allows any run of spaces between name and amount, so column alignment does not
        ' matter.
        Assert.Matches("Παπαδόπουλος +120.50", text)
        Assert.Matches("Smith Ltd +8", text)
    End Sub

    <Fact>
    Public Sub DataFileCanBeRewrittenWhileThePreviewIsOpen()
        Dim xmlFile = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        ' A temporary copy is used so that emptying it leaves the shared orders.xml intact.
        File.Copy(Path.Combine(DataDir, "orders.xml"), xmlFile)
        Dim failure As Exception = Nothing
        Try
            Dim rc = RunMain(DataDir, Sub(f)
                                          Try
                                              ' An IOException here means the file is still held
                                              ' open. It is stored, and the window is still closed
                                              ' so that Main can return.
                                              File.WriteAllText(xmlFile, "")
                                          Catch ex As IOException
                                              failure = ex
                                          End Try
                                          f.Close()
                                      End Sub, xmlFile, "Orders", "-p")
            Assert.Equal(0, rc)
            Assert.Null(failure)
        Finally
            File.Delete(xmlFile)
        End Try
    End Sub

    ' Needs the CUPS queue PDF (printer-driver-cups-pdf), which writes each job to ~/PDF, and
    ' pdftotext (poppler-utils, which cups brings).
    <Fact>
    Public Sub PrintPutsEveryRowAndPageFooterOnEachCopy()
        ' The patterns are R01 +1 through R70 +70. The \b stops "+1" from also matching "+10".
        Dim rows = Enumerable.Range(1, 70).Select(Function(i) String.Format("R{0:00} +{0}\b", i)).ToArray()
        Dim xmlFile = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        ' The 70 orders are inserted before <rptParameters>, after the orders already in the file.
        File.WriteAllText(xmlFile, File.ReadAllText(Path.Combine(DataDir, "orders.xml")).Replace("<rptParameters>",
            String.Concat(Enumerable.Range(1, 70).Select(Function(i) String.Format("<Order><Customer>R{0:00}</Customer><Amount>{0}</Amount></Order>", i))) & "<rptParameters>"))
        Dim outDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(outDir)
        Dim before = Directory.GetFiles(outDir, "*.pdf")
        ' With no handler, any window Main opens is closed. The asserts below show two copies of a
        ' two-page report.
        Assert.Equal(0, RunMain(DataDir, Nothing, xmlFile, "Orders", "-d", "PDF", "2"))

        Dim pdf As String = Nothing
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do While pdf Is Nothing AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(500)
            pdf = Directory.GetFiles(outDir, "*.pdf").Except(before).FirstOrDefault(Function(f) File.ReadAllText(f, Text.Encoding.GetEncoding(28591)).TrimEnd().EndsWith("%%EOF"))
        Loop
        Dim pdftotext = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        ' Pages are split at form feeds, and blank ones are dropped.
        Dim pages = pdftotext.StandardOutput.ReadToEnd().Split(ChrW(12)).Where(Function(p) p.Trim() <> "").ToArray()
        ' Not collated: each page twice before the next.
        Assert.Equal(4, pages.Length)
        Assert.Equal(pages(0), pages(1))
        Assert.Equal(pages(2), pages(3))
        Assert.Matches("Page 1 of 2\s*$", pages(0))
        ' (?s) lets "." cross lines. The lazy gaps require the period, all 70 rows in order, and
        ' then "Page 2 of 2" across one copy of each page.
        Assert.Matches("(?s)Period: 2024-03.*?" & String.Join(".*?", rows) & ".*?Page 2 of 2\s*$", pages(0) & pages(2))
    End Sub

    ' Enters a row into the grid's new row as a user does: a click on each cell, then typing.
    Shared Sub TypeRow(ByVal grid As DataGridView, ByVal ParamArray values() As String)
        grid.CurrentCell = grid(0, grid.NewRowIndex)
        ' The row index is kept because editing the new row makes the grid add another new row,
        ' which moves NewRowIndex.
        Dim row = grid.CurrentCell.RowIndex
        For c As Integer = 0 To values.Length - 1
            grid.CurrentCell = grid(c, row)
            ' BeginEdit(True) selects the cell's contents, so setting the editor's text replaces
            ' them as typing would. Moving to the next cell ends the previous edit.
            grid.BeginEdit(True)
            grid.EditingControl.Text = values(c)
        Next
    End Sub

    <Fact>
    Public Sub ConfigureSavesEntriesTypedIntoTheGridAndKeepsTheSavedOnes()
        Dim dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(DataDir, "xmlReporting.cfg"), Path.Combine(dir, "xmlReporting.cfg"))
        Dim shownRows As Integer = 0, failure As Exception = Nothing
        Dim rc = RunMain(dir, Sub(f)
                                  Dim grid = CType(f.Controls.Find("dgConfig", True)(0), DataGridView)
                                  ' Rows.Count includes the grid's new row, so subtracting one
                                  ' counts only entries loaded from the file.
                                  shownRows = grid.Rows.Count - 1
                                  ' A failure is kept for the assert below rather than left to the program's message box.
                                  Try
                                      TypeRow(grid, "Invoices", "invoices.rpt")
                                      TypeRow(grid, "Stock", "stock.rpt")
                                      CType(f.Controls.Find("btnSave", True)(0), Button).PerformClick()
                                  Catch ex As Exception
                                      failure = ex
                                      f.Close()
                                  End Try
                              End Sub, "-c")
        Assert.Null(failure)
        Assert.Equal(0, rc)
        Assert.Equal(1, shownRows)
        Dim cfg As New XMLReporting.dsConfiguration
        cfg.ReadXml(Path.Combine(dir, "xmlReporting.cfg"))
        ' Three rows: the Orders entry already in the file plus the two typed ones.
        Assert.Equal(3, cfg.Config.Rows.Count)
        Assert.Equal("orders.rpt", cfg.Config.FindByDataset("Orders").Report)
        Assert.Equal("invoices.rpt", cfg.Config.FindByDataset("Invoices").Report)
        Assert.Equal("stock.rpt", cfg.Config.FindByDataset("Stock").Report)
    End Sub

    <Fact>
    Public Sub UnknownDatasetShowsTheConfigErrorAndExitsMinus2()
        Dim title As String = ""
        Dim rc = RunMain(DataDir, Sub(f)
                                      title = f.Text
                                      f.Close()
                                  End Sub, "orders.xml", "Invoices", "-p")
        Assert.Equal(-2, rc)
        Assert.Equal("Error", title)
    End Sub

    <Theory>
    <InlineData("-x")>
    <InlineData("-p", "PDF", "1")>
    Public Sub BadOptionExitsMinus1(ByVal ParamArray options() As String)
        Dim usage As New StringWriter
        Dim previous = Console.Out
        Console.SetOut(usage)
        Try
            ' The Theory covers an unknown option and "-p" followed by extra arguments.
            Assert.Equal(-1, RunMain(DataDir, Nothing, New String() {"orders.xml", "Orders"}.Concat(options).ToArray()))
        Finally
            Console.SetOut(previous)
        End Try
        Assert.StartsWith("Usage:", usage.ToString())
    End Sub
End Class
