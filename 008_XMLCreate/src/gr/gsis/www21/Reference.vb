' Defines a SOAP client for a movement-retrieval service, plus the request and response types that
' XmlSerializer maps to its messages. A caller fills a MovementRequest and passes it to
' MovementRetrievalService.retrieveMovement, which blocks, or to retrieveMovementAsync, which
' reports completion through the retrieveMovementCompleted event. Either way the caller gets a
' MovementRequestResult holding a RequestResultState and a MovementInfo with its exchanged
' messages. Beyond its base class, the client keeps one flag recording whether
' UseDefaultCredentials was chosen explicitly; the Url setter reads it so that credentials
' switched on for a localhost endpoint are switched off when the address moves elsewhere. The data
' classes carry no logic; their attributes only fix element versus attribute placement and XML
' namespaces.
Option Strict On
Option Explicit On


Namespace gr.gsis.www21
    
    ''' <summary>
    ''' Client proxy on the Microsoft.Web.Services3 client protocol; the binding attribute ties its
    ''' operations to MovementRetrievalPortBinding in the service namespace, and every call goes to
    ''' the address currently held in Url.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MovementRetrievalPortBinding", [Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class MovementRetrievalService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync; it stays Nothing until the first asynchronous
        ''' call and is reused for every later one.
        ''' </summary>
        Private retrieveMovementOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' While False, the Url setter may clear default credentials on its own; any assignment
        ''' through the public UseDefaultCredentials property sets it to True for good.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The assignment goes through the shadowed Url setter below, not straight to the base
            ' property.
            Me.Url = My.MySettings.Default.XMLCreate_gr_gsis_www21_MovementRetrievalService
            ' For a localhost endpoint on port 1024 or higher, default credentials are switched on
            ' through the public setter, which marks the flag True; the next line must therefore
            ' come after it, or the Url setter could never clear these credentials again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the credentials are treated as a caller choice, so later
                ' address changes never alter them.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the address can undo credentials that were
        ''' switched on only because the endpoint was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base address is replaced only after the check, because the check reads the
                ' old value from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment, even of the current value, marks the
        ''' credentials as explicitly chosen.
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
        
        Public Event retrieveMovementCompleted As retrieveMovementCompletedEventHandler
        
        ''' <summary>
        ''' Document/literal wrapped call: the request is serialized inside a
        ''' retrieveMovementRequest element in the service namespace, and the reply is read from an
        ''' unqualified movementRequestResult element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestElementName:="retrieveMovementRequest", RequestNamespace:="http://icis.externaldomain.services.ws", ResponseNamespace:="http://icis.externaldomain.services.ws", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function retrieveMovement(ByVal requestData As MovementRequest) As <System.Xml.Serialization.XmlElementAttribute("movementRequestResult", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> MovementRequestResult
            ' Invoke sends the request and waits for the deserialized reply; the single return
            ' value is at index 0, and a SOAP fault surfaces as an exception thrown from Invoke.
            Dim results() As Object = Me.Invoke("retrieveMovement", New Object() {requestData})
            Return CType(results(0),MovementRequestResult)
        End Function
        
        ''' <summary>
        ''' Passes no user state, so overlapping calls made through this overload cannot be told
        ''' apart in the completion event.
        ''' </summary>
        Public Overloads Sub retrieveMovementAsync(ByVal requestData As MovementRequest)
            Me.retrieveMovementAsync(requestData, Nothing)
        End Sub
        
        Public Overloads Sub retrieveMovementAsync(ByVal requestData As MovementRequest, ByVal userState As Object)
            ' The callback delegate is created only once and then reused for every call.
            If (Me.retrieveMovementOperationCompleted Is Nothing) Then
                Me.retrieveMovementOperationCompleted = AddressOf Me.OnretrieveMovementOperationCompleted
            End If
            ' Returns at once; the outcome arrives later in OnretrieveMovementOperationCompleted,
            ' carrying the userState given here.
            Me.InvokeAsync("retrieveMovement", New Object() {requestData}, Me.retrieveMovementOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after an asynchronous call ends, whether it succeeded, failed or was cancelled, and
        ''' turns the base class's completion args into this service's event args.
        ''' </summary>
        Private Sub OnretrieveMovementOperationCompleted(ByVal arg As Object)
            ' retrieveMovementCompletedEvent is the event's backing delegate; with no handler
            ' attached, the outcome, including any error, is discarded.
            If (Not (Me.retrieveMovementCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are not thrown here; they travel inside the event args
                ' and surface only when a handler reads Result.
                RaiseEvent retrieveMovementCompleted(Me, New retrieveMovementCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal serviceUrl As String) As Boolean
            ' A missing address counts as not local and never reaches the Uri constructor.
            If ((serviceUrl Is Nothing)  _
                        OrElse (serviceUrl Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws for a string that is not a well-formed absolute URI, so
            ' such an address raises an exception here instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(serviceUrl)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Request payload for retrieveMovement; the lookup values become child elements, while
    ''' traderID, isXmlString, wsUserID and wsPass are written as attributes of the request element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class MovementRequest
        
        Private domainField As Domains
        
        Private roleField As DomainRoles
        
        Private typeOfKeyField As KeyTypes
        
        Private keyField As String
        
        Private messageTypeField As String
        
        Private messageDirectionTypeField As MessageDirectionTypes
        
        Private messageDirectionTypeFieldSpecified As Boolean
        
        Private traderIDField As String
        
        Private isXmlStringField As Boolean
        
        Private wsUserIDField As String
        
        Private wsPassField As String
        
        ''' <summary>
        ''' The enum-typed lookup fields have no Specified companion, so they are always serialized,
        ''' even when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property domain() As Domains
            Get
                Return Me.domainField
            End Get
            Set
                Me.domainField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property role() As DomainRoles
            Get
                Return Me.roleField
            End Get
            Set
                Me.roleField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property typeOfKey() As KeyTypes
            Get
                Return Me.typeOfKeyField
            End Get
            Set
                Me.typeOfKeyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A string member left as Nothing is omitted from the XML rather than sent as an empty
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property key() As String
            Get
                Return Me.keyField
            End Get
            Set
                Me.keyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageType() As String
            Get
                Return Me.messageTypeField
            End Get
            Set
                Me.messageTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageDirectionType() As MessageDirectionTypes
            Get
                Return Me.messageDirectionTypeField
            End Get
            Set
                Me.messageDirectionTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML itself; under the XmlSerializer Specified convention,
        ''' messageDirectionType is written only while this is True, and on reading it records
        ''' whether that element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property messageDirectionTypeSpecified() As Boolean
            Get
                Return Me.messageDirectionTypeFieldSpecified
            End Get
            Set
                Me.messageDirectionTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attributes hold only simple text, so these values cannot carry nested XML, and a Nothing
        ''' value leaves the attribute out.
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
        Public Property isXmlString() As Boolean
            Get
                Return Me.isXmlStringField
            End Get
            Set
                Me.isXmlStringField = value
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
    ''' One exchanged message in the /common namespace; its content can arrive as text in xmlData or
    ''' as a raw element captured by Any, with messageType written as an attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws/common")>  _
    Public Class IcisXMLMessageInfo
        
        Private xmlDataField As String
        
        Private anyField As System.Xml.XmlElement
        
        Private messageTypeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property xmlData() As String
            Get
                Return Me.xmlDataField
            End Get
            Set
                Me.xmlDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAnyElement keeps an element that no other member maps as an XmlElement instead of
        ''' dropping it; this property holds one element, not a list.
        ''' </summary>
        <System.Xml.Serialization.XmlAnyElementAttribute()>  _
        Public Property Any() As System.Xml.XmlElement
            Get
                Return Me.anyField
            End Get
            Set
                Me.anyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property messageType() As String
            Get
                Return Me.messageTypeField
            End Get
            Set
                Me.messageTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs one message with its submission time and direction; Direction has no Specified
    ''' companion, so it is always serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class IcisIEMessageInfo
        
        ''' <summary>
        ''' Date cannot be Nothing, so when the element is absent on reading this keeps Date's
        ''' default value.
        ''' </summary>
        Private submissionDateField As Date
        
        Private iEMessageField As IcisXMLMessageInfo
        
        Private directionField As MessageDirectionTypes
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submissionDate() As Date
            Get
                Return Me.submissionDateField
            End Get
            Set
                Me.submissionDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property IEMessage() As IcisXMLMessageInfo
            Get
                Return Me.iEMessageField
            End Get
            Set
                Me.iEMessageField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property Direction() As MessageDirectionTypes
            Get
                Return Me.directionField
            End Get
            Set
                Me.directionField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Movement data returned by the service: references, declaration type, current state with its
    ''' date, and the messages exchanged so far.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class MovementInfo
        
        Private localReferenceField As String
        
        Private movementReferenceField As String
        
        Private submissionDateField As Date
        
        Private declarationTypeField As DeclarationTypeInfo
        
        Private stateCodeField As String
        
        Private stateDescriptionField As String
        
        Private stateDateField As Date
        
        Private messagesField() As IcisIEMessageInfo
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property localReference() As String
            Get
                Return Me.localReferenceField
            End Get
            Set
                Me.localReferenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property movementReference() As String
            Get
                Return Me.movementReferenceField
            End Get
            Set
                Me.movementReferenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property submissionDate() As Date
            Get
                Return Me.submissionDateField
            End Get
            Set
                Me.submissionDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property declarationType() As DeclarationTypeInfo
            Get
                Return Me.declarationTypeField
            End Get
            Set
                Me.declarationTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stateCode() As String
            Get
                Return Me.stateCodeField
            End Get
            Set
                Me.stateCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stateDescription() As String
            Get
                Return Me.stateDescriptionField
            End Get
            Set
                Me.stateDescriptionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stateDate() As Date
            Get
                Return Me.stateDateField
            End Get
            Set
                Me.stateDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a messages wrapper element whose entries are each a messageExchanged
        ''' child, for example two messages give two messageExchanged elements inside one messages
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("messageExchanged", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messages() As IcisIEMessageInfo()
            Get
                Return Me.messagesField
            End Get
            Set
                Me.messagesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Outcome of a request in the /common/objects namespace: status is always written, reasonCode
    ''' only when reasonCodeSpecified is True, and requestId is an attribute.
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
        ''' When False the serializer leaves reasonCode out, and after reading it tells whether
        ''' reasonCode came from the reply or is just the enum default.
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
    ''' Return value of retrieveMovement; resultState tells how the request went and movementInfo
    ''' carries the data, and either is Nothing when its element is absent from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class MovementRequestResult
        
        Private resultStateField As RequestResultState
        
        Private movementInfoField As MovementInfo
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property resultState() As RequestResultState
            Get
                Return Me.resultStateField
            End Get
            Set
                Me.resultStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property movementInfo() As MovementInfo
            Get
                Return Me.movementInfoField
            End Get
            Set
                Me.movementInfoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event args for retrieveMovementCompleted; they keep the raw result array, which is cast only
    ''' when Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class retrieveMovementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as OnretrieveMovementOperationCompleted,
        ''' creates these args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As MovementRequestResult
            Get
                ' Throws if the call failed or was cancelled, so index 0 is read only after a
                ' successful call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),MovementRequestResult)
            End Get
        End Property
    End Class

End Namespace
