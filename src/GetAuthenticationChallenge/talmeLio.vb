' Requests an authentication challenge from a SOAP system-authentication service over HTTPS and
' returns the reply's status text. ttAuthenticate refreshes the shared credential fields from
' ttInterface and builds the request from them. It then calls the service client inside a Using
' block, serializes the response to XML and reads Status, Message, ValidFrom and ValidTo out of
' that text with GetValue. Caught exceptions come back as the returned string, so callers must
' tell a status from an error message by its text.
Imports talmeLio.Altinn_SystemAuthentication
Imports System.ServiceModel
Imports System.IO
Imports System.Xml.Serialization
Imports talmeLio.NORLAVAN_ReporteeElementListExternalBasic
Namespace GetAuthenticationChallenge
''' <summary>
''' Klient for å be om autentiseringsutfordring via Altinn
''' </summary>
<System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)>
Public Class talmeLio
    ''' <summary>
    ''' These shared fields are first filled from ttInterface when the type loads; ttAuthenticate
    ''' copies the credential fields again on each call, so later changes in ttInterface are picked
    ''' up.
    ''' </summary>
    Protected Friend Shared _ttUserID As String = ttInterface._ttUserID
    Protected Friend Shared _ttPassWD As String = ttInterface._ttPassWD
    Protected Friend Shared _ttSystemID As String = ttInterface._ttSystemID
    Protected Friend Shared _ttAuthMethod As String = ttInterface._ttAuthMethod
    Protected Friend Shared _ttLanguageID As Integer = ttInterface._ttLanguageID
    ''' <summary>
    ''' mess, valFrom and valTo are ByRef outputs that are set only when a response arrives; on
    ''' failure they keep the caller's values and the return value carries the error text.
    ''' </summary>
    Public Shared Function ttAuthenticate(Optional ByRef mess As String = "", Optional ByRef valFrom As String = "", Optional ByRef valTo As String = "") As String
        Dim MyReturn As String = ""
        Dim binding = New BasicHttpBinding()
        Dim endpointAddress = New EndpointAddress(ttInterface.ttAltinnUrl("/AuthenticationExternal/SystemAuthentication.svc"))

        ' Transport security needs an https address; an http address makes the client call throw,
        ' and the general Catch below returns that message.
        binding.Security.Mode = BasicHttpSecurityMode.Transport

        _ttUserID = ttInterface._ttUserID
        _ttPassWD = ttInterface._ttPassWD
        _ttSystemID = ttInterface._ttSystemID
        _ttAuthMethod = ttInterface._ttAuthMethod

        Dim req = New AuthenticationChallengeRequestBE()
        Dim authMethod As String = "AltinnPin"
        If _ttAuthMethod = "SMSPin" Then authMethod = "SMSPin"
        If _ttAuthMethod = "TaxPin" Then authMethod = "TaxPin"
        req.UserSSN = _ttUserID
        req.UserPassword = _ttPassWD
        req.SystemUserName = _ttSystemID
        req.AuthMethod = authMethod
        _ttAuthMethod = req.AuthMethod
        Try
            Dim res As AuthenticationChallengeBE = Nothing
            ' i en using for å sikre at klienten blir lukket på en forsvarlig måte
            Using client = New SystemAuthenticationExternalClient(binding, endpointAddress)
                res = client.GetAuthenticationChallenge(req)
            End Using

            If res IsNot Nothing Then
                ' Serializing the response to XML text lets GetValue pick fields by tag name
                ' instead of reading the response object's properties.
                Dim mySerializer As XmlSerializer = New XmlSerializer(res.GetType())
                Dim myWriter As StringWriter = New StringWriter()
                mySerializer.Serialize(myWriter, res)
                Dim strTemp As String = myWriter.ToString()
                MyReturn = GetValue(strTemp, "<Status>")
                mess = GetValue(strTemp, "<Message>")
                valFrom = GetValue(strTemp, "<ValidFrom>")
                valTo = GetValue(strTemp, "<ValidTo>")
                Return MyReturn
            Else
                MyReturn = "Error1:"
            End If
        Catch e As System.Net.WebException
            MyReturn = e.Message
        Catch e As Exception
            MyReturn = e.Message
        End Try
        Return MyReturn
    End Function
    ''' <summary>
    ''' Returns the text between the first opening tag and the first matching closing tag. For
    ''' example, with Inn "&lt;a&gt;&lt;Status&gt;Ok&lt;/Status&gt;&lt;/a&gt;" and "&lt;Status&gt;",
    ''' FromNo is 4+8=12, ToNo is 14, and Mid(Inn,12,2) gives "Ok".
    ''' </summary>
    Private Shared Function GetValue(Inn As String, MyItem As String) As String
        ' If a tag is missing, InStr yields 0 and the length passed to Mid goes negative; the
        ' raised error is skipped, so MyReturn stays "".
        On Error Resume Next
        Dim MyReturn As String = ""
        If Inn > "" Then
            Dim FromNo As Integer
            Dim ToNo As Integer
            FromNo = InStr(Inn, MyItem) + Len(MyItem)
            ' Mid(MyItem, 2) drops the leading "<", so "<Status>" becomes the search text
            ' "</Status>".
            ToNo = InStr(Inn, "</" & Mid(MyItem, 2))
            MyReturn = Mid(Inn, FromNo, ToNo - FromNo)
        End If
        Return MyReturn
    End Function

End Class 'talmeLio

End Namespace
