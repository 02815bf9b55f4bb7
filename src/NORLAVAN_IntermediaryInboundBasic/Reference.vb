' Defines two serializable data contracts: AltinnFault carries error details, and Signature
' carries end-user-system sign-off data. Data-contract attributes map each public property to an
' XML element in a fixed namespace. ExtensionData keeps incoming elements that match no property,
' so they survive a read-then-write round trip. Each setter stores the value and raises
' PropertyChanged only when it sees a change. The two classes share no state and need no call
' order. Option Strict Off relaxes implicit conversion checks for the whole file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Runtime.Serialization

Namespace NORLAVAN_IntermediaryInboundBasic
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AltinnFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Marked NonSerialized, so a Serializable-style formatter skips it; only the data-contract
        ''' path fills it, through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a formatter read an older stream that lacks this field without
        ''' failing; the field then stays Nothing.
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
        ''' Defaults to 0 when no value arrives, so 0 cannot be told apart from an absent ErrorID.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserGuidField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As String
        
        ''' <summary>
        ''' The data-contract serializer puts unmatched elements here on read and writes them back
        ''' on write. Browsable(false) hides the property from designer property grids. Unlike the
        ''' other setters, this one never raises PropertyChanged.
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
        ''' No Order is set on any member of this class, so members are written in ordinal
        ''' alphabetical order, which here matches declaration order: ErrorGuid comes before ErrorID
        ''' because 'G' sorts before 'I'. With EmitDefaultValue left at its default, a Nothing value
        ''' is still written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AltinnErrorMessage() As String
            Get
                Return Me.AltinnErrorMessageField
            End Get
            Set
                ' The comparison is by reference, not by text. Assigning a different String
                ' instance with the same characters still raises the event. Assigning the same
                ' instance, or Nothing when the field is already Nothing, raises nothing.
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
                ' Integers compare by value. On a new instance, setting 0 raises no event because
                ' the field already holds 0. Setting 42 raises one event, and setting 42 again
                ' raises none.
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
        ''' Handlers receive the property name as a string, so renaming a property also means
        ''' changing the literal passed in its setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' Handlers run synchronously after the field is assigned, so they read the new value.
        ''' Being Protected, it is also callable from derived classes and other parts of this
        ''' partial class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="Signature", [Namespace]:="http://www.altinn.no/services/Intermediary/Shipment/IntermediaryIn"& _ 
        "bound/2009/10"),  _
     System.SerializableAttribute()>  _
    Partial Public Class Signature
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept out of Serializable-style serialization, just like the field of the same name in
        ''' AltinnFault.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemReferenceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemUserIdField As String
        
        ''' <summary>
        ''' Holds the default Date value until one is set. Because its DataMember does not turn off
        ''' EmitDefaultValue, that default is still written out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemLoginDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemSignatureDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemVersionField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EndUserSystemSignatureLogIdField As String
        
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
        ''' With EmitDefaultValue false, a Nothing value is left out of the output rather than
        ''' written as nil. No Order is set, so this member and EndUserSystemUserId are written
        ''' first, in alphabetical order.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property EndUserSystemUserId() As String
            Get
                Return Me.EndUserSystemUserIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EndUserSystemUserIdField, value) <> true) Then
                    Me.EndUserSystemUserIdField = value
                    Me.RaisePropertyChanged("EndUserSystemUserId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Members with an explicit Order follow those without one. The element sequence is
        ''' therefore EndUserSystemReference, EndUserSystemUserId, then Order 2, 3, 4 and 5.
        ''' Changing an Order value reorders the XML, and a receiver that expects this sequence
        ''' would no longer match it.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2)>  _
        Public Property EndUserSystemLoginDateTime() As Date
            Get
                Return Me.EndUserSystemLoginDateTimeField
            End Get
            Set
                ' Date.Equals compares only the tick count. Assigning the same instant with a
                ' different Kind raises no event and keeps the old Kind.
                If (Me.EndUserSystemLoginDateTimeField.Equals(value) <> true) Then
                    Me.EndUserSystemLoginDateTimeField = value
                    Me.RaisePropertyChanged("EndUserSystemLoginDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Written third among the ordered members, and always emitted, even when it still holds
        ''' the default Date.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3)>  _
        Public Property EndUserSystemSignatureDateTime() As Date
            Get
                Return Me.EndUserSystemSignatureDateTimeField
            End Get
            Set
                If (Me.EndUserSystemSignatureDateTimeField.Equals(value) <> true) Then
                    Me.EndUserSystemSignatureDateTimeField = value
                    Me.RaisePropertyChanged("EndUserSystemSignatureDateTime")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 places this after both timestamps. A Nothing value is left out entirely, so a
        ''' reader sees no element at all.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property EndUserSystemVersion() As String
            Get
                Return Me.EndUserSystemVersionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EndUserSystemVersionField, value) <> true) Then
                    Me.EndUserSystemVersionField = value
                    Me.RaisePropertyChanged("EndUserSystemVersion")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The highest Order, so it is always the last element that Signature writes.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property EndUserSystemSignatureLogId() As String
            Get
                Return Me.EndUserSystemSignatureLogIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EndUserSystemSignatureLogIdField, value) <> true) Then
                    Me.EndUserSystemSignatureLogIdField = value
                    Me.RaisePropertyChanged("EndUserSystemSignatureLogId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Behaves exactly like the AltinnFault helper: a no-op without handlers, synchronous
        ''' otherwise.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
