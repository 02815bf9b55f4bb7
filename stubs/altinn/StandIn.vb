' Stand-in for Altinn's SOAP services: not Altinn, a small server for talmeLio's tests and example.
' It answers the five operations that the library calls, as SOAP 1.1 over HTTPS, dispatched
' by the SOAPAction header, and reads each request and writes each reply with the library's own
' data contract classes. Start: dotnet run --project stubs/altinn -- --urls https://127.0.0.1:5443
' --data stubs/altinn/data (the certificate comes from the Kestrel settings, see README).
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Text
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Xml
Imports Microsoft.AspNetCore.Builder
Imports Microsoft.AspNetCore.Http
Imports Microsoft.Extensions.Configuration
Imports talmeLio

''' <summary>
''' Answers five Altinn SOAP operations from this process's memory and from the XML files in the
''' --data folder, not from Altinn. Each POST is parsed and routed by its SOAPAction header to one
''' handler. Its reply is built by the same envelope and serializer helpers, and an
''' AltinnFaultException becomes a SOAP fault with the code s:Client.
''' </summary>
Public Module StandIn
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const FaultNs As String = "http://www.altinn.no/services/common/fault/2009/10"
    Private Const AuthNs As String = "http://www.altinn.no/services/Authentication/SystemAuthentication/2009/10"
    Private Const InboundNs As String = "http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"
    Private Const ReceiptNs As String = "http://www.altinn.no/services/Intermediary/Receipt/2009/10"
    Private Const CorrNs As String = "http://www.altinn.no/services/ServiceEngine/Correspondence/2009/10"
    Private Const PrefillNs As String = "http://www.altinn.no/services/ServiceEngine/PreFill/2010/10"

    Private ReadOnly Shipments As New ConcurrentQueue(Of Altinn_IntermediaryInboundBasic.FormTaskShipmentBE)
    Private ReadOnly Receipts As New ConcurrentDictionary(Of Integer, Altinn_ReceiptExternalBasic.ReceiptExternal)
    Private LastReceiptId As Integer
    Private DataFolder As String

    Public Sub Main(args As String())
        Build(args).Run()
    End Sub

    ''' <summary>
    ''' The server, from the usual ASP.NET Core arguments (--urls, Kestrel settings) and --data, the
    ''' folder of correspondences and prefill sets.
    ''' </summary>
    Public Function Build(args As String()) As WebApplication
        Dim app = WebApplication.Create(args)
        DataFolder = app.Configuration("data")
        For Each path In {"/AuthenticationExternal/SystemAuthentication.svc", "/IntermediaryExternal/IntermediaryInboundBasic.svc",
                          "/IntermediaryExternal/ReceiptExternalBasic.svc", "/ServiceEngineExternal/CorrespondenceExternalBasic.svc",
                          "/ServiceEngineExternal/PrefillEUSexternalBasic.svc"}
            app.MapPost(path, Function(ctx As HttpContext) Handle(ctx))
        Next
        Return app
    End Function

    Private Async Function Handle(ctx As HttpContext) As Task
        Dim reply As String
        Try
            Dim doc As New XmlDocument()
            doc.LoadXml(Await New StreamReader(ctx.Request.Body).ReadToEndAsync())
            Dim body = CType(doc.GetElementsByTagName("Body", SoapNs)(0), XmlElement)
            Dim op = body.ChildNodes.OfType(Of XmlElement)().First()
            Select Case ctx.Request.Headers("SOAPAction").ToString().Trim(""""c)
                Case AuthNs & "/ISystemAuthenticationExternal/GetAuthenticationChallenge"
                    reply = Authenticate(op)
                Case InboundNs & "/IIntermediaryInboundExternalBasic/SubmitFormTaskBasic"
                    reply = SubmitFormTask(op)
                Case ReceiptNs & "/IReceiptExternalBasic/GetReceiptBasic"
                    reply = GetReceipt(op)
                Case CorrNs & "/ICorrespondenceExternalBasic/GetCorrespondenceForEndUserSystemsBasicV2"
                    reply = GetCorrespondence(op)
                Case PrefillNs & "/IPreFillEUSExternalBasic/GetPrefillDataBasicV2"
                    reply = GetPrefill(op)
                Case Else
                    reply = Envelope(Sub(w) Fault(w, "This stand-in does not serve " & op.LocalName, Nothing))
            End Select
        Catch ex As AltinnFaultException
            reply = Envelope(Sub(w) Fault(w, ex.Message, New Altinn_SystemAuthentication.AltinnFault With {.AltinnErrorMessage = ex.Message}))
        End Try
        ctx.Response.StatusCode = If(reply.Contains("<s:Fault>"), StatusCodes.Status500InternalServerError, StatusCodes.Status200OK)
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        Await ctx.Response.WriteAsync(reply)
    End Function

    ''' <summary>A plain stand-in for a sign-in service: it checks only that the fields are there.</summary>
    Private Function Authenticate(op As XmlElement) As String
        Dim req = Read(Of Altinn_SystemAuthentication.AuthenticationChallengeRequestBE)(op("challengeRequest", AuthNs))
        ' Altinn checks the password against the user's account. This stub accepts any request
        ' whose three fields are not empty and reports success for it.
        For Each field In {"UserSSN", "UserPassword", "SystemUserName"}
            If CStr(CallByName(req, field, CallType.Get)) = "" Then Throw New AltinnFaultException(field & " is empty")
        Next
        Dim now = Date.Now
        Dim res As New Altinn_SystemAuthentication.AuthenticationChallengeBE With {
            .Status = Altinn_SystemAuthentication.ChallengeRequestResult.Ok, .ValidFrom = now, .ValidTo = now.AddMinutes(30),
            .Message = "Challenge sent to " & req.UserSSN & " by " & req.AuthMethod}
        Return Result(op, res)
    End Function

    Private Function SubmitFormTask(op As XmlElement) As String
        Dim req = Read(Of Altinn_IntermediaryInboundBasic.SubmitFormTaskBasicRequestBody)(op)
        Dim shipment = req.formTaskShipment
        ' Shipments and receipts are kept only in memory, so they are lost when the server stops.
        ' Each receipt is marked OK at once, whatever the forms hold, whereas Altinn stores
        ' receipts and can report statuses other than OK.
        Shipments.Enqueue(shipment)
        Dim task = shipment.FormTasks
        Dim attachments = If(shipment.Attachments, {})
        Dim text = String.Format("Received from reportee {0}: service {1} edition {2}, {3} form(s), attachments: {4}",
                                 shipment.Reportee, task.ServiceCode, task.ServiceEdition, If(task.Forms, {}).Length,
                                 If(attachments.Length = 0, "none", String.Join(", ", attachments.Select(Function(a) a.Name))))
        Dim id = Interlocked.Increment(LastReceiptId)
        Receipts(id) = New Altinn_ReceiptExternalBasic.ReceiptExternal With {
            .ReceiptId = id, .ReceiptStatusCode = Altinn_ReceiptExternalBasic.ReceiptStatusEnum.OK, .ReceiptText = text}
        Dim res As New Altinn_IntermediaryInboundBasic.SubmitFormTaskBasicResponseBody With {
            .SubmitFormTaskBasicResult = New Altinn_IntermediaryInboundBasic.ReceiptExternalBE With {
                .ReceiptId = id, .ReceiptStatusCode = Altinn_IntermediaryInboundBasic.ReceiptStatus.OK, .ReceiptText = text}}
        Return Envelope(Sub(w) Write(w, res, "SubmitFormTaskBasicResponse", InboundNs))
    End Function

    Private Function GetReceipt(op As XmlElement) As String
        Dim search = Read(Of Altinn_ReceiptExternalBasic.ReceiptSearchExternal)(op("receipt", ReceiptNs))
        Dim receipt As Altinn_ReceiptExternalBasic.ReceiptExternal = Nothing
        If search Is Nothing OrElse Not Receipts.TryGetValue(search.ReceiptId, receipt) Then
            Throw New AltinnFaultException("No receipt with id " & If(search?.ReceiptId, 0))
        End If
        Return Result(op, receipt)
    End Function

    Private Function GetCorrespondence(op As XmlElement) As String
        Dim req = Read(Of Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2RequestBody)(op)
        ' Correspondences come only from the data folder's files, which are read again on every
        ' call. No correspondence is created or changed here.
        Dim found = DataFiles(Of Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystemV2)("CorrespondenceForEndUserSystemV2").
            FirstOrDefault(Function(c) c.Correspondence IsNot Nothing AndAlso c.Correspondence.CorrespondenceID = req.correspondenceID)
        If found Is Nothing Then Throw New AltinnFaultException("No correspondence with id " & req.correspondenceID)
        Dim res As New Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2ResponseBody With {
            .GetCorrespondenceForEndUserSystemsBasicV2Result = found}
        Return Envelope(Sub(w) Write(w, res, "GetCorrespondenceForEndUserSystemsBasicV2Response", CorrNs))
    End Function

    Private Function GetPrefill(op As XmlElement) As String
        Dim req = Read(Of Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2RequestBody)(op)
        Dim tasks As New Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEv2List
        For Each fileTasks In DataFiles(Of Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEv2List)("PreFillFormTaskBEv2List")
            ' Prefill sets are likewise taken only from the data folder, matched on reportee,
            ' service code and edition.
            tasks.AddRange(fileTasks.Where(Function(t) t.Reportee = req.ReporteeNumber AndAlso t.ExternalServiceCode = req.ExternalServiceCode AndAlso
                                                  t.ExternalServiceEditionCode = req.ExternalServiceEditionCode))
        Next
        Dim res As New Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2ResponseBody With {
            .GetPrefillDataBasicV2Result = New Altinn_GetPrefillDataBasicV2.PrefillDataBEv2 With {
                .PrefillDataFound = tasks.Count > 0, .PreFillFormTaskBEList = If(tasks.Count > 0, tasks, Nothing)}}
        Return Envelope(Sub(w) Write(w, res, "GetPrefillDataBasicV2Response", PrefillNs))
    End Function

    ''' <summary>Every object of type T in the data folder's XML files whose root element is rootName.</summary>
    Private Function DataFiles(Of T)(rootName As String) As List(Of T)
        Dim found As New List(Of T)
        For Each file In Directory.GetFiles(DataFolder, "*.xml")
            Dim doc As New XmlDocument()
            doc.Load(file)
            If doc.DocumentElement.LocalName = rootName Then found.Add(Read(Of T)(doc.DocumentElement))
        Next
        Return found
    End Function

    Private Function Read(Of T)(element As XmlElement) As T
        If element Is Nothing Then Return Nothing
        Return CType(New DataContractSerializer(GetType(T), element.LocalName, element.NamespaceURI).ReadObject(New XmlNodeReader(element)), T)
    End Function

    ''' <summary>The reply of an operation with plain parameters: OpResponse holding OpResult.</summary>
    Private Function Result(op As XmlElement, value As Object) As String
        Return Envelope(Sub(w)
                            w.WriteStartElement(op.LocalName & "Response", op.NamespaceURI)
                            Write(w, value, op.LocalName & "Result", op.NamespaceURI)
                            w.WriteEndElement()
                        End Sub)
    End Function

    Private Sub Write(w As XmlWriter, value As Object, name As String, ns As String)
        Call New DataContractSerializer(value.GetType(), name, ns).WriteObject(w, value)
    End Sub

    Private Sub Fault(w As XmlWriter, message As String, detail As Object)
        w.WriteStartElement("s", "Fault", SoapNs)
        w.WriteElementString("faultcode", "s:Client")
        w.WriteElementString("faultstring", message)
        If detail IsNot Nothing Then
            w.WriteStartElement("detail")
            Write(w, detail, "AltinnFault", FaultNs)
            w.WriteEndElement()
        End If
        w.WriteEndElement()
    End Sub

    Private Function Envelope(content As Action(Of XmlWriter)) As String
        Dim sb As New StringBuilder()
        Using w = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
            w.WriteStartElement("s", "Envelope", SoapNs)
            w.WriteStartElement("s", "Body", SoapNs)
            content(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return sb.ToString()
    End Function

    Private Class AltinnFaultException
        Inherits Exception
        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class
End Module
