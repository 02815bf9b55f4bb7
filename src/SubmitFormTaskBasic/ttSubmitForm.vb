' Submits one form, with an optional attachment, as a form-task shipment through a WCF client over
' HTTPS, and returns the service's receipt as XML. ttSubmitFormBasic refreshes the settings it
' uses from ttInterface's shared fields and loads the form XML from the file named there. It then
' nests the form in a Form, a FormTask and a FormTaskShipmentBE, and sends the shipment with the
' system ID and system password. The form, the attachment and the shipment each get a new
' GUID-based reference on every call. The result is the serialized receipt, an empty string, or an
' exception's message.
Imports System.Xml
Imports System.ServiceModel
Imports System.IO
Imports System.Xml.Serialization

Namespace SubmitFormTaskBasic
    <System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)> _
    Public Class ttSubmitForm
        ''' <summary>
        ''' Variable for UserID
        ''' </summary>
        Protected Friend Shared _ttUserID As String = ttInterface._ttUserID
        ''' <summary>
        ''' Variable for Password
        ''' </summary>
        Protected Friend Shared _ttPassWD As String = ttInterface._ttPassWD
        ''' <summary>
        ''' Variable for SystemId
        ''' </summary>
        Protected Friend Shared _ttSystemID As String = ttInterface._ttSystemID
        ''' <summary>
        ''' Variable for Authmethod
        ''' </summary>
        Protected Friend Shared _ttAuthMethod As String = ttInterface._ttAuthMethod
        Protected Friend Shared _ttLanguageID As Integer = ttInterface._ttLanguageID
        Protected Friend Shared _ttXMLfile As String = ttInterface._ttXMLfile
        ''' <summary>
        ''' Variable for Organisasjosnnummer
        ''' </summary>
        Protected Friend Shared _ttOrganisasjonsNr As String = ttInterface._ttOrganisasjonsNr
        Protected Friend Shared _ttPinCode As String = ttInterface._ttPinCode
        Protected Friend Shared _ttServiceCode As String = ttInterface._ttServiceCode
        Protected Friend Shared _ttServiceEdition As Integer = ttInterface._ttServiceEdition
        Protected Friend Shared _ttCompleted As Boolean = ttInterface._ttCompleted
        Protected Friend Shared _ttDataFormatID As String = ttInterface._ttDataFormatID
        Protected Friend Shared _ttDataFormatVersion As Integer = ttInterface._ttDataFormatVersion
        Protected Friend Shared _SystemName As String = ttInterface._SystemName
        Protected Friend Shared _SystemPW As String = ttInterface._SystemPW
        Protected Friend Shared _ttAttachementFile As String = ttInterface._ttAttachementFile
        ''' <summary>
        ''' ttInterface fills this in one of three ways: AttachementData stores a string's UTF-8
        ''' bytes, AttachementByteArray stores the array as given, and AttachementFileData
        ''' Base64-encodes a file and then stores that Base64 text as UTF-8 bytes. Whichever setter
        ''' ran last decides the bytes sent.
        ''' </summary>
        Protected Friend Shared _ttAttachementData As Byte() = ttInterface._ttAttachementData
        Protected Friend Shared _ttAttachementType As String = ttInterface._ttAttachementType

        Public Shared Function ttSubmitFormBasic() As String
            Dim xmlDOC As XmlDocument

            Dim XMLData As String = ""

            Dim endpt As New EndpointAddress(ttInterface.ttAltinnUrl("/IntermediaryExternal/IntermediaryInboundBasic.svc"))
            Dim webBinding As New BasicHttpBinding

            REM Setter opp variable for meldingsutvekslingen
            webBinding.Security.Mode = BasicHttpSecurityMode.Transport

            ' These are re-copied on every call, so form settings, reportee and system credentials
            ' changed between submissions take effect.
            _ttOrganisasjonsNr = ttInterface._ttOrganisasjonsNr
            _ttSystemID = ttInterface._ttSystemID
            _SystemPW = ttInterface._SystemPW
            ' The file named here is loaded before the Try, so a missing or malformed file raises
            ' its exception to the caller instead of being returned as a message.
            _ttXMLfile = ttInterface._ttXMLfile
            _ttServiceCode = ttInterface._ttServiceCode
            _ttServiceEdition = ttInterface._ttServiceEdition
            _ttCompleted = ttInterface._ttCompleted
            _ttDataFormatID = ttInterface._ttDataFormatID
            _ttDataFormatVersion = ttInterface._ttDataFormatVersion
            _ttAttachementFile = ttInterface._ttAttachementFile
            _ttAttachementData = ttInterface._ttAttachementData
            _ttAttachementType = ttInterface._ttAttachementType

            REM Straight up version 15.02.2017
            xmlDOC = New XmlDocument

            REM XML load from file 
            xmlDOC.Load(_ttXMLfile)

            REM Setter opp form-objekt
            Dim ttForm As New Altinn_IntermediaryInboundBasic.Form
            ttForm.Completed = _ttCompleted
            ttForm.DataFormatId = _ttDataFormatID
            ttForm.DataFormatVersion = _ttDataFormatVersion
            ' "EUS_" plus a new GUID gives the form a reference unique to this call, and the
            ' attachment's ParentReference points back to it.
            ttForm.EndUserSystemReference = "EUS_" & Guid.NewGuid.ToString()
            ttForm.ParentReference = 0
            ' FormData carries the loaded document as markup re-serialized by XmlDocument,
            ' including any XML declaration, not the raw file bytes.
            ttForm.FormData = xmlDOC.InnerXml

            REM Setter opp FormTask-objekt
            Dim FT As New Altinn_IntermediaryInboundBasic.FormTask
            FT.ServiceCode = _ttServiceCode
            FT.ServiceEdition = _ttServiceEdition
            ' ReDim to upper bound 0 gives a one-element array, so each shipment holds exactly
            ' this one form.
            ReDim FT.Forms(0)
            FT.Forms(0) = ttForm
            Dim attach As New Altinn_IntermediaryInboundBasic.Attachment
            ' VB string comparison treats Nothing as "", so this is true only for a non-empty file
            ' name; otherwise the Attachment object stays unfilled.
            If _ttAttachementFile > "" Then


                attach.Encrypted = False
                attach.Name = _ttAttachementFile
                attach.FileName = _ttAttachementFile
                attach.AttachementData = _ttAttachementData
                attach.AttachmentTypeName = _ttAttachementType
                attach.EndUserSystemReference = "EUS_" & Guid.NewGuid.ToString()
                attach.ParentReference = ttForm.EndUserSystemReference
            End If

            Try
                REM setter opp objektet for meldingsutvehslingen
                Dim FTS As New Altinn_IntermediaryInboundBasic.FormTaskShipmentBE
                FTS.Reportee = _ttOrganisasjonsNr
                FTS.ExternalShipmentReference = "ESR_" & Guid.NewGuid.ToString()
                FTS.FormTasks = FT


                ' The same test as above, so the unfilled Attachment is never added; with no file
                ' name, Attachments stays unset.
                If _ttAttachementFile > "" Then
                    ReDim FTS.Attachments(0)
                    FTS.Attachments(0) = attach
                End If


                REM utvekslingen
                Dim receiptBE As Altinn_IntermediaryInboundBasic.ReceiptExternalBE = Nothing
                Using wcfClient As New Altinn_IntermediaryInboundBasic.IntermediaryInboundExternalBasicClient(webBinding, endpt)
                    ' _ttSystemID and _SystemPW are the first two arguments, and Nothing fills the
                    ' four slots before the shipment, so the user ID, password, PIN and auth
                    ' method fields are not passed.
                    receiptBE = wcfClient.SubmitFormTaskBasic(_ttSystemID, _SystemPW, Nothing, Nothing, Nothing, Nothing, FTS)
                End Using

                REM Convert ReceiptBE to XML and handover to XMLData to present
                REM see ReceiptExternal.wsdl and ReceiptExternalBE for the objects

                If Not receiptBE Is Nothing Then
                    ' An empty string is returned when the reply or its ReceiptText is Nothing;
                    ' otherwise the whole receipt object is serialized, with a utf-16 declaration
                    ' from the StringWriter.
                    If Not receiptBE.ReceiptText Is Nothing Then

                        Dim serializer As Serialization.XmlSerializer
                        Dim writer As IO.StringWriter

                        serializer = New Serialization.XmlSerializer(receiptBE.GetType)
                        writer = New IO.StringWriter
                        serializer.Serialize(writer, receiptBE)

                        XMLData = writer.ToString

                    End If


                End If

                Return XMLData
            Catch e As Net.WebException
                ' Both Catch branches return only the message, so a WebException and any other
                ' exception look the same to the caller.
                Return e.Message
            Catch e As System.Exception
                Return e.Message
            End Try


        End Function

    End Class


End Namespace
