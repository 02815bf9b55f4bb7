' Carries correspondence, notification endpoint and text token data between this program and a WCF
' service through the DataContractSerializer. CorrespondenceForEndUserSystemV2 is the outer
' envelope: it holds one CorrespondenceV2 and three list types whose XML element and item names
' are fixed by their CollectionDataContract attributes. Each class with data members uses the same
' pattern: a private backing field, a DataMember property whose setter stores a value and raises
' PropertyChanged only when it differs from the old one, and an ExtensionData bag. That bag keeps
' XML elements the contract does not know, so they survive a read-then-write round trip. Receipt
' and CorrespondenceForEndUserSystem declare no data members, so all of their received content
' ends up in ExtensionData. Nothing here calls a service or validates values; the classes only
' hold state and report changes to it.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel

Namespace Altinn_CorrespondenceExternalBasic
    
    ''' <summary>
    ''' The Name and Namespace given here decide the XML element name and namespace on the wire, so
    ''' they must match what the service expects; renaming the class alone does not change the wire
    ''' name, but editing these strings does. TextTokenSubstitutionBEList serializes its items as
    ''' this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TextToken", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class TextToken
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension bag out of binary serialization under
        ''' SerializableAttribute; only the DataContractSerializer uses it, through the
        ''' ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a binary stream that lacks this field still deserialize. Under the
        ''' data contract serializer an absent TokenNum element also leaves the field at 0, so a
        ''' missing number and an explicit 0 cannot be told apart afterwards.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenNumField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenValueField As String
        
        ''' <summary>
        ''' On read the serializer stores unknown elements here, and on write it emits them again.
        ''' Setting this to Nothing drops them from the next outgoing message. Browsable(false)
        ''' hides the member from property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TokenNum() As Integer
            Get
                Return Me.TokenNumField
            End Get
            Set
                ' Integer Equals compares values. Setting 5 while the field holds 0 stores 5 and
                ' raises one PropertyChanged("TokenNum"), and setting 5 again does nothing, so
                ' handlers see only real changes.
                If (Me.TokenNumField.Equals(value) = false) Then
                    Me.TokenNumField = value
                    Me.RaisePropertyChanged("TokenNum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TokenValue() As String
            Get
                Return Me.TokenValueField
            End Get
            Set
                ' Strings are compared by reference, not content. Assigning the same instance is a
                ' no-op, but an equal string built separately at run time, such as text read from
                ' input, is stored and still raises the event. Assigning Nothing over a value also
                ' raises it.
                If (Object.ReferenceEquals(Me.TokenValueField, value) = false) Then
                    Me.TokenValueField = value
                    ' The event is raised after the field is assigned, so a handler that reads
                    ' TokenValue already sees the new value.
                    Me.RaisePropertyChanged("TokenValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls the setter. While the serializer
        ''' fills a new instance through these setters, no handler can be attached yet, so
        ''' deserialization raises no events that anyone observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is subscribed, so the setters can call this
        ''' without a null check. The name passed must match the property name exactly, because
        ''' binding code looks the property up by that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serialized as the items of InternalReceiverEndPointBEList and shares its XML namespace with
    ''' TextToken.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternalReceiverEndPoint", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class InternalReceiverEndPoint
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverAddressField As String
        
        ''' <summary>
        ''' Nullable, so an absent SentDateTime stays Nothing rather than turning into
        ''' Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The enum type comes from the Altinn_GetPrefillDataBasicV2 namespace, so this contract
        ''' shares that enum with the code there; any change to the enum affects both.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransportIdField As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType)
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiverAddress() As String
            Get
                Return Me.ReceiverAddressField
            End Get
            Set
                ' Reference comparison: an equal but separate address string still counts as a
                ' change and raises the event.
                If (Object.ReferenceEquals(Me.ReceiverAddressField, value) = false) Then
                    Me.ReceiverAddressField = value
                    Me.RaisePropertyChanged("ReceiverAddress")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentDateTime() As System.Nullable(Of Date)
            Get
                Return Me.SentDateTimeField
            End Get
            Set
                ' Nullable(Of Date).Equals is true when both are Nothing, or when both hold dates
                ' with equal Ticks. DateTime equality ignores Kind, so assigning a UTC value with
                ' the same tick count as the stored local value raises nothing and leaves the old
                ' Kind in place.
                If (Me.SentDateTimeField.Equals(value) = false) Then
                    Me.SentDateTimeField = value
                    Me.RaisePropertyChanged("SentDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransportId() As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType)
            Get
                Return Me.TransportIdField
            End Get
            Set
                ' Nothing to Nothing raises nothing; Nothing to any enum value, or back, is a
                ' change and raises the event.
                If (Me.TransportIdField.Equals(value) = false) Then
                    Me.TransportIdField = value
                    Me.RaisePropertyChanged("TransportId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The envelope returned for one correspondence. The correspondence record and its lists are
    ''' separate objects referenced from here, and each list writes its own XML namespace from its
    ''' CollectionDataContract, not this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceForEndUserSystemV2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceForEndUserSystemV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Stays Nothing when the response has no Correspondence element; callers must check before
        ''' reading its members.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceField As CorrespondenceV2
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceAttachmentsField As AttachmentBEV2List
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceLinksField As CorrespondenceLinkBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceNotificationsField As InternalNotificationBEList
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Correspondence() As CorrespondenceV2
            Get
                Return Me.CorrespondenceField
            End Get
            Set
                ' Only replacing the object raises the event here. Changes to the
                ' CorrespondenceV2's own properties raise events on that object and are not
                ' forwarded to this envelope.
                If (Object.ReferenceEquals(Me.CorrespondenceField, value) = false) Then
                    Me.CorrespondenceField = value
                    Me.RaisePropertyChanged("Correspondence")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceAttachments() As AttachmentBEV2List
            Get
                Return Me.CorrespondenceAttachmentsField
            End Get
            Set
                ' List(Of T) sends no notifications, so adding to or removing from the current
                ' list raises nothing; only assigning a different list instance does. Code that
                ' tracks changes through this event must replace the list rather than mutate it.
                If (Object.ReferenceEquals(Me.CorrespondenceAttachmentsField, value) = false) Then
                    Me.CorrespondenceAttachmentsField = value
                    Me.RaisePropertyChanged("CorrespondenceAttachments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceLinks() As CorrespondenceLinkBEList
            Get
                Return Me.CorrespondenceLinksField
            End Get
            Set
                ' Same rule as the attachments: the event fires only when the list reference
                ' changes.
                If (Object.ReferenceEquals(Me.CorrespondenceLinksField, value) = false) Then
                    Me.CorrespondenceLinksField = value
                    Me.RaisePropertyChanged("CorrespondenceLinks")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceNotifications() As InternalNotificationBEList
            Get
                Return Me.CorrespondenceNotificationsField
            End Get
            Set
                ' Same rule: editing the items of the current list raises nothing here.
                If (Object.ReferenceEquals(Me.CorrespondenceNotificationsField, value) = false) Then
                    Me.CorrespondenceNotificationsField = value
                    Me.RaisePropertyChanged("CorrespondenceNotifications")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A flat record of one correspondence. No DataMember sets Order, so the serializer writes the
    ''' members in alphabetical order of their names; that order matters to peers that check element
    ''' sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceV2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Boolean, so it reads as False when the element is absent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowForwardingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveReferenceField As String
        
        ''' <summary>
        ''' Nullable, unlike Reportee and SentTo, so Nothing marks "not supplied" and is kept apart
        ''' from 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthenticatedUserField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaseIDField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfirmationDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A non-nullable Integer: an absent element leaves 0, the same as an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceNameField As String
        
        ''' <summary>
        ''' A non-nullable enum: an absent element leaves the enum's zero value. EmitDefaultValue is
        ''' left at its default, so this member is always written, even when it was never set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceStatusField As CorrespondenceStatusTypeV2
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceSubjectField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceSummaryField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceTitleField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceTxtField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomMessageDataField As String
        
        ''' <summary>
        ''' Non-nullable, so an unset DateSent holds Date.MinValue. Because every member is emitted,
        ''' that minimum date is sent out rather than the element being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateSentField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        ''' <summary>
        ''' Nullable, so a correspondence without a due date keeps Nothing here instead of a
        ''' sentinel date.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DueDateField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalSystemReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeaderField As String
        
        ''' <summary>
        ''' Nothing in this class links this flag to ConfirmationDate; the two are stored and
        ''' serialized independently.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsConfirmationNeededField As Boolean
        
        ''' <summary>
        ''' A non-nullable enum, so when the element is absent it holds the enum's zero value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageIDField As LanguageType
        
        ''' <summary>
        ''' An Integer that reads as 0 when absent; like SentTo, it cannot signal "not supplied".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentToField As Integer
        
        ''' <summary>
        ''' Nullable like AuthenticatedUser; neither setter checks the other.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As System.Nullable(Of Integer)
        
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
        ''' A DataMember without Name uses the property name as the element name, so renaming this
        ''' property changes the XML and breaks the exchange with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowForwarding() As Boolean
            Get
                Return Me.AllowForwardingField
            End Get
            Set
                ' False to True raises one event; setting True again raises none.
                If (Me.AllowForwardingField.Equals(value) = false) Then
                    Me.AllowForwardingField = value
                    Me.RaisePropertyChanged("AllowForwarding")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ArchiveReference() As String
            Get
                Return Me.ArchiveReferenceField
            End Get
            Set
                ' Reference comparison, as in every string setter in this file: equal but distinct
                ' strings still raise the event.
                If (Object.ReferenceEquals(Me.ArchiveReferenceField, value) = false) Then
                    Me.ArchiveReferenceField = value
                    Me.RaisePropertyChanged("ArchiveReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AuthenticatedUser() As System.Nullable(Of Integer)
            Get
                Return Me.AuthenticatedUserField
            End Get
            Set
                ' Nullable Integer equality: 3 to 3 raises nothing, 3 to Nothing raises once, and
                ' Nothing to Nothing raises nothing.
                If (Me.AuthenticatedUserField.Equals(value) = false) Then
                    Me.AuthenticatedUserField = value
                    Me.RaisePropertyChanged("AuthenticatedUser")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaseID() As System.Nullable(Of Integer)
            Get
                Return Me.CaseIDField
            End Get
            Set
                If (Me.CaseIDField.Equals(value) = false) Then
                    Me.CaseIDField = value
                    Me.RaisePropertyChanged("CaseID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConfirmationDate() As System.Nullable(Of Date)
            Get
                Return Me.ConfirmationDateField
            End Get
            Set
                If (Me.ConfirmationDateField.Equals(value) = false) Then
                    Me.ConfirmationDateField = value
                    Me.RaisePropertyChanged("ConfirmationDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceID() As Integer
            Get
                Return Me.CorrespondenceIDField
            End Get
            Set
                ' Value comparison: reassigning the same ID raises no event.
                If (Me.CorrespondenceIDField.Equals(value) = false) Then
                    Me.CorrespondenceIDField = value
                    Me.RaisePropertyChanged("CorrespondenceID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceName() As String
            Get
                Return Me.CorrespondenceNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CorrespondenceNameField, value) = false) Then
                    Me.CorrespondenceNameField = value
                    Me.RaisePropertyChanged("CorrespondenceName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceStatus() As CorrespondenceStatusTypeV2
            Get
                Return Me.CorrespondenceStatusField
            End Get
            Set
                ' Enum Equals compares the underlying values, so only a different member raises
                ' the event.
                If (Me.CorrespondenceStatusField.Equals(value) = false) Then
                    Me.CorrespondenceStatusField = value
                    Me.RaisePropertyChanged("CorrespondenceStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceSubject() As String
            Get
                Return Me.CorrespondenceSubjectField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CorrespondenceSubjectField, value) = false) Then
                    Me.CorrespondenceSubjectField = value
                    Me.RaisePropertyChanged("CorrespondenceSubject")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceSummary() As String
            Get
                Return Me.CorrespondenceSummaryField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CorrespondenceSummaryField, value) = false) Then
                    Me.CorrespondenceSummaryField = value
                    Me.RaisePropertyChanged("CorrespondenceSummary")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceTitle() As String
            Get
                Return Me.CorrespondenceTitleField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CorrespondenceTitleField, value) = false) Then
                    Me.CorrespondenceTitleField = value
                    Me.RaisePropertyChanged("CorrespondenceTitle")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceTxt() As String
            Get
                Return Me.CorrespondenceTxtField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CorrespondenceTxtField, value) = false) Then
                    Me.CorrespondenceTxtField = value
                    Me.RaisePropertyChanged("CorrespondenceTxt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomMessageData() As String
            Get
                Return Me.CustomMessageDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CustomMessageDataField, value) = false) Then
                    Me.CustomMessageDataField = value
                    Me.RaisePropertyChanged("CustomMessageData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DateSent() As Date
            Get
                Return Me.DateSentField
            End Get
            Set
                ' DateTime.Equals compares Ticks only: a value that differs from the stored one
                ' only in Kind is treated as equal and is not stored.
                If (Me.DateSentField.Equals(value) = false) Then
                    Me.DateSentField = value
                    Me.RaisePropertyChanged("DateSent")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Description() As String
            Get
                Return Me.DescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DescriptionField, value) = false) Then
                    Me.DescriptionField = value
                    Me.RaisePropertyChanged("Description")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DueDate() As System.Nullable(Of Date)
            Get
                Return Me.DueDateField
            End Get
            Set
                ' As with ConfirmationDate, clearing a set due date to Nothing counts as a change
                ' and raises the event.
                If (Me.DueDateField.Equals(value) = false) Then
                    Me.DueDateField = value
                    Me.RaisePropertyChanged("DueDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExternalSystemReference() As String
            Get
                Return Me.ExternalSystemReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExternalSystemReferenceField, value) = false) Then
                    Me.ExternalSystemReferenceField = value
                    Me.RaisePropertyChanged("ExternalSystemReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Header() As String
            Get
                Return Me.HeaderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HeaderField, value) = false) Then
                    Me.HeaderField = value
                    Me.RaisePropertyChanged("Header")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsConfirmationNeeded() As Boolean
            Get
                Return Me.IsConfirmationNeededField
            End Get
            Set
                If (Me.IsConfirmationNeededField.Equals(value) = false) Then
                    Me.IsConfirmationNeededField = value
                    Me.RaisePropertyChanged("IsConfirmationNeeded")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LanguageID() As LanguageType
            Get
                Return Me.LanguageIDField
            End Get
            Set
                ' Only a different enum value raises the event.
                If (Me.LanguageIDField.Equals(value) = false) Then
                    Me.LanguageIDField = value
                    Me.RaisePropertyChanged("LanguageID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Reportee() As Integer
            Get
                Return Me.ReporteeField
            End Get
            Set
                ' Integer value comparison; 0 to 0 raises nothing, which matters when the field
                ' was never set.
                If (Me.ReporteeField.Equals(value) = false) Then
                    Me.ReporteeField = value
                    Me.RaisePropertyChanged("Reportee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentBy() As String
            Get
                Return Me.SentByField
            End Get
            Set
                ' Reference comparison of the sender string, as in the other string setters.
                If (Object.ReferenceEquals(Me.SentByField, value) = false) Then
                    Me.SentByField = value
                    Me.RaisePropertyChanged("SentBy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentTo() As Integer
            Get
                Return Me.SentToField
            End Get
            Set
                ' Same value rule as Reportee.
                If (Me.SentToField.Equals(value) = false) Then
                    Me.SentToField = value
                    Me.RaisePropertyChanged("SentTo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserID() As System.Nullable(Of Integer)
            Get
                Return Me.UserIDField
            End Get
            Set
                ' Nothing to a value, or back, is a change; equal values are not.
                If (Me.UserIDField.Equals(value) = false) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The serializer writes an element named by Name with one child per item, named by ItemName.
    ''' An empty list produces an element with no children, while a Nothing property is written as a
    ''' nil element. Both read back differently, so an empty list and Nothing are not the same on
    ''' the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="AttachmentBEV2List", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10", ItemName:="AttachmentBEV2"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentBEV2List
        Inherits System.Collections.Generic.List(Of AttachmentBEV2)
    End Class
    
    ''' <summary>
    ''' Items are written as CorrespondenceLink elements, in this list's own XML namespace rather
    ''' than the envelope's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="CorrespondenceLinkBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2009/10", ItemName:="CorrespondenceLink"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceLinkBEList
        Inherits System.Collections.Generic.List(Of CorrespondenceLink)
    End Class
    
    ''' <summary>
    ''' Items are written as InternalNotification elements; the list shares its XML namespace with
    ''' TextToken and InternalReceiverEndPoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InternalNotificationBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="InternalNotification"),  _
     System.SerializableAttribute()>  _
    Public Class InternalNotificationBEList
        Inherits System.Collections.Generic.List(Of InternalNotification)
    End Class
    
    ''' <summary>
    ''' Wraps InternalReceiverEndPoint items under the InternalReceiverEndPointBEList element name;
    ''' the element and item names come from this attribute, not from the class names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InternalReceiverEndPointBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="InternalReceiverEndPoint"),  _
     System.SerializableAttribute()>  _
    Public Class InternalReceiverEndPointBEList
        Inherits System.Collections.Generic.List(Of InternalReceiverEndPoint)
    End Class
    
    ''' <summary>
    ''' The list name and the item name differ: the collection is written as
    ''' TextTokenSubstitutionBEList and each item as TextToken.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="TextTokenSubstitutionBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="TextToken"),  _
     System.SerializableAttribute()>  _
    Public Class TextTokenSubstitutionBEList
        Inherits System.Collections.Generic.List(Of TextToken)
    End Class
    
    ''' <summary>
    ''' Result of ArchiveCorrespondenceForEndUserSystemBasic; nothing in the library reads its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Receipt", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class Receipt
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receipt declares no data members, so every child element of a received Receipt is kept
        ''' in this bag. It is re-emitted only if the same instance is serialized again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No property in this class calls this; it is there to complete INotifyPropertyChanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Result of the first-generation GetCorrespondenceForEndUserSystemsBasic; its schema was not found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceForEndUserSystem", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceForEndUserSystem
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no data members declared, all received content lands here, and its fields cannot be
        ''' read through properties.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for INotifyPropertyChanged; no setter in this class raises it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
