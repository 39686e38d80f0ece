' Converts a docDAO dataset into a new docVA15 dataset for a vehicle arrival declaration.
' ConvertDAOToDocVA15 reads only the first DAO_Operation row as the header and fills the Header,
' registration, VehicleArrival, consignor and consignee rows from it. The arrival, consignor and
' consignee rows all hang off the single registration row. It then adds one VehicleDetails row per
' current cargo row, each with VehicleInventory child rows taken from that cargo's inventory rows.
Imports System.Security
Imports System.CodeDom.Compiler
Imports Microsoft.VisualBasic.Strings
Imports Microsoft.VisualBasic.Information

Partial Public Class MainCode

    ''' <summary>
    ''' Requires doc.DAO_Operation to hold at least one row, because index 0 is read with no check.
    ''' The caller gets a fresh dataset and doc is only read. Values copied through the string
    ''' indexer pass DBNull through unchanged. Typed properties such as AcceptDate or
    ''' FirstAllowanceDate are read only after an IsEmpty check on the same column, since typed
    ''' getters throw on DBNull.
    ''' </summary>
    Private Function ConvertDAOToDocVA15(ByVal doc As docDAO) As docVA15
        Dim doca As docVA15 = New docVA15
        Dim conOperator As docVA15.SubmittingOperatorRow = doca.SubmittingOperator.NewSubmittingOperatorRow
        ' The submitting operator row is added with no columns set.
        doca.SubmittingOperator.AddSubmittingOperatorRow(conOperator)

        Dim header As docDAO.DAO_OperationRow = doc.DAO_Operation(0)
        Dim row As docVA15.ConsignorContactDetailsRow
        Dim crow As docVA15.ContactDetailsRow
        Dim dr As docVA15.VehicleDetailsRow
        Dim hr As docVA15.HeaderRow = doca.Header.NewHeaderRow
        Dim hr3 As docVA15.VehicleArrivalDeclarationRegistrationRow
        Dim ro As docDAO.DAO_CargoesRow
        Dim i As Integer
        Dim j As Integer

        'Header
        hr.TimeOfPreparation = System.DateTime.Now.ToString("HH:mm:ss")
        ' Time and date come from two separate reads of DateTime.Now, formatted "HH:mm:ss" and
        ' "yyyy-MM-dd".
        hr.DateOfPreparation = System.DateTime.Now.ToString("yyyy-MM-dd")

        ' A new Random is created on each call, seeded from the system clock.
        Dim generator As New Random
        Dim randomValue As Object
        randomValue = generator.NextDouble
        ' Uses the last 14 characters of the random fraction written with 15 decimals. For example,
        ' "0.123456789012345" gives "23456789012345".
        Dim randomText As String = CDbl(randomValue).ToString("0.000000000000000")
        hr.MessageIdentifier = randomText.Substring(randomText.Length - 14)

        hr.MessageSender = header.MsgSender
        hr.MessageRecipient = header.MsgReceiver

        'Header
        doca.Header.AddHeaderRow(hr)

        'Registration
        hr3 = doca.VehicleArrivalDeclarationRegistration.NewVehicleArrivalDeclarationRegistrationRow
        ' hr3 is the shared parent row. The arrival, consignor and consignee rows below each set
        ' their VehicleArrivalDeclarationRegistrationRow to it.
        hr3.DAOID = header.DAOID
        doca.VehicleArrivalDeclarationRegistration.AddVehicleArrivalDeclarationRegistrationRow(hr3)

        Dim ha As docVA15.VehicleArrivalRow = doca.VehicleArrival.NewVehicleArrivalRow

        ha("CountryOfOrigin") = header("CountryOfOrigin")
        ha.DAOID = header.DAOID
        ha.VehicleArrivalDeclarationRegistrationRow = hr3

        ' Days goes through ToInteger and is then stored as text.
        ha("DurationInDays") = ToInteger(header("Days")).ToString()

        ha("FallbackDocumentReference") = header("ManualEntryReference")

        ' The flag is "1" when ManualEntryReference has a value and "0" otherwise.
        ha.Fallbackflag = Convert.ToString(IIf(IsEmpty(header("ManualEntryReference")), "0", "1"))

        ' This raw copy stays only when ManualEntryOffice is empty, because the block below
        ' overwrites it in every other case.
        ha("FallbackOffice") = header("ManualEntryOffice")
        ha("LocalReferenceNumber") = header("LRN")

        ' A code that is four characters long after trimming gets "GR00" in front, so "1234"
        ' becomes "GR001234". Longer or shorter codes are copied as they are. The same rule is
        ' used for MsgReceiver and DispatchOffice.
        If Not IsEmpty(header("ManualEntryOffice")) Then
            If ToString(header("ManualEntryOffice")).Trim.Length = 4 Then
                ha("FallbackOffice") = "GR00" + Convert.ToString(header("ManualEntryOffice"))
            Else
                ha("FallbackOffice") = Convert.ToString(header("ManualEntryOffice"))
            End If
        End If

        ' OfficeOfOrigin comes from the same MsgReceiver value that filled hr.MessageRecipient.
        If Not IsEmpty(header("MsgReceiver")) Then
            If ToString(header("MsgReceiver")).Trim.Length = 4 Then
                ha("OfficeOfOrigin") = "GR00" + Convert.ToString(header("MsgReceiver"))
            Else
                ha("OfficeOfOrigin") = Convert.ToString(header("MsgReceiver"))
            End If
        End If

        If Not IsEmpty(header("AcceptDate")) Then
            ' This date uses "yyyyMMdd" with no dashes, unlike DateOfPreparation and
            ' FirstAllowanceDate.
            ha.RegistrationDate = header.AcceptDate.ToString("yyyyMMdd")
        End If

        ha("TransportVehicleCountry") = header("DepartureVesselFlag")
        ha("TransportVehicleRegistrationPlate") = header("DepartureVesselName")
        ' VehicleMovementMeans defaults to "1" when no TransportType is given.
        If IsEmpty(header("TransportType")) Then
            ha("VehicleMovementMeans") = "1"
        Else
            ha("VehicleMovementMeans") = header("TransportType")
        End If
        '*************************************
        doca.VehicleArrival.AddVehicleArrivalRow(ha)
        '*************************************

        'ConsignorContactDetails
        Dim hr4 As docVA15.VehicleArrivalConsignorRow = doca.VehicleArrivalConsignor.NewVehicleArrivalConsignorRow
        hr4.DAOID = header.DAOID

        ' ConsignorTINFlag "2" maps to identification type "1". Every other value, including "1",
        ' maps to "2".
        If header.ConsignorTINFlag = "2" Then
            hr4.PersonIdentificationType = "1"
        Else
            hr4.PersonIdentificationType = "2"
        End If

        If Convert.ToString(header("ConsignorTINFlag")) = "2" Then
            If Not IsEmpty(header("ConsignorTIN")) Then
                ' The country ID is put in front only when the TIN does not already start with it
                ' and its first two characters are numeric. With country "DE", the TIN "123456"
                ' becomes "DE123456", while "DE123456" is kept unchanged.
                If (Not Convert.ToString(header("ConsignorTIN")).StartsWith(Convert.ToString(header("ConsignorCountryID"))) And IsNumeric(Left(Convert.ToString(header("ConsignorTIN")), 2))) Then
                    hr4("TaxIdNumber") = Convert.ToString(header("ConsignorCountryID")) + Convert.ToString(header("ConsignorTIN"))
                Else
                    hr4("TaxIdNumber") = Convert.ToString(header("ConsignorTIN"))
                End If
            End If

        End If

        hr4.VehicleArrivalDeclarationRegistrationRow = hr3
        doca.VehicleArrivalConsignor.AddVehicleArrivalConsignorRow(hr4)
        '**********************************************************

        If Convert.ToString(header("ConsignorTINFlag")) = "1" Then
            ' Contact details are written only when the consignor flag is "1". They are linked to
            ' hr4, and "-" fills every field the header does not supply.
            row = doca.ConsignorContactDetails.NewConsignorContactDetailsRow
            row.VehicleArrivalConsignorRow = hr4
            row.DAOID = header.DAOID
            row("Address") = Convert.ToString(IIf(IsEmpty(header("ConsignorAddressStreet")), "-", header("ConsignorAddressStreet")))
            If IsEmpty(header("ConsignorCountryID")) Then
                row("Country") = "GR"
            Else
                row("Country") = header("ConsignorCountryID")
            End If
            row.Forenames = "-"

            ' Convert.ToString turns DBNull into an empty string, so a missing name also ends up
            ' as "-".
            If Convert.ToString(header("ConsignorName")).Length > 0 Then
                row.LastNames = Convert.ToString(header("ConsignorName"))
            Else
                row.LastNames = "-"
            End If
            row.NameOfFather = "-"
            ' PersonIdentification receives the raw TIN, without the country prefix used for
            ' TaxIdNumber.
            row("PersonIdentification") = header("ConsignorTIN")
            row.Phone = "-"
            doca.ConsignorContactDetails.AddConsignorContactDetailsRow(row)
        End If


        Dim hr2 As docVA15.VehicleArrivalConsigneeRow = doca.VehicleArrivalConsignee.NewVehicleArrivalConsigneeRow
        hr2.DAOID = header.DAOID

        ' Unlike the offices above, DispatchOffice is not checked with IsEmpty first, so an empty
        ' value is copied straight through.
        If ToString(header("DispatchOffice")).Trim.Length = 4 Then
            hr2("OfficeOfResponsibility") = "GR00" + Convert.ToString(header("DispatchOffice"))
        Else
            hr2("OfficeOfResponsibility") = Convert.ToString(header("DispatchOffice"))
        End If

        ' Consignee flags "2" and "0" give identification type "1". Any other value gives "2".
        If header.ConsigneeTINFlag = "2" Or header.ConsigneeTINFlag = "0" Then
            hr2.PersonIdentificationType = "1"
        Else
            hr2.PersonIdentificationType = "2"
        End If

        If Not IsEmpty(header("ConsigneeTIN")) Then
            hr2("TaxIdNumber") = Convert.ToString(header("ConsigneeTIN"))
        End If
        hr2("VehicleTaxWarehouseReference") = header("WarehouseLicense")

        hr2.VehicleArrivalDeclarationRegistrationRow = hr3

        ' Only a consignee flag of "1" produces a ContactDetails row. The row is tied to hr2,
        ' which is added to its own table after this block.
        If header.ConsigneeTINFlag = "1" Then
            crow = doca.ContactDetails.NewContactDetailsRow
            crow.DAOID = header.DAOID

            If IsEmpty(header("ConsigneeCountryID")) Then
                crow("Country") = "GR"
            Else
                crow("Country") = header("ConsigneeCountryID")
            End If


            crow.Forenames = "-"
            ' The consignee name is copied as it stands, with no "-" fallback.
            crow("LastNames") = header("ConsigneeName")
            crow.NameOfFather = "-"
            crow("PostCode") = Convert.ToString(IIf(IsEmpty(header("ConsigneePostalCode")), "-", header("ConsigneePostalCode")))
            crow("StreetName") = Convert.ToString(IIf(IsEmpty(header("ConsigneeAddressStreet")), "-", header("ConsigneeAddressStreet")))
            crow.StreetNumber = "-"
            crow.Municipality = "-"
            crow.Prefecture = "-"
            crow("PersonIdentification") = header("ConsigneeTIN")
            crow.VehicleArrivalConsigneeRow = hr2
            doca.ContactDetails.AddContactDetailsRow(crow)

        End If

        doca.VehicleArrivalConsignee.AddVehicleArrivalConsigneeRow(hr2)

        Dim cargores() As DataRow
        Dim cargoInvRows As docDAO.DAO_InventoryRow()
        Dim inv As docDAO.DAO_InventoryRow
        ' An empty filter and sort with CurrentRows returns every cargo row that is not deleted,
        ' in table order.
        cargores = doc.DAO_Cargoes.Select("", "", DataViewRowState.CurrentRows)

        For i = 0 To cargores.Length - 1

            ro = CType(cargores(i), docDAO.DAO_CargoesRow)
            dr = doca.VehicleDetails.NewVehicleDetailsRow
            dr("CarKind") = ro("CarKindKey")
            dr.DAOID = header.DAOID
            If Not IsEmpty(ro("FirstAllowanceDate")) Then
                dr.FirstAllowanceDate = ro.FirstAllowanceDate.ToString("yyyy-MM-dd")
            End If
            dr("FrameNumber") = ro("FrameNumber")
            If Not IsEmpty(ro("ImporterCodeOrBrandName")) Then
                dr("ImporterCodeOrBrandName") = ro("ImporterCodeOrBrandName")
            Else
                dr("ImporterCodeOrBrandName") = "-"
            End If

            ' CargoSeqNr becomes the vehicle's RowID and is reused as RowID on each of its
            ' inventory rows.
            dr.RowID = ro.CargoSeqNr

            ' Factory types longer than six characters after trimming are cut to their first six,
            ' so "ABCDEFGH" becomes "ABCDEF".
            If Convert.ToString(ro("VehicleFactoryType")).Trim.Length > 6 Then
                dr("VehicleFactoryType") = Convert.ToString(ro("VehicleFactoryType")).Substring(0, 6)
            Else
                dr("VehicleFactoryType") = Convert.ToString(ro("VehicleFactoryType"))
            End If

            dr("VehicleLicenceReference") = ro("VehicleLicenceReference")
            dr("VehicleModelName") = ro("VehicleModelName")
            dr("VehicleRegistrationPlate") = ro("VehicleRegistrationPlate")
            ' ToBoolean of the used flag is written as "1" or "0".
            dr.VehicleUsedFlag = Convert.ToString(IIf(ToBoolean(ro("VehicleUsedFlag")), "1", "0"))

            '***********************************
            doca.VehicleDetails.AddVehicleDetailsRow(dr)
            '***********************************

            cargoInvRows = ro.GetDAO_InventoryRows()

            Dim vir As docVA15.VehicleInventoryRow

            ' The inventory rows come through the cargo row's relation. Rows with an empty
            ' InventoryTypeKey produce no VehicleInventory row.
            For j = 0 To cargoInvRows.Length - 1
                inv = cargoInvRows(j)
                If Not IsEmpty(inv("InventoryTypeKey")) Then
                    vir = doca.VehicleInventory.NewVehicleInventoryRow
                    vir.DetailRowID = inv.InventorySeqNr
                    vir.RowID = ro.CargoSeqNr
                    ' Each inventory row's parent is the VehicleDetails row created for the same
                    ' cargo.
                    vir.VehicleDetailsRow = dr
                    vir.VehicleInventoryType = inv.InventoryTypeKey
                    '*****************************************
                    doca.VehicleInventory.AddVehicleInventoryRow(vir)
                    '*****************************************

                End If
            Next

        Next

        'Conversion End
        header = Nothing
        ' The returned dataset has one header, one registration, one vehicle arrival, one
        ' consignor and one consignee row. It has zero or one contact row for each party, plus the
        ' vehicle and inventory rows.
        Return doca


    End Function


End Class
