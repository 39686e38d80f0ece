' A T1 / T2L transit declaration file (recognised by its 0005 record) turned into its XML
' message through MainCode.LoadDiskDirectly: T1 gives IE015B (root CC015B), T2L gives TF015A.
' AnsweredDialogs types a temporary path into the save dialog, cancels the upload question and
' reads and closes the feedback window of a refused file.
Public Class TransitToXmlTests
    Inherits DiskFileTests

    <Fact>
    Public Sub T1FileGivesIE015B()
        Dim x = Convert("Transit", "t1.txt")
        Assert.Equal("CC015B", x.Name.LocalName)
        Assert.Equal("SENDER", x.Element("MesSenMES3").Value)
        Assert.Equal("1234", x.Element("MesRecMES6").Value)
        ' The message identifier is the first 14 characters of the reference number:
        ' 24GR1234T10000021 gives 24GR1234T10000.
        Assert.Equal("24GR1234T10000", x.Element("MesIdeMES19").Value)
        Dim head = x.Element("HEAHEA")
        Assert.Equal("24GR1234T10000021", head.Element("RefNumHEA4").Value)
        Assert.Equal("T1", head.Element("TypOfDecHEA24").Value)
        Assert.Equal("20240115", head.Element("DecDatHEA383").Value)
        Assert.Equal("1500.5", head.Element("TotGroMasHEA307").Value)
        ' The container indicator is 1, matching the item below that carries container
        ' CONT1234567.
        Assert.Equal("1", head.Element("ConIndHEA96").Value)
        Assert.Equal("GR123456789", x.Element("TRAPRIPC1").Element("TINPC159").Value)
        Assert.Equal("EXPORTER SA", x.Element("TRACONCO1").Element("NamCO17").Value)
        ' The consignor's TIN goes out as 123456789, while the principal's TIN above keeps its GR
        ' prefix.
        Assert.Equal("123456789", x.Element("TRACONCO1").Element("TINCO159").Value)
        Assert.Equal("KUNDE GMBH", x.Element("TRACONCE1").Element("NamCE17").Value)
        Assert.Equal("GR001234", x.Element("CUSOFFDEPEPT").Element("RefNumEPT1").Value)
        Assert.Equal("DE004455", x.Element("CUSOFFDESEST").Element("RefNumEST1").Value)
        Assert.Equal("20240120", x.Element("CUSOFFTRARNS").Element("ArrTimTRACUS085").Value)
        ' Both seals of the file are written under the one seals group that counts them.
        Assert.Equal("2", x.Element("SEAINFSLI").Element("SeaNumSLI2").Value)
        ' Each seal gets its own SEAIDSID, in the order the file gives them.
        Assert.Equal({"SEAL-001", "SEAL-002"}, x.Element("SEAINFSLI").Elements("SEAIDSID").Select(Function(s) s.Element("SeaIdeSID1").Value))
        Dim guarantee = x.Element("GUAGUA")
        Assert.Equal("1", guarantee.Element("GuaTypGUA1").Value)
        Assert.Equal("GRN-0001", guarantee.Element("GUAREFREF").Element("GuaRefNum400").Value)
        ' There is one VALLIMNONECLIM for each country the guarantee is not valid for, in file
        ' order, beside the single VALLIMECVLE flag.
        Assert.Equal({"CH", "NO"}, guarantee.Element("GUAREFREF").Elements("VALLIMNONECLIM").Select(Function(c) c.Element("NotValForOthConPLIM2").Value))
        Assert.Equal("1", guarantee.Element("GUAREFREF").Element("VALLIMECVLE").Element("NotValForECVLE1").Value)
        Dim item = x.Elements("GOOITEGDS").Single()
        Assert.Equal("MARKS 1 COMPUTERS", item.Element("GooDesGDS23").Value)
        ' The file gives 8471.30.00.00, and dropping the dots leaves ten digits.
        Assert.Equal("8471300000", item.Element("ComCodTarCodGDS10").Value)
        Assert.Equal("1400.25", item.Element("NetMasGDS48").Value)
        Assert.Equal("PREV-REF-7", item.Element("PREADMREFAR2").Element("PreDocRefAR26").Value)
        Assert.Equal("INV-1", item.Element("PRODOCDC2").Element("DocRefDC23").Value)
        Assert.Equal("DG0", item.Element("SPEMENMT2").Element("AddInfCodMT23").Value)
        Assert.Equal("CONT1234567", item.Element("CONNR2").Element("ConNumNR21").Value)
        Assert.Equal("2", item.Element("PACGS2").Element("NumOfPacGS24").Value)
        ' The upload question is asked exactly once in the whole run.
        Assert.Equal({"Να γινει upload ;"}, dialogs.Messages)
    End Sub

    <Fact>
    Public Sub T2LFileGivesTF015A()
        Dim x = Convert("Transit", "t2l.txt")
        Assert.Equal("TF015A", x.Name.LocalName)
        Assert.Equal("TF015A", x.Element("MesTypMES20").Value)
        Assert.Equal("24GR1234TL0000022", x.Element("HEAHEA").Element("RefNumHEA4").Value)
        ' The declaration type T2L appears in the header and again on the item below.
        Assert.Equal("T2L", x.Element("HEAHEA").Element("TypOfDecHEA24").Value)
        Assert.Equal("GR123456789", x.Element("TRADEC").Element("TINTDE1").Value)
        Assert.Equal("BROKER STREET 1", x.Element("TRADEC").Element("StrAndNumTDE1").Value)
        ' The declarant's address goes out with - as its city.
        Assert.Equal("-", x.Element("TRADEC").Element("CitTDE1").Value)
        Assert.Equal("EXPORTER SA", x.Element("TRACONCO1").Element("NamCO17").Value)
        Dim item = x.Elements("GOOITEGDS").Single()
        Assert.Equal("T2L", item.Element("DecTypGDS15").Value)
        Assert.Equal("MARKS 1 COMPUTERS", item.Element("GooDesGDS23").Value)
        Assert.Equal("PREV-REF-7", item.Element("PREADMREFAR2").Element("PreDocRefAR26").Value)
        Assert.Equal("INV-1", item.Element("PRODOCDC2").Element("DocRefDC23").Value)
    End Sub

    ' An eight-digit commodity code (the 0007 record's field 5) goes out whole.
    <Theory>
    <InlineData("t1.txt", "CC015B")>
    <InlineData("t2l.txt", "TF015A")>
    Public Sub EightDigitCommodityCodeIsSentWhole(file As String, root As String)
        Dim sample = Path.Combine(Path.GetDirectoryName(GetType(TransitToXmlTests).Assembly.Location), "Transit", file)
        ' The sample is copied into the temporary folder with its commodity code cut to eight
        ' digits, and Convert then reads it from that full path.
        IO.File.WriteAllText(Path.Combine(outDir, file), IO.File.ReadAllText(sample).Replace("~8471.30.00.00~", "~8471.30.00~"))
        Dim x = Convert(outDir, file)
        Assert.Equal(root, x.Name.LocalName)
        ' The code 8471.30.00 gives 84713000: the dots are dropped and no zeros are added to reach
        ' ten digits.
        Assert.Equal("84713000", x.Elements("GOOITEGDS").Single().Element("ComCodTarCodGDS10").Value)
    End Sub

    ' A party TIN stored without a country code is sent as stored.
    <Fact>
    Public Sub TinWithoutCountryIsSentWhole()
        Dim sample = Path.Combine(Path.GetDirectoryName(GetType(TransitToXmlTests).Assembly.Location), "Transit", "t1.txt")
        ' Both the GR-prefixed TIN with country GR and the DE-prefixed TIN with country DE are
        ' rewritten without their prefix and with an empty country field, and String.Replace
        ' changes every occurrence of each in the file.
        IO.File.WriteAllText(Path.Combine(outDir, "t1.txt"), IO.File.ReadAllText(sample).Replace("GR123456789~STREET 2~10432~ATHENS~GR", "123456789~STREET 2~10432~ATHENS~").Replace("DE999888777~STRASSE 3~80331~MUENCHEN~DE", "999888777~STRASSE 3~80331~MUENCHEN~"))
        Dim x = Convert(outDir, "t1.txt")
        Assert.Equal("123456789", x.Element("TRACONCO1").Element("TINCO159").Value)
        Assert.Equal("999888777", x.Element("TRACONCE1").Element("TINCE159").Value)
    End Sub

    ' The total number of items in the 0005 record is required: the loader refuses the file
    ' with the feedback window, and no XML is written.
    <Fact>
    Public Sub FileWithoutTotalItemsIsRefused()
        ' Convert returns Nothing because the refused file leaves no XML at the save path.
        Assert.Null(Convert("Transit", "t1_noitems.txt"))
        ' The feedback text names the loader method and, in Greek, the missing total.
        Assert.Contains("LoadT1FromDisk", dialogs.FeedbackText)
        Assert.Contains("συνολικο αριθμό ειδών", dialogs.FeedbackText)
    End Sub
End Class
