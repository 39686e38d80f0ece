' Declares the signature of the handler that receives the completion arguments of an asynchronous
' getTimeStamp call.
Imports System

Namespace gr.gsis.www3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getTimeStampCompletedEventHandler(ByVal sender As Object, ByVal e As getTimeStampCompletedEventArgs)
End Namespace
