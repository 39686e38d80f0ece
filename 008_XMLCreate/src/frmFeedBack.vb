Public Class frmFeedBack
    Private _Ascii As String
    Private _XML As String
    Private _rejection As String

    ''' <summary>
    ''' Must run before the form is used, because both buttons read the three fields and DsErrors1;
    ''' passing Nothing for the dataset leaves it empty.
    ''' </summary>
    Public Sub Init(ByVal RejectDescription As String, ByVal _ds As dsErrors, ByVal AsciiFile As String, ByVal XMLFile As String)
        _rejection = RejectDescription
        _Ascii = AsciiFile
        _XML = XMLFile

        edtSubmittedAscii.Text = _Ascii

        edtSubmittedXML.Text = _XML

        edtRejection.Text = _rejection

        ' Clearing before the merge keeps rows from an earlier Init call from adding up when the
        ' form is reused.
        DsErrors1.Clear()
        If _ds IsNot Nothing Then
            DsErrors1.Merge(_ds)
        End If
    End Sub

    Private Sub btnFeedBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFeedBack.Click
        Dim fb As gr.cyvetor.www.FeedBack = Nothing
        Try
            fb = New gr.cyvetor.www.FeedBack

            ' Both helpers read the files named in Init, so a missing ASCII file throws here and
            ' the Catch shows its message.
            Dim Xml As String = PrintXML()
            Dim Ascii As String = PrintAscii()
            Dim rejections As String = ""
            If Not DsErrors1 Is Nothing Then
                If DsErrors1.ProcessingErrors.Rows.Count > 0 Then
                    For Each _row As dsErrors.ProcessingErrorsRow In DsErrors1.ProcessingErrors
                        ' Each processing error becomes one line: code, tab, description.
                        rejections = rejections & _row.errorCode & vbTab & _row.errorDescription & vbNewLine
                    Next
                End If
            End If

            ' The body is the rejection text, the error lines, the ASCII contents and the indented
            ' XML, separated by blank lines; OK closes a modally shown form, while a failed post
            ' leaves it open for another try.
            If fb.Post2(Environment.UserName, "XMLCreate", "XMLCreate", _rejection & vbNewLine & rejections & vbNewLine & vbNewLine & Ascii & vbNewLine & vbNewLine & Xml, SystemInformation.ComputerName, "1.0.0", "", Nothing, My.Settings.TRADERID) Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                MessageBox.Show("Post Failed!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Catch ex As Exception
            ' Setting fb to Nothing after disposing stops the Finally block from disposing it a
            ' second time.
            If Not fb Is Nothing Then
                fb.Dispose()
                fb = Nothing
            End If
            MessageBox.Show(ex.Message(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If Not fb Is Nothing Then fb.Dispose()
        End Try
    End Sub

    Public Function PrintAscii() As String
        PrintAscii = My.Computer.FileSystem.ReadAllText(_Ascii, System.Text.Encoding.Default)
    End Function

    Public Function PrintXML() As String
        ' A blank path gives an empty string without trying to load anything.
        If _XML.Trim.Length = 0 Then Return ""

        Dim xmlString As String = ""
        Dim stream As New System.IO.MemoryStream
        Dim xmlWriter As New System.Xml.XmlTextWriter(stream, System.Text.Encoding.UTF8)
        Dim Document As New System.Xml.XmlDocument()
        ' With no resolver, the document does not fetch external DTDs or entities while loading.
        Document.XmlResolver = Nothing
        Try
            Document.Load(_XML)

            xmlWriter.Formatting = System.Xml.Formatting.Indented
            Document.WriteContentTo(xmlWriter)
            xmlWriter.Flush()

            stream.Flush()
            ' Rewinding is required because the writer left the position at the end, and ReadToEnd
            ' would otherwise return nothing.
            stream.Position = 0

            Dim reader As New System.IO.StreamReader(stream)
            xmlString = reader.ReadToEnd()
        Catch e As System.Xml.XmlException

        End Try

        stream.Close()
        xmlWriter.Close()

        Return xmlString
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
