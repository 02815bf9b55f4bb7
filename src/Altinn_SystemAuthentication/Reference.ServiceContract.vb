Option Strict On
Option Explicit On

Imports System

Namespace Altinn_SystemAuthentication
    
    ''' <summary>
    ''' Outcome of a challenge request. Only Ok is known from the service's documentation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="ChallengeRequestResult", [Namespace]:="http://schemas.altinn.no/services/Authentication/2009/10")>  _
    Public Enum ChallengeRequestResult As Integer
        
        ''' <summary>
        ''' Without a Value, the member is sent and read by its name, "Ok". Its underlying value 0
        ''' is also what an unset field of this type holds, so an unset status reads as Ok.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Ok = 0
    End Enum
    
    ''' <summary>
    ''' ConfigurationName names an endpoint entry in configuration, but the client here is built
    ''' from an explicit binding and address, so no such entry is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.altinn.no/services/Authentication/SystemAuthentication/2009/10", ConfigurationName:="Altinn_SystemAuthentication.ISystemAuthenticationExternal")>  _
    Public Interface ISystemAuthenticationExternal
        
        ''' <summary>
        ''' The Action strings must match the service's SOAP actions exactly. A declared AltinnFault
        ''' comes back as a FaultException (Of AltinnFault), and ttAuthenticate's general Exception
        ''' handler turns it into its message text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.altinn.no/services/Authentication/SystemAuthentication/2009/10/ISystemAu"& _ 
            "thenticationExternal/GetAuthenticationChallenge", ReplyAction:="http://www.altinn.no/services/Authentication/SystemAuthentication/2009/10/ISystemAu"& _ 
            "thenticationExternal/GetAuthenticationChallengeResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AltinnFault), Action:="http://www.altinn.no/services/Authentication/SystemAuthentication/2009/10/ISystemAu"& _ 
            "thenticationExternal/GetAuthenticationChallengeAltinnFaultFault", Name:="AltinnFault", [Namespace]:="http://www.altinn.no/services/common/fault/2009/10")>  _
        Function GetAuthenticationChallenge(ByVal challengeRequest As AuthenticationChallengeRequestBE) As AuthenticationChallengeBE
    End Interface
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class SystemAuthenticationExternalClient
        Inherits System.ServiceModel.ClientBase(Of ISystemAuthenticationExternal)
        Implements ISystemAuthenticationExternal
        
        ''' <summary>
        ''' ttAuthenticate builds both arguments itself and sets Transport security on the binding
        ''' for the https endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        Public Function GetAuthenticationChallenge(ByVal challengeRequest As AuthenticationChallengeRequestBE) As AuthenticationChallengeBE Implements ISystemAuthenticationExternal.GetAuthenticationChallenge
            ' The call blocks until a reply, a fault or a timeout arrives. ttAuthenticate's Using
            ' block closes the client afterwards.
            Return MyBase.Channel.GetAuthenticationChallenge(challengeRequest)
        End Function
    End Class
End Namespace
