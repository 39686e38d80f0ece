' Stands in for the EU TARIC consultation site (ec.europa.eu/taxation_customs/dds2/taric/
' taric_consultation.jsp): answers the consultation page for the goods code in ?Taric= from the codes in
' taric.txt, and a page without the goods-code label for a code it does not hold. It listens on
' 127.0.0.1 (port from the first argument, 8080 if none) and is reached through http_proxy, so it takes
' absolute-URL request lines for any host. (Mono's HttpListener refuses those unless it listens on every
' interface, so this reads the request line itself.)
Module TaricServer
    ' code -> {third-country duty, description}
    Private ReadOnly Codes As New Dictionary(Of String, String())

    Sub Main(ByVal args As String())
        Dim port = If(args.Length > 0, CInt(args(0)), 8080)
        For Each line In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "taric.txt"))
            Dim f = line.Split(";"c)
            If Not line.StartsWith("#") AndAlso f.Length = 3 Then Codes(f(0)) = New String() {f(1), f(2)}
        Next
        Dim listener As New Sockets.TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("TARIC stand-in listening on http://127.0.0.1:" & port & "/")
        Do
            Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                Dim reader As New StreamReader(stream)
                ' "GET http://ec.europa.eu/...?...&Taric=0101210000&... HTTP/1.1", then headers to a blank line
                Dim url As New Uri(New Uri("http://127.0.0.1/"), reader.ReadLine().Split(" "c)(1))
                Do While reader.ReadLine() <> ""
                Loop
                Dim status = "404 Not Found", html = ""
                If url.AbsolutePath.EndsWith("/taric_consultation.jsp") Then
                    status = "200 OK"
                    html = Page(QueryValue(url.Query, "Taric"))
                End If
                Dim body = Text.Encoding.UTF8.GetBytes(html)
                Dim head = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf &
                    "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & body.Length & vbCrLf &
                    "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

    Function QueryValue(ByVal query As String, ByVal name As String) As String
        For Each pair In query.TrimStart("?"c).Split("&"c)
            If pair.StartsWith(name & "=") Then Return Uri.UnescapeDataString(pair.Substring(name.Length + 1))
        Next
        Return ""
    End Function

    ' The page lists the chapter, heading, subheading and goods codes on the way to the code, each with
    ' its description, then the duty. The code is known when the deepest listed code, padded with
    ' zeros, is the code itself.
    Function Page(ByVal code As String) As String
        code = code.Trim().PadRight(10, "0"c)
        Dim rows As New Text.StringBuilder, leaf As String = ""
        For n = 2 To 10 Step 2
            Dim c = Left(code, n), entry As String() = Nothing
            If Codes.TryGetValue(c, entry) Then
                Dim shown = If(n = 2, "ΚΕΦΑΛΑΙΟ " & c, Spaced(c))
                rows.AppendFormat("<tr><td>{0}</td><td>{1}</td></tr>", shown, entry(1))
                leaf = c
            End If
        Next
        Dim html As New Text.StringBuilder("<html><head><meta charset=""utf-8""><title>TARIC</title></head><body>")
        html.Append("<h1>TARIC - Ονοματολογία</h1>")
        If leaf = "" OrElse leaf.PadRight(10, "0"c) <> code Then
            html.AppendFormat("<p>Ο κωδικός {0} δεν βρέθηκε.</p>", WebUtility.HtmlEncode(code))
        Else
            html.AppendFormat("<p>Αγαθά Κωδικός: {0}</p><table>{1}</table>", code, rows)
            If Codes(leaf)(0) <> "" Then
                html.AppendFormat("<table><tr><td>Δασμός τρίτης χώρας:</td><td>{0}</td></tr></table>", Codes(leaf)(0))
            End If
        End If
        Return html.Append("</body></html>").ToString()
    End Function

    ' "01012910" -> "0101 29 10"
    Function Spaced(ByVal c As String) As String
        Dim s = Left(c, 4)
        For i = 4 To c.Length - 2 Step 2
            s &= " " & c.Substring(i, 2)
        Next
        Return s
    End Function
End Module
