' Defines the serializable message types exchanged with a prefill web service: a fault record, a
' prefill result holding a status and a list of form tasks, one form task, one task attachment,
' and two typed lists. Data nests from PrefillDataBE through PreFillFormTaskBEList to
' PrefillFormTask, and from there through PrefillAttachmentBEList to PrefillFormTaskAttachment.
' Each class keeps its values in private backing fields and exposes them through DataMember
' properties that DataContractSerializer reads and writes. Setters raise PropertyChanged only when
' they replace the stored value. Unknown XML elements are kept in ExtensionData, so a message that
' is read and written back keeps members these classes do not model.
Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace Altinn_GetPrefillDataBasicV2
    
    ''' <summary>
    ''' Carries the error details of a service fault. The serializer matches XML elements by the
    ''' DataContract name and namespace, so renaming the class in code is harmless, but changing
    ''' either string stops faults from being read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
    Public Class AltinnFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps extension data out of binary serialization. DataContractSerializer
        ''' fills and reads it through the ExtensionData property instead, so unknown elements
        ''' survive only the XML round trip.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization succeed when a stream lacks this field. The
        ''' field is then left at its default, which is Nothing here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AltinnErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AltinnExtendedErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AltinnLocalizedErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorGuidField As String
        
        ''' <summary>
        ''' Stays 0 when the fault carries no ErrorID element, and that cannot be told apart from an
        ''' explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserGuidField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As String
        
        ''' <summary>
        ''' Browsable(False) hides this member from property grids. Its setter raises no
        ''' PropertyChanged, so bindings are not told when the serializer replaces the extension
        ''' data during a read.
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
        ''' A DataMember without a Name is written under the property name, so renaming the property
        ''' changes the XML element and breaks matching with the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AltinnErrorMessage() As String
            Get
                Return Me.AltinnErrorMessageField
            End Get
            Set
                ' Strings are compared by reference, not by content. Assigning a new String with
                ' the same text as the current one still stores it and raises the event. Assigning
                ' the same instance, or Nothing over Nothing, does neither.
                If (Object.ReferenceEquals(Me.AltinnErrorMessageField, value) <> true) Then
                    Me.AltinnErrorMessageField = value
                    Me.RaisePropertyChanged("AltinnErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AltinnExtendedErrorMessage() As String
            Get
                Return Me.AltinnExtendedErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AltinnExtendedErrorMessageField, value) <> true) Then
                    Me.AltinnExtendedErrorMessageField = value
                    Me.RaisePropertyChanged("AltinnExtendedErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AltinnLocalizedErrorMessage() As String
            Get
                Return Me.AltinnLocalizedErrorMessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AltinnLocalizedErrorMessageField, value) <> true) Then
                    Me.AltinnLocalizedErrorMessageField = value
                    Me.RaisePropertyChanged("AltinnLocalizedErrorMessage")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorGuid() As String
            Get
                Return Me.ErrorGuidField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ErrorGuidField, value) <> true) Then
                    Me.ErrorGuidField = value
                    Me.RaisePropertyChanged("ErrorGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorID() As Integer
            Get
                Return Me.ErrorIDField
            End Get
            Set
                ' Value-typed members use Equals instead. Setting ErrorID to 5 twice raises one
                ' event, and setting 0 on a fresh object raises none because 0 is already the
                ' default.
                If (Me.ErrorIDField.Equals(value) <> true) Then
                    Me.ErrorIDField = value
                    Me.RaisePropertyChanged("ErrorID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserGuid() As String
            Get
                Return Me.UserGuidField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserGuidField, value) <> true) Then
                    Me.UserGuidField = value
                    Me.RaisePropertyChanged("UserGuid")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserId() As String
            Get
                Return Me.UserIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserIdField, value) <> true) Then
                    Me.UserIdField = value
                    Me.RaisePropertyChanged("UserId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the exact string each setter passes, so listeners that filter by
        ''' property name must use these literal names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' unconditionally. Being Protected, it stays available to derived classes that add their
        ''' own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Top-level prefill result that pairs a status with the list of form tasks. It uses a
    ''' different XML namespace from AltinnFault, and both its name and namespace must match the
    ''' incoming XML for its members to be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillDataBE", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10")>  _
    Public Class PrefillDataBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds the list object itself. Adding tasks to that list changes the content without
        ''' raising PropertyChanged; only assigning a different list instance does.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormTaskBEListField As PreFillFormTaskBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As PrefillStatus
        
        ''' <summary>
        ''' When a PrefillDataBE is read from XML that has members beyond Status and the task list,
        ''' those members are stored here and written again when the object is serialized.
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
        Public Property PreFillFormTaskBEList() As PreFillFormTaskBEList
            Get
                Return Me.PreFillFormTaskBEListField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PreFillFormTaskBEListField, value) <> true) Then
                    Me.PreFillFormTaskBEListField = value
                    Me.RaisePropertyChanged("PreFillFormTaskBEList")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Status is compared with Equals rather than by reference, so reassigning the current
        ''' status stores nothing and raises no event.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As PrefillStatus
            Get
                Return Me.StatusField
            End Get
            Set
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one prefill task: the service and edition it targets, the reportee it is for, its
    ''' validity window, and optional forms, attachments, identity fields and notifications. Members
    ''' marked IsRequired must be present in incoming XML or deserialization throws, and they are
    ''' always written on output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillFormTask", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10")>  _
    Public Class PrefillFormTask
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Fields without OptionalField, like this one, must be present in a binary-serialized
        ''' stream. This required set is the same as the set of IsRequired data members.
        ''' </summary>
        Private ExternalServiceCodeField As String
        
        Private ExternalServiceEditionCodeField As Integer
        
        Private ExternalShipmentReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentityFieldHashCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LargeInboundReferenceField As System.Guid
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillAttachmentsField As PrefillAttachmentBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormsField As PrefillFormBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillIdentityFieldsField As PreFillIdentityFieldBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrefillNotificationsField As NotificationBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiversReferenceField As String
        
        Private ReporteeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String
        
        Private ServiceOwnerCodeField As String
        
        ''' <summary>
        ''' An unset Date holds the minimum date value. Because the member is required, that default
        ''' is written on serialization rather than omitted.
        ''' </summary>
        Private ValidFromDateField As Date
        
        Private ValidToDateField As Date
        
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
        ''' IsRequired only governs reading. A Nothing ExternalServiceCode is still written, as a
        ''' nil element, instead of failing during serialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        
        ''' <summary>
        ''' An edition code left at 0 passes the required check, because IsRequired tests whether
        ''' the element is present, not what its value is.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceEditionCode() As Integer
            Get
                Return Me.ExternalServiceEditionCodeField
            End Get
            Set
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
                If (Me.LargeInboundReferenceField.Equals(value) <> true) Then
                    Me.LargeInboundReferenceField = value
                    Me.RaisePropertyChanged("LargeInboundReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the list raises the event, but adding or removing attachments inside it does
        ''' not, because the List base type raises no change notifications of its own.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillAttachments() As PrefillAttachmentBEList
            Get
                Return Me.PreFillAttachmentsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.PreFillAttachmentsField, value) <> true) Then
                    Me.PreFillAttachmentsField = value
                    Me.RaisePropertyChanged("PreFillAttachments")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillForms() As PrefillFormBEList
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
        Public Property PreFillIdentityFields() As PreFillIdentityFieldBEList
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
        Public Property PrefillNotifications() As NotificationBEList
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
        ''' Reportee is required, so XML without a Reportee element fails to deserialize with a
        ''' SerializationException.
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
                ' DateTime.Equals compares ticks only. Assigning the same moment with a different
                ' Kind, such as Utc instead of Local, counts as unchanged, so the new Kind is not
                ' stored and no event fires.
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
                ' Each date setter checks only its own value, so nothing here relates ValidToDate
                ' to ValidFromDate.
                If (Me.ValidToDateField.Equals(value) <> true) Then
                    Me.ValidToDateField = value
                    Me.RaisePropertyChanged("ValidToDate")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each property passes its name as a literal string, so renaming a property without
        ''' changing that string leaves listeners hearing the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One file attached to a prefill task: raw bytes, display name, file name, type and sender's
    ''' reference, all required, plus two optional signing flags. The flags are Nullable so that an
    ''' absent value is distinct from False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillFormTaskAttachment", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10")>  _
    Public Class PrefillFormTaskAttachment
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Holds the caller's array reference as given, so later changes to that array also change
        ''' this attachment's data.
        ''' </summary>
        Private AttachmentDataField() As Byte
        
        Private AttachmentNameField As String
        
        Private AttachmentTypeField As Altinn_CorrespondenceExternalBasic.AttachmentType
        
        Private FileNameField As String
        
        Private SendersReferenceField As String
        
        ''' <summary>
        ''' Nullable lets the serializer tell an absent element, which gives Nothing, apart from an
        ''' explicit False.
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
                ' Arrays are compared by reference. Editing bytes in place, or assigning the same
                ' array back, raises no event; only a different array instance does.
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
        
        ''' <summary>
        ''' Unlike on PrefillFormTask, SendersReference is required here, so every attachment in
        ''' incoming XML must carry one.
        ''' </summary>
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
                ' Nullable Equals treats Nothing and Nothing as equal but Nothing and False as
                ' different. Switching from unset to False therefore stores the value and raises
                ' the event.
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
                If (Me.SigningLockedField.Equals(value) <> true) Then
                    Me.SigningLockedField = value
                    Me.RaisePropertyChanged("SigningLocked")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Serializes as a list of repeated elements, each named PrefillFormTask. Inheriting List gives
    ''' callers Add, Remove and indexing, none of which raise PropertyChanged on the owning
    ''' PrefillDataBE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="PreFillFormTaskBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", ItemName:="PrefillFormTask"),  _
     System.SerializableAttribute()>  _
    Public Class PreFillFormTaskBEList
        Inherits System.Collections.Generic.List(Of PrefillFormTask)
    End Class
    
    ''' <summary>
    ''' Follows the same pattern for attachments, writing each item as a PrefillFormTaskAttachment
    ''' element. The ItemName must match the service's element name for items to be recognised when
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="PrefillAttachmentBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", ItemName:="PrefillFormTaskAttachment"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillAttachmentBEList
        Inherits System.Collections.Generic.List(Of PrefillFormTaskAttachment)
    End Class
    
End Namespace
