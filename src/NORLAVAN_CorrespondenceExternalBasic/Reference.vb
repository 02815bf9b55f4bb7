' Defines the serializable data contracts for correspondence attachments, correspondence links and
' notifications, together with the notification's receiver endpoints and text tokens. Each class
' pairs private backing fields with public DataMember properties. Every property setter except
' ExtensionData first compares the new value with the stored one, assigns it, and only then calls
' RaisePropertyChanged, so bound listeners hear about real changes only. InternalNotification ties
' the types together: it holds an InternalReceiverEndPointBEList and a
' TextTokenSubstitutionBEList, which are plain List subclasses whose items are
' InternalReceiverEndPoint and TextToken objects. ExtensionData on each class keeps unknown
' incoming elements so they survive a round trip.
Namespace NORLAVAN_CorrespondenceExternalBasic
    
    ''' <summary>
    ''' The Name and Namespace in DataContractAttribute fix the XML element identity, so renaming
    ''' the CLR class leaves the wire format unchanged, while editing either string breaks matching
    ''' with the other side. Serializable also permits field-based runtime serialization, and
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="AttachmentBE", [Namespace]:="http://www.altinn.no/services/ServiceEngine/ReporteeElementList/2009/10")>  _
    Public Class AttachmentBE
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps this field out of field-based Serializable formatting; only the data
        ''' contract serializer fills it, through the ExtensionData property.
        ''' </summary>
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' OptionalField lets a field-based stream that lacks this member still deserialize; the
        ''' field then keeps its default, which is Nothing for this byte array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentDataField() As Byte
        
        ''' <summary>
        ''' The enum type comes from the Altinn_CorrespondenceExternalBasic namespace; until set,
        ''' the field holds the enum's zero value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentFunctionTypeIDField As Altinn_CorrespondenceExternalBasic.AttachmentFunctionType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AttachmentTypeIDField As Altinn_CorrespondenceExternalBasic.AttachmentType
        
        ''' <summary>
        ''' Date is a value type, so an unset creation time reads as Date.MinValue rather than
        ''' Nothing; the contract cannot express an absent time here, unlike SentDateTime further
        ''' down.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CreatedDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FileNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IsEncryptedField As Boolean
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReporteeElementIDField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SendersReferenceField As String
        
        ''' <summary>
        ''' Browsable(false) hides this from property grids and designers. The setter neither
        ''' compares nor raises PropertyChanged. When the serializer meets elements that this
        ''' contract does not declare, it stores them here, and it writes them back out if the same
        ''' object is serialized again.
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
        ''' DataMember sits on the property, not the field, so serialization reads through the
        ''' getter and deserialization writes through the setter. With no Order given, members go
        ''' out in alphabetical order, which here matches the order of declaration.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentData() As Byte()
            Get
                Return Me.AttachmentDataField
            End Get
            Set
                ' Arrays are compared by identity. Assigning a new array holding the same bytes
                ' still stores it and raises the event. Changing bytes inside the array the getter
                ' returned alters the object with no event at all.
                If (Object.ReferenceEquals(Me.AttachmentDataField, value) <> true) Then
                    Me.AttachmentDataField = value
                    Me.RaisePropertyChanged("AttachmentData")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentFunctionTypeID() As Altinn_CorrespondenceExternalBasic.AttachmentFunctionType
            Get
                Return Me.AttachmentFunctionTypeIDField
            End Get
            Set
                ' Equals on an enum compares the underlying values, so setting the value already
                ' stored skips both the assignment and the notification.
                If (Me.AttachmentFunctionTypeIDField.Equals(value) <> true) Then
                    Me.AttachmentFunctionTypeIDField = value
                    Me.RaisePropertyChanged("AttachmentFunctionTypeID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentID() As Integer
            Get
                Return Me.AttachmentIDField
            End Get
            Set
                ' An Integer compares by value; setting 0 on a fresh object raises nothing because
                ' 0 is already the default.
                If (Me.AttachmentIDField.Equals(value) <> true) Then
                    Me.AttachmentIDField = value
                    Me.RaisePropertyChanged("AttachmentID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentName() As String
            Get
                Return Me.AttachmentNameField
            End Get
            Set
                ' Strings go through ReferenceEquals, so Nothing to Nothing is silent, but a
                ' distinct string instance with the same text is treated as a change and raises
                ' the event.
                If (Object.ReferenceEquals(Me.AttachmentNameField, value) <> true) Then
                    Me.AttachmentNameField = value
                    Me.RaisePropertyChanged("AttachmentName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AttachmentTypeID() As Altinn_CorrespondenceExternalBasic.AttachmentType
            Get
                Return Me.AttachmentTypeIDField
            End Get
            Set
                If (Me.AttachmentTypeIDField.Equals(value) <> true) Then
                    Me.AttachmentTypeIDField = value
                    Me.RaisePropertyChanged("AttachmentTypeID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CreatedDateTime() As Date
            Get
                Return Me.CreatedDateTimeField
            End Get
            Set
                ' Date.Equals compares ticks only, so a value that differs from the stored one in
                ' Kind alone counts as equal and is not stored.
                If (Me.CreatedDateTimeField.Equals(value) <> true) Then
                    Me.CreatedDateTimeField = value
                    Me.RaisePropertyChanged("CreatedDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IsEncrypted() As Boolean
            Get
                Return Me.IsEncryptedField
            End Get
            Set
                ' A fresh object holds False, so the first assignment of False raises no event;
                ' only True, or a later switch back to False, notifies.
                If (Me.IsEncryptedField.Equals(value) <> true) Then
                    Me.IsEncryptedField = value
                    Me.RaisePropertyChanged("IsEncrypted")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReporteeElementID() As Integer
            Get
                Return Me.ReporteeElementIDField
            End Get
            Set
                ' Same value comparison as AttachmentID: an unchanged Integer leaves the field
                ' alone and fires nothing.
                If (Me.ReporteeElementIDField.Equals(value) <> true) Then
                    Me.ReporteeElementIDField = value
                    Me.RaisePropertyChanged("ReporteeElementID")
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
        
        ''' <summary>
        ''' When nothing has subscribed, RaiseEvent in Visual Basic does nothing, so setters called
        ''' during deserialization raise no error.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can notify for their own members. Each setter calls it
        ''' after the field is assigned, so a handler that reads the property already sees the new
        ''' value. The string passed must match the property name exactly, or bindings will miss the
        ''' update.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract belongs to a different XML namespace from AttachmentBE, so both the Name and
    ''' the Namespace must match for a link element to be recognized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CorrespondenceLink", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Correspondence/2009/10")>  _
    Public Class CorrespondenceLink
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LinkTextField As String
        
        ''' <summary>
        ''' ReplyOptionType is referenced without qualification; until set, the field holds its zero
        ''' value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LinkTypeField As ReplyOptionType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LinkURLField As String
        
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
        Public Property LinkText() As String
            Get
                Return Me.LinkTextField
            End Get
            Set
                ' Reference comparison, as with the other string setters: equal text held in a new
                ' instance still notifies.
                If (Object.ReferenceEquals(Me.LinkTextField, value) <> true) Then
                    Me.LinkTextField = value
                    Me.RaisePropertyChanged("LinkText")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LinkType() As ReplyOptionType
            Get
                Return Me.LinkTypeField
            End Get
            Set
                ' Compared by enum value, so setting the same link type twice fires only once.
                If (Me.LinkTypeField.Equals(value) <> true) Then
                    Me.LinkTypeField = value
                    Me.RaisePropertyChanged("LinkType")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LinkURL() As String
            Get
                Return Me.LinkURLField
            End Get
            Set
                ' The URL is stored as given; the setter checks identity only and does not
                ' validate the text.
                If (Object.ReferenceEquals(Me.LinkURLField, value) <> true) Then
                    Me.LinkURLField = value
                    Me.RaisePropertyChanged("LinkURL")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The notification contract collects a sender, a language, a type name, a shipment time and
    ''' two lists. It uses the notification XML namespace, which its endpoint and token types share.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternalNotification", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10")>  _
    Public Class InternalNotification
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FromAddressField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NotificationTypeNameField As String
        
        ''' <summary>
        ''' Stays Nothing until a list is assigned; no empty list is created, so callers must check
        ''' for Nothing before adding endpoints.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverEndPointListField As InternalReceiverEndPointBEList
        
        ''' <summary>
        ''' Non-nullable like CreatedDateTime, so an unset shipment time serializes as Date.MinValue
        ''' instead of being left out.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ShipmentDateTimeField As Date
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TextTokenSubstitutionListField As TextTokenSubstitutionBEList
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NotificationTypeName() As String
            Get
                Return Me.NotificationTypeNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NotificationTypeNameField, value) <> true) Then
                    Me.NotificationTypeNameField = value
                    Me.RaisePropertyChanged("NotificationTypeName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiverEndPointList() As InternalReceiverEndPointBEList
            Get
                Return Me.ReceiverEndPointListField
            End Get
            Set
                ' Only replacing the whole list raises ReceiverEndPointList; adding or removing
                ' items through List methods changes the contents without any notification.
                If (Object.ReferenceEquals(Me.ReceiverEndPointListField, value) <> true) Then
                    Me.ReceiverEndPointListField = value
                    Me.RaisePropertyChanged("ReceiverEndPointList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ShipmentDateTime() As Date
            Get
                Return Me.ShipmentDateTimeField
            End Get
            Set
                ' Compared by ticks, as in AttachmentBE.CreatedDateTime.
                If (Me.ShipmentDateTimeField.Equals(value) <> true) Then
                    Me.ShipmentDateTimeField = value
                    Me.RaisePropertyChanged("ShipmentDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TextTokenSubstitutionList() As TextTokenSubstitutionBEList
            Get
                Return Me.TextTokenSubstitutionListField
            End Get
            Set
                ' Same rule as ReceiverEndPointList: only swapping the list reference notifies,
                ' and changes to the tokens inside stay silent.
                If (Object.ReferenceEquals(Me.TextTokenSubstitutionListField, value) <> true) Then
                    Me.TextTokenSubstitutionListField = value
                    Me.RaisePropertyChanged("TextTokenSubstitutionList")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' CollectionDataContract serializes the list as a sequence of child elements named by
    ''' ItemName, so each endpoint appears as an InternalReceiverEndPoint element. The class adds no
    ''' members and behaves exactly like List(Of InternalReceiverEndPoint).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="InternalReceiverEndPointBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="InternalReceiverEndPoint")>  _
    Public Class InternalReceiverEndPointBEList
        Inherits System.Collections.Generic.List(Of InternalReceiverEndPoint)
        
    End Class
    
    ''' <summary>
    ''' Here the ItemName, TextToken, differs from the collection's own name, so items are written
    ''' as TextToken elements inside a TextTokenSubstitutionBEList element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="TextTokenSubstitutionBEList", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10", ItemName:="TextToken")>  _
    Public Class TextTokenSubstitutionBEList
        Inherits System.Collections.Generic.List(Of TextToken)
        
    End Class
    
    ''' <summary>
    ''' The endpoint contract makes both its time and its transport Nullable, so either can be left
    ''' unset, unlike the Date fields in the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InternalReceiverEndPoint", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10")>  _
    Public Class InternalReceiverEndPoint
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiverAddressField As String
        
        ''' <summary>
        ''' Nullable(Of Date) starts as Nothing, which keeps "not set" apart from any real time.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SentDateTimeField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' The transport type comes from the Altinn_GetPrefillDataBasicV2 namespace, so changing
        ''' that enum affects this contract too.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private TransportIdField As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType)
        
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SentDateTime() As System.Nullable(Of Date)
            Get
                Return Me.SentDateTimeField
            End Get
            Set
                ' Nullable Equals treats two Nothing values as equal and compares the dates when
                ' both have a value. For example, going from Nothing to a time raises the event,
                ' and setting the same time again does not.
                If (Me.SentDateTimeField.Equals(value) <> true) Then
                    Me.SentDateTimeField = value
                    Me.RaisePropertyChanged("SentDateTime")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property TransportId() As System.Nullable(Of Altinn_GetPrefillDataBasicV2.TransportType)
            Get
                Return Me.TransportIdField
            End Get
            Set
                ' Same Nullable comparison as SentDateTime: Nothing to Nothing is silent, and any
                ' change between Nothing and a transport value notifies.
                If (Me.TransportIdField.Equals(value) <> true) Then
                    Me.TransportIdField = value
                    Me.RaisePropertyChanged("TransportId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A token pairs a number with a string value; instances travel inside
    ''' TextTokenSubstitutionBEList on InternalNotification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Serializable(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="TextToken", [Namespace]:="http://schemas.altinn.no/services/ServiceEngine/Notification/2009/10")>  _
    Public Class TextToken
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerialized()>  _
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
                ' TokenNum defaults to 0, so a token whose number is set to 0 raises no event and
                ' cannot be told apart from an unset one.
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
                ' Reference comparison again: assigning Nothing to a fresh token fires nothing.
                If (Object.ReferenceEquals(Me.TokenValueField, value) <> true) Then
                    Me.TokenValueField = value
                    Me.RaisePropertyChanged("TokenValue")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Matches the other classes: it runs after the assignment and only when a handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
