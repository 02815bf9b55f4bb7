' Defines a serializable key record and a service client whose calls all go through the channel
' that ClientBase supplies. Each client operation has a message-level form that forwards a
' prepared request object unchanged, and a convenience form that copies its arguments into a new
' request Body and calls the message-level form through the interface. The synchronous convenience
' forms return only the result held in the response Body, while the asynchronous ones return the
' task of the whole response. The key record raises PropertyChanged from its setters only when a
' stored value is replaced.
Namespace Altinn_IntermediaryInboundBasic
    
    ''' <summary>
    ''' Carries three data members under the contract name and namespace given here; the serializer
    ''' matches incoming XML against that name and namespace, so changing either stops exchange with
    ''' the other side.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ServiceOwnerSymmetricKeyBE", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ServiceOwnerSymmetricKeyBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds members that are present in received data but unknown to this contract, so they
        ''' are written back when the object is serialized again; NonSerialized keeps it out of
        ''' binary serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on this and the next two fields lets binary deserialization of data
        ''' without them leave the default, Nothing or 0, instead of failing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CertificateIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KeyField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order this member sorts before CertificateId (Order 1) and Key (Order 2);
        ''' EmitDefaultValue false means a Nothing value writes no element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property ServiceOwnerCode() As String
            Get
                Return Me.ServiceOwnerCodeField
            End Get
            Set
                ' Strings are compared by reference, so assigning a distinct string with the same
                ' text still stores it and raises the event, while assigning the same instance
                ' raises nothing.
                If (Object.ReferenceEquals(Me.ServiceOwnerCodeField, value) <> true) Then
                    Me.ServiceOwnerCodeField = value
                    Me.RaisePropertyChanged("ServiceOwnerCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No EmitDefaultValue setting, so this element is written even when the value is 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property CertificateId() As Integer
            Get
                Return Me.CertificateIdField
            End Get
            Set
                ' Integers compare by value: setting 5 when the field already holds 5 raises no
                ' event.
                If (Me.CertificateIdField.Equals(value) <> true) Then
                    Me.CertificateIdField = value
                    Me.RaisePropertyChanged("CertificateId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written last because of Order 2, and omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Key() As String
            Get
                Return Me.KeyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KeyField, value) <> true) Then
                    Me.KeyField = value
                    Me.RaisePropertyChanged("Key")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters may call this with
        ''' no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Every call goes through the channel that ClientBase creates for the
    ''' IIntermediaryInboundExternalBasic contract; the binding and address decide where and how
    ''' requests travel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class IntermediaryInboundExternalBasicClient
        Inherits System.ServiceModel.ClientBase(Of IIntermediaryInboundExternalBasic)
        Implements IIntermediaryInboundExternalBasic
        
        ''' <summary>
        ''' Takes binding and endpoint address from the application configuration, so a matching
        ''' client endpoint entry must exist there or construction throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Uses the given binding and address instead of configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As TestRequest) As TestResponse Implements IIntermediaryInboundExternalBasic.Test
            ' Forwards the request object as given; faults and communication errors from the
            ' channel reach the caller unchanged.
            Return MyBase.Channel.Test(request)
        End Function
        
        ''' <summary>
        ''' Sends an empty TestRequest and discards the response, so the caller learns only whether
        ''' the call throws.
        ''' </summary>
        Public Sub Test()
            Dim inValue As TestRequest = New TestRequest()
            Dim retVal As TestResponse = CType(Me,IIntermediaryInboundExternalBasic).Test(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestAsync(ByVal request As TestRequest) As System.Threading.Tasks.Task(Of TestResponse) Implements IIntermediaryInboundExternalBasic.TestAsync
            Return MyBase.Channel.TestAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous Test, returns the response task so the caller can await it and
        ''' observe failures.
        ''' </summary>
        Public Function TestAsync() As System.Threading.Tasks.Task(Of TestResponse)
            Dim inValue As TestRequest = New TestRequest()
            Return CType(Me,IIntermediaryInboundExternalBasic).TestAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CompleteAndSignShipmentBasic(ByVal request As CompleteAndSignShipmentBasicRequest) As CompleteAndSignShipmentBasicResponse Implements IIntermediaryInboundExternalBasic.CompleteAndSignShipmentBasic
            Return MyBase.Channel.CompleteAndSignShipmentBasic(request)
        End Function
        
        ''' <summary>
        ''' Copies each argument into a new request Body with no checks, then calls the
        ''' message-level overload through the interface so the call takes the same path as a caller
        ''' passing its own request; returns only CompleteAndSignShipmentBasicResult from the
        ''' response Body.
        ''' </summary>
        Public Function CompleteAndSignShipmentBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementId As Integer, ByVal signatures() As NORLAVAN_IntermediaryInboundBasic.Signature, ByVal languageId As Integer) As ReceiptExternalBE
            Dim inValue As CompleteAndSignShipmentBasicRequest = New CompleteAndSignShipmentBasicRequest()
            inValue.Body = New CompleteAndSignShipmentBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.reporteeElementId = reporteeElementId
            inValue.Body.signatures = signatures
            inValue.Body.languageId = languageId
            Dim retVal As CompleteAndSignShipmentBasicResponse = CType(Me,IIntermediaryInboundExternalBasic).CompleteAndSignShipmentBasic(inValue)
            ' Precondition: the response must carry a Body, since a Nothing Body makes this line
            ' throw NullReferenceException.
            Return retVal.Body.CompleteAndSignShipmentBasicResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CompleteAndSignShipmentBasicAsync(ByVal request As CompleteAndSignShipmentBasicRequest) As System.Threading.Tasks.Task(Of CompleteAndSignShipmentBasicResponse) Implements IIntermediaryInboundExternalBasic.CompleteAndSignShipmentBasicAsync
            Return MyBase.Channel.CompleteAndSignShipmentBasicAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous overload but returns the task of the full
        ''' response, so the caller reads Body.CompleteAndSignShipmentBasicResult itself once it
        ''' completes.
        ''' </summary>
        Public Function CompleteAndSignShipmentBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementId As Integer, ByVal signatures() As NORLAVAN_IntermediaryInboundBasic.Signature, ByVal languageId As Integer) As System.Threading.Tasks.Task(Of CompleteAndSignShipmentBasicResponse)
            Dim inValue As CompleteAndSignShipmentBasicRequest = New CompleteAndSignShipmentBasicRequest()
            inValue.Body = New CompleteAndSignShipmentBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.reporteeElementId = reporteeElementId
            inValue.Body.signatures = signatures
            inValue.Body.languageId = languageId
            Return CType(Me,IIntermediaryInboundExternalBasic).CompleteAndSignShipmentBasicAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes its two parameters directly rather than a wrapped request, so it has no
        ''' convenience overload and the integer comes straight from the channel.
        ''' </summary>
        Public Function GetAltinnSubmissionStatusBasic(ByVal systemUserName As String, ByVal systemPassword As String) As Integer Implements IIntermediaryInboundExternalBasic.GetAltinnSubmissionStatusBasic
            Return MyBase.Channel.GetAltinnSubmissionStatusBasic(systemUserName, systemPassword)
        End Function
        
        ''' <summary>
        ''' Async counterpart with the same direct parameters, delivering the integer through the
        ''' task.
        ''' </summary>
        Public Function GetAltinnSubmissionStatusBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String) As System.Threading.Tasks.Task(Of Integer) Implements IIntermediaryInboundExternalBasic.GetAltinnSubmissionStatusBasicAsync
            Return MyBase.Channel.GetAltinnSubmissionStatusBasicAsync(systemUserName, systemPassword)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitFormTaskBasic(ByVal request As SubmitFormTaskBasicRequest) As SubmitFormTaskBasicResponse Implements IIntermediaryInboundExternalBasic.SubmitFormTaskBasic
            Return MyBase.Channel.SubmitFormTaskBasic(request)
        End Function
        
        ''' <summary>
        ''' Same wrapping pattern as CompleteAndSignShipmentBasic, with the shipment object in place
        ''' of reportee, signatures and language; returns only SubmitFormTaskBasicResult from the
        ''' response Body.
        ''' </summary>
        Public Function SubmitFormTaskBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal formTaskShipment As FormTaskShipmentBE) As ReceiptExternalBE
            Dim inValue As SubmitFormTaskBasicRequest = New SubmitFormTaskBasicRequest()
            inValue.Body = New SubmitFormTaskBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.formTaskShipment = formTaskShipment
            Dim retVal As SubmitFormTaskBasicResponse = CType(Me,IIntermediaryInboundExternalBasic).SubmitFormTaskBasic(inValue)
            Return retVal.Body.SubmitFormTaskBasicResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SubmitFormTaskBasicAsync(ByVal request As SubmitFormTaskBasicRequest) As System.Threading.Tasks.Task(Of SubmitFormTaskBasicResponse) Implements IIntermediaryInboundExternalBasic.SubmitFormTaskBasicAsync
            Return MyBase.Channel.SubmitFormTaskBasicAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task; after completion the result sits in
        ''' Body.SubmitFormTaskBasicResult.
        ''' </summary>
        Public Function SubmitFormTaskBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal formTaskShipment As FormTaskShipmentBE) As System.Threading.Tasks.Task(Of SubmitFormTaskBasicResponse)
            Dim inValue As SubmitFormTaskBasicRequest = New SubmitFormTaskBasicRequest()
            inValue.Body = New SubmitFormTaskBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.formTaskShipment = formTaskShipment
            Return CType(Me,IIntermediaryInboundExternalBasic).SubmitFormTaskBasicAsync(inValue)
        End Function
    End Class
End Namespace
