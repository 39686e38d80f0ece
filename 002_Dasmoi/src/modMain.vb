' Command-line entry point that switches on the first character of the first argument. "1" runs a
' tariff lookup and writes the result to answer.txt beside the executable, and "2" starts the rest
' of the argument as a process. The lookup joins all arguments and splits them on "~" into a code
' and a country. GetDescription2 loads a TARIC consultation page in frmWeb's browser and scrapes
' the duty rate and description lines from its text. GetDescription and GetDasmo fetch pages
' through ServeHttpRequest and report results from shortened-code retries by throwing Dasmos,
' while ParseTable and GetToken walk HTML through a shared ByRef position.
Imports System.IO
Imports System.Net
Module modMain
	Dim CurrentPosition As Integer
	Public Sub Main(ByVal argv() As String)
		Try
            If argv.Length > 0 Then
                Dim s = Left(argv(0), 1)
                If s = "1" Then
                    ' Drops the selector character and one separator character, so "1x0101~US"
                    ' becomes "0101~US".
                    argv(0) = Mid(argv(0), 3)
                    Dasmoi(argv)
                ElseIf s = "2" Then
                    argv(0) = Mid(argv(0), 3)
                    OpenAddress(argv(0))
                End If
            End If
        Catch ex As Exception
            ' Any failure in either mode ends up only as a message box, and Main returns normally.
            MsgBox(ex.Message)
        End Try
	End Sub
	Private Sub OpenAddress(ByVal Argv As String)
        Process.Start(Argv)
	End Sub
	Private Sub Dasmoi(ByVal argv As String())
		Dim ans As String = "", ansfilepath As String
		' Each argument gets a trailing space before the split, so {"0101~US"} becomes {"0101",
		' "US "}; a code split across arguments by spaces is rejoined.
		Dim Parts = FixDelimiters(argv, "~"c)
		' With fewer than two parts, ans stays empty and no file is written.
		If Parts.Length >= 2 Then
			Try
				ans = GetDescription2(Parts(0), Parts(1))
			Catch e As Dasmos
				ans = e.a
			End Try
		End If
		' An empty answer leaves any earlier answer.txt in place, because the delete happens only
		' inside this branch.
		If ans.Length > 0 Then
			Try
				ansfilepath = Application.StartupPath + "\answer.txt"
				' Binary mode writes over an existing file without truncating it, so deleting
				' first keeps a shorter answer from leaving old trailing bytes.
				File.Delete(ansfilepath)
				FileOpen(1, ansfilepath, OpenMode.Binary, OpenAccess.Default, OpenShare.LockReadWrite, 1)
				FilePut(1, ans)
			Finally
				' FileClose with no arguments closes every file opened by FileOpen, so file 1 is
				' released even if FilePut throws.
				FileClose()
			End Try
		End If
	End Sub
	Private Function FixDelimiters(ByVal argv As String(), ByVal Delimiter As Char) As String()
		Dim argvstr As New Text.StringBuilder
		For Each st As String In argv
			argvstr.Append(st + " ")
		Next
		Return argvstr.ToString.Split(New Char() {Delimiter})
	End Function
	''' <summary>
	''' Performs a GET and returns the whole response body as text, using the system proxy with
	''' stored credentials when the HasProxy setting is on.
	''' </summary>
	Private Function ServeHttpRequest(ByVal REST As String) As String
        Dim MyWebRequest As WebRequest
        Dim MyWebResponse As WebResponse
        Dim myStream As Stream
        Dim sr As StreamReader
        MyWebRequest = WebRequest.Create(REST)
        If My.Settings.HasProxy Then
            ' Any error while setting up the proxy is ignored, and the request goes on with
            ' whatever proxy state was reached.
            Try
                MyWebRequest.Proxy = WebRequest.GetSystemWebProxy()
                MyWebRequest.Proxy.Credentials = New NetworkCredential(My.Settings.UserName, My.Settings.PassWord)
            Catch ex As System.Exception
            End Try
        End If

        ' The timeout is in milliseconds, so 20 seconds.
        MyWebRequest.Timeout = 20000
        ' GetResponse sits outside the Try, so a timeout or an error status reaches the caller as
        ' an exception.
        MyWebResponse = MyWebRequest.GetResponse()
        Try
            myStream = MyWebResponse.GetResponseStream()
            sr = New StreamReader(myStream)
            Return sr.ReadToEnd()
        Finally
            MyWebResponse.Close()
        End Try
	End Function
    Private Function GetDescription2(ByVal Dasmos As String, ByVal CountryID As String) As String
        Dim url = "http://ec.europa.eu/taxation_customs/dds2/taric/taric_consultation.jsp?Lang=el&redirectionDate="
        ' The "yyy" format still gives the full four-digit year, so the date reads as eight
        ' digits.
        url &= Date.Now.ToString("yyyMMdd")
        url &= "&Taric=" & Trim(Dasmos)
        url &= "&Expand=true&Area=US"
        Dim txt As String
        Dim ua As String
        Dim wb As New WebBrowser
        Dim f As New frmWeb
        f.wb.Navigate(New Uri(url))
        ' ShowDialog blocks until the dialog closes, so the body text is read only after that.
        f.ShowDialog()
        txt = f.wb.Document.Body.InnerText
        ' A result of 0 is treated like not found by the i > 0 test.
        Dim i = txt.IndexOf("Αγαθά Κωδικός:")
        Dim s As String
        If i > 0 Then
            ' The label is 14 characters long, so adding 15 skips the label and one separator, and
            ' then a 10-digit goods code is taken.
            s = txt.Substring(i + 15, 10)
        Else
            Return "Not Found"
        End If
        ' Column 0 holds the code at each level and column 1 its description. For s = "0101210000"
        ' the codes are "0101", "0101 21" and "0101 21 00 00", and defPos is "0101 21 00".
        Dim dsm(3, 2) As String
        dsm(0, 0) = Left(s, 4)
        dsm(1, 0) = dsm(0, 0) & " " & Mid(s, 5, 2)
        dsm(2, 0) = dsm(1, 0) & " " & Mid(s, 7, 2) & " " & Mid(s, 9, 2)
        Dim defPos As String = dsm(1, 0) & " " & Mid(s, 7, 2)
        For i1 = 0 To 2
            dsm(i1, 1) = ""
        Next
        ' Each level is searched from the previous match onward, starting after the chapter
        ' heading, so the levels are found in page order.
        i = txt.IndexOf("ΚΕΦΑΛΑΙΟ")
        If i > 0 Then
            i = txt.IndexOf(dsm(0, 0), i)
            If i > 0 Then
                ' The description is the text after the code up to the next carriage return.
                dsm(0, 1) = txt.Substring(i + dsm(0, 0).Length, txt.IndexOf(ControlChars.Cr, i) - i - dsm(0, 0).Length)
                Dim n = i
                i = txt.IndexOf(dsm(1, 0), i)
                If i > 0 Then
                    dsm(1, 1) = txt.Substring(i + dsm(1, 0).Length, txt.IndexOf(ControlChars.Cr, i) - i - dsm(1, 0).Length)
                    n = i
                    i = txt.IndexOf(dsm(2, 0), i)
                    If i > 0 Then
                        dsm(2, 1) = txt.Substring(i + dsm(2, 0).Length, txt.IndexOf(ControlChars.Cr, i) - i - dsm(2, 0).Length)
                    Else
                        ' If the full ten-digit form is missing, the eight-digit form is searched
                        ' from the level-1 match position n.
                        dsm(2, 0) = defPos
                        i = txt.IndexOf(dsm(2, 0), n)
                        If i > 0 Then
                            dsm(2, 1) = txt.Substring(i + dsm(2, 0).Length, txt.IndexOf(ControlChars.Cr, i) - i - dsm(2, 0).Length)
                        End If
                    End If
                End If
            End If
        End If
        Dim ret As String = ""
        i = txt.IndexOf("Δασμός τρίτης χώρας")
        If i > 0 Then
            i = txt.IndexOf(":", i)
            If i > 0 Then
                ' The rate is the text after the first colon that follows the label, up to the
                ' carriage return.
                ret = txt.Substring(i + 1, txt.IndexOf(ControlChars.Cr, i) - i - 1)
            End If
        End If
        GetDescription2 = ""
        GetDescription2 = ret
        ' Each level that was found adds a CRLF line "code description" after the rate.
        For i1 = 0 To 2
            If dsm(i1, 1).Length > 0 Then
                GetDescription2 = GetDescription2 & ControlChars.CrLf & dsm(i1, 0) & " " & dsm(i1, 1)
            End If
        Next
        Return GetDescription2
    End Function
	''' <summary>
	''' When the "Πληροφορίες TARIC" marker is missing, the code is retried two digits shorter, down
	''' to six digits. For "0101210000" that means "01012100" and then "010121". The first non-empty
	''' result escapes as a Dasmos exception, and any Dasmos thrown by a nested call also passes
	''' straight out. If every retry returns empty, parsing continues on the original page.
	''' </summary>
	Private Function GetDescription(ByVal Dasmos As String, ByVal CountryID As String) As String
		Dim st As String = ""
		Dim ua As String, temp As String
		Dim txt As String
		Dim position As Integer
		Dim oldpos As Integer

		Dim url As String = "http://ec.europa.eu/taxation_customs/dds2/taric/measures.jsp?Lang=el&SimDate="
		url = url & Date.Now.ToString("yyyMMdd")
		url = url & "&Area=US"
        url &= "&Taric=" & Trim(Dasmos)
		url = url & "&Area=US&GoodsText=&MeasText=&MeasType=&OrderNum=&StartPub=&EndPub=&Regulation="
		txt = ServeHttpRequest(url)
		If txt.IndexOf("Πληροφορίες TARIC") < 0 Then
			Do While Dasmos.Length > 6
				Dasmos = Left(Dasmos, Len(Dasmos) - 2)
				temp = GetDescription(Dasmos, CountryID)
				If temp.Length > 0 Then
					Throw New Dasmos(temp)
				End If
			Loop
		End If
		position = txt.IndexOf("Δασμός τρίτης χώρας")
		If position > 0 Then
			position = txt.IndexOf("duty_rate", position)
			If position > 0 Then
				Dim pos1 As Integer = txt.IndexOf("</", position)
				' Adds 11 to skip "duty_rate" (9 characters) and two more characters. pos1 was
				' already found from the unshifted position.
				position += 11
				st = txt.Substring(position, pos1 - position)
			End If
		Else
			' When the label is missing, the rate is reported as "0".
			st = "0"
		End If
		Dim searchstrings(5) As String
		Dim resultstrings(5) As String
		' Each level is padded to ten digits. For "0101210000" this gives "0100000000",
		' "0101000000", "0101210000", "0101210000" and "0101210000".
		searchstrings(0) = Left(Dasmos, 2) & "00000000"
		searchstrings(1) = Left(Dasmos, 4) & "000000"
		searchstrings(2) = Left(Dasmos, 6) & "0000"
		searchstrings(3) = Left(Dasmos, 8) & "00"
		searchstrings(4) = Left(Dasmos, 10)
		position = txt.IndexOf("chaptertree =")
        If position > 0 Then
            ' oldpos marks the end of the chaptertree array, and matches past it end the loop.
            oldpos = txt.IndexOf("];", position)
            For i As Integer = 0 To 4
                position = txt.IndexOf(searchstrings(i), position)
                If position > oldpos Or position = -1 Then
                    Exit For
                End If
                ' Skips 22 characters from the match to the start of the label, which then runs to
                ' the next double quote. The chapter-level label (i = 0) is read but never added
                ' to st.
                position += 22
                Dim pos2 As Integer = txt.IndexOf("""", position)
                resultstrings(i) = txt.Substring(position, pos2 - position)
                If i > 0 Then
                    st &= ControlChars.CrLf & resultstrings(i)
                End If
            Next
        End If
        Return st
    End Function
	''' <summary>
	''' Tries the same two-digit shortening as GetDescription when the not-found message appears.
	''' Each table after "Εισαγωγή" is then tagged "1~" if it lies before "Εξαγωγή" (or there is
	''' none) and "2~" otherwise.
	''' </summary>
	Private Function GetDasmo(ByVal Dasmos As String, ByVal CountryID As String) As Object
		Dim st As String = "", text As String, temp As String
		Dim position1 As Integer
		Dim position2 As Integer
		Dim url As String = "http://ec.europa.eu/taxation_customs/dds/cgi-bin/tarduty?ProdLine=80&Type=0&Action=1&Lang=EL&SimDate="
		url &= Date.Now.ToString("yyyMMdd")
        url = url & "&YesNo=1&Indent=-1&Flag=1&Test=tarduty&Periodic=0&Download=0&Taric=" & Trim(Dasmos)
		url = url & "&Country=" & Trim(CountryID)
		url = url & "&Day=" & Date.Now.Day & "&Month=" & Date.Now.Month & "&Year=" & Date.Now.Year
		text = ServeHttpRequest(url)
		If text.IndexOf("Ο συγκεκριμένος κωδικός TARIC δεν υπάρχει") > 0 Then
			Do While Dasmos.Length > 6
				Dasmos = Left(Dasmos, Len(Dasmos) - 2)
				temp = GetDasmo(Dasmos, CountryID)
				If temp.Length > 0 Then
					Throw New Dasmos(temp)
				End If
			Loop
		End If
		position1 = text.IndexOf("Εισαγωγή")
		position2 = text.IndexOf("Εξαγωγή")
		' ParseTable moves position1 forward by reference, and the loop ends once GetToken sets it
		' to -1.
		Do While position1 > 0
			Dim temp1 As String = ParseTable(text, position1)
			If temp1.Length > 0 Then
				If position1 < position2 Or position2 = -1 Then
					st &= "1~" & temp1 & ControlChars.CrLf
				Else
					st &= "2~" & temp1 & ControlChars.CrLf
				End If
			End If
		Loop
		Return st
	End Function
	''' <summary>
	''' Takes the next table from position and returns "nowrap-cell-text~strong-text", or "" when
	''' there is no nowrap cell.
	''' </summary>
	Private Function ParseTable(ByVal HTTP As String, ByRef position As Integer) As String
		Dim iPos As Integer = 0
		Dim dasmosstr As String
		Dim desc2str As String = ""
		Dim desc3str As String = ""
		Dim stemp As String = GetToken("<table", "</table", position, HTTP)
		If stemp.Length > 0 Then
			desc2str = GetToken("nowrap>", "<", iPos, stemp)
			' The strong text is looked for only when the nowrap lookup succeeded, because
			' GetToken sets iPos to -1 on failure and IndexOf rejects a negative start.
			If iPos > -1 Then
				desc3str = GetToken("<strong>", "</strong>", iPos, stemp)
			End If
		End If
		If desc2str.Length > 0 Then
			dasmosstr = desc2str & "~"
			If desc3str.Length > 0 Then
				dasmosstr &= desc3str
			End If
			Return dasmosstr
		Else
			Return ""
		End If
	End Function
	''' <summary>
	''' Returns the contents of the next td element and moves position past its closing tag.
	''' </summary>
	Private Function ParseRow(ByVal HTTP As String, ByRef position As Integer) As String
		Dim iPos As Integer = 0
		Dim dasmosstr As String
		Dim desc2str As String = ""

		dasmosstr = GetToken("<td", "</td", position, HTTP)

		Return dasmosstr
	End Function
	''' <summary>
	''' Gives the text between StartString and the next EndString, then moves position past
	''' EndString. If StartString or EndString is not found, position becomes -1, and a match at index 0 also
	''' counts as not found.
	''' </summary>
	Private Function GetToken(ByVal StartString As String, ByVal EndString As String, ByRef position As Integer, ByVal HTTPString As String)
		Dim pos1 As Integer, pos2 As Integer
		pos1 = HTTPString.IndexOf(StartString, position)
		If pos1 > 0 Then
			pos2 = HTTPString.IndexOf(EndString, pos1)
		Else
			position = -1
		End If
		' pos2 stays 0 when StartString was not found, so this test also sends that case to the
		' empty result.
		If pos2 > 0 Then
			GetToken = HTTPString.Substring(pos1 + StartString.Length, pos2 - pos1 - StartString.Length)
			position = pos2 + EndString.Length
		Else
			GetToken = ""
			position = -1
		End If

	End Function
End Module

''' <summary>
''' Exception that carries a lookup result in field a, used to pass an answer up through recursive
''' retries.
''' </summary>
Public Class Dasmos
	Inherits SystemException
	Public a As String
	Public Sub New(ByVal d As String)
		a = d
	End Sub
End Class
