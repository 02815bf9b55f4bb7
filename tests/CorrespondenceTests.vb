Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Linq
Imports Xunit
Imports talmeLio.Altinn_CorrespondenceExternalBasic

''' <summary>
''' Tests fetching correspondence by id. Store writes each message as DataContract XML into the
''' fixture's data folder, which the server started by AltinnFixture was given, and the tests read
''' it back through ttInterface. The constructor sets full system and user credentials with
''' AltinnPin and Norwegian language.
''' </summary>
<Collection("Altinn")>
Public Class CorrespondenceTests
    Private ReadOnly tt As New ttInterface()
    Private ReadOnly fixture As AltinnFixture

    Public Sub New(fixture As AltinnFixture)
        Me.fixture = fixture
        tt.SystemID = "talmeLioTest"
        tt.SystemPW = "systempassord"
        tt.UserID = "01017012345"
        tt.Passord = "hemmelig"
        tt.PinCode = "1234"
        tt.AuthMethod = "AltinnPin"
        tt.LanguageID = LanguageType.NorwegianNO
    End Sub

    ''' <summary>
    ''' Writes one file per id into DataFolder; for example, id 7001 becomes corr-7001.xml and holds
    ''' the serialized CorrespondenceForEndUserSystemV2.
    ''' </summary>
    Private Sub Store(id As Integer, subject As String, text As String)
        Dim corr As New CorrespondenceForEndUserSystemV2 With {
            .Correspondence = New CorrespondenceV2 With {.CorrespondenceID = id, .CorrespondenceSubject = subject, .CorrespondenceTxt = text}}
        Using file = IO.File.Create(Path.Combine(fixture.DataFolder, "corr-" & id & ".xml"))
            Call New DataContractSerializer(GetType(CorrespondenceForEndUserSystemV2)).WriteObject(file, corr)
        End Using
    End Sub

    <Fact>
    Public Sub GetCorrespondenceReturnsEachCorrespondenceByIdAsXml()
        Store(7001, "Vedtak om skatt", "Du har fått vedtak.")
        Store(7002, "Purring", "Betal innen fristen.")

        For Each c In {(7001, "Vedtak om skatt", "Du har fått vedtak."), (7002, "Purring", "Betal innen fristen.")}
            ' The returned string must parse as XML whose CorrespondenceID, CorrespondenceSubject
            ' and CorrespondenceTxt equal what Store wrote, so each of the two ids yields its own
            ' record.
            Dim xml = XElement.Parse(tt(c.Item1))
            Assert.Equal(CStr(c.Item1), xml.Element("CorrespondenceID").Value)
            Assert.Equal(c.Item2, xml.Element("CorrespondenceSubject").Value)
            Assert.Equal(c.Item3, xml.Element("CorrespondenceTxt").Value)
        Next
    End Sub

    <Fact>
    Public Sub GetCorrespondenceOfAnUnknownIdReturnsTheFaultMessage()
        ' No test stores id 404, so the call must return this fault text instead of throwing.
        Assert.Equal("No correspondence with id 404", tt.GetCorrespondence(404))
    End Sub
End Class
