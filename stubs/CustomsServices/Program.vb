' Stand-in for the customs web services XMLCreate calls (TimeService, MessageProcessorService,
' MovementRetrievalService: SOAP document/literal, WS-Security UsernameToken) and for the feedback
' service (FeedBack.Post2), none of which can be reached here. It answers from its own data files:
' users.xml (accepted credentials), messagetypes.txt (accepted message types), messages.xml (every
' submission, accepted with its MRN or rejected with its errors) and feedback.xml (every post).
' Usage: CustomsServices.exe [port [data folder [clock offset in minutes]]]
' (8015, the program's folder and 0 when left out). It listens on 127.0.0.1 and also takes proxy-style
' requests (absolute URL in the request line), so code that names a fixed host reaches it through
' http_proxy. Mono's HttpListener refuses those unless it listens on every interface, so this reads
' the HTTP request itself.
Module Program
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const ServiceNs As String = "http://icis.externaldomain.services.ws"
    Const FeedbackNs As String = "http://tempuri.org/CyvetorFeedBack/Service1"

    Private DataDir As String
    Private ClockOffset As TimeSpan

    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8015)
        DataDir = If(args.Length > 1, Path.GetFullPath(args(1)), AppDomain.CurrentDomain.BaseDirectory)
        ClockOffset = TimeSpan.FromMinutes(If(args.Length > 2, Double.Parse(args(2), Globalization.CultureInfo.InvariantCulture), 0))
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("Customs services stand-in listening on http://127.0.0.1:" & port & "/, data in " & DataDir)
        Do
            ' Connections are served one at a time on this thread. Each one is closed after a
            ' single reply. A general HTTP/1.1 server can run several requests at once and keep a
            ' connection open for further requests.
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Try
                    Serve(stream)
                Catch ex As Exception
                    Console.Error.WriteLine(ex.ToString())
                End Try
            End Using
        Loop
    End Sub

#Region "HTTP"
    Private Sub Serve(ByVal stream As Stream)
        Dim requestLine As String = ReadLine(stream)
        If String.IsNullOrEmpty(requestLine) Then Return
        Dim headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Do
            Dim line = ReadLine(stream)
            If String.IsNullOrEmpty(line) Then Exit Do
            Dim colon = line.IndexOf(":"c)
            If colon > 0 Then headers(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
        Loop
        If headers.ContainsKey("Expect") AndAlso headers("Expect").ToLowerInvariant().Contains("100-continue") Then
            Dim cont = Text.Encoding.ASCII.GetBytes("HTTP/1.1 100 Continue" & vbCrLf & vbCrLf)
            stream.Write(cont, 0, cont.Length)
        End If
        Dim body As Byte() = ReadBody(stream, headers)

        Dim status As String = "200 OK", reply As Byte()
        If Not requestLine.StartsWith("POST ") Then
            status = "405 Method Not Allowed"
            reply = New Byte() {}
        Else
            Try
                reply = Answer(body)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                status = "500 Internal Server Error"
                reply = Envelope(Sub(w)
                                     w.WriteStartElement("soap", "Fault", SoapNs)
                                     w.WriteElementString("faultcode", "soap:Server")
                                     w.WriteElementString("faultstring", ex.Message)
                                     w.WriteEndElement()
                                 End Sub)
            End Try
        End If
        Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Type: text/xml; charset=utf-8" & vbCrLf &
                                                 "Content-Length: " & reply.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(reply, 0, reply.Length)
    End Sub

    Private Function ReadLine(ByVal stream As Stream) As String
        Dim bytes As New List(Of Byte)
        Do
            Dim b = stream.ReadByte()
            If b < 0 Then Return If(bytes.Count = 0, Nothing, Text.Encoding.ASCII.GetString(bytes.ToArray()))
            If b = 10 Then Exit Do
            If b <> 13 Then bytes.Add(CByte(b))
        Loop
        Return Text.Encoding.ASCII.GetString(bytes.ToArray())
    End Function

    Private Function ReadBody(ByVal stream As Stream, ByVal headers As Dictionary(Of String, String)) As Byte()
        Dim body As New MemoryStream()
        If headers.ContainsKey("Content-Length") Then
            ReadExactly(stream, body, CInt(headers("Content-Length")))
        ElseIf headers.ContainsKey("Transfer-Encoding") AndAlso headers("Transfer-Encoding").ToLowerInvariant().Contains("chunked") Then
            Do
                Dim size = Convert.ToInt32(ReadLine(stream).Split(";"c)(0).Trim(), 16)
                If size > 0 Then ReadExactly(stream, body, size)
                ' After the zero-size chunk, only one more line is read. Any trailer fields, which
                ' HTTP allows after the last chunk, are not taken as part of the request.
                ReadLine(stream)
                If size = 0 Then Exit Do
            Loop
        End If
        Return body.ToArray()
    End Function

    Private Sub ReadExactly(ByVal stream As Stream, ByVal target As MemoryStream, ByVal count As Integer)
        Dim buffer(8191) As Byte
        Do While count > 0
            Dim n = stream.Read(buffer, 0, Math.Min(buffer.Length, count))
            If n <= 0 Then Throw New EndOfStreamException()
            target.Write(buffer, 0, n)
            count -= n
        Loop
    End Sub
#End Region

#Region "SOAP"
    ' The operation is the first element of the SOAP body, whatever the path of the request.
    Private Function Answer(ByVal body As Byte()) As Byte()
        Dim request As New XmlDocument()
        request.Load(New MemoryStream(body))
        Dim operation = TryCast(Child(request.DocumentElement, "Body").FirstChild, XmlElement)
        Select Case operation.LocalName
            Case "getTimeStamp"
                Return Envelope(Sub(w)
                                    w.WriteStartElement("getTimeStampResponse", ServiceNs)
                                    w.WriteElementString("CurrentDate", "", DateTime.Now.Add(ClockOffset).ToString("s"))
                                    w.WriteEndElement()
                                End Sub)
            Case "processIncomingMessageRequest"
                Return Submit(request, Child(operation, "messageRequest"))
            Case "retrieveMovementRequest"
                Return Retrieve(request, Child(operation, "requestData"))
            Case "Post2"
                Return Feedback(operation)
        End Select
        Throw New InvalidOperationException("Unknown operation " & operation.LocalName)
    End Function

    Private Function Envelope(ByVal writeBody As Action(Of XmlWriter)) As Byte()
        Dim buffer As New MemoryStream()
        Using w = XmlWriter.Create(buffer, New XmlWriterSettings With {.Encoding = New Text.UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            writeBody(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return buffer.ToArray()
    End Function

    ' First child element with this local name, in any namespace.
    Private Function Child(ByVal parent As XmlNode, ByVal localName As String) As XmlElement
        For Each n As XmlNode In parent.ChildNodes
            If n.NodeType = XmlNodeType.Element AndAlso n.LocalName = localName Then Return CType(n, XmlElement)
        Next
        Return Nothing
    End Function

    Private Function Descendant(ByVal node As XmlNode, ByVal localName As String) As XmlNode
        Return node.SelectSingleNode("//*[local-name()='" & localName & "']")
    End Function
#End Region

#Region "Credentials"
    ' "" when the trader, the web-service user and the UsernameToken all belong to one user of
    ' users.xml; otherwise which of them failed: "token", "user" or "trader".
    Private Function CheckCredentials(ByVal request As XmlDocument, ByVal data As XmlElement) As String
        ' The Password element's text is compared with wlPassword exactly as sent, whatever its
        ' Type attribute says. Nonce and Created are not read. Under WS-Security, a PasswordDigest
        ' token carries a Base64 SHA-1 digest of the nonce, the creation time and the password,
        ' not the password itself.
        Dim tokenUser = Descendant(request, "Username"), tokenPassword = Descendant(request, "Password")
        Dim users As New XmlDocument()
        users.Load(Path.Combine(DataDir, "users.xml"))
        Dim tokenOk = False, userOk = False
        For Each u As XmlElement In users.DocumentElement.SelectNodes("user")
            If tokenUser Is Nothing OrElse tokenPassword Is Nothing Then Exit For
            If u.GetAttribute("wlUser") <> tokenUser.InnerText OrElse u.GetAttribute("wlPassword") <> tokenPassword.InnerText Then Continue For
            tokenOk = True
            If u.GetAttribute("wsUserID") <> data.GetAttribute("wsUserID") OrElse u.GetAttribute("wsPass") <> data.GetAttribute("wsPass") Then Continue For
            userOk = True
            If u.GetAttribute("traderID") = data.GetAttribute("traderID") Then Return ""
        Next
        Return If(Not tokenOk, "token", If(Not userOk, "user", "trader"))
    End Function
#End Region

#Region "MessageProcessorService"
    Private Class ProcessingError
        Public Code As Integer, Pointer As String, Description As String, Value As String
        Public Sub New(ByVal code As Integer, ByVal pointer As String, ByVal description As String, ByVal value As String)
            Me.Code = code : Me.Pointer = pointer : Me.Description = description : Me.Value = value
        End Sub
    End Class

    Private Function Submit(ByVal request As XmlDocument, ByVal data As XmlElement) As Byte()
        Select Case CheckCredentials(request, data)
            Case "token" : Return SubmitResult("NotAuthorized", "AuthenticationError", "Wrong user name or password in the security token", Nothing)
            Case "user" : Return SubmitResult("NotAuthorized", "WrongCredentials", "Wrong web-service user or password", Nothing)
            Case "trader" : Return SubmitResult("NotAuthorized", "NoTraderAuthorization", "The user may not submit for trader " & data.GetAttribute("traderID"), Nothing)
        End Select
        Dim info = Child(data, "DigitallySignedMessage")
        Dim messageType = info.GetAttribute("messageType")
        Dim message As New XmlDocument()
        Try
            message.LoadXml(Child(info, "xmlMessage").InnerText)
        Catch ex As XmlException
            Return SubmitResult("InvalidInput", "SyntacticValidationError", ex.Message, Nothing)
        End Try

        Dim kind As String() = Nothing
        For Each line In File.ReadAllLines(Path.Combine(DataDir, "messagetypes.txt"))
            Dim f = line.Split(";"c)
            If Not line.StartsWith("#") AndAlso f.Length = 3 AndAlso f(0) = messageType Then kind = f
        Next
        Dim root = message.DocumentElement.LocalName
        Dim lrnElement = If(kind Is Nothing, "RefNumHEA4", kind(2))
        Dim lrnNode = Descendant(message, lrnElement)
        Dim lrn = If(lrnNode Is Nothing, "", lrnNode.InnerText.Trim())
        Dim store = LoadStore("messages.xml", "messages")
        Dim previous = store.DocumentElement.SelectSingleNode("message[@type='" & messageType & "' and @lrn=" & XPathLiteral(lrn) & " and @mrn]")

        Dim status = "ValError", reason As String, problem As ProcessingError
        If kind Is Nothing Then
            reason = "InvalidMessageType"
            problem = New ProcessingError(90, root, "Message type " & messageType & " is not accepted by this service", root)
        ElseIf root <> kind(1) Then
            reason = "WrongDeclaredMessageType"
            problem = New ProcessingError(14, root, "A " & messageType & " message has the root element " & kind(1), root)
        ElseIf lrn.Length = 0 Then
            reason = "RulesConditionasError"
            problem = New ProcessingError(12, lrnElement, "The local reference number (" & lrnElement & ") is missing", "")
        ElseIf previous IsNot Nothing Then
            status = "WrongState"
            reason = "StateNotAcceptsMessageType"
            problem = New ProcessingError(26, lrnElement, "LRN " & lrn & " was already accepted with MRN " & previous.Attributes("mrn").Value, lrn)
        Else
            reason = Nothing
            problem = Nothing
        End If

        Dim entry = store.CreateElement("message")
        entry.SetAttribute("type", messageType)
        entry.SetAttribute("lrn", lrn)
        entry.SetAttribute("trader", data.GetAttribute("traderID"))
        entry.SetAttribute("received", DateTime.Now.Add(ClockOffset).ToString("s"))
        If problem IsNot Nothing Then
            ' A rejection is kept when it has an LRN, for the rejection message retrieval builds.
            If lrn.Length > 0 Then
                AddError(entry, problem)
                store.DocumentElement.AppendChild(entry)
                store.Save(Path.Combine(DataDir, "messages.xml"))
            End If
            Return SubmitResult(status, reason, problem.Description, {problem})
        End If
        ' MRN: year, country, then the number of accepted messages so far, 18 characters in all.
        Dim mrn = DateTime.Now.Add(ClockOffset).ToString("yy") & "GR" & (store.DocumentElement.SelectNodes("message[@mrn]").Count + 1).ToString("D14")
        entry.SetAttribute("mrn", mrn)
        entry.AppendChild(store.CreateElement("content")).InnerText = message.OuterXml
        store.DocumentElement.AppendChild(entry)
        store.Save(Path.Combine(DataDir, "messages.xml"))
        Return SubmitResult("OK", Nothing, "Accepted with MRN " & mrn, Nothing)
    End Function

    Private Sub AddError(ByVal entry As XmlElement, ByVal e As ProcessingError)
        Dim x = CType(entry.AppendChild(entry.OwnerDocument.CreateElement("error")), XmlElement)
        x.SetAttribute("code", CStr(e.Code))
        x.SetAttribute("pointer", e.Pointer)
        x.SetAttribute("value", e.Value)
        x.InnerText = e.Description
    End Sub

    Private Function SubmitResult(ByVal status As String, ByVal reason As String, ByVal explanation As String, ByVal errors As ProcessingError()) As Byte()
        Return Envelope(Sub(w)
                            w.WriteStartElement("processIncomingMessageResponse", ServiceNs)
                            w.WriteStartElement("processIncomingMessageResults", "")
                            WriteResultState(w, status, reason, explanation)
                            If errors IsNot Nothing Then
                                w.WriteStartElement("ProcessingErrors", "")
                                For Each e In errors
                                    w.WriteStartElement("Error", "")
                                    w.WriteElementString("errorCode", "", CStr(e.Code))
                                    w.WriteElementString("errorDescription", "", e.Description)
                                    w.WriteEndElement()
                                Next
                                w.WriteEndElement()
                            End If
                            w.WriteEndElement()
                            w.WriteEndElement()
                        End Sub)
    End Function

    Private Sub WriteResultState(ByVal w As XmlWriter, ByVal status As String, ByVal reason As String, ByVal explanation As String)
        w.WriteStartElement("resultState", "")
        w.WriteAttributeString("requestId", Guid.NewGuid().ToString("N"))
        w.WriteElementString("status", "", status)
        If reason IsNot Nothing Then w.WriteElementString("reasonCode", "", reason)
        w.WriteElementString("explanation", "", explanation)
        w.WriteEndElement()
    End Sub
#End Region

#Region "MovementRetrievalService"
    ' A "...15" message type asks for the MRN of an accepted message; "...16" for the rejection
    ' message of an LRN that has no MRN, built from the errors its submissions got.
    Private Function Retrieve(ByVal request As XmlDocument, ByVal data As XmlElement) As Byte()
        Dim lrn = Child(data, "key").InnerText.Trim()
        Dim messageType = Child(data, "messageType").InnerText.Trim()
        Select Case CheckCredentials(request, data)
            Case "token" : Return Movement("NotAuthorized", "WrongUserCredentials", "Wrong user name or password in the security token", lrn, Nothing, Nothing)
            Case "user" : Return Movement("NotAuthorized", "WrongCredentials", "Wrong web-service user or password", lrn, Nothing, Nothing)
            Case "trader" : Return Movement("NotAuthorized", "NoUserAuthorization", "The user may not see trader " & data.GetAttribute("traderID"), lrn, Nothing, Nothing)
        End Select
        Dim rejection = messageType.EndsWith("16")
        Dim submitted = If(rejection, messageType.Substring(0, messageType.Length - 2) & "15", messageType)
        Dim store = LoadStore("messages.xml", "messages")
        Dim sameLrn As New List(Of XmlElement)
        For Each m As XmlElement In store.DocumentElement.SelectNodes("message[@lrn=" & XPathLiteral(lrn) & "]")
            If m.GetAttribute("type").EndsWith("_" & submitted) Then sameLrn.Add(m)
        Next
        Dim accepted = sameLrn.Find(Function(m) m.HasAttribute("mrn"))
        If accepted IsNot Nothing Then
            If rejection Then Return Movement("NothingFound", Nothing, "LRN " & lrn & " was accepted with MRN " & accepted.GetAttribute("mrn"), lrn, Nothing, Nothing)
            Return Movement("OK", Nothing, "", lrn, accepted, Nothing)
        End If
        If Not rejection Then Return Movement("NothingFound", Nothing, "No accepted " & messageType & " message with LRN " & lrn, lrn, Nothing, Nothing)

        Dim errors As New List(Of ProcessingError)
        If sameLrn.Count > 0 Then
            For Each e As XmlElement In sameLrn(sameLrn.Count - 1).SelectNodes("error")
                errors.Add(New ProcessingError(CInt(e.GetAttribute("code")), e.GetAttribute("pointer"), e.InnerText, e.GetAttribute("value")))
            Next
        Else
            errors.Add(New ProcessingError(15, "HEAHEA.RefNumHEA4", "No " & submitted & " message with this LRN was received", lrn))
        End If
        Dim root = If(messageType.StartsWith("IE"), "CC" & messageType.Substring(2), messageType) & "A"
        Dim xml As New Text.StringBuilder()
        Using w = XmlWriter.Create(xml, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            w.WriteStartElement(root)
            w.WriteStartElement("HEAHEA")
            w.WriteElementString("RefNumHEA4", lrn)
            w.WriteEndElement()
            For Each e In errors
                w.WriteStartElement("FUNERRER1")
                w.WriteElementString("ErrTypER11", CStr(e.Code))
                w.WriteElementString("ErrPoiER12", e.Pointer)
                w.WriteElementString("ErrReaER13", e.Description)
                w.WriteElementString("OriAttValER14", e.Value)
                w.WriteEndElement()
            Next
            w.WriteEndElement()
        End Using
        Return Movement("OK", Nothing, "", lrn, Nothing, Tuple.Create(messageType, xml.ToString()))
    End Function

    Private Function Movement(ByVal status As String, ByVal reason As String, ByVal explanation As String, ByVal lrn As String,
                              ByVal accepted As XmlElement, ByVal message As Tuple(Of String, String)) As Byte()
        Dim now = DateTime.Now.Add(ClockOffset).ToString("s")
        Return Envelope(Sub(w)
                            w.WriteStartElement("retrieveMovementResponse", ServiceNs)
                            w.WriteStartElement("movementRequestResult", "")
                            WriteResultState(w, status, reason, explanation)
                            w.WriteStartElement("movementInfo", "")
                            w.WriteElementString("localReference", "", lrn)
                            If accepted IsNot Nothing Then
                                w.WriteElementString("movementReference", "", accepted.GetAttribute("mrn"))
                                w.WriteElementString("submissionDate", "", accepted.GetAttribute("received"))
                                w.WriteElementString("stateCode", "", "Accepted")
                            End If
                            w.WriteStartElement("messages", "")
                            If message IsNot Nothing Then
                                w.WriteStartElement("messageExchanged", "")
                                w.WriteElementString("submissionDate", "", now)
                                w.WriteStartElement("IEMessage", "")
                                w.WriteAttributeString("messageType", message.Item1)
                                w.WriteElementString("xmlData", "", message.Item2)
                                w.WriteEndElement()
                                w.WriteElementString("Direction", "", "OutGoing")
                                w.WriteEndElement()
                            End If
                            w.WriteEndElement()
                            w.WriteEndElement()
                            w.WriteEndElement()
                            w.WriteEndElement()
                        End Sub)
    End Function
#End Region

#Region "FeedBack"
    ' Post2 stores the post in feedback.xml; a post without sender or notes is not stored (False).
    Private Function Feedback(ByVal operation As XmlElement) As Byte()
        Dim value = Function(name As String) If(Child(operation, name) Is Nothing, "", Child(operation, name).InnerText)
        Dim stored = value("From").Length > 0 AndAlso value("Notes").Length > 0
        If stored Then
            Dim store = LoadStore("feedback.xml", "posts")
            Dim post = CType(store.DocumentElement.AppendChild(store.CreateElement("post")), XmlElement)
            post.SetAttribute("received", DateTime.Now.ToString("s"))
            For Each name In {"From", "TaskID", "LibraryName", "ComputerName", "ApplicationVersion", "Company", "CompanyVAT"}
                post.SetAttribute(name, value(name))
            Next
            post.AppendChild(store.CreateElement("Notes")).InnerText = value("Notes")
            store.Save(Path.Combine(DataDir, "feedback.xml"))
        End If
        Return Envelope(Sub(w)
                            w.WriteStartElement("Post2Response", FeedbackNs)
                            w.WriteElementString("Post2Result", FeedbackNs, If(stored, "true", "false"))
                            w.WriteEndElement()
                        End Sub)
    End Function
#End Region

    Private Function LoadStore(ByVal fileName As String, ByVal rootName As String) As XmlDocument
        Dim doc As New XmlDocument()
        Dim file = Path.Combine(DataDir, fileName)
        If IO.File.Exists(file) Then doc.Load(file) Else doc.AppendChild(doc.CreateElement(rootName))
        Return doc
    End Function

    Private Function XPathLiteral(ByVal s As String) As String
        If Not s.Contains("'") Then Return "'" & s & "'"
        Return "concat('" & s.Replace("'", "',""'"",'") & "')"
    End Function
End Module
