' Defines a data contract for one attachment record and a WCF client for a correspondence service,
' so both can travel as SOAP messages. AttachmentBEV2 holds its fields behind properties that
' notify listeners only when a value changes. It also keeps XML elements it does not recognise, so
' a received object can be sent back without losing them. CorrespondenceExternalBasicClient sends
' each call through the channel owned by its ClientBase base class. Operations whose request and
' reply are wrapped in a Body get a raw overload plus a convenience overload that fills a new Body
' from separate arguments; the other operations pass flat arguments straight to the channel, and
' apart from Test each carries the same six credential strings ahead of its own identifiers.
Option Strict On
Option Explicit On

Imports System

Namespace Altinn_CorrespondenceExternalBasic
    
    ''' <summary>
    ''' Serialized as AttachmentBEV2 in the given XML namespace, and DataContractSerializer matches
    ''' a type on both name and namespace, so changing either changes the wire format.
    ''' SerializableAttribute also lets field-based formatters serialize the private fields
    ''' directly. DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentBEV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentBEV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements that arrived with no matching data member, so they are written out
        ''' again when the object is reserialized. NonSerialized keeps this field out of field-based
        ''' formatter output.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets field-based deserialization succeed when a stream lacks this field,
        ''' leaving it at its default: Nothing for references, 0 for integers and False for
        ''' Booleans. The same holds for every field below that carries the attribute.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentDataField() As Byte
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentFunctionTypeIDField As AttachmentFunctionType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentTypeIDField As AttachmentType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedByUserIDField As Integer
        
        ''' <summary>
        ''' The setter compares with Date.Equals, which looks only at ticks. A new value with the
        ''' same ticks but a different Kind therefore neither replaces this one nor raises a
        ''' notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DestinationTypeField As UserTypeRestriction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAddedAfterFormFillinField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAssociatedToFormSetField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEncryptedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String
        
        ''' <summary>
        ''' Raised through RaisePropertyChanged after a setter has stored a new value, on the thread
        ''' that called the setter, so bound views can refresh.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Normally read and written by DataContractSerializer rather than by application code.
        ''' Assigning Nothing discards any preserved unknown elements, so they are not sent on.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no explicit Name the element is called AttachmentData. DataContractSerializer
        ''' writes data members in alphabetical order by default, which is the order the properties
        ''' appear in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentData() As Byte()
            Get
                Return Me.AttachmentDataField
            End Get
            Set
                ' Arrays are compared by reference, not by contents. Assigning a different array
                ' with identical bytes raises AttachmentData, while changing bytes inside the
                ' current array and assigning that same array again raises nothing.
                If (Object.ReferenceEquals(Me.AttachmentDataField, value) <> true) Then
                    Me.AttachmentDataField = value
                    ' The field is updated before the notification, so a handler that reads
                    ' AttachmentData already gets the new array.
                    Me.RaisePropertyChanged("AttachmentData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentFunctionTypeID() As AttachmentFunctionType
            Get
                Return Me.AttachmentFunctionTypeIDField
            End Get
            Set
                If (Me.AttachmentFunctionTypeIDField.Equals(value) <> true) Then
                    Me.AttachmentFunctionTypeIDField = value
                    Me.RaisePropertyChanged("AttachmentFunctionTypeID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentID() As Integer
            Get
                Return Me.AttachmentIDField
            End Get
            Set
                ' Integers compare by value. Setting AttachmentID from 5 to 5 does nothing, while
                ' setting it from 5 to 6 stores 6 and raises AttachmentID once.
                If (Me.AttachmentIDField.Equals(value) <> true) Then
                    Me.AttachmentIDField = value
                    Me.RaisePropertyChanged("AttachmentID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentName() As String
            Get
                Return Me.AttachmentNameField
            End Get
            Set
                ' Strings are compared by reference here. A different string instance with the
                ' same text still counts as a change and raises AttachmentName, while assigning
                ' the very same instance does not. FileName and SendersReference behave the same
                ' way.
                If (Object.ReferenceEquals(Me.AttachmentNameField, value) <> true) Then
                    Me.AttachmentNameField = value
                    Me.RaisePropertyChanged("AttachmentName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentTypeID() As AttachmentType
            Get
                Return Me.AttachmentTypeIDField
            End Get
            Set
                If (Me.AttachmentTypeIDField.Equals(value) <> true) Then
                    Me.AttachmentTypeIDField = value
                    Me.RaisePropertyChanged("AttachmentTypeID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedByUserID() As Integer
            Get
                Return Me.CreatedByUserIDField
            End Get
            Set
                If (Me.CreatedByUserIDField.Equals(value) <> true) Then
                    Me.CreatedByUserIDField = value
                    Me.RaisePropertyChanged("CreatedByUserID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedDateTime() As Date
            Get
                Return Me.CreatedDateTimeField
            End Get
            Set
                If (Me.CreatedDateTimeField.Equals(value) <> true) Then
                    Me.CreatedDateTimeField = value
                    Me.RaisePropertyChanged("CreatedDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DestinationType() As UserTypeRestriction
            Get
                Return Me.DestinationTypeField
            End Get
            Set
                If (Me.DestinationTypeField.Equals(value) <> true) Then
                    Me.DestinationTypeField = value
                    Me.RaisePropertyChanged("DestinationType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsAddedAfterFormFillin() As Boolean
            Get
                Return Me.IsAddedAfterFormFillinField
            End Get
            Set
                ' Booleans compare by value, so only a switch between True and False raises
                ' IsAddedAfterFormFillin.
                If (Me.IsAddedAfterFormFillinField.Equals(value) <> true) Then
                    Me.IsAddedAfterFormFillinField = value
                    Me.RaisePropertyChanged("IsAddedAfterFormFillin")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsAssociatedToFormSet() As Boolean
            Get
                Return Me.IsAssociatedToFormSetField
            End Get
            Set
                If (Me.IsAssociatedToFormSetField.Equals(value) <> true) Then
                    Me.IsAssociatedToFormSetField = value
                    Me.RaisePropertyChanged("IsAssociatedToFormSet")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsEncrypted() As Boolean
            Get
                Return Me.IsEncryptedField
            End Get
            Set
                If (Me.IsEncryptedField.Equals(value) <> true) Then
                    Me.IsEncryptedField = value
                    Me.RaisePropertyChanged("IsEncrypted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementID() As Integer
            Get
                Return Me.ReporteeElementIDField
            End Get
            Set
                If (Me.ReporteeElementIDField.Equals(value) <> true) Then
                    Me.ReporteeElementIDField = value
                    Me.RaisePropertyChanged("ReporteeElementID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendersReference() As String
            Get
                Return Me.SendersReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SendersReferenceField, value) <> true) Then
                    Me.SendersReferenceField = value
                    Me.RaisePropertyChanged("SendersReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Used by every setter. The name passed in must match the property exactly, because
        ''' listeners such as data binding look the property up by that string. Protected, so a
        ''' derived class can announce changes to properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work before anyone
            ' subscribes. Handlers run synchronously, and an exception thrown by one propagates
            ' out of the setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the service contract. ClientBase owns the channel and its lifetime, so the
    ''' client is ended through the base class's Close or Abort like any ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class CorrespondenceExternalBasicClient
        Inherits System.ServiceModel.ClientBase(Of talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic)
        Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic
        
        ''' <summary>
        ''' Reads the endpoint configured for this contract from the application configuration file.
        ''' Construction fails if no matching endpoint element can be found.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the binding and address from code, so no configuration entry is needed. Both must
        ''' agree with the transport and security the service expects.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this overload from editor completion lists. It exchanges
        ''' the raw request and response messages, while the parameterless overload below builds the
        ''' request itself.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As talmeLio.Altinn_CorrespondenceExternalBasic.TestRequest) As talmeLio.Altinn_CorrespondenceExternalBasic.TestResponse Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.Test
            ' ClientBase creates the channel on first access and opens it if needed. Exceptions
            ' and service faults from the call surface to the caller here.
            Return MyBase.Channel.Test(request)
        End Function
        
        Public Sub Test()
            Dim inValue As talmeLio.Altinn_CorrespondenceExternalBasic.TestRequest = New talmeLio.Altinn_CorrespondenceExternalBasic.TestRequest
            ' The interface cast invokes the Test(request) overload above rather than this
            ' parameterless Sub. The response is not returned, so a caller learns only whether the
            ' call completes or throws.
            Dim retVal As talmeLio.Altinn_CorrespondenceExternalBasic.TestResponse = CType(Me,talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic).Test(inValue)
        End Sub
        
        ''' <summary>
        ''' Asynchronous counterpart of the raw Test overload, hidden the same way.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestAsync(ByVal request As talmeLio.Altinn_CorrespondenceExternalBasic.TestRequest) As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.TestResponse) Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.TestAsync
            ' Returns the channel's task without awaiting it, so service faults are observed when
            ' the returned task is awaited.
            Return MyBase.Channel.TestAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike Test(), this returns the whole TestResponse wrapped in a task.
        ''' </summary>
        Public Function TestAsync() As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.TestResponse)
            Dim inValue As talmeLio.Altinn_CorrespondenceExternalBasic.TestRequest = New talmeLio.Altinn_CorrespondenceExternalBasic.TestRequest
            Return CType(Me,talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic).TestAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Takes and returns the full message objects, with their fields inside a Body, for callers
        ''' that build the request themselves.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArchiveCorrespondenceForEndUserSystemBasic(ByVal request As talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest) As talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasic
            Return MyBase.Channel.ArchiveCorrespondenceForEndUserSystemBasic(request)
        End Function
        
        ''' <summary>
        ''' Packs the six credential strings and the correspondence ID into a fresh request, then
        ''' returns only the Receipt from the response body. For example, CorrespondenceID 42 is
        ''' sent as Body.CorrespondenceID 42, and the method returns
        ''' retVal.Body.ArchiveCorrespondenceForEndUserSystemBasicResult.
        ''' </summary>
        Public Function ArchiveCorrespondenceForEndUserSystemBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal CorrespondenceID As Integer) As talmeLio.Altinn_CorrespondenceExternalBasic.Receipt
            Dim inValue As talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest = New talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest
            ' The Body is assigned before any of its fields because every assignment below
            ' dereferences inValue.Body.
            inValue.Body = New talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.CorrespondenceID = CorrespondenceID
            ' The cast dispatches to this class's own interface implementation, the request-taking
            ' overload above, which forwards to the channel. Every convenience overload follows
            ' this same path.
            Dim retVal As talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse = CType(Me,talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic).ArchiveCorrespondenceForEndUserSystemBasic(inValue)
            ' Only the result inside Body is handed back, so the response must carry a Body, and
            ' no other part of the reply reaches the caller.
            Return retVal.Body.ArchiveCorrespondenceForEndUserSystemBasicResult
        End Function
        
        ''' <summary>
        ''' Asynchronous raw overload: passes the prepared request to the channel and returns its
        ''' task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function ArchiveCorrespondenceForEndUserSystemBasicAsync(ByVal request As talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest) As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse) Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicAsync
            Return MyBase.Channel.ArchiveCorrespondenceForEndUserSystemBasicAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request exactly as the synchronous overload does, but returns the task of the
        ''' whole response. After awaiting, the caller reads
        ''' Body.ArchiveCorrespondenceForEndUserSystemBasicResult itself.
        ''' </summary>
        Public Function ArchiveCorrespondenceForEndUserSystemBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal CorrespondenceID As Integer) As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicResponse)
            Dim inValue As talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest = New talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequest
            inValue.Body = New talmeLio.Altinn_CorrespondenceExternalBasic.ArchiveCorrespondenceForEndUserSystemBasicRequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.CorrespondenceID = CorrespondenceID
            ' Dispatches through the interface to the asynchronous raw overload above, which hands
            ' the request to the channel.
            Return CType(Me,talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic).ArchiveCorrespondenceForEndUserSystemBasicAsync(inValue)
        End Function
        
        ''' <summary>
        ''' This contract method takes flat parameters instead of a wrapped request. The arguments
        ''' therefore go straight to the channel with no message object, and nothing is returned, so
        ''' a failure shows up only as an exception.
        ''' </summary>
        Public Sub DeleteCorrespondenceBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.DeleteCorrespondenceBasic
            MyBase.Channel.DeleteCorrespondenceBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID)
        End Sub
        
        ''' <summary>
        ''' The plain Task completes without a value, and awaiting it rethrows any fault from the
        ''' call.
        ''' </summary>
        Public Function DeleteCorrespondenceBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) As System.Threading.Tasks.Task Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.DeleteCorrespondenceBasicAsync
            Return MyBase.Channel.DeleteCorrespondenceBasicAsync(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID)
        End Function
        
        ''' <summary>
        ''' Flat-parameter operation that returns the CorrespondenceForEndUserSystem straight from
        ''' the channel, with languageID passed on alongside the correspondence ID.
        ''' </summary>
        Public Function GetCorrespondenceForEndUserSystemsBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As talmeLio.Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystem Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasic
            Return MyBase.Channel.GetCorrespondenceForEndUserSystemsBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, correspondenceID, languageID)
        End Function
        
        ''' <summary>
        ''' Asynchronous form; the task's result is the same CorrespondenceForEndUserSystem that the
        ''' synchronous call returns.
        ''' </summary>
        Public Function GetCorrespondenceForEndUserSystemsBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystem) Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicAsync
            Return MyBase.Channel.GetCorrespondenceForEndUserSystemsBasicAsync(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, correspondenceID, languageID)
        End Function
        
        ''' <summary>
        ''' The V2 operation uses wrapped request and response messages, so it gets the same
        ''' overload pair as the archive operation: this raw one and a convenience one that unwraps
        ''' the result.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorrespondenceForEndUserSystemsBasicV2(ByVal request As talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request) As talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Response Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2
            Return MyBase.Channel.GetCorrespondenceForEndUserSystemsBasicV2(request)
        End Function
        
        ''' <summary>
        ''' Same arguments as GetCorrespondenceForEndUserSystemsBasic, but the request goes out in a
        ''' wrapper and the result comes back as CorrespondenceForEndUserSystemV2. For instance,
        ''' correspondenceID 7 and languageID 3 are sent as Body.correspondenceID 7 and
        ''' Body.languageID 3.
        ''' </summary>
        Public Function GetCorrespondenceForEndUserSystemsBasicV2(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As talmeLio.Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystemV2
            Dim inValue As talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request = New talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request
            ' The Body must exist before the field assignments that follow, because each of them
            ' writes through inValue.Body.
            inValue.Body = New talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2RequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.correspondenceID = correspondenceID
            inValue.Body.languageID = languageID
            Dim retVal As talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Response = CType(Me,talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic).GetCorrespondenceForEndUserSystemsBasicV2(inValue)
            ' Unwraps GetCorrespondenceForEndUserSystemsBasicV2Result from the response body,
            ' discarding the wrapper.
            Return retVal.Body.GetCorrespondenceForEndUserSystemsBasicV2Result
        End Function
        
        ''' <summary>
        ''' Asynchronous raw V2 overload; the caller supplies the full request and receives the full
        ''' response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetCorrespondenceForEndUserSystemsBasicV2Async(ByVal request As talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request) As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Response) Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Async
            Return MyBase.Channel.GetCorrespondenceForEndUserSystemsBasicV2Async(request)
        End Function
        
        ''' <summary>
        ''' Fills the request exactly as the synchronous V2 overload does but returns the whole
        ''' response task, leaving the caller to read the result from Body.
        ''' </summary>
        Public Function GetCorrespondenceForEndUserSystemsBasicV2Async(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal correspondenceID As Integer, ByVal languageID As Integer) As System.Threading.Tasks.Task(Of talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Response)
            Dim inValue As talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request = New talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request
            inValue.Body = New talmeLio.Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2RequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.correspondenceID = correspondenceID
            inValue.Body.languageID = languageID
            ' Goes through the interface cast to the raw asynchronous overload above, and from
            ' there to the channel.
            Return CType(Me,talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic).GetCorrespondenceForEndUserSystemsBasicV2Async(inValue)
        End Function
        
        ''' <summary>
        ''' Flat-parameter operation like DeleteCorrespondenceBasic: the credentials and
        ''' reporteeElementID are forwarded straight to the channel, and nothing is returned.
        ''' </summary>
        Public Sub SaveCorrespondenceConfirmationBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.SaveCorrespondenceConfirmationBasic
            MyBase.Channel.SaveCorrespondenceConfirmationBasic(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form; the returned Task carries only completion or failure of the call.
        ''' </summary>
        Public Function SaveCorrespondenceConfirmationBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal reporteeElementID As Integer) As System.Threading.Tasks.Task Implements talmeLio.Altinn_CorrespondenceExternalBasic.ICorrespondenceExternalBasic.SaveCorrespondenceConfirmationBasicAsync
            Return MyBase.Channel.SaveCorrespondenceConfirmationBasicAsync(systemUserName, systemPassword, userSSN, userPassword, userPinCode, authMethod, reporteeElementID)
        End Function
    End Class
End Namespace
