' Defines the kinds of reference an inbound shipment contract can carry, as an enum the data
' contract serializer writes by member name. The numbers therefore matter only inside the program,
' while renaming a member changes what goes on the wire.
Option Strict On
Option Explicit On

Imports System

Namespace Altinn_IntermediaryInboundBasic
    
    ''' <summary>
    ''' This XML namespace differs from the one on the same-named enum in the receipt and
    ''' correspondence contracts. The two are separate wire types even though their names and values
    ''' match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="ReferenceType", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/Intermediary"& _ 
        "Inbound/2009/10")>  _
    Public Enum ReferenceType
        
        ''' <summary>
        ''' Zero is the default of an unset field, so an uninitialized reference kind still
        ''' serializes, as NotSet.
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
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference = 12
    End Enum
End Namespace
