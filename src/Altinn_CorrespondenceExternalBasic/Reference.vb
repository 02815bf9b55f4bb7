' Defines four serializable message records that are exchanged with a remote service as XML data
' contracts: a correspondence, an attachment, a link inside a correspondence, and an internal
' notification. Each class keeps one private backing field per value and exposes it through a
' property marked as a data member, so the data contract serializer reads and writes through the
' properties. The fields themselves carry the attributes used by field-based serialization. Every
' setter compares the incoming value with the stored one; only when they differ does it store the
' value and call RaisePropertyChanged, which fires PropertyChanged to any listeners. XML elements
' that match no member are kept in ExtensionData and written back on the next serialization, so a
' message from a newer contract survives a round trip.
Namespace Altinn_CorrespondenceExternalBasic

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Correspondence", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Partial Public Class Correspondence
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds elements the data contract serializer found during deserialization that match no
        ''' data member of Correspondence; because the class implements IExtensibleDataObject, they
        ''' are emitted again on reserialization. NonSerialized keeps this field out of field-based
        ''' serialization under the Serializable attribute, which is a separate path from the data
        ''' contract one.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field
        ''' instead of throwing. Every data field in these classes carries it, so any one of them
        ''' may be absent and is then left at its type's default.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveReferenceField As String

        ''' <summary>
        ''' Nullable so that an absent or nil element reads as Nothing rather than 0, which keeps
        ''' "no user given" distinct from a real number.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthenticatedUserField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Stays Nothing until a confirmation date is set or received. Contrast DateSentField,
        ''' which cannot be empty and holds Date's default MinValue when no value arrives.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConfirmationDateField As System.Nullable(Of Date)

        ''' <summary>
        ''' A plain Integer: data members are not required by default, so a message without this
        ''' element still deserializes and the ID stays 0. Callers cannot tell an absent ID from a
        ''' real 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceNameField As String

        ''' <summary>
        ''' Its setter compares it with Equals, by value, unlike the string fields, which are
        ''' compared by reference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceStatusField As CorrespondenceStatusType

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
        ''' Non-nullable, so an omitted element leaves MinValue here, and that default is also what
        ''' gets written out when the object is serialized unchanged.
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

        ''' <summary>
        ''' Boolean defaults to False, so a message that omits this element reads as not needing
        ''' confirmation.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsConfirmationNeededField As Boolean

        ''' <summary>
        ''' Typed by the language type rather than a free string; its setter uses Equals, so
        ''' assigning the same value twice raises one notification at most.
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
        ''' Browsable(false) hides this from property grids and designers. The setter stores any
        ''' value, including Nothing, with no change check and no PropertyChanged, since it only
        ''' carries round-trip data.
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

        ''' <summary>
        ''' No DataMember here sets Name or Order, so each element is named after its property and
        ''' the data contract serializer writes members in alphabetical order; declaration order has
        ''' no effect. Renaming a property changes both its element name and its position in the
        ''' XML.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ArchiveReference() As String
            Get
                Return Me.ArchiveReferenceField
            End Get
            Set
                ' Strings are compared by reference, not content. Re-assigning the same instance
                ' raises nothing, but a different string object with equal text, such as one built
                ' by concatenation, is stored and raises PropertyChanged again. Nothing over
                ' Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ArchiveReferenceField, value) <> true) Then
                    Me.ArchiveReferenceField = value
                    ' The text passed must equal the property name exactly, because listeners
                    ' match the event's PropertyName against the names they watch.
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
                ' Nullable Equals is true when both sides are Nothing or both hold the same
                ' number. So 5 to 5, or Nothing to Nothing, raises no event, while Nothing to 5,
                ' or 5 to Nothing, does.
                If (Me.AuthenticatedUserField.Equals(value) <> true) Then
                    Me.AuthenticatedUserField = value
                    Me.RaisePropertyChanged("AuthenticatedUser")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConfirmationDate() As System.Nullable(Of Date)
            Get
                Return Me.ConfirmationDateField
            End Get
            Set
                ' Dates compare by ticks only and ignore Kind. Assigning a UTC value whose ticks
                ' equal the stored local value counts as unchanged: the field keeps the earlier
                ' value and its Kind, and no event fires.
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
                ' Value types go through Equals, so re-assigning the same number is a no-op and
                ' listeners hear only real changes.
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
                If (Object.ReferenceEquals(Me.CorrespondenceNameField, value) <> true) Then
                    Me.CorrespondenceNameField = value
                    Me.RaisePropertyChanged("CorrespondenceName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceStatus() As CorrespondenceStatusType
            Get
                Return Me.CorrespondenceStatusField
            End Get
            Set
                ' Equals compares the stored status with the boxed incoming one, so repeating the
                ' current status raises nothing.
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
                ' Same reference comparison as the other strings. The setter neither trims nor
                ' checks the text, so whatever is assigned is what gets serialized.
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
                ' Stored as one string with no length check here; any limit on the body text is
                ' not enforced by this class.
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
                ' This class never parses this value; it is stored and serialized as a single
                ' opaque string.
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
                ' MinValue is the default before any assignment, so setting MinValue on a fresh
                ' instance finds it unchanged and raises no event.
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
                ' Same tick-only comparison as ConfirmationDate. Clearing a set date to Nothing
                ' does raise PropertyChanged, because Nullable Equals sees a value against
                ' Nothing.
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
                ' Reference comparison again, so two separately built copies of the same reference
                ' text each count as a change.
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
                ' Only a flip between True and False raises PropertyChanged.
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
                ' Compared with Equals, so the event fires only when the language actually
                ' changes.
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
                ' Like SentTo and CorrespondenceID, an omitted element yields 0 here, and setting
                ' 0 on a fresh instance raises nothing.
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
                ' Sender text compared by reference; Nothing and an empty string are different
                ' values here, so switching between them raises PropertyChanged.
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
                ' Integer compared with Equals; only a different number triggers notification.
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
                ' Same Nullable rules as AuthenticatedUser: a change between Nothing and a number,
                ' or between two numbers, notifies, and anything else is ignored.
                If (Me.UserIDField.Equals(value) <> true) Then
                    Me.UserIDField = value
                    Me.RaisePropertyChanged("UserID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' A field-like event. With no subscribers its backing delegate is Nothing, and Visual
        ''' Basic's RaiseEvent then does nothing rather than throwing, so setters work on instances
        ''' that nobody observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes and other parts of this partial class can signal changes
        ''' too. The event is raised synchronously on the calling thread, so handlers run before the
        ''' setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event-args object is built on every call; nothing is cached per property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentBE", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Partial Public Class AttachmentBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Round-trip store for unknown elements, excluded from field-based serialization like its
        ''' counterpart in Correspondence. AttachmentBE's contract declares its own XML namespace,
        ''' different from the one shared by Correspondence and CorrespondenceLink, so its elements
        ''' are qualified under that namespace.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Raw attachment bytes. In XML the data contract serializer writes a byte array as one
        ''' base64 text element, which grows the payload by about a third: every 3 bytes become 4
        ''' characters.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentDataField As Byte()

        ''' <summary>
        ''' Compared with Equals in its setter, like the other typed identifiers, rather than by
        ''' reference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentFunctionTypeIDField As AttachmentFunctionType

        ''' <summary>
        ''' Plain Integer; an attachment received without this element reports ID 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentNameField As String

        ''' <summary>
        ''' Kept separate from AttachmentFunctionTypeID; each has its own field, setter check and
        ''' change notification.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentTypeIDField As AttachmentType

        ''' <summary>
        ''' Non-nullable Date, so an absent creation time reads as MinValue, not Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedDateTimeField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String

        ''' <summary>
        ''' A flag only: nothing in this class encrypts or decrypts AttachmentData, whatever this
        ''' holds.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEncryptedField As Boolean

        ''' <summary>
        ''' Integer defaulting to 0 when not supplied, compared with Equals on assignment.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIDField As Integer

        ''' <summary>
        ''' Free-text reference compared by reference in its setter, like every string member here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String

        ''' <summary>
        ''' Same round-trip property as in Correspondence: hidden from designers, no change check,
        ''' no notification.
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
        Public Property AttachmentData() As Byte()
            Get
                ' Returns the stored array itself, so writing through the returned reference
                ' changes this object's data with no notification.
                Return Me.AttachmentDataField
            End Get
            Set
                ' Arrays are compared by reference. Assigning a new array with identical bytes
                ' raises PropertyChanged, while editing bytes inside the stored array raises
                ' nothing. The array is stored, not copied, so the caller and this object share
                ' it.
                If (Object.ReferenceEquals(Me.AttachmentDataField, value) <> true) Then
                    Me.AttachmentDataField = value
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
                ' Only a different function type value passes the Equals check and notifies.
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
                ' Re-assigning the current ID is ignored; any other number is stored and
                ' announced.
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
                ' A different string instance with the same text counts as a change here.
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
                ' Equals-based check, so a repeat of the current type raises no event.
                If (Me.AttachmentTypeIDField.Equals(value) <> true) Then
                    Me.AttachmentTypeIDField = value
                    Me.RaisePropertyChanged("AttachmentTypeID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedDateTime() As Date
            Get
                Return Me.CreatedDateTimeField
            End Get
            Set
                ' Tick-only Date comparison: a value that differs from the stored one only in Kind
                ' is dropped and the field keeps its old Kind.
                If (Me.CreatedDateTimeField.Equals(value) <> true) Then
                    Me.CreatedDateTimeField = value
                    Me.RaisePropertyChanged("CreatedDateTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FileName() As String
            Get
                Return Me.FileNameField
            End Get
            Set
                ' File name stored as given, with no path or character checks in this setter.
                If (Object.ReferenceEquals(Me.FileNameField, value) <> true) Then
                    Me.FileNameField = value
                    Me.RaisePropertyChanged("FileName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsEncrypted() As Boolean
            Get
                Return Me.IsEncryptedField
            End Get
            Set
                ' Setting the flag to its current value is a no-op.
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
                ' Same Integer change check as AttachmentID.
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
                ' Reference comparison, so assigning Nothing after a real reference raises
                ' PropertyChanged, and assigning Nothing again raises nothing.
                If (Object.ReferenceEquals(Me.SendersReferenceField, value) <> true) Then
                    Me.SendersReferenceField = value
                    Me.RaisePropertyChanged("SendersReference")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own PropertyChanged and RaisePropertyChanged; they share no base
        ''' class apart from Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Fires synchronously with the given name; an unknown or misspelled name is passed through
        ''' unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceLink", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Partial Public Class CorrespondenceLink
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' CorrespondenceLink shares its contract namespace with Correspondence, so its elements
        ''' carry the same qualification on the wire. This field holds its unknown elements for
        ''' round-tripping.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Display text for the link, kept apart from LinkURLField; each is set and notified on its
        ''' own.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LinkTextField As String

        ''' <summary>
        ''' Typed by the reply option type and compared with Equals in its setter, not by reference.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LinkTypeField As ReplyOptionType

        ''' <summary>
        ''' The address is stored as a plain string; this class does not parse or check that it is a
        ''' well-formed URL.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LinkURLField As String

        ''' <summary>
        ''' Hidden from designers; stores incoming values directly without raising PropertyChanged.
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
        Public Property LinkText() As String
            Get
                Return Me.LinkTextField
            End Get
            Set
                ' Reference comparison: new text with the same characters in a different instance
                ' still notifies.
                If (Object.ReferenceEquals(Me.LinkTextField, value) <> true) Then
                    Me.LinkTextField = value
                    Me.RaisePropertyChanged("LinkText")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LinkType() As ReplyOptionType
            Get
                Return Me.LinkTypeField
            End Get
            Set
                ' Only a different link type passes the Equals check and raises the event.
                If (Me.LinkTypeField.Equals(value) <> true) Then
                    Me.LinkTypeField = value
                    Me.RaisePropertyChanged("LinkType")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LinkURL() As String
            Get
                Return Me.LinkURLField
            End Get
            Set
                ' Changing LinkURL does not touch LinkText or LinkType; callers that need them
                ' consistent must set each one.
                If (Object.ReferenceEquals(Me.LinkURLField, value) <> true) Then
                    Me.LinkURLField = value
                    Me.RaisePropertyChanged("LinkURL")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Listeners attached here hear about this link only, not about any correspondence that
        ''' holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same synchronous raise as the other classes; with no handlers attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternalNotification", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10")>  _
    Partial Public Class InternalNotification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' InternalNotification uses a third contract namespace, separate from both the
        ''' correspondence and attachment ones. Unknown elements in that namespace are kept here for
        ''' reserialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Sender address kept as a plain string; no format check is made when it is set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromAddressField As String

        ''' <summary>
        ''' A free-form string code, unlike LanguageIDField in Correspondence, which uses a
        ''' dedicated type; the two are not converted into each other here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageCodeField As String

        ''' <summary>
        ''' Names the notification type as text; nothing in this class validates it against a known
        ''' list.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationTypeNameField As String

        ''' <summary>
        ''' A list object held by reference; its setter compares references, so only replacing the
        ''' whole list notifies.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverEndPointListField As InternalReceiverEndPointBEList

        ''' <summary>
        ''' Non-nullable Date: an omitted shipment time leaves MinValue here rather than Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShipmentDateTimeField As Date

        ''' <summary>
        ''' Substitution list for text tokens, held by reference like ReceiverEndPointListField.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TextTokenSubstitutionListField As TextTokenSubstitutionBEList

        ''' <summary>
        ''' Hidden from designers; the round-trip store is set without a change check.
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
        Public Property FromAddress() As String
            Get
                Return Me.FromAddressField
            End Get
            Set
                ' Reference comparison, so re-assigning a freshly built copy of the same address
                ' still raises PropertyChanged.
                If (Object.ReferenceEquals(Me.FromAddressField, value) <> true) Then
                    Me.FromAddressField = value
                    Me.RaisePropertyChanged("FromAddress")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LanguageCode() As String
            Get
                Return Me.LanguageCodeField
            End Get
            Set
                ' Same string rule: Nothing over Nothing raises nothing, and Nothing over any
                ' string notifies.
                If (Object.ReferenceEquals(Me.LanguageCodeField, value) <> true) Then
                    Me.LanguageCodeField = value
                    Me.RaisePropertyChanged("LanguageCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NotificationTypeName() As String
            Get
                Return Me.NotificationTypeNameField
            End Get
            Set
                ' Compared by reference, so equal text in a different instance counts as a change.
                If (Object.ReferenceEquals(Me.NotificationTypeNameField, value) <> true) Then
                    Me.NotificationTypeNameField = value
                    Me.RaisePropertyChanged("NotificationTypeName")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiverEndPointList() As InternalReceiverEndPointBEList
            Get
                Return Me.ReceiverEndPointListField
            End Get
            Set
                ' Replacing the list raises PropertyChanged. Adding items to, or removing them
                ' from, the existing list raises nothing on the notification, because the
                ' reference stays the same.
                If (Object.ReferenceEquals(Me.ReceiverEndPointListField, value) <> true) Then
                    Me.ReceiverEndPointListField = value
                    Me.RaisePropertyChanged("ReceiverEndPointList")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShipmentDateTime() As Date
            Get
                Return Me.ShipmentDateTimeField
            End Get
            Set
                ' Tick-only Date comparison, so a value that differs only in Kind is ignored and
                ' the earlier Kind remains.
                If (Me.ShipmentDateTimeField.Equals(value) <> true) Then
                    Me.ShipmentDateTimeField = value
                    Me.RaisePropertyChanged("ShipmentDateTime")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TextTokenSubstitutionList() As TextTokenSubstitutionBEList
            Get
                Return Me.TextTokenSubstitutionListField
            End Get
            Set
                ' Like ReceiverEndPointList, only a new list instance notifies; edits inside the
                ' current list go unannounced.
                If (Object.ReferenceEquals(Me.TextTokenSubstitutionListField, value) <> true) Then
                    Me.TextTokenSubstitutionListField = value
                    Me.RaisePropertyChanged("TextTokenSubstitutionList")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Raised only by this class's own setters; ExtensionData changes never reach it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes and other partial parts can announce changes through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
