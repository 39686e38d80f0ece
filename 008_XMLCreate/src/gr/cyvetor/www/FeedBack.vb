Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gr.cyvetor.www
    
    ''' <summary>
    ''' Client proxy for the FeedBack SOAP service. Each operation has a blocking form and an
    ''' event-based asynchronous form. DebuggerStepThrough makes the debugger step over these
    ''' members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FeedBackSoap", [Namespace]:="http://tempuri.org/CyvetorFeedBack/Service1")>  _
    Public Class FeedBack
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Holds the callback handed to InvokeAsync for Post. It stays Nothing until the first
        ''' PostAsync call creates it, and it is then reused for the life of this proxy. Each of the
        ''' eleven fields below plays the same role for the operation whose name it carries.
        ''' </summary>
        Private PostOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Created by the full Post2Async overload on its first run. OnPost2OperationCompleted is
        ''' the target, and the field is reused afterwards.
        ''' </summary>
        Private Post2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetLicensedUsersAsync, created on first use and bound to
        ''' OnGetLicensedUsersOperationCompleted.
        ''' </summary>
        Private GetLicensedUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for MyFeedBackAsync. It is Nothing until that method first runs.
        ''' </summary>
        Private MyFeedBackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private BroadCoastDownloadLinkOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetDocumentAsync. As with the others, no blocking call ever reads it.
        ''' </summary>
        Private GetDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private WhatsNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetIssueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for PostIssueCommentAsync. Its completion reports no result, only the error,
        ''' cancellation and userState.
        ''' </summary>
        Private PostIssueCommentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IssueChangeStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Callback for GetPublishDataAsync, bound to OnGetPublishDataOperationCompleted on the
        ''' first asynchronous call.
        ''' </summary>
        Private GetPublishDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller sets UseDefaultCredentials, or when the constructor's address is
        ''' not local. While false, moving Url away from a local address turns default credentials
        ''' off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Sets the service address and then records whether the credentials choice counts as
        ''' explicit. The Url setter and the UseDefaultCredentials setter below both read that flag,
        ''' so the order of these steps matters.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Me.Url goes through the Shadows setter below rather than straight to the base
            ' property. That setter tests the base class's current address before storing this
            ' one.
            Me.Url = "http://www.cyvetor.example/CyvetorFeedBack/feedback.asmx"
            ' The address set above has a host other than localhost, so this test is false and the
            ' Else branch runs. The flag then reads as explicit, and from here on the Url setter
            ' leaves UseDefaultCredentials at its base value.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Reached only when the constructor's address is a localhost URI with a port of
                ' 1024 or more. Going through the Shadows setter also sets
                ' useDefaultCredentialsSetExplicitly to True as a side effect.
                Me.UseDefaultCredentials = true
                ' Resets the flag that the previous line's setter just raised. Without this step,
                ' a later move to a non-local Url would leave default credentials on, because the
                ' Url setter only acts while the flag is False.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows, not Overrides: this logic runs only through a reference typed as FeedBack. Set
        ''' through a SoapHttpClientProtocol reference, the base property is used and the
        ''' credentials check is skipped.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Plain pass-through. The class keeps no address of its own, so this getter and
                ' the base property always agree.
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, not the Shadows UseDefaultCredentials.
                    ' Going through that setter would mark the flag as explicit and stop this rule
                    ' from ever applying again.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Stored only after the test above, which must see the previous address in
                ' MyBase.Url. Swapping the two steps would compare the new address with itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows as well, so the explicit flag is only recorded when the property is set through
        ''' a FeedBack reference.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Plain pass-through to the base property. Reading it does not change
                ' useDefaultCredentialsSetExplicitly.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Passes any value through unchecked. Setting False counts as an explicit choice
                ' just as setting True does.
                MyBase.UseDefaultCredentials = value
                ' Marks the credentials choice as the caller's, so a later Url change never
                ' switches it back off.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only by OnPostOperationCompleted, which means only for calls started through
        ''' PostAsync. The blocking Post returns its result directly and never raises this event.
        ''' </summary>
        Public Event PostCompleted As PostCompletedEventHandler
        
        Public Event Post2Completed As Post2CompletedEventHandler
        
        ''' <summary>
        ''' Carries the Integer count for calls started by GetLicensedUsersAsync. Handlers attached
        ''' after the call finished are not notified.
        ''' </summary>
        Public Event GetLicensedUsersCompleted As GetLicensedUsersCompletedEventHandler
        
        Public Event RegisterCompleted As RegisterCompletedEventHandler
        
        Public Event MyFeedBackCompleted As MyFeedBackCompletedEventHandler
        
        Public Event BroadCoastDownloadLinkCompleted As BroadCoastDownloadLinkCompletedEventHandler
        
        ''' <summary>
        ''' Raised once per GetDocumentAsync call that completes, fails or is cancelled, but only
        ''' while a handler is attached.
        ''' </summary>
        Public Event GetDocumentCompleted As GetDocumentCompletedEventHandler
        
        Public Event WhatsNewCompleted As WhatsNewCompletedEventHandler
        
        Public Event GetIssueCompleted As GetIssueCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive a plain AsyncCompletedEventArgs, because PostIssueComment has no return
        ''' value.
        ''' </summary>
        Public Event PostIssueCommentCompleted As PostIssueCommentCompletedEventHandler
        
        ''' <summary>
        ''' Like PostIssueCommentCompleted, this event gets a plain AsyncCompletedEventArgs with no
        ''' result.
        ''' </summary>
        Public Event IssueChangeStatusCompleted As IssueChangeStatusCompletedEventHandler
        
        Public Event GetPublishDataCompleted As GetPublishDataCompletedEventHandler
        
        ''' <summary>
        ''' The SOAPAction and both namespaces must match the service's description exactly. The
        ''' same holds for every operation below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/Post", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Post(ByVal From As String, ByVal TaskID As String, ByVal LibraryName As String, ByVal Notes As String, ByVal ComputerName As String, ByVal ApplicationVersion As String, ByVal Company As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal image() As Byte) As Boolean
            ' The array order must follow this method's parameter order. The base class pairs
            ' values with parameters by position and writes each under its parameter name, so
            ' renaming or reordering a parameter changes the request the server receives.
            Dim results() As Object = Me.Invoke("Post", New Object() {From, TaskID, LibraryName, Notes, ComputerName, ApplicationVersion, Company, image})
            ' The calling thread waits until the response arrives or Timeout expires, and a SOAP
            ' fault is thrown as a SoapException. If results(0) were Nothing, CType would give
            ' False rather than fail.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState, so the delegate setup and the
        ''' InvokeAsync call exist in one place.
        ''' </summary>
        Public Overloads Sub PostAsync(ByVal From As String, ByVal TaskID As String, ByVal LibraryName As String, ByVal Notes As String, ByVal ComputerName As String, ByVal ApplicationVersion As String, ByVal Company As String, ByVal image() As Byte)
            Me.PostAsync(From, TaskID, LibraryName, Notes, ComputerName, ApplicationVersion, Company, image, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the same argument array as Post, in the same order. The request body is therefore
        ''' identical whichever form is used.
        ''' </summary>
        Public Overloads Sub PostAsync(ByVal From As String, ByVal TaskID As String, ByVal LibraryName As String, ByVal Notes As String, ByVal ComputerName As String, ByVal ApplicationVersion As String, ByVal Company As String, ByVal image() As Byte, ByVal userState As Object)
            ' The callback delegate is made on first use and reused by every later PostAsync call.
            If (Me.PostOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this proxy instance, so the completion always
                ' reaches this object's PostCompleted event.
                Me.PostOperationCompleted = AddressOf Me.OnPostOperationCompleted
            End If
            ' Returns at once, and the result arrives through PostCompleted. userState tags this
            ' call: the base class tracks pending calls by that object, so two calls outstanding
            ' at the same time need different userState values. CancelAsync takes that same
            ' object. Every call made through the shorter overload shares Nothing.
            Me.InvokeAsync("Post", New Object() {From, TaskID, LibraryName, Notes, ComputerName, ApplicationVersion, Company, image}, Me.PostOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this with the InvokeCompletedEventArgs it built for the finished
        ''' call. Results holds the deserialized return values, here a single Boolean at index 0.
        ''' </summary>
        Private Sub OnPostOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field of the event, so nothing is cast or allocated when no
            ' handler is attached. With no handler, both the result and any error of the call are
            ' dropped.
            If (Not (Me.PostCompletedEvent) Is Nothing) Then
                ' The cast succeeds because InvokeAsync always reports through
                ' InvokeCompletedEventArgs. Any other object here would raise
                ' InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler runs on the synchronization context captured when PostAsync was
                ' called, so a call started on a Windows Forms UI thread completes on that thread.
                ' Errors, SOAP faults included, arrive in the Error property instead of being
                ' thrown.
                RaiseEvent PostCompleted(Me, New PostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as Post, plus a ninth parameter, CompanyVAT. The attribute's action name must be
        ''' Post2 so that the server routes the call to that operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/Post2", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Post2(ByVal From As String, ByVal TaskID As String, ByVal LibraryName As String, ByVal Notes As String, ByVal ComputerName As String, ByVal ApplicationVersion As String, ByVal Company As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal image() As Byte, ByVal CompanyVAT As String) As Boolean
            ' CompanyVAT sits last, at index 8, matching its place in the parameter list. The
            ' first eight values keep the same positions as in Post.
            Dim results() As Object = Me.Invoke("Post2", New Object() {From, TaskID, LibraryName, Notes, ComputerName, ApplicationVersion, Company, image, CompanyVAT})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Post2Async(ByVal From As String, ByVal TaskID As String, ByVal LibraryName As String, ByVal Notes As String, ByVal ComputerName As String, ByVal ApplicationVersion As String, ByVal Company As String, ByVal image() As Byte, ByVal CompanyVAT As String)
            Me.Post2Async(From, TaskID, LibraryName, Notes, ComputerName, ApplicationVersion, Company, image, CompanyVAT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as PostAsync. The array built here must stay in step with the one in Post2.
        ''' </summary>
        Public Overloads Sub Post2Async(ByVal From As String, ByVal TaskID As String, ByVal LibraryName As String, ByVal Notes As String, ByVal ComputerName As String, ByVal ApplicationVersion As String, ByVal Company As String, ByVal image() As Byte, ByVal CompanyVAT As String, ByVal userState As Object)
            If (Me.Post2OperationCompleted Is Nothing) Then
                Me.Post2OperationCompleted = AddressOf Me.OnPost2OperationCompleted
            End If
            Me.InvokeAsync("Post2", New Object() {From, TaskID, LibraryName, Notes, ComputerName, ApplicationVersion, Company, image, CompanyVAT}, Me.Post2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the outcome in Post2CompletedEventArgs, whose Results should hold the Boolean at
        ''' index 0 when no error occurred.
        ''' </summary>
        Private Sub OnPost2OperationCompleted(ByVal arg As Object)
            If (Not (Me.Post2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Post2Completed(Me, New Post2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single string and returns an Integer. Its action name and namespaces follow the
        ''' same rule as Post.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/GetLicensedUsers", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLicensedUsers(ByVal CompanyVAT As String) As Integer
            ' One-element array: CompanyVAT is written as the only child of the request element.
            Dim results() As Object = Me.Invoke("GetLicensedUsers", New Object() {CompanyVAT})
            ' If results(0) were Nothing, CType would give 0 rather than fail, so a missing value
            ' and a zero count look the same to the caller.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetLicensedUsersAsync(ByVal CompanyVAT As String)
            Me.GetLicensedUsersAsync(CompanyVAT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate creation as the other operations. InvokeAsync returns before any
        ''' network reply.
        ''' </summary>
        Public Overloads Sub GetLicensedUsersAsync(ByVal CompanyVAT As String, ByVal userState As Object)
            If (Me.GetLicensedUsersOperationCompleted Is Nothing) Then
                Me.GetLicensedUsersOperationCompleted = AddressOf Me.OnGetLicensedUsersOperationCompleted
            End If
            Me.InvokeAsync("GetLicensedUsers", New Object() {CompanyVAT}, Me.GetLicensedUsersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises nothing when no handler is attached, so an asynchronous failure of this call then
        ''' goes unseen.
        ''' </summary>
        Private Sub OnGetLicensedUsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetLicensedUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLicensedUsersCompleted(Me, New GetLicensedUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends five strings in this order. A Nothing value is passed to the serializer as is; no
        ''' check happens here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/Register", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Register(ByVal From As String, ByVal ComputerName As String, ByVal name As String, ByVal email As String, ByVal tel As String) As Boolean
            ' The Boolean at results(0) is whatever the server returned. Failures come back as
            ' exceptions instead.
            Dim results() As Object = Me.Invoke("Register", New Object() {From, ComputerName, name, email, tel})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub RegisterAsync(ByVal From As String, ByVal ComputerName As String, ByVal name As String, ByVal email As String, ByVal tel As String)
            Me.RegisterAsync(From, ComputerName, name, email, tel, Nothing)
        End Sub
        
        ''' <summary>
        ''' Registers OnRegisterOperationCompleted as the callback the first time and reuses it
        ''' afterwards.
        ''' </summary>
        Public Overloads Sub RegisterAsync(ByVal From As String, ByVal ComputerName As String, ByVal name As String, ByVal email As String, ByVal tel As String, ByVal userState As Object)
            If (Me.RegisterOperationCompleted Is Nothing) Then
                Me.RegisterOperationCompleted = AddressOf Me.OnRegisterOperationCompleted
            End If
            Me.InvokeAsync("Register", New Object() {From, ComputerName, name, email, tel}, Me.RegisterOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterCompleted(Me, New RegisterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet that the XML serializer rebuilds from the response, including its
        ''' schema.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/MyFeedBack", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MyFeedBack(ByVal From As String, ByVal Company As String, ByVal AssociateVAT As String) As System.Data.DataSet
            ' Three strings, in parameter order: From, Company, AssociateVAT.
            Dim results() As Object = Me.Invoke("MyFeedBack", New Object() {From, Company, AssociateVAT})
            ' CType of Nothing gives Nothing for a reference type, so a response without a DataSet
            ' reaches the caller as Nothing rather than as an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub MyFeedBackAsync(ByVal From As String, ByVal Company As String, ByVal AssociateVAT As String)
            Me.MyFeedBackAsync(From, Company, AssociateVAT, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other asynchronous forms. The DataSet arrives through
        ''' MyFeedBackCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub MyFeedBackAsync(ByVal From As String, ByVal Company As String, ByVal AssociateVAT As String, ByVal userState As Object)
            If (Me.MyFeedBackOperationCompleted Is Nothing) Then
                Me.MyFeedBackOperationCompleted = AddressOf Me.OnMyFeedBackOperationCompleted
            End If
            Me.InvokeAsync("MyFeedBack", New Object() {From, Company, AssociateVAT}, Me.MyFeedBackOperationCompleted, userState)
        End Sub
        
        Private Sub OnMyFeedBackOperationCompleted(ByVal arg As Object)
            If (Not (Me.MyFeedBackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MyFeedBackCompleted(Me, New MyFeedBackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the single string the server sends back for the given value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/BroadCoastDownloadLink", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BroadCoastDownloadLink(ByVal VatNo As String) As String
            Dim results() As Object = Me.Invoke("BroadCoastDownloadLink", New Object() {VatNo})
            ' A string result that is missing comes back as Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub BroadCoastDownloadLinkAsync(ByVal VatNo As String)
            Me.BroadCoastDownloadLinkAsync(VatNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same callback wiring as every other operation. The result string arrives
        ''' through BroadCoastDownloadLinkCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub BroadCoastDownloadLinkAsync(ByVal VatNo As String, ByVal userState As Object)
            If (Me.BroadCoastDownloadLinkOperationCompleted Is Nothing) Then
                Me.BroadCoastDownloadLinkOperationCompleted = AddressOf Me.OnBroadCoastDownloadLinkOperationCompleted
            End If
            Me.InvokeAsync("BroadCoastDownloadLink", New Object() {VatNo}, Me.BroadCoastDownloadLinkOperationCompleted, userState)
        End Sub
        
        Private Sub OnBroadCoastDownloadLinkOperationCompleted(ByVal arg As Object)
            If (Not (Me.BroadCoastDownloadLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BroadCoastDownloadLinkCompleted(Me, New BroadCoastDownloadLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TaskID is declared As Object, so the serializer writes it according to the runtime type
        ''' of the value passed. A type the serializer was not told about raises an error when the
        ''' request is built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/GetDocument", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDocument(ByVal TaskID As Object) As String
            ' A boxed Integer and a String would go out as different XML types, and the server
            ' sees that difference.
            Dim results() As Object = Me.Invoke("GetDocument", New Object() {TaskID})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetDocumentAsync(ByVal TaskID As Object)
            Me.GetDocumentAsync(TaskID, Nothing)
        End Sub
        
        ''' <summary>
        ''' TaskID is passed on untouched, so the same runtime-type rule applies to the asynchronous
        ''' form.
        ''' </summary>
        Public Overloads Sub GetDocumentAsync(ByVal TaskID As Object, ByVal userState As Object)
            If (Me.GetDocumentOperationCompleted Is Nothing) Then
                Me.GetDocumentOperationCompleted = AddressOf Me.OnGetDocumentOperationCompleted
            End If
            Me.InvokeAsync("GetDocument", New Object() {TaskID}, Me.GetDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDocumentCompleted(Me, New GetDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters and returns a DataSet. The request element has no children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/WhatsNew", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WhatsNew() As System.Data.DataSet
            ' New Object(-1) {} is an empty array. The operation takes no parameters, and Invoke
            ' expects an array, not Nothing.
            Dim results() As Object = Me.Invoke("WhatsNew", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The only argument is the optional userState, and this overload passes Nothing.
        ''' </summary>
        Public Overloads Sub WhatsNewAsync()
            Me.WhatsNewAsync(Nothing)
        End Sub
        
        Public Overloads Sub WhatsNewAsync(ByVal userState As Object)
            If (Me.WhatsNewOperationCompleted Is Nothing) Then
                Me.WhatsNewOperationCompleted = AddressOf Me.OnWhatsNewOperationCompleted
            End If
            ' Also sends an empty array, like the blocking form. The callback wiring matches the
            ' other operations.
            Me.InvokeAsync("WhatsNew", New Object(-1) {}, Me.WhatsNewOperationCompleted, userState)
        End Sub
        
        Private Sub OnWhatsNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.WhatsNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WhatsNewCompleted(Me, New WhatsNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IssueID is an Integer, boxed when placed in the argument array and written as an XML
        ''' integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/GetIssue", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetIssue(ByVal IssueID As Integer) As System.Data.DataSet
            ' Boxing happens here. The value itself is sent as given, and zero or negative IDs are
            ' not rejected.
            Dim results() As Object = Me.Invoke("GetIssue", New Object() {IssueID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetIssueAsync(ByVal IssueID As Integer)
            Me.GetIssueAsync(IssueID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other asynchronous forms. The DataSet reaches handlers through
        ''' GetIssueCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetIssueAsync(ByVal IssueID As Integer, ByVal userState As Object)
            If (Me.GetIssueOperationCompleted Is Nothing) Then
                Me.GetIssueOperationCompleted = AddressOf Me.OnGetIssueOperationCompleted
            End If
            Me.InvokeAsync("GetIssue", New Object() {IssueID}, Me.GetIssueOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetIssueOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetIssueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetIssueCompleted(Me, New GetIssueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A one-way style call from the caller's side: the method blocks until the response
        ''' arrives but returns no value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/PostIssueComment", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub PostIssueComment(ByVal IssueID As Integer, ByVal UserName As String, ByVal Comment As String)
            ' There is no return value, so success is only the absence of an exception.
            Me.Invoke("PostIssueComment", New Object() {IssueID, UserName, Comment})
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, like every shorter overload.
        ''' </summary>
        Public Overloads Sub PostIssueCommentAsync(ByVal IssueID As Integer, ByVal UserName As String, ByVal Comment As String)
            Me.PostIssueCommentAsync(IssueID, UserName, Comment, Nothing)
        End Sub
        
        Public Overloads Sub PostIssueCommentAsync(ByVal IssueID As Integer, ByVal UserName As String, ByVal Comment As String, ByVal userState As Object)
            If (Me.PostIssueCommentOperationCompleted Is Nothing) Then
                Me.PostIssueCommentOperationCompleted = AddressOf Me.OnPostIssueCommentOperationCompleted
            End If
            ' The argument order is IssueID, UserName, Comment, matching the blocking form.
            Me.InvokeAsync("PostIssueComment", New Object() {IssueID, UserName, Comment}, Me.PostIssueCommentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion here carries no Results, so only Error tells success from failure.
        ''' </summary>
        Private Sub OnPostIssueCommentOperationCompleted(ByVal arg As Object)
            If (Not (Me.PostIssueCommentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation returns nothing, so the plain AsyncCompletedEventArgs carries
                ' only the error, the cancellation flag and userState.
                RaiseEvent PostIssueCommentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends IssueID, UserName and a numeric Status. It blocks like the other synchronous
        ''' forms.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/IssueChangeStatus", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub IssueChangeStatus(ByVal IssueID As Integer, ByVal UserName As String, ByVal Status As Integer)
            ' Status is not range-checked here; any Integer is sent as is.
            Me.Invoke("IssueChangeStatus", New Object() {IssueID, UserName, Status})
        End Sub
        
        ''' <summary>
        ''' Forwards to the full overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub IssueChangeStatusAsync(ByVal IssueID As Integer, ByVal UserName As String, ByVal Status As Integer)
            Me.IssueChangeStatusAsync(IssueID, UserName, Status, Nothing)
        End Sub
        
        Public Overloads Sub IssueChangeStatusAsync(ByVal IssueID As Integer, ByVal UserName As String, ByVal Status As Integer, ByVal userState As Object)
            If (Me.IssueChangeStatusOperationCompleted Is Nothing) Then
                Me.IssueChangeStatusOperationCompleted = AddressOf Me.OnIssueChangeStatusOperationCompleted
            End If
            ' Same three values, in the same order, as the blocking form.
            Me.InvokeAsync("IssueChangeStatus", New Object() {IssueID, UserName, Status}, Me.IssueChangeStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises IssueChangeStatusCompleted with AsyncCompletedEventArgs, because there is no
        ''' return value to carry.
        ''' </summary>
        Private Sub OnIssueChangeStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.IssueChangeStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IssueChangeStatusCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return attribute tells the serializer that the response element holds base64 text.
        ''' It is decoded into the byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CyvetorFeedBack/Service1/GetPublishData", RequestNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", ResponseNamespace:="http://tempuri.org/CyvetorFeedBack/Service1", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPublishData(ByVal Identifier As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' One string parameter. The decoded bytes come back at results(0).
            Dim results() As Object = Me.Invoke("GetPublishData", New Object() {Identifier})
            ' A missing result gives Nothing here, not a zero-length array, so callers should test
            ' for both.
            Return CType(results(0),Byte())
        End Function
        
        Public Overloads Sub GetPublishDataAsync(ByVal Identifier As String)
            Me.GetPublishDataAsync(Identifier, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same wiring as the other operations. The bytes arrive through
        ''' GetPublishDataCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetPublishDataAsync(ByVal Identifier As String, ByVal userState As Object)
            If (Me.GetPublishDataOperationCompleted Is Nothing) Then
                Me.GetPublishDataOperationCompleted = AddressOf Me.OnGetPublishDataOperationCompleted
            End If
            Me.InvokeAsync("GetPublishData", New Object() {Identifier}, Me.GetPublishDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the event only when a handler is attached. The result array is not read or copied
        ''' at this step.
        ''' </summary>
        Private Sub OnGetPublishDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPublishDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPublishDataCompleted(Me, New GetPublishDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Hides the base method but only forwards to it, so calling through a FeedBack reference
        ''' or a base-class reference gives the same result.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels only the pending call tagged with this userState. That call's completed
            ' event then reports Cancelled as True.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as local for the credentials rule in the Url setter
        ''' and the constructor. Local means the host is localhost and the port is 1024 or more.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing address counts as not local and is never parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returns before New Uri, so an absent address never throws here.
                Return false
            End If
            ' New Uri throws UriFormatException for a string that is not an absolute URI. Nothing
            ' catches it here, so it reaches whoever set Url or built the object.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Both conditions held, so the address counts as local.
                Return true
            End If
            ' Covers a low port on localhost and any other host.
            Return false
        End Function
    End Class
    
End Namespace
