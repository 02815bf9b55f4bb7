' Declares the receipt service's data-contract enums for a receipt's status, its type, and the
' kind of reference it carries. Their members and integer values mirror ReceiptStatus, ReceiptType
' and ReferenceType in the inbound shipment namespace, but the contract names or namespaces
' differ, so one cannot stand in for another when serialized. Because both the names and the
' integers line up, a plain integer cast between matching enums yields the same member. For
' example, ReceiptStatus.Rejected (4) becomes ReceiptStatusEnum.Rejected.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace NORLAVAN_ReceiptExternalBasic
    
    ''' <summary>
    ''' Unlike the inbound ReceiptStatus, this contract name carries an Enum suffix. The serializer
    ''' matches on this Name string, not on the VB identifier, so it must stay spelled exactly this
    ''' way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptStatusEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptStatusEnum As Integer
        
        ''' <summary>
        ''' Because EnumMemberAttribute has no Value, the member name is the XML text. Renaming a
        ''' member therefore changes what is written and what is accepted, even when its integer
        ''' stays the same.
        ''' </summary>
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
    ''' Covers 0 through 16 without gaps, member for member like the inbound ReceiptType. A cast
    ''' integer outside that range, such as 17, holds no named member and cannot be serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptTypeEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptTypeEnum As Integer
        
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
    ''' This ReferenceType sits in the shipment namespace, not the receipt namespace used by the two
    ''' enums above. It is also a different namespace from the inbound ReferenceType, so the
    ''' contract name alone does not make them the same XML type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReferenceType", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Shipment/2009/10")>  _
    Public Enum ReferenceType As Integer
        
        ''' <summary>
        ''' NotSet = 0 matches the default of an unassigned field, so a reference type nobody set
        ''' still serializes, as the text NotSet.
        ''' </summary>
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
        
        ''' <summary>
        ''' As in the other enums here, any integer above 12 cast to this type has no name and
        ''' cannot be serialized, so new kinds need a new member before they can be sent.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference = 12
    End Enum
    
End Namespace
