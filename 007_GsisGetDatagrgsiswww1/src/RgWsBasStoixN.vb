Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Client proxy of the tax registry's business lookup service (binding RgWsBasStoixNBinding,
''' document/literal); the data types it returns are in Reference.vb.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="RgWsBasStoixNBinding", [Namespace]:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RgWsBasStoixNRtBase)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GenWsErrorRtBase))>  _
Partial Public Class RgWsBasStoixN
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Public Sub New()
        MyBase.New
        ' Each new proxy points at this fixed HTTPS endpoint; assign Url after construction to
        ' send the calls somewhere else.
        Me.Url = "https://www1.gsis.gr/wsgsis/RgWsBasStoixN/RgWsBasStoixNSoapHttpPort"
    End Sub
    
    ''' <summary>
    ''' Looks a VAT number up. The outputs come back in the order of
    ''' rgWsBasStoixNCompletedEventArgs: record, call sequence id, error record.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl/rgWsBasStoixN", RequestNamespace:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl", ResponseNamespace:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub rgWsBasStoixN(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal afm As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> <System.Runtime.InteropServices.OutAttribute()> ByRef pBasStoixNRec_out As RgWsBasStoixNRtUser, <System.Runtime.InteropServices.OutAttribute()> ByRef pCallSeqId_out As Decimal, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> <System.Runtime.InteropServices.OutAttribute()> ByRef pErrorRec_out As GenWsErrorRtUser)
        ' Invoke serializes afm as the only element of the wrapped request and posts it as SOAP
        ' over HTTP. It returns the response's out elements as an object array in the order of the
        ' ByRef parameters. A SOAP fault comes back as a SoapException, and a transport failure
        ' comes back as a WebException.
        Dim results() As Object = Me.Invoke("rgWsBasStoixN", New Object() {afm})
        ' The record element is nullable, so this can be Nothing when the response leaves it out.
        pBasStoixNRec_out = CType(results(0),RgWsBasStoixNRtUser)
        pCallSeqId_out = CType(results(1),Decimal)
        ' The error record is an ordinary output: only a SOAP fault becomes an exception, so
        ' anything the service reports here reaches the caller without being raised.
        pErrorRec_out = CType(results(2),GenWsErrorRtUser)
    End Sub
End Class
