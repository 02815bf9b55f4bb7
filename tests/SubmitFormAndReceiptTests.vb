Imports System.IO
Imports System.Xml.Linq
Imports Xunit

''' <summary>
''' Covers form submission and receipt lookup. The constructor writes a small form to a temp file
''' and sets reportee 910000000, service 4936 edition 2, format 5703, system credentials and no
''' attachment. SubmitFormBasic returns receipt XML whose ReceiptId can be passed to GetReceipt to
''' fetch the same receipt again.
''' </summary>
<Collection("Altinn")>
Public Class SubmitFormAndReceiptTests
    Private ReadOnly tt As New ttInterface()

    Public Sub New()
        ' xUnit builds a new instance for each test, so every test gets its own form file and can
        ' repoint XMLfile without touching the others.
        Dim form = Path.GetTempFileName()
        File.WriteAllText(form, "<Skjema><orgnr>910000000</orgnr></Skjema>")
        tt.XMLfile = form
        tt.OrganisasjonsNr = "910000000"
        tt.ServiceCode = "4936"
        tt.ServiceEdition = 2
        tt.DataFormatID = "5703"
        tt.DataFormatVersion = 34166
        tt.FormComplete = True
        tt.SystemID = "talmeLioTest"
        tt.SystemPW = "systempassord"
        tt.AttachementFile = ""
    End Sub

    <Fact>
    Public Sub SubmitFormBasicWithoutAttachmentReturnsReceiptNamingReporteeAndService()
        Dim receipt = XElement.Parse(tt.SubmitFormBasic)

        Assert.Equal("OK", receipt.Element("ReceiptStatusCode").Value)
        ' ReceiptText names the reportee, service, edition, form count and attachments. Changing
        ' OrganisasjonsNr to 910000001 must change the reportee in the next receipt, so the value
        ' is read on each call.
        Assert.Contains("reportee 910000000: service 4936 edition 2, 1 form(s), attachments: none", receipt.Element("ReceiptText").Value)

        tt.OrganisasjonsNr = "910000001"
        Assert.Contains("reportee 910000001:", XElement.Parse(tt.SubmitFormBasic).Element("ReceiptText").Value)
    End Sub

    <Fact>
    Public Sub SubmitFormBasicWithAttachmentThenGetReceiptGivesTheSameReceipt()
        Dim attachment = Path.Combine(Directory.CreateTempSubdirectory().FullName, "vedlegg.pdf")
        File.WriteAllBytes(attachment, {37, 80, 68, 70})
        tt.AttachementFile = "vedlegg.pdf"
        tt.AttachementType = "application/pdf"
        ' AttachementFile is the name sent and shown in the receipt, while AttachementFileData is
        ' the path of the bytes on disk.
        tt.AttachementFileData = attachment

        Dim receipt = XElement.Parse(tt.SubmitFormBasic)
        Assert.Contains("attachments: vedlegg.pdf", receipt.Element("ReceiptText").Value)

        ' ReceiptId arrives as text in the XML but GetReceipt takes an Integer, hence CInt; the
        ' fetched receipt must carry the same id and the same text.
        Dim fetched = XElement.Parse(tt.GetReceipt(CInt(receipt.Element("ReceiptId").Value)))
        Assert.Equal(receipt.Element("ReceiptId").Value, fetched.Element("ReceiptId").Value)
        Assert.Equal(receipt.Element("ReceiptText").Value, fetched.Element("ReceiptText").Value)
    End Sub

    <Fact>
    Public Sub GetReceiptOfAnUnknownIdReturnsTheFaultMessage()
        Assert.Equal("No receipt with id 999999", tt.GetReceipt(999999))
    End Sub

    <Fact>
    Public Sub SubmitFormBasicThrowsToTheCallerWhenTheXMLFileIsMissing()
        tt.XMLfile = Path.Combine(Path.GetTempPath(), "finnes-ikke.xml")

        ' A missing XMLfile must reach the caller as FileNotFoundException, not as a fault string
        ' in the return value.
        Assert.Throws(Of FileNotFoundException)(Function() tt.SubmitFormBasic)
    End Sub
End Class
