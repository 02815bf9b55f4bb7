' Defines a serializable record for one reportee element. The DataContractSerializer exchanges it
' as XML under the contract name and namespace set in the class attributes, and runtime formatters
' that honour SerializableAttribute can also use it. Every value sits in a private backing field
' behind a DataMember property; each setter compares the incoming value with the stored one and,
' only when they differ, stores it and then calls RaisePropertyChanged with the property's own
' name. RaisePropertyChanged raises the INotifyPropertyChanged event, so bound views and other
' listeners hear about real changes after the field already holds the new value. ExtensionData
' holds XML elements this contract does not declare, so a read, modify and write cycle keeps them.
' No setter reads or updates another member, so properties can be assigned in any order, and
' related values are never kept in step automatically.
Namespace NORLAVAN_ReporteeElementListExternalBasic
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReporteeElementBEV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ReporteeElementBEV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized, so a runtime formatter skips it and a copy made that way comes
        ''' back with ExtensionData set to Nothing. Within this type, the only access to it is the
        ''' ExtensionData property, which the DataContractSerializer uses to store and replay
        ''' unknown elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a runtime formatter read an older stream that lacks this field
        ''' without throwing; the field then keeps its default, here False. Every field below
        ''' carries the same attribute for the same reason.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowDeleteField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AllowNewCopyField As Boolean
        
        ''' <summary>
        ''' Nullable, so an absent element stays Nothing and can be told apart from a real 0. Plain
        ''' Integer fields further down, such as CaseIDField, read as 0 both when sent as 0 and when
        ''' omitted.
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
        
        ''' <summary>
        ''' String fields start as Nothing, and an element missing from the message leaves them
        ''' Nothing, so readers must not assume a non-Nothing value.
        ''' </summary>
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
        ''' IsRequired is not set on the matching DataMember, so a message without CaseID
        ''' deserializes without error and leaves this at 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaseIDField As Integer
        
        ''' <summary>
        ''' The setter compares this with Equals, as it does for numbers and dates, rather than by
        ''' reference as it does for strings.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CorrespondenceStatusField As CorrespondenceStatusTypeV2
        
        ''' <summary>
        ''' Nothing when no value was received; compare LastChangedDateField, which is a plain Date
        ''' and falls back to Date.MinValue instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DueDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Like the other plain Integer fields, this starts at 0 in a new object, so a first
        ''' assignment of 0 matches the default and raises no event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalServiceCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsCaseArchivedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsMatchedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangeTypeField As LastChangeTypeV2
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangedByField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangedByIDField As Integer
        
        ''' <summary>
        ''' Plain Date: an omitted element leaves Date.MinValue here, which callers cannot
        ''' distinguish from a value actually sent as that minimum.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastChangedDateField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NoticeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParentCaseNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementOwnerField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementTypeField As ReporteeElementTypeV2
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RoleRequirementField As RoleRequirementV2
        
        ''' <summary>
        ''' Held apart from RoleRequirementField; changing either property raises only its own
        ''' notification and leaves the other untouched.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RoleRequirementAltinn1ElementField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SEReporteeElementIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceEditionVersionField As Integer
        
        ''' <summary>
        ''' ServiceOwnerField, ServiceOwnerCodeField and ServiceOwnerDescriptionField are stored and
        ''' announced independently; no setter derives one from another, so a caller changing the
        ''' owner must update each of them itself.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerDescriptionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As ReporteeElementStatus
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TaskStatusField As ProcessActivityTypeV2
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TitleField As String
        
        ''' <summary>
        ''' Browsable(false) hides this property from designers and property grids. Unlike the data
        ''' properties below, its setter assigns directly, with no comparison, so replacing the
        ''' extension data raises no PropertyChanged event.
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
        ''' No Name or Order is set on the attribute, so the XML element takes the property's name
        ''' and the serializer emits data members in alphabetical order by name. It reads and writes
        ''' through this getter and setter, so incoming values pass through the same
        ''' compare-and-notify path as caller assignments.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AllowDelete() As Boolean
            Get
                Return Me.AllowDeleteField
            End Get
            Set
                ' Example: with the field False, assigning False makes Equals return True, so the
                ' block is skipped and nothing is raised; assigning True stores it and raises one
                ' event named AllowDelete. Repeated equal assignments therefore never flood
                ' listeners.
                If (Me.AllowDeleteField.Equals(value) <> true) Then
                    Me.AllowDeleteField = value
                    ' Raised after the field is written, so a handler that reads AllowDelete sees
                    ' the new value.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1ArchiveUnitId() As System.Nullable(Of Long)
            Get
                Return Me.Altinn1ArchiveUnitIdField
            End Get
            Set
                ' Nullable(Of Long).Equals treats two Nothing values as equal and Nothing versus a
                ' value as different. Going from Nothing to 5 raises the event, 5 to 5 and Nothing
                ' to Nothing stay silent, and 5 back to Nothing raises it again.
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Altinn1ParticipantID() As String
            Get
                Return Me.Altinn1ParticipantIDField
            End Get
            Set
                ' ReferenceEquals compares object identity, not text. A separately built string
                ' with the same characters as the stored one counts as a change, is stored and
                ' raises the event. Re-assigning the very instance returned by the getter, or
                ' Nothing over Nothing, raises nothing.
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
                ' Because identity decides, listeners on ArchiveReference may receive an event
                ' whose new value reads the same as the old one, so handlers should not assume the
                ' text differs.
                If (Object.ReferenceEquals(Me.ArchiveReferenceField, value) <> true) Then
                    Me.ArchiveReferenceField = value
                    Me.RaisePropertyChanged("ArchiveReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CaseID() As Integer
            Get
                Return Me.CaseIDField
            End Get
            Set
                ' Integer.Equals compares numeric values: going from 0 to 42 stores the value and
                ' raises CaseID, while 42 to 42 does nothing.
                If (Me.CaseIDField.Equals(value) <> true) Then
                    Me.CaseIDField = value
                    Me.RaisePropertyChanged("CaseID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CorrespondenceStatus() As CorrespondenceStatusTypeV2
            Get
                Return Me.CorrespondenceStatusField
            End Get
            Set
                ' Equals is called on the stored value, so whatever equality
                ' CorrespondenceStatusTypeV2 defines decides whether the assignment is stored and
                ' announced.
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
                ' Two Date values compare equal when their ticks match, regardless of
                ' DateTimeKind. A DueDate that differs only in Kind therefore passes as equal and
                ' is neither stored nor announced; Nothing versus any date counts as a change.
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
        Public Property IsCaseArchived() As Boolean
            Get
                Return Me.IsCaseArchivedField
            End Get
            Set
                ' Nothing here couples IsCaseArchived to CaseID or IsMatched; each assignment
                ' touches only this one field.
                If (Me.IsCaseArchivedField.Equals(value) <> true) Then
                    Me.IsCaseArchivedField = value
                    Me.RaisePropertyChanged("IsCaseArchived")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsMatched() As Boolean
            Get
                Return Me.IsMatchedField
            End Get
            Set
                If (Me.IsMatchedField.Equals(value) <> true) Then
                    Me.IsMatchedField = value
                    Me.RaisePropertyChanged("IsMatched")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastChangeType() As LastChangeTypeV2
            Get
                Return Me.LastChangeTypeField
            End Get
            Set
                ' LastChangeType, LastChangedBy, LastChangedByID and LastChangedDate are separate
                ' properties. Updating one raises one event and leaves the others as they were, so
                ' a caller recording a change must set each one it needs.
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
                ' Equality here also ignores DateTimeKind: assigning the same tick count tagged
                ' with another Kind keeps the old value along with its old Kind.
                If (Me.LastChangedDateField.Equals(value) <> true) Then
                    Me.LastChangedDateField = value
                    Me.RaisePropertyChanged("LastChangedDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Notice() As String
            Get
                Return Me.NoticeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NoticeField, value) <> true) Then
                    Me.NoticeField = value
                    Me.RaisePropertyChanged("Notice")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ParentCaseName() As String
            Get
                Return Me.ParentCaseNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ParentCaseNameField, value) <> true) Then
                    Me.ParentCaseNameField = value
                    Me.RaisePropertyChanged("ParentCaseName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementId() As Integer
            Get
                Return Me.ReporteeElementIdField
            End Get
            Set
                ' ReporteeElementId, SEReporteeElementID and ReporteeElementOwner are independent
                ' Integers; none of them is derived from another inside this type.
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
                If (Me.ReporteeElementOwnerField.Equals(value) <> true) Then
                    Me.ReporteeElementOwnerField = value
                    Me.RaisePropertyChanged("ReporteeElementOwner")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementType() As ReporteeElementTypeV2
            Get
                Return Me.ReporteeElementTypeField
            End Get
            Set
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
                If (Object.ReferenceEquals(Me.ReporteeNameField, value) <> true) Then
                    Me.ReporteeNameField = value
                    Me.RaisePropertyChanged("ReporteeName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RoleRequirement() As RoleRequirementV2
            Get
                Return Me.RoleRequirementField
            End Get
            Set
                ' As with the other non-string members, Equals on the stored RoleRequirementV2
                ' value decides. The string RoleRequirementAltinn1Element beside it uses identity
                ' instead.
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
                If (Object.ReferenceEquals(Me.RoleRequirementAltinn1ElementField, value) <> true) Then
                    Me.RoleRequirementAltinn1ElementField = value
                    Me.RaisePropertyChanged("RoleRequirementAltinn1Element")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SEReporteeElementID() As Integer
            Get
                Return Me.SEReporteeElementIDField
            End Get
            Set
                If (Me.SEReporteeElementIDField.Equals(value) <> true) Then
                    Me.SEReporteeElementIDField = value
                    Me.RaisePropertyChanged("SEReporteeElementID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceEditionVersion() As Integer
            Get
                Return Me.ServiceEditionVersionField
            End Get
            Set
                If (Me.ServiceEditionVersionField.Equals(value) <> true) Then
                    Me.ServiceEditionVersionField = value
                    Me.RaisePropertyChanged("ServiceEditionVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceOwner() As Integer
            Get
                Return Me.ServiceOwnerField
            End Get
            Set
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
        Public Property ServiceOwnerDescription() As String
            Get
                Return Me.ServiceOwnerDescriptionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceOwnerDescriptionField, value) <> true) Then
                    Me.ServiceOwnerDescriptionField = value
                    Me.RaisePropertyChanged("ServiceOwnerDescription")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As ReporteeElementStatus
            Get
                Return Me.StatusField
            End Get
            Set
                ' Changing Status raises only a Status event; listeners that display StatusName
                ' get no notice unless StatusName is assigned as well, because no code here keeps
                ' the two in agreement.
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
                If (Object.ReferenceEquals(Me.StatusNameField, value) <> true) Then
                    Me.StatusNameField = value
                    Me.RaisePropertyChanged("StatusName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TaskStatus() As ProcessActivityTypeV2
            Get
                Return Me.TaskStatusField
            End Get
            Set
                ' TaskStatus is compared with Equals like Status, but the two are independent, so
                ' TaskStatus can change while Status stays the same and vice versa.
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
                If (Object.ReferenceEquals(Me.TitleField, value) <> true) Then
                    Me.TitleField = value
                    ' The literal must match the property name exactly, because listeners and data
                    ' binding match events by that string. Renaming Title without changing the
                    ' literal would silently stop their updates; the same holds for every setter
                    ' above.
                    Me.RaisePropertyChanged("Title")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as the implementation of the interface event, so code holding the object only
        ''' as INotifyPropertyChanged can attach handlers; a new object has none until callers
        ''' subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived types can reuse it. Each call builds fresh
        ''' PropertyChangedEventArgs with the given name and passes Me as sender. It fires
        ''' unconditionally, because the compare-before-raise check lives in each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
            ' Handlers run synchronously on the thread that ran the setter, and an exception from
            ' one propagates out of that setter after its field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
