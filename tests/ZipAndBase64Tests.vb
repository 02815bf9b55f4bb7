Imports System.IO
Imports Xunit

''' <summary>
''' Tests ttInterface's zip and Base64 helpers. The class does not join the Altinn collection and
''' works only on temp files and strings.
''' </summary>
Public Class ZipAndBase64Tests
    Private ReadOnly tt As New ttInterface()

    <Fact>
    Public Sub ZipFilThenUnzipFilGivesBackTheFolderAndWillNotOverwrite()
        Dim work = Directory.CreateTempSubdirectory().FullName
        Dim folder = Directory.CreateDirectory(Path.Combine(work, "in")).FullName
        ' Non-ASCII text and the bytes 0 and 255 show that the round trip through the archive
        ' keeps content byte for byte.
        File.WriteAllText(Path.Combine(folder, "skjema.xml"), "<skjema>æøå</skjema>")
        File.WriteAllBytes(Path.Combine(folder, "vedlegg.bin"), {0, 1, 2, 254, 255})
        Dim zip = Path.Combine(work, "pakke.zip")

        tt.ZipFil(folder, zip)
        tt.UnzipFil(zip, Path.Combine(work, "out"))

        For Each name In {"skjema.xml", "vedlegg.bin"}
            Assert.Equal(File.ReadAllBytes(Path.Combine(folder, name)), File.ReadAllBytes(Path.Combine(work, "out", name)))
        Next
        ' pakke.zip already exists after the first call, so ZipFil must throw IOException rather
        ' than replace it.
        Assert.Throws(Of IOException)(Sub() tt.ZipFil(folder, zip))
    End Sub

    <Fact>
    Public Sub Base64ConversionsGiveKnownTextAndRejectBadInput()
        Dim text = "Blåbærsyltetøy på Ærø"
        Assert.Equal(text, tt.Base64ToString(tt.StringToBase64(text)))
        ' Text is encoded as UTF-8: æøå are the bytes C3 A6 C3 B8 C3 A5, which Base64 turns into
        ' w6bDuMOl. The five bytes 00 01 02 FE FF give AAEC/v8= with one padding sign.
        Assert.Equal("w6bDuMOl", tt.StringToBase64("æøå"))
        Assert.Equal("AAEC/v8=", tt.BytesToBase64(New Byte() {0, 1, 2, 254, 255}))
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllBytes(file, New Byte() {0, 1, 2, 254, 255})
        Assert.Equal("AAEC/v8=", tt.ConvertFileToBase64(file))
        ' Spaces and the exclamation mark are not Base64 characters, so decoding must throw
        ' FormatException.
        Assert.Throws(Of FormatException)(Function() tt.Base64ToString("ikke base64!"))
    End Sub
End Class
