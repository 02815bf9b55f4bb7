' Data contracts that DataContractSerializer reads from and writes to the remote service's XML.
' AltinnFault carries error details and PrefillDataBE carries a prefill task list with a status.
' Each class keeps its values in private fields exposed through DataMember properties. Each setter
' raises PropertyChanged only when the new value differs from the stored one, so bound UI
' refreshes only on real changes. ExtensionData keeps XML elements that the contract does not know
' about, so a received object can be sent back without losing them. Both classes are Partial, so
' members can be added in another file without editing these definitions.
Namespace NORLAVAN_GetPrefillDataBasicV2
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10"),  _
     System.SerializableAttribute()>  _
    Partial Public Class AltinnFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps unknown-element data out of [Serializable] binary streams.
        ''' DataContractSerializer reaches it instead through the ExtensionData property.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization accept streams that lack this field, leaving
        ''' it Nothing instead of failing. The same applies to the fields below.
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
        ''' When ErrorID is missing from the message the field keeps Integer's default of 0. A
        ''' stored 0 therefore cannot be told apart from an absent value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserGuidField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As String
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids. Its setter raises no PropertyChanged,
        ''' since it holds serializer bookkeeping rather than bound data.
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
        Public Property AltinnErrorMessage() As String
            Get
                Return Me.AltinnErrorMessageField
            End Get
            Set
                ' The comparison uses reference identity, not string equality. Assigning a
                ' different String instance with the same text still stores it and raises the
                ' event. Assigning the same instance, or Nothing over Nothing, does neither.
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
                ' Integer.Equals compares values. Setting 5 when 5 is already stored raises no
                ' event, while changing 5 to 6 stores the value and notifies.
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
        ''' Subscribers receive the property name as text. It must match the names passed to
        ''' RaisePropertyChanged, which are the public property names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' In VB, RaiseEvent does nothing when no handler is attached, so setters can call this
        ''' without checking for subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="PrefillDataBE", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/PreFill/2009/10"),  _
     System.SerializableAttribute()>  _
    Partial Public Class PrefillDataBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same pattern as AltinnFault: unknown XML is kept here, is excluded from binary
        ''' serialization, and is exposed only through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The list type comes from another namespace. Only its reference is stored, and replacing
        ''' it with another instance raises PreFillFormTaskBEList.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private PreFillFormTaskBEListField As Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEList
        
        ''' <summary>
        ''' Left unassigned, this holds its type's default value until deserialization or the Status
        ''' setter changes it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As PrefillStatus
        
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
        Public Property PreFillFormTaskBEList() As Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEList
            Get
                Return Me.PreFillFormTaskBEListField
            End Get
            Set
                ' Reference identity again: changing items inside the existing list raises
                ' nothing. Only assigning a different list object, or Nothing, notifies.
                If (Object.ReferenceEquals(Me.PreFillFormTaskBEListField, value) <> true) Then
                    Me.PreFillFormTaskBEListField = value
                    Me.RaisePropertyChanged("PreFillFormTaskBEList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As PrefillStatus
            Get
                Return Me.StatusField
            End Get
            Set
                ' Status uses Equals instead of ReferenceEquals, so an equal value assigned again
                ' is ignored and no event fires.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class has its own copy of this helper, which raises only that class's event.
        ''' Protected access lets partial or derived code notify for extra properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
