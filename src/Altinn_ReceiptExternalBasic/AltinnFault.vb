' Holds error details as a data contract under the fault namespace given below: error texts,
' identifiers and user references. Every member uses a plain DataMember with no Order or
' EmitDefaultValue setting, so each one, including Nothing strings and a zero ErrorID, is written
' on serialization, ordered alphabetically by member name. Setters store a new value and raise
' PropertyChanged only when it differs, by reference for strings and by value for the integer.
Namespace Altinn_ReceiptExternalBasic
    
    ''' <summary>
    ''' The contract name and namespace must match what the sender uses, or the serializer will not
    ''' recognise the incoming detail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class AltinnFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Keeps unknown incoming members so a round trip writes them back; excluded from binary
        ''' serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField on these fields allows binary deserialization of data that lacks them,
        ''' leaving Nothing or 0.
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
        ''' ErrorID is the only value-type member, so it reads 0 rather than Nothing when the source
        ''' had no value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserGuidField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As String
        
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
        ''' Without EmitDefaultValue false, a Nothing message is still written as an element marked
        ''' nil.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AltinnErrorMessage() As String
            Get
                Return Me.AltinnErrorMessageField
            End Get
            Set
                ' Reference comparison: a different string instance with equal text is stored and
                ' raises the event.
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
        
        ''' <summary>
        ''' Held as a string, so the serializer does no GUID format check on it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Zero is written too, since default values are emitted.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ErrorID() As Integer
            Get
                Return Me.ErrorIDField
            End Get
            Set
                ' Compares by value, so setting the current number again raises no event.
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
        
        ''' <summary>
        ''' UserId is a string, unlike the integer ErrorID, so non-numeric values pass through
        ''' unchanged.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raising with no attached handlers is a no-op, so the setters need no subscriber check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
