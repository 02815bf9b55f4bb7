' Looks up one receipt by its ID through a WCF client over HTTPS and returns the whole receipt
' object serialized as XML. ttGetReceipt refreshes the system name and password from ttInterface's
' shared fields before each call, builds a search object that carries only the ID, and serializes
' the reply only when both the receipt and its text are present.
Imports System.Xml
Imports System.ServiceModel
Imports System.IO.Compression
Imports System.IO
Imports System.Xml.Serialization


Namespace GetReceiptBasic
    <System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
    Public Class ttGetReceiptBasic

        Protected Friend Shared _SystemName As String = ttInterface._SystemName
        Protected Friend Shared _SystemPW As String = ttInterface._SystemPW

        Public Shared Function ttGetReceipt(ByVal rID As Integer) As String

            Dim endpt As New EndpointAddress(ttInterface.ttAltinnUrl("/IntermediaryExternal/ReceiptExternalBasic.svc"))
            Dim webBinding As New BasicHttpBinding
            webBinding.Security.Mode = BasicHttpSecurityMode.Transport
            Try
                REM ReceipID (ELS ID) i et ReceiptSearchExternal-objekk
                _SystemName = ttInterface._SystemName
                ' Only the system name and password go with this request, so no user credentials
                ' or reportee are sent.
                _SystemPW = ttInterface._SystemPW
                Dim ReceiptSearchBE As New Altinn_ReceiptExternalBasic.ReceiptSearchExternal
                ReceiptSearchBE.ReceiptId = rID

                REM lager et receipt-object
                Dim receiptBE As Altinn_ReceiptExternalBasic.ReceiptExternal = Nothing

                REM lager og fyller en ReceiptExternal-client
                Using wsClient As New Altinn_ReceiptExternalBasic.ReceiptExternalBasicClient(webBinding, endpt)
                    receiptBE = wsClient.GetReceiptBasic(_SystemName, _SystemPW, ReceiptSearchBE)
                End Using

                REM konverterer BE til XML
                Dim strXMLOut As String = ""

                If Not receiptBE Is Nothing Then
                    ' An empty string comes back when there is no receipt or its ReceiptText is
                    ' Nothing; otherwise the full receipt object is serialized, not just its text.
                    If Not receiptBE.ReceiptText Is Nothing Then

                        Dim serializer As Serialization.XmlSerializer
                        Dim writer As IO.StringWriter

                        serializer = New Serialization.XmlSerializer(receiptBE.GetType)
                        writer = New IO.StringWriter
                        serializer.Serialize(writer, receiptBE)

                        strXMLOut = writer.ToString

                        REM vi lar den returnere xml-string vi

                    End If
                End If

                REM så avslutter vi med å returnere XML-strengen
                Return strXMLOut


            Catch e As Exception
                ' An error is returned as the exception's message in the same String, not thrown.
                Return e.Message
            End Try

        End Function

    End Class
End Namespace
