Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace Altinn_GetPrefillDataBasicV2
    
    ''' <summary>
    ''' Data contract for one prefilled form task. Name and Namespace must match the service schema
    ''' exactly, or the serializer will not map incoming elements to this type.
    ''' IExtensibleDataObject keeps elements this class does not know about, so they are sent back
    ''' unchanged when the object is serialized again.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillFormTaskv2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillFormTaskv2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' SerializableAttribute binary serialization skips this field. The data contract
        ''' serializer still reaches unknown elements through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds the value behind the required ExternalServiceCode member. Unlike the fields behind
        ''' the non-required members, it carries no OptionalField mark.
        ''' </summary>
        Private ExternalServiceCodeField As String
        
        ''' <summary>
        ''' Stays 0 until the setter or deserialization assigns it, because an Integer has no
        ''' Nothing state to show that it was never set.
        ''' </summary>
        Private ExternalServiceEditionCodeField As Integer
        
        ''' <summary>
        ''' Backs ExternalShipmentReference and stays Nothing until it is assigned.
        ''' </summary>
        Private ExternalShipmentReferenceField As String
        
        ''' <summary>
        ''' OptionalField on this and the following members lets binary deserialization accept a
        ''' stream that lacks the field. The field is then left at its default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentityFieldHashCodeField As String
        
        ''' <summary>
        ''' A Guid cannot be Nothing, so an absent element leaves Guid.Empty here rather than a
        ''' missing marker.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LargeInboundReferenceField As System.Guid
        
        ''' <summary>
        ''' Stays Nothing until a list is assigned or received, because the class never creates a
        ''' list of its own.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillAttachmentsField As PrefillAttachmentBEList
        
        ''' <summary>
        ''' Backs PreFillForms, and like the other list fields it starts as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormsField As PrefillFormBEList
        
        ''' <summary>
        ''' Backs PreFillIdentityFields and stays Nothing when that element is missing from the
        ''' message.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillIdentityFieldsField As PreFillIdentityFieldBEList
        
        ''' <summary>
        ''' Backs PrefillNotifications and starts as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrefillNotificationsField As NotificationBEList
        
        ''' <summary>
        ''' Backs the optional ReceiversReference string and stays Nothing when the element is
        ''' absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiversReferenceField As String
        
        ''' <summary>
        ''' Has no OptionalField mark, which matches the IsRequired setting on its Reportee member.
        ''' </summary>
        Private ReporteeField As String
        
        ''' <summary>
        ''' Backs the optional SendersReference string and stays Nothing when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String
        
        ''' <summary>
        ''' Backs the required ServiceOwnerCode and, like the other required fields, has no
        ''' OptionalField mark.
        ''' </summary>
        Private ServiceOwnerCodeField As String
        
        ''' <summary>
        ''' Only RaisePropertyChanged raises this event, once for each setter call that actually
        ''' changes a field. During deserialization the setters run on a new object that has no
        ''' handlers yet, so those calls reach no subscriber.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' On read, the data contract serializer stores elements that match no data member here. On
        ''' write, it emits them again after the known members.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Setting Nothing here discards any retained unknown elements, so the next
                ' serialization leaves them out.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization throw when the element is absent, rather than leaving
        ''' Nothing. The same rule holds for ExternalServiceEditionCode, ExternalShipmentReference,
        ''' Reportee and ServiceOwnerCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceCode() As String
            Get
                ' Returns the stored reference as it is. The value stays Nothing until a setter or
                ' deserialization fills it.
                Return Me.ExternalServiceCodeField
            End Get
            Set
                ' This is a reference comparison. Assigning a different string instance with the
                ' same text still counts as a change and raises PropertyChanged. Only the same
                ' instance, or Nothing over Nothing, is skipped.
                If (Object.ReferenceEquals(Me.ExternalServiceCodeField, value) <> true) Then
                    Me.ExternalServiceCodeField = value
                    ' The literal must match the property name exactly. If the property is renamed
                    ' and this string is not, bindings that listen for the new name never hear the
                    ' change.
                    Me.RaisePropertyChanged("ExternalServiceCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceEditionCode() As Integer
            Get
                ' Returns 0 for an object built in code whose edition was never assigned.
                Return Me.ExternalServiceEditionCodeField
            End Get
            Set
                ' This is a value comparison, so assigning the same edition number raises no
                ' event.
                If (Me.ExternalServiceEditionCodeField.Equals(value) <> true) Then
                    ' Example: with the field at 3, assigning 3 makes Equals return True and
                    ' nothing happens. Assigning 4 stores 4 and raises one event named
                    ' ExternalServiceEditionCode.
                    Me.ExternalServiceEditionCodeField = value
                    Me.RaisePropertyChanged("ExternalServiceEditionCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalShipmentReference() As String
            Get
                ' Returns Nothing until a value is assigned or deserialized.
                Return Me.ExternalShipmentReferenceField
            End Get
            Set
                ' Nothing and an empty string are different references, so assigning "" over
                ' Nothing counts as a change and raises the event.
                If (Object.ReferenceEquals(Me.ExternalShipmentReferenceField, value) <> true) Then
                    Me.ExternalShipmentReferenceField = value
                    Me.RaisePropertyChanged("ExternalShipmentReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This member is not required, so a missing element leaves the property Nothing.
        ''' EmitDefaultValue keeps its default, so Nothing is still written out as a nil element
        ''' rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentityFieldHashCode() As String
            Get
                ' Returns Nothing when the element was absent or was sent as nil.
                Return Me.IdentityFieldHashCodeField
            End Get
            Set
                ' Same reference check as the other string setters, so two Nothing values are
                ' treated as equal and raise no event.
                If (Object.ReferenceEquals(Me.IdentityFieldHashCodeField, value) <> true) Then
                    Me.IdentityFieldHashCodeField = value
                    Me.RaisePropertyChanged("IdentityFieldHashCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LargeInboundReference() As System.Guid
            Get
                ' Returns Guid.Empty when no reference was received, so callers compare against
                ' Guid.Empty to see whether one is present.
                Return Me.LargeInboundReferenceField
            End Get
            Set
                ' Guid.Equals compares values. On a fresh object the field is already Guid.Empty,
                ' so assigning Guid.Empty raises nothing, while any other Guid raises one event.
                If (Me.LargeInboundReferenceField.Equals(value) <> true) Then
                    Me.LargeInboundReferenceField = value
                    Me.RaisePropertyChanged("LargeInboundReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillAttachments() As PrefillAttachmentBEList
            Get
                ' Returns the list object this instance holds, so items a caller adds to it become
                ' part of this task the next time it is serialized.
                Return Me.PreFillAttachmentsField
            End Get
            Set
                ' Only replacing the list object goes through this check. Adding or removing items
                ' in the current list never calls the setter and raises no event.
                If (Object.ReferenceEquals(Me.PreFillAttachmentsField, value) <> true) Then
                    Me.PreFillAttachmentsField = value
                    Me.RaisePropertyChanged("PreFillAttachments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillForms() As PrefillFormBEList
            Get
                ' Returns the held list itself, so changes a caller makes to it change this task's
                ' content directly.
                Return Me.PreFillFormsField
            End Get
            Set
                ' Assigning the list that is already held is a no-op. Assigning Nothing over a
                ' list raises the event.
                If (Object.ReferenceEquals(Me.PreFillFormsField, value) <> true) Then
                    Me.PreFillFormsField = value
                    Me.RaisePropertyChanged("PreFillForms")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillIdentityFields() As PreFillIdentityFieldBEList
            Get
                ' Returns Nothing, not an empty list, when the message carried no identity-field
                ' element.
                Return Me.PreFillIdentityFieldsField
            End Get
            Set
                ' Notifies only when a different list object, or Nothing, replaces the current
                ' one. Edits inside the list go unreported.
                If (Object.ReferenceEquals(Me.PreFillIdentityFieldsField, value) <> true) Then
                    Me.PreFillIdentityFieldsField = value
                    Me.RaisePropertyChanged("PreFillIdentityFields")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrefillNotifications() As NotificationBEList
            Get
                ' Returns Nothing when the element is absent, so callers must test for Nothing
                ' before enumerating.
                Return Me.PrefillNotificationsField
            End Get
            Set
                ' Uses a reference comparison like the other list setters. Two separate lists with
                ' equal content still count as a change.
                If (Object.ReferenceEquals(Me.PrefillNotificationsField, value) <> true) Then
                    Me.PrefillNotificationsField = value
                    Me.RaisePropertyChanged("PrefillNotifications")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiversReference() As String
            Get
                ' Returns Nothing when the optional element is missing.
                Return Me.ReceiversReferenceField
            End Get
            Set
                ' A different string instance with the same text still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.ReceiversReferenceField, value) <> true) Then
                    Me.ReceiversReferenceField = value
                    Me.RaisePropertyChanged("ReceiversReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Reportee() As String
            Get
                ' A missing Reportee element makes deserialization throw, so a deserialized object
                ' reaches this getter only with the element present, though its value may still be
                ' nil.
                Return Me.ReporteeField
            End Get
            Set
                ' Follows the same reference rule as the other string setters.
                If (Object.ReferenceEquals(Me.ReporteeField, value) <> true) Then
                    Me.ReporteeField = value
                    Me.RaisePropertyChanged("Reportee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SendersReference() As String
            Get
                ' Returns Nothing when the optional element is absent.
                Return Me.SendersReferenceField
            End Get
            Set
                ' Assigning Nothing over an existing string counts as a change and raises the
                ' event.
                If (Object.ReferenceEquals(Me.SendersReferenceField, value) <> true) Then
                    Me.SendersReferenceField = value
                    Me.RaisePropertyChanged("SendersReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ServiceOwnerCode() As String
            Get
                ' A value read from a message is present as an element, but it may still be
                ' Nothing if the element was nil.
                Return Me.ServiceOwnerCodeField
            End Get
            Set
                ' Follows the same reference rule, so only the same instance, or Nothing over
                ' Nothing, is skipped.
                If (Object.ReferenceEquals(Me.ServiceOwnerCodeField, value) <> true) Then
                    Me.ServiceOwnerCodeField = value
                    Me.RaisePropertyChanged("ServiceOwnerCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent with no subscribers does nothing in Visual Basic, so no null check is needed.
        ''' Setters call this only after the field is updated, so handlers read the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run one after another on the calling thread before the setter returns. If a
            ' handler throws, the exception leaves the setter after the field has already been
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapped body of the V2 request. Its namespace differs from the form task's schema namespace.
    ''' Both must stay as the service defines them, or elements will not match.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10")>  _
    Public Class GetPrefillDataBasicV2RequestBody
        
        ''' <summary>
        ''' Order fixes the element sequence on the wire, so renumbering these members changes the
        ''' message the service receives. EmitDefaultValue false drops a Nothing string from the
        ''' message entirely instead of sending a nil element. This applies to every string member
        ''' through Order 7.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
        ''' <summary>
        ''' Each member has no Name set, so the field name becomes the element name. Renaming any of
        ''' these fields changes the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public systemPassword As String
        
        ''' <summary>
        ''' Like the other credential fields, this is omitted entirely when left Nothing, so the
        ''' service sees it as absent rather than empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public userSSN As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public userPassword As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public userPinCode As String
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public authMethod As String
        
        ''' <summary>
        ''' A Nothing value omits the element, because EmitDefaultValue is false.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public ReporteeNumber As String
        
        ''' <summary>
        ''' This field is separate from the ExternalServiceCode property of PrefillFormTaskv2. The
        ''' two are not linked, and each is set on its own.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ExternalServiceCode As String
        
        ''' <summary>
        ''' EmitDefaultValue is not set to false here, so the edition is always sent, including 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public ExternalServiceEditionCode As Integer
        
        ''' <summary>
        ''' This member is always emitted. A Nothing list goes out as a nil element rather than
        ''' being left out.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9)>  _
        Public PreFillList As PreFillRequestBEList
        
        ''' <summary>
        ''' This member is always sent, so False travels explicitly rather than being absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10)>  _
        Public returnAllFormTasks As Boolean
        
        ''' <summary>
        ''' All fields stay at their defaults. Strings left Nothing are then omitted from the
        ''' message, while the edition, list and flag are still written.
        ''' </summary>
        Public Sub New()
            ' The data contract serializer does not run this constructor when it reads a body, so
            ' any logic added here would skip received instances.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Each parameter fills the field of the same name in Order sequence. The flattened V2
        ''' client methods do not use this constructor; they build the body with the parameterless
        ''' one and set each field in turn.
        ''' </summary>
        Public Sub New(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer, ByVal PreFillList As PreFillRequestBEList, ByVal returnAllFormTasks As Boolean)
            MyBase.New
            ' The Me qualifier is needed because each parameter shares its field's name and hides
            ' it inside this constructor.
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
            ' Because returnAllFormTasks is always emitted, the value passed here, including
            ' False, always reaches the service.
            Me.returnAllFormTasks = returnAllFormTasks
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client over a WCF channel. Each operation has a message-level form that takes the
    ''' wrapped request and a flattened form that builds the wrapper from loose arguments. Service
    ''' faults and transport errors surface as exceptions from these calls. A channel that has
    ''' faulted cannot be reused, so a new client is needed after one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class PreFillEUSExternalBasicClient
        Inherits System.ServiceModel.ClientBase(Of talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic)
        Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic
        
        ''' <summary>
        ''' Uses the only endpoint configured for this contract. Construction fails if the
        ''' configuration holds none or more than one.
        ''' </summary>
        Public Sub New()
            ' The underlying channel is not opened here. Configuration lookup happens in the base
            ' constructor, which is where a missing or ambiguous endpoint throws.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' No configuration is read. The binding and address given here fully define the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Both arguments go unchanged to the base client, which builds its channel factory
            ' from them.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The Advanced setting hides this message-level overload from editor listings by default,
        ''' so the flattened overload is what callers normally see.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function Test(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest) As talmeLio.Altinn_GetPrefillDataBasicV2.TestResponse Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.Test
            ' Goes straight to the channel. The flattened overloads reach this through the
            ' interface cast.
            Return MyBase.Channel.Test(request)
        End Function
        
        ''' <summary>
        ''' Connection check only. The response is discarded, so success means the call returned
        ''' without an exception.
        ''' </summary>
        Public Sub Test()
            ' TestRequest has no members, so the call sends only an empty wrapper element with the
            ' name and namespace set on that type.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest = New talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest
            Dim retVal As talmeLio.Altinn_GetPrefillDataBasicV2.TestResponse = CType(Me,talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).Test(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TestAsync(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest) As System.Threading.Tasks.Task(Of talmeLio.Altinn_GetPrefillDataBasicV2.TestResponse) Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.TestAsync
            ' Transport errors and faults surface when the returned task is awaited, not when this
            ' method returns.
            Return MyBase.Channel.TestAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the task unawaited. A failure appears only when the task is awaited or observed.
        ''' </summary>
        Public Function TestAsync() As System.Threading.Tasks.Task(Of talmeLio.Altinn_GetPrefillDataBasicV2.TestResponse)
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest = New talmeLio.Altinn_GetPrefillDataBasicV2.TestRequest
            Return CType(Me,talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).TestAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPrefillDataBasic(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest) As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicResponse Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.GetPrefillDataBasic
            ' Returns the whole response message. Callers of this overload unwrap Body themselves.
            Return MyBase.Channel.GetPrefillDataBasic(request)
        End Function
        
        ''' <summary>
        ''' Flattened call. It wraps the arguments in a request body and returns only the result
        ''' element from the response body.
        ''' </summary>
        Public Function GetPrefillDataBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer) As talmeLio.Altinn_GetPrefillDataBasicV2.PrefillDataBE
            ' A new request has Body set to Nothing, so the next line must create it before any
            ' field is set. The request is unwrapped, so Body becomes the operation element
            ' directly.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest()
            inValue.Body = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequestBody()
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.ReporteeNumber = ReporteeNumber
            inValue.Body.ExternalServiceCode = ExternalServiceCode
            ' The basic body has no PreFillList or returnAllFormTasks member. Those exist only on
            ' the V2 body.
            inValue.Body.ExternalServiceEditionCode = ExternalServiceEditionCode
            ' The cast to the interface routes the call through the message-level implementation,
            ' and so through the channel.
            Dim retVal As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicResponse = CType(Me,talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).GetPrefillDataBasic(inValue)
            ' Returns Nothing when the reply has no result element, because that member is not
            ' required and EmitDefaultValue is false.
            Return retVal.Body.GetPrefillDataBasicResult
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPrefillDataBasicAsync(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest) As System.Threading.Tasks.Task(Of talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicResponse) Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.GetPrefillDataBasicAsync
            ' Passes the request straight to the channel's Task-based method.
            Return MyBase.Channel.GetPrefillDataBasicAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response message. Callers read
        ''' Body.GetPrefillDataBasicResult themselves after awaiting.
        ''' </summary>
        Public Function GetPrefillDataBasicAsync(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer) As System.Threading.Tasks.Task(Of talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicResponse)
            ' All body fields are set before the call, so argument values are captured
            ' synchronously before the returned task starts.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequest
            inValue.Body = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicRequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.ReporteeNumber = ReporteeNumber
            inValue.Body.ExternalServiceCode = ExternalServiceCode
            inValue.Body.ExternalServiceEditionCode = ExternalServiceEditionCode
            ' The task is returned without awaiting. The caller reads
            ' Body.GetPrefillDataBasicResult from the completed response.
            Return CType(Me,talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).GetPrefillDataBasicAsync(inValue)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPrefillDataBasicV2(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request) As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Response Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.GetPrefillDataBasicV2
            ' Sends the caller-built request unchanged. A Body left as Nothing is passed to the
            ' channel as it is.
            Return MyBase.Channel.GetPrefillDataBasicV2(request)
        End Function
        
        ''' <summary>
        ''' Takes the same credentials, reportee, service code and edition as the basic call, plus
        ''' PreFillList and returnAllFormTasks. Returns the v2 result type.
        ''' </summary>
        Public Function GetPrefillDataBasicV2(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer, ByVal PreFillList As PreFillRequestBEList, ByVal returnAllFormTasks As Boolean) As talmeLio.Altinn_GetPrefillDataBasicV2.PrefillDataBEv2
            ' Builds the request the same way as the basic call, but with the V2 body type so the
            ' two extra members are serialized.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request
            inValue.Body = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2RequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.ReporteeNumber = ReporteeNumber
            inValue.Body.ExternalServiceCode = ExternalServiceCode
            inValue.Body.ExternalServiceEditionCode = ExternalServiceEditionCode
            ' PreFillList may be Nothing, in which case it is sent as a nil element.
            inValue.Body.PreFillList = PreFillList
            ' The flag is always sent, so False is transmitted rather than left to a service
            ' default.
            inValue.Body.returnAllFormTasks = returnAllFormTasks
            ' The interface cast sends the call through the message-level GetPrefillDataBasicV2
            ' above, which calls the channel.
            Dim retVal As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Response = CType(Me,talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).GetPrefillDataBasicV2(inValue)
            ' Returns Nothing when the reply omits the result element.
            Return retVal.Body.GetPrefillDataBasicV2Result
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function GetPrefillDataBasicV2Async(ByVal request As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request) As System.Threading.Tasks.Task(Of talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Response) Implements talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic.GetPrefillDataBasicV2Async
            ' Returns the channel's task unawaited.
            Return MyBase.Channel.GetPrefillDataBasicV2Async(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response message. Unwrap Body.GetPrefillDataBasicV2Result after
        ''' awaiting.
        ''' </summary>
        Public Function GetPrefillDataBasicV2Async(ByVal systemUserName As String, ByVal systemPassword As String, ByVal userSSN As String, ByVal userPassword As String, ByVal userPinCode As String, ByVal authMethod As String, ByVal ReporteeNumber As String, ByVal ExternalServiceCode As String, ByVal ExternalServiceEditionCode As Integer, ByVal PreFillList As PreFillRequestBEList, ByVal returnAllFormTasks As Boolean) As System.Threading.Tasks.Task(Of talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Response)
            ' Builds the same wrapper as the synchronous V2 overload before any asynchronous work
            ' begins.
            Dim inValue As talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2Request
            inValue.Body = New talmeLio.Altinn_GetPrefillDataBasicV2.GetPrefillDataBasicV2RequestBody
            inValue.Body.systemUserName = systemUserName
            inValue.Body.systemPassword = systemPassword
            inValue.Body.userSSN = userSSN
            inValue.Body.userPassword = userPassword
            inValue.Body.userPinCode = userPinCode
            inValue.Body.authMethod = authMethod
            inValue.Body.ReporteeNumber = ReporteeNumber
            inValue.Body.ExternalServiceCode = ExternalServiceCode
            inValue.Body.ExternalServiceEditionCode = ExternalServiceEditionCode
            ' A Nothing list is still written as a nil element, because this member keeps
            ' EmitDefaultValue at its default.
            inValue.Body.PreFillList = PreFillList
            inValue.Body.returnAllFormTasks = returnAllFormTasks
            ' Any fault or transport error surfaces only when the returned task is awaited or
            ' observed.
            Return CType(Me,talmeLio.Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic).GetPrefillDataBasicV2Async(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' ConfigurationName is the contract name a configured endpoint must give for the parameterless
    ''' client constructor to find it. Namespace sets the contract's XML namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", ConfigurationName:="Altinn_GetPrefillDataBasicV2.IPreFillEUSExternalBasic")>  _
    Public Interface IPreFillEUSExternalBasic
        
        ''' <summary>
        ''' Action and ReplyAction must match the service's addressing headers exactly. The declared
        ''' fault contract lets a fault of that type arrive as a typed FaultException rather than a
        ''' general one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function Test(ByVal request As TestRequest) As TestResponse
        
        ''' <summary>
        ''' This shares its Action with Test, so the pair describes a single service operation. The
        ''' Task form is only a second way for the client to call it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/2009/10/IAltinnContractBase/Test", ReplyAction:="http://www.altinn.no/services/2009/10/IAltinnContractBase/TestResponse")>  _
        Function TestAsync(ByVal request As TestRequest) As System.Threading.Tasks.Task(Of TestResponse)
        
        ''' <summary>
        ''' Its Action uses the prefill contract's path, not the path the Test operation uses. A
        ''' fault of the declared type arrives typed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetPrefillDataBasic(ByVal request As GetPrefillDataBasicRequest) As GetPrefillDataBasicResponse
        
        ''' <summary>
        ''' This is the Task-based form of GetPrefillDataBasic and shares its actions, so it is not
        ''' a separate service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasic", ReplyAction:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicResponse")>  _
        Function GetPrefillDataBasicAsync(ByVal request As GetPrefillDataBasicRequest) As System.Threading.Tasks.Task(Of GetPrefillDataBasicResponse)
        
        ''' <summary>
        ''' The V2 operation has its own Action, so the service can tell it apart from the basic
        ''' call even though the two bodies share their first nine members.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2Response"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2AltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetPrefillDataBasicV2(ByVal request As GetPrefillDataBasicV2Request) As GetPrefillDataBasicV2Response
        
        ''' <summary>
        ''' This is the Task-based form of GetPrefillDataBasicV2 and shares its actions.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2", ReplyAction:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10/IPreFillEUSExternalBasic/GetPrefillDataBasicV2Response")>  _
        Function GetPrefillDataBasicV2Async(ByVal request As GetPrefillDataBasicV2Request) As System.Threading.Tasks.Task(Of GetPrefillDataBasicV2Response)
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
    Partial Public Class GetPrefillDataBasicRequest
        
        ''' <summary>
        ''' The request is unwrapped, so this named element sits directly under the SOAP body and
        ''' must match the operation element the service expects.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="GetPrefillDataBasic", [Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", Order:=0)>  _
        Public Body As GetPrefillDataBasicRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10")>  _
    Partial Public Class GetPrefillDataBasicRequestBody
        
        ''' <summary>
        ''' Members here keep the same names and Order values as the first nine members of the V2
        ''' body, so the two messages begin with the same element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
        ''' <summary>
        ''' Omitted from the message when left Nothing.
        ''' </summary>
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
        
        ''' <summary>
        ''' Omitted when Nothing, like every string member of this body.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public ExternalServiceCode As String
        
        ''' <summary>
        ''' Always written, so an edition of 0 is sent explicitly.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public ExternalServiceEditionCode As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class GetPrefillDataBasicResponse
        
        ''' <summary>
        ''' Names the element under the SOAP body that the reply must carry for Body to be filled.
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
        ''' If the reply lacks this element, the field stays Nothing after reading. Nothing is also
        ''' what the flattened call returns.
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
        ''' Wraps the V2 body in the element the service expects for this operation. It must stay
        ''' distinct from the basic request's element name.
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
        ''' The reply's body element must have this name and namespace, or Body is not filled.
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
        ''' Stays Nothing when the reply has no result element. The flattened V2 call then returns
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public GetPrefillDataBasicV2Result As PrefillDataBEv2
    End Class
End Namespace
