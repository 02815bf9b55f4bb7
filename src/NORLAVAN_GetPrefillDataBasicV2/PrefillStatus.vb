' Defines the status codes for a prefill lookup as a data-contract enum. Each member travels on
' the wire by name, and in code it maps to an integer from 1 through 4.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

Namespace NORLAVAN_GetPrefillDataBasicV2
    
    ''' <summary>
    ''' No member has the value 0, so a field left at its default holds a value with no name. The
    ''' data-contract serializer rejects such a value, so assign one of these members before
    ''' sending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillStatus", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")>  _
    Public Enum PrefillStatus As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        INVALIDINPUT = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PREFILLDATANOTFOUND = 2
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PREFILLDATAFOUND = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SERVICEOWNERPREFILLDATANOTFOUND = 4
    End Enum
    
End Namespace
