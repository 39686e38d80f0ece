' Stand-in for the tax registry's SOAP service RgWsBasStoixN (business lookup by VAT number, ΑΦΜ, at
' https://www1.gsis.gr/wsgsis/RgWsBasStoixN/...), which can't be reached here. Answers the operation
' rgWsBasStoixN (document/literal) from businesses.xml: the record of a known number, or an error
' record for a number that fails the ΑΦΜ check digit or that the file doesn't hold.
' Usage: GsisRegistry.exe [prefix [data file]]; setup.sh gives Mono's HttpListener its certificate.
Module Program
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const XsiNs As String = "http://www.w3.org/2001/XMLSchema-instance"
    Const ServiceNs As String = "http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl"
    Const TypesNs As String = ServiceNs & "/types/"

    ' The fields of the business record, in the order they are sent.
    ReadOnly RecordFields As String() = {"actLongDescr", "postalZipCode", "facActivity", "registDate", "stopDate",
        "doyDescr", "parDescription", "deactivationFlag", "postalAddressNo", "postalAddress", "doy", "firmPhone",
        "onomasia", "firmFax", "afm", "commerTitle"}

    ReadOnly Businesses As New XmlDocument()
    Private callSeqId As Decimal

    Sub Main(args As String())
        Dim prefix = If(args.Length > 0, args(0), "https://www1.gsis.gr/wsgsis/RgWsBasStoixN/")
        Businesses.Load(If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "businesses.xml")))
        Dim listener As New HttpListener()
        listener.Prefixes.Add(prefix)
        listener.Start()
        Console.WriteLine("GsisRegistry listening on " & prefix)
        Do
            Dim context = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        If context.Request.HttpMethod <> "POST" Then
            context.Response.StatusCode = 405
            Return
        End If
        Dim request As New XmlDocument()
        request.Load(context.Request.InputStream)
        Dim ns As New XmlNamespaceManager(request.NameTable)
        ns.AddNamespace("soap", SoapNs)
        Dim afmNode = request.SelectSingleNode("/soap:Envelope/soap:Body/*/*[local-name()='afm']", ns)
        Dim afm = If(afmNode Is Nothing, "", afmNode.InnerText.Trim())

        Dim record As XmlNode = Nothing
        Dim errorCode As String = Nothing, errorDescr As String = Nothing
        If Not IsValidAfm(afm) Then
            errorCode = "AFM_INVALID"
            errorDescr = "Ο Α.Φ.Μ. " & afm & " δεν είναι έγκυρος"
        Else
            record = Businesses.SelectSingleNode("/businesses/business[afm='" & afm & "']")
            If record Is Nothing Then
                errorCode = "AFM_NOT_FOUND"
                errorDescr = "Ο Α.Φ.Μ. " & afm & " δεν είναι καταχωρημένος στο μητρώο"
            End If
        End If
        callSeqId += 1

        context.Response.ContentType = "text/xml; charset=utf-8"
        Using w = XmlWriter.Create(context.Response.OutputStream, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteAttributeString("xmlns", "xsi", Nothing, XsiNs)
            w.WriteStartElement("Body", SoapNs)
            w.WriteStartElement("rgWsBasStoixNResponse", ServiceNs)
            w.WriteStartElement("pBasStoixNRec_out", ServiceNs)
            If record Is Nothing Then
                w.WriteAttributeString("nil", XsiNs, "true")
            Else
                For Each field In RecordFields
                    Dim value = record.SelectSingleNode(field)?.InnerText
                    If value IsNot Nothing AndAlso (field = "registDate" OrElse field = "stopDate") Then value &= "T00:00:00"
                    WriteField(w, field, value)
                Next
            End If
            w.WriteEndElement()
            w.WriteElementString("pCallSeqId_out", ServiceNs, callSeqId.ToString(Globalization.CultureInfo.InvariantCulture))
            w.WriteStartElement("pErrorRec_out", ServiceNs)
            WriteField(w, "errorDescr", errorDescr)
            WriteField(w, "errorCode", errorCode)
            w.WriteEndElement()
            w.WriteEndDocument()
        End Using
    End Sub

    Private Sub WriteField(w As XmlWriter, name As String, value As String)
        w.WriteStartElement(name, TypesNs)
        If String.IsNullOrEmpty(value) Then w.WriteAttributeString("nil", XsiNs, "true") Else w.WriteString(value)
        w.WriteEndElement()
    End Sub

    ' A ΑΦΜ is nine digits; the last is the sum of the first eight weighted by 256, 128 ... 2, mod 11, mod 10.
    Private Function IsValidAfm(afm As String) As Boolean
        If afm.Length <> 9 OrElse Not afm.All(Function(c) c >= "0"c AndAlso c <= "9"c) Then Return False
        Dim sum = 0
        For i = 0 To 7
            sum += (AscW(afm(i)) - AscW("0"c)) << (8 - i)
        Next
        Return sum Mod 11 Mod 10 = AscW(afm(8)) - AscW("0"c)
    End Function
End Module
