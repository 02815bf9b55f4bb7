' Declares a WCF client-side service contract for an intermediary inbound endpoint, together with
' the two enums the service exchanges. Each operation is declared twice: a blocking version and a
' Task-returning version. Both versions carry identical Action and ReplyAction strings, so WCF
' treats them as the same wire operation, and a caller may use either. Three of the four
' operations pass a single request message object. GetAltinnSubmissionStatusBasic instead takes
' two strings and returns a bare Integer. ReceiptStatus and ReceiptType are serialized by member
' name under the intermediary namespace.
Namespace Altinn_IntermediaryInboundBasic

    ''' <summary>
    ''' ConfigurationName is the key a client endpoint in the application configuration must name as
    ''' its contract. The Namespace becomes the target namespace of the operations' messages, so it
    ''' must match the service's WSDL exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10", ConfigurationName:="Altinn_IntermediaryInboundBasic.IIntermediaryInboundExternalBasic")>  _
    Public Interface IIntermediaryInboundExternalBasic

        ''' <summary>
        ''' Test uses an Action under the IAltinnContractBase path rather than the
        ''' IntermediaryInbound path used by the other operations. The FaultContractAttribute lets a
        ''' server-side AltinnFault arrive as a typed FaultException(Of AltinnFault) instead of a
        ''' generic fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_IntermediaryInboundBasic.AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function Test(ByVal request As TestRequest) As TestResponse

        ''' <summary>
        ''' Shares its Action with Test, so this is the Task-based form of the same call. Only the
        ''' synchronous member declares the fault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse")>  _
        Function TestAsync(ByVal request As TestRequest) As System.Threading.Tasks.Task(Of TestResponse)

        ''' <summary>
        ''' The Action string is split over two lines with &amp;. The joined constant must equal the
        ''' service's action URI character for character, or the request is not dispatched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/CompleteAndSignShipmentBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/CompleteAndSignShipmentBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_IntermediaryInboundBasic.AltinnFault), Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/CompleteAndSignShipmentBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function CompleteAndSignShipmentBasic(ByVal request As CompleteAndSignShipmentBasicRequest) As CompleteAndSignShipmentBasicResponse

        ''' <summary>
        ''' Task-based counterpart of CompleteAndSignShipmentBasic. Because the Action and
        ''' ReplyAction are the same, only one of the two may differ from the other in its return
        ''' type wrapping.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/CompleteAndSignShipmentBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/CompleteAndSignShipmentBasicResponse")>  _
        Function CompleteAndSignShipmentBasicAsync(ByVal request As CompleteAndSignShipmentBasicRequest) As System.Threading.Tasks.Task(Of CompleteAndSignShipmentBasicResponse)

        ''' <summary>
        ''' Unlike the other operations, this one takes its inputs as two plain string parameters
        ''' rather than a request object. WCF wraps them into the message using the parameter names,
        ''' so renaming systemUserName or systemPassword changes the element names sent.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/GetAltinnSubmissionStatusBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/GetAltinnSubmissionStatusBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_IntermediaryInboundBasic.AltinnFault), Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/GetAltinnSubmissionStatusBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetAltinnSubmissionStatusBasic(ByVal systemUserName As String, ByVal systemPassword As String) As Integer

        ''' <summary>
        ''' The Task-based form returns Task(Of Integer); the Integer is the same value the blocking
        ''' GetAltinnSubmissionStatusBasic returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/GetAltinnSubmissionStatusBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/GetAltinnSubmissionStatusBasicResponse")>  _
        Function GetAltinnSubmissionStatusBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String) As System.Threading.Tasks.Task(Of Integer)

        ''' <summary>
        ''' The synchronous submit call. Any AltinnFault it raises is mapped through the declared
        ''' fault contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/SubmitFormTaskBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/SubmitFormTaskBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(NORLAVAN_IntermediaryInboundBasic.AltinnFault), Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/SubmitFormTaskBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function SubmitFormTaskBasic(ByVal request As SubmitFormTaskBasicRequest) As SubmitFormTaskBasicResponse

        ''' <summary>
        ''' The asynchronous submit pairs with SubmitFormTaskBasic through the identical Action.
        ''' Awaiting it yields the same SubmitFormTaskBasicResponse type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/SubmitFormTaskBasic", ReplyAction:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10/IIntermediar"& _
            "yInboundExternalBasic/SubmitFormTaskBasicResponse")>  _
        Function SubmitFormTaskBasicAsync(ByVal request As SubmitFormTaskBasicRequest) As System.Threading.Tasks.Task(Of SubmitFormTaskBasicResponse)
    End Interface

    ''' <summary>
    ''' No values are given, so VB numbers the members 0 to 4 in declaration order, and NotSet (0)
    ''' is what an unassigned field holds. On the wire the member names are sent, so renaming a
    ''' member breaks compatibility, while reordering changes only the in-process integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptStatus", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Public Enum ReceiptStatus

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        OK

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        UnExpectedError

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        ValidationFailed

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Rejected
    End Enum

    ''' <summary>
    ''' Members are numbered implicitly from 0 in declaration order. For example, NotSet is 0,
    ''' FormTask is 1 and RegisterER is 9. Inserting a member shifts the integers of every later
    ''' member, but not the names that are serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptType", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Public Enum ReceiptType

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        NotSet

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        FormTask

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Correspondence

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        PINCODE

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Subscription

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Outbound

        ''' <summary>
        ''' The casing of each name, such as PreFill, PINCODE and LookUp, is exactly what is
        ''' serialized. It must match the service's schema, not .NET naming style.
        ''' </summary>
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

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        LookUp

        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFStreetAdd

        ''' <summary>
        ''' The last member is RegisterDSFPropertyAdd, which is 16 by implicit numbering. The enum
        ''' therefore has 17 members, from 0 to 16.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        RegisterDSFPropertyAdd
    End Enum

End Namespace
