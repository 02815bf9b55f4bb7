' Declares the client-side service contract for a receipt service, together with the enums its
' messages use. A caller opens a channel for IReceiptExternalBasic and calls either the blocking
' or the Task-returning form of each operation. Each pair shares one SOAP action, so both forms
' reach the same server operation. Every call except Test passes the system user name and password
' as separate parameters next to the search, save or list criteria. The enums travel by member
' name, and their XML names and namespaces must match the service schema for messages to
' deserialize.
Option Strict On
Option Explicit On

Imports System

Namespace Altinn_ReceiptExternalBasic
    
    ''' <summary>
    ''' ConfigurationName is the value an endpoint's contract setting in the application config must
    ''' use to bind to this interface. The namespace becomes the target namespace of the operation
    ''' messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/Intermediary/Receipt/2009/10", ConfigurationName:="Altinn_ReceiptExternalBasic.IReceiptExternalBasic")>  _
    Public Interface IReceiptExternalBasic
        
        ''' <summary>
        ''' Request and response wrappers carry the whole message here, unlike the other operations,
        ''' whose parameters are listed directly. The fault contract lets a fault of type
        ''' AltinnFault reach the caller as a typed FaultException instead of a generic one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function Test(ByVal request As TestRequest) As TestResponse
        
        ''' <summary>
        ''' Task-returning twin of Test. Its Action and ReplyAction must stay identical to those of
        ''' the blocking form, or the two would no longer map to one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse")>  _
        Function TestAsync(ByVal request As TestRequest) As System.Threading.Tasks.Task(Of TestResponse)
        
        ''' <summary>
        ''' Looks up a single receipt from the criteria in the search object. The action strings are
        ''' split with line continuations only for length; the joined text must match the server's
        ''' action exactly, because dispatch goes by that header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBas"& _ 
            "ic/GetReceiptBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetReceiptBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receipt As ReceiptSearchExternal) As ReceiptExternal
        
        ''' <summary>
        ''' Same operation as GetReceiptBasic, awaited instead of blocking. The receipt arrives when
        ''' the Task completes, and a returned fault surfaces as an exception when the Task is
        ''' awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptBasicResponse")>  _
        Function GetReceiptBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receipt As ReceiptSearchExternal) As System.Threading.Tasks.Task(Of ReceiptExternal)
        
        ''' <summary>
        ''' Lists receipts of one receipt kind between dateFrom and dateTo. The kind travels as the
        ''' enum member name, so a value outside the marked members of ReceiptTypeEnum cannot be
        ''' serialized, and the call fails on the client before anything is sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptListBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptListBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBas"& _ 
            "ic/GetReceiptListBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetReceiptListBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receiptTypeName As ReceiptTypeEnum, ByVal dateFrom As Date, ByVal dateTo As Date) As ReceiptExternalList
        
        ''' <summary>
        ''' Task-based form of GetReceiptListBasic. It shares both actions, so the server sees no
        ''' difference between the two calls.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptListBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/GetReceiptListBasicResponse")>  _
        Function GetReceiptListBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receiptTypeName As ReceiptTypeEnum, ByVal dateFrom As Date, ByVal dateTo As Date) As System.Threading.Tasks.Task(Of ReceiptExternalList)
        
        ''' <summary>
        ''' Sends a receipt to be saved and gets a ReceiptExternal back. As with the lookup, a
        ''' failure reported by the service arrives as the AltinnFault fault declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/SaveReceiptBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/SaveReceiptBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBas"& _ 
            "ic/SaveReceiptBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function SaveReceiptBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receipt As ReceiptSaveExternal) As ReceiptExternal
        
        ''' <summary>
        ''' Task form of SaveReceiptBasic, with the same request and reply actions and the same
        ''' three parameters, serialized in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/SaveReceiptBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Receipt/2009/10/IReceiptExternalBa"& _ 
            "sic/SaveReceiptBasicResponse")>  _
        Function SaveReceiptBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receipt As ReceiptSaveExternal) As System.Threading.Tasks.Task(Of ReceiptExternal)
    End Interface
    
    ''' <summary>
    ''' Outcome codes of a receipt, serialized by name under the XML name ReceiptStatusEnum.
    ''' Renaming a member breaks messages even if its number stays the same.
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
    ''' Receipt kinds, sent by name. The numbers run without gaps from zero to sixteen and match the
    ''' copy in the correspondence contract, so a cast through Integer converts between the two CLR
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptTypeEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptTypeEnum
        
        ''' <summary>
        ''' NotSet is zero, so an unassigned ReceiptTypeEnum variable passed to GetReceiptListBasic
        ''' is sent as NotSet rather than failing.
        ''' </summary>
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
    ''' This enum has the same XML name and namespace as the ReferenceType in the correspondence
    ''' contract, so messages from one deserialize into the other. The inbound shipment enum uses
    ''' another namespace and does not match either.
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
End Namespace
