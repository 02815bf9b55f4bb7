' Lists the result codes of a prefill lookup as a data contract enum, so that the codes travel by
' member name in the given schema namespace.
Namespace Altinn_GetPrefillDataBasicV2

    ''' <summary>
    ''' The values are set explicitly from 1 to 4, so there is no member for 0, the default value of
    ''' an unset field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillStatus", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")>  _
    Public Enum PrefillStatus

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
