Imports System.Configuration
Imports System.Net
Imports XMLCreate

' Form1's web jobs against the customs and feedback stand-in (stubs/CustomsServices), which each
' test starts on a free port with its own data folder: submit (the file picked in the Open dialog),
' "Load file" with its upload, retrieve (the LRN typed into the InputBox, the message type picked in
' Form1's list) and frmFeedBack's feedback post, which reaches the stand-in as a proxy (its address
' is written in the code).
Public Class WebServiceTests
    Implements IDisposable

    ''' <summary>
    ''' A new temporary folder for each test instance; every server's data folder and all written
    ''' files live under it, and Dispose deletes it recursively.
    ''' </summary>
    Private ReadOnly workDir As String = Path.Combine(Path.GetTempPath(), "xmlcreate-web-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Captured before the constructor changes the current directory, so Dispose can restore the
    ''' value the process had before this test.
    ''' </summary>
    Private ReadOnly oldDir As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Every process StartServer launched, including the extra one from the clock test; Dispose
    ''' kills them all.
    ''' </summary>
    Private ReadOnly servers As New List(Of Process)
    ''' <summary>
    ''' Captured before the constructor replaces the process-wide default proxy, so Dispose can put
    ''' it back.
    ''' </summary>
    Private ReadOnly oldProxy As IWebProxy = WebRequest.DefaultWebProxy
    Private ReadOnly dialogs As AnsweredDialogs

    Public Sub New()
        Directory.CreateDirectory(workDir)
        ' Form1 reads its warehouses from .\xmlCreate_warehouses.cfg at start.
        File.WriteAllText(Path.Combine(workDir, "xmlCreate_warehouses.cfg"), "<dsConfiguration />")
        ' The current directory is process-wide. It is set only after the warehouses file exists
        ' and before any Form1 is built.
        Environment.CurrentDirectory = workDir
        ' These writes go to the in-memory default settings object and are never saved, so
        ' Settings.Reload in Dispose drops them.
        Settings("WSUSERID") = "wsuser"
        Settings("WSPASSWORD") = "wspass"
        Settings("TRADERID") = "GR094000000"
        Settings("WLUSERID") = "wluser"
        Settings("WLPASSWORD") = "wlpass"
        PointServicesAt(StartServer(0, "main"))
        WebRequest.DefaultWebProxy = New WebProxy(Settings("XMLCreate_gr_gsis_www3_TimeService").ToString().Replace("icisnet/TimeService", ""))
        dialogs = New AnsweredDialogs()
    End Sub

    ''' <summary>
    ''' Servers are killed and awaited before the folder is deleted, so no process is still using
    ''' their data files. The current directory is moved back out of workDir before the delete.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        For Each p In servers
            p.Kill()
            p.WaitForExit()
        Next
        Settings.Reload()
        WebRequest.DefaultWebProxy = oldProxy
        Environment.CurrentDirectory = oldDir
        Directory.Delete(workDir, True)
    End Sub

    Private Shared ReadOnly Property Settings As ApplicationSettingsBase
        Get
            ' Reflection finds the type XMLCreate.My.MySettings in the assembly that holds
            ' MainCode and reads its shared Default property. Every setting read or written in
            ' this class goes through that one object.
            Return CType(GetType(MainCode).Assembly.GetType("XMLCreate.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        End Get
    End Property

    Private Shared Sub PointServicesAt(port As Integer, Optional timeOnly As Boolean = False)
        Dim root = "http://127.0.0.1:" & port & "/icisnet/"
        Settings("XMLCreate_gr_gsis_www3_TimeService") = root & "TimeService"
        ' With timeOnly, only the clock check moves to another server. Sending and retrieval stay
        ' on the main server, whose folder DataFile reads.
        If timeOnly Then Return
        Settings("XMLCreate_gr_gsis_www2_MessageProcessorService") = root & "MessageProcessorService"
        Settings("XMLCreate_gr_gsis_www21_MovementRetrievalService") = root & "MovementRetrievalService"
    End Sub

    ' The stand-in with its users and message types, in a folder of its own, its clock
    ' clockMinutes ahead; returns its port once it answers.
    Private Function StartServer(clockMinutes As Integer, name As String) As Integer
        ' The folder of the test assembly, where the seed files, CustomsServices.exe and the
        ' Transit and Ede sample folders are expected.
        Dim here = Path.GetDirectoryName(GetType(WebServiceTests).Assembly.Location)
        Dim data = Directory.CreateDirectory(Path.Combine(workDir, name)).FullName
        For Each f In {"users.xml", "messagetypes.txt"}
            ' File.Copy throws if the target exists, so each name can be used only once per test.
            File.Copy(Path.Combine(here, f), Path.Combine(data, f))
        Next
        ' Binding to port 0 lets the system pick a free port. The listener is stopped at once so
        ' the server can bind that port itself.
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        ' The arguments are port, quoted data folder and clock offset, for example: 5000
        ' "C:\tmp\xmlcreate-web-…\main" 0.
        Dim args = String.Format("{0} ""{1}"" {2}", port, data, clockMinutes)
        Dim exe = Path.Combine(here, "CustomsServices.exe")
        ' The Mono.Runtime type exists only under Mono. There the exe is launched through mono,
        ' with its quoted path placed before the arguments.
        Dim onMono = Type.GetType("Mono.Runtime") IsNot Nothing
        servers.Add(Process.Start(New ProcessStartInfo(If(onMono, "mono", exe), If(onMono, """" & exe & """ ", "") & args) With {.UseShellExecute = False}))
        ' Polls up to 100 times at 100 ms, about ten seconds, until a TCP connect succeeds. The
        ' probe connection is closed straight away.
        For i = 1 To 100
            Try
                Using c As New Sockets.TcpClient("127.0.0.1", port)
                End Using
                Return port
            Catch ex As Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        servers.Last().Kill()
        Throw New TimeoutException("stand-in did not start")
    End Function

    ''' <summary>
    ''' Reads only the "main" server's folder. It returns "" when the file was never written, which
    ''' is what the tests compare against when nothing should have been stored.
    ''' </summary>
    Private Function DataFile(name As String) As String
        Dim f = Path.Combine(workDir, "main", name)
        Return If(File.Exists(f), File.ReadAllText(f), "")
    End Function

    ''' <summary>
    ''' Each call builds, shows and disposes a fresh Form1. Controls.Find searches nested controls,
    ''' and Single throws unless exactly one control or list item matches.
    ''' </summary>
    Private Shared Sub Click(button As String, Optional messageType As String = "[IE515]")
        Using f As New Form1()
            f.Show()
            Dim types = CType(f.Controls.Find("edtMessageType", True).Single(), ComboBox)
            ' The prefix picks the item, so "[DX315]" selects the single entry whose text starts
            ' with "[DX315]".
            types.SelectedItem = types.Items.Cast(Of String)().Single(Function(t) t.StartsWith(messageType))
            ' PerformClick runs the handler synchronously, so its work has finished before the
            ' form is disposed.
            CType(f.Controls.Find(button, True).Single(), Button).PerformClick()
        End Using
    End Sub

    ' Form1's submit job: the file picked in the Open dialog is sent, and frmFeedBack tells the result.
    Private Sub Submit(xml As String)
        ' The path is set first so the same value serves both for writing the file and for the
        ' dialog's answer.
        dialogs.OpenPath = Path.Combine(workDir, "message.xml")
        File.WriteAllText(dialogs.OpenPath, xml)
        Click("bntSubmit")
    End Sub

    Private Sub Retrieve(lrn As String, messageType As String)
        dialogs.InputText = lrn
        Click("btnRetriveXML", messageType)
    End Sub

    <Theory>
    <InlineData("<DX315A><HEAHEA><RefNumHEA4>MF/2024/00021</RefNumHEA4></HEAHEA></DX315A>", "wlpass", "επιτυχής (ok)", "")>
    <InlineData("<DX315A><HEAHEA><RefNumHEA4>MF/2024/00022</RefNumHEA4></HEAHEA></DX315A>", "wrong", "Λαθος username /password", "")>
    <InlineData("<IC15A><HEAHEA><RefNumHEA4>IC/2024/00023</RefNumHEA4></HEAHEA></IC15A>", "wlpass", "Μη εγκυρος τυπος μηνύματος", "90 Message type IMP_IC15 is not accepted by this service")>
    Public Sub SubmittedMessageIsAcceptedOrRefusedWithItsErrors(xml As String, password As String, shown As String, processingError As String)
        ' Only the upload password varies per row; the other credentials keep the constructor's
        ' values.
        Settings("WLPASSWORD") = password
        Submit(xml)
        Assert.Contains(shown, dialogs.FeedbackText)
        Assert.Equal(processingError, String.Concat(dialogs.FeedbackErrors))
        ' A row shown as "(ok)" must leave an mrn= entry in the main server's messages.xml, and
        ' every other row must leave none.
        Assert.Equal(shown.EndsWith("(ok)"), DataFile("messages.xml").Contains("mrn="))
    End Sub

    <Fact>
    Public Sub FileOfNoKnownMessageTypeIsNotSent()
        Submit("<CC999A><HEAHEA><RefNumHEA4>XX/2024/00025</RefNumHEA4></HEAHEA></CC999A>")
        Assert.Equal({"Το αρχείο XML δεν ανήκει στους αποδεκτούς τύπους"}, dialogs.Messages)
        Assert.Equal("", DataFile("messages.xml"))
    End Sub

    <Fact>
    Public Sub ClockMoreThanAMinuteOffIsRefusedBeforeSending()
        ' A second server with its clock five minutes ahead answers only the time check.
        ' messages.xml on the main server must therefore stay empty.
        PointServicesAt(StartServer(5, "late"), timeOnly:=True)
        Submit("<DX315A><HEAHEA><RefNumHEA4>MF/2024/00024</RefNumHEA4></HEAHEA></DX315A>")
        Assert.Contains("Εχετε διαφορά στην ώρα", dialogs.FeedbackText)
        Assert.Equal("", DataFile("messages.xml"))
    End Sub

    <Theory>
    <InlineData("<CC515A><HEAHEA><RefNumHEA4>24GR1234EX0000017</RefNumHEA4></HEAHEA></CC515A>", "[IE515]", "24GR1234EX0000017")>
    <InlineData("<ns2:VA15A xmlns:ns2=""urn:va""><LocalReferenceNumber>VA24GR1234000031</LocalReferenceNumber></ns2:VA15A>", "[VA15]", "VA24GR1234000031")>
    <InlineData("<DX315A><HEAHEA><RefNumHEA4>MF/2024/00031</RefNumHEA4></HEAHEA></DX315A>", "[DX315]", "MF/2024/00031")>
    Public Sub RetrievingAnAcceptedLrnShowsItsMrn(xml As String, messageType As String, lrn As String)
        Submit(xml)
        ' Takes the first mrn="…" value; if there is no match, the group is "" and the length
        ' check fails.
        Dim mrn = Text.RegularExpressions.Regex.Match(DataFile("messages.xml"), "mrn=""(\w+)""").Groups(1).Value
        Assert.Equal(18, mrn.Length)
        Retrieve(lrn, messageType)
        Assert.Equal("MRN: " & mrn, dialogs.Messages.Last())
    End Sub

    ' With no MRN for the LRN, the rejection message's FUNERRER1 errors show in frm516.
    <Theory>
    <InlineData("[IE515]", "15 No IE515 message with this LRN was received")>
    <InlineData("[DX315]", "15 No DX315 message with this LRN was received")>
    Public Sub RetrievingAnUnknownLrnShowsTheRejectionErrors(messageType As String, shown As String)
        ' This LRN is never submitted, and each test starts the server on a fresh data folder.
        Retrieve("24GR1234EX0000099", messageType)
        Assert.Contains("NothingFound", dialogs.Messages.Single())
        Assert.Equal({shown}, dialogs.RejectionErrors)
    End Sub

    ' "Load file" saves the message into another folder and uploads it; the feedback form posts
    ' the file that was saved.
    <Theory>
    <InlineData("Transit", "t1.txt")>
    <InlineData("Ede", "ede_515a.txt")>
    Public Sub LoadedFileIsUploadedAndTheFeedbackPostCarriesIt(folder As String, file As String)
        ' The sample input ships beside the test assembly, under the folder named in the row.
        dialogs.OpenPath = Path.Combine(Path.GetDirectoryName(GetType(WebServiceTests).Assembly.Location), folder, file)
        ' The out folder is created here so the saved file lands apart from the opened one.
        dialogs.SavePath = Path.Combine(Directory.CreateDirectory(Path.Combine(workDir, "out")).FullName, "decl.xml")
        dialogs.PostFeedback = True
        Click("btnLoadEDEDisk")
        Assert.Contains("επιτυχής (ok)", dialogs.FeedbackText)
        Assert.Equal({"Να γινει upload ;"}, dialogs.Messages)
        Dim notes = XDocument.Parse(DataFile("feedback.xml")).Root.Element("post").Element("Notes").Value
        ' The whole RefNumHEA4 element of the saved file, tags included, must appear inside the
        ' posted notes.
        Assert.Contains(XDocument.Load(dialogs.SavePath).Root.Element("HEAHEA").Element("RefNumHEA4").ToString(), notes)
    End Sub

    <Fact>
    Public Sub FeedbackPostReachesTheStandInAndClosesTheForm()
        Dim ascii = Path.Combine(workDir, "manifest.txt")
        File.WriteAllText(ascii, "0100~MANIFEST LINE")
        Using f As New frmFeedBack()
            ' The ascii file path is the third Init argument; its line is expected back in the
            ' posted notes.
            f.Init("Rejected: no warehouse", Nothing, ascii, "")
            dialogs.PostFeedback = True
            Assert.Equal(DialogResult.OK, f.ShowDialog())
        End Using
        ' Single makes sure exactly one post was recorded.
        Dim posts = XDocument.Parse(DataFile("feedback.xml")).Root.Elements("post").Single()
        ' Matches the TRADERID value set in the constructor.
        Assert.Equal("GR094000000", posts.Attribute("CompanyVAT").Value)
        Assert.Contains("Rejected: no warehouse", posts.Element("Notes").Value)
        Assert.Contains("0100~MANIFEST LINE", posts.Element("Notes").Value)
    End Sub
End Class
