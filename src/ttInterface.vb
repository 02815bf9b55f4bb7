Imports System.Xml
Imports System.ServiceModel
Imports System.IO
Imports System.Xml.Serialization
Imports System.IO.Compression
Imports System.Text


''' <summary>
''' All settings live in Shared fields, so every instance and every service class sees the same
''' values, and setting a property on one instance changes it for all of them.
''' </summary>
Public Class ttInterface
    ''' <summary>
    ''' Holds attachment bytes. AttachementData, AttachementByteArray and AttachementFileData
    ''' all write here, and whichever of them runs last wins.
    ''' </summary>
    Protected Friend Shared _ttAttachementData As Byte()
    Protected Friend Shared _ttAttachementType As String
    ''' <summary>
    ''' Variable for UserID
    ''' </summary>
    Protected Friend Shared _ttUserID As String = ""
    Protected Friend Shared _ttSystemID As String = ""
    Protected Friend Shared _ttPassWD As String = ""
    Protected Friend Shared _ttRetCode As String = ""
    ''' <summary>
    ''' Used as the reply language whenever LanguageID is never set.
    ''' </summary>
    Protected Friend Shared _ttLanguageID As Integer = Altinn_CorrespondenceExternalBasic.LanguageType.NorwegianNO
    Protected Friend Shared _ReturnMessage As String = ""
    ''' <summary>
    ''' Also the fallback that the AuthMethod setter uses for any value it does not accept.
    ''' </summary>
    Protected Friend Shared _ttAuthMethod As String = "AltinnPin"
    ''' <summary>
    ''' Variable for XML filename
    ''' </summary>
    Protected Friend Shared _ttXMLfile As String = ""
    ''' <summary>
    ''' Variable for Organisasjosnnummer
    ''' </summary>
    Protected Friend Shared _ttOrganisasjonsNr As String = ""
    ''' <summary>
    ''' Variable for PinCode
    ''' </summary>
    Protected Friend Shared _ttPinCode As String = ""
    ''' <summary>
    ''' Variable for ServiceCode
    ''' </summary>
    Protected Friend Shared _ttServiceCode As String = ""
    ''' <summary>
    ''' Variable for ServiceEdition
    ''' </summary>
    Protected Friend Shared _ttServiceEdition As String = "0"
    ''' <summary>
    ''' Variable for checking login-status
    ''' </summary>
    Protected Friend Shared _ttValidFrom As String = ""
    Protected Friend Shared _ttValidTo As String = ""
    ''' <summary>
    ''' Variable for defining if form is filled completely or not
    ''' </summary>
    Protected Friend Shared _ttCompleted As Boolean = False
    ''' <summary>
    ''' Variable for running against testserver
    ''' </summary>
    Protected Friend Shared _ttTestTT02 As Boolean = False
    ''' <summary>
    ''' Variable for definding what type of dataformat we're using
    ''' </summary>
    Protected Friend Shared _ttDataFormatID As String = ""
    ''' <summary>
    ''' Variable for defining what version of dat aformat we're using
    ''' </summary>
    Protected Friend Shared _ttDataFormatVersion As Integer = 0
    Protected Friend Shared _SystemName As String = ""
    Protected Friend Shared _SystemPW As String = ""
    Protected Friend Shared _ttAttachementFile As String = ""
    ''' <summary>
    ''' Interface Property GetStatus
    ''' Returns Status for Authentication (True/False)
    ''' </summary>
    Public ReadOnly Property GetStatus() As String
        Get
            ' Every read makes a new call instead of returning a stored result. GetMessage,
            ' ValidFrom and ValidTo only return the stored fields and never call the service
            ' themselves.
            Return talmeLio.GetAuthenticationChallenge.talmeLio.ttAuthenticate(_ReturnMessage, _ttValidFrom, _ttValidTo)
        End Get
    End Property
    Public ReadOnly Property GetMessage() As String
        Get
            Return _ReturnMessage
        End Get
    End Property
    Public ReadOnly Property ValidFrom() As String
        Get
            Return _ttValidFrom
        End Get
    End Property

    Public ReadOnly Property ValidTo() As String
        Get
            Return _ttValidTo
        End Get
    End Property

    ''' <summary>
    ''' Write-only, so the system name cannot be read back through this class.
    ''' </summary>
    Public WriteOnly Property SystemName() As String
        Set(value As String)
            _SystemName = value
        End Set
    End Property

    ''' <summary>
    ''' Write-only, so the system password cannot be read back through this class.
    ''' </summary>
    Public WriteOnly Property SystemPW() As String
        Set(value As String)
            _SystemPW = value
        End Set
    End Property

    ''' <summary>
    ''' Only this file name decides whether a submission carries an attachment. The data and
    ''' type come from their own properties.
    ''' </summary>
    Public WriteOnly Property AttachementFile As String
        Set(value As String)
            _ttAttachementFile = value
        End Set
    End Property
    Public WriteOnly Property AttachementType As String
        Set(value As String)
            _ttAttachementType = value
        End Set
    End Property
    ''' <summary>
    ''' Stores the UTF-8 bytes of the text as they are, with no Base64 step. This differs from
    ''' AttachementFileData.
    ''' </summary>
    Public WriteOnly Property AttachementData As String
        Set(value As String)
            _ttAttachementData = UTF8StringToBytes(value)
        End Set
    End Property
    Public WriteOnly Property AttachementByteArray As Byte()
        Set(value As Byte())
            _ttAttachementData = value
        End Set
    End Property

    ''' <summary>
    ''' The value is a file path, not data. The file is read inside the setter, so a missing or
    ''' locked file throws to whoever sets the property.
    ''' </summary>
    Public WriteOnly Property AttachementFileData() As String
        Set(value As String)
            Dim fs As FileStream = New FileStream(value, FileMode.Open, FileAccess.Read)

            ' The buffer is sized to the whole file, since VB array bounds are upper indexes.
            ' An empty file gives a zero-length array and an empty Base64 string.
            Dim fileBytes As Byte() = New Byte(CInt(fs.Length) - 1) {}

            fs.Read(fileBytes, 0, fs.Length)
            fs.Close()

            Try
                ' Stores the Base64 text of the file as UTF-8 bytes, not the raw bytes. For
                ' example, a 3-byte file becomes 4 Base64 characters and so 4 stored bytes.
                _ttAttachementData = System.Text.Encoding.UTF8.GetBytes(Convert.ToBase64String(fileBytes, 0, fileBytes.Length))
            Catch e As ArgumentNullException
                Console.WriteLine("Binary data array is null")
            End Try

        End Set
    End Property

    ''' <summary>
    ''' UserID Property KRR-avtale
    ''' </summary>
    Public Property UserID() As String
        Get
            Return _ttUserID
        End Get
        Set(ByVal Value As String)
            _ttUserID = Value
        End Set
    End Property
    ''' <summary>
    ''' Password Property KRR-avtale
    ''' </summary>
    Public Property Passord() As String
        Get
            Return _ttPassWD
        End Get
        Set(ByVal Value As String)
            _ttPassWD = Value
        End Set
    End Property
    ''' <summary>
    ''' SystemId pPoprety KRR-avtale.
    ''' </summary>
    Public Property SystemID() As String
        Get
            Return _ttSystemID
        End Get
        Set(ByVal Value As String)
            _ttSystemID = Value
        End Set
    End Property
    ''' <summary>
    ''' LanguageId for Reply Language
    ''' </summary>
    Public Property LanguageID() As Integer
        Get
            Return _ttLanguageID
        End Get
        Set(ByVal Value As Integer)
            _ttLanguageID = Value
        End Set
    End Property

    Public Property ReturnCode() As String
        Get
            Return _ttRetCode
        End Get
        Set(ByVal Value As String)
            _ttRetCode = Value
        End Set
    End Property

    Public Property XMLfile() As String
        Get
            Return _ttXMLfile
        End Get
        Set(ByVal Value As String)
            _ttXMLfile = Value
        End Set
    End Property

    Public Property OrganisasjonsNr() As String
        Get
            Return _ttOrganisasjonsNr
        End Get
        Set(ByVal Value As String)
            _ttOrganisasjonsNr = Value
        End Set
    End Property

    Public Property PinCode() As String
        Get
            Return _ttPinCode
        End Get
        Set(ByVal Value As String)
            _ttPinCode = Value
        End Set
    End Property

    Public Property ServiceCode() As String
        Get
            Return _ttServiceCode
        End Get
        Set(ByVal Value As String)
            _ttServiceCode = Value
        End Set
    End Property

    ''' <summary>
    ''' The backing field is a String, so the value goes through text both ways. For example, 5
    ''' is stored as "5" and read back as 5.
    ''' </summary>
    Public Property ServiceEdition() As Integer
        Get
            Return _ttServiceEdition
        End Get
        Set(ByVal Value As Integer)
            _ttServiceEdition = Value
        End Set
    End Property

    Public Property DataFormatID() As String
        Get
            Return _ttDataFormatID
        End Get
        Set(ByVal Value As String)
            _ttDataFormatID = Value
        End Set
    End Property

    Public Property DataFormatVersion() As Integer
        Get
            Return _ttDataFormatVersion
        End Get
        Set(ByVal Value As Integer)
            _ttDataFormatVersion = Value
        End Set
    End Property
    ''' <summary>
    ''' FormComplete Property KRR-avtale
    ''' </summary>
    Public Property FormComplete() As Boolean
        Get
            Return _ttCompleted
        End Get
        Set(ByVal Value As Boolean)
            _ttCompleted = Value
        End Set
    End Property
    ''' <summary>
    ''' TestTT02 Property. Setting for testing KRR-interface.
    ''' </summary>
    Public Property TestTT02() As Boolean
        Get
            Return _ttTestTT02
        End Get
        Set(ByVal Value As Boolean)
            _ttTestTT02 = Value
            If _ttTestTT02 Then
                'System Id for deres testinstallasjon 
            Else
                'System Id for produksjon
            End If
        End Set
    End Property
    ''' <summary>
    ''' String property AuthMethod
    ''' </summary>
    Public Property AuthMethod() As String
        Get
            Return _ttAuthMethod
        End Get
        Set(ByVal Value As String)
            ' Any other value, Nothing included, silently becomes AltinnPin and raises no
            ' error.
            If Value = "AltinnPin" Or Value = "SMSPin" Or Value = "TaxPin" Then
                _ttAuthMethod = Value
            Else
                _ttAuthMethod = "AltinnPin"
            End If
        End Set
    End Property
    ''' <summary>
    ''' Returns the correspondence with the given ID as XML
    ''' </summary>
    Default Public ReadOnly Property GetCorrespondence(ByVal id As Integer) As String
        Get
            Return talmeLio.GetCorrespondenceList.ttGetCorrespondenceList.ttGetCorrespondence(id)
        End Get
    End Property
    ''' <summary>
    ''' Every read sends a new shipment with new references. Reading this property twice submits
    ''' the form twice.
    ''' </summary>
    Public ReadOnly Property SubmitFormBasic() As String
        Get
            Return talmeLio.SubmitFormTaskBasic.ttSubmitForm.ttSubmitFormBasic
        End Get
    End Property

    ''' <summary>
    ''' Every read calls the receipt service again. The result is receipt XML, an empty string,
    ''' or an exception message.
    ''' </summary>
    Public ReadOnly Property GetReceipt(ByVal id As Integer) As String
        Get
            Return talmeLio.GetReceiptBasic.ttGetReceiptBasic.ttGetReceipt(id)
        End Get
    End Property

    ''' <summary>
    ''' CreateFromDirectory throws if the zip file already exists.
    ''' </summary>
    Public Sub ZipFil(ByVal innFilDir As String, ByVal ZipFilUt As String)
        System.IO.Compression.ZipFile.CreateFromDirectory(innFilDir, ZipFilUt)
    End Sub
    ''' <summary>
    ''' ExtractToDirectory throws if any extracted file already exists in the target folder.
    ''' </summary>
    Public Sub UnzipFil(ByVal zipFilInn As String, ByVal utFilDir As String)
        System.IO.Compression.ZipFile.ExtractToDirectory(zipFilInn, utFilDir)
    End Sub
    ''' <summary>
    ''' Returns a String representing a UTF-8 byte array
    ''' </summary>
    ''' <param name="inString"></param>
    ''' <returns></returns>
    Public Function StringToBase64(ByVal inString As String) As String
        Dim outBytes As Byte()
        outBytes = System.Text.Encoding.UTF8.GetBytes(inString)
        Return System.Convert.ToBase64String(outBytes, 0, outBytes.Length)
    End Function
    ''' <summary>
    ''' Returns a String reprsentation of binary data given as a Bytes-array
    ''' </summary>
    ''' <param name="inBytes"></param>
    ''' <returns></returns>
    Public Function BytesToBase64(ByVal inBytes As Byte()) As String

        ' Passing Nothing throws when Length is read, before any conversion.
        Return System.Convert.ToBase64String(inBytes, 0, inBytes.Length)

    End Function
    ''' <summary>
    ''' Returns a String representation from a UTF-8 encoded input string.
    ''' </summary>
    ''' <param name="inn64"></param>
    ''' <returns></returns>
    Public Function Base64ToString(ByVal inn64 As String) As String

        ' Input with a bad length or characters outside Base64 throws FormatException. For
        ' example, "SGk=" gives "Hi".
        Return System.Text.Encoding.UTF8.GetChars(System.Convert.FromBase64String(inn64))

    End Function
    ''' <summary>
    ''' Returns a Base64 text-string from input file.
    ''' </summary>
    ''' <param name="fileName"></param>
    ''' <returns>a String containing the input file's contents</returns>
    Function ConvertFileToBase64(ByVal fileName As String) As String
        ' Returns the Base64 text and stores nothing. AttachementFileData, by contrast, keeps
        ' the result as bytes.
        Return System.Convert.ToBase64String(IO.File.ReadAllBytes(fileName))
    End Function
    ''' <summary>
    ''' Converts a UTF8 string to Bytes so Altinn will like it
    ''' </summary>
    ''' <param name="str"></param>
    ''' <returns></returns>
    Private Function UTF8StringToBytes(ByVal str As String) As Byte()

        ' Nothing throws ArgumentNullException, so AttachementData cannot be cleared by
        ' setting it to Nothing.
        Return System.Text.Encoding.UTF8.GetBytes(str)

    End Function

    ''' <summary>
    ''' Address of an Altinn service: the path on the host that the environment variable
    ''' ALTINN_URL names (scheme and host, e.g. https://localhost:5443), else on
    ''' https://www.altinn.no. Read on every call.
    ''' </summary>
    Protected Friend Shared Function ttAltinnUrl(ByVal path As String) As String
        Dim host As String = Environment.GetEnvironmentVariable("ALTINN_URL")
        If host = "" Then host = "https://www.altinn.no"
        Return host & path
    End Function

    ''' <summary>
    ''' Interface declaration for talmeLio.
    ''' </summary>
    ''' <remarks>
    ''' AuthMethod can only have the following values.
    ''' differs from the Online-interface since the VB6-environment doesn't work
    ''' with slash (/) in true or false enumerated constants.
    ''' </remarks>
    Public Interface _talmeLio
        ''' <summary>
        ''' Returns True/False depending on Authentication status
        ''' </summary>
        Property GetStatus() As String
        ''' <summary>
        ''' Returns errormessage from authentication
        ''' </summary>
        Property GetMessage() As String
        ''' <summary>
        ''' Contains UserID for KRR-service agreement
        ''' </summary>
        Property UserID() As String
        ''' <summary>
        ''' Contains password for KRR-service agreement
        ''' </summary>
        Property Passord() As String
        ''' <summary>
        ''' Contains system ID for KRR-service agreement
        ''' </summary>
        Property SystemID() As String
        ''' <summary>
        ''' LanguageID for Reply.
        ''' </summary>
        ''' <remarks>
        ''' 1033 for English
        ''' 1044 for Norwegian
        ''' </remarks>
        Property LanguageID() As Integer
        Property ReturnCode() As String
        Property XMLFile() As String
        Property OrganisasjonsNr() As String
        Property PinCode() As String
        Property ServiceCode() As String
        Property ServiceEdition() As String
        ''' <summary>
        ''' Property for authentication method. This should always be "AltinnPin"
        ''' </summary>
        Property AuthMethod() As String

        Property GetServices() As String
        Property GetReceipt() As String
        Property SubmitFormBasic() As String
        Property FormComplete() As Boolean
        Property SystemName() As String
        Property SystemPW() As String
        Property GetCorrespondence() As String

    End Interface
End Class
