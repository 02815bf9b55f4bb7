Imports System.IO
Imports System.Runtime.Serialization
Imports System.Xml.Linq
Imports Xunit
Imports talmeLio.Altinn_GetPrefillDataBasicV2
Imports talmeLio.GetPrefillBasic

''' <summary>
''' Checks the prefill lookup. A test writes a list of prefill tasks as prefill.xml into the
''' fixture's data folder, then calls ttGetPrefillBasic.ttGetPrefill and expects back only the form
''' XML of the task for reportee 910000001. When no prefill data exists, the call returns the text
''' Empty.
''' </summary>
<Collection("Altinn")>
Public Class PrefillTests
    Private ReadOnly fixture As AltinnFixture

    Public Sub New(fixture As AltinnFixture)
        Me.fixture = fixture
        Dim tt As New ttInterface() With {.SystemName = "talmeLioTest", .SystemPW = "systempassord", .UserID = "01017012345",
            .Passord = "hemmelig", .PinCode = "1234", .AuthMethod = "AltinnPin", .OrganisasjonsNr = "910000001",
            .ServiceCode = "2000", .ServiceEdition = 3}
    End Sub

    ''' <summary>
    ''' Builds one task for the given reportee with service 2000 edition 3 and a single form of
    ''' format 5703 version 1, with the form's XML carried as text in FormDataXML.
    ''' </summary>
    Private Shared Function Task(reportee As String, form As String) As PrefillFormTaskv2
        Return New PrefillFormTaskv2 With {.Reportee = reportee, .ExternalServiceCode = "2000", .ExternalServiceEditionCode = 3,
            .PreFillForms = New PrefillFormBEList From {New PrefillForm With {.DataFormatID = "5703", .DataFormatVersion = 1, .FormDataXML = form}}}
    End Function

    <Fact>
    Public Sub TtGetPrefillReturnsTheReporteesPrefillDataAsXml()
        Dim file = Path.Combine(fixture.DataFolder, "prefill.xml")
        Using stream = IO.File.Create(file)
            Call New DataContractSerializer(GetType(PreFillFormTaskBEv2List)).WriteObject(stream,
                New PreFillFormTaskBEv2List From {Task("910000001", "<Skjema><navn>Kari</navn></Skjema>"), Task("999999999", "<Skjema><navn>Ola</navn></Skjema>")})
        End Using
        Try
            ' FormDataXML values are gathered with Descendants, so forms at any depth in the
            ' returned XML count. Of the two tasks written above, only the first reportee's form
            ' may come back.
            Dim forms = XElement.Parse(ttGetPrefillBasic.ttGetPrefill()).Descendants("FormDataXML").Select(Function(f) f.Value)

            Assert.Equal({"<Skjema><navn>Kari</navn></Skjema>"}, forms)

            Dim tt As New ttInterface() With {.OrganisasjonsNr = "999999999"}
            forms = XElement.Parse(ttGetPrefillBasic.ttGetPrefill()).Descendants("FormDataXML").Select(Function(f) f.Value)
            Assert.Equal({"<Skjema><navn>Ola</navn></Skjema>"}, forms)
        Finally
            ' prefill.xml lies in the data folder shared by the whole Altinn collection, so it is
            ' removed even when an assertion fails; otherwise the Empty test could find it.
            IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Public Sub TtGetPrefillReturnsEmptyWhenThereIsNone()
        Assert.Equal("Empty", ttGetPrefillBasic.ttGetPrefill())
    End Sub
End Class
