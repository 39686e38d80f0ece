Imports System.Configuration
Imports XMLCreate

' The window's own jobs: the settings that frmSettings and Form1 save and that a new start of the
' program shows again, and the warehouses typed into Form1's grid, which Form1 shows again and
' MainCode looks up.
Public Class SettingsTests
    Implements IDisposable

    Private ReadOnly workDir As String = Path.Combine(Path.GetTempPath(), "xmlcreate-settings-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldDir As String = Environment.CurrentDirectory

    Public Sub New()
        ' Form1 keeps the warehouses in .\xmlCreate_warehouses.cfg under the working directory.
        Directory.CreateDirectory(workDir)
        Environment.CurrentDirectory = workDir
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Settings.Reset()
        Environment.CurrentDirectory = oldDir
        Directory.Delete(workDir, True)
    End Sub

    ' My.Settings of the program in this process, which Form1's save button saves.
    Private Shared ReadOnly Property Settings As ApplicationSettingsBase
        Get
            Return CType(GetType(Form1).Assembly.GetType("XMLCreate.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        End Get
    End Property

    Private Shared Function Box(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    ' What the user types into frmSettings and Form1, by box.
    Private Shared ReadOnly Typed As New Dictionary(Of String, String) From {
        {"edtwsUserID", "ws-user"}, {"edtwsPassword", "ws-secret"}, {"edtTraderID", "EL123456789"},
        {"edtwlUserID", "wl-user"}, {"edtWlPassword", "wl-secret"},
        {"edtMessageProcessUrl", "http://127.0.0.1:9/process"}, {"edtMessageRetrieveUrl", "http://127.0.0.1:9/retrieve"},
        {"edtTimeServiceURL", "http://127.0.0.1:9/time"},
        {"edtDeclarationPlace", "ΠΕΙΡΑΙΑΣ"}, {"edtInFolderPath", "/data/in"}, {"edtOutFolderPath", "/data/out"},
        {"edtT2LSignature", "Γ. ΠΑΠΑΔΟΠΟΥΛΟΣ"}, {"edtT2LDocument", "T2L-7"}, {"chkPrintOnSave", "True"}}

    ' Starts XMLCreate.exe from its Main, with its own config file, in an application domain of its
    ' own: a new start of the program. Once Form1 shows, the settings window is opened with Form1's
    ' button and both windows are read (Seen); on the first start Typed is typed in and each window
    ' saved, on a later one both are closed.
    Private Function StartProgram(first As Boolean) As Dictionary(Of String, String)
        Dim here = Path.GetDirectoryName(GetType(SettingsTests).Assembly.Location)
        Dim program = AppDomain.CreateDomain("XMLCreate", Nothing, New AppDomainSetup With {
            .ApplicationBase = here, .ConfigurationFile = Path.Combine(here, "XMLCreate.exe.config")})
        Try
            program.SetData("first", first)
            program.DoCallBack(AddressOf AnswerWhenIdle)
            program.ExecuteAssembly(Path.Combine(here, "XMLCreate.exe"))
            Return CType(program.GetData("seen"), Dictionary(Of String, String))
        Finally
            AppDomain.Unload(program)
        End Try
    End Function

    Private Shared ReadOnly Seen As New Dictionary(Of String, String)
    Private Shared settingsOpened As Boolean

    Private Shared Sub AnswerWhenIdle()
        AddHandler Application.Idle, AddressOf Answer
    End Sub

    Private Shared Sub Answer(sender As Object, e As EventArgs)
        Dim main = Application.OpenForms("Form1")
        If Application.OpenForms("frmSettings") IsNot Nothing Then
            Fill(Application.OpenForms("frmSettings"), "btnOK")
        ElseIf main IsNot Nothing AndAlso Not settingsOpened Then
            settingsOpened = True
            CType(Box(main, "TabControl1"), TabControl).SelectedIndex = 1
            CType(Box(main, "btnSettings"), Button).PerformClick()
            Fill(main, "btnSaveWHSettings")
        End If
    End Sub

    Private Shared Sub Fill(f As Form, saveButton As String)
        Dim first = CBool(AppDomain.CurrentDomain.GetData("first"))
        For Each c In Typed.Keys.SelectMany(Function(name) f.Controls.Find(name, True))
            Dim check = TryCast(c, CheckBox)
            Seen(c.Name) = If(check Is Nothing, c.Text, check.Checked.ToString())
            If first AndAlso check Is Nothing Then c.Text = Typed(c.Name)
            If first AndAlso check IsNot Nothing Then check.Checked = True
        Next
        AppDomain.CurrentDomain.SetData("seen", Seen)
        If first Then CType(Box(f, saveButton), Button).PerformClick() Else f.Close()
    End Sub

    ' The user's typing of a row into the grid: each cell of the new row clicked and typed into,
    ' the last one left.
    Private Shared Sub TypeRow(grid As DataGridView, ParamArray values As String())
        Dim row = grid.NewRowIndex
        For i = 0 To values.Length - 1
            grid.CurrentCell = grid(i, row)
            grid.BeginEdit(True)
            grid.EditingControl.Text = values(i)
        Next
        grid.EndEdit()
    End Sub

    ' Two warehouses typed into Form1's grid and saved show on the next Form1, and Form1's load
    ' job finds them: an excise file with no header line takes the office and type of the warehouse
    ' its licence names.
    <Fact>
    Public Sub WarehousesTypedIntoTheGridAreSavedAndFound()
        Using f As New Form1()
            f.Show()
            CType(Box(f, "TabControl1"), TabControl).SelectedIndex = 1
            Dim grid = CType(Box(f, "DataGridView1"), DataGridView)
            TypeRow(grid, "0042", "A", "2020-05-01", "1234")
            TypeRow(grid, "0077", "B", "2021-06-02", "5678")
            TypeRow(grid, "") ' a click into the new row, left empty: no warehouse
            CType(Box(f, "btnSaveWHSettings"), Button).PerformClick()
        End Using
        ' The excise sample without its header line, its 0108 record naming licence 0077.
        Dim here = Path.GetDirectoryName(GetType(SettingsTests).Assembly.Location)
        File.WriteAllLines("efk.txt", File.ReadAllLines(Path.Combine(here, "Excise", "efk.txt")).Skip(1).Select(
            Function(line) If(line.StartsWith("0108~"), String.Join("~", line.Split("~"c).Select(Function(v, i) If(i = 57, "0077", v))), line)))
        Using f As New Form1(), dialogs As New AnsweredDialogs With {
            .MessageButton = "Cancel", .OpenPath = Path.GetFullPath("efk.txt"), .SavePath = Path.GetFullPath("efk.xml"), .InputText = "GR00001234567"}
            f.Show()
            Dim grid = CType(Box(f, "DataGridView1"), DataGridView)
            Assert.Equal({"0042 A 2020-05-01 1234", "0077 B 2021-06-02 5678"}, grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(
                Function(r) String.Join(" ", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(TypeOf c.Value Is Date, CDate(c.Value).ToString("yyyy-MM-dd"), Convert.ToString(c.Value))))))
            CType(Box(f, "btnLoadEDEDisk"), Button).PerformClick()
            f.Close()
        End Using
        Assert.Equal("ELB0056780077", XDocument.Load("efk.xml").Descendants().Single(Function(x) x.Name.LocalName = "TaxOrVehicleWarehouseReference").Value)
    End Sub

    ' On a first start, before any warehouse is saved, Form1 offers retrieve's message types.
    <Fact>
    Public Sub MessageTypesAreOfferedBeforeAnyWarehouseIsSaved()
        Using f As New Form1()
            f.Show()
            Dim types = CType(Box(f, "edtMessageType"), ComboBox)
            Assert.Equal(9, types.Items.Count)
            Assert.Equal("[IE515] ΕΔΕ Εξαγωγής", types.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SavedSettingsShowAfterARestart()
        Dim oldData = Environment.GetEnvironmentVariable("XDG_DATA_HOME")
        ' The user settings go under XDG_DATA_HOME: here the test's folder.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", workDir)
        Try
            Dim firstStart = StartProgram(True)
            Assert.Equal("http://127.0.0.1:8015/icisnet/MessageProcessorService", firstStart("edtMessageProcessUrl"))
            Assert.Equal("http://127.0.0.1:8015/icisnet/MovementRetrievalService", firstStart("edtMessageRetrieveUrl"))
            Assert.Equal("http://127.0.0.1:8015/icisnet/TimeService", firstStart("edtTimeServiceURL"))
            Assert.Equal("", firstStart("edtwsUserID"))
            Assert.Equal(Typed, StartProgram(False))
        Finally
            Environment.SetEnvironmentVariable("XDG_DATA_HOME", oldData)
        End Try
    End Sub
End Class
