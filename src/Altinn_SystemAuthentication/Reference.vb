' Declares three serializable data contracts: AltinnFault carries error text, error ids and user
' identifiers; AuthenticationChallengeRequestBE carries an auth method, a system user name, a
' password and UserSSN; AuthenticationChallengeBE carries a message, a ChallengeRequestResult
' status and a ValidFrom/ValidTo window. Each class keeps one private backing field per property,
' and the properties marked DataMember are the ones the data-contract serializer reads and writes.
' Every setter compares the incoming value with its field, stores it only when it differs, and
' then raises PropertyChanged through the class's own RaisePropertyChanged. Elements the
' serializer does not recognise are kept in ExtensionData and written back out on the next
' serialization.
Option Strict On
Option Explicit On

Imports System
Imports System.Runtime.Serialization

Namespace Altinn_SystemAuthentication
    
    ''' <summary>
    ''' Fault payload. The Name and Namespace in DataContract, not the VB class name, decide which
    ''' XML element maps onto this type, so renaming the class is harmless but editing either
    ''' argument stops incoming faults from matching.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class AltinnFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this out of [Serializable] binary serialization, so a binary copy of
        ''' the object loses any unrecognised elements; they survive only data-contract round trips.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets binary deserialization of a stream that lacks this field leave it at
        ''' Nothing instead of failing; the same applies to every backing field below.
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
        ''' An Integer defaults to 0, so a payload that omits ErrorID reads back as 0 and cannot be
        ''' told apart from an explicit 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ErrorIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserGuidField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserIdField As String
        
        ''' <summary>
        ''' Browsable(False) hides this from property grids. The serializer fills it with elements
        ''' it did not recognise and emits them again when writing, so replacing or clearing it
        ''' drops those elements from the next write.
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
                ' ReferenceEquals tests instance identity, not text: assigning a different String
                ' object with the same characters still stores it and raises PropertyChanged,
                ' while re-assigning the same instance, or Nothing over Nothing, changes nothing
                ' and raises nothing. The other String setters follow the same rule.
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
                ' For the Integer, Equals compares values: setting 5 while 5 is held is silent,
                ' and on a fresh object setting 0 is silent too because the field already starts
                ' at 0.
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
        ''' Each class declares its own event; there is no shared base, so a listener must subscribe
        ''' to each instance separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce its own properties. The string passed must
        ''' match the property name exactly, because listeners see only that name. RaiseEvent does
        ''' nothing when no handler is attached, so setters called before any subscription,
        ''' including during deserialization, cost only the comparison.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Input contract holding four optional strings. With default DataMember settings a member left
    ''' as Nothing is still written, as a nil element, rather than omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticationChallengeRequestBE", [Namespace]:="http://schemas.altinn.no/services/Authentication/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class AuthenticationChallengeRequestBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AuthMethodField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SystemUserNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserPasswordField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UserSSNField As String
        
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
        Public Property AuthMethod() As String
            Get
                Return Me.AuthMethodField
            End Get
            Set
                ' Written as "= false" rather than "<> true", but the test is the same identity
                ' check used in AltinnFault.
                If (Object.ReferenceEquals(Me.AuthMethodField, value) = false) Then
                    Me.AuthMethodField = value
                    Me.RaisePropertyChanged("AuthMethod")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SystemUserName() As String
            Get
                Return Me.SystemUserNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SystemUserNameField, value) = false) Then
                    Me.SystemUserNameField = value
                    Me.RaisePropertyChanged("SystemUserName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserPassword() As String
            Get
                Return Me.UserPasswordField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserPasswordField, value) = false) Then
                    Me.UserPasswordField = value
                    Me.RaisePropertyChanged("UserPassword")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UserSSN() As String
            Get
                Return Me.UserSSNField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UserSSNField, value) = false) Then
                    Me.UserSSNField = value
                    Me.RaisePropertyChanged("UserSSN")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Output contract sharing the request's XML namespace. Its Status and date members are value
    ''' types, so when they are absent from a payload they take their type's default value rather
    ''' than Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AuthenticationChallengeBE", [Namespace]:="http://schemas.altinn.no/services/Authentication/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class AuthenticationChallengeBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        ''' <summary>
        ''' ChallengeRequestResult is assigned and compared only through Equals in the setter below;
        ''' nothing here checks that the value is one the type defines.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As ChallengeRequestResult
        
        ''' <summary>
        ''' A Date cannot be Nothing, so an absent ValidFrom or ValidTo reads back as the default
        ''' Date, and the caller must treat that value as "not supplied".
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidFromField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ValidToField As Date
        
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
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MessageField, value) = false) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As ChallengeRequestResult
            Get
                Return Me.StatusField
            End Get
            Set
                ' Status uses Equals rather than ReferenceEquals because it is compared by value;
                ' assigning an equal value again raises no event.
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValidFrom() As Date
            Get
                Return Me.ValidFromField
            End Get
            Set
                ' Date.Equals compares ticks only and ignores Kind: replacing a Local value with a
                ' Utc value of the same ticks raises no event and leaves the stored Kind as Local.
                If (Me.ValidFromField.Equals(value) <> true) Then
                    Me.ValidFromField = value
                    Me.RaisePropertyChanged("ValidFrom")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ValidTo() As Date
            Get
                Return Me.ValidToField
            End Get
            Set
                ' ValidTo is set independently of ValidFrom; the setters do not check that ValidTo
                ' falls on or after ValidFrom.
                If (Me.ValidToField.Equals(value) <> true) Then
                    Me.ValidToField = value
                    Me.RaisePropertyChanged("ValidTo")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
