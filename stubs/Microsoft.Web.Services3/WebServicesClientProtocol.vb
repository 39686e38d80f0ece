' Stand-in for WSE 3.0's WebServicesClientProtocol and SoapContext (Microsoft.Web.Services3):
' a SOAP client whose request carries the tokens put on RequestSoapContext in a WS-Security header.
Imports System.Web.Services.Protocols
Imports System.Xml

Namespace Microsoft.Web.Services3

    Public Class SoapContext
        Private ReadOnly _security As New Security.Security()

        Public ReadOnly Property Security() As Security.Security
            Get
                Return _security
            End Get
        End Property
    End Class

    Public Class WebServicesClientProtocol
        Inherits SoapHttpClientProtocol

        Private ReadOnly _requestContext As New SoapContext()

        Public ReadOnly Property RequestSoapContext() As SoapContext
            Get
                Return _requestContext
            End Get
        End Property

        ''' <summary>
        ''' Only the tokens' header is added to the request, where WSE 3.0 also passes messages
        ''' through its policy and filter pipeline.
        ''' </summary>
        Protected Overrides Function GetWriterForMessage(ByVal message As SoapClientMessage, ByVal bufferSize As Integer) As XmlWriter
            Dim writer As XmlWriter = MyBase.GetWriterForMessage(message, bufferSize)
            If _requestContext.Security.Tokens.Count = 0 Then Return writer
            Return New Security.SecurityHeaderWriter(writer, _requestContext.Security)
        End Function
    End Class

End Namespace
