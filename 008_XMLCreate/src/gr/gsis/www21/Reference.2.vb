' Declares enumerations for declaration types, domains, roles, key types and message directions,
' along with rejection reasons, request states and one completion handler signature. All of them
' live in the same XML schema namespace. The XML serializer therefore matches members by name,
' except where an XmlEnum attribute sets different text.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gr.gsis.www21
    
    ''' <summary>
    ''' Numbered 0 to 14 in declaration order, with T at 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum DeclarationTypeInfo
        T2L
        T2F
        ''' <summary>
        ''' The XML text "T-" maps to T, and T is written back as "T-". A plain "T" in the XML has
        ''' no match and makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlEnumAttribute("T-")>  _
        T
        T1
        T2
        T2AN
        TIR
        ATA
        CMA
        CMS
        T2LF
        EX
        EU
        CO
        IM
    End Enum
    
    ''' <summary>
    ''' Dep is 0 and is what an unset field holds; AnyRole is the last member, with value 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum DomainRoles
        Dep
        Des
        Other
        AnyRole
    End Enum
    
    ''' <summary>
    ''' Its five names are the prefixes used by MessageType in www2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum Domains
        NCTS
        ECS
        IMP
        DCL
        EMCS
    End Enum
    
    ''' <summary>
    ''' MRN is 0, so an unassigned field of this type reads as MRN.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum KeyTypes
        MRN
        LRN
        ARC
    End Enum
    
    ''' <summary>
    ''' Two members; InComing is 0 and is the default value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum MessageDirectionTypes
        InComing
        OutGoing
    End Enum
    
    ''' <summary>
    ''' Same XML namespace as ReasonCode in www2, but a separate type. Convert between the two by
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum ReasonCode
        SyntacticValidationError
        RulesConditionasError
        InvalidMessageContent
        PeriodError
        RoleError
        KeyTypeError
        InvalidMessageType
        WrongDeclaredMessageType
        NotSupportedMessageType
        NotSupportedDomain
        WrongCredentials
        CredentialsNotMatching
        NoTraderAuthorization
        NoSignatureFound
        WrongSignature
        StateNotAcceptsMessageType
        TechnicalProblem
        Failure
        Other
        ''' <summary>
        ''' The five members from here on have no same-named member in the www2 ReasonCode, so a
        ''' by-name conversion cannot map them.
        ''' </summary>
        WrongUserCredentials
        GeneralError
        NoUserAuthorization
        OutputError
        ServiceCodeError
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum RequestState
        OK
        InvalidArgument
        ValError
        OtherError
        NothingFound
        NotAuthorized
        InvalidSignature
        IncompleteResults
        WrongState
        ''' <summary>
        ''' InvalidXml and TooManyFound take positions 9 and 10, where www2 has InvalidInput and
        ''' MaxLimitStatus. Converting by number instead of by name would therefore mislabel them.
        ''' </summary>
        InvalidXml
        TooManyFound
    End Enum
    
    ''' <summary>
    ''' Handlers get the sender and the completion arguments of retrieveMovement.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub retrieveMovementCompletedEventHandler(ByVal sender As Object, ByVal e As retrieveMovementCompletedEventArgs)
    
End Namespace
