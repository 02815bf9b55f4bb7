' Defines four serializable data contracts: a prefill task holding identifiers, validity dates,
' references and four list-typed members, plus separate attachment, form and identity-field
' records. Each class keeps its values in private backing fields and exposes them through
' properties. The data-contract serializer reads and writes those properties under the element
' names and XML namespace set in the class attributes. Every setter except ExtensionData compares
' the incoming value with the stored one and, only when they differ, stores it and calls that
' class's RaisePropertyChanged with the property's name. ExtensionData keeps XML elements the
' contract does not know, so they survive a read-then-write round trip.
Option Strict On
Option Explicit On


Namespace NORLAVAN_GetPrefillDataBasicV2
    
    ''' <summary>
    ''' The XML name and namespace come from DataContractAttribute, not from the VB class or
    ''' namespace. Renaming the class therefore leaves the wire format unchanged, while editing Name
    ''' or Namespace changes the XML that peers must match. SerializableAttribute also lets
    ''' formatter-based serialization copy the type field by field. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillFormTask", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillFormTask
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs ExtensionData and starts as Nothing until a data-contract deserializer fills it
        ''' with unknown elements. NonSerialized keeps formatter-based serialization from trying to
        ''' copy it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The backing fields are declared in ordinal alphabetical order. This matches the order in
        ''' which the data-contract serializer writes members that have no explicit Order. For
        ''' example, PreFillIdentityFields comes before PrefillNotifications because uppercase F
        ''' (70) sorts before lowercase f (102).
        ''' </summary>
        Private ExternalServiceCodeField As String
        
        Private ExternalServiceEditionCodeField As Integer
        
        Private ExternalShipmentReferenceField As String
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this field
        ''' and leave it at its default, Nothing here. A stream missing a field without this
        ''' attribute fails instead.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentityFieldHashCodeField As String
        
        ''' <summary>
        ''' When absent, this stays Guid.Empty. The setter treats that as an ordinary value, so
        ''' assigning Guid.Empty to a fresh object raises no event.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LargeInboundReferenceField As System.Guid
        
        ''' <summary>
        ''' These four fields hold types from another namespace. Their setters compare by reference,
        ''' so changing contents inside the same instance raises no PropertyChanged from this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillAttachmentsField As Altinn_GetPrefillDataBasicV2.PrefillAttachmentBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormsField As Altinn_GetPrefillDataBasicV2.PrefillFormBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillIdentityFieldsField As Altinn_GetPrefillDataBasicV2.PreFillIdentityFieldBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrefillNotificationsField As Altinn_GetPrefillDataBasicV2.NotificationBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiversReferenceField As String
        
        Private ReporteeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String
        
        Private ServiceOwnerCodeField As String
        
        ''' <summary>
        ''' Neither date is checked against the other, so a ValidToDate earlier than ValidFromDate
        ''' is stored and serialized as given. An unset date keeps Date's default, MinValue.
        ''' </summary>
        Private ValidFromDateField As Date
        
        Private ValidToDateField As Date
        
        ''' <summary>
        ''' Hidden from property grids and designers. Its setter stores the value without raising
        ''' PropertyChanged, so bound listeners never hear when the extension data is replaced.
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
        ''' With IsRequired, the data-contract serializer rejects incoming XML that lacks this
        ''' element by throwing a SerializationException. Members without IsRequired may be missing
        ''' and keep their defaults. Only the element's presence is enforced; its text is not
        ''' checked.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceCode() As String
            Get
                Return Me.ExternalServiceCodeField
            End Get
            Set
                ' Strings are compared by reference, not by text. A different String instance with
                ' the same characters is still stored and raises PropertyChanged. Assigning the
                ' identical instance, or Nothing over Nothing, does nothing.
                If (Object.ReferenceEquals(Me.ExternalServiceCodeField, value) <> true) Then
                    Me.ExternalServiceCodeField = value
                    Me.RaisePropertyChanged("ExternalServiceCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceEditionCode() As Integer
            Get
                Return Me.ExternalServiceEditionCodeField
            End Get
            Set
                ' Integers are compared by value. Changing 0 to 3 stores 3 and raises
                ' "ExternalServiceEditionCode"; assigning 3 again finds Equals true and skips both
                ' steps.
                If (Me.ExternalServiceEditionCodeField.Equals(value) <> true) Then
                    Me.ExternalServiceEditionCodeField = value
                    Me.RaisePropertyChanged("ExternalServiceEditionCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalShipmentReference() As String
            Get
                Return Me.ExternalShipmentReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExternalShipmentReferenceField, value) <> true) Then
                    Me.ExternalShipmentReferenceField = value
                    Me.RaisePropertyChanged("ExternalShipmentReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Optional in the contract, so a message without this element deserializes with Nothing
        ''' here.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IdentityFieldHashCode() As String
            Get
                Return Me.IdentityFieldHashCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IdentityFieldHashCodeField, value) <> true) Then
                    Me.IdentityFieldHashCodeField = value
                    Me.RaisePropertyChanged("IdentityFieldHashCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LargeInboundReference() As System.Guid
            Get
                Return Me.LargeInboundReferenceField
            End Get
            Set
                ' Guid.Equals compares the 128-bit value, so assigning a new Guid parsed from the
                ' same text raises no event.
                If (Me.LargeInboundReferenceField.Equals(value) <> true) Then
                    Me.LargeInboundReferenceField = value
                    Me.RaisePropertyChanged("LargeInboundReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillAttachments() As Altinn_GetPrefillDataBasicV2.PrefillAttachmentBEList
            Get
                Return Me.PreFillAttachmentsField
            End Get
            Set
                ' Replacing the list with another instance raises the event even when both hold
                ' the same items. Assigning Nothing clears the reference and raises it once.
                If (Object.ReferenceEquals(Me.PreFillAttachmentsField, value) <> true) Then
                    Me.PreFillAttachmentsField = value
                    Me.RaisePropertyChanged("PreFillAttachments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillForms() As Altinn_GetPrefillDataBasicV2.PrefillFormBEList
            Get
                Return Me.PreFillFormsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PreFillFormsField, value) <> true) Then
                    Me.PreFillFormsField = value
                    Me.RaisePropertyChanged("PreFillForms")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillIdentityFields() As Altinn_GetPrefillDataBasicV2.PreFillIdentityFieldBEList
            Get
                Return Me.PreFillIdentityFieldsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PreFillIdentityFieldsField, value) <> true) Then
                    Me.PreFillIdentityFieldsField = value
                    Me.RaisePropertyChanged("PreFillIdentityFields")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrefillNotifications() As Altinn_GetPrefillDataBasicV2.NotificationBEList
            Get
                Return Me.PrefillNotificationsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PrefillNotificationsField, value) <> true) Then
                    Me.PrefillNotificationsField = value
                    Me.RaisePropertyChanged("PrefillNotifications")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiversReference() As String
            Get
                Return Me.ReceiversReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReceiversReferenceField, value) <> true) Then
                    Me.ReceiversReferenceField = value
                    Me.RaisePropertyChanged("ReceiversReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required on deserialization, but neither the attribute nor the setter checks the text.
        ''' An empty string is stored and serialized like any other value.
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ValidFromDate() As Date
            Get
                Return Me.ValidFromDateField
            End Get
            Set
                ' DateTime.Equals compares ticks and ignores Kind. Assigning the same tick value
                ' marked Utc instead of Local counts as equal, so the Kind is not updated and no
                ' event fires.
                If (Me.ValidFromDateField.Equals(value) <> true) Then
                    Me.ValidFromDateField = value
                    Me.RaisePropertyChanged("ValidFromDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ValidToDate() As Date
            Get
                Return Me.ValidToDateField
            End Get
            Set
                If (Me.ValidToDateField.Equals(value) <> true) Then
                    Me.ValidToDateField = value
                    Me.RaisePropertyChanged("ValidToDate")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers live in the implicit PropertyChangedEvent field that VB creates for this event.
        ''' A freshly deserialized object has no handlers, so setters run by the serializer notify
        ''' no one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate into a local before testing it, so a handler removed on another
        ''' thread between the test and the call cannot leave the invocation on Nothing. The sender
        ''' is always this instance. The name is the literal passed by the setter, so renaming a
        ''' property without updating its string leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract for one attachment. Its five plain members are required on deserialization, while
    ''' the two signing flags are optional nullable Booleans.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillFormTaskAttachment", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillFormTaskAttachment
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Raw bytes held by reference: the getter returns this same array. A caller that edits its
        ''' elements changes the stored data without any PropertyChanged event. The data-contract
        ''' serializer writes it as base64 text.
        ''' </summary>
        Private AttachmentDataField() As Byte
        
        Private AttachmentNameField As String
        
        ''' <summary>
        ''' An enum from another namespace, compared by value in its setter. When unset, it holds
        ''' that enum type's zero value.
        ''' </summary>
        Private AttachmentTypeField As Altinn_CorrespondenceExternalBasic.AttachmentType
        
        Private FileNameField As String
        
        Private SendersReferenceField As String
        
        ''' <summary>
        ''' Three states: Nothing, True or False. Nothing lets the element be absent in optional
        ''' form. Whatever the flag means is left to code outside this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SignedByDefaultField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SigningLockedField As System.Nullable(Of Boolean)
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AttachmentData() As Byte()
            Get
                Return Me.AttachmentDataField
            End Get
            Set
                ' Arrays are compared by reference like the strings. A new array with identical
                ' bytes still raises "AttachmentData", so a listener cannot assume the content
                ' actually changed.
                If (Object.ReferenceEquals(Me.AttachmentDataField, value) <> true) Then
                    Me.AttachmentDataField = value
                    Me.RaisePropertyChanged("AttachmentData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property AttachmentType() As Altinn_CorrespondenceExternalBasic.AttachmentType
            Get
                Return Me.AttachmentTypeField
            End Get
            Set
                ' Enum Equals compares the underlying numeric value, so two enum names sharing one
                ' number count as equal and raise nothing.
                If (Me.AttachmentTypeField.Equals(value) <> true) Then
                    Me.AttachmentTypeField = value
                    Me.RaisePropertyChanged("AttachmentType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SignedByDefault() As System.Nullable(Of Boolean)
            Get
                Return Me.SignedByDefaultField
            End Get
            Set
                ' Nullable.Equals treats two Nothing values as equal. Going from Nothing to False
                ' stores False and raises "SignedByDefault"; assigning False again or Nothing over
                ' Nothing raises nothing.
                If (Me.SignedByDefaultField.Equals(value) <> true) Then
                    Me.SignedByDefaultField = value
                    Me.RaisePropertyChanged("SignedByDefault")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SigningLocked() As System.Nullable(Of Boolean)
            Get
                Return Me.SigningLockedField
            End Get
            Set
                ' Same nullable comparison as SignedByDefault. True to Nothing is a change and
                ' raises "SigningLocked".
                If (Me.SigningLockedField.Equals(value) <> true) Then
                    Me.SigningLockedField = value
                    Me.RaisePropertyChanged("SigningLocked")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same local-copy pattern as the task class, so a handler unsubscribing concurrently
        ''' cannot leave the call on Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract for one form's payload. The content travels as a single string alongside a string
    ''' format ID and an integer format version, all required on deserialization.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillForm", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillForm
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private DataFormatIDField As String
        
        Private DataFormatVersionField As Integer
        
        ''' <summary>
        ''' Serialized as escaped text inside its element rather than as nested XML. The contents
        ''' are not parsed or checked for well-formedness here.
        ''' </summary>
        Private FormDataXMLField As String
        
        Private SendersReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SignedByDefaultField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SigningLockedField As System.Nullable(Of Boolean)
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DataFormatID() As String
            Get
                Return Me.DataFormatIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataFormatIDField, value) <> true) Then
                    Me.DataFormatIDField = value
                    Me.RaisePropertyChanged("DataFormatID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DataFormatVersion() As Integer
            Get
                Return Me.DataFormatVersionField
            End Get
            Set
                ' Integer comparison by value, as in the task's edition code. Setting 2 over 2
                ' raises nothing.
                If (Me.DataFormatVersionField.Equals(value) <> true) Then
                    Me.DataFormatVersionField = value
                    Me.RaisePropertyChanged("DataFormatVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property FormDataXML() As String
            Get
                Return Me.FormDataXMLField
            End Get
            Set
                ' Reference comparison means that rebuilding the XML into a new string with
                ' identical text raises "FormDataXML" again.
                If (Object.ReferenceEquals(Me.FormDataXMLField, value) <> true) Then
                    Me.FormDataXMLField = value
                    Me.RaisePropertyChanged("FormDataXML")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SignedByDefault() As System.Nullable(Of Boolean)
            Get
                Return Me.SignedByDefaultField
            End Get
            Set
                ' Nullable comparison: Nothing to True raises "SignedByDefault", True to True does
                ' not.
                If (Me.SignedByDefaultField.Equals(value) <> true) Then
                    Me.SignedByDefaultField = value
                    Me.RaisePropertyChanged("SignedByDefault")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SigningLocked() As System.Nullable(Of Boolean)
            Get
                Return Me.SigningLockedField
            End Get
            Set
                ' Nothing over Nothing is equal, so clearing an already-unset flag raises no
                ' event.
                If (Me.SigningLockedField.Equals(value) <> true) Then
                    Me.SigningLockedField = value
                    Me.RaisePropertyChanged("SigningLocked")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Contract for a single index and value pair. Both members are optional, so an element with
    ''' neither child deserializes to an object whose two strings are Nothing.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PreFillIdentityFieldBE", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PreFillIdentityFieldBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldValueField As String
        
        ''' <summary>
        ''' Index is kept as text, not a number. Any ordinal comparison of indexes follows string
        ''' rules, where "10" sorts before "9".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IndexField As String
        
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
        Public Property FieldValue() As String
            Get
                Return Me.FieldValueField
            End Get
            Set
                ' Reference comparison: a distinct string instance with the same text still raises
                ' "FieldValue".
                If (Object.ReferenceEquals(Me.FieldValueField, value) <> true) Then
                    Me.FieldValueField = value
                    Me.RaisePropertyChanged("FieldValue")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Index() As String
            Get
                Return Me.IndexField
            End Get
            Set
                ' The Index text is stored as given; no numeric parsing or range check happens
                ' here.
                If (Object.ReferenceEquals(Me.IndexField, value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Starts with no subscribers. Each instance carries its own handler list, so listening to
        ''' one identity field says nothing about the others.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same guarded raise as the other classes. The only caller is each setter after it has
        ''' stored the new value, so handlers already see the updated property when they run.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
