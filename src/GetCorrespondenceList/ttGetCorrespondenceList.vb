Imports System.Xml.Serialization
Imports System.IO
Imports System.ServiceModel
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel.Security
Imports System.Security.Policy
Imports talmeLio.ttErrInt
Namespace GetCorrespondenceList

    ''' <summary>
    ''' With ClassInterfaceType.None, COM interop generates no automatic class interface for this
    ''' type.
    ''' </summary>
    <System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
    Public Class ttGetCorrespondenceList

        ''' <summary>
        ''' These shared fields start with the ttInterface values read when the type is first used,
        ''' and each call overwrites them, so between calls they hold whatever the last call copied.
        ''' </summary>
        Protected Friend Shared _ttSystemID As String = ttInterface._ttSystemID
        Protected Friend Shared _SystemName As String = ttInterface._SystemName
        Protected Friend Shared _SystemPW As String = ttInterface._SystemPW

        Protected Friend Shared _ttUserID As String = ttInterface._ttUserID
        Protected Friend Shared _ttPassWD As String = ttInterface._ttPassWD
        Protected Friend Shared _ttPinCode As String = ttInterface._ttPinCode
        Protected Friend Shared _ttAuthMethod As String = ttInterface._ttAuthMethod
        Protected Friend Shared _ttLanguageID As Integer = ttInterface._ttLanguageID

        ''' <summary>
        ''' Returns XML text, "Empty (GetCorrespondence)", or an exception message. Any exception is
        ''' caught and never reaches the caller.
        ''' </summary>
        Public Shared Function ttGetCorrespondence(ByVal corrID As Integer) As String

            ' The address, binding and Transport security mode are set up before the Try, so an
            ' exception thrown while building them reaches the caller instead of being returned as
            ' a message.
            Dim endpt As New EndpointAddress(ttInterface.ttAltinnUrl("/ServiceEngineExternal/CorrespondenceExternalBasic.svc"))
            Dim webBinding As New BasicHttpBinding
            ' Transport mode means the endpoint URL must use HTTPS; the credentials travel as
            ' fields in the request body rather than as binding credentials.
            webBinding.Security.Mode = BasicHttpSecurityMode.Transport


            Try

                ' These are re-copied on every call, so the latest credentials and language from
                ' ttInterface are used.
                _ttSystemID = ttInterface._ttSystemID
                _SystemName = ttInterface._SystemName
                _SystemPW = ttInterface._SystemPW

                _ttUserID = ttInterface._ttUserID
                _ttPassWD = ttInterface._ttPassWD
                _ttPinCode = ttInterface._ttPinCode
                _ttAuthMethod = ttInterface._ttAuthMethod
                _ttLanguageID = ttInterface._ttLanguageID

                ' The arguments are positional, so their order must match the generated
                ' constructor: system ID, system password, user ID, password, PIN, auth method,
                ' correspondence ID, language.
                Dim actualParameters As New Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2RequestBody(_ttSystemID, _SystemPW, _ttUserID, _ttPassWD, _ttPinCode, _ttAuthMethod, corrID, _ttLanguageID)
                Dim actualBasicRequest As New Altinn_CorrespondenceExternalBasic.GetCorrespondenceForEndUserSystemsBasicV2Request(actualParameters)

                Dim corrForEndUser As Altinn_CorrespondenceExternalBasic.CorrespondenceForEndUserSystemV2
                Using wcfClient As New Altinn_CorrespondenceExternalBasic.CorrespondenceExternalBasicClient(webBinding, endpt)
                    ' The result is read inside the Using block, before the client is disposed; a
                    ' null Body raises an exception that the Catch turns into its message.
                    corrForEndUser = wcfClient.GetCorrespondenceForEndUserSystemsBasicV2(actualBasicRequest).Body.GetCorrespondenceForEndUserSystemsBasicV2Result
                End Using
                Dim serializer As Serialization.XmlSerializer
                Dim writer As IO.StringWriter


                ' The null-conditional operator gives Nothing when the service result itself is
                ' Nothing, so that case also yields the empty marker.
                Dim corr = corrForEndUser?.Correspondence
                If Not corr Is Nothing Then


                    ' The serializer is built from the runtime type of corr, so the members of a
                    ' derived type are written too.
                    serializer = New Serialization.XmlSerializer(corr.GetType)
                    writer = New IO.StringWriter

                    serializer.Serialize(writer, corr)
                    ' StringWriter reports UTF-16, so the XML declaration in the returned text
                    ' names utf-16.
                    Return writer.ToString
                Else
                    Return "Empty (GetCorrespondence)"
                End If

            Catch exception As System.Exception
                ' Only the message text is returned; the stack trace and inner exceptions are
                ' dropped, and callers can tell an error from XML only by its content.
                Return exception.Message

            End Try

        End Function

    End Class
End Namespace
