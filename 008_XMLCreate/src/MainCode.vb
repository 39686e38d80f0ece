' Converts declaration text files into customs XML messages, uploads XML messages to a SOAP
' message-processing service, prints declaration reports and looks up the outcome of earlier
' submissions. LoadDisk and LoadDiskDirectly parse a text file through GetDeclarationDataset and
' pick a Make...XMLDirectly converter by the DataSet subtype returned. The EDE converter chooses
' one of four message types, writes the XML through CreateXML and offers to send it through
' UploadXml. UploadXml checks the local clock against the service, submits the file text with two
' sets of credentials from My.Settings, and passes the reply to GetResult, which shows it in a
' feedback form. The fields AsciiFilePath and XMLFilePath carry the last text file and the last
' XML path between these steps, so the feedback form reports whatever was set most recently.
Imports System.Text
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.Web.Services.Protocols
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI

Imports System.Security.Cryptography
Imports System.Xml
Imports System.Xml.XPath
Imports System.Math
Imports System.Data
Imports XMLCreate.SharedClasses

Imports Microsoft.Web.Services3.Security.Tokens
Imports Microsoft.Web.Services3
Imports Microsoft.Web.Services3.Security

Imports XMLCreate.gr.gsis.www2


Imports XMLCreate.gr.gsis.www21
Imports RequestState = XMLCreate.gr.gsis.www2.RequestState
Imports ReasonCode = XMLCreate.gr.gsis.www2.ReasonCode

Partial Public Class MainCode
    Dim PropertyTag As String = "XMLTAG"
    Dim Sequence As String = "SEQUENCE"
    Dim tw As XmlTextWriter
    Dim ds As DataSet
    ''' <summary>
    ''' Each entry point in this file sets this to True before it parses a declaration file.
    ''' </summary>
    Dim UseXMLTags As Boolean
    ''' <summary>
    ''' Filled by LoadDisk from xmlConfigFile; it is left empty when that file can't be read.
    ''' </summary>
    Dim dsConfiguration As New dsConfiguration
    ''' <summary>
    ''' A relative path, so it resolves against the process's current working directory, not the
    ''' executable's folder.
    ''' </summary>
    Dim xmlConfigFile As String = ".\xmlCreate_warehouses.cfg"


    ''' <summary>
    ''' These four fields cache My.Settings values and are refreshed by LoadXMLSettings;
    ''' LoadDiskDirectly refreshes only PrintOnSave.
    ''' </summary>
    Dim DeclarationPlace As String = ""
    Dim InFolderPath As String = ""
    Dim OutFolderPath As String = ""
    Dim AsciiFilePath As String = ""
    Dim PrintOnSave As Boolean = False

    ''' <summary>
    ''' Written by CreateOutputFileName, UploadXML515 and UploadXml, and handed to every feedback
    ''' form as the XML file to report.
    ''' </summary>
    Dim XMLFilePath As String = ""


    ''' <summary>
    ''' Shared, so it needs no instance; UploadXml calls it before any upload, and the exception it
    ''' throws ends up in UploadXml's Catch block and feedback form.
    ''' </summary>
    Public Shared Sub CheckServerTime()
        Dim TimeService As New gr.gsis.www3.TimeService

        Dim sTimeServer As String = TimeService.getTimeStamp()
        ' DateTime.Parse uses the current culture, so the server's timestamp text must match the
        ' local date format.
        Dim dTimeServer As DateTime = DateTime.Parse(sTimeServer)
        Dim dTimeLocal As DateTime = DateTime.Now

        ' DateDiff counts whole minutes and Abs covers both directions, so the check fails only
        ' once the difference reaches 2 or more reported minutes.
        If Math.Abs(DateDiff(DateInterval.Minute, dTimeServer, dTimeLocal)) > 1 Then

            ' The message includes the server time so the user can set the clock to it.
            Throw New Exception("Εχετε διαφορά στην ώρα του υπολογιστή με την ώρα στο server του ICISNet μεγαλυτερη απο 1 λεπτό.Παρακαλώ συγχρονίστε την ώρα του υπολογιστή σας σε " & dTimeServer.ToString("d/MM/yyyy hh:mm:ss"))

        End If

    End Sub

    Public Sub LoadSettings()

        Dim frmSettings As New frmSettings
        frmSettings.ShowDialog()
        frmSettings.StartPosition = FormStartPosition.CenterScreen
    End Sub


    ''' <summary>
    ''' UploadXml registers this as the process-wide ServicePointManager callback, so it also
    ''' governs every later HTTPS call the process makes.
    ''' </summary>
    Private Function ValidateCertificate(ByVal sender As Object, ByVal certificate As X509Certificate, ByVal chain As X509Chain, _
  ByVal sslPolicyErrors As SslPolicyErrors) As Boolean
        ' Accept only certificates without policy errors.
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    ''' <summary>
    ''' Lets the user pick an XML file, identifies its message type from the first recognised
    ''' element name, then uploads it.
    ''' </summary>
    Public Sub UploadXML515()

        ' -1 marks "not found yet"; the IsDefined check after the loop rejects it, provided no
        ' MessageType member has that value.
        Dim mt As MessageType = CType(-1, MessageType)

        ' Loads OutPath, which the file dialog below uses as its starting folder.
        LoadXMLSettings()

        Dim ofd As New OpenFileDialog()


        ofd.RestoreDirectory = True
        ofd.FileName = "*.xml"
        If Me.OutFolderPath.TrimEnd.Length > 0 Then
            ofd.InitialDirectory = OutFolderPath
        End If
        ofd.Filter = "XML files (*.XML)|*.XML"

        If ofd.ShowDialog() = Windows.Forms.DialogResult.OK Then

            XMLFilePath = ofd.FileName

            Dim xrd As System.Xml.XmlReader = Xml.XmlReader.Create(ofd.FileName)

            ' Scanning stops at the first element whose name matches; later elements are never
            ' read.
            While xrd.Read

                Select Case xrd.NodeType


                    Case XmlNodeType.Element

                        ' XmlReader.Name includes the prefix, so matching is exact. EF15A is
                        ' accepted with or without "ns2:", but VA15A only with it, and every other
                        ' type only without a prefix.
                        If xrd.Name = "ns2:EF15A" Or xrd.Name = "EF15A" Then
                            mt = MessageType.EMCS_EF15
                            GoTo done
                        ElseIf xrd.Name = "ns2:VA15A" Then
                            mt = MessageType.EMCS_VA15
                            GoTo done
                        ElseIf xrd.Name = "ID15A" Then
                            mt = MessageType.IMP_ID15
                            GoTo done
                        ElseIf xrd.Name = "IA15A" Then
                            mt = MessageType.IMP_IA15
                            GoTo done
                        ElseIf xrd.Name = "CC515A" Then
                            mt = MessageType.ECS_IE515
                            GoTo done
                        ElseIf xrd.Name = "EA15A" Then
                            mt = MessageType.ECS_EA15
                            GoTo done
                        ElseIf xrd.Name = "CC015B" Then
                            mt = MessageType.NCTS_IE015
                            GoTo done
                        ElseIf xrd.Name = "TF015A" Then
                            mt = MessageType.NCTS_TF015
                            GoTo done
                        ElseIf xrd.Name = "DX315A" Then
                            mt = MessageType.DCL_DX315
                            GoTo done
                        ElseIf xrd.Name = "IC15A" Then
                            mt = MessageType.IMP_IC15
                            GoTo done

                        End If


                End Select


            End While


' Reached both after a match and when the reader runs out of nodes with mt still at -1.
done:
            xrd.Close()
            xrd = Nothing

            ' A file with no recognised element gets the message box instead of an upload.
            If System.Enum.IsDefined(GetType(gr.gsis.www2.MessageType), mt) Then
                UploadXml(ofd.FileName, mt)
            Else
                MsgBox("Το αρχείο XML δεν ανήκει στους αποδεκτούς τύπους")
            End If


        End If

    End Sub

    ''' <summary>
    ''' Submits an XML file to the message processor service and shows the outcome; any failure on
    ''' the way is caught and shown in the feedback form.
    ''' </summary>
    Private Sub UploadXml(ByVal xmlpath As String, ByVal MessageType As MessageType)

        Dim context As Microsoft.Web.Services3.SoapContext
        XMLFilePath = xmlpath

        Try

            Dim fs As System.IO.FileStream
            Dim sr As System.IO.StreamReader

            ' These ServicePointManager settings are global, so they also affect every later web
            ' request in the process.
            ServicePointManager.Expect100Continue = True
            ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12 Or SecurityProtocolType.Tls11 Or SecurityProtocolType.Tls
            ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate

            ' Runs before the file is opened, so a clock mismatch aborts the upload before
            ' anything is sent.
            CheckServerTime()

            fs = File.Open(xmlpath, FileMode.Open, FileAccess.Read)
            ' Code page 1253 (Windows Greek) decodes the file unless a byte order mark says
            ' otherwise; the XML declaration's encoding is not consulted, because the text is sent
            ' as a string.
            sr = New StreamReader(fs, System.Text.Encoding.GetEncoding(1253))

            Dim XMLstring As String = sr.ReadToEnd()

            ' Create an instance of the message processor service.

            Dim dss As New gr.gsis.www2.MessageProcessorService

            Dim msgsubmissionrequest As New gr.gsis.www2.MessageSubmissionRequest

            Dim submittedXMLMessageInfo As New gr.gsis.www2.SubmittedXMLMessageInfo


            ' isXmlString tells the service that xmlMessage holds the XML text itself.
            submittedXMLMessageInfo.isXmlString = True
            submittedXMLMessageInfo.xmlMessage = XMLstring
            submittedXMLMessageInfo.messageType = MessageType

            ' The service's own user, password and trader ID go in the request body. The SOAP
            ' header token below uses the separate WL settings.
            msgsubmissionrequest.wsUserID = My.Settings.WSUSERID
            msgsubmissionrequest.wsPass = My.Settings.WSPASSWORD
            msgsubmissionrequest.traderID = My.Settings.TRADERID

            msgsubmissionrequest.DigitallySignedMessage = submittedXMLMessageInfo


            '' Instantiate a UsernameToken and save in SOAP message
            Dim userToken As New Microsoft.Web.Services3.Security.Tokens.UsernameToken( _
                    My.Settings.WLUSERID, My.Settings.WLPASSWORD, Microsoft.Web.Services3.Security.Tokens.PasswordOption.SendPlainText)

            ' Tokens added to the proxy's RequestSoapContext travel with the next call made on
            ' that proxy, so this must happen before processIncomingMessage.
            context = dss.RequestSoapContext
            context.Security.Tokens.Add(userToken)

            Dim submissionresult As New gr.gsis.www2.MessageSubmissionRequestResult

            ' Submit the message and get the result returned by the service.
            submissionresult = dss.processIncomingMessage(msgsubmissionrequest)
            sr.Close()
            fs.Close()

            ' GetResult shows its own feedback form, so a successful call produces exactly one
            ' form, from there.
            GetResult(submissionresult)

        Catch ex As Exception

            ' Any exception, including the clock check, a network failure or a SOAP fault, is
            ' shown here with no error table attached.
            Dim frmFeedBack As New frmFeedBack
            ' AsciiFilePath holds whatever this instance last loaded, so it may refer to an
            ' earlier file.
            frmFeedBack.Init(ex.Message & vbNewLine & ex.StackTrace, Nothing, Me.AsciiFilePath, XMLFilePath)
            frmFeedBack.ShowDialog()

        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Parses the given text file and previews the report that matches its DataSet subtype; any
    ''' other subtype, or Nothing, prints nothing.
    ''' </summary>
    Public Sub PrintEDEDirectly(ByVal filename As String)
        UseXMLTags = True
        Dim doc As DataSet = GetDeclarationDataset(filename)
        If TypeOf doc Is docEDE Then
            CreateEDEReport(doc)
        End If

        If TypeOf doc Is docT1 Then
            ' Only the first T1_Operation row is examined, so the document must have at least one
            ' operation row.
            If CType(doc, docT1).T1_Operation(0).DeclarationType = "T2L" Then
                CreateT2LReport(doc)

            Else
                CreateT1Report(doc)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same report selection as PrintEDEDirectly, but the text file is chosen through a dialog.
    ''' </summary>
    Public Sub PrintEDE()

        UseXMLTags = True

        Dim ofd As New OpenFileDialog
        ofd.FileName = "*.txt"


        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim doc As DataSet = GetDeclarationDataset(ofd.FileName)
            If TypeOf doc Is docEDE Then
                CreateEDEReport(doc)
            End If

            If TypeOf doc Is docT1 Then
                If CType(doc, docT1).T1_Operation(0).DeclarationType = "T2L" Then
                    CreateT2LReport(doc)

                Else
                    CreateT1Report(doc)
                End If


            End If
        End If



    End Sub

    ''' <summary>
    ''' Previews the main EDE report and, for more than one item, a continuation report of the
    ''' remaining items.
    ''' </summary>
    Public Sub CreateEDEReport(ByVal doc As DataSet)

        Dim report As New rptEDESecurity
        report.SetDataSource(doc)
        report.CreateDocument()
        report.ShowPreviewDialog()

        Dim edeDoc As docEDE = doc

        ' For example, with TotalItems = 3 the main report is shown first, then the first cargo
        ' row is removed and the continuation report sees cargo rows 2 and 3.
        If edeDoc.EDE_Operation(0).TotalItems > 1 Then

            ' Delete only marks the row; AcceptChanges actually removes it from the table. This
            ' changes the caller's dataset, which keeps the row missing afterwards.
            edeDoc.EDE_Cargoes(0).Delete()
            edeDoc.EDE_Cargoes.AcceptChanges()

            Dim reportb As New rptEDEBIS
            reportb.SetDataSource(doc)
            reportb.CreateDocument()
            reportb.ShowPreviewDialog()

        End If

        edeDoc = Nothing

    End Sub

    ''' <summary>
    ''' Same two-stage pattern as CreateEDEReport: the main T1 report, then a continuation report
    ''' without the first cargo row when there is more than one item.
    ''' </summary>
    Public Sub CreateT1Report(ByVal doc As DataSet)

        Dim report As New rptT1
        report.SetDataSource(doc)
        report.CreateDocument()
        report.ShowPreviewDialog()

        Dim t1doc As docT1 = doc

        If t1doc.T1_Operation(0).TotalItems > 1 Then

            t1doc.T1_Cargoes(0).Delete()
            t1doc.T1_Cargoes.AcceptChanges()

            Dim reportb As New rptT1BIS
            reportb.SetDataSource(doc)
            reportb.CreateDocument()
            reportb.ShowPreviewDialog()

        End If

        t1doc = Nothing

    End Sub

    ''' <summary>
    ''' T2L documents get a single report, with no continuation and no change to the dataset.
    ''' </summary>
    Public Sub CreateT2LReport(ByVal doc As DataSet)

        Dim report As New rptT2L
        report.SetDataSource(doc)
        report.CreateDocument()
        report.ShowPreviewDialog()


    End Sub

    ''' <summary>
    ''' Maps a message type code to a MessageType and a Domains subsystem, then shows either the MRN
    ''' or the error result for the given LRN.
    ''' </summary>
    Public Sub RetrieveXML(ByVal lrn As String, ByVal Type As String)

        Dim messtype As MessageType
        Dim subsystem As Domains

        ' An empty code defaults to IE515. A code not listed below leaves both enums at their
        ' default zero values.
        If Type = "" Then
            Type = "IE515"
        End If

        If Type = "IE515" Then
            messtype = MessageType.ECS_IE515
            subsystem = Domains.ECS
        ElseIf Type = "EA15" Then
            messtype = MessageType.ECS_EA15
            subsystem = Domains.ECS
        ElseIf Type = "ID15" Then
            messtype = MessageType.IMP_ID15
            subsystem = Domains.IMP
        ElseIf Type = "IA15" Then
            messtype = MessageType.IMP_IA15
            subsystem = Domains.IMP
        ElseIf Type = "VA15" Then
            messtype = MessageType.EMCS_VA15
            subsystem = Domains.EMCS
        ElseIf Type = "EF15" Then
            messtype = MessageType.EMCS_EF15
            subsystem = Domains.EMCS
        ElseIf Type = "IE015" Then
            messtype = MessageType.NCTS_IE015
            subsystem = Domains.NCTS
        ElseIf Type = "TF015" Then
            messtype = MessageType.NCTS_TF015
            subsystem = Domains.NCTS
        ElseIf Type = "DX315" Then
            messtype = MessageType.DCL_DX315
            subsystem = Domains.DCL
        End If


        ' Convert.ToString turns Nothing into an empty string, so the Trim below never sees
        ' Nothing.
        Dim mrn As Object = Convert.ToString(RetrieveMRN(lrn, subsystem, messtype))


        ' A non-empty MRN means the declaration was accepted. Otherwise the code fetches the
        ' stored result to look for errors.
        If Convert.ToString(mrn).Trim.Length > 0 Then

            MsgBox("MRN: " & mrn, vbOKOnly + vbInformation, "MRN μηνύματος")

        Else

            Dim h516 As DataSet = RetrieveXMLResult(lrn, messtype)

            If h516 IsNot Nothing Then

                ' Only a result that holds a FUNERRER1 table is shown; any other result ends the
                ' method silently.
                If h516.Tables.Contains("FUNERRER1") Then

                    Dim myDoc As New doc516
                    ' Merge copies the returned tables into the typed doc516 so frm516 can bind to
                    ' it.
                    myDoc.Merge(h516)
                    Dim fm As New frm516(myDoc)
                    fm.ShowDialog()
                End If

            End If
        End If

    End Sub


    ''' <summary>
    ''' Turns the service reply into Greek status and reason texts plus an error table, and shows
    ''' them in one feedback form.
    ''' </summary>
    Private Sub GetResult(ByVal pr As MessageSubmissionRequestResult)

        Dim result As String = ""
        Dim reason As String = ""

        ' A Nothing reply skips everything, including the feedback form.
        If pr Is Nothing Then GoTo Done


        'Retrieve the status code of the response message  
        Select Case pr.resultState.status
            Case RequestState.InvalidInput
                result = "Το μηνυμα δεν ειναι εκγυρο αρχειο XML"

            Case RequestState.MaxLimitStatus
                result = "Τα αποτελέσματα αναζήτησης ξεπερνουν το μέγιστο αριθμό κινήσεων (= 150) "

            Case RequestState.InvalidSignature
                result = "Λάθος ψηφιακή υπογραφή μηνύματος XML (invalid signature)"

            Case RequestState.NothingFound
                result = "Δεν βρέθηκαν αποτελέσματα στην αναζητηση σας (NothingFound)"

            Case RequestState.NotAuthorized
                result = "Δεν έχετε εξουσιοδότηση (NotAuthorized)"

            Case RequestState.Ok
                result = "Η υποβολή του μηνύματος ηταν επιτυχής (ok)"

            Case RequestState.OtherError
                result = "Σφάλμα κατα την υποβολή του μηνύματος (OtherError)"

            Case RequestState.ValError
                result = "Βρέθηκε συντακτικό λάθος στο μήνυμα σας (ValError)"

            Case RequestState.WrongState
                result = "Το LRN δεν είναι μοναδικό ή Το σύστημα αναμένει μήνυμα σε διαφορετική κατάσταση(WrongState)"

        End Select

        Select Case pr.resultState.reasonCode

            Case ReasonCode.AuthenticationError
                reason = "Λαθος username /password"

            Case ReasonCode.DBError
                reason = "Γενικά λάθη , επικοινωνήστε με τον υπεύθυνο του συστήματος"

            Case ReasonCode.InvalidMessageContent
                reason = "Μη εγκυρο περιεχόμενο μηνύματος( Invalid Message Content)"

            Case ReasonCode.InvalidMessageType
                reason = "Μη εγκυρος τυπος μηνύματος( Invalid Message Type)"

            Case ReasonCode.KeyTypeError
                reason = "Μη επιτρεπτός συνδυασμός υποσυστηματος -ρολου(Key Type Error)"

            Case ReasonCode.NoSignatureFound
                reason = "Δεν βρέθηκε ψηφιακή υπογραφή (NoSignatureFound)"

            Case ReasonCode.NoTraderAuthorization
                reason = "Δεν εχετε εξουσιοδότηση (NoTraderAuthorization)"

            Case ReasonCode.NotSupportedDomain
                reason = "Το υποσύστημα που έχει δηλωθεί δεν υποστηρίζεται απο την υπηρεσία αναζήτησης (NotSupportedDomain)"

            Case ReasonCode.NotSupportedMessageType
                reason = "O τύπος μηνύματος που έχει δηλωθεί δεν υποστηρίζεται (NotSupportedMessageType)"


            ' ODNoStatus and SpecificDBError deliberately add no reason text.
            Case ReasonCode.ODNoStatus
                reason = ""

            Case ReasonCode.PeriodError
                reason = "Η ημερομηνία εναρξης ειναι μεταγενέστερη της ημερομηνίας λήξης (PeriodError)"

            Case ReasonCode.RoleError
                reason = "Το παρόν υποσύστημα δεν συνδέετεαι με τον παρόν ρόλο (RoleError)"

            Case ReasonCode.RulesConditionasError
                reason = "Βρέθηκαν σφάλματα στους κανόνες του μηνύματος (RulesConditionasError)"

            Case ReasonCode.SpecificDBError
                reason = ""

            Case ReasonCode.SyntacticValidationError
                reason = "Βρέθηκαν συντακτικά λάθη στο μήνυμα (SyntacticValidationError)"

            Case ReasonCode.TechnicalProblem
                reason = "Υπήρξε τεχνικό πρόβλημα (TechnicalProblem)"

            Case ReasonCode.WrongCredentials
                reason = "Εσφαλμένο UserName ή/και password (WrongCredentials)"

            Case ReasonCode.WrongDeclaredMessageType
                reason = "Λάθος τύπος μηνύματος (WrongDeclaredMessageType)"

            Case ReasonCode.WrongSignature
                reason = "Λάθος ψηφιακή υπογραφή (WrongSignature)"

        End Select

        Dim pErrors As New dsErrors
        Dim pError As dsErrors.ProcessingErrorsRow
        Dim ProcessingError As ProcessingError
        Dim OverallError As String = ""

        ' A Nothing or empty ProcessingErrors array leaves pErrors with an empty ProcessingErrors
        ' table.
        If Not pr.ProcessingErrors Is Nothing Then
            If pr.ProcessingErrors.Length > 0 Then
                For Each ProcessingError In pr.ProcessingErrors

                    ' Each row copies the error code, its Specified flag and its description, one
                    ' row per service error, in the order the service sent them.
                    pError = pErrors.ProcessingErrors.NewProcessingErrorsRow
                    pError.errorCode = ProcessingError.errorCode
                    pError.errorCodeSpecified = ProcessingError.errorCodeSpecified
                    pError.errorDescription = ProcessingError.errorDescription
                    pErrors.ProcessingErrors.AddProcessingErrorsRow(pError)

                    OverallError = OverallError & vbNewLine & ProcessingError.errorDescription

                Next
            End If

        End If

        Dim frmFeedBack As New frmFeedBack

        ' The form gets the status and reason on two lines, the error table, and both file paths.
        frmFeedBack.Init(result & vbNewLine & reason, pErrors, AsciiFilePath, XMLFilePath)

        frmFeedBack.ShowDialog()


Done:


    End Sub

    ''' <summary>
    ''' Copies the folder and print settings into the instance fields used by the file dialogs and
    ''' by the print-on-save check.
    ''' </summary>
    Public Sub LoadXMLSettings()
        DeclarationPlace = My.Settings.DeclarationPlace
        InFolderPath = My.Settings.InPath
        OutFolderPath = My.Settings.OutPath
        Me.PrintOnSave = My.Settings.PrintOnSave
    End Sub

    ''' <summary>
    ''' Lets the user pick a declaration text file, converts it to XML by its detected type, and
    ''' optionally prints EDE declarations.
    ''' </summary>
    Public Sub LoadDisk()

        LoadXMLSettings()
        ' Constraints are turned off so that a configuration file with partial or inconsistent
        ' rows still loads.
        dsConfiguration.EnforceConstraints = False
        Try

            dsConfiguration.Clear()
            Using readstream As New StreamReader(xmlConfigFile)
                dsConfiguration.ReadXml(readstream)
            End Using
        Catch ex As Exception
            dsConfiguration.Clear()
        End Try

        UseXMLTags = True


        Dim ofd As New OpenFileDialog
        ofd.FileName = "*.txt"
        If Me.InFolderPath.TrimEnd.Length > 0 Then
            ofd.InitialDirectory = InFolderPath
        End If

        If ofd.ShowDialog = Windows.Forms.DialogResult.OK Then


            ' Remembered so that feedback forms from a later upload can name the source text file.
            AsciiFilePath = ofd.FileName

            Dim filename As String

            filename = ofd.FileName


            If filename.Length > 0 Then
                Dim doc As DataSet = GetDeclarationDataset(filename)

                ' The first matching subtype wins; a DataSet of any other type, or Nothing, falls
                ' through and nothing happens.
                If TypeOf doc Is dsMonthlyMYF Then
                    ' Monthly MYF files are not converted to XML here; LoadMYFSalesDisk takes the
                    ' file name with an empty second argument.
                    LoadMYFSalesDisk(filename, "")
                ElseIf TypeOf doc Is docT1 Then
                    MakeT1XMLDirectly(doc, CreateOutputFileName(filename))
                ElseIf TypeOf doc Is docEDE Then
                    MakeEDEXMLDirectly(doc, CreateOutputFileName(filename))
                    ' Only EDE declarations are printed on save, and they are printed after the
                    ' XML step has finished.
                    If Me.PrintOnSave = True Then PrintEDEDirectly(filename)
                ElseIf TypeOf doc Is docEFK Then
                    MakeEFKXMLDirectly(doc, CreateOutputFileName(filename))
                ElseIf TypeOf doc Is docDAO Then
                    MakeDAOXMLDirectly(doc, CreateOutputFileName(filename))
                ElseIf TypeOf doc Is dsDeclaration Then
                    MakeDCLXMLDirectly(doc, CreateOutputFileName(filename))
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' A dialog-free variant of LoadDisk. It reads no configuration file, has no MYF branch and
    ''' refreshes only PrintOnSave, so the folder fields keep their earlier values.
    ''' </summary>
    Public Sub LoadDiskDirectly(ByVal FileName As String)

        AsciiFilePath = FileName

        Me.PrintOnSave = My.Settings.PrintOnSave

        UseXMLTags = True

        If FileName.Length > 0 Then
            Dim doc As DataSet = GetDeclarationDataset(FileName)
            If TypeOf doc Is docT1 Then
                MakeT1XMLDirectly(doc, CreateOutputFileName(FileName))
            ElseIf TypeOf doc Is docEDE Then
                MakeEDEXMLDirectly(doc, CreateOutputFileName(FileName))
                If Me.PrintOnSave = True Then PrintEDEDirectly(FileName)
            ElseIf TypeOf doc Is docEFK Then
                MakeEFKXMLDirectly(doc, CreateOutputFileName(FileName))
            ElseIf TypeOf doc Is docDAO Then
                MakeDAOXMLDirectly(doc, CreateOutputFileName(FileName))
            ElseIf TypeOf doc Is dsDeclaration Then
                MakeDCLXMLDirectly(doc, CreateOutputFileName(FileName))
            End If
        End If

    End Sub

    Private Function CreateOutputFileName(ByVal InputFileName As String)
        ' This drops the folder and keeps the base name. For example, "C:\in\decl01.txt"
        ' becomes "decl01.xml". It also sets XMLFilePath, which UploadXml replaces with the
        ' path the file was saved to.
        XMLFilePath = System.IO.Path.GetFileNameWithoutExtension(InputFileName) & ".xml"
        Return XMLFilePath
    End Function


    ''' <summary>
    ''' Converts an EDE document into one of four message types, saves the XML under a name the user
    ''' confirms in frmDialog, and offers to upload it.
    ''' </summary>
    Public Sub MakeEDEXMLDirectly(ByVal docE As docEDE, Optional ByVal OutPutFileName As String = "515.xml")

        Try


            ' Only the first cargo row's procedure key decides the branch, so the document needs
            ' at least one cargo and one operation row.
            Dim DopCode As String = docE.EDE_Cargoes(0).CustomsProcedureKey

            Dim DocType As String = docE.EDE_Operation(0).DocumentType
            ' Example: DocumentType "12" with key "10" gives EA15, with key "40" it gives IA15.
            ' Any other DocumentType with key "21" gives IE515, and with key "40" it gives ID15.
            If DocType = "12" Then
                If IsIn(DopCode, "10", "11", "23", "21", "22", "31") Then
                    Dim docEA As docEA15A
                    docEA = ConvertEdeToDocEA15A(docE)

                    ' A converter returning Nothing skips the save and the upload without a
                    ' message.
                    If docEA IsNot Nothing Then
                        Dim fd As New frmDialog
                        fd.OutPutFileName = OutPutFileName
                        fd.Show()

                        ' An empty or blank name left in the dialog means nothing is written or
                        ' uploaded.
                        If fd.OutPutFileName.Trim.Length > 0 Then
                            CreateXML(docEA, fd.OutPutFileName)
                            If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                ' The message type passed here must match the converter used
                                ' above, because UploadXml sends it unchanged to the service.
                                UploadXml(fd.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.ECS_EA15)
                            End If
                        End If

                    End If

                Else
                    Dim docIA As docIA15A
                    docIA = ConvertEdeToDocIA15A(docE)

                    If docIA IsNot Nothing Then
                        Dim fd As New frmDialog
                        fd.OutPutFileName = OutPutFileName
                        fd.Show()

                        If fd.OutPutFileName.Trim.Length > 0 Then
                            CreateXML(docIA, fd.OutPutFileName)
                            If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                UploadXml(fd.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.IMP_IA15)
                            End If
                        End If

                    End If

                End If


            Else

                If IsIn(DopCode, "10", "11", "23", "21", "22", "31") Then
                    Dim doc515A As doc515A
                    doc515A = ConvertEdeToDoc15A(docE)

                    If doc515A IsNot Nothing Then
                        Dim fd As New frmDialog
                        fd.OutPutFileName = OutPutFileName
                        fd.Show()
                        If fd.OutPutFileName.Trim.Length > 0 Then
                            CreateXML(doc515A, fd.OutPutFileName)
                            If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                UploadXml(fd.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.ECS_IE515)
                            End If
                        End If
                    End If

                Else
                    Dim docID As docID15A
                    docID = ConvertEdeToDocID15A(docE)

                    If docID IsNot Nothing Then
                        Dim fd As New frmDialog
                        fd.OutPutFileName = OutPutFileName
                        fd.Show()
                        If fd.OutPutFileName.Trim.Length > 0 Then
                            CreateXML(docID, fd.OutPutFileName)
                            If MsgBox("Να γινει upload ;", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                                UploadXml(fd.OutPutFileName, XMLCreate.gr.gsis.www2.MessageType.IMP_ID15)
                            End If
                        End If

                    End If
                End If

            End If

        Catch ex As Exception
            Throw ex
        End Try
    End Sub


End Class
