Option Strict On
Option Explicit On


Namespace NORLAVAN_SystemAuthentication
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
    Public Class AltinnFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AltinnErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AltinnExtendedErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AltinnLocalizedErrorMessageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorGuidField As String
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AltinnErrorMessage() As String
            Get
                Return Me.AltinnErrorMessageField
            End Get
            Set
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
