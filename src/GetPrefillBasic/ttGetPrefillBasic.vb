' Fetches prefill data for the configured reportee and service from a remote SOAP endpoint through
' a generated WCF client, and returns it as XML text. Before each call, ttGetPrefill copies the
' credentials, reportee and service values it sends from ttInterface's shared fields into this
' class's shared fields, so values set after type initialization are still used. The one String
' result holds the serialized form-task list, the literal "Empty", or an exception's message.
Imports System.Xml
Imports System.IO
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace GetPrefillBasic
    <System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
    Public Class ttGetPrefillBasic

        ''' <summary>
        ''' These are re-copied on every call, so the latest credentials, organisation and service
        ''' from ttInterface are used.
        ''' </summary>
        Protected Friend Shared _ttSystemID As String = ttInterface._ttSystemID
        Protected Friend Shared _SystemName As String = ttInterface._SystemName
        Protected Friend Shared _SystemPW As String = ttInterface._SystemPW

        Protected Friend Shared _ttUserID As String = ttInterface._ttUserID
        Protected Friend Shared _ttPassWD As String = ttInterface._ttPassWD
        Protected Friend Shared _ttPinCode As String = ttInterface._ttPinCode
        Protected Friend Shared _ttAuthMethod As String = ttInterface._ttAuthMethod

        Protected Friend Shared _ttOrganisasjonsNr As String = ttInterface._ttOrganisasjonsNr

        Protected Friend Shared _ttServiceCode As String = ttInterface._ttServiceCode
        ''' <summary>
        ''' ttInterface keeps the edition as a String ("0" until set), so this initializer and the
        ''' copy in ttGetPrefill convert it to Integer implicitly.
        ''' </summary>
        Protected Friend Shared _ttServiceEdition As Integer = ttInterface._ttServiceEdition


        Public Shared Function ttGetPrefill() As String


            Dim endpt As New EndpointAddress(ttInterface.ttAltinnUrl("/ServiceEngineExternal/PrefillEUSexternalBasic.svc"))
            Dim webBinding As New BasicHttpBinding
            ' Transport mode makes WCF accept only an https address; with an http address the call
            ' fails inside the Try and the exception's message is returned.
            webBinding.Security.Mode = BasicHttpSecurityMode.Transport

            Try
                _SystemName = ttInterface._SystemName
                _SystemPW = ttInterface._SystemPW
                _ttUserID = ttInterface._ttUserID
                _ttPassWD = ttInterface._ttPassWD
                _ttPinCode = ttInterface._ttPinCode
                _ttAuthMethod = ttInterface._ttAuthMethod
                _ttOrganisasjonsNr = ttInterface._ttOrganisasjonsNr
                _ttServiceCode = ttInterface._ttServiceCode
                _ttServiceEdition = ttInterface._ttServiceEdition

                Dim preFillRequestBEList As New Altinn_GetPrefillDataBasicV2.PreFillRequestBEList
                Dim prefillData As Altinn_GetPrefillDataBasicV2.PrefillDataBEv2
                Dim prefillAllDataV2 As Boolean = True

                'Bruker GetPrefillDataBasicV2 for å returnere checkboxfields
                Using wcfClient As New Altinn_GetPrefillDataBasicV2.PreFillEUSExternalBasicClient(webBinding, endpt)
                    prefillData = wcfClient.GetPrefillDataBasicV2(_SystemName, _SystemPW, _ttUserID, _ttPassWD, _ttPinCode, _ttAuthMethod, _ttOrganisasjonsNr, _ttServiceCode, _ttServiceEdition, preFillRequestBEList, prefillAllDataV2)
                End Using

                Dim prefillformtaskbe As Altinn_GetPrefillDataBasicV2.PreFillFormTaskBEv2List

                ' If the service returns Nothing, reading PrefillDataFound throws, and the Catch
                ' returns that exception's message rather than "Empty".
                If prefillData.PrefillDataFound Then
                    prefillformtaskbe = prefillData.PreFillFormTaskBEList
                Else

                    Return "Empty"
                End If


                ' A missing task list returns the same "Empty" as when no prefill data is found,
                ' so callers cannot tell the two cases apart.
                If Not prefillformtaskbe Is Nothing Then


                    Dim serializer As XmlSerializer
                    Dim writer As StringWriter

                    ' The serializer is built from the runtime type of the list, and writing
                    ' through a StringWriter makes the XML declaration say utf-16.
                    serializer = New XmlSerializer(prefillformtaskbe.GetType)
                    writer = New StringWriter

                    serializer.Serialize(writer, prefillformtaskbe)

                    Return writer.ToString
                Else
                    Return "Empty"
                End If


            Catch e As System.Exception
                ' Errors are not rethrown; a failure comes back as plain message text in the same
                ' String that otherwise holds XML.
                Return e.Message
            End Try

        End Function


    End Class
End Namespace
