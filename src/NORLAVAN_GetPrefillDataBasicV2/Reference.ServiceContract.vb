Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace NORLAVAN_GetPrefillDataBasicV2
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10")>  _
    Partial Public Class GetPrefillDataBasicV2RequestBody
        
        ''' <summary>
        ''' Order fixes the sequence in which elements are written to the request body, 0 through
        ''' 10; renumbering or reordering members changes that sequence on the wire. With
        ''' EmitDefaultValue false, a string left as Nothing is left out of the message entirely
        ''' rather than sent as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public systemPassword As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public userSSN As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public userPassword As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public userPinCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public authMethod As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ReporteeNumber As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ExternalServiceCode As String
        
        ''' <summary>
        ''' EmitDefaultValue is not turned off here, so the edition code is always written; a caller
        ''' that never sets it sends 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public ExternalServiceEditionCode As Integer
        
        ''' <summary>
        ''' Unlike the string members, a Nothing list is still written, as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public PreFillList As Altinn_GetPrefillDataBasicV2.PreFillRequestBEList
        
        ''' <summary>
        ''' Always written; a caller that never sets it sends False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public returnAllFormTasks As Boolean
        
        ''' <summary>
        ''' A body built with this constructor and never filled in goes out with only
        ''' ExternalServiceEditionCode as 0, PreFillList as nil and returnAllFormTasks as False,
        ''' because every string member stays Nothing and is dropped.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the members in the same sequence as their Order values, 0 through 10, and only
        ''' assigns them; no argument is checked, so Nothing strings and a Nothing list reach
        ''' serialization unchanged.
        ''' </summary>
        Public Sub New(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer, ByVal PreFillList As Altinn_GetPrefillDataBasicV2.PreFillRequestBEList, ByVal returnAllFormTasks As Boolean)
            MyBase.New
            ' Me. is what makes each line assign the field: the parameters carry the same names as
            ' the fields, so without it the parameter would be assigned to itself and the field
            ' left at its default.
            Me.systemUserName = systemUserName
            Me.systemPassword = systemPassword
            Me.userSSN = userSSN
            Me.userPassword = userPassword
            Me.userPinCode = userPinCode
            Me.authMethod = authMethod
            Me.ReporteeNumber = ReporteeNumber
            Me.ExternalServiceCode = ExternalServiceCode
            Me.ExternalServiceEditionCode = ExternalServiceEditionCode
            Me.PreFillList = PreFillList
            Me.returnAllFormTasks = returnAllFormTasks
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class PreFillEUSExternalBasicClient
        Inherits System.ServiceModel.ClientBase(Of talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic)
        Implements talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic
        
        ''' <summary>
        ''' The parameterless form reads the endpoint from the application configuration and needs
        ''' exactly one client endpoint configured for this contract.
        ''' </summary>
        Public Sub New()
            ' ClientBase matches the endpoint's contract attribute against the ConfigurationName
            ' set on IPreFillEUSExternalBasic below, so that string, with its namespace prefix,
            ' has to appear in the configuration.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Binding and address come from code here, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Forwards the caller's message unchanged; a reply that is a declared AltinnFault reaches
        ''' the caller as FaultException(Of AltinnFault), while transport failures surface as
        ''' communication or timeout exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest) As talmeLio.Altinn_GetPrefillDataBasicV2.TestResponse Implements talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.Test
            ' Reading Channel creates the proxy channel on first use, and the first call opens the
            ' client if Open was not called earlier.
            Return MyBase.Channel.Test(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty test request and discards the reply. Only a thrown exception reports a
        ''' failure, so returning normally means the round trip completed.
        ''' </summary>
        Public Sub Test()
            ' The request keeps all its defaults with nothing set, so the service receives an
            ' empty Test message.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest = New talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest()
            ' The cast reaches the interface implementation above, which forwards to the channel.
            Dim retVal As talmeLio.Altinn_GetPrefillDataBasicV2.TestResponse = CType(Me,talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).Test(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike the typed overload below, this one neither builds the request body nor unwraps
        ''' the response, so any check on the returned Body falls to the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPrefillDataBasic(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest) As talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicResponse Implements talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.GetPrefillDataBasic
            Return MyBase.Channel.GetPrefillDataBasic(request)
        End Function
        
        ''' <summary>
        ''' Same credentials and service identifiers as the V2 call, but with no prefill list or
        ''' returnAllFormTasks, and it returns PrefillDataBE rather than PrefillDataBEv2.
        ''' </summary>
        Public Function GetPrefillDataBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer) As talmeLio.NORLAVAN_GetPrefillDataBasicV2.PrefillDataBE
            ' Request and body types here come from the Altinn_GetPrefillDataBasicV2 namespace,
            ' while the response type belongs to this namespace, matching the contract's signature
            ' for this operation.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest()
            ' The body has to exist before the assignments that follow; without this line the
            ' first of them would throw NullReferenceException.
            inValue.Body = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.ReporteeNumber = ReporteeNumber
            inValue.Body.ExternalServiceCode = ExternalServiceCode
            inValue.Body.ExternalServiceEditionCode = ExternalServiceEditionCode
            ' A declared service fault is thrown here as FaultException(Of AltinnFault), so the
            ' Return line is reached only after a normal reply.
            Dim retVal As talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicResponse = CType(Me,talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).GetPrefillDataBasic(inValue)
            ' The result is read straight off the response body, so a reply without a body throws
            ' NullReferenceException here instead of returning Nothing.
            Return retVal.Body.GetPrefillDataBasicResult
        End Function
        
        ''' <summary>
        ''' Like the message overload of GetPrefillDataBasic, it passes the caller's
        ''' GetPrefillDataBasicV2Request straight to the channel and returns the reply without
        ''' looking at its Body.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPrefillDataBasicV2(ByVal request As talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request) As talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicV2Response Implements talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.GetPrefillDataBasicV2
            Return MyBase.Channel.GetPrefillDataBasicV2(request)
        End Function
        
        ''' <summary>
        ''' A new request body is built on every call, so nothing carries over from an earlier call.
        ''' Arguments passed as Nothing are dropped from the message, except PreFillList, which goes
        ''' out as nil.
        ''' </summary>
        Public Function GetPrefillDataBasicV2(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer, ByVal PreFillList As talmeLio.Altinn_GetPrefillDataBasicV2.PreFillRequestBEList, ByVal returnAllFormTasks As Boolean) As talmeLio.NORLAVAN_GetPrefillDataBasicV2.PrefillDataBEv2
            Dim inValue As talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request = New talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request()
            ' Must come before the member assignments below, which all write through inValue.Body.
            inValue.Body = New talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicV2RequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.ReporteeNumber = ReporteeNumber
            inValue.Body.ExternalServiceCode = ExternalServiceCode
            inValue.Body.ExternalServiceEditionCode = ExternalServiceEditionCode
            inValue.Body.PreFillList = PreFillList
            inValue.Body.returnAllFormTasks = returnAllFormTasks
            ' Any exception from the call propagates from here unchanged; this method catches
            ' nothing.
            Dim retVal As talmeLio.NORLAVAN_GetPrefillDataBasicV2.GetPrefillDataBasicV2Response = CType(Me,talmeLio.NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).GetPrefillDataBasicV2(inValue)
            ' When the reply body carries no GetPrefillDataBasicV2Result element the field keeps
            ' its default, so this returns Nothing rather than throwing; only a reply with no body
            ' at all throws, as in the V1 overload.
            Return retVal.Body.GetPrefillDataBasicV2Result
        End Function
    End Class
    
    ''' <summary>
    ''' ConfigurationName is the name configuration files use for this contract, and Namespace is
    ''' the XML namespace of the service; each operation below fixes its own action and reply
    ''' action, which must match the service for dispatch to succeed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", ConfigurationName:="NORLAVAN_GetPrefillDataBasicV2.IPreFillEUSExternalBasic")>  _
    Public Interface IPreFillEUSExternalBasic
        
        ''' <summary>
        ''' Test uses actions under a different base path (IAltinnContractBase) than the two prefill
        ''' operations, so it is dispatched by that action even though it is declared on this
        ''' contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function Test(ByVal request As Altinn_GetPrefillDataBasicV2.TestRequest) As Altinn_GetPrefillDataBasicV2.TestResponse
        
        ''' <summary>
        ''' The request wrapper comes from the Altinn_GetPrefillDataBasicV2 namespace and the
        ''' response wrapper from this one; all three operations declare the same AltinnFault type
        ''' and fault namespace, each with its own fault action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetPrefillDataBasic(ByVal request As Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest) As GetPrefillDataBasicResponse
        
        ''' <summary>
        ''' Both wrappers for the V2 operation are defined in this file, and the layout of their
        ''' bodies is set by the DataMember orders of the body classes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2AltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetPrefillDataBasicV2(ByVal request As GetPrefillDataBasicV2Request) As GetPrefillDataBasicV2Response
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetPrefillDataBasicResponse
        
        ''' <summary>
        ''' With IsWrapped false the Body is written as the direct child of the SOAP body under this
        ''' element name and namespace, so Name here is the operation's response element and
        ''' changing it changes the message the client expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPrefillDataBasicResponse", [Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", Order:=0)>  _
        Public Body As GetPrefillDataBasicResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10")>  _
    Partial Public Class GetPrefillDataBasicResponseBody
        
        ''' <summary>
        ''' EmitDefaultValue false means a Nothing result is left out when written, and an absent
        ''' element is read back as Nothing; the typed GetPrefillDataBasic overload returns that
        ''' Nothing as it is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetPrefillDataBasicResult As PrefillDataBE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetPrefillDataBasicV2Request
        
        ''' <summary>
        ''' The request goes out as a single GetPrefillDataBasicV2 element in the PreFill namespace,
        ''' holding the members of GetPrefillDataBasicV2RequestBody in their Order sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPrefillDataBasicV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", Order:=0)>  _
        Public Body As GetPrefillDataBasicV2RequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetPrefillDataBasicV2Response
        
        ''' <summary>
        ''' Same unwrapped layout as the request: the reply's body element is expected under the
        ''' name GetPrefillDataBasicV2Response in this namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPrefillDataBasicV2Response", [Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", Order:=0)>  _
        Public Body As GetPrefillDataBasicV2ResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10")>  _
    Partial Public Class GetPrefillDataBasicV2ResponseBody
        
        ''' <summary>
        ''' Absent in the reply means Nothing here, which the typed GetPrefillDataBasicV2 overload
        ''' passes straight back to its caller.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetPrefillDataBasicV2Result As PrefillDataBEv2
    End Class
End Namespace
