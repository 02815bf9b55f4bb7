' Declares two data contracts, ReporteeElementBE and FormSetElementBE, that carry records to and
' from a service under the XML namespace set on their DataContract attributes. Both classes follow
' one pattern. Each value has a private backing field and a public property marked DataMember,
' which the DataContractSerializer reads and writes. Each setter stores a differing value and then
' calls RaisePropertyChanged, so INotifyPropertyChanged listeners hear only of real changes. XML
' elements the serializer cannot match are kept in ExtensionData, so a read-then-write round trip
' keeps them, and because no setter depends on another, properties may be assigned in any order.
Namespace NORLAVAN_ReporteeElementListExternalBasic
    
    ''' <summary>
    ''' The Name and Namespace in DataContractAttribute fix the qualified XML name the serializer
    ''' matches, so changing either stops incoming messages from mapping onto this class.
    ''' SerializableAttribute also lets formatter-based serialization copy the private fields
    ''' directly. DebuggerStepThroughAttribute makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReporteeElementBE", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Class ReporteeElementBE
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Receives the XML elements that the DataContractSerializer read but could not match to
        ''' any DataMember, and writing the object out again re-emits them. NonSerialized excludes
        ''' it from formatter-based serialization, so unknown content survives only on the data
        ''' contract path.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field, leaving False. Every backing field below carries it too, so a stream missing any
        ''' of them still loads with type defaults.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowDeleteField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowNewCopyField As Boolean
        
        ''' <summary>
        ''' Nullable fields start as Nothing, so callers can tell an absent value from zero. The
        ''' non-nullable Integer, Boolean and Date fields cannot make that distinction and start at
        ''' 0, False and Date.MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1ArchiveUnitIdField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1FormCodeField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1FormIdField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1FormInstanceIDField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1FormORNoField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1ParticipantIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1ReferenceTypeField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private Altinn1WorkflowProcessIdField As System.Nullable(Of Long)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveIdField As System.Nullable(Of Integer)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveReferenceField As String
        
        ''' <summary>
        ''' The type is declared in the Altinn_CorrespondenceExternalBasic namespace, so this
        ''' contract compiles only together with that one.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceStatusField As Altinn_CorrespondenceExternalBasic.CorrespondenceStatusType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DueDateField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalServiceCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangeTypeField As LastChangeType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangedByIDField As Integer
        
        ''' <summary>
        ''' Date is non-nullable, so a message without this element leaves Date.MinValue rather than
        ''' Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangedDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementOwnerField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementTypeField As ReporteeElementType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RoleRequirementField As RoleRequirement
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RoleRequirementAltinn1ElementField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As ReporteeElementStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaskStatusField As ProcessActivityType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        ''' <summary>
        ''' Handlers run synchronously inside the setter, after the new value is already stored, so
        ''' a handler that reads the property sees the new value.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The DataContractSerializer fills this during reads and consults it during writes.
        ''' Assigning a new object discards whatever unknown elements were captured, and unlike the
        ''' data properties this setter raises no PropertyChanged.
        ''' </summary>
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember is given no Name, Order or IsRequired. The XML element is therefore named
        ''' AllowDelete and a missing element is not an error. Members are written alphabetically,
        ''' which matches the declaration order in this class.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowDelete() As Boolean
            Get
                Return Me.AllowDeleteField
            End Get
            Set
                ' Boolean.Equals guards the store: assigning the value already held, such as False
                ' on a new instance, changes nothing and raises no event.
                If (Me.AllowDeleteField.Equals(value) <> true) Then
                    Me.AllowDeleteField = value
                    ' The literal must match the property name exactly. If the property is renamed
                    ' and the literal is not, bound listeners keep waiting on a name that no
                    ' longer fires.
                    Me.RaisePropertyChanged("AllowDelete")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowNewCopy() As Boolean
            Get
                Return Me.AllowNewCopyField
            End Get
            Set
                If (Me.AllowNewCopyField.Equals(value) <> true) Then
                    Me.AllowNewCopyField = value
                    Me.RaisePropertyChanged("AllowNewCopy")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Deserialization assigns through this setter, so the same change check and notification
        ''' also run when a message is read.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1ArchiveUnitId() As System.Nullable(Of Long)
            Get
                Return Me.Altinn1ArchiveUnitIdField
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal and Nothing against a value
                ' as unequal. Nothing to Nothing raises nothing, while 5 to Nothing or Nothing to
                ' 5 stores and raises.
                If (Me.Altinn1ArchiveUnitIdField.Equals(value) <> true) Then
                    Me.Altinn1ArchiveUnitIdField = value
                    Me.RaisePropertyChanged("Altinn1ArchiveUnitId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1FormCode() As System.Nullable(Of Integer)
            Get
                Return Me.Altinn1FormCodeField
            End Get
            Set
                ' With both sides holding a value, the underlying Integer values are compared, so
                ' 7 assigned over 7 is no change.
                If (Me.Altinn1FormCodeField.Equals(value) <> true) Then
                    Me.Altinn1FormCodeField = value
                    Me.RaisePropertyChanged("Altinn1FormCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1FormId() As System.Nullable(Of Integer)
            Get
                Return Me.Altinn1FormIdField
            End Get
            Set
                If (Me.Altinn1FormIdField.Equals(value) <> true) Then
                    Me.Altinn1FormIdField = value
                    Me.RaisePropertyChanged("Altinn1FormId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Long is used here, so identifiers beyond the Integer range fit without overflow.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1FormInstanceID() As System.Nullable(Of Long)
            Get
                Return Me.Altinn1FormInstanceIDField
            End Get
            Set
                If (Me.Altinn1FormInstanceIDField.Equals(value) <> true) Then
                    Me.Altinn1FormInstanceIDField = value
                    Me.RaisePropertyChanged("Altinn1FormInstanceID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1FormORNo() As System.Nullable(Of Long)
            Get
                Return Me.Altinn1FormORNoField
            End Get
            Set
                If (Me.Altinn1FormORNoField.Equals(value) <> true) Then
                    Me.Altinn1FormORNoField = value
                    Me.RaisePropertyChanged("Altinn1FormORNo")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A String property with no length or format rule: any text, empty or Nothing is stored as
        ''' given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1ParticipantID() As String
            Get
                Return Me.Altinn1ParticipantIDField
            End Get
            Set
                ' Strings are compared by reference, not by content. A different String instance
                ' holding the same text still counts as a change and raises the event, while the
                ' same instance, or Nothing over Nothing, does not.
                If (Object.ReferenceEquals(Me.Altinn1ParticipantIDField, value) <> true) Then
                    Me.Altinn1ParticipantIDField = value
                    Me.RaisePropertyChanged("Altinn1ParticipantID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1ReferenceType() As System.Nullable(Of Integer)
            Get
                Return Me.Altinn1ReferenceTypeField
            End Get
            Set
                ' Same nullable check: Nothing over Nothing and 3 over 3 are skipped, while any
                ' other pair stores and notifies.
                If (Me.Altinn1ReferenceTypeField.Equals(value) <> true) Then
                    Me.Altinn1ReferenceTypeField = value
                    Me.RaisePropertyChanged("Altinn1ReferenceType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1WorkflowProcessId() As System.Nullable(Of Long)
            Get
                Return Me.Altinn1WorkflowProcessIdField
            End Get
            Set
                If (Me.Altinn1WorkflowProcessIdField.Equals(value) <> true) Then
                    Me.Altinn1WorkflowProcessIdField = value
                    Me.RaisePropertyChanged("Altinn1WorkflowProcessId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ArchiveId() As System.Nullable(Of Integer)
            Get
                Return Me.ArchiveIdField
            End Get
            Set
                ' The value is Nullable(Of Integer), so an archive element absent from the message
                ' leaves Nothing rather than 0.
                If (Me.ArchiveIdField.Equals(value) <> true) Then
                    Me.ArchiveIdField = value
                    Me.RaisePropertyChanged("ArchiveId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ArchiveReference() As String
            Get
                Return Me.ArchiveReferenceField
            End Get
            Set
                ' An empty string and Nothing are different references, so switching between them
                ' counts as a change and notifies listeners.
                If (Object.ReferenceEquals(Me.ArchiveReferenceField, value) <> true) Then
                    Me.ArchiveReferenceField = value
                    Me.RaisePropertyChanged("ArchiveReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceStatus() As Altinn_CorrespondenceExternalBasic.CorrespondenceStatusType
            Get
                Return Me.CorrespondenceStatusField
            End Get
            Set
                ' Whether this counts as a change depends on how CorrespondenceStatusType
                ' implements Equals, which is defined outside this class.
                If (Me.CorrespondenceStatusField.Equals(value) <> true) Then
                    Me.CorrespondenceStatusField = value
                    Me.RaisePropertyChanged("CorrespondenceStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DueDate() As System.Nullable(Of Date)
            Get
                Return Me.DueDateField
            End Get
            Set
                ' Nullable(Of Date).Equals compares the underlying Date by ticks only. The same
                ' instant with a different Kind counts as no change, and the new Kind is not
                ' stored.
                If (Me.DueDateField.Equals(value) <> true) Then
                    Me.DueDateField = value
                    Me.RaisePropertyChanged("DueDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EndUserSystemID() As Integer
            Get
                Return Me.EndUserSystemIDField
            End Get
            Set
                ' A fresh instance holds 0, so assigning 0 raises no event, while assigning 12
                ' over 0 stores and notifies.
                If (Me.EndUserSystemIDField.Equals(value) <> true) Then
                    Me.EndUserSystemIDField = value
                    Me.RaisePropertyChanged("EndUserSystemID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExternalServiceCode() As String
            Get
                Return Me.ExternalServiceCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExternalServiceCodeField, value) <> true) Then
                    Me.ExternalServiceCodeField = value
                    Me.RaisePropertyChanged("ExternalServiceCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastChangeType() As LastChangeType
            Get
                Return Me.LastChangeTypeField
            End Get
            Set
                ' The comparison uses LastChangeType's own Equals, so the exact rule comes from
                ' that type's definition.
                If (Me.LastChangeTypeField.Equals(value) <> true) Then
                    Me.LastChangeTypeField = value
                    Me.RaisePropertyChanged("LastChangeType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastChangedBy() As String
            Get
                Return Me.LastChangedByField
            End Get
            Set
                ' Reference comparison again: a name rebuilt from the same characters is a new
                ' instance and will notify.
                If (Object.ReferenceEquals(Me.LastChangedByField, value) <> true) Then
                    Me.LastChangedByField = value
                    Me.RaisePropertyChanged("LastChangedBy")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastChangedByID() As Integer
            Get
                Return Me.LastChangedByIDField
            End Get
            Set
                If (Me.LastChangedByIDField.Equals(value) <> true) Then
                    Me.LastChangedByIDField = value
                    Me.RaisePropertyChanged("LastChangedByID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastChangedDate() As Date
            Get
                Return Me.LastChangedDateField
            End Get
            Set
                ' A fresh instance holds Date.MinValue, so assigning that value explicitly raises
                ' nothing, while any other Date stores and notifies.
                If (Me.LastChangedDateField.Equals(value) <> true) Then
                    Me.LastChangedDateField = value
                    Me.RaisePropertyChanged("LastChangedDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementId() As Integer
            Get
                Return Me.ReporteeElementIdField
            End Get
            Set
                ' Plain Integer: a message without this element leaves 0, and callers cannot tell
                ' a missing value from a real 0.
                If (Me.ReporteeElementIdField.Equals(value) <> true) Then
                    Me.ReporteeElementIdField = value
                    Me.RaisePropertyChanged("ReporteeElementId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementOwner() As Integer
            Get
                Return Me.ReporteeElementOwnerField
            End Get
            Set
                ' Integer Equals compares by value, so only a different number passes the guard.
                If (Me.ReporteeElementOwnerField.Equals(value) <> true) Then
                    Me.ReporteeElementOwnerField = value
                    Me.RaisePropertyChanged("ReporteeElementOwner")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementType() As ReporteeElementType
            Get
                Return Me.ReporteeElementTypeField
            End Get
            Set
                ' The property shares its name with its type ReporteeElementType, and the literal
                ' passed on still names the property.
                If (Me.ReporteeElementTypeField.Equals(value) <> true) Then
                    Me.ReporteeElementTypeField = value
                    Me.RaisePropertyChanged("ReporteeElementType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeName() As String
            Get
                Return Me.ReporteeNameField
            End Get
            Set
                ' As with the other strings, identical text in a separate instance still fires
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.ReporteeNameField, value) <> true) Then
                    Me.ReporteeNameField = value
                    Me.RaisePropertyChanged("ReporteeName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RoleRequirement() As RoleRequirement
            Get
                Return Me.RoleRequirementField
            End Get
            Set
                ' RoleRequirement's own Equals decides whether an assignment is a change.
                If (Me.RoleRequirementField.Equals(value) <> true) Then
                    Me.RoleRequirementField = value
                    Me.RaisePropertyChanged("RoleRequirement")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RoleRequirementAltinn1Element() As String
            Get
                Return Me.RoleRequirementAltinn1ElementField
            End Get
            Set
                ' Stored as plain text alongside RoleRequirement. Neither setter reads or updates
                ' the other, so keeping them consistent is up to the caller.
                If (Object.ReferenceEquals(Me.RoleRequirementAltinn1ElementField, value) <> true) Then
                    Me.RoleRequirementAltinn1ElementField = value
                    Me.RaisePropertyChanged("RoleRequirementAltinn1Element")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceOwner() As Integer
            Get
                Return Me.ServiceOwnerField
            End Get
            Set
                ' ServiceOwner is an Integer and ServiceOwnerCode a String. Each setter changes
                ' only its own field, so the two can disagree if only one is assigned.
                If (Me.ServiceOwnerField.Equals(value) <> true) Then
                    Me.ServiceOwnerField = value
                    Me.RaisePropertyChanged("ServiceOwner")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceOwnerCode() As String
            Get
                Return Me.ServiceOwnerCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceOwnerCodeField, value) <> true) Then
                    Me.ServiceOwnerCodeField = value
                    Me.RaisePropertyChanged("ServiceOwnerCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As ReporteeElementStatus
            Get
                Return Me.StatusField
            End Get
            Set
                ' ReporteeElementStatus's Equals decides the change here, and StatusName below is
                ' not updated when Status changes.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StatusName() As String
            Get
                Return Me.StatusNameField
            End Get
            Set
                ' Set independently of Status, so a caller changing one must assign the other
                ' itself.
                If (Object.ReferenceEquals(Me.StatusNameField, value) <> true) Then
                    Me.StatusNameField = value
                    Me.RaisePropertyChanged("StatusName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaskStatus() As ProcessActivityType
            Get
                Return Me.TaskStatusField
            End Get
            Set
                ' TaskStatus uses ProcessActivityType, and its Equals decides whether listeners
                ' are notified.
                If (Me.TaskStatusField.Equals(value) <> true) Then
                    Me.TaskStatusField = value
                    Me.RaisePropertyChanged("TaskStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Title() As String
            Get
                Return Me.TitleField
            End Get
            Set
                ' Last setter in alphabetical order, matching the serializer's default member
                ' order for this contract.
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class calls this helper. RaiseEvent does nothing when no handler is
        ''' attached, so the setters need no null check. It is Protected, so a derived class can
        ''' notify for values it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built for each call, and the sender is always this
            ' instance.
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Shares the contract namespace with ReporteeElementBE, so the two Name values must stay
    ''' distinct within it. It applies the same change-checked setter pattern to one item's id,
    ''' name, type, URL, icon type and validation status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormSetElementBE", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Class FormSetElementBE
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unmatched XML elements for re-emission, and like the other class it is excluded
        ''' from formatter-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Despite the name, the field is typed AttachmentType from
        ''' Altinn_CorrespondenceExternalBasic. On the wire the element is still called
        ''' IconFileName.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IconFileNameField As Altinn_CorrespondenceExternalBasic.AttachmentType
        
        ''' <summary>
        ''' Integer defaulting to 0, so a missing ItemID element and an explicit 0 look the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemNameField As String
        
        ''' <summary>
        ''' Typed ItemType, matching the property name, so change detection follows ItemType's
        ''' Equals.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemTypeField As ItemType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemURLField As String
        
        ''' <summary>
        ''' Holds a FormValidationStatusType that keeps the type's default until assigned.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidationStatusTypeField As FormValidationStatusType
        
        ''' <summary>
        ''' Listeners are called on the thread that runs the setter, after the field has been
        ''' updated.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Replacing this object drops any unknown elements captured on the last read, and it
        ''' raises no PropertyChanged.
        ''' </summary>
        Public Property ExtensionData() As Global.System.Runtime.Serialization.ExtensionDataObject Implements Global.System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IconFileName() As Altinn_CorrespondenceExternalBasic.AttachmentType
            Get
                Return Me.IconFileNameField
            End Get
            Set
                ' Whether an assignment counts as a change depends on AttachmentType's Equals,
                ' which is defined outside this class.
                If (Me.IconFileNameField.Equals(value) <> true) Then
                    Me.IconFileNameField = value
                    Me.RaisePropertyChanged("IconFileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemID() As Integer
            Get
                Return Me.ItemIDField
            End Get
            Set
                ' An Integer compared by value: 4 over 4 is skipped, 4 over 0 stores and notifies.
                If (Me.ItemIDField.Equals(value) <> true) Then
                    Me.ItemIDField = value
                    Me.RaisePropertyChanged("ItemID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemName() As String
            Get
                Return Me.ItemNameField
            End Get
            Set
                ' Reference comparison means equal text from a different source, such as a freshly
                ' read message, still raises the event.
                If (Object.ReferenceEquals(Me.ItemNameField, value) <> true) Then
                    Me.ItemNameField = value
                    Me.RaisePropertyChanged("ItemName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemType() As ItemType
            Get
                Return Me.ItemTypeField
            End Get
            Set
                ' ItemType's own Equals decides whether an assignment counts as a change.
                If (Me.ItemTypeField.Equals(value) <> true) Then
                    Me.ItemTypeField = value
                    Me.RaisePropertyChanged("ItemType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemURL() As String
            Get
                Return Me.ItemURLField
            End Get
            Set
                ' Kept as a String with no parsing, so any text, empty or Nothing passes through
                ' unchanged.
                If (Object.ReferenceEquals(Me.ItemURLField, value) <> true) Then
                    Me.ItemURLField = value
                    Me.RaisePropertyChanged("ItemURL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValidationStatusType() As FormValidationStatusType
            Get
                Return Me.ValidationStatusTypeField
            End Get
            Set
                ' The event fires only when FormValidationStatusType's Equals reports a difference
                ' from the stored value.
                If (Me.ValidationStatusTypeField.Equals(value) <> true) Then
                    Me.ValidationStatusTypeField = value
                    Me.RaisePropertyChanged("ValidationStatusType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same helper as in ReporteeElementBE. A call with no subscribers is a no-op, and each
        ''' call carries the property name given by the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
