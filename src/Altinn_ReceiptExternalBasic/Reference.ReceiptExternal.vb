Option Strict On
Option Explicit On

Imports System

Namespace Altinn_ReceiptExternalBasic
    
    ''' <summary>
    ''' ReceiptSearchExternal is the search argument of GetReceiptBasic and has only one data
    ''' member, ReceiptId.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptSearchExternal", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiptSearchExternal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptIdField As Integer
        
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
        ''' A DataMember without Order or EmitDefaultValue, so the id is always serialized, 0
        ''' included.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiptId() As Integer
            Get
                Return Me.ReceiptIdField
            End Get
            Set
                ' Integer.Equals comparison: assigning the same id again raises no
                ' PropertyChanged.
                If (Me.ReceiptIdField.Equals(value) <> true) Then
                    Me.ReceiptIdField = value
                    Me.RaisePropertyChanged("ReceiptId")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ReceiptExternal is the value GetReceiptBasic returns; its three data members are serialized
    ''' with default settings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptExternal", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiptExternal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptIdField As Integer
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptStatusCodeField As ReceiptStatusEnum
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReceiptTextField As String
        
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
        ''' No Order is given on any member, so they serialize alphabetically: ReceiptId,
        ''' ReceiptStatusCode, ReceiptText.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiptStatusCode() As ReceiptStatusEnum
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
        
        ''' <summary>
        ''' EmitDefaultValue keeps its default of True here, so a Nothing ReceiptText is written as
        ''' a nil element rather than omitted, unlike ReceiptText in ReceiptExternalBE.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReceiptText() As String
            Get
                Return Me.ReceiptTextField
            End Get
            Set
                ' Reference comparison: a new string instance with the same text still raises
                ' PropertyChanged.
                If (Object.ReferenceEquals(Me.ReceiptTextField, value) <> true) Then
                    Me.ReceiptTextField = value
                    Me.RaisePropertyChanged("ReceiptText")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ReceiptExternalList adds no members to List(Of ReceiptExternal); its serialized form is a
    ''' ReceiptExternalList element holding one ReceiptExternal element per item, in list order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ReceiptExternalList", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10", ItemName:="ReceiptExternal"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiptExternalList
        Inherits System.Collections.Generic.List(Of ReceiptExternal)
    End Class
    
    ''' <summary>
    ''' ReceiptSaveExternal declares no data members, so every element of an incoming instance lands
    ''' in ExtensionData and is written back out on serialization; unlike the other contracts here,
    ''' it has no PropertyChanged event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ReceiptSaveExternal", [Namespace]:="http://schemas.altinn.no/services/Intermediary/Receipt/2009/10"),  _
     System.SerializableAttribute()>  _
    Public Class ReceiptSaveExternal
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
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
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class ReceiptExternalBasicClient
        Inherits System.ServiceModel.ClientBase(Of IReceiptExternalBasic)
        
        ''' <summary>
        ''' The only constructor here takes the binding and the endpoint address explicitly and
        ''' passes both to ClientBase, which builds the channel from them.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Passes all three arguments unchanged to the channel's GetReceiptBasic and returns its
        ''' result; ClientBase opens the channel on first use, and a fault or communication
        ''' exception raised by the call reaches the caller unhandled.
        ''' </summary>
        Public Function GetReceiptBasic(ByVal systemUserName As String, ByVal systemPassword As String, ByVal receipt As ReceiptSearchExternal) As ReceiptExternal
            Return MyBase.Channel.GetReceiptBasic(systemUserName, systemPassword, receipt)
        End Function
    End Class
End Namespace
