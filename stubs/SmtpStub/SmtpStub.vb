' Stand-in for the SMTP server that HydrEau's access and password requests are sent to, which
' cannot be reached here. Built on the SmtpServer package, it listens on 127.0.0.1 port 587, offers
' STARTTLS with the given certificate, takes AUTH and stores every message it receives as a file
' in the new/ folder of the given mail folder, where a run can read it.
' Usage: SmtpStub <mail folder> <certificate.pfx>
Module SmtpStub

    Private Class FolderStore
        Inherits MessageStore

        Private ReadOnly Folder As String

        Public Sub New(folder As String)
            Me.Folder = folder
        End Sub

        Public Overrides Function SaveAsync(context As ISessionContext, transaction As IMessageTransaction, buffer As ReadOnlySequence(Of Byte), cancellationToken As CancellationToken) As Task(Of SmtpResponse)
            Dim name = Path.Combine(Folder, Date.UtcNow.Ticks & "." & Guid.NewGuid().ToString("N") & ".eml")
            File.WriteAllBytes(name, buffer.ToArray())
            Return Task.FromResult(SmtpResponse.Ok)
        End Function
    End Class

    Sub Main(args As String())
        Dim folder = Path.Combine(args(0), "new")
        Directory.CreateDirectory(folder)
        Dim certificate = X509CertificateLoader.LoadPkcs12FromFile(args(1), Nothing)
        ' Mono's SmtpClient offers TLS 1.0 only: openssl.cnf beside this file lets OpenSSL take it.
#Disable Warning SYSLIB0039
        Dim protocols = Security.Authentication.SslProtocols.Tls Or Security.Authentication.SslProtocols.Tls11 Or Security.Authentication.SslProtocols.Tls12
#Enable Warning SYSLIB0039
        Dim options = New SmtpServerOptionsBuilder().ServerName("localhost").Endpoint(
            Sub(endpoint) endpoint.Endpoint(New IPEndPoint(IPAddress.Loopback, 587)).Certificate(certificate).SupportedSslProtocols(protocols)).Build()
        Dim services As New ComponentModel.ServiceProvider()
        services.Add(New FolderStore(folder))
        services.Add(New Authentication.DelegatingUserAuthenticator(Function(user, password) True))
        Console.WriteLine("SMTP stand-in on 127.0.0.1:587, mail in " & folder)
        Call New SmtpServer.SmtpServer(options, services).StartAsync(CancellationToken.None).Wait()
    End Sub
End Module
