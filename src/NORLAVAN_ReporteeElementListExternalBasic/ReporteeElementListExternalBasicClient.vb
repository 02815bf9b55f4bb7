' A WCF client for a reportee-element list service, in which each method forwards to the channel
' that ClientBase opens for the IReporteeElementListExternalBasic contract. Credentials (system
' user, passwords, user SSN, PIN code and auth method) are passed as arguments on every call
' rather than stored on the client. The V2 operations and Test use message contracts. Their
' plain-argument overloads pack the values into a request Body, call the message-contract method
' through the interface and unwrap the result from the response Body.
Namespace NORLAVAN_ReporteeElementListExternalBasic
<System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class ReporteeElementListExternalBasicClient
    Inherits System.ServiceModel.ClientBase(Of talmeLio.NORLAVAN_ReporteeElementListExternalBasic.IReporteeElementListExternalBasic)
    Implements talmeLio.NORLAVAN_ReporteeElementListExternalBasic.IReporteeElementListExternalBasic

    ''' <summary>
    ''' The parameterless constructor reads binding and address from the application configuration
    ''' for this contract, and throws if no single matching endpoint is configured there.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Takes binding and address from code, the way talmeLio builds its authentication client, so
    ''' no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Advanced editor visibility hides this message-contract form from default IntelliSense;
    ''' callers normally use the Sub Test overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function Test(ByVal request As TestRequest) As TestResponse Implements IReporteeElementListExternalBasic.Test
        ' Calls go straight to the ClientBase channel; after a communication error that channel is
        ' faulted, so a new client instance is needed for further calls.
        Return MyBase.Channel.Test(request)
    End Function

    ''' <summary>
    ''' Sends an empty request and discards the response, so the call only shows that the service
    ''' answers; a fault or transport error surfaces as an exception.
    ''' </summary>
    Public Sub Test()
        Dim inValue As TestRequest = New TestRequest()
        Dim retVal As TestResponse = CType(Me, IReporteeElementListExternalBasic).Test(inValue)
    End Sub

    ''' <summary>
    ''' The operation returns nothing, so failure is reported only as an exception from the channel.
    ''' </summary>
    Public Sub DeleteReporteeElementBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementCode As String) Implements IReporteeElementListExternalBasic.DeleteReporteeElementBasic
        MyBase.Channel.DeleteReporteeElementBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementCode)
    End Sub

    ''' <summary>
    ''' Like the reportee version below but narrowed by archiveReference; the date range and
    ''' languageID are passed through unchanged.
    ''' </summary>
    Public Function GetCorrespondenceListForArchiveRefBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reportee As String, ByVal archiveReference As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal languageID As Integer) As ReporteeElementBEList Implements IReporteeElementListExternalBasic.GetCorrespondenceListForArchiveRefBasic
        Return MyBase.Channel.GetCorrespondenceListForArchiveRefBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reportee, archiveReference, fromDate, toDate, languageID)
    End Function

    Public Function GetCorrespondenceListForReporteeBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reportee As String, ByVal fromDate As Date, ByVal toDate As Date, ByVal languageID As Integer) As ReporteeElementBEList Implements IReporteeElementListExternalBasic.GetCorrespondenceListForReporteeBasic
        Return MyBase.Channel.GetCorrespondenceListForReporteeBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reportee, fromDate, toDate, languageID)
    End Function

    Public Function GetFormSetElementsBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer, ByVal languageID As Integer) As FormSetElementBEList Implements IReporteeElementListExternalBasic.GetFormSetElementsBasic
        Return MyBase.Channel.GetFormSetElementsBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID, languageID)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function GetFormSetElementsBasicV2(ByVal request As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetFormSetElementsBasicV2Request) As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetFormSetElementsBasicV2Response Implements talmeLio.NORLAVAN_ReporteeElementListExternalBasic.IReporteeElementListExternalBasic.GetFormSetElementsBasicV2
        Return MyBase.Channel.GetFormSetElementsBasicV2(request)
    End Function

    ''' <summary>
    ''' This overload implements no interface member and wraps the plain arguments for the
    ''' message-contract method above.
    ''' </summary>
    Public Function GetFormSetElementsBasicV2(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer, ByVal languageID As Integer) As FormSetElementExternalBEV2List
        Dim inValue As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetFormSetElementsBasicV2Request = New talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetFormSetElementsBasicV2Request()
        ' Body must be created before its fields are set; the new request has none, and assigning
        ' to it first would throw.
        inValue.Body = New talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetFormSetElementsBasicV2RequestBody()
        inValue.Body.systemUserName = systemUserName
        inValue.Body.systemPassword = systemPassword
        inValue.Body.userSSN = userSSN
        inValue.Body.userPassword = userPassword
        inValue.Body.userPinCode = userPinCode
        inValue.Body.authMethod = authMethod
        inValue.Body.reporteeElementID = reporteeElementID
        inValue.Body.languageID = languageID
        ' The interface cast routes the call through the message-contract method, which forwards
        ' the whole request to the channel.
        Dim retVal As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetFormSetElementsBasicV2Response = CType(Me, IReporteeElementListExternalBasic).GetFormSetElementsBasicV2(inValue)
        ' A response without a Body would throw NullReferenceException here instead of returning
        ' Nothing.
        Return retVal.Body.GetFormSetElementsBasicV2Result
    End Function

    ''' <summary>
    ''' The first version takes ExternalSearchBE and returns ReporteeElementBEList; the V2 form
    ''' needs ExternalSearchBEV2 and returns ReporteeElementBEV2List, so the two are not
    ''' interchangeable.
    ''' </summary>
    Public Function GetReporteeElementListBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal searchBE As ExternalSearchBE, ByVal languageID As Integer) As ReporteeElementBEList Implements IReporteeElementListExternalBasic.GetReporteeElementListBasic
        Return MyBase.Channel.GetReporteeElementListBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, searchBE, languageID)
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function GetReporteeElementListBasicV2(ByVal request As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetReporteeElementListBasicV2Request) As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetReporteeElementListBasicV2Response Implements talmeLio.NORLAVAN_ReporteeElementListExternalBasic.IReporteeElementListExternalBasic.GetReporteeElementListBasicV2
        Return MyBase.Channel.GetReporteeElementListBasicV2(request)
    End Function

    ''' <summary>
    ''' Same wrapping pattern as the form-set V2 overload: fill a new Body, call through the
    ''' interface, then return the result from the response Body.
    ''' </summary>
    Public Function GetReporteeElementListBasicV2(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal searchBE As ExternalSearchBEV2, ByVal languageID As Integer) As ReporteeElementBEV2List
        Dim inValue As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetReporteeElementListBasicV2Request = New talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetReporteeElementListBasicV2Request()
        inValue.Body = New talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetReporteeElementListBasicV2RequestBody()
        inValue.Body.systemUserName = systemUserName
        inValue.Body.systemPassword = systemPassword
        inValue.Body.userSSN = userSSN
        inValue.Body.userPassword = userPassword
        inValue.Body.userPinCode = userPinCode
        inValue.Body.authMethod = authMethod
        inValue.Body.searchBE = searchBE
        inValue.Body.languageID = languageID
        Dim retVal As talmeLio.NORLAVAN_ReporteeElementListExternalBasic.GetReporteeElementListBasicV2Response = CType(Me, IReporteeElementListExternalBasic).GetReporteeElementListBasicV2(inValue)
        Return retVal.Body.GetReporteeElementListBasicV2Result
    End Function
End Class
End Namespace
