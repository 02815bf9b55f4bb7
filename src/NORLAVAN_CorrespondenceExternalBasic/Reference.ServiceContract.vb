' Declares a correspondence service contract and the message and enum types only it defines, while
' borrowing most request and result types from the Altinn_CorrespondenceExternalBasic namespace.
' Callers use ICorrespondenceExternalBasic through a channel. Wrapper operations take one request
' object; the others pass the system credentials, the end user's identity and authentication
' details, and an ID as separate parameters. The V2 read returns a local message contract whose
' body wraps a CorrespondenceForEndUserSystemV2. Several enums repeat those of the receipt
' contract with identical names, namespaces and values, so each copy reads the other's messages.
Option Strict On
Option Explicit On

Imports System

Namespace NORLAVAN_CorrespondenceExternalBasic
    
    ''' <summary>
    ''' Status values of a correspondence, sent by member name in their own XML namespace. The
    ''' numbers run consecutively from zero, and Default at zero is what an unset field holds, so
    ''' such a field still serializes without error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceStatusTypeV2", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2010/10")>  _
    Public Enum CorrespondenceStatusTypeV2
        
        ''' <summary>
        ''' The brackets are needed because Default is a reserved word in Visual Basic; the wire
        ''' name is still Default.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Created = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Read = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Replied = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangedByGovAgency = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangedByUser = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Confirmed = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DeletedByUser = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DeletedByAltinn = 8
        
        ''' <summary>
        ''' Archived is the highest value, at 9. A larger number cast into this enum still compiles
        ''' but cannot be serialized, because only marked members are written.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archived = 9
    End Enum
    
    ''' <summary>
    ''' ConfigurationName carries the NORLAVAN-prefixed name, so config endpoints must use that
    ''' prefix even though the operation namespace is the plain correspondence one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10", ConfigurationName:="NORLAVAN_CorrespondenceExternalBasic.ICorrespondenceExternalBasic")>  _
    Public Interface ICorrespondenceExternalBasic
        
        ''' <summary>
        ''' Test reuses request and response types from the Altinn_CorrespondenceExternalBasic
        ''' namespace. Its Action and ReplyAction are the same strings as Test in the receipt
        ''' contract, so both contracts address one base operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function Test(ByVal request As Altinn_CorrespondenceExternalBasic.TestRequest) As Altinn_CorrespondenceExternalBasic.TestResponse
        
        ''' <summary>
        ''' Archives a correspondence. The request and response are wrapper types, so every input
        ''' and output sits inside those objects rather than in separate parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/ArchiveCorrespondenceForEndUserSystemBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspond"& _ 
            "ence/2009/10/ICorrespondenceExternalBasic/ArchiveCorrespondenceForEndUserSystemBa"& _ 
            "sicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/ArchiveCorrespondenceForEndUserSystemBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function ArchiveCorrespondenceForEndUserSystemBasic(ByVal request As Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest) As Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse
        
        ''' <summary>
        ''' A Sub without IsOneWay is still request-reply. The call blocks until the service
        ''' answers, and a fault the service returns reaches the caller as an exception instead of
        ''' being lost.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/DeleteCorrespondenceBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorresp"& _ 
            "ondenceExternalBasic/DeleteCorrespondenceBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/DeleteCorrespondenceBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Sub DeleteCorrespondenceBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer)
        
        ''' <summary>
        ''' Reads one correspondence by correspondenceID. languageID is a plain Integer rather than
        ''' LanguageType, so the client does not restrict it to the members of LanguageType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/GetCorrespondenceForEndUserSystemsBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondenc"& _ 
            "e/2009/10/ICorrespondenceExternalBasic/GetCorrespondenceForEndUserSystemsBasicRes"& _ 
            "ponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/GetCorrespondenceForEndUserSystemsBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetCorrespondenceForEndUserSystemsBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystem
        
        ''' <summary>
        ''' The V2 read takes a wrapper request but returns this namespace's own message contract,
        ''' whose Body field holds the result, so callers read the correspondence through that Body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/GetCorrespondenceForEndUserSystemsBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondenc"& _ 
            "e/2009/10/ICorrespondenceExternalBasic/GetCorrespondenceForEndUserSystemsBasicV2R"& _ 
            "esponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/GetCorrespondenceForEndUserSystemsBasicV2AltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetCorrespondenceForEndUserSystemsBasicV2(ByVal request As Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request) As GetCorrespondenceForEndUserSystemsBasicV2Response
        
        ''' <summary>
        ''' Takes the same seven parameters as DeleteCorrespondenceBasic, in the same order, and
        ''' also returns nothing. Only the action differs, and that is what routes the call to
        ''' confirmation instead of deletion.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/SaveCorrespondenceConfirmationBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009"& _ 
            "/10/ICorrespondenceExternalBasic/SaveCorrespondenceConfirmationBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespond"& _ 
            "enceExternalBasic/SaveCorrespondenceConfirmationBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Sub SaveCorrespondenceConfirmationBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer)
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetCorrespondenceForEndUserSystemsBasicV2Response
        
        ''' <summary>
        ''' Because IsWrapped is false on the class, this single body member is itself the response
        ''' element. Its Name must therefore equal the element the service returns, and Order 0
        ''' makes it the first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCorrespondenceForEndUserSystemsBasicV2Response", [Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10", Order:=0)>  _
        Public Body As GetCorrespondenceForEndUserSystemsBasicV2ResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Partial Public Class GetCorrespondenceForEndUserSystemsBasicV2ResponseBody
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing result is left out of the XML instead of being
        ''' written as a nil element. On reading, a missing element leaves this field Nothing, so
        ''' callers must check for it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetCorrespondenceForEndUserSystemsBasicV2Result As CorrespondenceForEndUserSystemV2
    End Class
    
    ''' <summary>
    ''' Language choices sent by member name. The numeric values are not consecutive, never appear
    ''' in messages, and matter only for conversions inside the program.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="LanguageType", [Namespace]:="http://schemas.altinn.no/ServiceDevelopment/Service/2009/10")>  _
    Public Enum LanguageType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        English = 1033
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NorwegianNO = 1044
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NorwegianNN = 2068
        
        ''' <summary>
        ''' Sami is declared last, yet its value falls between those of NorwegianNO and NorwegianNN,
        ''' so ordering by value differs from declaration order.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sami = 1083
    End Enum
    
    ''' <summary>
    ''' Duplicate of ReceiptStatusEnum in the receipt contract, with the same XML name, namespace
    ''' and values. Keep both in step, because a member added to only one would fail to deserialize
    ''' in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptStatusEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptStatusEnum
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OK = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UnExpectedError = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidationFailed = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Rejected = 4
    End Enum
    
    ''' <summary>
    ''' Identical to ReceiptTypeEnum in the receipt contract. The two CLR types are still distinct,
    ''' so moving a value between them needs a conversion, which the equal numbers make a plain cast
    ''' through Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptTypeEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptTypeEnum
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormTask = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Correspondence = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PINCODE = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Subscription = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Outbound = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PreFill = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDLS = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSF = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterER = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFProperty = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFStreet = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFCountry = 12
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFUser = 13
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LookUp = 14
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFStreetAdd = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFPropertyAdd = 16
    End Enum
    
    ''' <summary>
    ''' Same XML contract as ReferenceType in the receipt contract, but not the inbound shipment
    ''' ReferenceType, whose namespace differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="ReferenceType", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Shipment/2009/10")>  _
    Public Enum ReferenceType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ExternalShipmentReference = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EndUserSystemReference = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ParentReference = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SendersReference = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WorkFlowReference = 5
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BatchReference = 6
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OutboundShipmentReference = 7
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReceiversReference = 8
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Altinn1Reference = 9
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OwnerPartyReference = 10
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PartyReference = 11
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference = 12
    End Enum
    
    ''' <summary>
    ''' Reply options start at 1 and have no zero member, so a ReplyOptionType field left at its
    ''' default of 0 matches no marked member and the serializer refuses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="ReplyOptionType", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")>  _
    Public Enum ReplyOptionType
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Form = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ServiceCode = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ServiceURL = 3
        
        ''' <summary>
        ''' ArchiveReference is 4 here but 12 in ReferenceType. They are separate members of
        ''' separate enums and do not convert into each other by value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference = 4
    End Enum
    
    ''' <summary>
    ''' User type values in their own XML namespace, sent by member name. Default at zero is what an
    ''' unset field serializes as.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="UserTypeRestriction", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2010/10")>  _
    Public Enum UserTypeRestriction
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PortalOnly = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EndUserSystemOnly = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ShowToAll = 3
    End Enum
    
End Namespace
