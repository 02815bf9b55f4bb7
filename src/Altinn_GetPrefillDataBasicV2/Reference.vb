' Defines serializable data contracts for prefill, identity-field and notification data: forms
' with an XML payload and signing flags, identity fields, a result object listing form tasks with
' three found flags, and notifications with text tokens, receiver endpoints and a transport-type
' enumeration. The list classes are plain generic lists, and their contract attributes fix the
' element name of each item. The entity classes nest those lists; for example, Notification holds
' a TextTokenSubstitutionBEList and a ReceiverEndPointBEList. Each entity class keeps its state in
' private fields and exposes it through properties that raise PropertyChanged only when the stored
' value changes. Each also carries an ExtensionData bag, so undeclared XML elements survive being
' read and written back. Nothing here performs a call; the types only shape what the serializer
' reads and writes.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.ServiceModel


Namespace Altinn_GetPrefillDataBasicV2
    
    ''' <summary>
    ''' Carries one form: its format identity and version, the form content as an XML string, a
    ''' sender's reference and two optional signing flags. None of its members has an Order value,
    ''' so the serializer writes them in alphabetical order: DataFormatID, DataFormatVersion,
    ''' FormDataXML, SendersReference, SignedByDefault, SigningLocked.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillForm", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillForm
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this bag out of [Serializable] runtime serialization; the data
        ''' contract serializer reaches it through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private DataFormatIDField As String
        
        ''' <summary>
        ''' An Integer, so a version that is never set is 0, and it is still written because the
        ''' member is required and not nullable.
        ''' </summary>
        Private DataFormatVersionField As Integer
        
        ''' <summary>
        ''' The form content is kept as XML text inside a string, so the serializer escapes it as
        ''' character data rather than nesting it as child elements.
        ''' </summary>
        Private FormDataXMLField As String
        
        Private SendersReferenceField As String
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization of payloads that lack this field
        ''' succeed, leaving the field Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SignedByDefaultField As System.Nullable(Of Boolean)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SigningLockedField As System.Nullable(Of Boolean)
        
        ''' <summary>
        ''' Holds any elements the contract does not declare, captured during deserialization and
        ''' written back during serialization, so an instance read and then sent on keeps them;
        ''' Browsable(False) hides the property from property grids.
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
        ''' IsRequired makes deserialization throw a SerializationException when this element is
        ''' absent; the same applies to the next three members but not to the two signing flags.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property DataFormatID() As String
            Get
                Return Me.DataFormatIDField
            End Get
            Set
                ' ReferenceEquals compares instances, not text: assigning a different String
                ' object with the same characters counts as a change and raises the event, while
                ' assigning the same instance, or Nothing over Nothing, raises nothing.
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
                ' Integer Equals compares values, so setting 3 when the field already holds 3
                ' raises nothing, while setting 4 stores it and notifies "DataFormatVersion".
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
        
        ''' <summary>
        ''' Without IsRequired, an absent element leaves this property Nothing, and the Nullable
        ''' type keeps that distinct from an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SignedByDefault() As System.Nullable(Of Boolean)
            Get
                Return Me.SignedByDefaultField
            End Get
            Set
                ' Nullable(Of Boolean).Equals treats two Nothing values as equal and Nothing as
                ' different from False, so moving from Nothing to False raises a notification.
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
        
        ''' <summary>
        ''' Backed by the hidden PropertyChangedEvent field that RaisePropertyChanged reads; every
        ''' data member setter in this class raises it after storing the new value, while the
        ''' ExtensionData setter does not.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own property name as a literal string, so renaming a property
        ''' without changing that string leaves listeners notified under the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the Nothing test means that a handler removed
            ' on another thread between the test and the call cannot cause a
            ' NullReferenceException.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing, and the new value is stored without any
            ' notification.
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a field value with an index. Both are strings, and neither is required, so either may
    ''' arrive as Nothing; instances travel in PreFillIdentityFieldBEList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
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
        ''' The index is typed as String, not as a number, so no numeric range or format is enforced
        ''' on it here.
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
                If (Object.ReferenceEquals(Me.FieldValueField, value) <> true) Then
                    Me.FieldValueField = value
                    Me.RaisePropertyChanged("FieldValue")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' With no Order value, Index is written after FieldValue, because members without an order
        ''' are sorted alphabetically.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Index() As String
            Get
                Return Me.IndexField
            End Get
            Set
                If (Object.ReferenceEquals(Me.IndexField, value) <> true) Then
                    Me.IndexField = value
                    Me.RaisePropertyChanged("Index")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one notification: a from address, two identifiers, a shipment time, language and
    ''' type codes, text tokens and receiver endpoints. Members without an Order value go first in
    ''' alphabetical order (FromAddress, NotificationID, ReporteeElementID, ShipmentDateTime). The
    ''' members with Order 4 to 7 follow, so the wire sequence ends LanguageCode, NotificationType,
    ''' TextTokens, ReceiverEndPoints.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Notification", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class Notification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromAddressField As String
        
        ''' <summary>
        ''' Value types: an unset NotificationID or ReporteeElementID holds 0 and is still
        ''' serialized, so an instance that never sets them sends 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIDField As Integer
        
        ''' <summary>
        ''' A Date that is never set holds Date.MinValue, and it is written out like any other value
        ''' because the member is not nullable.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShipmentDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationTypeField As String
        
        ''' <summary>
        ''' Nested list types: a Nothing list is serialized as a nil element, while an empty list
        ''' yields an element with no items.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TextTokensField As TextTokenSubstitutionBEList
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverEndPointsField As ReceiverEndPointBEList
        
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
                If (Object.ReferenceEquals(Me.FromAddressField, value) <> true) Then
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
            Set
                If (Me.NotificationIDField.Equals(value) <> true) Then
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
            Set
                If (Me.ReporteeElementIDField.Equals(value) <> true) Then
                    Me.ReporteeElementIDField = value
                    Me.RaisePropertyChanged("ReporteeElementID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShipmentDateTime() As Date
            Get
                Return Me.ShipmentDateTimeField
            End Get
            Set
                ' Date.Equals compares ticks only, so assigning a value with the same ticks but a
                ' different Kind counts as no change, raises no notification and leaves the old
                ' Kind stored.
                If (Me.ShipmentDateTimeField.Equals(value) <> true) Then
                    Me.ShipmentDateTimeField = value
                    Me.RaisePropertyChanged("ShipmentDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places LanguageCode after the four unordered members; only the relative size of
        ''' the Order values matters, so the missing 0 to 3 need no members.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4)>  _
        Public Property LanguageCode() As String
            Get
                Return Me.LanguageCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LanguageCodeField, value) <> true) Then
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
            Set
                If (Object.ReferenceEquals(Me.NotificationTypeField, value) <> true) Then
                    Me.NotificationTypeField = value
                    Me.RaisePropertyChanged("NotificationType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the whole list raises TextTokens, but adding or removing items in the existing
        ''' list keeps the same reference and raises nothing, since List itself sends no
        ''' notifications.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6)>  _
        Public Property TextTokens() As TextTokenSubstitutionBEList
            Get
                Return Me.TextTokensField
            End Get
            Set
                If (Object.ReferenceEquals(Me.TextTokensField, value) <> true) Then
                    Me.TextTokensField = value
                    Me.RaisePropertyChanged("TextTokens")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 is the highest in this class, so ReceiverEndPoints is always the last element
        ''' written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7)>  _
        Public Property ReceiverEndPoints() As ReceiverEndPointBEList
            Get
                Return Me.ReceiverEndPointsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReceiverEndPointsField, value) <> true) Then
                    Me.ReceiverEndPointsField = value
                    Me.RaisePropertyChanged("ReceiverEndPoints")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A plain List(Of TextToken) whose ItemName writes each item as a TextToken element; it
    ''' declares no members of its own, so it carries no ExtensionData bag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="TextTokenSubstitutionBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="TextToken"),  _
     System.SerializableAttribute()>  _
    Public Class TextTokenSubstitutionBEList
        Inherits System.Collections.Generic.List(Of TextToken)
    End Class
    
    ''' <summary>
    ''' Each item is written under a ReceiverEndPoint element, in the same order as in the list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ReceiverEndPointBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="ReceiverEndPoint"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiverEndPointBEList
        Inherits System.Collections.Generic.List(Of ReceiverEndPoint)
    End Class
    
    ''' <summary>
    ''' Pairs a token number with a token value string for a notification's TextTokens list; a
    ''' TokenNum that is never set stays 0 and is still sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TextToken", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class TextToken
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenNumField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TokenValueField As String
        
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
                If (Me.TokenNumField.Equals(value) <> true) Then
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
                ' The same reference test applies here: an equal string held in another instance
                ' still raises "TokenValue".
                If (Object.ReferenceEquals(Me.TokenValueField, value) <> true) Then
                    Me.TokenValueField = value
                    Me.RaisePropertyChanged("TokenValue")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Names one receiver by a transport type and an address. TransportType has no Order and
    ''' ReceiverAddress has Order 1, so TransportType is always written first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiverEndPoint", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiverEndPoint
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Nullable, so an endpoint can leave the transport unspecified; Nothing serializes as a
        ''' nil element rather than falling back to SMS, the enumeration's zero value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransportTypeField As System.Nullable(Of TransportType)
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverAddressField As String
        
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
        Public Property TransportType() As System.Nullable(Of TransportType)
            Get
                Return Me.TransportTypeField
            End Get
            Set
                ' Nullable(Of TransportType).Equals checks HasValue and then the enum value, so
                ' Email to EmailPreferred is a change, and so is Nothing to SMS even though SMS is
                ' 0.
                If (Me.TransportTypeField.Equals(value) <> true) Then
                    Me.TransportTypeField = value
                    Me.RaisePropertyChanged("TransportType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1)>  _
        Public Property ReceiverAddress() As String
            Get
                Return Me.ReceiverAddressField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReceiverAddressField, value) <> true) Then
                    Me.ReceiverAddressField = value
                    Me.RaisePropertyChanged("ReceiverAddress")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A list of plain strings, each written as a DataFormatID element, so it serializes as a
    ''' sequence of bare identifiers rather than as PrefillForm objects. Its contract namespace
    ''' differs from the one used by PrefillForm and the other prefill lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="PreFillRequestBEList", [Namespace]:="http://www.altinn.no/services/ServiceEngine/PreFill/2010/10", ItemName:="DataFormatID"),  _
     System.SerializableAttribute()>  _
    Public Class PreFillRequestBEList
        Inherits System.Collections.Generic.List(Of String)
    End Class
    
    ''' <summary>
    ''' Result container holding a list of form tasks and three Boolean flags. Members without an
    ''' order are sorted by ordinal comparison, where an upper-case F sorts before a lower-case f,
    ''' so the order is PreFillFormTaskBEList, PrefillDataFound, RegisterPrefillDataFound,
    ''' SOPrefillDataFound.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillDataBEv2", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillDataBEv2
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormTaskBEListField As PreFillFormTaskBEv2List
        
        ''' <summary>
        ''' Booleans default to False and are always serialized, so a payload that omits a flag and
        ''' one that sends False read back the same.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PrefillDataFoundField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RegisterPrefillDataFoundField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SOPrefillDataFoundField As Boolean
        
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
        ''' After deserialization this may be Nothing when the element is nil or absent, as well as
        ''' an empty list, so readers meet both cases.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PreFillFormTaskBEList() As PreFillFormTaskBEv2List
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property PrefillDataFound() As Boolean
            Get
                Return Me.PrefillDataFoundField
            End Get
            Set
                ' Boolean Equals compares values, so setting False on a fresh instance raises no
                ' notification.
                If (Me.PrefillDataFoundField.Equals(value) <> true) Then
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
            Set
                If (Me.RegisterPrefillDataFoundField.Equals(value) <> true) Then
                    Me.RegisterPrefillDataFoundField = value
                    Me.RaisePropertyChanged("RegisterPrefillDataFound")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SOPrefillDataFound() As Boolean
            Get
                Return Me.SOPrefillDataFoundField
            End Get
            Set
                If (Me.SOPrefillDataFoundField.Equals(value) <> true) Then
                    Me.SOPrefillDataFoundField = value
                    Me.RaisePropertyChanged("SOPrefillDataFound")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' ItemName, not the item's type name, fixes the element name: each item is emitted under a
    ''' PrefillFormTaskv2 element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="PreFillFormTaskBEv2List", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", ItemName:="PrefillFormTaskv2"),  _
     System.SerializableAttribute()>  _
    Public Class PreFillFormTaskBEv2List
        Inherits System.Collections.Generic.List(Of PrefillFormTaskv2)
    End Class
    
    ''' <summary>
    ''' Groups PrefillForm items, each written as a PrefillForm element; because four PrefillForm
    ''' members are required, one item that lacks any of them makes deserialization of the whole
    ''' list fail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="PrefillFormBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", ItemName:="PrefillForm"),  _
     System.SerializableAttribute()>  _
    Public Class PrefillFormBEList
        Inherits System.Collections.Generic.List(Of PrefillForm)
    End Class
    
    ''' <summary>
    ''' Each identity field is written under a PreFillIdentityFieldBE element, which matches the
    ''' item class's own contract name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="PreFillIdentityFieldBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10", ItemName:="PreFillIdentityFieldBE"),  _
     System.SerializableAttribute()>  _
    Public Class PreFillIdentityFieldBEList
        Inherits System.Collections.Generic.List(Of PreFillIdentityFieldBE)
    End Class
    
    ''' <summary>
    ''' Each Notification item is written under a Notification element, so a list of two
    ''' notifications yields two sibling Notification elements inside this list's element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="NotificationBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="Notification"),  _
     System.SerializableAttribute()>  _
    Public Class NotificationBEList
        Inherits System.Collections.Generic.List(Of Notification)
    End Class
    
    ''' <summary>
    ''' Lists the transport choices a ReceiverEndPoint can name. EnumMember without a Value
    ''' serializes each member by name, so the wire carries text such as Email rather than 1, and
    ''' renaming a member changes the contract while renumbering does not. An integer cast to this
    ''' type that matches no member cannot be serialized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TransportType", [Namespace]:="http://schemas.altinn.no/serviceengine/formsengine/2009/10")>  _
    Public Enum TransportType As Integer
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SMS = 0
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Email = 1
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        IM = 2
        
        ''' <summary>
        ''' Both is a member of its own, not a bit combination; the enumeration has no Flags
        ''' attribute, so 3 is not read as SMS plus Email.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Both = 3
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        SMSPreferred = 4
        
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        EmailPreferred = 5
    End Enum
    
End Namespace
