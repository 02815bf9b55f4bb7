' A client proxy for a remote SOAP-style service, built on WCF's ClientBase(Of
' ICorrespondenceExternalBasic). Every call ends at the base class's Channel, which ClientBase
' creates from the endpoint chosen by the constructor. Operations whose interface method takes a
' request message have two overloads. The message overload forwards the request object as is. The
' flat overload copies its arguments into a new request Body, calls the message overload through
' the interface, and returns the result taken from the response Body. Operations whose interface
' method already takes flat arguments pass those arguments straight to the channel.
Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Channels


Namespace NORLAVAN_CorrespondenceExternalBasic
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class CorrespondenceExternalBasicClient
        Inherits System.ServiceModel.ClientBase(Of ICorrespondenceExternalBasic)
        Implements ICorrespondenceExternalBasic
        
        ''' <summary>
        ''' ClientBase's parameterless constructor reads the endpoint for this contract from the
        ''' application configuration, so that configuration must define one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the binding and address explicitly instead of reading configuration, for callers
        ''' that build the endpoint in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Message-contract form of Test. EditorBrowsable Advanced hides it from default
        ''' IntelliSense lists so callers see the simpler overload first.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As Altinn_CorrespondenceExternalBasic.TestRequest) As Altinn_CorrespondenceExternalBasic.TestResponse Implements ICorrespondenceExternalBasic.Test
            Return MyBase.Channel.Test(request)
        End Function
        
        ''' <summary>
        ''' Sends a request whose Body is never assigned and returns nothing. A caller learns only
        ''' whether the call completed or threw, for example with a fault or a communication error.
        ''' </summary>
        Public Sub Test()
            Dim inValue As Altinn_CorrespondenceExternalBasic.TestRequest = New Altinn_CorrespondenceExternalBasic.TestRequest()
            ' Casting Me to the interface makes the call bind to the Implements method above
            ' rather than to this parameterless overload.
            Dim retVal As Altinn_CorrespondenceExternalBasic.TestResponse = CType(Me,ICorrespondenceExternalBasic).Test(inValue)
        End Sub
        
        ''' <summary>
        ''' Passes the caller's request object straight to the channel. The Body fields must already
        ''' be set by the caller.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArchiveCorrespondenceForEndUserSystemBasic(ByVal request As Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest) As Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse Implements ICorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasic
            Return MyBase.Channel.ArchiveCorrespondenceForEndUserSystemBasic(request)
        End Function
        
        ''' <summary>
        ''' The seven arguments map one-to-one onto the request body fields. For example,
        ''' CorrespondenceID 42 arrives at the service as Body.CorrespondenceID = 42.
        ''' </summary>
        Public Function ArchiveCorrespondenceForEndUserSystemBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal CorrespondenceID As Integer) As Altinn_CorrespondenceExternalBasic.Receipt
            Dim inValue As Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest = New Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest()
            inValue.Body = New Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.CorrespondenceID = CorrespondenceID
            ' The interface cast resolves to the request-object overload. This overload then
            ' unwraps the Receipt, so retVal.Body must be present or the next line throws
            ' NullReferenceException.
            Dim retVal As Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse = CType(Me,ICorrespondenceExternalBasic).ArchiveCorrespondenceForEndUserSystemBasic(inValue)
            Return retVal.Body.ArchiveCorrespondenceForEndUserSystemBasicResult
        End Function
        
        ''' <summary>
        ''' The interface declares this operation with flat parameters, so no request wrapper is
        ''' built. A Sub gives the caller no result, only exceptions.
        ''' </summary>
        Public Sub DeleteCorrespondenceBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) Implements ICorrespondenceExternalBasic.DeleteCorrespondenceBasic
            MyBase.Channel.DeleteCorrespondenceBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID)
        End Sub
        
        ''' <summary>
        ''' Flat pass-through that returns the channel's result object directly. Unlike the V2 form
        ''' below, no response Body is unwrapped here.
        ''' </summary>
        Public Function GetCorrespondenceForEndUserSystemsBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystem Implements ICorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasic
            Return MyBase.Channel.GetCorrespondenceForEndUserSystemsBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, correspondenceID, languageID)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorrespondenceForEndUserSystemsBasicV2(ByVal request As Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request) As GetCorrespondenceForEndUserSystemsBasicV2Response Implements ICorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2
            ' Forwards the prebuilt V2 request unchanged. Both the Body and its fields are the
            ' caller's responsibility.
            Return MyBase.Channel.GetCorrespondenceForEndUserSystemsBasicV2(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as the archive overload, plus languageID. Both integers are copied
        ''' unchanged into the body, for example correspondenceID 7 and languageID 1044.
        ''' </summary>
        Public Function GetCorrespondenceForEndUserSystemsBasicV2(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As CorrespondenceForEndUserSystemV2
            Dim inValue As Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request = New Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request()
            inValue.Body = New Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2RequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.correspondenceID = correspondenceID
            inValue.Body.languageID = languageID
            Dim retVal As GetCorrespondenceForEndUserSystemsBasicV2Response = CType(Me,ICorrespondenceExternalBasic).GetCorrespondenceForEndUserSystemsBasicV2(inValue)
            ' Returns only the result inside the response body, so the caller never sees the
            ' response wrapper.
            Return retVal.Body.GetCorrespondenceForEndUserSystemsBasicV2Result
        End Function
        
        ''' <summary>
        ''' Flat pass-through like DeleteCorrespondenceBasic. reporteeElementID goes to the channel
        ''' exactly as given.
        ''' </summary>
        Public Sub SaveCorrespondenceConfirmationBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) Implements ICorrespondenceExternalBasic.SaveCorrespondenceConfirmationBasic
            MyBase.Channel.SaveCorrespondenceConfirmationBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID)
        End Sub
    End Class
End Namespace
