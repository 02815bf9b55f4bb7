' Defines the data contracts that carry one correspondence to an end-user system: a wrapper
' holding the correspondence record with its attachments, links and notifications, plus the
' attachment record and three list types. The serializer reads and writes each object through its
' DataMember properties, so every incoming value passes through a setter that stores the backing
' field and, when the value counts as different, raises PropertyChanged after storing it. Members
' of value type decide "different" with Equals, while strings, byte arrays, lists and nested
' records use reference identity. Elements that match no member are parked in ExtensionData, so a
' read, change and write round trip does not drop them.
Option Strict On
Option Explicit On


Namespace NORLAVAN_CorrespondenceExternalBasic
    
    ''' <summary>
    ''' The Name and Namespace in the contract attribute, not the class name, decide the element
    ''' names on the wire, so renaming the class is harmless but editing either string stops
    ''' incoming messages from binding to this type. SerializableAttribute also allows runtime field
    ''' serialization, which goes by the private fields rather than the properties.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceForEndUserSystemV2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceForEndUserSystemV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives any elements the data-contract serializer reads that match no DataMember here,
        ''' and hands them back when the object is written out again. NonSerialized keeps it out of
        ''' runtime field serialization, so that content survives only data-contract round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets runtime deserialization of a stream that lacks this field proceed and
        ''' leave it Nothing. Under the data-contract serializer, DataMember defaults to not
        ''' required, so a message without a Correspondence element also leaves Nothing here;
        ''' callers must check before dereferencing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceField As CorrespondenceV2
        
        ''' <summary>
        ''' Nothing when no attachments element arrived, which is not the same as an empty list;
        ''' code that loops over it has to handle both cases.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceAttachmentsField As AttachmentBEV2List
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceLinksField As CorrespondenceLinkBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceNotificationsField As InternalNotificationBEList
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that calls a setter, before the setter returns.
        ''' A freshly created object has no handlers while the serializer fills it, and RaiseEvent
        ''' with no handler does nothing, so loading values raises nothing anyone sees.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Unlike the DataMember properties, the setter stores without any equality check and
        ''' raises no PropertyChanged; the serializer uses this property to stash and later retrieve
        ''' unknown content.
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
        ''' With no Name given, the element takes the property name. With no Order given, the
        ''' data-contract serializer writes members in alphabetical order, so these four always go
        ''' Correspondence, CorrespondenceAttachments, CorrespondenceLinks,
        ''' CorrespondenceNotifications, whatever their declaration order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Correspondence() As CorrespondenceV2
            Get
                Return Me.CorrespondenceField
            End Get
            Set
                ' Compares by reference only. Assigning the same instance raises nothing, and
                ' changing members inside the current correspondence never notifies. Any new
                ' instance notifies, even one with identical values.
                If (Object.ReferenceEquals(Me.CorrespondenceField, value) <> true) Then
                    Me.CorrespondenceField = value
                    ' Raised only after the field holds the new value, so a handler that reads
                    ' Correspondence sees the replacement instance, not the old one.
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
                ' Adding to or removing from the current list in place raises nothing here; only
                ' assigning another list instance does. Assigning Nothing over a list notifies,
                ' but Nothing over Nothing does not, because ReferenceEquals(Nothing, Nothing) is
                ' True.
                If (Object.ReferenceEquals(Me.CorrespondenceAttachmentsField, value) <> true) Then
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
                ' Same identity rule as the attachments list: edits to the list's contents go
                ' unreported, while a new list instance, even an equal one, is reported.
                If (Object.ReferenceEquals(Me.CorrespondenceLinksField, value) <> true) Then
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
                ' Notification changes follow the same rule; only swapping the whole list raises
                ' PropertyChanged with this name.
                If (Object.ReferenceEquals(Me.CorrespondenceNotificationsField, value) <> true) Then
                    Me.CorrespondenceNotificationsField = value
                    Me.RaisePropertyChanged("CorrespondenceNotifications")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class funnels through here. It is Protected so a derived class can
        ''' raise the event for its own properties. The name is passed as a literal, so renaming a
        ''' property without updating its literal leaves listeners that filter by name watching a
        ''' name that no longer exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares the wrapper's contract namespace. When an element is absent, its Integer, Boolean and
    ''' Date members come through as 0, False and Date.MinValue, so for those members "not supplied"
    ''' cannot be told from a real zero, False or minimum date; only the Nullable members can come
    ''' through as Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceV2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same round-trip role as the wrapper's field, but per object: unknown content found
        ''' inside the correspondence element stays with this record, not with the wrapper.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowForwardingField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveReferenceField As String
        
        ''' <summary>
        ''' Nullable, so a missing user stays distinct from user 0. Comparison goes through Nullable
        ''' Equals, which treats two Nothing values as equal.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthenticatedUserField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaseIDField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfirmationDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Plain Integer, so an absent ID and an ID of 0 look the same once deserialized.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceNameField As String
        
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
        ''' Date.MinValue when absent, unlike DueDate and ConfirmationDate, which can be Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DateSentField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DueDateField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalSystemReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HeaderField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsConfirmationNeededField As Boolean
        
        ''' <summary>
        ''' Compared in the setter with Equals on its own type rather than by reference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageIDField As LanguageType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentToField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIDField As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Raised by every DataMember setter in this class, but never by the ExtensionData setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowForwarding() As Boolean
            Get
                Return Me.AllowForwardingField
            End Get
            Set
                ' A fresh object already holds False, so setting False first raises nothing; the
                ' first True raises once, and setting True again raises nothing.
                If (Me.AllowForwardingField.Equals(value) <> true) Then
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
                ' Strings are compared by reference, not by text. Assigning a string built at
                ' runtime with the same text as the stored one, such as the result of
                ' concatenating two pieces, still raises PropertyChanged, while assigning the very
                ' same instance does not. Nothing to Nothing raises nothing, but Nothing to an
                ' empty string raises.
                If (Object.ReferenceEquals(Me.ArchiveReferenceField, value) <> true) Then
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
                ' Trace: the field is Nothing and 42 is assigned, so Equals is False, the field
                ' becomes 42 and the event fires; assigning 42 again gives True and nothing
                ' happens; assigning Nothing gives False again, so it is stored and fires.
                If (Me.AuthenticatedUserField.Equals(value) <> true) Then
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
                ' Follows the same Nullable trace as AuthenticatedUser; clearing a case by
                ' assigning Nothing notifies only if a value was set.
                If (Me.CaseIDField.Equals(value) <> true) Then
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
                ' Nullable Equals falls back to Date.Equals, which compares ticks only and ignores
                ' Kind. A value with the same ticks but a different Kind, say Utc against Local,
                ' counts as equal, so the assignment is skipped and the field keeps its old Kind.
                If (Me.ConfirmationDateField.Equals(value) <> true) Then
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
                ' Assigning 0 to a fresh object raises nothing, since 0 is already the field's
                ' value.
                If (Me.CorrespondenceIDField.Equals(value) <> true) Then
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
                ' Like every string member here, the check is by reference, so listeners may get
                ' an event whose old and new text are the same.
                If (Object.ReferenceEquals(Me.CorrespondenceNameField, value) <> true) Then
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
                If (Me.CorrespondenceStatusField.Equals(value) <> true) Then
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
                If (Object.ReferenceEquals(Me.CorrespondenceSubjectField, value) <> true) Then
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
                If (Object.ReferenceEquals(Me.CorrespondenceSummaryField, value) <> true) Then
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
                If (Object.ReferenceEquals(Me.CorrespondenceTitleField, value) <> true) Then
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
                ' Same reference rule; on long bodies, text that is rebuilt but unchanged still
                ' notifies.
                If (Object.ReferenceEquals(Me.CorrespondenceTxtField, value) <> true) Then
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
                If (Object.ReferenceEquals(Me.CustomMessageDataField, value) <> true) Then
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
                ' The ticks-only Date.Equals applies here too: changing only the Kind of DateSent
                ' is silently ignored.
                If (Me.DateSentField.Equals(value) <> true) Then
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
                If (Object.ReferenceEquals(Me.DescriptionField, value) <> true) Then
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
                ' Clearing a due date with Nothing raises PropertyChanged only if one was set;
                ' Nothing over Nothing stays silent.
                If (Me.DueDateField.Equals(value) <> true) Then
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
                If (Object.ReferenceEquals(Me.ExternalSystemReferenceField, value) <> true) Then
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
                If (Object.ReferenceEquals(Me.HeaderField, value) <> true) Then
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
                ' Nothing in this class ties this flag to ConfirmationDate; setting one neither
                ' changes nor validates the other.
                If (Me.IsConfirmationNeededField.Equals(value) <> true) Then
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
                If (Me.LanguageIDField.Equals(value) <> true) Then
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
                ' Plain Integer; 0 after deserialization may mean either a real 0 or a missing
                ' element.
                If (Me.ReporteeField.Equals(value) <> true) Then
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
                If (Object.ReferenceEquals(Me.SentByField, value) <> true) Then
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
                ' Like Reportee, a plain Integer with 0 as the value for an absent element; the
                ' setter does no range check, so negative numbers are stored as given.
                If (Me.SentToField.Equals(value) <> true) Then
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
                ' Stored apart from AuthenticatedUser; the class neither compares nor syncs the
                ' two, so they can hold different values or one can be Nothing.
                If (Me.UserIDField.Equals(value) <> true) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the wrapper's method; handlers run before the calling setter returns, so
        ''' an exception thrown by a handler reaches the code that assigned the property, after the
        ''' field is already changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses a different contract namespace from the correspondence types, so its elements are
    ''' qualified by that namespace on the wire; moving it into the correspondence namespace would
    ''' stop incoming attachments from binding. Two of its member types come from another namespace
    ''' of this program rather than this one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentBEV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentBEV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds the raw attachment bytes by reference, and the getter returns this same array, so
        ''' a caller that writes into it changes the attachment with no PropertyChanged. The
        ''' data-contract serializer writes a byte array as base64 text.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentDataField() As Byte
        
        ''' <summary>
        ''' Declared with a type from another namespace, so that namespace must stay referenced for
        ''' this class to compile.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentFunctionTypeIDField As Altinn_CorrespondenceExternalBasic.AttachmentFunctionType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentTypeIDField As Altinn_CorrespondenceExternalBasic.AttachmentType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedByUserIDField As Integer
        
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
        
        ''' <summary>
        ''' Only a flag carried with the record; nothing in this class encrypts or decrypts
        ''' AttachmentData.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEncryptedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentData() As Byte()
            Get
                Return Me.AttachmentDataField
            End Get
            Set
                ' A new array with identical bytes still notifies, while writing into the current
                ' array never does; Nothing to Nothing stays silent.
                If (Object.ReferenceEquals(Me.AttachmentDataField, value) <> true) Then
                    Me.AttachmentDataField = value
                    Me.RaisePropertyChanged("AttachmentData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentFunctionTypeID() As Altinn_CorrespondenceExternalBasic.AttachmentFunctionType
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
                ' Plain Integer, so an attachment read without an ID element shows 0.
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
                If (Object.ReferenceEquals(Me.AttachmentNameField, value) <> true) Then
                    Me.AttachmentNameField = value
                    Me.RaisePropertyChanged("AttachmentName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentTypeID() As Altinn_CorrespondenceExternalBasic.AttachmentType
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
                ' Date.MinValue when absent; the ticks-only Equals means a change of Kind alone is
                ' not stored.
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
                ' Booleans start as False, so only a change to True, or back, raises the event.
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
        
        ''' <summary>
        ''' Plain Integer, 0 when absent, with no check here against any other ID.
        ''' </summary>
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
        ''' Same helper as in the other records; each class declares its own event and helper, so
        ''' listeners must subscribe to each object separately.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inherits List and adds nothing, so Add, Remove and indexer writes raise no event of any
    ''' kind. The collection contract writes each item as an AttachmentBEV2 element in this list's
    ''' namespace; changing ItemName or the namespace stops incoming lists from binding.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="AttachmentBEV2List", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10", ItemName:="AttachmentBEV2"),  _
     System.SerializableAttribute()>  _
    Public Class AttachmentBEV2List
        Inherits System.Collections.Generic.List(Of AttachmentBEV2)
    End Class
    
    ''' <summary>
    ''' Items are written as CorrespondenceLink elements, following ItemName rather than the list's
    ''' own contract Name. Its contract namespace differs from both the wrapper's and the attachment
    ''' list's, so each must be kept as is to match incoming messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="CorrespondenceLinkBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2009/10", ItemName:="CorrespondenceLink"),  _
     System.SerializableAttribute()>  _
    Public Class CorrespondenceLinkBEList
        Inherits System.Collections.Generic.List(Of CorrespondenceLink)
    End Class
    
    ''' <summary>
    ''' Items are written as InternalNotification elements under this list's own namespace. As with
    ''' the other lists, in-place changes are invisible to the wrapper's PropertyChanged; only
    ''' assigning a new list to CorrespondenceNotifications is reported.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InternalNotificationBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="InternalNotification"),  _
     System.SerializableAttribute()>  _
    Public Class InternalNotificationBEList
        Inherits System.Collections.Generic.List(Of InternalNotification)
    End Class
    
End Namespace
