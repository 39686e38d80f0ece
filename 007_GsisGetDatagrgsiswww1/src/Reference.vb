' Defines the XML-serializable data shapes and the asynchronous completion types for a web service
' call that returns a record of descriptive fields, a Decimal and an error record. XmlSerializer
' maps each public property of RgWsBasStoixNRtUser and GenWsErrorRtUser to a child element in the
' types namespace. The empty base classes carry XmlInclude, so a value declared as the base type
' can be read or written as its derived record. When an asynchronous call finishes, its raw
' results array is wrapped in one of the CompletedEventArgs classes and passed to a handler of the
' matching delegate type. That handler's properties unpack the array by position. With Option
' Strict Off, implicit narrowing and late binding would compile, yet every conversion below is
' written out with CType.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl/types/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class RgWsBasStoixNRtUser
    Inherits RgWsBasStoixNRtBase
    
    ''' <summary>
    ''' Backing fields hold exactly what the serializer read or a caller set. No property here
    ''' trims, validates or converts its value.
    ''' </summary>
    Private actLongDescrField As String
    
    Private postalZipCodeField As String
    
    Private facActivityField As System.Nullable(Of Decimal)
    
    Private registDateField As System.Nullable(Of Date)
    
    Private stopDateField As System.Nullable(Of Date)
    
    Private doyDescrField As String
    
    Private parDescriptionField As String
    
    Private deactivationFlagField As String
    
    Private postalAddressNoField As String
    
    Private postalAddressField As String
    
    Private doyField As String
    
    Private firmPhoneField As String
    
    Private onomasiaField As String
    
    Private firmFaxField As String
    
    Private afmField As String
    
    Private commerTitleField As String
    
    ''' <summary>
    ''' IsNullable true means a Nothing value is written as an element marked xsi:nil rather than
    ''' being left out, and an xsi:nil element reads back as Nothing. Every property in both record
    ''' classes follows this pattern.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property actLongDescr() As String
        Get
            Return Me.actLongDescrField
        End Get
        Set
            Me.actLongDescrField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property postalZipCode() As String
        Get
            Return Me.postalZipCodeField
        End Get
        Set
            Me.postalZipCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As Nullable(Of Decimal), this keeps a nil element (no value) distinct from an explicit zero,
    ''' which a plain Decimal could not do.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property facActivity() As System.Nullable(Of Decimal)
        Get
            Return Me.facActivityField
        End Get
        Set
            Me.facActivityField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable Date lets a nil element stay Nothing instead of collapsing to the default Date
    ''' value of 1 January year 1. stopDate below works the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property registDate() As System.Nullable(Of Date)
        Get
            Return Me.registDateField
        End Get
        Set
            Me.registDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property stopDate() As System.Nullable(Of Date)
        Get
            Return Me.stopDateField
        End Get
        Set
            Me.stopDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property doyDescr() As String
        Get
            Return Me.doyDescrField
        End Get
        Set
            Me.doyDescrField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parDescription() As String
        Get
            Return Me.parDescriptionField
        End Get
        Set
            Me.parDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deactivationFlag() As String
        Get
            Return Me.deactivationFlagField
        End Get
        Set
            Me.deactivationFlagField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property postalAddressNo() As String
        Get
            Return Me.postalAddressNoField
        End Get
        Set
            Me.postalAddressNoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property postalAddress() As String
        Get
            Return Me.postalAddressField
        End Get
        Set
            Me.postalAddressField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property doy() As String
        Get
            Return Me.doyField
        End Get
        Set
            Me.doyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property firmPhone() As String
        Get
            Return Me.firmPhoneField
        End Get
        Set
            Me.firmPhoneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property onomasia() As String
        Get
            Return Me.onomasiaField
        End Get
        Set
            Me.onomasiaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property firmFax() As String
        Get
            Return Me.firmFaxField
        End Get
        Set
            Me.firmFaxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property afm() As String
        Get
            Return Me.afmField
        End Get
        Set
            Me.afmField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property commerTitle() As String
        Get
            Return Me.commerTitleField
        End Get
        Set
            Me.commerTitleField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl/types/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(RgWsBasStoixNRtUser))>  _
Partial Public Class RgWsBasStoixNRtBase
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl/types/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(GenWsErrorRtUser))>  _
Partial Public Class GenWsErrorRtBase
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5420"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://gr/gsis/rgwsbasstoixn/RgWsBasStoixN.wsdl/types/"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class GenWsErrorRtUser
    Inherits GenWsErrorRtBase
    
    ''' <summary>
    ''' The error details use the same nil-aware storage as the main record. Both fields stay
    ''' Nothing when the matching element is nil.
    ''' </summary>
    Private errorDescrField As String
    
    Private errorCodeField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property errorDescr() As String
        Get
            Return Me.errorDescrField
        End Get
        Set
            Me.errorDescrField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property errorCode() As String
        Get
            Return Me.errorCodeField
        End Get
        Set
            Me.errorCodeField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class rgWsBasStoixNCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw output array in the order the call produced it. Each property below reads one
    ''' fixed index, so that order must match the call's output parameters exactly.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend, so only code in this assembly can build these arguments. Exception and cancelled go
    ''' to the base class so that its error and cancellation checks apply to every property read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    Public ReadOnly Property pBasStoixNRec_out() As RgWsBasStoixNRtUser
        Get
            ' RaiseExceptionIfNecessary runs before any result is read. It throws a
            ' TargetInvocationException wrapping Error if the call failed, or an
            ' InvalidOperationException if the call was cancelled, so a handler cannot silently
            ' read missing results.
            Me.RaiseExceptionIfNecessary
            ' Index 0 is the main record. CType throws InvalidCastException if that slot holds
            ' another type, and returns Nothing if the slot is Nothing.
            Return CType(Me.results(0),RgWsBasStoixNRtUser)
        End Get
    End Property
    
    Public ReadOnly Property pCallSeqId_out() As Decimal
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 1 is unboxed to Decimal. If that slot is Nothing, the conversion yields 0
            ' rather than throwing, so a zero here cannot be told apart from a missing value.
            Return CType(Me.results(1),Decimal)
        End Get
    End Property
    
    Public ReadOnly Property pErrorRec_out() As GenWsErrorRtUser
        Get
            Me.RaiseExceptionIfNecessary
            ' Index 2 is the error record, delivered as ordinary data beside the main record.
            ' Callers must inspect it themselves, because its contents do not trigger
            ' RaiseExceptionIfNecessary.
            Return CType(Me.results(2),GenWsErrorRtUser)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class rgWsBasStoixNVersionInfoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Uses the same single-array layout as the class above, but only index 0 is ever read.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    ''' <summary>
    ''' Returns the string output after the same failure and cancellation check. A Nothing slot
    ''' simply comes back as Nothing.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

''' <summary>
''' Signature for handlers of the main call's completion. The e argument exposes the three unpacked
''' outputs, and each of them rethrows the call's failure or cancellation when read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
Public Delegate Sub rgWsBasStoixNCompletedEventHandler(ByVal sender As Object, ByVal e As rgWsBasStoixNCompletedEventArgs)

''' <summary>
''' Signature for handlers of the version-information call's completion. The e argument exposes its
''' single string Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.5420")>  _
Public Delegate Sub rgWsBasStoixNVersionInfoCompletedEventHandler(ByVal sender As Object, ByVal e As rgWsBasStoixNVersionInfoCompletedEventArgs)
