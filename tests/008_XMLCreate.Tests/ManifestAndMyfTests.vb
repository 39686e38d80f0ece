Imports XMLCreate

' The two other kinds of file the "load disk" job takes: a cargo manifest (its 0100 record) becomes
' a DX315A message through MainCode.LoadDiskDirectly, and a monthly customer/supplier summary
' (first line actor_afm=...) becomes the GSIS packages through MainCode.LoadMYFSalesDisk. The
' warehouse question is answered by the test, the save dialog and the upload question by
' DiskFileTests.
Public Class ManifestAndMyfTests
    Inherits DiskFileTests

    ' Message header, manifest header (field 29 the manifest number) and three goods lines, the
    ' second in containers (CN).
    Private Const Manifest As String =
        "0001~1~1~1~20240115~1030~SENDERCO~1234" & vbCrLf &
        "0100~1~1~20240115~10~VESSEL ONE~CARRIER LINE~GR~IT~GENOVA~PIRAEUS~20240116~3~15~1500~1~094000000~~~~~~~~~~~~~MF/2024/00017" & vbCrLf &
        "0101~1~1~1~BL-001~N380~INV-9~CONT1234567~PK~10~MACHINE PARTS~1000.5~C~~~24GR0000000000ENS1~1" & vbCrLf &
        "0101~1~2~1~BL-002~~~~CN~2~EMPTY CONTAINERS~300~C" & vbCrLf &
        "0101~1~3~2~BL-003~~~~CT~3~SPARE TYRES~200~T"

    <Fact>
    Public Sub ManifestBecomesDX315AWithoutItsContainerLine()
        ' The manifest is written into the temporary folder, and Convert is given that full path
        ' in place of a test data folder, since Path.Combine keeps the last rooted part.
        IO.File.WriteAllText(Path.Combine(outDir, "manifest.txt"), Manifest)
        ' This answers the warehouse question the loader asks, and the answer comes back as the
        ' temporary storage warehouse in TEMPSTOR below.
        dialogs.InputText = "12345678901"
        Dim x = Convert(outDir, "manifest.txt")
        Assert.Equal("DX315A", x.Name.LocalName)
        Assert.Equal("SENDERCO", x.Element("MesSenMES3").Value)
        Assert.Equal("GR001234", x.Element("MesRecMES6").Value)
        ' The message identifier is the manifest number from 0100 field 29 with its slashes
        ' removed: MF/2024/00017 gives MF202400017.
        Assert.Equal("MF202400017", x.Element("MesIdeMES19").Value)
        Dim head = x.Element("HEAHEA")
        Assert.Equal("MF/2024/00017", head.Element("RefNumHEA4").Value)
        Assert.Equal("GENOVA", head.Element("PlaLoaGOOITE334").Value)
        Assert.Equal("PIRAEUS", head.Element("PlaUnlGOOITE334").Value)
        ' The date and time of the message header record (0001 fields 4 and 5) are joined:
        ' 20240115 and 1030 give 202401151030.
        Assert.Equal("202401151030", head.Element("DecDatTimHEA114").Value)
        ' The item total stays 3 although only two goods items are written below.
        Assert.Equal("3", head.Element("TotNumOfIteHEA305").Value)
        Assert.Equal("CARRIER LINE", x.Element("MEAOFTRAN").Element("IdeOfMeaOfTra2").Value)
        Assert.Equal("12345678901", x.Element("TEMPSTOR").Element("WarIdeNEWTEMSTO7").Value)
        Assert.Equal("GR001234", x.Element("CUSOFF").Element("RefNumCUSOFF2077").Value)

        Dim items = x.Elements("GOOITEGDS").ToList()
        ' The CN line (empty containers) is left out and the remaining lines are numbered again
        ' from 1, so the third file line, with 3 in field 2, becomes item 2.
        Assert.Equal({"MACHINE PARTS", "SPARE TYRES"}, items.Select(Function(i) i.Element("GooDesGDS23").Value))
        Assert.Equal({"1", "2"}, items.Select(Function(i) i.Element("IteNumGDS7").Value))
        Assert.Equal({"PK", "CT"}, items.Select(Function(i) i.Element("PACGS2").Element("KinOfPacGS23").Value))
        ' The N380 document type of the first goods line goes out as N740.
        Assert.Equal("N740", items(0).Element("PRODOCDC2").Element("DocTypDC21").Value)
        Assert.Equal("24GR0000000000ENS1", items(0).Element("GICUSDATREF").Element("MRNGi111").Value)
        Assert.Equal("CONT1234567", items(0).Element("CONNR2").Element("ConNumNR21").Value)
        ' The tyres line, whose field 12 is T where the other lines have C, carries special
        ' mention code 90900.
        Assert.Equal("90900", items(1).Element("SPEMENMT2").Element("AddInfCodMT23").Value)
        Assert.Equal({"Να γινει upload ;"}, dialogs.Messages)
    End Sub

    ' A goods line of 1500 packages gives its count as plain digits.
    <Fact>
    Public Sub ManifestPackageCountHasNoGroupSeparator()
        ' Only the first goods line contains ~PK~10~, so only its count becomes 1500, and the
        ' first GOOITEGDS read below is that line.
        IO.File.WriteAllText(Path.Combine(outDir, "manifest.txt"), Manifest.Replace("~PK~10~", "~PK~1500~"))
        dialogs.InputText = "12345678901"
        Dim x = Convert(outDir, "manifest.txt")
        Assert.Equal("1500", x.Element("GOOITEGDS").Element("PACGS2").Element("NumOfPacGS24").Value)
    End Sub

    ' Header, then type;VAT;kind;name;yyMMdd;invoices;amount;tax with Greek decimals. VAT 999999999
    ' rows are cash-register sales (issued) and other expenses (received).
    Private Const Myf As String =
        "actor_afm=""094000000"" month=""1"" year=""2024"" branch=""0""" & vbCrLf &
        "1;094000001;1;ALPHA SA;240131;3;1.234,50;296,28" & vbCrLf &
        "1;094000002;2;BETA OE;240131;1;100,00;24,00" & vbCrLf &
        "2;094000003;3;GAMMA EPE;240130;2;500,00;120,00" & vbCrLf &
        "2;094000004;4;DELTA;240129;1;50,00;12,00" & vbCrLf &
        "1;999999999;1;RETAIL;240115;10;200,00;48,00" & vbCrLf &
        "1;999999999;1;RETAIL;240131;5;100,00;24,00" & vbCrLf &
        "2;999999999;3;OTHER;240120;4;80,00;19,20"

    <Fact>
    Public Sub MyfTotalsSplitIntoRevenuesExpensesCashRegistersAndOtherExpenses()
        Dim file = Path.Combine(outDir, "myf.txt")
        IO.File.WriteAllText(file, Myf)
        ' LoadMYFSalesDisk is called directly with the file and the name myf.xml, and the save
        ' dialog is still answered with the same path in the temporary folder.
        dialogs.SavePath = Path.Combine(outDir, "myf.xml")
        Call New MainCode().LoadMYFSalesDisk(file, "myf.xml")

        Dim package = XDocument.Load(dialogs.SavePath).Root.Element("package")
        Assert.Equal("094000000", package.Attribute("actor_afm").Value)
        Assert.Equal("2024", package.Attribute("year").Value)
        ' Branch 0 in the header leaves the package without a branch attribute.
        Assert.Null(package.Attribute("branch"))
        ' This joins every child value in document order, so each comparison below checks the
        ' order of the child elements as well as their values.
        Dim line = Function(e As XElement) String.Join("|", e.Elements().Select(Function(c) c.Value))
        Assert.Equal("replace", package.Element("groupedRevenues").Attribute("action").Value)
        ' Kind 1 gives normal and kind 2 gives credit. The amount 1.234,50 loses its group
        ' separator and keeps its decimal comma as 1234,50, and 240131 is written 2024-01-31.
        Assert.Equal({"094000001|1234,50|296,28|3|normal|2024-01-31", "094000002|100,00|24,00|1|credit|2024-01-31"},
                     package.Element("groupedRevenues").Elements("revenue").Select(line))
        ' Expenses take kinds 3 and 4 as normal and credit, and each carries a trailing 0 that the
        ' revenues lack.
        Assert.Equal({"094000003|500,00|120,00|2|normal|2024-01-30|0", "094000004|50,00|12,00|1|credit|2024-01-29|0"},
                     package.Element("groupedExpenses").Elements("expense").Select(line))
        Dim cash = package.Element("groupedCashRegisters").Element("cashregister")
        ' The two issued 999999999 rows are added together: 200,00 and 100,00 give 300,00, and
        ' 48,00 and 24,00 give 72,00, under the later date 2024-01-31.
        Assert.Equal({"300,00", "72,00", "2024-01-31"}, {"amount", "tax", "date"}.Select(Function(n) cash.Element(n).Value))
        Assert.Equal("80,00|19,20|2024-01-20", line(package.Element("otherExpenses")))
    End Sub
End Class
