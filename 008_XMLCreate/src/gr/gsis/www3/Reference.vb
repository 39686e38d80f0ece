Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports Microsoft.Web.Services3

Namespace gr.gsis.www3
    
    ''' <summary>
    ''' Client for the time service, with the same local-address credential handling as
    ''' MessageProcessorService.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TimeServiceImplPortBinding", [Namespace]:="http://icis.externaldomain.services.ws")>  _
    Public Class TimeService
        Inherits Microsoft.Web.Services3.WebServicesClientProtocol
        
        ''' <summary>
        ''' Caches the completion delegate, created on the first asynchronous call and then reused
        ''' by every later call.
        ''' </summary>
        Private getTimeStampOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only when the constructor finds a local address; once the UseDefaultCredentials
        ''' setter runs, it stays true, and the Url setter then never turns default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings.
            Me.Url = My.MySettings.Default.XMLCreate_gr_gsis_www3_TimeService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Set after the assignment above, whose setter marks the choice as explicit.
                ' Resetting it keeps automatic switching possible.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential choice counts as explicit, so later Url
                ' changes never switch default credentials off automatically.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, so this credential logic runs only when the property is reached
        ''' through a TimeService reference; access through the base type skips it.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Reads the old address before the assignment below, as in
                ' MessageProcessorService. Reversing the order would compare the new address with
                ' itself.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' For example, if the constructor found localhost on port 8080 and Url is then
                    ' set to localhost on port 80, the new address fails the local test, so
                    ' default credentials are turned off.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, even False, marks the choice as explicit and so
        ''' disables the automatic switching in the Url setter.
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
        
        ''' <summary>
        ''' Raised only from OngetTimeStampOperationCompleted, after an asynchronous getTimeStamp
        ''' call has finished, failed or been cancelled.
        ''' </summary>
        Public Event getTimeStampCompleted As getTimeStampCompletedEventHandler
        
        ''' <summary>
        ''' No RequestElementName is given, so the request element is named after the method,
        ''' getTimeStamp.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://icis.externaldomain.services.ws", ResponseNamespace:="http://icis.externaldomain.services.ws", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getTimeStamp() As <System.Xml.Serialization.XmlElementAttribute("CurrentDate", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> String
            ' A zero-length array, because the operation takes no parameters.
            Dim results() As Object = Me.Invoke("getTimeStamp", New Object(-1) {})
            ' The wrapped response carries one value, the CurrentDate element, which comes back as
            ' the first result.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getTimeStampAsync()
            Me.getTimeStampAsync(Nothing)
        End Sub
        
        Public Overloads Sub getTimeStampAsync(ByVal userState As Object)
            If (Me.getTimeStampOperationCompleted Is Nothing) Then
                ' Bound once here and stored, so repeated asynchronous calls share one delegate
                ' instead of creating a new one each time.
                Me.getTimeStampOperationCompleted = AddressOf Me.OngetTimeStampOperationCompleted
            End If
            ' The userState passed here is the key that CancelAsync later uses to cancel this
            ' particular call.
            Me.InvokeAsync("getTimeStamp", New Object(-1) {}, Me.getTimeStampOperationCompleted, userState)
        End Sub
        
        Private Sub OngetTimeStampOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the timestamp and any error are dropped.
            If (Not (Me.getTimeStampCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
                ' the argument it receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw result array along unchanged, and the event args' Result property
                ' reads the timestamp from it.
                RaiseEvent getTimeStampCompleted(Me, New getTimeStampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending call that was started with the same userState.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing or empty address never counts as local, so the constructor leaves default
            ' credentials unchanged.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws on a relative or malformed string, so a bad address raises an
            ' exception from the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getTimeStampCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array produced by the asynchronous call, whose element 0 is the timestamp
        ''' string.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws InvalidOperationException when cancelled and TargetInvocationException wrapping
        ''' Error on failure.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This check runs before any read, so the results array is indexed only after a
                ' call that succeeded.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
