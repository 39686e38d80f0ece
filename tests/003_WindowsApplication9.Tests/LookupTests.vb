Imports WindowsApplication9

' Looks VAT numbers up through the real form and its button, against the GsisRegistry stand-in
' (needs stubs/GsisRegistry/setup.sh run once: www1.gsis.gr -> 127.0.0.1 and its certificate trusted).
Public Class LookupTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own server process and form.
    ''' </summary>
    Private ReadOnly server As Process
    Private ReadOnly form As New frmGetGsisData()

    Public Sub New()
        Dim dir = Path.GetDirectoryName(GetType(LookupTests).Assembly.Location)
        server = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(dir, "GsisRegistry.exe") & """ https://www1.gsis.gr/wsgsis/RgWsBasStoixN/ """ & Path.Combine(dir, "registry.xml") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        ' GsisRegistry prints this after listener.Start(), so reading it waits until requests can
        ' be answered.
        Assert.StartsWith("GsisRegistry listening", server.StandardOutput.ReadLine())
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        server.Kill()
        server.WaitForExit()
    End Sub

    Private Function Box(name As String) As String
        ' Controls(name) searches only the form's direct children and gives Nothing for an unknown
        ' name.
        Return form.Controls(name).Text
    End Function

    Private Sub LookUp(afm As String)
        form.Controls("edtVAT").Text = afm
        DirectCast(form.Controls("btnGetData"), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub KnownNumberFillsTheBoxesWithItsRecord()
        ' Check digit: 9x256+9x128+6x64+4x32+5x16+3x8+8x4+7x2 = 4118, and 4118 mod 11 = 4, the
        ' last digit.
        LookUp("996453874")
        Assert.Equal("", Box("lblErrorDesc"))
        Assert.Equal("ΓΕΩΡΓΙΟΥ ΜΑΡΙΑ", Box("edtName"))
        Assert.Equal("", Box("edtDiscreetTitle"))
        Assert.Equal("4211", Box("edtDoyCode"))
        Assert.Equal("Α' ΘΕΣΣΑΛΟΝΙΚΗΣ", Box("edtDoyName"))
        Assert.Equal("ΥΠΗΡΕΣΙΕΣ ΛΟΓΙΣΤΙΚΗΣ", Box("edtProfession"))
        Assert.Equal("ΤΣΙΜΙΣΚΗ", Box("edtAddressStreet"))
        Assert.Equal("112", Box("edtAddressNo"))
        Assert.Equal("54622", Box("edtPostalCode"))
        Assert.Equal("2310987654", Box("edtPhone"))
        Assert.Equal("", Box("edtFax"))
        Assert.Equal(New Date(2005, 9, 1).ToString(), Box("edtStartDate"))
        Assert.Equal(New Date(2019, 12, 31).ToString(), Box("edtEndDate"))
    End Sub

    <Fact>
    Public Sub UnknownNumberShowsTheErrorAndClearsTheBoxes()
        ' Filling the boxes first shows that the next lookup clears them, rather than leaving them
        ' empty.
        LookUp("996453874")
        LookUp("800123456")
        Assert.Contains("800123456", Box("lblErrorDesc"))
        For Each name In {"edtName", "edtDiscreetTitle", "edtDoyCode", "edtDoyName", "edtProfession", "edtAddressStreet",
                          "edtAddressNo", "edtPostalCode", "edtPhone", "edtFax", "edtStartDate", "edtEndDate"}
            Assert.Equal("", Box(name))
        Next
    End Sub
End Class
