Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace NORLAVAN_ReporteeElementListExternalBasic
    
    ''' <summary>
    ''' Serialized by member name. A status name the service sends that is not listed here makes
    ''' deserialization fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceStatusTypeV2", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2010/10")>  _
    Public Enum CorrespondenceStatusTypeV2 As Integer
        
        ''' <summary>
        ''' Brackets are needed because Default is a Visual Basic keyword; the name sent on the wire
        ''' is still Default.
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
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archived = 9
    End Enum
    
    ''' <summary>
    ''' This lives in the 2009/10 namespace, while its V2 twin below uses 2010/10. The members are
    ''' identical, but they are separate contracts, and one cannot stand in for the other on the
    ''' wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormValidationStatusType", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")>  _
    Public Enum FormValidationStatusType As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Valid = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NonValid = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotValidated = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotApplicable = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidWithWarning = 5
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormValidationStatusTypeExternalV2", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2010/10")>  _
    Public Enum FormValidationStatusTypeExternalV2 As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Valid = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NonValid = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotValidated = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotApplicable = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidWithWarning = 5
    End Enum
    
End Namespace
