Imports System.IO
Imports System.Text.RegularExpressions
Imports Xunit

Public Class MainTests
    Shared ReadOnly DataDir As String = Path.Combine(Path.GetDirectoryName(GetType(MainTests).Assembly.Location), "data")

    ' Runs the program's Main in dir (where it looks for xmlReporting.cfg); onWindow gets the first
    ' window it opens (a dialog or message box) and must close it; with none given, it is closed.
    Shared Function RunMain(ByVal dir As String, ByVal onWindow As Action(Of Form), ByVal ParamArray args() As String) As Integer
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
            RemoveHandler Application.Idle, handler
            Environment.CurrentDirectory = previous
        End Try
    End Function

    Shared Function AllText(ByVal c As Control) As String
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
        Assert.Matches("Παπαδόπουλος +120.50", text)
        Assert.Matches("Smith Ltd +8", text)
    End Sub

    ' Needs the CUPS queue PDF (printer-driver-cups-pdf), which writes each job to ~/PDF.
    <Fact>
    Public Sub PrintSendsTheGivenNumberOfCopiesToThePrinter()
        Dim outDir = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Directory.CreateDirectory(outDir)
        Dim before = Directory.GetFiles(outDir, "*.pdf")
        Assert.Equal(0, RunMain(DataDir, Nothing, "orders.xml", "Orders", "-d", "PDF", "2"))

        Dim pages As Integer = 0
        Dim deadline = DateTime.Now.AddSeconds(60)
        Do While pages = 0 AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(500)
            For Each pdf In Directory.GetFiles(outDir, "*.pdf").Except(before)
                Dim content = File.ReadAllText(pdf, Text.Encoding.GetEncoding(28591))
                If content.TrimEnd().EndsWith("%%EOF") Then pages = Regex.Matches(content, "/Type\s*/Page[^s]").Count
            Next
        Loop
        Assert.Equal(2, pages)
    End Sub

    <Fact>
    Public Sub ConfigureAddsADatasetAndKeepsTheSavedOnes()
        Dim dir = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Directory.CreateDirectory(dir)
        File.Copy(Path.Combine(DataDir, "xmlReporting.cfg"), Path.Combine(dir, "xmlReporting.cfg"))
        Dim shownRows As Integer = 0
        Dim rc = RunMain(dir, Sub(f)
                                  Dim grid = CType(f.Controls.Find("dgConfig", True)(0), DataGridView)
                                  shownRows = grid.Rows.Count - 1
                                  CType(grid.DataSource, DataTable).Rows.Add("Invoices", "invoices.rpt")
                                  CType(f.Controls.Find("btnSave", True)(0), Button).PerformClick()
                              End Sub, "-c")
        Assert.Equal(0, rc)
        Assert.Equal(1, shownRows)
        Dim cfg As New XMLReporting.dsConfiguration
        cfg.ReadXml(Path.Combine(dir, "xmlReporting.cfg"))
        Assert.Equal("orders.rpt", cfg.Config.FindByDataset("Orders").Report)
        Assert.Equal("invoices.rpt", cfg.Config.FindByDataset("Invoices").Report)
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
            Assert.Equal(-1, RunMain(DataDir, Nothing, New String() {"orders.xml", "Orders"}.Concat(options).ToArray()))
        Finally
            Console.SetOut(previous)
        End Try
        Assert.StartsWith("Usage:", usage.ToString())
    End Sub
End Class
