' Looks up a business record by the VAT number typed into the form, using a generated SOAP service
' proxy, when the button is clicked. The proxy call fills a result object and an error object, and
' the error object alone decides whether the returned fields fill the text boxes or the error text
' is shown with every field cleared.
Imports System.Web.Services.Protocols

Public Class frmGetGsisData

    Private Sub btnGetData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetData.Click
        Dim callSeqId As Decimal
        Dim wsError As gr.gsis.www1.GenWsErrorRtUser

        Dim service As New gr.gsis.www1.RgWsBasStoixN()
        Dim ret As New gr.gsis.www1.RgWsBasStoixNRtUser()
        wsError = New gr.gsis.www1.GenWsErrorRtUser()
        service.Url = "https://www1.gsis.gr/wsgsis/RgWsBasStoixN/RgWsBasStoixNSoapHttpPort"
        ' Results come back through the ret and wsError arguments, so the branch below must read
        ' them only after this call returns.
        service.rgWsBasStoixN(edtVAT.Text, ret, callSeqId, wsError)

        ' A missing error object, a missing description or an empty description all count as
        ' success.
        If wsError Is Nothing OrElse wsError.errorDescr Is Nothing OrElse wsError.errorDescr.Length = 0 Then
            ' show data 
            lblErrorDesc.Text = ""
            edtName.Text = ret.onomasia
            edtDiscreetTitle.Text = ret.commerTitle
            edtDoyCode.Text = ret.doy
            edtDoyName.Text = ret.doyDescr
            edtProfession.Text = ret.actLongDescr
            edtAddressStreet.Text = ret.postalAddress
            edtAddressNo.Text = ret.postalAddressNo
            edtPostalCode.Text = ret.postalZipCode
            edtPhone.Text = ret.firmPhone
            edtFax.Text = ret.firmFax
            edtStartDate.Text = ret.registDate.ToString()
            edtEndDate.Text = ret.stopDate.ToString()

        Else
            ' show error
            lblErrorDesc.Text = wsError.errorDescr
            ' Clearing each field keeps data from an earlier successful lookup from appearing
            ' beside the new error.
            edtName.Text = String.Empty
            edtDiscreetTitle.Text = String.Empty
            edtDoyCode.Text = String.Empty
            edtDoyName.Text = String.Empty
            edtProfession.Text = String.Empty
            edtAddressStreet.Text = String.Empty
            edtAddressNo.Text = String.Empty
            edtPostalCode.Text = String.Empty
            edtPhone.Text = String.Empty
            edtFax.Text = String.Empty
            edtStartDate.Text = String.Empty
            edtEndDate.Text = String.Empty
        End If
    End Sub
End Class
