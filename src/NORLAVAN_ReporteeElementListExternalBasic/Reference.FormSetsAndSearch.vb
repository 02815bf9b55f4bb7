' Defines the message types a service client sends and receives as XML: one class for a form set
' element, two classes for the values of a search request, and four list types that wrap elements
' into named collections. Each class keeps one private field per value and exposes it through a
' property marked as a data member. Each setter stores the value and raises PropertyChanged only
' when the new value differs from the stored one. Unknown XML elements from a newer contract are
' kept in ExtensionData, so a received object can be sent back without losing them. The classes do
' not depend on each other, except that the list types hold element classes.
Namespace NORLAVAN_ReporteeElementListExternalBasic
    
    ''' <summary>
    ''' The Name and Namespace in the DataContract attribute, not the class name, decide the XML
    ''' element name. Renaming the class leaves the wire format unchanged, but editing Name or
    ''' Namespace breaks matching with the service. Members without an explicit Order are written
    ''' alphabetically by member name, so renaming a property can also reorder the XML.
    ''' DebuggerStepThrough makes the debugger step over these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormSetElementBEV2", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10"),  _
     System.SerializableAttribute()>  _
    Public Class FormSetElementBEV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds XML elements the data contract serializer read but could not map to a member.
        ''' NonSerialized keeps it out of SerializableAttribute-based formatting, so only the data
        ''' contract path round-trips those unknown elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets SerializableAttribute-based deserialization accept a stream that
        ''' lacks this field, leaving it at its default of 0 instead of failing. Every field of this
        ''' class except extensionDataField is marked the same way.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedByUserIDField As Integer
        
        ''' <summary>
        ''' Date is a value type, so when the element is absent this field stays at Date.MinValue
        ''' rather than Nothing. A receiver cannot tell an omitted date from a real MinValue.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedDateTimeField As Date
        
        ''' <summary>
        ''' This field's type and IconFileNameField's type come from the
        ''' Altinn_CorrespondenceExternalBasic namespace, so that contract set must be present for
        ''' this class to compile.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DestinationTypeField As Altinn_CorrespondenceExternalBasic.UserTypeRestriction
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IconFileNameField As Altinn_CorrespondenceExternalBasic.AttachmentType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAddedAfterFormFillinField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsAssociatedToFormSetField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsSigningMandatoryField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemIDField As Integer
        
        ''' <summary>
        ''' String fields default to Nothing when their element is absent, so readers of ItemName
        ''' and ItemURL must allow for Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemTypeField As ItemType1
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ItemURLField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidationStatusTypeField As FormValidationStatusTypeExternalV2
        
        ''' <summary>
        ''' Raised through RaisePropertyChanged after a setter stores a changed value. The name
        ''' passed must match the property exactly, or data binding refreshes nothing.
        ''' </summary>
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Read and written by the data contract serializer. The setter stores any value without
        ''' comparing or raising PropertyChanged. The SuppressMessage attribute silences the
        ''' uncalled-private-code analysis rule for this member.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataMember with no arguments uses the property name as the element name and leaves
        ''' IsRequired False. An absent element is accepted, and the field keeps its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedByUserID() As Integer
            Get
                Return Me.CreatedByUserIDField
            End Get
            Set
                ' Integer Equals compares values. Assigning 5 over a stored 5 skips both the store
                ' and the event; assigning 6 stores it and raises PropertyChanged once.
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
                ' Date Equals compares ticks and ignores Kind. Assigning the same instant with a
                ' different Kind raises no event and leaves the previously stored Kind in place.
                If (Me.CreatedDateTimeField.Equals(value) <> true) Then
                    Me.CreatedDateTimeField = value
                    Me.RaisePropertyChanged("CreatedDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DestinationType() As Altinn_CorrespondenceExternalBasic.UserTypeRestriction
            Get
                Return Me.DestinationTypeField
            End Get
            Set
                ' The comparison uses Equals of the type from the other namespace, so a value
                ' equal to the current one leaves the field and subscribers untouched.
                If (Me.DestinationTypeField.Equals(value) <> true) Then
                    Me.DestinationTypeField = value
                    Me.RaisePropertyChanged("DestinationType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IconFileName() As Altinn_CorrespondenceExternalBasic.AttachmentType
            Get
                Return Me.IconFileNameField
            End Get
            Set
                If (Me.IconFileNameField.Equals(value) <> true) Then
                    Me.IconFileNameField = value
                    Me.RaisePropertyChanged("IconFileName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsAddedAfterFormFillin() As Boolean
            Get
                Return Me.IsAddedAfterFormFillinField
            End Get
            Set
                ' For a Boolean only a flip between True and False passes this test. Assigning
                ' True three times in a row raises at most one event.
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
        Public Property IsSigningMandatory() As Boolean
            Get
                Return Me.IsSigningMandatoryField
            End Get
            Set
                If (Me.IsSigningMandatoryField.Equals(value) <> true) Then
                    Me.IsSigningMandatoryField = value
                    Me.RaisePropertyChanged("IsSigningMandatory")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemID() As Integer
            Get
                Return Me.ItemIDField
            End Get
            Set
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
                ' ReferenceEquals compares string instances, not text. Assigning Nothing over
                ' Nothing is ignored. A separately built string with the same characters, for
                ' example a new 'Form' over an existing 'Form', counts as a change and raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.ItemNameField, value) <> true) Then
                    Me.ItemNameField = value
                    Me.RaisePropertyChanged("ItemName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ItemType() As ItemType1
            Get
                Return Me.ItemTypeField
            End Get
            Set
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
                ' Identical string literals in one assembly share one interned instance, so
                ' reassigning the same literal raises nothing. Text read from input is a new
                ' instance and raises the event even when the characters match.
                If (Object.ReferenceEquals(Me.ItemURLField, value) <> true) Then
                    Me.ItemURLField = value
                    Me.RaisePropertyChanged("ItemURL")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValidationStatusType() As FormValidationStatusTypeExternalV2
            Get
                Return Me.ValidationStatusTypeField
            End Get
            Set
                ' Same Equals rule as the other value-typed setters: only a differing
                ' ValidationStatusType value is stored and announced.
                If (Me.ValidationStatusTypeField.Equals(value) <> true) Then
                    Me.ValidationStatusTypeField = value
                    Me.RaisePropertyChanged("ValidationStatusType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class calls this helper after storing its field, so handlers always
        ''' see the new value when they read the property. It is Protected, so a derived class can
        ''' announce its own properties the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds the values of one search request. FromDate, Reportee and ToDate are required on the
    ''' wire; all other members are optional. Its contract namespace differs from that of
    ''' FormSetElementBEV2, so its XML is qualified separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalSearchBE", [Namespace]:="http://schemas.altinn.no/services/Archive/ReporteeArchive/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalSearchBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveReferenceField As String
        
        ''' <summary>
        ''' FromDateField, ReporteeField and ToDateField carry no OptionalField mark, matching their
        ''' IsRequired data members. SerializableAttribute-based deserialization therefore expects
        ''' them present in the stream.
        ''' </summary>
        Private FromDateField As System.Nullable(Of Date)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RecievedMessagesField As Boolean
        
        Private ReporteeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SearchNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SearchStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentAndArchivedField As Boolean
        
        ''' <summary>
        ''' When the element is absent, this array field stays Nothing rather than becoming an empty
        ''' array. Code that loops over ServiceCodeList must check for Nothing first.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceCodeListField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToBeProcessedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToBeProcessedByOthersField As Boolean
        
        Private ToDateField As System.Nullable(Of Date)
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Assigning Nothing here discards unknown elements kept from an earlier read, so they are
        ''' not written on the next send.
        ''' </summary>
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ArchiveReference() As String
            Get
                Return Me.ArchiveReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ArchiveReferenceField, value) <> true) Then
                    Me.ArchiveReferenceField = value
                    Me.RaisePropertyChanged("ArchiveReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With IsRequired, deserialization throws when the element is missing. A Nothing value is
        ''' still written, as a nil element, so Nothing passes on send while an omitted element
        ''' fails on receive.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FromDate() As System.Nullable(Of Date)
            Get
                Return Me.FromDateField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and Nothing versus any date
                ' as different. Clearing a set date raises the event; clearing an already empty
                ' one does not.
                If (Me.FromDateField.Equals(value) <> true) Then
                    Me.FromDateField = value
                    Me.RaisePropertyChanged("FromDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RecievedMessages() As Boolean
            Get
                Return Me.RecievedMessagesField
            End Get
            Set
                If (Me.RecievedMessagesField.Equals(value) <> true) Then
                    Me.RecievedMessagesField = value
                    Me.RaisePropertyChanged("RecievedMessages")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required like the dates. A Nothing reportee is still emitted as a nil element, so the
        ''' requirement checks that the element is present, not what it contains.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Reportee() As String
            Get
                Return Me.ReporteeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReporteeField, value) <> true) Then
                    Me.ReporteeField = value
                    Me.RaisePropertyChanged("Reportee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SearchName() As String
            Get
                Return Me.SearchNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SearchNameField, value) <> true) Then
                    Me.SearchNameField = value
                    Me.RaisePropertyChanged("SearchName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SearchString() As String
            Get
                Return Me.SearchStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SearchStringField, value) <> true) Then
                    Me.SearchStringField = value
                    Me.RaisePropertyChanged("SearchString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentAndArchived() As Boolean
            Get
                Return Me.SentAndArchivedField
            End Get
            Set
                If (Me.SentAndArchivedField.Equals(value) <> true) Then
                    Me.SentAndArchivedField = value
                    Me.RaisePropertyChanged("SentAndArchived")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceCodeList() As String()
            Get
                Return Me.ServiceCodeListField
            End Get
            Set
                ' ReferenceEquals on an array compares instances only. Editing elements of the
                ' current array, or reassigning that same edited array, raises no PropertyChanged.
                ' Assigning a new array with identical contents does raise it.
                If (Object.ReferenceEquals(Me.ServiceCodeListField, value) <> true) Then
                    Me.ServiceCodeListField = value
                    Me.RaisePropertyChanged("ServiceCodeList")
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
        Public Property ToBeProcessed() As Boolean
            Get
                Return Me.ToBeProcessedField
            End Get
            Set
                If (Me.ToBeProcessedField.Equals(value) <> true) Then
                    Me.ToBeProcessedField = value
                    Me.RaisePropertyChanged("ToBeProcessed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToBeProcessedByOthers() As Boolean
            Get
                Return Me.ToBeProcessedByOthersField
            End Get
            Set
                If (Me.ToBeProcessedByOthersField.Equals(value) <> true) Then
                    Me.ToBeProcessedByOthersField = value
                    Me.RaisePropertyChanged("ToBeProcessedByOthers")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' No code here relates ToDate to FromDate. Both may be Nothing, or in either order, and
        ''' are sent as given.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ToDate() As System.Nullable(Of Date)
            Get
                Return Me.ToDateField
            End Get
            Set
                If (Me.ToDateField.Equals(value) <> true) Then
                    Me.ToDateField = value
                    Me.RaisePropertyChanged("ToDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own copy of this helper and event, since the classes share no
        ''' base type beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Uses the same contract namespace as ExternalSearchBE under a different contract name. It
    ''' lacks RecievedMessages and adds CaseID, CollectionPages and EDialogue, so XML for one type
    ''' does not deserialize as the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ExternalSearchBEV2", [Namespace]:="http://schemas.altinn.no/services/Archive/ReporteeArchive/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ExternalSearchBEV2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ArchiveReferenceField As String
        
        ''' <summary>
        ''' Defaults to 0 when the element is absent, so an omitted CaseID and an explicit 0 look
        ''' the same after deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CaseIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CollectionPagesField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EDialogueField As Boolean
        
        ''' <summary>
        ''' Not marked OptionalField, like ReporteeField and ToDateField below, because the matching
        ''' data members are IsRequired.
        ''' </summary>
        Private FromDateField As System.Nullable(Of Date)
        
        Private ReporteeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SearchNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SearchStringField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentAndArchivedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceCodeListField() As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOwnerCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToBeProcessedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ToBeProcessedByOthersField As Boolean
        
        Private ToDateField As System.Nullable(Of Date)
        
        Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Same as in the other classes: stored without comparison and without raising
                ' PropertyChanged.
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ArchiveReference() As String
            Get
                Return Me.ArchiveReferenceField
            End Get
            Set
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
                ' Integer comparison by value. Setting CaseID to its current number is ignored;
                ' any other number is stored and announced.
                If (Me.CaseIDField.Equals(value) <> true) Then
                    Me.CaseIDField = value
                    Me.RaisePropertyChanged("CaseID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CollectionPages() As Boolean
            Get
                Return Me.CollectionPagesField
            End Get
            Set
                If (Me.CollectionPagesField.Equals(value) <> true) Then
                    Me.CollectionPagesField = value
                    Me.RaisePropertyChanged("CollectionPages")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property EDialogue() As Boolean
            Get
                Return Me.EDialogueField
            End Get
            Set
                If (Me.EDialogueField.Equals(value) <> true) Then
                    Me.EDialogueField = value
                    Me.RaisePropertyChanged("EDialogue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired applies here as in ExternalSearchBE. Deserialization throws when the element
        ''' is missing, while a Nothing value is written as nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FromDate() As System.Nullable(Of Date)
            Get
                Return Me.FromDateField
            End Get
            Set
                If (Me.FromDateField.Equals(value) <> true) Then
                    Me.FromDateField = value
                    Me.RaisePropertyChanged("FromDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Reportee() As String
            Get
                Return Me.ReporteeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReporteeField, value) <> true) Then
                    Me.ReporteeField = value
                    Me.RaisePropertyChanged("Reportee")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SearchName() As String
            Get
                Return Me.SearchNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SearchNameField, value) <> true) Then
                    Me.SearchNameField = value
                    Me.RaisePropertyChanged("SearchName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SearchString() As String
            Get
                Return Me.SearchStringField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SearchStringField, value) <> true) Then
                    Me.SearchStringField = value
                    Me.RaisePropertyChanged("SearchString")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentAndArchived() As Boolean
            Get
                Return Me.SentAndArchivedField
            End Get
            Set
                If (Me.SentAndArchivedField.Equals(value) <> true) Then
                    Me.SentAndArchivedField = value
                    Me.RaisePropertyChanged("SentAndArchived")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceCodeList() As String()
            Get
                Return Me.ServiceCodeListField
            End Get
            Set
                ' Array instance comparison again: in-place edits to ServiceCodeList go
                ' unannounced, so replace the array to notify listeners.
                If (Object.ReferenceEquals(Me.ServiceCodeListField, value) <> true) Then
                    Me.ServiceCodeListField = value
                    Me.RaisePropertyChanged("ServiceCodeList")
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
        Public Property ToBeProcessed() As Boolean
            Get
                Return Me.ToBeProcessedField
            End Get
            Set
                If (Me.ToBeProcessedField.Equals(value) <> true) Then
                    Me.ToBeProcessedField = value
                    Me.RaisePropertyChanged("ToBeProcessed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ToBeProcessedByOthers() As Boolean
            Get
                Return Me.ToBeProcessedByOthersField
            End Get
            Set
                If (Me.ToBeProcessedByOthersField.Equals(value) <> true) Then
                    Me.ToBeProcessedByOthersField = value
                    Me.RaisePropertyChanged("ToBeProcessedByOthers")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ToDate() As System.Nullable(Of Date)
            Get
                Return Me.ToDateField
            End Get
            Set
                If (Me.ToDateField.Equals(value) <> true) Then
                    Me.ToDateField = value
                    Me.RaisePropertyChanged("ToDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raises the event for the named property of this instance only. Each setter in this class
        ''' calls it after assigning its field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inherits List, so code uses it as an ordinary generic list. CollectionDataContract makes the
    ''' serializer write a wrapper element named by Name with one child per item named by ItemName,
    ''' in list order. The wire name comes from the Name argument exactly as written, not from the
    ''' class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ReporteeElementBEV2Lis", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10", ItemName:="ReporteeElementBEV2"),  _
     System.SerializableAttribute()>  _
    Public Class ReporteeElementBEV2List
        Inherits System.Collections.Generic.List(Of ReporteeElementBEV2)
    End Class
    
    ''' <summary>
    ''' Uses a different contract namespace than FormSetElementExternalBEV2List, so the two produce
    ''' differently qualified XML even though their names are alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="FormSetElementBEList", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", ItemName:="FormSetElementBE"),  _
     System.SerializableAttribute()>  _
    Public Class FormSetElementBEList
        Inherits System.Collections.Generic.List(Of FormSetElementBE)
    End Class
    
    ''' <summary>
    ''' Holds FormSetElementBEV2 items. Each item is written as a FormSetElementBEV2 element
    ''' carrying that class's data members, including any preserved extension data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="FormSetElementExternalBEV2List", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2010/10", ItemName:="FormSetElementBEV2"),  _
     System.SerializableAttribute()>  _
    Public Class FormSetElementExternalBEV2List
        Inherits System.Collections.Generic.List(Of FormSetElementBEV2)
    End Class
    
    ''' <summary>
    ''' Adds no members of its own, so ordering, duplicates and growth follow List rules. Only the
    ''' collection attribute shapes its XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ReporteeElementBEList", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10", ItemName:="ReporteeElementBE"),  _
     System.SerializableAttribute()>  _
    Public Class ReporteeElementBEList
        Inherits System.Collections.Generic.List(Of ReporteeElementBE)
    End Class

End Namespace
