' Defines the enumerations a SOAP client uses to name message types, rejection reasons and request
' states, plus the handler signature for one asynchronous completion. Each enum is bound to one
' XML schema namespace, so the XML serializer reads and writes members by name in that namespace.
' Code, however, compares them as integers numbered from zero in declaration order. Inserting or
' reordering members therefore changes the stored numbers but not the XML text.
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace gr.gsis.www2
    
    ''' <summary>
    ''' The part of each name before the underscore is one of NCTS, ECS, IMP, EMCS or DCL, which are
    ''' the members of the Domains enum in www21.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum MessageType
        ''' <summary>
        ''' The first member is 0; the last, DCL_DX313, is 126.
        ''' </summary>
        NCTS_IE015
        NCTS_IE014
        NCTS_IE013
        NCTS_IE054
        NCTS_IE007
        NCTS_IE044
        NCTS_IE034
        NCTS_IE141
        NCTS_TA015
        NCTS_TA014
        NCTS_TA013
        NCTS_TB015
        NCTS_TB014
        NCTS_TB013
        NCTS_TC015
        NCTS_TC014
        NCTS_TC013
        NCTS_TF015
        NCTS_TF014
        ECS_IE507
        ECS_IE513
        ECS_IE514
        ECS_IE515
        ECS_ED15
        ECS_IE547
        ECS_IE554
        ECS_IE583
        ECS_IE613
        ECS_IE615
        ECS_XP14
        ECS_XP15
        ECS_EA13
        ECS_EA14
        ECS_EA15
        ECS_DA113
        IMP_IA13
        IMP_IA14
        IMP_IA15
        IMP_ID13
        IMP_ID15
        IMP_ID015
        IMP_ID14
        IMP_IC14
        IMP_IC15
        IMP_IM14
        IMP_IM15
        EMCS_GR819
        EMCS_GR818
        EMCS_GR815
        EMCS_GR837
        EMCS_GR810
        EMCS_GR813
        EMCS_GR871
        EMCS_VM10
        EMCS_VM13
        EMCS_VM15
        EMCS_VM96
        EMCS_EC10
        EMCS_EC13
        EMCS_EC15
        EMCS_VA10
        EMCS_VA13
        EMCS_VA15
        EMCS_VA18
        EMCS_VA96
        EMCS_EF10
        EMCS_EF13
        EMCS_EF15
        EMCS_EF93
        EMCS_EF95
        EMCS_EK10
        EMCS_EK13
        EMCS_EK15
        EMCS_EM10
        EMCS_EM13
        EMCS_EM15
        EMCS_EP10
        EMCS_EP13
        EMCS_EP15
        EMCS_ES10
        EMCS_ES13
        EMCS_ES15
        EMCS_ES29
        DCL_IE313
        DCL_IE315
        DCL_IE323
        DCL_IE344
        DCL_IE347
        DCL_DA013
        DCL_DA215
        DCL_DA213
        DCL_DA292
        DCL_DA315
        DCL_DA313
        DCL_DC015
        DCL_DC013
        DCL_DC115
        DCL_DC113
        DCL_DC515
        DCL_DC615
        DCL_DC613
        DCL_DC715
        DCL_DE015
        DCL_DE013
        DCL_DB015
        DCL_DB013
        DCL_DB115
        DCL_DB113
        DCL_DB215
        DCL_DB213
        DCL_DB315
        DCL_DB313
        DCL_DB415
        DCL_DB413
        DCL_DB515
        DCL_DB513
        DCL_DB615
        DCL_DB613
        DCL_DB715
        DCL_DB713
        DCL_DB815
        DCL_DB813
        DCL_DA113
        DCL_DA413
        DCL_DC713
        DCL_DX315
        DCL_DX313
    End Enum
    
    ''' <summary>
    ''' Shares its XML namespace and its first 19 member names and positions,
    ''' SyntacticValidationError through Other, with ReasonCode in www21. The four members after
    ''' Other exist only here.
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
        ''' From here on the members have no same-named counterpart in www21, so they cannot survive
        ''' a by-name conversion.
        ''' </summary>
        AuthenticationError
        DBError
        ODNoStatus
        SpecificDBError
    End Enum
    
    ''' <summary>
    ''' Same namespace as RequestState in www21. The nine members OK through WrongState match there
    ''' at the same positions, while InvalidInput and MaxLimitStatus do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://icis.externaldomain.services.ws/common")>  _
    Public Enum RequestState
        ''' <summary>
        ''' OK is 0, so a field of this type left at its default value reads as OK.
        ''' </summary>
        OK
        InvalidArgument
        ValError
        OtherError
        NothingFound
        NotAuthorized
        InvalidSignature
        IncompleteResults
        WrongState
        InvalidInput
        MaxLimitStatus
    End Enum
    
    ''' <summary>
    ''' Handlers get the sender and the completion arguments of processIncomingMessage.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub processIncomingMessageCompletedEventHandler(ByVal sender As Object, ByVal e As processIncomingMessageCompletedEventArgs)
    
End Namespace
