' Form1's main job, a declaration text file turned into its XML message: each file goes through
' MainCode.LoadDiskDirectly (the "load disk" job without the open dialog). The save dialog that
' frmDialog opens is answered with a path in a temporary folder, and the XML written there is
' read back (DiskFileTests). Each route then asks the upload question, declined here.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class EdeToXmlTests
    Inherits DiskFileTests

    ' DocumentType 12 with procedure 10 gives EA15A, 12 with 40 gives IA15A; another type gives
    ' 515A for procedure 10 and ID15A for 40. The 515A and ID15A files give their item its own
    ' exporter (consignor special mention 00200), whose country the loader leaves unset.
    <Theory>
    <InlineData("ede_515a.txt", "CC515A", "GR111222333 GR", "24GR1234EX0000017", "COMPUTERS", 2, "")>
    <InlineData("ede_ea15a.txt", "EA15A", "", "24GR1234EA0000018", "MARKS 1 COMPUTERS", 0, "150")>
    <InlineData("ede_ia15a.txt", "IA15A", "", "24GR1234IA0000019", "MARKS 1 COMPUTERS", 0, "150")>
    <InlineData("ede_id15a.txt", "ID15A", "GR111222333 GR", "24GR1234ID0000020", "MARKS 1 COMPUTERS", 2, "150")>
    Public Sub EachRouteWritesItsMessageFromTheFile(file As String, root As String, itemExporter As String, lrn As String,
                                                   goods As String, countries As Integer, tax As String)
        Dim x = Convert("Ede", file)
        Assert.Equal(root, x.Name.LocalName)
        Assert.Equal(root, x.Element("MesTypMES20").Value)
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
        Assert.Equal("2", item.Element("PACGS2").Element("NumOfPacGS24").Value)
        Assert.Equal(itemExporter, String.Concat(item.Elements("TRACONCO2").Select(Function(e) e.Element("TINCO259").Value & " " & e.Element("CouCO225").Value)))
        Assert.Equal(tax, String.Concat(item.Elements("CALTAXGOD").Select(Function(t) t.Element("AmoOfTaxTCL1").Value)))
        Assert.Equal(countries, x.Elements("ITI").Count())
        Assert.Equal("GR987654321", x.Element("TRAREP").Element("TINTRE1").Value)
        Assert.Equal({"Να γινει upload ;"}, dialogs.Messages)
    End Sub

    ' A product (3122 record) of an item without a national procedure code (3118 fields 22-23)
    ' goes out with the item, under the saving warehouse of 3118 fields 27-30.
    <Fact>
    Public Sub ProductOfAnItemWithoutNationalProcedureIsSent()
        Dim sample = Path.Combine(Path.GetDirectoryName(GetType(EdeToXmlTests).Assembly.Location), "Ede", "ede_515a.txt")
        Dim warehouse = {"20200501", "1234", "42", "A"}
        IO.File.WriteAllLines(Path.Combine(outDir, "ede.txt"), IO.File.ReadAllLines(sample).Select(
            Function(line) If(line.StartsWith("3118~"), String.Join("~", line.Split("~"c).Select(Function(v, i) If(i >= 27 AndAlso i <= 30, warehouse(i - 27), v))), line)).
            Concat({"3122~~1~1~W200~5"}))
        Dim product = Convert(outDir, "ede.txt").Element("GOOITEGDS").Element("NATPRO")
        Assert.Equal("W200", product.Element("ProIdNP1017").Value)
        Assert.Equal("20GR00001234CWA00042", product.Element("WarNumNP1016").Value)
    End Sub

    ' The declaration header record (3116) must reach field 59: a shorter one is refused by the
    ' loader with the feedback window, and no XML is written.
    <Fact>
    Public Sub FileWithTooShortRecordsIsRefused()
        Assert.Null(Convert("Ede", "ede_short.txt"))
        Assert.Contains("LoadEDEFromDisk", dialogs.FeedbackText)
        Assert.Empty(dialogs.Messages)
    End Sub
End Class
