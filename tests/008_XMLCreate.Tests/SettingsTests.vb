Imports System.Configuration
Imports XMLCreate

' The window's own jobs: the settings and the warehouse grid that Form1 saves ("save warehouse
' settings") and shows again on the next start, and the credentials and service addresses that
' frmSettings saves. Each test puts My.Settings back to its defaults afterwards.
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

    ' My.Settings of the program, read again from what Save wrote.
    Private Shared ReadOnly Property Settings As ApplicationSettingsBase
        Get
            Return CType(GetType(Form1).Assembly.GetType("XMLCreate.My.MySettings").GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
        End Get
    End Property

    Private Shared Function Box(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub SavedSettingsAndWarehouseRowsShowOnANewForm1()
        Using f As New Form1()
            f.Show()
            CType(Box(f, "TabControl1"), TabControl).SelectedIndex = 1
            Box(f, "edtDeclarationPlace").Text = "ΠΕΙΡΑΙΑΣ"
            Box(f, "edtInFolderPath").Text = "/data/in"
            Box(f, "edtOutFolderPath").Text = "/data/out"
            Box(f, "edtT2LSignature").Text = "Γ. ΠΑΠΑΔΟΠΟΥΛΟΣ"
            Box(f, "edtT2LDocument").Text = "T2L-7"
            Dim grid = CType(Box(f, "DataGridView1"), DataGridView)
            CType(grid.DataSource, DataSet).Tables(grid.DataMember).Rows.Add("0042", "A", New Date(2020, 5, 1), "1234")
            CType(Box(f, "btnSaveWHSettings"), Button).PerformClick()
            Assert.False(f.Visible)
        End Using
        Settings.Reload()
        Using f As New Form1()
            f.Show()
            Assert.Equal("ΠΕΙΡΑΙΑΣ", Box(f, "edtDeclarationPlace").Text)
            Assert.Equal("/data/in", Box(f, "edtInFolderPath").Text)
            Assert.Equal("/data/out", Box(f, "edtOutFolderPath").Text)
            Assert.False(CType(Box(f, "chkPrintOnSave"), CheckBox).Checked)
            Assert.Equal("Γ. ΠΑΠΑΔΟΠΟΥΛΟΣ", Box(f, "edtT2LSignature").Text)
            Assert.Equal("T2L-7", Box(f, "edtT2LDocument").Text)
            Dim grid = CType(Box(f, "DataGridView1"), DataGridView)
            Dim row = CType(grid.DataSource, DataSet).Tables(grid.DataMember).Rows.Cast(Of DataRow)().Single()
            Assert.Equal({"0042", "A", "1234"}, {CStr(row("WarehouseID")), CStr(row("WarehouseType")), CStr(row("WarehouseCustom"))})
            Assert.Equal(New Date(2020, 5, 1), CDate(row("WarehouseDate")))
            Assert.Equal("[IE515] ΕΔΕ Εξαγωγής", Box(f, "edtMessageType").Text)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SettingsWindowSavesWhatWasTyped()
        Dim typed = New Dictionary(Of String, String) From {
            {"edtwsUserID", "ws-user"}, {"edtwsPassword", "ws-secret"}, {"edtTraderID", "EL123456789"},
            {"edtwlUserID", "wl-user"}, {"edtWlPassword", "wl-secret"},
            {"edtMessageProcessUrl", "http://127.0.0.1:9/process"}, {"edtMessageRetrieveUrl", "http://127.0.0.1:9/retrieve"},
            {"edtTimeServiceURL", "http://127.0.0.1:9/time"}}
        Using f As New frmSettings()
            f.Show()
            For Each kv In typed
                Box(f, kv.Key).Text = kv.Value
            Next
            CType(Box(f, "btnOK"), Button).PerformClick()
        End Using
        Settings.Reload()
        Assert.Equal("ws-user", CStr(Settings("WSUSERID")))
        Assert.Equal("http://127.0.0.1:9/process", CStr(Settings("XMLCreate_gr_gsis_www2_MessageProcessorService")))
        Using f As New frmSettings()
            f.Show()
            For Each kv In typed
                Assert.Equal(kv.Value, Box(f, kv.Key).Text)
            Next
            f.Close()
        End Using
    End Sub
End Class
