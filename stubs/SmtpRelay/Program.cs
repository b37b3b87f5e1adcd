// Stand-in for the SMTP relay that LanvoTix mails its error report to; not a mail server.
// It listens on 127.0.0.1 port 587, offers STARTTLS with a certificate for localhost that it makes
// at first start, keeps, and has Mono trust (cert-sync --user), and writes each message it accepts,
// as an .eml file, to the folder named on its command line. Start it with OPENSSL_CONF set to
// openssl.cnf beside this file, so that OpenSSL takes the TLS 1.0 that Mono's SmtpClient offers.
using System.Buffers;
using System.Diagnostics;
using System.Net;
using System.Security.Authentication;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;
using SmtpServer;
using SmtpServer.ComponentModel;
using SmtpServer.Protocol;
using SmtpServer.Storage;

var folder = Directory.CreateDirectory(args[0]).FullName;

// Made once and kept, under a subject of its own: Mono finds the certificate it trusts by subject.
var kept = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "SmtpRelay", "localhost.pfx");
if (!File.Exists(kept))
{
    using var key = RSA.Create(2048);
    var request = new CertificateRequest($"CN=localhost, O=SmtpRelay {Guid.NewGuid():N}", key, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
    var names = new SubjectAlternativeNameBuilder();
    names.AddDnsName("localhost");
    request.CertificateExtensions.Add(names.Build());
    using var made = request.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(10));
    Directory.CreateDirectory(Path.GetDirectoryName(kept)!);
    File.WriteAllBytes(kept, made.Export(X509ContentType.Pfx));
}
var certificate = X509CertificateLoader.LoadPkcs12FromFile(kept, null);
var pem = Path.ChangeExtension(kept, ".pem");
File.WriteAllText(pem, certificate.ExportCertificatePem());
using (var sync = Process.Start("cert-sync", $"--quiet --user \"{pem}\"")) sync.WaitForExit();

#pragma warning disable SYSLIB0039 // TLS 1.0 and 1.1: all that Mono's SmtpClient offers
var protocols = SslProtocols.Tls | SslProtocols.Tls11 | SslProtocols.Tls12 | SslProtocols.Tls13;
#pragma warning restore SYSLIB0039
var options = new SmtpServerOptionsBuilder()
    .ServerName("localhost")
    .Endpoint(endpoint => endpoint
        .Endpoint(new IPEndPoint(IPAddress.Loopback, 587))
        .Certificate(certificate)
        .SupportedSslProtocols(protocols))
    .Build();
var services = new ServiceProvider();
services.Add(new FolderStore(folder));
var server = new SmtpServer.SmtpServer(options, services);
var running = server.StartAsync(CancellationToken.None);
Console.WriteLine($"SMTP relay stand-in on 127.0.0.1:587, writing to {folder}");
await running;

// Writes each message whole: under a temporary name first, then renamed to .eml.
class FolderStore(string folder) : MessageStore
{
    public override async Task<SmtpResponse> SaveAsync(ISessionContext context, IMessageTransaction transaction,
        ReadOnlySequence<byte> buffer, CancellationToken cancellationToken)
    {
        var name = Path.Combine(folder, $"{DateTime.UtcNow:yyyyMMdd-HHmmss-fff}-{Guid.NewGuid():N}");
        await File.WriteAllBytesAsync(name + ".tmp", buffer.ToArray(), cancellationToken);
        File.Move(name + ".tmp", name + ".eml");
        return SmtpResponse.Ok;
    }
}
