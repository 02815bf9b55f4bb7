' Defines serializable data contracts for prefill requests and notifications, and each class works
' the same way. Every value sits in a private backing field behind a public property. Each setter
' stores the new value and raises PropertyChanged only when the value is judged to differ. The
' DataContract and DataMember attributes set the element names, namespaces, ordering and required
' members used on the wire. ExtensionData keeps elements the contract does not recognise, so they
' survive a deserialize and reserialize round trip. PrefillDataBEv2 and PrefillFormTaskv2 hold
' list-typed members from another namespace.
Option Strict Off
Option Explicit On

Namespace NORLAVAN_GetPrefillDataBasicV2

    ''' <summary>
    ''' The Name and Namespace in DataContractAttribute fix the XML element name and namespace the
    ''' serializer reads and writes, so renaming the class or its properties does not change the
    ''' wire format, while editing these strings does. The Serializable attribute separately allows
    ''' field-based runtime serialization of the same class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", Name:="Notification")>  _
    Public Class Notification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' NonSerialized keeps the extension bag out of field-based runtime serialization. The data
        ''' contract serializer still fills it through the ExtensionData property whenever it meets
        ''' unknown elements.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' OptionalField lets field-based deserialization accept a stream that lacks this field
        ''' without throwing. The field is then left at its default value: Nothing for strings and
        ''' lists, 0 for integers, and Date.MinValue for dates.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromAddressField As String

        ''' <summary>
        ''' Because the serializer does not run a constructor, a missing NotificationID element
        ''' leaves 0. A received 0 therefore cannot be told apart from an absent value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIDField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShipmentDateTimeField As Date

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageCodeField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationTypeField As String

        ''' <summary>
        ''' Holds the list object by reference. The setter stores the caller's instance, so later
        ''' changes to that list are visible through this object without raising PropertyChanged.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TextTokensField As Altinn_GetPrefillDataBasicV2.TextTokenSubstitutionBEList

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverEndPointsField As Altinn_GetPrefillDataBasicV2.ReceiverEndPointBEList

        ''' <summary>
        ''' Implements IExtensibleDataObject. The serializer fills this on read with any elements it
        ''' could not map, and writes them back out on write. The setter raises no PropertyChanged
        ''' notification.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' A DataMember without Order is written before every member that has an Order, and such
        ''' unordered members are sorted alphabetically among themselves. FromAddress,
        ''' NotificationID, ReporteeElementID and ShipmentDateTime therefore come ahead of
        ''' LanguageCode.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FromAddress() As String
            Get
                Return Me.FromAddressField
            End Get
            Set(ByVal value As String)
                ' Strings are compared by reference, not by content. Assigning a different string
                ' instance with the same text still stores it and raises PropertyChanged.
                ' Assigning the same instance, or Nothing when the field is already Nothing,
                ' raises nothing.
                If (Object.ReferenceEquals(Me.FromAddressField, value) <> True) Then
                    Me.FromAddressField = value
                    Me.RaisePropertyChanged("FromAddress")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NotificationID() As Integer
            Get
                Return Me.NotificationIDField
            End Get
            Set(ByVal value As Integer)
                ' Value-type members use Equals, so the event fires only on a real change. For
                ' example, setting 5 twice raises one event, and setting 0 on a fresh object
                ' raises none.
                If (Me.NotificationIDField.Equals(value) <> True) Then
                    Me.NotificationIDField = value
                    Me.RaisePropertyChanged("NotificationID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementID() As Integer
            Get
                Return Me.ReporteeElementIDField
            End Get
            Set(ByVal value As Integer)
                If (Me.ReporteeElementIDField.Equals(value) <> True) Then
                    Me.ReporteeElementIDField = value
                    Me.RaisePropertyChanged("ReporteeElementID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ShipmentDateTime starts as Date.MinValue when the element is absent, since no
        ''' constructor assigns it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShipmentDateTime() As Date
            Get
                Return Me.ShipmentDateTimeField
            End Get
            Set(ByVal value As Date)
                ' Date.Equals compares only the tick count. A new value that differs only in
                ' DateTimeKind is treated as equal and is not stored.
                If (Me.ShipmentDateTimeField.Equals(value) <> True) Then
                    Me.ShipmentDateTimeField = value
                    Me.RaisePropertyChanged("ShipmentDateTime")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order values 4 through 7 place LanguageCode, NotificationType, TextTokens and
        ''' ReceiverEndPoints after the four unordered members, in that sequence. The data contract
        ''' deserializer expects elements in this order, and an element arriving out of sequence is
        ''' not bound to its property.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property LanguageCode() As String
            Get
                Return Me.LanguageCodeField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.LanguageCodeField, value) <> True) Then
                    Me.LanguageCodeField = value
                    Me.RaisePropertyChanged("LanguageCode")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=5)>  _
        Public Property NotificationType() As String
            Get
                Return Me.NotificationTypeField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.NotificationTypeField, value) <> True) Then
                    Me.NotificationTypeField = value
                    Me.RaisePropertyChanged("NotificationType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Assigning a list replaces the reference only; no copy is taken. Two Notification objects
        ''' can end up sharing one list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property TextTokens() As Altinn_GetPrefillDataBasicV2.TextTokenSubstitutionBEList
            Get
                Return Me.TextTokensField
            End Get
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.TextTokenSubstitutionBEList)
                If (Object.ReferenceEquals(Me.TextTokensField, value) <> True) Then
                    Me.TextTokensField = value
                    Me.RaisePropertyChanged("TextTokens")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 7 makes ReceiverEndPoints the last element written for a Notification.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property ReceiverEndPoints() As Altinn_GetPrefillDataBasicV2.ReceiverEndPointBEList
            Get
                Return Me.ReceiverEndPointsField
            End Get
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.ReceiverEndPointBEList)
                If (Object.ReferenceEquals(Me.ReceiverEndPointsField, value) <> True) Then
                    Me.ReceiverEndPointsField = value
                    Me.RaisePropertyChanged("ReceiverEndPoints")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Consumers such as UI bindings subscribe here. The event fires from a setter only after
        ''' the backing field already holds the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that a derived class can raise the event for its own properties. The string
        ''' passed should match a property name exactly, because listeners use it to decide what to
        ''' refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work the same
            ' whether or not anyone listens. Handlers run synchronously on the thread that called
            ' the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs a token number with its value. Both members are unordered, so TokenNum is written
    ''' before TokenValue by alphabetical order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", Name:="TextToken")>  _
    Public Class TextToken
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Defaults to 0 when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenNumField As Integer

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenValueField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TokenNum() As Integer
            Get
                Return Me.TokenNumField
            End Get
            Set(ByVal value As Integer)
                If (Me.TokenNumField.Equals(value) <> True) Then
                    Me.TokenNumField = value
                    Me.RaisePropertyChanged("TokenNum")
                End If
            End Set
        End Property

        ''' <summary>
        ''' TokenValue has no IsRequired flag, so a TextToken without it deserializes with
        ''' TokenValue left as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TokenValue() As String
            Get
                Return Me.TokenValueField
            End Get
            Set(ByVal value As String)
                ' Same reference-based check as the other string setters; an equal but distinct
                ' string still raises TokenValue notification.
                If (Object.ReferenceEquals(Me.TokenValueField, value) <> True) Then
                    Me.TokenValueField = value
                    Me.RaisePropertyChanged("TokenValue")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one receiver endpoint as an optional transport type plus an address. TransportType
    ''' is unordered and comes first, and ReceiverAddress carries Order 1 and follows it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", Name:="ReceiverEndPoint")>  _
    Public Class ReceiverEndPoint
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' Nullable so that an absent or nil TransportType stays Nothing instead of falling back to
        ''' the enum's zero member.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransportTypeField As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType)

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverAddressField As String

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransportType() As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType)
            Get
                Return Me.TransportTypeField
            End Get
            Set(ByVal value As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType))
                ' Nullable.Equals treats two Nothing values as equal and otherwise compares the
                ' underlying enum values. Clearing an already empty value raises nothing, while
                ' going from a set value to Nothing raises the event.
                If (Me.TransportTypeField.Equals(value) <> True) Then
                    Me.TransportTypeField = value
                    Me.RaisePropertyChanged("TransportType")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places ReceiverAddress after TransportType; reordering it changes the expected
        ''' element sequence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ReceiverAddress() As String
            Get
                Return Me.ReceiverAddressField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ReceiverAddressField, value) <> True) Then
                    Me.ReceiverAddressField = value
                    Me.RaisePropertyChanged("ReceiverAddress")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Identical in behaviour to the helper in the other classes, with each class keeping its
        ''' own event and helper.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Wraps the outcome of a prefill lookup: a list of form tasks plus three found flags. It
    ''' belongs to a different XML namespace from the notification types above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", Name:="PrefillDataBEv2")>  _
    Public Class PrefillDataBEv2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' The task list is Nothing when the element is absent. Callers reading
        ''' PreFillFormTaskBEList should test for Nothing before iterating.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormTaskBEListField As Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEv2List

        ''' <summary>
        ''' The three Boolean flags default to False when missing. A received False therefore looks
        ''' the same as an omitted flag.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrefillDataFoundField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RegisterPrefillDataFoundField As Boolean

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SOPrefillDataFoundField As Boolean

        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' All four members lack Order, so they are serialized in alphabetical order of their
        ''' names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillFormTaskBEList() As Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEv2List
            Get
                Return Me.PreFillFormTaskBEListField
            End Get
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEv2List)
                If (Object.ReferenceEquals(Me.PreFillFormTaskBEListField, value) <> True) Then
                    Me.PreFillFormTaskBEListField = value
                    Me.RaisePropertyChanged("PreFillFormTaskBEList")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrefillDataFound() As Boolean
            Get
                Return Me.PrefillDataFoundField
            End Get
            Set(ByVal value As Boolean)
                ' Setting False on a fresh object raises no event, because the field already holds
                ' False.
                If (Me.PrefillDataFoundField.Equals(value) <> True) Then
                    Me.PrefillDataFoundField = value
                    Me.RaisePropertyChanged("PrefillDataFound")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property RegisterPrefillDataFound() As Boolean
            Get
                Return Me.RegisterPrefillDataFoundField
            End Get
            Set(ByVal value As Boolean)
                If (Me.RegisterPrefillDataFoundField.Equals(value) <> True) Then
                    Me.RegisterPrefillDataFoundField = value
                    Me.RaisePropertyChanged("RegisterPrefillDataFound")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the other two flags, SOPrefillDataFound is only stored here; nothing in this class
        ''' links it to PrefillDataFound or RegisterPrefillDataFound.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SOPrefillDataFound() As Boolean
            Get
                Return Me.SOPrefillDataFoundField
            End Get
            Set(ByVal value As Boolean)
                If (Me.SOPrefillDataFoundField.Equals(value) <> True) Then
                    Me.SOPrefillDataFoundField = value
                    Me.RaisePropertyChanged("SOPrefillDataFound")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises the event with the property name, as in the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Describes one prefill form task: the service and owner codes, the reportee, references, and
    ''' optional lists of forms, attachments, identity fields and notifications. No member sets an
    ''' Order, so the whole contract is serialized in alphabetical order of its member names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", Name:="PrefillFormTaskv2")>  _
    Public Class PrefillFormTaskv2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged

        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' ExternalServiceCode, ExternalServiceEditionCode, ExternalShipmentReference, Reportee and
        ''' ServiceOwnerCode are the five fields without OptionalField. They match the five members
        ''' marked IsRequired below.
        ''' </summary>
        Private ExternalServiceCodeField As String

        Private ExternalServiceEditionCodeField As Integer

        Private ExternalShipmentReferenceField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IdentityFieldHashCodeField As String

        ''' <summary>
        ''' A Guid field defaults to Guid.Empty when the element is missing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LargeInboundReferenceField As System.Guid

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
        ''' Keeps unknown elements across a round trip, as in the other contracts.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set(ByVal value As System.Runtime.Serialization.ExtensionDataObject)
                Me.extensionDataField = value
            End Set
        End Property

        ''' <summary>
        ''' IsRequired:=true makes the data contract deserializer throw a SerializationException
        ''' when this element is absent from the input.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceCode() As String
            Get
                Return Me.ExternalServiceCodeField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExternalServiceCodeField, value) <> True) Then
                    Me.ExternalServiceCodeField = value
                    Me.RaisePropertyChanged("ExternalServiceCode")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The Integer edition code is required, so it must be present on read. A value of 0 is
        ''' still accepted, because only its presence is checked.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ExternalServiceEditionCode() As Integer
            Get
                Return Me.ExternalServiceEditionCodeField
            End Get
            Set(ByVal value As Integer)
                ' Equals on Integer means assigning the same edition number again raises no event.
                If (Me.ExternalServiceEditionCodeField.Equals(value) <> True) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ExternalShipmentReferenceField, value) <> True) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.IdentityFieldHashCodeField, value) <> True) Then
                    Me.IdentityFieldHashCodeField = value
                    Me.RaisePropertyChanged("IdentityFieldHashCode")
                End If
            End Set
        End Property

        ''' <summary>
        ''' LargeInboundReference is optional and stays Guid.Empty when not supplied.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LargeInboundReference() As System.Guid
            Get
                Return Me.LargeInboundReferenceField
            End Get
            Set(ByVal value As System.Guid)
                ' Guid.Equals compares all 128 bits, so only a different Guid raises the event.
                If (Me.LargeInboundReferenceField.Equals(value) <> True) Then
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
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.PrefillAttachmentBEList)
                If (Object.ReferenceEquals(Me.PreFillAttachmentsField, value) <> True) Then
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
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.PrefillFormBEList)
                If (Object.ReferenceEquals(Me.PreFillFormsField, value) <> True) Then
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
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.PreFillIdentityFieldBEList)
                If (Object.ReferenceEquals(Me.PreFillIdentityFieldsField, value) <> True) Then
                    Me.PreFillIdentityFieldsField = value
                    Me.RaisePropertyChanged("PreFillIdentityFields")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Like the other list members, PrefillNotifications keeps the caller's list instance
        ''' rather than a copy.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrefillNotifications() As Altinn_GetPrefillDataBasicV2.NotificationBEList
            Get
                Return Me.PrefillNotificationsField
            End Get
            Set(ByVal value As Altinn_GetPrefillDataBasicV2.NotificationBEList)
                If (Object.ReferenceEquals(Me.PrefillNotificationsField, value) <> True) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ReceiversReferenceField, value) <> True) Then
                    Me.ReceiversReferenceField = value
                    Me.RaisePropertyChanged("ReceiversReference")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Reportee is required, so a task without it fails deserialization instead of arriving
        ''' with Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property Reportee() As String
            Get
                Return Me.ReporteeField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ReporteeField, value) <> True) Then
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
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.SendersReferenceField, value) <> True) Then
                    Me.SendersReferenceField = value
                    Me.RaisePropertyChanged("SendersReference")
                End If
            End Set
        End Property

        ''' <summary>
        ''' ServiceOwnerCode is the last required member, and alphabetically it is also the last
        ''' member written for a task.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property ServiceOwnerCode() As String
            Get
                Return Me.ServiceOwnerCodeField
            End Get
            Set(ByVal value As String)
                If (Object.ReferenceEquals(Me.ServiceOwnerCodeField, value) <> True) Then
                    Me.ServiceOwnerCodeField = value
                    Me.RaisePropertyChanged("ServiceOwnerCode")
                End If
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raises PropertyChanged synchronously for the named property once its backing field holds
        ''' the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
