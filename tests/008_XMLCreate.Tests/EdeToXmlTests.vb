Imports XMLCreate

' Form1's main job, a declaration text file turned into its XML message: each file goes through
' MainCode.LoadDiskDirectly (the "load disk" job without the open dialog). The save dialog that
' frmDialog opens is answered here with a path in a temporary folder, and the XML written there
' is read back.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class EdeToXmlTests
    Implements IDisposable

    Private ReadOnly outDir As String = Path.Combine(Path.GetTempPath(), "xmlcreate-ede-" & Guid.NewGuid().ToString("N"))
    Private WithEvents answerer As New Timer With {.Interval = 100}
    Private saveAs As String
    Private feedback As String

    Public Sub New()
        Directory.CreateDirectory(outDir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
        Directory.Delete(outDir, True)
    End Sub

    ' Mono's save dialog ("Save As") gets the output path typed into its file-name box and Save
    ' clicked; the feedback window that a refused file opens is read and closed.
    Private Sub Answer(sender As Object, e As EventArgs) Handles answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If TypeOf f Is frmFeedBack Then
                feedback = f.Controls.Find("edtRejection", True)(0).Text
                f.Close()
            ElseIf f.Text = "Save As" Then
                f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".xml")).Text = saveAs
                f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
            End If
        Next
    End Sub

    Private Function Convert(file As String) As XDocument
        saveAs = Path.Combine(outDir, Path.ChangeExtension(file, ".xml"))
        answerer.Start()
        Try
            Call New MainCode().LoadDiskDirectly(Path.Combine(Path.GetDirectoryName(GetType(EdeToXmlTests).Assembly.Location), "Ede", file))
        Finally
            answerer.Stop()
        End Try
        Return If(IO.File.Exists(saveAs), XDocument.Load(saveAs), Nothing)
    End Function

    ' DocumentType 12 with procedure 10 gives EA15A, 12 with 40 gives IA15A; another type gives
    ' 515A for procedure 10 and ID15A for 40.
    <Theory>
    <InlineData("ede_515a.txt", "CC515A", "CC515A", "24GR1234EX0000017", "COMPUTERS", 2, "")>
    <InlineData("ede_ea15a.txt", "EA15A", "EA15A", "24GR1234EA0000018", "MARKS 1 COMPUTERS", 0, "150")>
    <InlineData("ede_ia15a.txt", "IA15A", "ID15A", "24GR1234IA0000019", "MARKS 1 COMPUTERS", 0, "150")>
    <InlineData("ede_id15a.txt", "ID15A", "ID15A", "24GR1234ID0000020", "MARKS 1 COMPUTERS", 2, "150")>
    Public Sub EachRouteWritesItsMessageFromTheFile(file As String, root As String, messageType As String, lrn As String,
                                                   goods As String, countries As Integer, tax As String)
        Dim x = Convert(file).Root
        Assert.Equal(root, x.Name.LocalName)
        Assert.Equal(messageType, x.Element("MesTypMES20").Value)
        Assert.Equal("SENDER", x.Element("MesSenMES3").Value)
        Assert.Equal(lrn, x.Element("HEAHEA").Element("RefNumHEA4").Value)
        Assert.Equal("20240115", x.Element("HEAHEA").Element("DecDatHEA383").Value)
        Assert.Equal("EXPORTER SA", x.Element("TRACONCO1").Element("NamCO17").Value)
        Assert.Equal("KUNDE GMBH", x.Element("TRACONCE1").Element("NamCE17").Value)
        Dim item = x.Elements("GOOITEGDS").Single()
        Assert.Equal("1", item.Element("IteNumGDS7").Value)
        Assert.Equal(goods, item.Element("GooDesGDS23").Value)
        Assert.Equal("90.25", item.Element("NetMasGDS48").Value)
        Assert.Equal("84713000", item.Element("COMCODGODITM").Element("ComNomCMD1").Value)
        Assert.Equal("INV-1", item.Element("PRODOCDC2").Element("DocRefDC23").Value)
        Assert.Equal("MARKS 1", item.Element("PACGS2").Element("MarNumOfPacGS21").Value)
        Assert.Equal(tax, String.Concat(item.Elements("CALTAXGOD").Select(Function(t) t.Element("AmoOfTaxTCL1").Value)))
        Assert.Equal(countries, x.Elements("ITI").Count())
        Assert.Equal("GR987654321", x.Element("TRAREP").Element("TINTRE1").Value)
    End Sub

    ' The declaration header record (3116) must reach field 59: a shorter one is refused by the
    ' loader with the feedback window, and no XML is written.
    <Fact>
    Public Sub FileWithTooShortRecordsIsRefused()
        Assert.Null(Convert("ede_short.txt"))
        Assert.Contains("LoadEDEFromDisk", feedback)
    End Sub
End Class
