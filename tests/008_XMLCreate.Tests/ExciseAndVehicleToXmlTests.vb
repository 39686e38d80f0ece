' An excise declaration file (0108 record) becomes an EF15 message and a vehicle declaration
' file (0126 records) a VA15 message, through MainCode.LoadDiskDirectly. AnsweredDialogs types a
' temporary path into the save dialog, cancels the upload question and reads and closes the
' feedback window of a refused file.
Public Class ExciseAndVehicleToXmlTests
    Inherits DiskFileTests

    Private Shared Function E(parent As XElement, name As String) As XElement
        Return parent.Elements().Single(Function(x) x.Name.LocalName = name)
    End Function

    <Fact>
    Public Sub ExciseFileGivesEF15()
        Dim x = Convert("Excise", "efk.txt")
        Assert.Equal("EF15A", x.Name.LocalName)
        Dim head = E(x, "Header")
        Assert.Equal("SENDER", E(head, "MessageSender").Value)
        Assert.Equal("GR001234", E(head, "MessageRecipient").Value)
        Assert.Equal("EF24MSG0000001", E(head, "MessageIdentifier").Value)
        Dim body = E(x, "Body")
        Dim reg = E(body, "DeclarationOfExciseTaxesRegistration")
        Assert.Equal("111222333", E(E(reg, "SubmittingOperator"), "SubmittingOperatorIdentification").Value)
        Dim decl = E(reg, "ExciseTaxesDeclaration")
        Assert.Equal("EF24GR1234000001", E(decl, "LocalReferenceNumber").Value)
        Assert.Equal("2024-01-15", E(decl, "CalculationOfTaxesDate").Value)
        Assert.Equal("0", E(decl, "DocumentState").Value)
        Assert.Equal("1000.5", E(decl, "InvoiceAmount").Value)
        ' Field 15 (the vehicle) is filled and field 14 (its flag) empty.
        Assert.Equal("ABC1234", E(E(decl, "DeliveryDetails"), "TransportVehicleIdentificationNumber").Value)
        Assert.Equal("ELA0012340000", E(E(reg, "ExciseTaxesDeclarationConsignor"), "TaxOrVehicleWarehouseReference").Value)
        Assert.Equal("GR00001234567", E(E(reg, "ExciseTaxesObligee"), "ObligeeIdentification").Value)
        Dim consignee = E(reg, "ExciseTaxesDeclarationConsignee")
        Assert.Equal("987654321", E(consignee, "ConsigneeIdentification").Value)
        ' A warehouse consignee (type 3) lists each 0109 record with its own contact details.
        Assert.Equal({"1 ALPHA", "0 GAMMA"}, consignee.Elements().Where(Function(c) c.Name.LocalName = "ComplementaryConsignees").
                     Select(Function(c) E(c, "ExemptionBeneficiaryFlag").Value & " " & E(E(c, "ComplementaryConsigneesContactDetails"), "LastNames").Value))
        Dim row = E(reg, "ExciseTaxesRow")
        Assert.Equal("2204217900", E(row, "TaricCode").Value)
        Assert.Equal("MARKS 9", E(row, "SymbolNumbers").Value)
        Assert.Equal("RED WINE", E(row, "ProductDescription").Value)
        Assert.Equal("75", E(row, "TaxQuantity").Value)
        Assert.Equal("12.5", E(row, "ExciseTaxCompensation").Value)
        Assert.Equal("INV-9", E(E(row, "ReferenceDocuments"), "ReferenceDocumentNumber").Value)
        Assert.Equal("W200", E(E(row, "NationalProducts"), "NationalProductId").Value)
        Dim tax = E(row, "TaxComputation")
        Assert.Equal("30.75", E(tax, "AmountOfTaxes").Value)
        Assert.Equal("0.41", E(tax, "TaxRate").Value)
        Assert.Equal("EF01", E(tax, "NationalAccountingCode").Value)
        Assert.Equal({"Να γινει upload ;"}, dialogs.Messages)
    End Sub

    <Fact>
    Public Sub VehicleFileGivesVA15()
        Dim x = Convert("Excise", "dao.txt")
        Assert.Equal("VA15A", x.Name.LocalName)
        Assert.Equal("SENDER", E(E(x, "Header"), "MessageSender").Value)
        Dim reg = E(E(x, "Body"), "VehicleArrivalDeclarationRegistration")
        Dim arrival = E(reg, "VehicleArrival")
        Assert.Equal("VA24GR1234000002", E(arrival, "LocalReferenceNumber").Value)
        Assert.Equal("DE", E(arrival, "CountryOfOrigin").Value)
        Assert.Equal("15", E(arrival, "DurationInDays").Value)
        Assert.Equal("GR001234", E(arrival, "OfficeOfOrigin").Value)
        Assert.Equal("123456789", E(E(reg, "VehicleArrivalConsignor"), "TaxIdNumber").Value)
        Dim consignee = E(reg, "VehicleArrivalConsignee")
        Assert.Equal("GR001234", E(consignee, "OfficeOfResponsibility").Value)
        Assert.Equal("WH001", E(consignee, "VehicleTaxWarehouseReference").Value)
        Dim vehicles = reg.Elements().Where(Function(v) v.Name.LocalName = "VehicleDetails").ToList()
        Assert.Equal({"1", "3"}, vehicles.Select(Function(v) E(v, "CarKind").Value))
        Assert.Equal("WVWZZZ1JZXW000001", E(vehicles(0), "FrameNumber").Value)
        Assert.Equal("LIC-55", E(vehicles(0), "VehicleLicenceReference").Value)
    End Sub

    ' A vehicle kind that the loader does not know leaves the vehicle without a kind, which the
    ' vehicle table refuses: the feedback window opens and no XML is written.
    <Fact>
    Public Sub UnknownVehicleKindIsRefused()
        Assert.Null(Convert("Excise", "dao_unknownkind.txt"))
        Assert.Contains("CarKindKey", dialogs.FeedbackText)
    End Sub
End Class
