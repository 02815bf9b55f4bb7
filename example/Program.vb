' Calls each operation of talmeLio once against Altinn, or the Altinn stand-in that ALTINN_URL names
' (see README), and prints what comes back.
Imports System.IO
Imports talmeLio

Module Program
    Sub Main()
        Dim tt As New ttInterface()
        Dim here = AppContext.BaseDirectory

        Console.WriteLine("== authenticate")
        ' Credentials are assigned before GetStatus is read, and the status, message and validity
        ' lines print whatever tt holds after that read.
        tt.UserID = "01017012345"
        tt.Passord = "hemmelig"
        tt.SystemID = "talmeLioExample"
        tt.AuthMethod = "SMSPin"
        Console.WriteLine("Status: " & tt.GetStatus)
        Console.WriteLine("Message: " & tt.GetMessage)
        Console.WriteLine("Valid: " & tt.ValidFrom & " - " & tt.ValidTo)

        Console.WriteLine("== submit a form with an attachment")
        ' The same skjema.xml is sent as the form and again as the attachment data, under the name
        ' skjema-kopi.xml.
        tt.XMLfile = Path.Combine(here, "skjema.xml")
        tt.OrganisasjonsNr = "910000000"
        tt.ServiceCode = "4936"
        tt.ServiceEdition = 1
        tt.DataFormatID = "5703"
        tt.DataFormatVersion = 34166
        tt.FormComplete = True
        tt.SystemPW = "systempassord"
        tt.SystemName = "talmeLioExample"
        tt.AttachementFile = "skjema-kopi.xml"
        tt.AttachementType = "text/xml"
        tt.AttachementFileData = Path.Combine(here, "skjema.xml")
        Dim receipt = tt.SubmitFormBasic
        Console.WriteLine(receipt)

        Console.WriteLine("== fetch that receipt again")
        ' The receipt text is parsed as XML. If ReceiptId is absent, Element returns Nothing and
        ' Value throws, and a non-numeric id makes CInt throw.
        Dim id = CInt(Xml.Linq.XElement.Parse(receipt).Element("ReceiptId").Value)
        Console.WriteLine(tt.GetReceipt(id))

        Console.WriteLine("== fetch correspondence 1001")
        tt.PinCode = "1234"
        ' PinCode is set before the default indexer is called with the correspondence id.
        Console.WriteLine(tt(1001))

        Console.WriteLine("== fetch prefill data")
        Console.WriteLine(GetPrefillBasic.ttGetPrefillBasic.ttGetPrefill())

        Console.WriteLine("== zip and unzip")
        ' Each run gets a new, uniquely named temp directory, so files from earlier runs cannot
        ' appear in the listing below. The directory is not removed afterwards.
        Dim work = Directory.CreateTempSubdirectory("talmeLio").FullName
        tt.ZipFil(Path.Combine(here, "zip-me"), Path.Combine(work, "pakke.zip"))
        tt.UnzipFil(Path.Combine(work, "pakke.zip"), Path.Combine(work, "ut"))
        ' Only files directly inside ut are listed, so subfolders from the archive are not read.
        For Each file In Directory.GetFiles(Path.Combine(work, "ut"))
            Console.WriteLine(Path.GetFileName(file) & ": " & IO.File.ReadAllText(file))
        Next

        Console.WriteLine("== Base64")
        ' The non-ASCII letters check that the text comes back unchanged from the round trip.
        Dim b64 = tt.StringToBase64("Blåbærsyltetøy")
        Console.WriteLine(b64 & " -> " & tt.Base64ToString(b64))
        Console.WriteLine(tt.BytesToBase64(New Byte() {1, 2, 3}))
        Console.WriteLine(tt.ConvertFileToBase64(Path.Combine(here, "skjema.xml")))
    End Sub
End Module
