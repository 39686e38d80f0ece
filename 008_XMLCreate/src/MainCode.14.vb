Imports System.Net
Imports System.IO

Partial Public Class MainCode

    ''' <summary>
    ''' Writes each row of dt as an XML element through the shared writer tw and then recurses into
    ''' related child tables, so one call on a top table emits the whole nested tree. drArr limits
    ''' which rows are written. The recursive calls pass the rows from GetChildRows, so only the
    ''' children of the current row are nested under its element.
    ''' </summary>
    Private Sub ParseTable(ByVal dt As DataTable, ByVal drArr() As DataRow)


        ' A table with no rows writes nothing at all, not even its ROOTTABLE wrapper element.
        If (dt.Rows.Count > 0) Then
            If drArr Is Nothing Then
                ' Select with an empty filter returns every row of the table; this path is taken
                ' when the caller passes no explicit subset of rows.
                drArr = dt.Select("")
            End If
            For Each dr As DataRow In drArr
                ' A ROOTTABLE extended property adds an extra wrapper element around each row,
                ' named by that property's value. It is closed by the second WriteEndElement at
                ' the end of the loop, so the two checks must stay paired.
                If dt.ExtendedProperties.ContainsKey("ROOTTABLE") Then
                    tw.WriteStartElement(Convert.ToString(dt.ExtendedProperties.Item("ROOTTABLE")))
                End If
                ' With UseXMLTags set, the element name is read from the table's extended property
                ' keyed by PropertyTag instead of from TableName.
                If UseXMLTags Then
                    tw.WriteStartElement(dt.ExtendedProperties(PropertyTag))
                Else
                    tw.WriteStartElement(dt.TableName)
                End If

                ' Namespace declarations are written only for tables that are not marked ROOT.
                ' Each extended property whose key starts with "xmlns" becomes one declaration.
                If Not dt.ExtendedProperties.ContainsKey("ROOT") Then
                    For Each strpar As Object In dt.ExtendedProperties.Keys
                        ' For a key such as "xmlns:ds", Substring(6) drops the six characters
                        ' "xmlns:" and declares the prefix "ds" with the property's value as URI.
                        ' The bare key "xmlns" has length 5, so it declares the default namespace
                        ' instead.
                        If Convert.ToString(strpar).StartsWith("xmlns") Then
                            If Convert.ToString(strpar).Length > 5 Then
                                tw.WriteAttributeString("xmlns", Convert.ToString(strpar).Substring(6), Nothing, Convert.ToString(dt.ExtendedProperties.Item(strpar)))
                            Else
                                tw.WriteAttributeString("xmlns", Convert.ToString(dt.ExtendedProperties.Item(strpar)))
                            End If
                        End If
                    Next

                End If

                ' Attributes must be written while the start tag is still open, before any child
                ' element, which is why the columns are walked twice: attribute-mapped columns
                ' first, element columns afterwards. Values that convert to an empty string, such
                ' as DBNull, are skipped, as are columns carrying an EXCLUDE property.
                For Each dc As DataColumn In dt.Columns
                    If dc.ColumnMapping = MappingType.Attribute AndAlso Convert.ToString(dr.Item(dc.ColumnName)).Length > 0 AndAlso Not dc.ExtendedProperties.ContainsKey("EXCLUDE") Then
                        ' Γράφει Επιφάνεια 
                        tw.WriteAttributeString(Convert.ToString(dc.ColumnName), Convert.ToString(dr.Item(dc.ColumnName)))
                    End If
                Next
                ' The second pass writes every non-attribute column as a child element, with the
                ' same empty and EXCLUDE filters. A null column therefore produces no element
                ' rather than an empty one.
                For Each dc As DataColumn In dt.Columns
                    If Convert.ToString(dr.Item(dc.ColumnName)).Length > 0 AndAlso Not dc.ExtendedProperties.ContainsKey("EXCLUDE") AndAlso dc.ColumnMapping <> MappingType.Attribute Then
                        'Γράφει Κόμβο 
                        If UseXMLTags Then
                            ' In tag mode, a column without a PropertyTag property is left out
                            ' entirely, whereas plain mode writes every column under its
                            ' ColumnName.
                            If dc.ExtendedProperties.ContainsKey(PropertyTag) Then
                                ' Decimal columns are formatted with the invariant culture, so the
                                ' separator is always a dot; 1234.5 is written as "1234.5" even
                                ' where the machine culture would give "1234,5". The type check
                                ' compares type names as strings.
                                If dc.DataType.ToString() = GetType(Decimal).ToString() Then
                                    tw.WriteElementString(dc.ExtendedProperties.Item(PropertyTag), CDec(dr.Item(dc.ColumnName)).ToString(System.Globalization.CultureInfo.InvariantCulture))
                                Else
                                    tw.WriteElementString(dc.ExtendedProperties.Item(PropertyTag), Convert.ToString(dr.Item(dc.ColumnName)))
                                End If

                            End If

                        Else
                            ' Plain mode applies the same invariant Decimal formatting, using the
                            ' column name as the element name.
                            If dc.DataType.ToString() = GetType(Decimal).ToString() Then
                                tw.WriteElementString(dc.ColumnName, CDec(dr.Item(dc.ColumnName)).ToString(System.Globalization.CultureInfo.InvariantCulture))
                            Else

                                tw.WriteElementString(dc.ColumnName, Convert.ToString(dr.Item(dc.ColumnName)))
                            End If
                        End If
                    End If
                Next
                ' GetTableChilren returns a dataset whose first table lists, for each child
                ' relation, the child TableName and RelationName. Sorting that table by its
                ' Sequence column fixes the order in which the child elements appear inside this
                ' row.
                If dt.ChildRelations.Count > 0 Then
                    Dim dsTableChildren As DataSet = GetTableChilren(dt.TableName)
                    Dim drTableChildren() As DataRow = dsTableChildren.Tables(0).Select("", "Sequence")
                    For j As Integer = 0 To drTableChildren.Length - 1
                        Dim dr_temp As DataRow = drTableChildren(j)
                        ' Only this row's child rows through the named relation are passed down,
                        ' so child elements stay under their own parent. A parent row with no
                        ' children in a relation writes nothing for that relation.
                        ParseTable(ds.Tables.Item(dr_temp.Item("TableName")), dr.GetChildRows(dr_temp.Item("RelationName")))
                    Next

                End If
                ' This closes the row element; the following WriteEndElement closes the ROOTTABLE
                ' wrapper opened at the top of the loop.
                tw.WriteEndElement()
                If dt.ExtendedProperties.ContainsKey("ROOTTABLE") Then
                    tw.WriteEndElement()
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the name of the first table in ds, in Tables order, that carries a ROOT extended
    ''' property. If no table has one, it throws a general Exception, since the schema then defines
    ''' no root.
    ''' </summary>
    Private Function GetRootElement() As String
        For Each dt As DataTable In ds.Tables
            If dt.ExtendedProperties.ContainsKey("ROOT") Then
                Return dt.TableName
            End If
        Next
        Throw New Exception("Σφάλμα κατα την Δημιουργία XML (Λάθος σχήμα.Δεν έχει οριστεί πίνακας ROOT)")
    End Function
#Region "GSIS"
#Region "Movement Retrieval"

    ''' <summary>
    ''' Asks the movement retrieval web service for the outgoing movement keyed by the given LRN and
    ''' returns its movement reference through GetXMLResult. The steps are: set the process-wide
    ''' connection options, call CheckServerTime, build the request, attach the username token, then
    ''' call retrieveMovement. Unlike RetrieveXMLResult, this method takes the domain from the
    ''' caller.
    ''' </summary>
    Public Function RetrieveMRN(ByVal LRN As String, ByVal domain As gr.gsis.www21.Domains, ByVal MessageType As gr.gsis.www2.MessageType) As String
        Try
            ' ServicePointManager settings are process-wide, so they apply to every later HTTP
            ' call the application makes, not just this request. The Or-combined flags allow TLS
            ' 1.2, 1.1 or 1.0 to be negotiated.
            System.Net.ServicePointManager.Expect100Continue = True
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12 Or System.Net.SecurityProtocolType.Tls11 Or System.Net.SecurityProtocolType.Tls
            System.Net.ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf ValidateCertificate)
            CheckServerTime()

            Dim srMovementValidation As New gr.gsis.www21.MovementRetrievalService
            Dim mvReq As New gr.gsis.www21.MovementRequest
            mvReq.isXmlString = True

            mvReq.messageDirectionType = gr.gsis.www21.MessageDirectionTypes.OutGoing

            'Επιλογή τύπου μηνύματος ανάλογα με τον κωδικό τελωνειακης διαδικασίας 
            If (MessageType = gr.gsis.www2.MessageType.ECS_IE515) Then
                ' Each procedure enum value maps to the service code of its "15" request message,
                ' for example ECS_IE515 to "IE515". If no branch matches, messageType keeps its
                ' default value.
                mvReq.messageType = "IE515"
            ElseIf (MessageType = gr.gsis.www2.MessageType.ECS_EA15) Then
                mvReq.messageType = "EA15"
            ElseIf (MessageType = gr.gsis.www2.MessageType.IMP_ID15) Then
                mvReq.messageType = "ID15"
            ElseIf (MessageType = gr.gsis.www2.MessageType.IMP_IA15) Then
                mvReq.messageType = "IA15"
            ElseIf (MessageType = gr.gsis.www2.MessageType.EMCS_EF15) Then
                mvReq.messageType = "EF15"
            ElseIf (MessageType = gr.gsis.www2.MessageType.EMCS_VA15) Then
                mvReq.messageType = "VA15"
            ElseIf (MessageType = gr.gsis.www2.MessageType.NCTS_IE015) Then
                mvReq.messageType = "IE015"
            ElseIf (MessageType = gr.gsis.www2.MessageType.NCTS_TF015) Then
                mvReq.messageType = "TF015"
            ElseIf (MessageType = gr.gsis.www2.MessageType.DCL_DX315) Then
                mvReq.messageType = "DX315"
            End If


            ' The lookup is by key type LRN with the caller's LRN as key, for any role within the
            ' given domain.
            mvReq.domain = domain
            mvReq.role = gr.gsis.www21.DomainRoles.AnyRole
            mvReq.typeOfKey = gr.gsis.www21.KeyTypes.LRN
            mvReq.key = LRN

            ' Two credential sets are used. wsUserID, wsPass and traderID travel inside the
            ' request body, while WLUSERID and WLPASSWORD go into the SOAP security header through
            ' the token below.
            mvReq.wsUserID = My.Settings.WSUSERID
            mvReq.wsPass = My.Settings.WSPASSWORD
            mvReq.traderID = My.Settings.TRADERID

            ' PasswordOption.SendPlainText places the password in the token as it is, not as a
            ' digest.
            Dim Token As New Microsoft.Web.Services3.Security.Tokens.UsernameToken(My.Settings.WLUSERID, My.Settings.WLPASSWORD, Microsoft.Web.Services3.Security.Tokens.PasswordOption.SendPlainText)

            ' Add the username token to the SOAP request's security token collection
            Dim mvtoken As Microsoft.Web.Services3.SoapContext = srMovementValidation.RequestSoapContext
            ' The token has to be in RequestSoapContext before retrieveMovement is called, because
            ' the context is applied when the request is sent.
            mvtoken.Security.Tokens.Add(DirectCast(Token, Microsoft.Web.Services3.Security.Tokens.SecurityToken))

            ' The empty result object is replaced at once by the service reply.
            Dim mrreply As New gr.gsis.www21.MovementRequestResult
            mrreply = srMovementValidation.retrieveMovement(mvReq)
            Return GetXMLResult(mrreply)
        Catch ex As Exception
            Throw ex
        Finally
        End Try

    End Function
    ''' <summary>
    ''' Turns a service reply into a movement reference string. The status and reason codes are
    ''' mapped to Greek texts, and for any non-OK status they are shown in a message box; processing
    ''' then continues and the reference is still read from movementInfo. It returns Nothing for a
    ''' missing reply and "" when the reply carries no reference.
    ''' </summary>
    Private Shared Function GetXMLResult(ByVal pr As gr.gsis.www21.MovementRequestResult) As String
        Dim StatusDescription As String = ""
        Dim ReasonDescription As String = ""
        Dim MRN As String = ""
        ' A null reply yields Nothing rather than "", so callers must handle both values.
        If pr Is Nothing Then
            Return Nothing
        End If

        '=== Σφάλματα σύνταξης XML
        Select Case pr.resultState.status
            ' The status describes the request's overall outcome. A status not listed here leaves
            ' StatusDescription empty.
            Case gr.gsis.www21.RequestState.InvalidXml
                StatusDescription = "Το μηνυμα δεν ειναι εκγυρο αρχειο XML"
            Case gr.gsis.www21.RequestState.TooManyFound
                StatusDescription = "Τα αποτελέσματα αναζήτησης ξεπερνουν το μέγιστο αριθμό κινήσεων (= 150) "
            Case gr.gsis.www21.RequestState.InvalidSignature
                StatusDescription = "Λάθος ψηφιακή υπογραφή μηνύματος XML (invalid signature)"
            Case gr.gsis.www21.RequestState.NothingFound
                StatusDescription = "Δεν βρέθηκαν αποτελέσματα στην αναζητηση σας (NothingFound)"
            Case gr.gsis.www21.RequestState.NotAuthorized
                StatusDescription = "Δεν έχετε εξουσιοδότηση (NotAuthorized)"
            Case gr.gsis.www21.RequestState.OK
                StatusDescription = "Η υποβολή του μηνύματος ηταν επιτυχής (ok)"
            Case gr.gsis.www21.RequestState.OtherError
                StatusDescription = "Σφάλμα κατα την υποβολή του μηνύματος (OtherError)"
            Case gr.gsis.www21.RequestState.ValError
                StatusDescription = "Βρέθηκε συντακτικό λάθος στο μήνυμα σας (ValError)"
            Case gr.gsis.www21.RequestState.WrongState
                StatusDescription = "Το LRN δεν είναι μοναδικό ή Το σύστημα αναμένει μήνυμα σε διαφορετική κατάσταση(WrongState)"
        End Select

        '=== Σφάλματα περιεχομένου XML
        Select Case pr.resultState.reasonCode
            ' The reason code gives the detail behind the status. OutputError and ServiceCodeError
            ' map to an empty text, so for them only the status line and any explanation are
            ' shown.
            Case gr.gsis.www21.ReasonCode.WrongUserCredentials
                ReasonDescription = "Λαθος username /password"
            Case gr.gsis.www21.ReasonCode.GeneralError
                ReasonDescription = "Γενικά λάθη , επικοινωνήστε με τον υπεύθυνο του συστήματος"
            Case gr.gsis.www21.ReasonCode.InvalidMessageContent
                ReasonDescription = "Μη εγκυρο περιεχόμενο μηνύματος( Invalid Message Content)"
            Case gr.gsis.www21.ReasonCode.InvalidMessageType
                ReasonDescription = "Μη εγκυρος τυπος μηνύματος( Invalid Message Type)"
            Case gr.gsis.www21.ReasonCode.KeyTypeError
                ReasonDescription = "Μη επιτρεπτός συνδυασμός υποσυστηματος -ρολου(Key Type Error)"
            Case gr.gsis.www21.ReasonCode.NoSignatureFound
                ReasonDescription = "Δεν βρέθηκε ψηφιακή υπογραφή (NoSignatureFound)"
            Case gr.gsis.www21.ReasonCode.NoUserAuthorization
                ReasonDescription = "Δεν εχετε εξουσιοδότηση (NoTraderAuthorization)"
            Case gr.gsis.www21.ReasonCode.NotSupportedDomain
                ReasonDescription = "Το υποσύστημα που έχει δηλωθεί δεν υποστηρίζεται απο την υπηρεσία αναζήτησης (NotSupportedDomain)"
            Case gr.gsis.www21.ReasonCode.NotSupportedMessageType
                ReasonDescription = "O τύπος μηνύματος που έχει δηλωθεί δεν υποστηρίζεται (NotSupportedMessageType)"
            Case gr.gsis.www21.ReasonCode.OutputError
                ReasonDescription = ""
            Case gr.gsis.www21.ReasonCode.PeriodError
                ReasonDescription = "Η ημερομηνία εναρξης ειναι μεταγενέστερη της ημερομηνίας λήξης (PeriodError)"
            Case gr.gsis.www21.ReasonCode.RoleError
                ReasonDescription = "Το παρόν υποσύστημα δεν συνδέετεαι με τον παρόν ρόλο (RoleError)"
            Case gr.gsis.www21.ReasonCode.RulesConditionasError
                ReasonDescription = "Βρέθηκαν σφάλματα στους κανόνες του μηνύματος (RulesConditionasError)"
            Case gr.gsis.www21.ReasonCode.ServiceCodeError
                ReasonDescription = ""
            Case gr.gsis.www21.ReasonCode.SyntacticValidationError
                ReasonDescription = "Βρέθηκαν συντακτικά λάθη στο μήνυμα (SyntacticValidationError)"
            Case gr.gsis.www21.ReasonCode.TechnicalProblem
                ReasonDescription = "Υπήρξε τεχνικό πρόβλημα (TechnicalProblem)"
            Case gr.gsis.www21.ReasonCode.WrongCredentials
                ReasonDescription = "Εσφαλμένο UserName ή/και password (WrongCredentials)"
            Case gr.gsis.www21.ReasonCode.WrongDeclaredMessageType
                ReasonDescription = "Λάθος τύπος μηνύματος (WrongDeclaredMessageType)"
            Case gr.gsis.www21.ReasonCode.WrongSignature
                ReasonDescription = "Λάθος ψηφιακή υπογραφή (WrongSignature)"
        End Select

        'Search results
        If pr.resultState.status <> gr.gsis.www21.RequestState.OK Then
            ' When the server's free-text explanation is non-blank, it is appended on its own
            ' line. The box then shows the status text, the reason text and the explanation, one
            ' per line.
            Dim strExplanation As String = pr.resultState.explanation
            If strExplanation.Trim.Length > 0 Then
                ReasonDescription += vbCrLf & strExplanation
            End If
            ' The message box only informs the user; the method does not return early after it is
            ' closed.
            MsgBox(StatusDescription & vbCrLf & ReasonDescription, MsgBoxStyle.Information, "Σφάλμα μηνύματος")
        End If

        ' movementInfo is read even after a failed status.
        Dim mi As gr.gsis.www21.MovementInfo = pr.movementInfo

        'Απαντησης 15 
        If Not IsNothing(mi.movementReference) Then
            ' MRN keeps its initial "" when the reference is Nothing.
            MRN = mi.movementReference
        End If
        Return MRN
    End Function
#End Region
#Region "XML IE 516/IA15 Retrieval"
    ''' <summary>
    ''' Fetches the "16" response message for the given LRN and loads its XML into a DataSet through
    ''' GetIE516Result. The connection setup, request fields and credentials are the same as in
    ''' RetrieveMRN. Here, however, the domain is derived from MessageType instead of being passed
    ''' in.
    ''' </summary>
    Public Function RetrieveXMLResult(ByVal LRN As String, ByVal MessageType As gr.gsis.www2.MessageType) As DataSet
        Try
            System.Net.ServicePointManager.Expect100Continue = True
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12 Or System.Net.SecurityProtocolType.Tls11 Or System.Net.SecurityProtocolType.Tls
            System.Net.ServicePointManager.ServerCertificateValidationCallback = New System.Net.Security.RemoteCertificateValidationCallback(AddressOf ValidateCertificate)
            CheckServerTime()

            Dim srRetrieval As New gr.gsis.www21.MovementRetrievalService()
            Dim req As New gr.gsis.www21.MovementRequest()
            req.isXmlString = True

            req.messageDirectionType = gr.gsis.www21.MessageDirectionTypes.OutGoing

            'Επιλογή τύπου μηνύματος ανάλογα με τον κωδικό τελωνειακης διαδικασίας 

            Dim domain As gr.gsis.www21.Domains

            ' Each "15" request type maps to its "16" counterpart and its domain: ECS_IE515 gives
            ' "IE516" in ECS, and DCL_DX315 gives "DX316" in DCL. If no branch matches, domain
            ' keeps the enum's default value and messageType is left unset.
            If (MessageType = gr.gsis.www2.MessageType.ECS_IE515) Then
                req.messageType = "IE516"
                domain = gr.gsis.www21.Domains.ECS
            ElseIf (MessageType = gr.gsis.www2.MessageType.ECS_EA15) Then
                req.messageType = "EA16"
                domain = gr.gsis.www21.Domains.ECS
            ElseIf (MessageType = gr.gsis.www2.MessageType.IMP_ID15) Then
                req.messageType = "ID16"
                domain = gr.gsis.www21.Domains.IMP
            ElseIf (MessageType = gr.gsis.www2.MessageType.IMP_IA15) Then
                req.messageType = "IA16"
                domain = gr.gsis.www21.Domains.IMP
            ElseIf (MessageType = gr.gsis.www2.MessageType.EMCS_EF15) Then
                req.messageType = "EF16"
                domain = gr.gsis.www21.Domains.EMCS
            ElseIf (MessageType = gr.gsis.www2.MessageType.EMCS_VA15) Then
                req.messageType = "VA16"
                domain = gr.gsis.www21.Domains.EMCS

            ElseIf (MessageType = gr.gsis.www2.MessageType.NCTS_IE015) Then
                req.messageType = "IE016"
                domain = gr.gsis.www21.Domains.NCTS
            ElseIf (MessageType = gr.gsis.www2.MessageType.NCTS_TF015) Then
                req.messageType = "TF016"
                domain = gr.gsis.www21.Domains.NCTS
            ElseIf (MessageType = gr.gsis.www2.MessageType.DCL_DX315) Then
                req.messageType = "DX316"
                domain = gr.gsis.www21.Domains.DCL
            End If

            req.domain = domain
            req.role = gr.gsis.www21.DomainRoles.AnyRole
            req.typeOfKey = gr.gsis.www21.KeyTypes.LRN
            req.key = LRN

            req.wsUserID = My.Settings.WSUSERID
            req.wsPass = My.Settings.WSPASSWORD
            req.traderID = My.Settings.TRADERID

            Dim Token As New Microsoft.Web.Services3.Security.Tokens.UsernameToken(My.Settings.WLUSERID, My.Settings.WLPASSWORD, Microsoft.Web.Services3.Security.Tokens.PasswordOption.SendPlainText)

            ' Add the username token to the SOAP request's security token collection
            Dim tokens As Microsoft.Web.Services3.SoapContext = srRetrieval.RequestSoapContext
            tokens.Security.Tokens.Add(DirectCast(Token, Microsoft.Web.Services3.Security.Tokens.SecurityToken))

            Dim reply As New gr.gsis.www21.MovementRequestResult
            reply = srRetrieval.retrieveMovement(req)
            ' The reply is parsed into a DataSet instead of being reduced to a reference string.
            Return GetIE516Result(reply)
        Catch ex As Exception
            Throw ex
        Finally
        End Try

    End Function
    ''' <summary>
    ''' Applies the same status and reason mapping and message box as GetXMLResult, but without
    ''' appending the server explanation. It then builds a DataSet from the XML of the first message
    ''' in movementInfo. It returns Nothing for a missing reply and an empty DataSet when there are
    ''' no messages.
    ''' </summary>
    Private Shared Function GetIE516Result(ByVal pr As gr.gsis.www21.MovementRequestResult) As DataSet
        Dim StatusDescription As String = ""
        Dim ReasonDescription As String = ""

        ' The DataSet is created before the null check, so it is returned empty whenever the reply
        ' holds no messages.
        Dim ds As New DataSet
        If pr Is Nothing Then
            Return Nothing
        End If

        '=== Σφάλματα σύνταξης XML
        Select Case pr.resultState.status
            Case gr.gsis.www21.RequestState.InvalidXml
                StatusDescription = "Το μηνυμα δεν ειναι εκγυρο αρχειο XML"
            Case gr.gsis.www21.RequestState.TooManyFound
                StatusDescription = "Τα αποτελέσματα αναζήτησης ξεπερνουν το μέγιστο αριθμό κινήσεων (= 150) "
            Case gr.gsis.www21.RequestState.InvalidSignature
                StatusDescription = "Λάθος ψηφιακή υπογραφή μηνύματος XML (invalid signature)"
            Case gr.gsis.www21.RequestState.NothingFound
                StatusDescription = "Δεν βρέθηκαν αποτελέσματα στην αναζητηση σας (NothingFound)"
            Case gr.gsis.www21.RequestState.NotAuthorized
                StatusDescription = "Δεν έχετε εξουσιοδότηση (NotAuthorized)"
            Case gr.gsis.www21.RequestState.OK
                StatusDescription = "Η υποβολή του μηνύματος ηταν επιτυχής (ok)"
            Case gr.gsis.www21.RequestState.OtherError
                StatusDescription = "Σφάλμα κατα την υποβολή του μηνύματος (OtherError)"
            Case gr.gsis.www21.RequestState.ValError
                StatusDescription = "Βρέθηκε συντακτικό λάθος στο μήνυμα σας (ValError)"
            Case gr.gsis.www21.RequestState.WrongState
                StatusDescription = "Το LRN δεν είναι μοναδικό ή Το σύστημα αναμένει μήνυμα σε διαφορετική κατάσταση(WrongState)"
        End Select

        '=== Σφάλματα περιεχομένου XML
        Select Case pr.resultState.reasonCode
            Case gr.gsis.www21.ReasonCode.WrongUserCredentials
                ReasonDescription = "Λαθος username /password"
            Case gr.gsis.www21.ReasonCode.GeneralError
                ReasonDescription = "Γενικά λάθη , επικοινωνήστε με τον υπεύθυνο του συστήματος"
            Case gr.gsis.www21.ReasonCode.InvalidMessageContent
                ReasonDescription = "Μη εγκυρο περιεχόμενο μηνύματος( Invalid Message Content)"
            Case gr.gsis.www21.ReasonCode.InvalidMessageType
                ReasonDescription = "Μη εγκυρος τυπος μηνύματος( Invalid Message Type)"
            Case gr.gsis.www21.ReasonCode.KeyTypeError
                ReasonDescription = "Μη επιτρεπτός συνδυασμός υποσυστηματος -ρολου(Key Type Error)"
            Case gr.gsis.www21.ReasonCode.NoSignatureFound
                ReasonDescription = "Δεν βρέθηκε ψηφιακή υπογραφή (NoSignatureFound)"
            Case gr.gsis.www21.ReasonCode.NoUserAuthorization
                ReasonDescription = "Δεν εχετε εξουσιοδότηση (NoTraderAuthorization)"
            Case gr.gsis.www21.ReasonCode.NotSupportedDomain
                ReasonDescription = "Το υποσύστημα που έχει δηλωθεί δεν υποστηρίζεται απο την υπηρεσία αναζήτησης (NotSupportedDomain)"
            Case gr.gsis.www21.ReasonCode.NotSupportedMessageType
                ReasonDescription = "O τύπος μηνύματος που έχει δηλωθεί δεν υποστηρίζεται (NotSupportedMessageType)"
            Case gr.gsis.www21.ReasonCode.OutputError
                ReasonDescription = ""
            Case gr.gsis.www21.ReasonCode.PeriodError
                ReasonDescription = "Η ημερομηνία εναρξης ειναι μεταγενέστερη της ημερομηνίας λήξης (PeriodError)"
            Case gr.gsis.www21.ReasonCode.RoleError
                ReasonDescription = "Το παρόν υποσύστημα δεν συνδέετεαι με τον παρόν ρόλο (RoleError)"
            Case gr.gsis.www21.ReasonCode.RulesConditionasError
                ReasonDescription = "Βρέθηκαν σφάλματα στους κανόνες του μηνύματος (RulesConditionasError)"
            Case gr.gsis.www21.ReasonCode.ServiceCodeError
                ReasonDescription = ""
            Case gr.gsis.www21.ReasonCode.SyntacticValidationError
                ReasonDescription = "Βρέθηκαν συντακτικά λάθη στο μήνυμα (SyntacticValidationError)"
            Case gr.gsis.www21.ReasonCode.TechnicalProblem
                ReasonDescription = "Υπήρξε τεχνικό πρόβλημα (TechnicalProblem)"
            Case gr.gsis.www21.ReasonCode.WrongCredentials
                ReasonDescription = "Εσφαλμένο UserName ή/και password (WrongCredentials)"
            Case gr.gsis.www21.ReasonCode.WrongDeclaredMessageType
                ReasonDescription = "Λάθος τύπος μηνύματος (WrongDeclaredMessageType)"
            Case gr.gsis.www21.ReasonCode.WrongSignature
                ReasonDescription = "Λάθος ψηφιακή υπογραφή (WrongSignature)"
        End Select

        'Έρευνα αποτελεσμάτων
        If pr.resultState.status <> gr.gsis.www21.RequestState.OK Then
            ' Unlike GetXMLResult, the server's explanation text is not added to this message.
            MsgBox(StatusDescription & vbCrLf & ReasonDescription, MsgBoxStyle.Information, "Σφάλμα μηνύματος")
        End If

        ' The new instance is immediately replaced by the reply's movementInfo.
        Dim mi As New gr.gsis.www21.MovementInfo
        mi = pr.movementInfo()

        'if OK
        If mi.messages.Length > 0 Then
            'επιστροφή IE516
            Dim message As gr.gsis.www21.IcisIEMessageInfo = mi.messages(0)
            ' Only the first message is used; any further entries are ignored. Loading xmlData
            ' into an XmlDocument first means malformed XML throws here, before ReadXml is
            ' reached. OuterXml is then encoded as UTF-8 bytes into a MemoryStream, and ReadXml
            ' infers tables from the elements because the new DataSet has no schema.
            Dim xmlres As System.Xml.XmlDocument = New System.Xml.XmlDocument()
            xmlres.LoadXml(message.IEMessage.xmlData)
            ds.ReadXml(New System.IO.MemoryStream(System.Text.Encoding.UTF8.GetBytes(xmlres.OuterXml)))
        End If
        Return ds
    End Function

#End Region

    ''' <summary>
    ''' Builds the output XML directly from a dataset that is already filled, with UseXMLTags set so
    ''' ParseTable names elements from PropertyTag. AsciiFilePath is not set here, so the default
    ''' output name in CreateGSISXML comes from whatever value it already holds.
    ''' </summary>
    Public Sub LoadMYFSalesDiskDirect(ByVal ds As dsMonthlyMYF)

        UseXMLTags = True
        CreateGSISXML(ds)
    End Sub

    ''' <summary>
    ''' Reads the text file into a dataset and then writes the XML. fname is stored in AsciiFilePath
    ''' so CreateGSISXML can name the output after it; for example, "sales.txt" gives "sales.xml"
    ''' when OutPutFileName is empty.
    ''' </summary>
    Public Sub LoadMYFSalesDisk(ByVal fname As String, Optional ByVal OutPutFileName As String = "")
        AsciiFilePath = fname
        PrintOnSave = False
        UseXMLTags = True
        Dim ds As dsMonthlyMYF = getMYFDataset(fname)
        CreateGSISXML(ds, OutPutFileName)
    End Sub


    ''' <summary>
    ''' Parses the sales text file into a dataset with one header row and one totals row per
    ''' following line. The first line holds the header values in double quotes. Splitting on the
    ''' quote character places them at odd indexes: "A";"B";"C";"D" splits into "", A, ;, B, ;, C,
    ''' ;, D, "", so the values sit at indexes 1, 3, 5 and 7.
    ''' </summary>
    Public Function getMYFDataset(fname As String) As dsMonthlyMYF

        Dim ds As New dsMonthlyMYF
        ' Constraints are switched off so rows can be added while loading without the dataset's
        ' constraints being checked.
        ds.EnforceConstraints = False

        ' Encoding.Default reads the file in the system's ANSI code page.
        Dim sw As New StreamReader(fname, System.Text.Encoding.Default)
        Try
        Dim s1 As String
        ' An empty file leaves s1 as Nothing, and Split then throws. A header with fewer than four
        ' quoted values throws IndexOutOfRangeException.
        s1 = sw.ReadLine

        Dim buff() As String = s1.Split(""""c)

        Dim hdr As dsMonthlyMYF.HeaderRow = ds.Header.NewHeaderRow
        hdr.actor_afm = buff(1)
        hdr.month = buff(3)
        hdr.year = buff(5)
        hdr.branch = buff(7)
        ds.Header.AddHeaderRow(hdr)
        s1 = sw.ReadLine

        ' Each remaining line is split on semicolons into: 0 kind, 1 associate VAT number, 2
        ' subtype, 3 name, 4 date, 5 invoice count, 6 amount and 7 tax. The loop ends when
        ' ReadLine returns Nothing at end of file.
        Do Until s1 Is Nothing
            buff = s1.Split(";"c)
            Dim myftr As dsMonthlyMYF.MYFTotalsRow = ds.MYFTotals.NewMYFTotalsRow()
            With myftr
                .AssociateName = buff(3)
                .AssociateVAT = buff(1)
                ' The string fields are converted to numbers for these comparisons, so a
                ' non-numeric value throws InvalidCastException. Kind 1 with subtype 1 gives
                ' Issued_Record and any other subtype gives Issued_Annulled; kind 2 with subtype 3
                ' gives Received_Record and otherwise Received_Annulled. Any other kind leaves
                ' RecordType unset.
                If buff(0) = 1 Then
                    If buff(2) = 1 Then
                        .RecordType = dsMonthlyMYF.RecordTypeEnum.Issued_Record
                    Else
                        .RecordType = dsMonthlyMYF.RecordTypeEnum.Issued_Annulled
                    End If
                End If
                If buff(0) = 2 Then
                    If buff(2) = 3 Then
                        .RecordType = dsMonthlyMYF.RecordTypeEnum.Received_Record
                    Else
                        .RecordType = dsMonthlyMYF.RecordTypeEnum.Received_Annulled
                    End If

                End If

                ' These checks run after the ones above and override them. A VAT field of exactly
                ' "999999999" turns kind 1 into Erroneous_Issued and kind 2 into
                ' Erroneous_Received, whatever the subtype.
                If buff(0) = 1 Then
                    If buff(1) = "999999999" Then
                        .RecordType = dsMonthlyMYF.RecordTypeEnum.Erroneous_Issued
                    End If
                End If
                If buff(0) = 2 Then
                    If buff(1) = "999999999" Then
                        .RecordType = dsMonthlyMYF.RecordTypeEnum.Erroneous_Received
                    End If
                End If

                ' After trailing spaces are trimmed, the date must be exactly six digits: a
                ' two-digit year, then month, then day. Any other form throws FormatException.
                .RefDate = Date.ParseExact(buff(4).TrimEnd, "yyMMdd", Globalization.CultureInfo.CurrentCulture)
                .NonObl = False
                .CashReg_ID = ""
                ' Leading padding is trimmed before the count is assigned to the row.
                .TotalInvoices = buff(5).TrimStart()
                ' Amounts are parsed with the el-GR culture, where the comma is the decimal
                ' separator and the dot groups thousands; "1.234,56" becomes 1234.56.
                .TotalAmount = Decimal.Parse(buff(6), Globalization.CultureInfo.GetCultureInfo("el-GR"))
                .TotalTax = Decimal.Parse(buff(7), Globalization.CultureInfo.GetCultureInfo("el-GR"))

            End With
            ds.MYFTotals.AddMYFTotalsRow(myftr)

            s1 = sw.ReadLine
        Loop
        Finally
            ' The reader is closed even when a line fails to parse; the exception still
            ' propagates, so the caller receives no dataset.
            sw.Close()
        End Try
        Return ds

    End Function

    ''' <summary>
    ''' Converts the monthly dataset into packages with CreateGSISPackages and does nothing if that
    ''' returns Nothing. Otherwise it proposes an output file name, shows frmDialog, and calls
    ''' CreateXML with the dialog's OutPutFileName if it is non-blank after Show returns.
    ''' </summary>
    Public Sub CreateGSISXML(ByVal ds As dsMonthlyMYF, Optional ByVal OutPutFileName As String = "")
        Dim gsisds As dsGSISPackages = CreateGSISPackages(ds)
        If Not gsisds Is Nothing Then
            Dim f2 As frmDialog = New frmDialog
            If OutPutFileName.TrimEnd.Length > 0 Then
                f2.OutPutFileName = OutPutFileName
            Else
                ' The default name is the file name of AsciiFilePath, without its folder or
                ' extension, plus ".xml"; "C:\data\sales.txt" gives "sales.xml". Having no folder,
                ' it resolves against the current directory.
                f2.OutPutFileName = System.IO.Path.GetFileNameWithoutExtension(AsciiFilePath) & ".xml"

            End If

            f2.Show()
            If f2.OutPutFileName.Trim.Length > 0 Then
                CreateXML(gsisds, f2.OutPutFileName)
            End If
        End If


    End Sub


#End Region

    End Class
