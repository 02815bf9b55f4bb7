Namespace Altinn_CorrespondenceExternalBasic

    ''' <summary>
    ''' The values start at 1, so a field of this type left at zero holds no named member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentFunctionType", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Subscription/2009/10")> _
    Public Enum AttachmentFunctionType As Integer

        ''' <summary>
        ''' Without a Value argument, EnumMemberAttribute makes the member's own name the wire text,
        ''' so Unspecified is written as "Unspecified", not as 1. A field still at zero matches no
        ''' member, so the data contract serializer throws when it tries to write that field.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Unspecified = 1

        ''' <summary>
        ''' Invoice = 2 is the highest value, so the only named range is 1 to 2, and casting any
        ''' other Integer gives a value the serializer cannot write.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Invoice = 2
    End Enum

    ''' <summary>
    ''' Data contract serialization sends members by name, so renaming a member changes what goes
    ''' over the wire. The numbers matter only in local code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceStatusTypeV2", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2010/10")> _
    Public Enum CorrespondenceStatusTypeV2 As Integer

        ''' <summary>
        ''' The name is bracketed because Default is a VB keyword. Zero is also the value an unset
        ''' field of this type holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        [Default] = 0

        ''' <summary>
        ''' The numbers run from 0 to 9 without gaps. Local code that compares values, such as
        ''' status &gt; Read, depends on this order, so reordering or renumbering members would
        ''' change its result even though the wire text stays the same.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Created = 1

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Read = 2

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Replied = 3

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        ChangedByGovAgency = 4

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        ChangedByUser = 5

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Confirmed = 6

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        DeletedByUser = 7

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        DeletedByAltinn = 8

        ''' <summary>
        ''' Archived = 9 is the highest value. CorrespondenceStatusType uses the same names with the
        ''' same numbers, so converting one to the other by number keeps the meaning; for example
        ''' Archived 9 converts to Archived 9.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Archived = 9
    End Enum

    ''' <summary>
    ''' No member here gives EnumMemberAttribute a Value, so each member goes over the wire as its
    ''' identifier exactly, underscores included (for example application_vnd_ms_excel). Mapping to
    ''' or from any other text has to happen outside this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentType", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")> _
    Public Enum AttachmentType As Integer

        ''' <summary>
        ''' application_None = 0 is what an AttachmentType field holds before anything is assigned
        ''' to it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_None = 0

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_pdf = 1

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_msword = 2

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_vnd_ms_excel = 3

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_vnd_oasis_opendocument_text = 4

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_vnd_oasis_opendocument_presentation = 5

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_vnd_oasis_opendocument_spreadsheet = 6

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_rtf = 7

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_vnd_ms_powerpoint = 8

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_postscript = 9

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        application_zip = 10

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        text_plain = 11

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        text_html = 12

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        text_xml = 13

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        text_rtf = 14

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        text_richtext = 15

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        binary_octet_stream = 16

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        not_Applicable = 17

        ''' <summary>
        ''' MTOM and BASE64 are numbered in the same run as the other members, 18 and 19, so the
        ''' sequence has no gaps.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        MTOM = 18

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        BASE64 = 19

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        image_jpeg = 20

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        image_gif = 21

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        image_bmp = 22

        ''' <summary>
        ''' formtask_pdf = 23 closes the range at 0 to 23. Only a member added after it leaves the
        ''' existing numbers unchanged.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        formtask_pdf = 23
    End Enum

    ''' <summary>
    ''' First-generation status; its schema was not found, so the members repeat CorrespondenceStatusTypeV2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"), _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceStatusType", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")> _
    Public Enum CorrespondenceStatusType As Integer

        ''' <summary>
        ''' Default = 0 here as well. This type's contract namespace ends in 2009/10 and the V2
        ''' type's ends in 2010/10, so the serializer treats them as two different types even though
        ''' their members are identical.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        [Default] = 0

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Created = 1

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Read = 2

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Replied = 3

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        ChangedByGovAgency = 4

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        ChangedByUser = 5

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Confirmed = 6

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        DeletedByUser = 7

        <System.Runtime.Serialization.EnumMemberAttribute()> _
        DeletedByAltinn = 8

        ''' <summary>
        ''' Archived = 9 closes a 0 to 9 range that matches CorrespondenceStatusTypeV2 member for
        ''' member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()> _
        Archived = 9
    End Enum
End Namespace
