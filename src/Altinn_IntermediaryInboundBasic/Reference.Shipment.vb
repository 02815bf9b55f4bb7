Option Strict On
Option Explicit On

Imports System

Namespace Altinn_IntermediaryInboundBasic
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormTaskShipmentBE", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class FormTaskShipmentBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized, so formatter-based serialization skips whatever unknown elements
        ''' were captured; only the data contract path carries them through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field, leaving it Nothing instead of failing; the same attribute on the other backing
        ''' fields in this file has the same effect.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeField As String
        
        ''' <summary>
        ''' Backing store for ExternalShipmentReference; only the property setter should write it,
        ''' otherwise PropertyChanged is skipped.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExternalShipmentReferenceField As String
        
        ''' <summary>
        ''' Holds a single FormTask, not a collection, even though the property name is plural, so a
        ''' shipment carries at most one task, which in turn has its own Forms array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormTasksField As FormTask
        
        ''' <summary>
        ''' The setter reacts only to a new array reference, so filling or overwriting elements of
        ''' the current array raises no PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentsField As Attachment()
        
        ''' <summary>
        ''' ExtensionData receives elements the deserializer does not recognise and hands them back
        ''' when the object is serialized again, so a read-then-write round trip keeps data from a
        ''' newer contract; Browsable(false) hides it from property grids.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Stored without a change check or PropertyChanged, unlike the data member setters
                ' below.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With EmitDefaultValue false, a Reportee of Nothing is left out of the message entirely
        ''' instead of being sent as an empty element; Order 0 makes it the first element written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Property Reportee() As String
            Get
                Return Me.ReporteeField
            End Get
            Set
                ' ReferenceEquals compares instances, not text: setting a different string
                ' instance that also holds "A" over "A" still raises PropertyChanged, while
                ' setting Nothing over Nothing raises nothing.
                If (Object.ReferenceEquals(Me.ReporteeField, value) <> true) Then
                    Me.ReporteeField = value
                    ' Raised after the field is updated, so a handler that reads Reportee sees the
                    ' new value.
                    Me.RaisePropertyChanged("Reportee")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 writes this element right after Reportee; when Nothing it is omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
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
        ''' Order 2 places the task after the two strings; a Nothing task is omitted from the
        ''' message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property FormTasks() As FormTask
            Get
                Return Me.FormTasksField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormTasksField, value) <> true) Then
                    Me.FormTasksField = value
                    Me.RaisePropertyChanged("FormTasks")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 makes attachments the last element; an empty array is still written as an empty
        ''' collection element, and only Nothing is omitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property Attachments() As Attachment()
            Get
                Return Me.AttachmentsField
            End Get
            Set
                ' Same reference rule as the string setters: assigning a fresh array with
                ' identical content counts as a change and notifies.
                If (Object.ReferenceEquals(Me.AttachmentsField, value) <> true) Then
                    Me.AttachmentsField = value
                    Me.RaisePropertyChanged("Attachments")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so the setters work before
        ''' anyone subscribes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a subclass can raise notifications through the same event; every setter
        ''' passes its property name as a literal, so renaming a property without updating that
        ''' string breaks listeners that filter on the name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' FormTask carries a ServiceCode string, a ServiceEdition number and a Forms array, and sits
    ''' inside FormTaskShipmentBE.FormTasks; it follows the same change-notification and
    ''' extension-data pattern as the shipment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FormTask", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class FormTask
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' A Nothing service code is omitted on the wire because its property sets EmitDefaultValue
        ''' false.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceCodeField As String
        
        ''' <summary>
        ''' The property for this field has no EmitDefaultValue override, so 0 is still serialized
        ''' and a receiver cannot tell an unset edition from edition 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceEditionField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormsField As Form()
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Property ServiceCode() As String
            Get
                Return Me.ServiceCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceCodeField, value) <> true) Then
                    Me.ServiceCodeField = value
                    Me.RaisePropertyChanged("ServiceCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, even when 0; Order 1 places it between ServiceCode and Forms.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ServiceEdition() As Integer
            Get
                Return Me.ServiceEditionField
            End Get
            Set
                ' Value comparison through Integer.Equals: setting 3 when the field holds 3 raises
                ' nothing, while setting 4 raises one PropertyChanged("ServiceEdition").
                If (Me.ServiceEditionField.Equals(value) <> true) Then
                    Me.ServiceEditionField = value
                    Me.RaisePropertyChanged("ServiceEdition")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing array is omitted, but an empty array is written as an empty element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property Forms() As Form()
            Get
                Return Me.FormsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormsField, value) <> true) Then
                    Me.FormsField = value
                    Me.RaisePropertyChanged("Forms")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Form carries one form's content in FormData together with format and completion details; its
    ''' Integer and Boolean members are always serialized, and its strings only when not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Form", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class Form
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' False is a real value here: Completed is always written, so an untouched Form goes out
        ''' as not completed.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompletedField As Boolean
        
        ''' <summary>
        ''' Paired with DataFormatVersion; the id is omitted when Nothing, but the version is always
        ''' sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFormatIdField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DataFormatVersionField As Integer
        
        ''' <summary>
        ''' String reference, omitted from the message when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemReferenceField As String
        
        ''' <summary>
        ''' ParentReference is an Integer in Form but a String in Attachment, so values cannot be
        ''' copied between the two without conversion.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParentReferenceField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FormDataField As String
        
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
        ''' Order 0 with no EmitDefaultValue override, so Completed leads every serialized Form,
        ''' even when False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public Property Completed() As Boolean
            Get
                Return Me.CompletedField
            End Get
            Set
                ' Boolean.Equals means only a real flip from False to True, or back, raises
                ' PropertyChanged.
                If (Me.CompletedField.Equals(value) <> true) Then
                    Me.CompletedField = value
                    Me.RaisePropertyChanged("Completed")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property DataFormatId() As String
            Get
                Return Me.DataFormatIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DataFormatIdField, value) <> true) Then
                    Me.DataFormatIdField = value
                    Me.RaisePropertyChanged("DataFormatId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Always written; an unset version goes on the wire as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property DataFormatVersion() As Integer
            Get
                Return Me.DataFormatVersionField
            End Get
            Set
                If (Me.DataFormatVersionField.Equals(value) <> true) Then
                    Me.DataFormatVersionField = value
                    Me.RaisePropertyChanged("DataFormatVersion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property EndUserSystemReference() As String
            Get
                Return Me.EndUserSystemReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EndUserSystemReferenceField, value) <> true) Then
                    Me.EndUserSystemReferenceField = value
                    Me.RaisePropertyChanged("EndUserSystemReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Also always serialized, so 0 is sent when no parent reference was set.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property ParentReference() As Integer
            Get
                Return Me.ParentReferenceField
            End Get
            Set
                If (Me.ParentReferenceField.Equals(value) <> true) Then
                    Me.ParentReferenceField = value
                    Me.RaisePropertyChanged("ParentReference")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string content written last (Order 5); a setter call with identical text held in a
        ''' different string instance still notifies.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property FormData() As String
            Get
                Return Me.FormDataField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FormDataField, value) <> true) Then
                    Me.FormDataField = value
                    Me.RaisePropertyChanged("FormData")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Attachment describes one file sent with a shipment: metadata strings, an Encrypted flag and
    ''' the raw bytes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Attachment", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class Attachment
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Omitted from the message when Nothing, like every String member of this class.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemReferenceField As String
        
        ''' <summary>
        ''' Stored as a String here, unlike the Integer ParentReference in Form.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ParentReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        ''' <summary>
        ''' Its property has no EmitDefaultValue override, so False is sent explicitly instead of
        ''' being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EncryptedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachementDataField As Byte()
        
        ''' <summary>
        ''' Last field in serialization order (Order 6 on its property).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentTypeNameField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property EndUserSystemReference() As String
            Get
                Return Me.EndUserSystemReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EndUserSystemReferenceField, value) <> true) Then
                    Me.EndUserSystemReferenceField = value
                    Me.RaisePropertyChanged("EndUserSystemReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property ParentReference() As String
            Get
                Return Me.ParentReferenceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ParentReferenceField, value) <> true) Then
                    Me.ParentReferenceField = value
                    Me.RaisePropertyChanged("ParentReference")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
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
        ''' Order 4 and always written, so True or False appears in every serialized Attachment.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property Encrypted() As Boolean
            Get
                Return Me.EncryptedField
            End Get
            Set
                If (Me.EncryptedField.Equals(value) <> true) Then
                    Me.EncryptedField = value
                    Me.RaisePropertyChanged("Encrypted")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The attribute gives no Name, so the element name on the wire is taken from the property
        ''' name AttachementData; renaming the property changes the serialized element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property AttachementData() As Byte()
            Get
                Return Me.AttachementDataField
            End Get
            Set
                ' Byte arrays are compared by reference: replacing the array with a copy of the
                ' same bytes still notifies, while changing bytes inside the current array does
                ' not.
                If (Object.ReferenceEquals(Me.AttachementDataField, value) <> true) Then
                    Me.AttachementDataField = value
                    Me.RaisePropertyChanged("AttachementData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property AttachmentTypeName() As String
            Get
                Return Me.AttachmentTypeNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AttachmentTypeNameField, value) <> true) Then
                    Me.AttachmentTypeNameField = value
                    Me.RaisePropertyChanged("AttachmentTypeName")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ReceiptExternalBE is the reply type for both submission operations; it is the result member
    ''' of SubmitFormTaskBasicResponseBody and CompleteAndSignShipmentBasicResponseBody.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptExternalBE", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiptExternalBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Integer id that its property always serializes, 0 included.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptIdField As Integer
        
        ''' <summary>
        ''' Omitted from the message when Nothing because its property sets EmitDefaultValue false.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptTextField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptStatusCodeField As ReceiptStatus
        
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
        ''' ReceiptId is always written; a default of 0 goes on the wire as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public Property ReceiptId() As Integer
            Get
                Return Me.ReceiptIdField
            End Get
            Set
                If (Me.ReceiptIdField.Equals(value) <> true) Then
                    Me.ReceiptIdField = value
                    Me.RaisePropertyChanged("ReceiptId")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property ReceiptText() As String
            Get
                Return Me.ReceiptTextField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReceiptTextField, value) <> true) Then
                    Me.ReceiptTextField = value
                    Me.RaisePropertyChanged("ReceiptText")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order jumps from 1 to 5, but the serializer only sorts by the Order value, so
        ''' ReceiptStatusCode is still the third element, written right after ReceiptText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property ReceiptStatusCode() As ReceiptStatus
            Get
                Return Me.ReceiptStatusCodeField
            End Get
            Set
                If (Me.ReceiptStatusCodeField.Equals(value) <> true) Then
                    Me.ReceiptStatusCodeField = value
                    Me.RaisePropertyChanged("ReceiptStatusCode")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SubmitFormTaskBasicRequest
        
        ''' <summary>
        ''' IsWrapped false means Body itself becomes the message body element, named
        ''' SubmitFormTaskBasic in the given namespace, with no extra wrapper around it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SubmitFormTaskBasic", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10", Order:=0)>  _
        Public Body As SubmitFormTaskBasicRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Partial Public Class SubmitFormTaskBasicRequestBody
        
        ''' <summary>
        ''' Body members are public fields serialized in Order 0 to 6; each string left as Nothing
        ''' is absent from the request rather than sent empty.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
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
        
        ''' <summary>
        ''' The shipment tree built from FormTaskShipmentBE, FormTask, Form and Attachment goes
        ''' last, after the six authentication strings, and is omitted if Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public formTaskShipment As FormTaskShipmentBE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class SubmitFormTaskBasicResponse
        
        ''' <summary>
        ''' Response counterpart: the body element is read as SubmitFormTaskBasicResponse, and its
        ''' single member carries the receipt.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="SubmitFormTaskBasicResponse", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10", Order:=0)>  _
        Public Body As SubmitFormTaskBasicResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Partial Public Class SubmitFormTaskBasicResponseBody
        
        ''' <summary>
        ''' If the reply lacks this element, the field stays Nothing, because the member is not
        ''' marked IsRequired.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public SubmitFormTaskBasicResult As ReceiptExternalBE
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CompleteAndSignShipmentBasicRequest
        
        ''' <summary>
        ''' Same unwrapped layout as the submit request, with the body element named
        ''' CompleteAndSignShipmentBasic.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CompleteAndSignShipmentBasic", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10", Order:=0)>  _
        Public Body As CompleteAndSignShipmentBasicRequestBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Partial Public Class CompleteAndSignShipmentBasicRequestBody
        
        ''' <summary>
        ''' The first six members repeat the submit request's authentication fields in the same
        ''' order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public systemUserName As String
        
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
        
        ''' <summary>
        ''' An Integer with no EmitDefaultValue override, so it is always sent; 0 goes out when the
        ''' caller never sets it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public reporteeElementId As Integer
        
        ''' <summary>
        ''' An array of Signature from a separate namespace; Nothing leaves the element out, while
        ''' an empty array sends an empty list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public signatures As NORLAVAN_IntermediaryInboundBasic.Signature()
        
        ''' <summary>
        ''' Like reporteeElementId, always serialized, so an unset language is sent as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8)>  _
        Public languageId As Integer
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class CompleteAndSignShipmentBasicResponse
        
        ''' <summary>
        ''' Unwrapped like the other replies: the element named CompleteAndSignShipmentBasicResponse
        ''' maps straight onto Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="CompleteAndSignShipmentBasicResponse", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10", Order:=0)>  _
        Public Body As CompleteAndSignShipmentBasicResponseBody
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryInbound/2009/10")>  _
    Partial Public Class CompleteAndSignShipmentBasicResponseBody
        
        ''' <summary>
        ''' Stays Nothing when the reply carries no result element, since the member is not marked
        ''' IsRequired.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public CompleteAndSignShipmentBasicResult As ReceiptExternalBE
    End Class
    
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
End Namespace
