' Stand-in for WSE 3.0's Security, SecurityToken, UsernameToken and PasswordOption
' (Microsoft.Web.Services3.Security[.Tokens]): the WS-Security header of an outgoing SOAP request.
Imports System.Xml
Imports Microsoft.Web.Services3.Security.Tokens

Namespace Microsoft.Web.Services3.Security

    Public Class Security
        Public Const NamespaceUri As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-secext-1.0.xsd"
        Public Const UtilityNamespaceUri As String = "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-wssecurity-utility-1.0.xsd"

        Private ReadOnly _tokens As New List(Of SecurityToken)()

        ''' <summary>
        ''' Tokens is a plain List here, where WSE 3.0's Security.Tokens is a
        ''' SecurityTokenCollection.
        ''' </summary>
        Public ReadOnly Property Tokens() As List(Of SecurityToken)
            Get
                Return _tokens
            End Get
        End Property

        ''' <summary>Writes wsse:Security with every token, inside soap:Header.</summary>
        Friend Sub WriteTo(ByVal writer As XmlWriter, ByVal soapNamespace As String)
            writer.WriteStartElement("wsse", "Security", NamespaceUri)
            writer.WriteAttributeString("mustUnderstand", soapNamespace, "1")
            For Each token As SecurityToken In _tokens
                token.WriteTo(writer)
            Next
            writer.WriteEndElement()
        End Sub
    End Class

    ''' <summary>Passes everything to the writer it wraps, and puts the WS-Security header before soap:Body.</summary>
    Friend Class SecurityHeaderWriter
        Inherits XmlWriter

        Private ReadOnly _inner As XmlWriter
        Private ReadOnly _security As Security
        Private _written As Boolean

        Public Sub New(ByVal inner As XmlWriter, ByVal security As Security)
            _inner = inner
            _security = security
        End Sub

        Public Overrides Sub WriteStartElement(ByVal prefix As String, ByVal localName As String, ByVal ns As String)
            Dim isEnvelopeChild As Boolean = (ns = "http://schemas.xmlsoap.org/soap/envelope/" OrElse ns = "http://www.w3.org/2003/05/soap-envelope")
            If isEnvelopeChild AndAlso Not _written AndAlso localName = "Body" Then
                _inner.WriteStartElement(prefix, "Header", ns)
                _security.WriteTo(_inner, ns)
                _inner.WriteEndElement()
                _written = True
            End If
            _inner.WriteStartElement(prefix, localName, ns)
            If isEnvelopeChild AndAlso Not _written AndAlso localName = "Header" Then
                _security.WriteTo(_inner, ns)
                _written = True
            End If
        End Sub

        Public Overrides ReadOnly Property WriteState() As WriteState
            Get
                Return _inner.WriteState
            End Get
        End Property
        Public Overrides Sub WriteStartDocument()
            _inner.WriteStartDocument()
        End Sub
        Public Overrides Sub WriteStartDocument(ByVal standalone As Boolean)
            _inner.WriteStartDocument(standalone)
        End Sub
        Public Overrides Sub WriteEndDocument()
            _inner.WriteEndDocument()
        End Sub
        Public Overrides Sub WriteDocType(ByVal name As String, ByVal pubid As String, ByVal sysid As String, ByVal subset As String)
            _inner.WriteDocType(name, pubid, sysid, subset)
        End Sub
        Public Overrides Sub WriteEndElement()
            _inner.WriteEndElement()
        End Sub
        Public Overrides Sub WriteFullEndElement()
            _inner.WriteFullEndElement()
        End Sub
        Public Overrides Sub WriteStartAttribute(ByVal prefix As String, ByVal localName As String, ByVal ns As String)
            _inner.WriteStartAttribute(prefix, localName, ns)
        End Sub
        Public Overrides Sub WriteEndAttribute()
            _inner.WriteEndAttribute()
        End Sub
        Public Overrides Sub WriteCData(ByVal text As String)
            _inner.WriteCData(text)
        End Sub
        Public Overrides Sub WriteComment(ByVal text As String)
            _inner.WriteComment(text)
        End Sub
        Public Overrides Sub WriteProcessingInstruction(ByVal name As String, ByVal text As String)
            _inner.WriteProcessingInstruction(name, text)
        End Sub
        Public Overrides Sub WriteEntityRef(ByVal name As String)
            _inner.WriteEntityRef(name)
        End Sub
        Public Overrides Sub WriteCharEntity(ByVal ch As Char)
            _inner.WriteCharEntity(ch)
        End Sub
        Public Overrides Sub WriteWhitespace(ByVal ws As String)
            _inner.WriteWhitespace(ws)
        End Sub
        Public Overrides Sub WriteString(ByVal text As String)
            _inner.WriteString(text)
        End Sub
        Public Overrides Sub WriteSurrogateCharEntity(ByVal lowChar As Char, ByVal highChar As Char)
            _inner.WriteSurrogateCharEntity(lowChar, highChar)
        End Sub
        Public Overrides Sub WriteChars(ByVal buffer() As Char, ByVal index As Integer, ByVal count As Integer)
            _inner.WriteChars(buffer, index, count)
        End Sub
        Public Overrides Sub WriteRaw(ByVal buffer() As Char, ByVal index As Integer, ByVal count As Integer)
            _inner.WriteRaw(buffer, index, count)
        End Sub
        Public Overrides Sub WriteRaw(ByVal data As String)
            _inner.WriteRaw(data)
        End Sub
        Public Overrides Sub WriteBase64(ByVal buffer() As Byte, ByVal index As Integer, ByVal count As Integer)
            _inner.WriteBase64(buffer, index, count)
        End Sub
        Public Overrides Sub Flush()
            _inner.Flush()
        End Sub
        Public Overrides Function LookupPrefix(ByVal ns As String) As String
            Return _inner.LookupPrefix(ns)
        End Function
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _inner.Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace

Namespace Microsoft.Web.Services3.Security.Tokens

    ''' <summary>
    ''' Only SendPlainText exists here, where WSE 3.0's PasswordOption also has SendNone and
    ''' SendHashed.
    ''' </summary>
    Public Enum PasswordOption
        SendPlainText
    End Enum

    Public MustInherit Class SecurityToken
        Friend MustOverride Sub WriteTo(ByVal writer As XmlWriter)
    End Class

    Public Class UsernameToken
        Inherits SecurityToken

        Private ReadOnly _username As String
        Private ReadOnly _password As String

        ''' <summary>
        ''' The passwordOption argument is ignored, and WriteTo always sends the password as
        ''' PasswordText; WSE 3.0 sends a digest for SendHashed and no password for SendNone.
        ''' </summary>
        Public Sub New(ByVal username As String, ByVal password As String, ByVal passwordOption As PasswordOption)
            _username = username
            _password = password
        End Sub

        Friend Overrides Sub WriteTo(ByVal writer As XmlWriter)
            Dim ns As String = Security.NamespaceUri
            writer.WriteStartElement("wsse", "UsernameToken", ns)
            writer.WriteElementString("wsse", "Username", ns, _username)
            writer.WriteStartElement("wsse", "Password", ns)
            writer.WriteAttributeString("Type", "http://docs.oasis-open.org/wss/2004/01/oasis-200401-wss-username-token-profile-1.0#PasswordText")
            writer.WriteString(_password)
            writer.WriteEndElement()
            writer.WriteElementString("wsu", "Created", Security.UtilityNamespaceUri, DateTime.UtcNow.ToString("yyyy-MM-ddTHH:mm:ssZ"))
            writer.WriteEndElement()
        End Sub
    End Class

End Namespace
