''' <summary>
''' Starts the TARIC stand-in server on a free port and points http_proxy at it, with Mono's WebBrowser
''' on the stand-in engine (mono-webkit, loaded beside the test assembly).
''' </summary>
Public Class TaricServerFixture
    Implements IDisposable
    Private ReadOnly server As Process

    Public Sub New()
        Dim free As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        free.Start()
        Dim port = CType(free.LocalEndpoint, Net.IPEndPoint).Port
        free.Stop()
        Dim exe = Path.Combine(Path.GetDirectoryName(GetType(TaricServerFixture).Assembly.Location), "TaricServer.exe")
        server = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & port) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port & "/")
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        File.Delete(Path.Combine(Application.StartupPath, "answer.txt"))
    End Sub
End Class

Public Class DasmoiTests
    Implements IClassFixture(Of TaricServerFixture)

    Private Shared ReadOnly AnswerPath As String = Path.Combine(Application.StartupPath, "answer.txt")

    ' The program writes answer.txt in the ANSI code page of the culture, Greek (1253) where it is used.
    ' Each test starts with no answer.txt; runs within a test keep it.
    Public Sub New(ByVal server As TaricServerFixture)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("el-GR")
        File.Delete(AnswerPath)
    End Sub

    ' Runs the real modMain.Main; each window it opens (the page window, a message box) is closed once
    ' shown, and the names of their types are returned.
    Private Shared Function RunMain(ByVal arg As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim closer As EventHandler =
            Sub(sender, e)
                For Each f In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
                    If f.Visible Then
                        shown.Add(f.GetType().Name)
                        f.Close()
                    End If
                Next
            End Sub
        AddHandler Application.Idle, closer
        Try
            Reflection.Assembly.Load("Dasmoi").GetType("Dasmoi.modMain").GetMethod("Main").Invoke(Nothing, New Object() {New String() {arg}})
        Finally
            RemoveHandler Application.Idle, closer
        End Try
        Return shown
    End Function

    <Theory>
    <InlineData("1:0101210000~GR", " 0 %|0101  Άλογα, γαϊδούρια, μουλάρια και βορδόνια, ζωντανά|0101 21  Αναπαραγωγής καθαρής φυλής|0101 21 00 00  Αναπαραγωγής καθαρής φυλής")>
    <InlineData("1:0101291000~GR", " 11,5 %|0101  Άλογα, γαϊδούρια, μουλάρια και βορδόνια, ζωντανά|0101 29  Άλλα|0101 29 10  Για σφαγή")>
    Public Sub LookupWritesDutyAndDescriptionsToAnswerFile(ByVal arg As String, ByVal expected As String)
        Dim shown = RunMain(arg)
        Assert.Equal(New String() {"frmWeb"}, shown.ToArray())
        Assert.Equal(expected.Replace("|", vbCrLf), File.ReadAllText(AnswerPath, Text.Encoding.GetEncoding(1253)))
    End Sub

    ' answer.txt holds only the latest answer: a short one replaces a longer one whole.
    <Fact>
    Public Sub NotFoundAfterLongAnswerLeavesOnlyNotFound()
        RunMain("1:0101210000~GR")
        Assert.Equal(New String() {"frmWeb"}, RunMain("1:0101299999~GR").ToArray())
        Assert.Equal("Not Found", File.ReadAllText(AnswerPath, Text.Encoding.GetEncoding(1253)))
    End Sub

    <Fact>
    Public Sub LookupWithoutCountryShowsNothingAndWritesNothing()
        Assert.Empty(RunMain("1:0101210000"))
        Assert.False(File.Exists(AnswerPath))
    End Sub

    ' Mono 6.8 (Debian) finds xdg-open on PATH for Process.Start(address) but never runs it, so mode 2
    ' ends in a "Cannot find the specified file" message box here.
    <Fact(Skip:="Mono 6.8's Process.Start finds xdg-open but does not run it")>
    Public Sub OpenModeHandsAddressToDefaultHandler()
        Dim stubDir = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(DasmoiTests).Assembly.Location), "../../../../../stubs/xdg-open"))
        Dim log = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Environment.SetEnvironmentVariable("PATH", stubDir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Assert.Empty(RunMain("2:http://example.org/taric?code=0101"))
        Assert.Equal("http://example.org/taric?code=0101", File.ReadAllText(log).Trim())
    End Sub
End Class
