' Provides a SOAP client for one remote operation that accepts a submitted, signed XML message and
' returns a processing result, plus the classes that XmlSerializer maps to and from its messages.
' MessageProcessorService sends a MessageSubmissionRequest, which wraps a SubmittedXMLMessageInfo,
' and reads back a MessageSubmissionRequestResult. That result holds a RequestResultState and a
' list of ProcessingError items. Calls can be synchronous or asynchronous; the asynchronous path
' delivers its result through processIncomingMessageCompleted and
' processIncomingMessageCompletedEventArgs. The client also keeps an internal flag that decides
' whether changing Url may switch off default credentials, so the constructor, Url and
' UseDefaultCredentials must update it in a fixed order.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports Microsoft.Web.Services3

Namespace gr.gsis.www2
    
    ''' <summary>
    ''' Client proxy whose Invoke and InvokeAsync calls serialize the request types below into
    ''' document/literal SOAP and deserialize the reply. The XmlInclude entries register the wrapper
    ''' types with the serializer for this binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MessageProcessorPortBinding", [Namespace]:="http://icis.externaldomain.services.ws"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(processIncomingMessageResponse)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(processIncomingMessageRequest))>  _
    Public Class MessageProcessorService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. It is created on the first asynchronous call
        ''' and reused for every later call.
        ''' </summary>
        Private processIncomingMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically because the endpoint
        ''' is local. Once false, a later move of Url to a non-local address may switch them off
        ''' again.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Reads the endpoint from application settings. The assignment passes through the shadowed
        ''' Url setter, where the flag is still False.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.Url = My.MySettings.Default.XMLCreate_gr_gsis_www2_MessageProcessorService
            ' For a local endpoint, default credentials are turned on. The flag must be reset
            ' after that, because the UseDefaultCredentials setter always sets it to True.
            ' Swapping the two lines would leave the flag True.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as an explicit choice, so later Url changes
                ' never alter the credential setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to the base property directly, so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property marks the credential choice as explicit, even if
        ''' the value does not change.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event processIncomingMessageCompleted As processIncomingMessageCompletedEventHandler
        
        ''' <summary>
        ''' Wrapped, literal document style: the argument is sent inside a
        ''' processIncomingMessageRequest element. The reply's processIncomingMessageResults element
        ''' is read as the return value. The SOAPAction is empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="processIncomingMessageRequest", RequestNamespace:="http://icis.externaldomain.services.ws", ResponseNamespace:="http://icis.externaldomain.services.ws", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function processIncomingMessage(ByVal messageRequest As MessageSubmissionRequest) As <System.Xml.Serialization.XmlElementAttribute("processIncomingMessageResults", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> MessageSubmissionRequestResult
            Dim results() As Object = Me.Invoke("processIncomingMessage", New Object() {messageRequest})
            ' The return value is the first entry of the results array that Invoke deserialized.
            Return CType(results(0),MessageSubmissionRequestResult)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state. A later CancelAsync cannot single out this call by a
        ''' state object.
        ''' </summary>
        Public Overloads Sub processIncomingMessageAsync(ByVal messageRequest As MessageSubmissionRequest)
            Me.processIncomingMessageAsync(messageRequest, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed back in the completion event and is the key CancelAsync uses to find
        ''' this call.
        ''' </summary>
        Public Overloads Sub processIncomingMessageAsync(ByVal messageRequest As MessageSubmissionRequest, ByVal userState As Object)
            If (Me.processIncomingMessageOperationCompleted Is Nothing) Then
                Me.processIncomingMessageOperationCompleted = AddressOf Me.OnprocessIncomingMessageOperationCompleted
            End If
            Me.InvokeAsync("processIncomingMessage", New Object() {messageRequest}, Me.processIncomingMessageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes. The completion data is converted into typed event args
        ''' only when a handler is attached; otherwise the result is dropped.
        ''' </summary>
        Private Sub OnprocessIncomingMessageOperationCompleted(ByVal arg As Object)
            ' processIncomingMessageCompletedEvent is the backing delegate field that Visual Basic
            ' creates for the event declared above.
            If (Not (Me.processIncomingMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent processIncomingMessageCompleted(Me, New processIncomingMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call started with the same userState. Its handler then
        ''' receives args whose Cancelled is set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local development endpoint. Nothing or an empty
        ''' reference returns False before any parsing. A string that System.Uri cannot parse, such
        ''' as a relative path, throws instead of returning False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' The operation's input. The signed message is written as a child element, and the three
    ''' identity strings are written as XML attributes on the request element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class MessageSubmissionRequest
        
        ''' <summary>
        ''' Written as an unqualified child element. When it is Nothing, no element is written.
        ''' </summary>
        Private digitallySignedMessageField As SubmittedXMLMessageInfo
        
        Private traderIDField As String
        
        Private wsUserIDField As String
        
        Private wsPassField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property DigitallySignedMessage() As SubmittedXMLMessageInfo
            Get
                Return Me.digitallySignedMessageField
            End Get
            Set
                Me.digitallySignedMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute values; a Nothing string leaves its attribute out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property traderID() As String
            Get
                Return Me.traderIDField
            End Get
            Set
                Me.traderIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property wsUserID() As String
            Get
                Return Me.wsUserIDField
            End Get
            Set
                Me.wsUserIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property wsPass() As String
            Get
                Return Me.wsPassField
            End Get
            Set
                Me.wsPassField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the message payload and describes it. xmlMessage is typed Object, so the serializer
    ''' can write only values whose runtime type it knows how to map.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws/common")>  _
    Public Class SubmittedXMLMessageInfo
        
        Private xmlMessageField As Object
        
        Private messageTypeField As MessageType
        
        Private isXmlStringField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property xmlMessage() As Object
            Get
                Return Me.xmlMessageField
            End Get
            Set
                Me.xmlMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A value-type enum attribute, so it is always written, with its default member when never
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property messageType() As MessageType
            Get
                Return Me.messageTypeField
            End Get
            Set
                Me.messageTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written as "true" or "false". False is the default when the property is never
        ''' set.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property isXmlString() As Boolean
            Get
                Return Me.isXmlStringField
            End Get
            Set
                Me.isXmlStringField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One error entry in a reply. The code and description are unqualified child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws/common/objects")>  _
    Public Class ProcessingError
        
        Private errorCodeField As Integer
        
        Private errorCodeFieldSpecified As Boolean
        
        Private errorDescriptionField As String
        
        ''' <summary>
        ''' errorCode is written only when errorCodeSpecified is True. Setting errorCode to 5 alone
        ''' produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorCode() As Integer
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer reads this companion flag to decide whether to emit errorCode, and sets it
        ''' on reading when the element is present. XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property errorCodeSpecified() As Boolean
            Get
                Return Me.errorCodeFieldSpecified
            End Get
            Set
                Me.errorCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property errorDescription() As String
            Get
                Return Me.errorDescriptionField
            End Get
            Set
                Me.errorDescriptionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Summary status of a processed request. status is always written, while reasonCode depends on
    ''' its Specified flag. requestId is carried as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws/common/objects")>  _
    Public Class RequestResultState
        
        Private statusField As RequestState
        
        Private reasonCodeField As ReasonCode
        
        Private reasonCodeFieldSpecified As Boolean
        
        Private explanationField As String
        
        Private requestIdField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property status() As RequestState
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML unless reasonCodeSpecified is True. After a read, a False flag
        ''' means the reply had no reasonCode, even though this property then holds the enum
        ''' default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property reasonCode() As ReasonCode
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Companion flag for reasonCode. It follows the same serializer rule as
        ''' errorCodeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property reasonCodeSpecified() As Boolean
            Get
                Return Me.reasonCodeFieldSpecified
            End Get
            Set
                Me.reasonCodeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property explanation() As String
            Get
                Return Me.explanationField
            End Get
            Set
                Me.explanationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The operation's return value: one state block plus an optional list of errors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class MessageSubmissionRequestResult
        
        Private resultStateField As RequestResultState
        
        Private processingErrorsField() As ProcessingError
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resultState() As RequestResultState
            Get
                Return Me.resultStateField
            End Get
            Set
                Me.resultStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The list is written as a ProcessingErrors element that contains one Error element per
        ''' entry. Because IsNullable is False, no xsi:nil Error element is written for a Nothing
        ''' entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("Error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ProcessingErrors() As ProcessingError()
            Get
                Return Me.processingErrorsField
            End Get
            Set
                Me.processingErrorsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mirrors the wrapper element of the reply. The synchronous method reads
    ''' processIncomingMessageResults directly from the reply and does not build this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class processIncomingMessageResponse
        
        Private processIncomingMessageResultsField As MessageSubmissionRequestResult
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property processIncomingMessageResults() As MessageSubmissionRequestResult
            Get
                Return Me.processIncomingMessageResultsField
            End Get
            Set
                Me.processIncomingMessageResultsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mirrors the wrapper element of the request, which holds a single messageRequest child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class processIncomingMessageRequest
        
        Private messageRequestField As MessageSubmissionRequest
        
        Public Property messageRequest() As MessageSubmissionRequest
            Get
                Return Me.messageRequestField
            End Get
            Set
                Me.messageRequestField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous call to handlers of processIncomingMessageCompleted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class processIncomingMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw array that InvokeAsync deserialized. Its first entry is the return value when
        ''' the call succeeded.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading Result first throws if the call failed or was cancelled. results(0) is reached
        ''' only on success, so a missing result array is not indexed.
        ''' </summary>
        Public ReadOnly Property Result() As MessageSubmissionRequestResult
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MessageSubmissionRequestResult)
            End Get
        End Property
    End Class
End Namespace
