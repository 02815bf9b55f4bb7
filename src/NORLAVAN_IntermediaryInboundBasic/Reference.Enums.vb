' Declares three data-contract enums for the inbound shipment service: a receipt's outcome, the
' kind of receipt, and the kind of reference attached to a shipment. Each member carries
' EnumMemberAttribute without an explicit Value, so the serializer writes the member name, not the
' integer, and reads it back only by an exact name match. The integers matter only inside code,
' such as in casts and stored values. All three enums start at NotSet = 0, so a newly created
' field already holds a named member.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace NORLAVAN_IntermediaryInboundBasic
    
    ''' <summary>
    ''' The contract Name and Namespace strings decide which XML type this value is matched against.
    ''' The VB enum name could change while these strings stay fixed, but editing either string
    ''' changes what is expected on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptStatus", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Public Enum ReceiptStatus As Integer
        
        ''' <summary>
        ''' NotSet equals the default of an unassigned field and is still a named member, so an
        ''' untouched status serializes as the text NotSet instead of failing.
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
    ''' Values run from 0 to 16 without gaps. An integer outside that range can still be cast to
    ''' this type, for example CType(17, ReceiptType), but it has no name and the serializer refuses
    ''' to write it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptType", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Public Enum ReceiptType As Integer
        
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
        
        ''' <summary>
        ''' Because values travel by name, adding new members at the end keeps the existing integers
        ''' stable for any code that stores or compares them.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFStreetAdd = 15
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFPropertyAdd = 16
    End Enum
    
    ''' <summary>
    ''' The contract namespace here differs from the one on the receipt service's ReferenceType.
    ''' Although their members and values are identical, the two are distinct XML types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReferenceType", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Public Enum ReferenceType As Integer
        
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
        ''' ArchiveReference at 12 is the highest value. Every name and integer lines up with the
        ''' receipt-side ReferenceType, so an integer cast between the two keeps the same member: 12
        ''' stays ArchiveReference.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference = 12
    End Enum
    
End Namespace
