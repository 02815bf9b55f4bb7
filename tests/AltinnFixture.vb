Imports System.IO
Imports Microsoft.AspNetCore.Builder
Imports Xunit

''' <summary>
''' Starts the Altinn stand-in on a free loopback port with its own data folder, and points the
''' library at it through ALTINN_URL. Its certificate lies beside SSL_CERT_FILE (stubs/altinn/cert.sh).
''' </summary>
Public Class AltinnFixture
    Implements IDisposable

    Public ReadOnly DataFolder As String = Directory.CreateTempSubdirectory("altinn").FullName
    Private ReadOnly server As WebApplication

    Public Sub New()
        Dim certs = Path.GetDirectoryName(Environment.GetEnvironmentVariable("SSL_CERT_FILE"))
        server = AltinnStandIn.StandIn.Build({"--urls", "https://127.0.0.1:0", "--data", DataFolder,
            "--Kestrel:Certificates:Default:Path", Path.Combine(certs, "localhost.pem"),
            "--Kestrel:Certificates:Default:KeyPath", Path.Combine(certs, "localhost.key")})
        server.StartAsync().Wait()
        Environment.SetEnvironmentVariable("ALTINN_URL", server.Urls.First().Replace("127.0.0.1", "localhost"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.StopAsync().Wait()
    End Sub
End Class

<CollectionDefinition("Altinn")>
Public Class AltinnCollection
    Implements ICollectionFixture(Of AltinnFixture)
End Class
