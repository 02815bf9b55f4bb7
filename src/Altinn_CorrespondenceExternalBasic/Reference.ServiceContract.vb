Namespace Altinn_CorrespondenceExternalBasic

    ''' <summary>
    ''' Contract for reading, confirming, archiving and deleting correspondence. ConfigurationName
    ''' must match the contract attribute of the client endpoint in the application config.
    ''' Otherwise the channel factory finds no endpoint for this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10", ConfigurationName:="Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic")>  _
    Public Interface ICorrespondenceExternalBasic

        ''' <summary>
        ''' The Test action sits under IAltinnContractBase, not under this contract's namespace, and
        ''' the inbound contract uses the same URI. Do not rewrite it to follow this interface's
        ''' name. Faults declared as AltinnFault arrive as FaultException(Of AltinnFault); any other
        ''' service fault arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_CorrespondenceExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")> _
        Function Test(ByVal request As TestRequest) As TestResponse

        ''' <summary>
        ''' WCF pairs this Task method with Test as one operation, so Action and ReplyAction here
        ''' must stay identical to the synchronous ones.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse")>  _
        Function TestAsync(ByVal request As TestRequest) As System.Threading.Tasks.Task(Of TestResponse)

        ''' <summary>
        ''' The action strings are split with &amp; across lines and must join to the exact URI with
        ''' no added space. Any difference makes the service reject the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/ArchiveCorrespondenceForEndUserSystemBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/ArchiveCorrespondenceForEndUserSystemBasicResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_CorrespondenceExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/ArchiveCorrespondenceForEndUserSystemBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")> _
        Function ArchiveCorrespondenceForEndUserSystemBasic(ByVal request As ArchiveCorrespondenceForEndUserSystemBasicRequest) As ArchiveCorrespondenceForEndUserSystemBasicResponse

        ''' <summary>
        ''' Because the return type is a Task, the call returns at once. A fault from the service is
        ''' raised only when the task is awaited or its Result is read, not when this method is
        ''' called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/ArchiveCorrespondenceForEndUserSystemBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/ArchiveCorrespondenceForEndUserSystemBasicResponse")>  _
        Function ArchiveCorrespondenceForEndUserSystemBasicAsync(ByVal request As ArchiveCorrespondenceForEndUserSystemBasicRequest) As System.Threading.Tasks.Task(Of ArchiveCorrespondenceForEndUserSystemBasicResponse)

        ''' <summary>
        ''' This is declared as a Sub but is not one-way. The call still waits for the reply, and a
        ''' fault from the service is thrown here. Because these are plain parameters rather than a
        ''' request object, each parameter name becomes an element name in the request body, so
        ''' renaming one changes the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/DeleteCorrespondenceBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/DeleteCorrespondenceBasicResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_CorrespondenceExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/DeleteCorrespondenceBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")> _
        Sub DeleteCorrespondenceBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer)

        ''' <summary>
        ''' Returns a bare Task because the synchronous Sub has no result. Awaiting it is the only
        ''' way to observe a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/DeleteCorrespondenceBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/DeleteCorrespondenceBasicResponse")>  _
        Function DeleteCorrespondenceBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) As System.Threading.Tasks.Task

        ''' <summary>
        ''' languageID is an Integer, not a LanguageType. A caller converting the enum sends its
        ''' numeric value, e.g. CInt(LanguageType.English) gives 1033.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/GetCorrespondenceForEndUserSystemsBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/GetCorrespondenceForEndUserSystemsBasicResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_CorrespondenceExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/GetCorrespondenceForEndUserSystemsBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")> _
        Function GetCorrespondenceForEndUserSystemsBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As CorrespondenceForEndUserSystem

        ''' <summary>
        ''' The parameter names, types and order must match the synchronous method exactly. WCF
        ''' merges the two into one operation and throws when it loads the contract if their
        ''' signatures differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/GetCorrespondenceForEndUserSystemsBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/GetCorrespondenceForEndUserSystemsBasicResponse")>  _
        Function GetCorrespondenceForEndUserSystemsBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As System.Threading.Tasks.Task(Of CorrespondenceForEndUserSystem)

        ''' <summary>
        ''' The first version takes eight separate parameters; this one takes a single message
        ''' object. The same eight values travel inside request.Body in the order set by each
        ''' field's DataMember Order, and the data comes back as
        ''' GetCorrespondenceForEndUserSystemsBasicV2Result inside the response's Body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/GetCorrespondenceForEndUserSystemsBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/GetCorrespondenceForEndUserSystemsBasicV2Response"), _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_CorrespondenceExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/GetCorrespondenceForEndUserSystemsBasicV2AltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")> _
        Function GetCorrespondenceForEndUserSystemsBasicV2(ByVal request As GetCorrespondenceForEndUserSystemsBasicV2Request) As GetCorrespondenceForEndUserSystemsBasicV2Response

        ''' <summary>
        ''' When the task completes, its result is the same response object the synchronous V2 call
        ''' returns, so the data is read from the result's Body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/GetCorrespondenceForEndUserSystemsBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/GetCorrespondenceForEndUserSystemsBasicV2Response")>  _
        Function GetCorrespondenceForEndUserSystemsBasicV2Async(ByVal request As GetCorrespondenceForEndUserSystemsBasicV2Request) As System.Threading.Tasks.Task(Of GetCorrespondenceForEndUserSystemsBasicV2Response)

        ''' <summary>
        ''' The reply carries no data, so success is known only from the call returning without a
        ''' fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/SaveCorrespondenceConfirmationBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/SaveCorrespondenceConfirmationBasicResponse"), _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_CorrespondenceExternalBasic.AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/SaveCorrespondenceConfirmationBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")> _
        Sub SaveCorrespondenceConfirmationBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer)

        ''' <summary>
        ''' Takes the same seven values in the same order as SaveCorrespondenceConfirmationBasic,
        ''' which WCF requires so that the two methods form one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExternalBasi"& _
            "c/SaveCorrespondenceConfirmationBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10/ICorrespondenceExter"& _
            "nalBasic/SaveCorrespondenceConfirmationBasicResponse")>  _
        Function SaveCorrespondenceConfirmationBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) As System.Threading.Tasks.Task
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
    Partial Public Class ArchiveCorrespondenceForEndUserSystemBasicRequest

        ''' <summary>
        ''' With IsWrapped false the message class adds no element of its own. Body becomes the
        ''' outermost element of the SOAP body, named ArchiveCorrespondenceForEndUserSystemBasic in
        ''' the Correspondence 2009/10 namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ArchiveCorrespondenceForEndUserSystemBasic", [Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10", Order:=0)>  _
        Public Body As ArchiveCorrespondenceForEndUserSystemBasicRequestBody
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Partial Public Class ArchiveCorrespondenceForEndUserSystemBasicRequestBody

        ''' <summary>
        ''' With EmitDefaultValue false, a Nothing value is left out of the message instead of being
        ''' sent as a nil element. The Order values 0 to 6 fix the sequence in which the elements
        ''' are written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String

        ''' <summary>
        ''' Order decides where an element appears in the XML, not the field's place in the class.
        ''' Changing an Order value reorders the message even if the field declarations stay where
        ''' they are.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public systemPassword As String

        ''' <summary>
        ''' DataContractSerializer reads elements in Order sequence, so an element that arrives out
        ''' of that sequence is skipped on reading rather than matched by name alone.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public userSSN As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public userPassword As String

        ''' <summary>
        ''' Like each string member in this body, this element is absent from the message whenever
        ''' the field is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public userPinCode As String

        ''' <summary>
        ''' This class places no limit on the text of authMethod; the value is sent exactly as
        ''' assigned.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public authMethod As String

        ''' <summary>
        ''' An Integer cannot be Nothing, and EmitDefaultValue keeps its default of true here, so
        ''' this element is always written, as 0 when never set. Its name begins with a capital C,
        ''' while the V2 body uses correspondenceID. The field name is the element name, so each
        ''' casing must stay as it is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public CorrespondenceID As Integer
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class ArchiveCorrespondenceForEndUserSystemBasicResponse

        ''' <summary>
        ''' The service's reply must contain this element name directly under the SOAP body, because
        ''' IsWrapped false adds no outer wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ArchiveCorrespondenceForEndUserSystemBasicResponse", [Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10", Order:=0)>  _
        Public Body As ArchiveCorrespondenceForEndUserSystemBasicResponseBody
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Partial Public Class ArchiveCorrespondenceForEndUserSystemBasicResponseBody

        ''' <summary>
        ''' With EmitDefaultValue false, a reply without this element leaves the field Nothing.
        ''' Check both Body and this field for Nothing before reading the receipt.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public ArchiveCorrespondenceForEndUserSystemBasicResult As Receipt
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetCorrespondenceForEndUserSystemsBasicV2Request

        ''' <summary>
        ''' This uses the same unwrapped layout as the archive request. The Body element,
        ''' GetCorrespondenceForEndUserSystemsBasicV2, is the top element of the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetCorrespondenceForEndUserSystemsBasicV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10", Order:=0)>  _
        Public Body As GetCorrespondenceForEndUserSystemsBasicV2RequestBody

        ''' <summary>
        ''' Leaves Body as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the reference it is given, so changes made to that body object afterwards still
        ''' show in this request. Me. is needed because the parameter has the same name as the
        ''' field.
        ''' </summary>
        Public Sub New(ByVal Body As GetCorrespondenceForEndUserSystemsBasicV2RequestBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Partial Public Class GetCorrespondenceForEndUserSystemsBasicV2RequestBody

        ''' <summary>
        ''' The layout matches the archive body: systemUserName at Order 0, then the other
        ''' credential strings, each placed in the XML by its Order value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public systemPassword As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public userSSN As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public userPassword As String

        ''' <summary>
        ''' Left at Nothing, userPinCode is not written at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public userPinCode As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public authMethod As String

        ''' <summary>
        ''' This element is always written, as 0 if unset. The lower-case c differs from the archive
        ''' body's CorrespondenceID and appears exactly that way in the element name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public correspondenceID As Integer

        ''' <summary>
        ''' This element is always written, so an unset value goes out as 0, the number of
        ''' LanguageType.Default. Pass CInt of a LanguageType member to send a specific language
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public languageID As Integer

        ''' <summary>
        ''' Every string starts as Nothing and both integers as 0, so no string element is written
        ''' until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The arguments come in the same order as the DataMember Order values 0 to 7, so a
        ''' positional call lines up with the XML sequence.
        ''' </summary>
        Public Sub New(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer)
            MyBase.New
            ' Each assignment needs Me. because every parameter shadows the field of the same
            ' name. Without it, each parameter would be assigned to itself and the fields would
            ' keep their defaults.
            Me.systemUserName = systemUserName
            Me.systemPassword = systemPassword
            Me.userSSN = userSSN
            Me.userPassword = userPassword
            Me.userPinCode = userPinCode
            Me.authMethod = authMethod
            Me.correspondenceID = correspondenceID
            Me.languageID = languageID
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetCorrespondenceForEndUserSystemsBasicV2Response

        ''' <summary>
        ''' This is the reply wrapper for the V2 call; the service's reply element of this name is
        ''' read directly under the SOAP body.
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
        ''' Holds Nothing when the reply leaves the element out, which EmitDefaultValue false
        ''' allows.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetCorrespondenceForEndUserSystemsBasicV2Result As CorrespondenceForEndUserSystemV2
    End Class

    ''' <summary>
    ''' Enum members serialize by name. Renaming a member breaks the exchange, while the numbers
    ''' matter only to local code. Default has no explicit value, so it is 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="LanguageType", [Namespace]:="http://schemas.altinn.no/ServiceDevelopment/Service/2009/10")>  _
    Public Enum LanguageType

        ''' <summary>
        ''' Default has no explicit number and is declared first, so it is 0. That is also the value
        ''' languageID carries when left unset.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default]

        ''' <summary>
        ''' Each value after Default is set explicitly and the values are not consecutive, so adding
        ''' a member between these never changes another member's number.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        English = 1033

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NorwegianNO = 1044

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NorwegianNN = 2068

        ''' <summary>
        ''' Sami = 1083 comes after NorwegianNN = 2068. The declaration order does not matter here
        ''' because each of these numbers is given explicitly.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Sami = 1083
    End Enum

    ''' <summary>
    ''' Values are implicit, NotSet = 0 through Rejected = 4, so a field never set reads NotSet. If
    ''' the service sends a name missing here, deserialization of the whole reply fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptStatusEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptStatusEnum

        ''' <summary>
        ''' NotSet is declared first, so its value is 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet

        ''' <summary>
        ''' OK = 1. A local test such as status = ReceiptStatusEnum.OK compares this number, while
        ''' the wire carries the text OK.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OK

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UnExpectedError

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidationFailed

        ''' <summary>
        ''' Rejected = 4 is the last member. A member inserted anywhere but the end would shift the
        ''' numbers of every member after it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Rejected
    End Enum

    ''' <summary>
    ''' Same members in the same order as ReceiptType in the inbound contract, but a separate type
    ''' with its own contract name and namespace. The two convert by number only while both keep
    ''' this order (NotSet = 0 through RegisterDSFPropertyAdd = 16).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptTypeEnum", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10")>  _
    Public Enum ReceiptTypeEnum

        ''' <summary>
        ''' NotSet = 0 is the value an unset field of this type holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormTask

        ''' <summary>
        ''' Correspondence = 2 by position: NotSet is 0, FormTask is 1, and this member is 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Correspondence

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PINCODE

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Subscription

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Outbound

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PreFill

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDLS

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSF

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterER

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFProperty

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFStreet

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFCountry

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFUser

        ''' <summary>
        ''' LookUp is 14 by position, counting from NotSet at 0.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LookUp

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFStreetAdd

        ''' <summary>
        ''' RegisterDSFPropertyAdd is 16 and comes last. Inserting a member anywhere above it would
        ''' renumber it and break conversion by number to the matching inbound type.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFPropertyAdd
    End Enum

    ''' <summary>
    ''' Implicit values run from 0 to 12, so ArchiveReference here is 12 while
    ''' ReplyOptionType.ArchiveReference is 4. Convert between the two by name, never by number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReferenceType", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Shipment/2009/10")>  _
    Public Enum ReferenceType

        ''' <summary>
        ''' NotSet = 0, and each later value comes from its position in this list.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ExternalShipmentReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EndUserSystemReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ParentReference

        ''' <summary>
        ''' SendersReference = 4, the same number as ReplyOptionType.ArchiveReference. A numeric
        ''' cast from that member to this type therefore yields SendersReference, not
        ''' ArchiveReference.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SendersReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        WorkFlowReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        BatchReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OutboundShipmentReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ReceiversReference

        ''' <summary>
        ''' Altinn1Reference is 9 by position; the 1 is part of the name and not a value.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Altinn1Reference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OwnerPartyReference

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PartyReference

        ''' <summary>
        ''' ArchiveReference = 12. Counting NotSet as 0 and ExternalShipmentReference as 1, it is
        ''' the thirteenth member.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference
    End Enum

    ''' <summary>
    ''' Numbering starts at 1 and no member has the value 0. A field left at its default therefore
    ''' cannot be serialized, so it must be set before sending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReplyOptionType", [Namespace]:="http://schemas.altinn.no/services/serviceEntity/2009/10")>  _
    Public Enum ReplyOptionType

        ''' <summary>
        ''' CType accepts any Integer for this type without error. A value outside 1 to 4 is caught
        ''' only when the serializer finds no member name to write for it.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Form = 1

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ServiceCode = 2

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ServiceURL = 3

        ''' <summary>
        ''' ArchiveReference = 4 is the highest value, so the named range is 1 to 4.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ArchiveReference = 4
    End Enum

    ''' <summary>
    ''' This enum's namespace is the 2010/10 schema, unlike the 2009/10 types around it. The
    ''' namespace must match the service schema exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="UserTypeRestriction", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2010/10")>  _
    Public Enum UserTypeRestriction

        ''' <summary>
        ''' Default is 0 because it is declared first, and it is what an unset field of this type
        ''' holds.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Default]

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PortalOnly

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EndUserSystemOnly

        ''' <summary>
        ''' ShowToAll is 3 by position, after PortalOnly at 1 and EndUserSystemOnly at 2.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ShowToAll
    End Enum
End Namespace
