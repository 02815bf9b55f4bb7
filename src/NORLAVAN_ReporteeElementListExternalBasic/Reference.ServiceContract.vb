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
        
        ''' <summary>
        ''' Created is 1, one above Default. Only the member name is sent on the wire, so the
        ''' integer matters only to code that casts or compares numbers. For example,
        ''' CInt(CorrespondenceStatusTypeV2.Created) gives 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Created = 1
        
        ''' <summary>
        ''' Read here is 2, while RoleRequirementV2.Read is 1. The two enums are unrelated types
        ''' that happen to share a member name, so a value of one must not be cast into the other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Read = 2
        
        ''' <summary>
        ''' Replied is 3. A member reaches the wire only because it carries EnumMemberAttribute. A
        ''' member added without the attribute can still be assigned in code, but the serializer
        ''' cannot write it and raises an error when the message is built.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Replied = 3
        
        ''' <summary>
        ''' ChangedByGovAgency is 4 and ChangedByUser is 5. Renaming either in code changes the name
        ''' sent and the name accepted on the wire, unless the attribute gets a Value that keeps the
        ''' old name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangedByGovAgency = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ChangedByUser = 5
        
        ''' <summary>
        ''' Confirmed is 6 here, but ReporteeElementStatus.Confirmed is 5. Converting between the
        ''' two enums by integer cast would land on a different member: CType(6,
        ''' ReporteeElementStatus) gives FillIn, not Confirmed.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Confirmed = 6
        
        ''' <summary>
        ''' DeletedByUser is 7. A caller that wants to skip deleted correspondence has to test both
        ''' this and DeletedByAltinn, because the enum has no single deleted value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DeletedByUser = 7
        
        ''' <summary>
        ''' DeletedByAltinn is 8. Like every member here, it is written and read by its exact
        ''' spelling, so case and letters must stay as they are.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        DeletedByAltinn = 8
        
        ''' <summary>
        ''' Archived is 9, the highest value. Casting any integer above 9, or below 0, into this
        ''' type still compiles and gives an unnamed value. The serializer cannot write that value
        ''' because no EnumMemberAttribute names it.
        ''' </summary>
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
        
        ''' <summary>
        ''' NotSet is the zero value, so a field of this type that was never assigned reads as
        ''' NotSet. That reading cannot be told apart from a status the service actually sent as
        ''' NotSet.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Valid is 1. Its numbering matches FormValidationStatusTypeExternalV2 member for member,
        ''' which is what makes a straight cast between the two give the same name.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Valid = 1
        
        ''' <summary>
        ''' NonValid is 2. The name is written exactly like this on the wire, so it must not be
        ''' respelled in code.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NonValid = 2
        
        ''' <summary>
        ''' NotValidated is 3. It is a separate member from NotSet (0), so code that checks for "no
        ''' result" has to decide whether to test one value or both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotValidated = 3
        
        ''' <summary>
        ''' NotApplicable is 4 and has the same value in the V2 enum below.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotApplicable = 4
        
        ''' <summary>
        ''' ValidWithWarning is 5, the last member. Code that treats a form as passing needs to test
        ''' both Valid and ValidWithWarning, since they are distinct values.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidWithWarning = 5
    End Enum
    
    ''' <summary>
    ''' Names and numbers run 0 through 5 exactly as in FormValidationStatusType. So
    ''' CType(FormValidationStatusType.NonValid, FormValidationStatusTypeExternalV2) gives NonValid,
    ''' value 2. Its contract name and 2010/10 namespace are what the serializer uses to recognise
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormValidationStatusTypeExternalV2", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2010/10")>  _
    Public Enum FormValidationStatusTypeExternalV2 As Integer
        
        ''' <summary>
        ''' NotSet is 0, so an unassigned field of this type reads as NotSet.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet = 0
        
        ''' <summary>
        ''' Valid is 1, the same number as in the 2009/10 enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Valid = 1
        
        ''' <summary>
        ''' NonValid is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NonValid = 2
        
        ''' <summary>
        ''' NotValidated is 3.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotValidated = 3
        
        ''' <summary>
        ''' NotApplicable is 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotApplicable = 4
        
        ''' <summary>
        ''' ValidWithWarning is 5. Adding a member here without adding it to
        ''' FormValidationStatusType would break the one-to-one cast between the two.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidWithWarning = 5
    End Enum
    
    ''' <summary>
    ''' Contract name ItemType in the 2009/10 ReporteeElementList namespace. Its values 0 to 2 match
    ''' ItemType1 member for member, so CType(ItemType.SubForm, ItemType1) gives ItemType1.SubForm.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ItemType", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Enum ItemType As Integer
        
        ''' <summary>
        ''' MainForm is the zero value, so an unassigned ItemType field reads as MainForm. The value
        ''' alone cannot separate an unset field from a real main form.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MainForm = 0
        
        ''' <summary>
        ''' SubForm is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SubForm = 1
        
        ''' <summary>
        ''' BinaryAttachment is 2, the highest value. Any other integer cast into this type cannot
        ''' be serialized.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BinaryAttachment = 2
    End Enum
    
    ''' <summary>
    ''' Contract ItemType of the 2010/10 namespace, renamed in VB beside the 2009/10 ItemType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ItemType", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10")>  _
    Public Enum ItemType1 As Integer
        
        ''' <summary>
        ''' MainForm is 0, so an unassigned ItemType1 field reads as MainForm, the same as in the
        ''' 2009/10 enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        MainForm = 0
        
        ''' <summary>
        ''' SubForm is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SubForm = 1
        
        ''' <summary>
        ''' BinaryAttachment is 2. Keeping the order and numbers equal to ItemType keeps casts
        ''' between the two correct.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BinaryAttachment = 2
    End Enum
    
    ''' <summary>
    ''' V1 contract; its values are those of LastChangeTypeV2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LastChangeType", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Enum LastChangeType As Integer
        
        ''' <summary>
        ''' Default is 0, the value of any unassigned field of this type. The brackets are needed
        ''' only because Default is a Visual Basic keyword.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' Sent is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sent = 1
        
        ''' <summary>
        ''' Saved is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Saved = 2
        
        ''' <summary>
        ''' Archived is 3 here, but 9 in CorrespondenceStatusTypeV2. Equal names across these enums
        ''' do not mean equal numbers.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archived = 3
    End Enum
    
    ''' <summary>
    ''' Same names and numbers as LastChangeType, but under its own contract name, LastChangeTypeV2,
    ''' in the 2010/10 namespace. So CType(LastChangeType.Saved, LastChangeTypeV2) gives Saved,
    ''' value 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LastChangeTypeV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10")>  _
    Public Enum LastChangeTypeV2 As Integer
        
        ''' <summary>
        ''' Default is 0 and is what an unassigned field reads as.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' Sent is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sent = 1
        
        ''' <summary>
        ''' Saved is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Saved = 2
        
        ''' <summary>
        ''' Archived is 3.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archived = 3
    End Enum
    
    ''' <summary>
    ''' V1 contract; its values are those of ProcessActivityTypeV2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ProcessActivityType", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Workflow/2009/10")>  _
    Public Enum ProcessActivityType As Integer
        
        ''' <summary>
        ''' Default is 0. The bracketed name still goes on the wire as Default.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' FormFilling is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormFilling = 1
        
        ''' <summary>
        ''' Signing is 2. It is a separate member from ParallelSigning (4), so a test for any
        ''' signing step needs both.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Signing = 2
        
        ''' <summary>
        ''' SendIn is 3 here, but 9 in ReporteeElementStatus.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SendIn = 3
        
        ''' <summary>
        ''' ParallelSigning is 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ParallelSigning = 4
        
        ''' <summary>
        ''' Archive is 5, the highest value in this enum.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archive = 5
    End Enum
    
    ''' <summary>
    ''' Lives in the 2010/10 Workflow namespace, not in a ReporteeElementList namespace. Because the
    ''' namespace is part of the contract, moving it to another namespace would stop the serializer
    ''' from matching incoming data to this type. Values 0 to 5 match ProcessActivityType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ProcessActivityTypeV2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Workflow/2010/10")>  _
    Public Enum ProcessActivityTypeV2 As Integer
        
        ''' <summary>
        ''' Default is 0, the unassigned value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' FormFilling is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormFilling = 1
        
        ''' <summary>
        ''' Signing is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Signing = 2
        
        ''' <summary>
        ''' SendIn is 3.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SendIn = 3
        
        ''' <summary>
        ''' ParallelSigning is 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ParallelSigning = 4
        
        ''' <summary>
        ''' Archive is 5.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archive = 5
    End Enum
    
    ''' <summary>
    ''' Values run 0 to 9 without gaps in the 2009/10 ReporteeElementList namespace. Only the names
    ''' are exchanged with the service, and each must match the service's spelling exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReporteeElementStatus", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Enum ReporteeElementStatus As Integer
        
        ''' <summary>
        ''' Default is 0, what an unassigned status field reads as.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' NotOpenedNoConfirmationReq is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotOpenedNoConfirmationReq = 1
        
        ''' <summary>
        ''' NotOpenedConfirmationReq is 2. It differs from the member above only by "No", so a wrong
        ''' pick is easy to miss when reading code.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotOpenedConfirmationReq = 2
        
        ''' <summary>
        ''' OpenedNoConfirmedReq is 3. The serializer needs each name exactly as written, so this
        ''' spelling must stay as it is even though it differs from the wording of member 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OpenedNoConfirmedReq = 3
        
        ''' <summary>
        ''' OpenedNotConfirmed is 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OpenedNotConfirmed = 4
        
        ''' <summary>
        ''' Confirmed is 5.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Confirmed = 5
        
        ''' <summary>
        ''' FillIn is 6.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FillIn = 6
        
        ''' <summary>
        ''' SignIn is 7.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SignIn = 7
        
        ''' <summary>
        ''' Archive is 8.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Archive = 8
        
        ''' <summary>
        ''' SendIn is 9, the highest value. ProcessActivityType.SendIn is 3, so these two enums
        ''' cannot be cast into each other.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SendIn = 9
    End Enum
    
    ''' <summary>
    ''' V1 contract; its values are those of ReporteeElementTypeV2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReporteeElementType", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Enum ReporteeElementType As Integer
        
        ''' <summary>
        ''' Default is 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' Correspondence is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Correspondence = 1
        
        ''' <summary>
        ''' FormTask is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormTask = 2
        
        ''' <summary>
        ''' None is 3, not the zero value. An unassigned field of this type reads as Default, not
        ''' None, so "no type" checks must decide which of the two they mean.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 3
        
        ''' <summary>
        ''' Collaboration is 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Collaboration = 4
        
        ''' <summary>
        ''' LookUp is 5.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LookUp = 5
    End Enum
    
    ''' <summary>
    ''' Names and numbers match ReporteeElementType, so CType(ReporteeElementType.FormTask,
    ''' ReporteeElementTypeV2) gives FormTask, value 2. It has its own contract name in the 2010/10
    ''' namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReporteeElementTypeV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10")>  _
    Public Enum ReporteeElementTypeV2 As Integer
        
        ''' <summary>
        ''' Default is 0, the unassigned value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' Correspondence is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Correspondence = 1
        
        ''' <summary>
        ''' FormTask is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormTask = 2
        
        ''' <summary>
        ''' As in the V1 enum, None is 3 and is not the value an unassigned field takes.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        None = 3
        
        ''' <summary>
        ''' Collaboration is 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Collaboration = 4
        
        ''' <summary>
        ''' LookUp is 5.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LookUp = 5
    End Enum
    
    ''' <summary>
    ''' V1 contract; its values are those of RoleRequirementV2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RoleRequirement", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Enum RoleRequirement As Integer
        
        ''' <summary>
        ''' Default is 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' Read is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Read = 1
        
        ''' <summary>
        ''' ReadButNotPerformNextStep is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReadButNotPerformNextStep = 2
        
        ''' <summary>
        ''' ReadAndPerformNextStep is 3. Numbers rise with the names, but nothing here makes the
        ''' values a ranked scale, so compare members by equality.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReadAndPerformNextStep = 3
    End Enum
    
    ''' <summary>
    ''' Same members and numbers as RoleRequirement under the contract name RoleRequirementV2 in the
    ''' 2010/10 namespace, so a cast between the two keeps the member name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="RoleRequirementV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10")>  _
    Public Enum RoleRequirementV2 As Integer
        
        ''' <summary>
        ''' Default is 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default] = 0
        
        ''' <summary>
        ''' Read is 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Read = 1
        
        ''' <summary>
        ''' ReadButNotPerformNextStep is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReadButNotPerformNextStep = 2
        
        ''' <summary>
        ''' ReadAndPerformNextStep is 3.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReadAndPerformNextStep = 3
    End Enum
    
    ''' <summary>
    ''' ConfigurationName must match the contract attribute of an endpoint in configuration for a
    ''' client built from config to find its address and binding. Namespace sets the namespace of
    ''' the wrapper elements built from the parameter lists below. No operation sets IsOneWay, so
    ''' every call waits for a reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", ConfigurationName:="NORLAVAN_ReporteeElementListExternalBasic.IReporteeElementListExternalBasic")>  _
    Public Interface IReporteeElementListExternalBasic
        
        ''' <summary>
        ''' The Action header routes the request on the service side, and this one names
        ''' IAltinnContractBase rather than this interface, so it must stay exactly as written. A
        ''' fault with the AltinnFault detail arrives as FaultException(Of AltinnFault); other
        ''' faults arrive as plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function Test(ByVal request As TestRequest) As TestResponse
        
        ''' <summary>
        ''' Returns nothing but is still request-reply, so the call blocks until the service answers
        ''' and service faults still surface as exceptions. The seven strings go out as child
        ''' elements named after the parameters, in declaration order, so renaming or reordering a
        ''' parameter changes the message the service receives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/DeleteReporteeElementBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/DeleteReporteeElementBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/DeleteReporteeElementBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Sub DeleteReporteeElementBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementCode As String)
        
        ''' <summary>
        ''' fromDate and toDate are value types and are always sent. A Date left unset goes out as
        ''' Date.MinValue rather than being omitted. languageID is also always sent, 0 included. The
        ''' reply is deserialized into ReporteeElementBEList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetCorrespondenceListForArchiveRefBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetCorrespondenceListForArchiveRefBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetCorrespondenceListForArchiveRefBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetCorrespondenceListForArchiveRefBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reportee As String, ByVal archiveReference As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal languageID As Integer) As ReporteeElementBEList
        
        ''' <summary>
        ''' Takes the same arguments as GetCorrespondenceListForArchiveRefBasic without
        ''' archiveReference. Each argument becomes a wrapper child element named after its
        ''' parameter, so the two operations send differently shaped messages even though most
        ''' parameters coincide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetCorrespondenceListForReporteeBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetCorrespondenceListForReporteeBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetCorrespondenceListForReporteeBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetCorrespondenceListForReporteeBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reportee As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal languageID As Integer) As ReporteeElementBEList
        
        ''' <summary>
        ''' Identifies the element by the integer reporteeElementID, whereas
        ''' DeleteReporteeElementBasic takes the string reporteeElementCode. Both integers are
        ''' always sent, so passing 0 sends 0 rather than leaving the value out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetFormSetElementsBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetFormSetElementsBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetFormSetElementsBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetFormSetElementsBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer, ByVal languageID As Integer) As FormSetElementBEList
        
        ''' <summary>
        ''' Uses message-contract classes instead of a parameter list.
        ''' GetFormSetElementsBasicV2Request.Body supplies the wrapper element by name, so the
        ''' message keeps the shape of a parameter-style call while the proxy takes and returns
        ''' single objects. The result list is reached through
        ''' response.Body.GetFormSetElementsBasicV2Result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetFormSetElementsBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetFormSetElementsBasicV2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetFormSetElementsBasicV2AltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetFormSetElementsBasicV2(ByVal request As GetFormSetElementsBasicV2Request) As GetFormSetElementsBasicV2Response
        
        ''' <summary>
        ''' Filters through an ExternalSearchBE passed as one parameter, unlike the V2 operation,
        ''' which carries an ExternalSearchBEV2 inside its request body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetReporteeElementListBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetReporteeElementListBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetReporteeElementListBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetReporteeElementListBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal searchBE As ExternalSearchBE, ByVal languageID As Integer) As ReporteeElementBEList
        
        ''' <summary>
        ''' Call as GetReporteeElementListBasicV2(New GetReporteeElementListBasicV2Request With
        ''' {.Body = ...}). The list comes back in
        ''' response.Body.GetReporteeElementListBasicV2Result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetReporteeElementListBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetReporteeElementListBasicV2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(talmeLio.Altinn_ReceiptExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10/IReporteeElementListExternalBasic/GetReporteeElementListBasicV2AltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetReporteeElementListBasicV2(ByVal request As GetReporteeElementListBasicV2Request) As GetReporteeElementListBasicV2Response
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="Test", WrapperNamespace:="http://www.altinn.no/services/2009/10", IsWrapped:=true)>  _
    Partial Public Class TestRequest
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="TestResponse", WrapperNamespace:="http://www.altinn.no/services/2009/10", IsWrapped:=true)>  _
    Partial Public Class TestResponse
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFormSetElementsBasicV2Request
        
        ''' <summary>
        ''' With IsWrapped false on the class, this single body member is the whole SOAP body. Its
        ''' Name and Namespace produce the GetFormSetElementsBasicV2 element the service expects.
        ''' Body has to be filled before the call, because the request fields live only inside it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFormSetElementsBasicV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", Order:=0)>  _
        Public Body As GetFormSetElementsBasicV2RequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Partial Public Class GetFormSetElementsBasicV2RequestBody
        
        ''' <summary>
        ''' EmitDefaultValue false means a string left as Nothing is dropped from the message
        ''' instead of being sent as a nil element. Order values 0 through 7 fix the element
        ''' sequence, which follows the parameter order of GetFormSetElementsBasic.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
        ''' <summary>
        ''' Same omission rule: Nothing leaves the element out, while an empty string is still
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public systemPassword As String
        
        ''' <summary>
        ''' Order 2 places this element third. Changing an Order value reorders the XML, and the
        ''' service may reject the request.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public userSSN As String
        
        ''' <summary>
        ''' Omitted when Nothing, like the other string members of this body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public userPassword As String
        
        ''' <summary>
        ''' Omitted when Nothing. Order 4 keeps it between userPassword and authMethod.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public userPinCode As String
        
        ''' <summary>
        ''' Omitted when Nothing. Order 5 is the last of the string members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public authMethod As String
        
        ''' <summary>
        ''' Unlike the strings, this has no EmitDefaultValue setting, so it is always written. An
        ''' unassigned field therefore sends 0 rather than being left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public reporteeElementID As Integer
        
        ''' <summary>
        ''' Always written, so an unassigned languageID goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public languageID As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetFormSetElementsBasicV2Response
        
        ''' <summary>
        ''' The reply must contain a GetFormSetElementsBasicV2Response element in the 2009/10
        ''' namespace for this member to be filled.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetFormSetElementsBasicV2Response", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", Order:=0)>  _
        Public Body As GetFormSetElementsBasicV2ResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Partial Public Class GetFormSetElementsBasicV2ResponseBody
        
        ''' <summary>
        ''' When the reply lacks this element, the field stays Nothing, so callers should check it
        ''' before iterating the list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetFormSetElementsBasicV2Result As FormSetElementExternalBEV2List
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReporteeElementListBasicV2Request
        
        ''' <summary>
        ''' The body element is named GetReporteeElementListBasicV2 in the 2009/10 namespace. With
        ''' IsWrapped false, this element alone forms the SOAP body. Body must be assigned before
        ''' the call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReporteeElementListBasicV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", Order:=0)>  _
        Public Body As GetReporteeElementListBasicV2RequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Partial Public Class GetReporteeElementListBasicV2RequestBody
        
        ''' <summary>
        ''' A Nothing value is omitted from the message because of EmitDefaultValue false. Orders 0
        ''' through 7 fix the element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
        ''' <summary>
        ''' Omitted when Nothing; an empty string is still sent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public systemPassword As String
        
        ''' <summary>
        ''' Order 2 places it third in the body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public userSSN As String
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public userPassword As String
        
        ''' <summary>
        ''' Omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public userPinCode As String
        
        ''' <summary>
        ''' Omitted when Nothing. It is the last of the credential strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public authMethod As String
        
        ''' <summary>
        ''' Typed as ExternalSearchBEV2, not the ExternalSearchBE used by
        ''' GetReporteeElementListBasic. When left as Nothing, the element is omitted entirely.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public searchBE As ExternalSearchBEV2
        
        ''' <summary>
        ''' Always written, 0 included, because EmitDefaultValue is not turned off here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public languageID As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetReporteeElementListBasicV2Response
        
        ''' <summary>
        ''' Filled only when the reply carries a GetReporteeElementListBasicV2Response element in
        ''' the 2009/10 namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetReporteeElementListBasicV2Response", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", Order:=0)>  _
        Public Body As GetReporteeElementListBasicV2ResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Partial Public Class GetReporteeElementListBasicV2ResponseBody
        
        ''' <summary>
        ''' Stays Nothing when the reply omits this element, so check it before use.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetReporteeElementListBasicV2Result As ReporteeElementBEV2List
    End Class
    
End Namespace
