using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace CsTests.ComAdvantage
{
    /// <summary>
    /// A test CA made at run time in a temporary folder (a signer and a revoked certificate, both as
    /// PKCS#12 and .cer) and the CRL/OCSP/time-stamp stand-in serving it on a free local port.
    /// </summary>
    public class PkiFixture : IDisposable
    {
        public const string Password = "secreto";
        public readonly string Dir = Path.Combine(Path.GetTempPath(), "comadvantage-" + Guid.NewGuid().ToString("N"));
        public readonly string Url;
        readonly Process server;

        public PkiFixture()
        {
            PkiServer.Pki pki = new PkiServer.Pki(Dir);
            pki.Issue("firmante", Password);
            pki.Issue("revocado", Password);
            pki.Revoke(File("revocado.cer"));

            TcpListener probe = new TcpListener(IPAddress.Loopback, 0);
            probe.Start();
            int port = ((IPEndPoint)probe.LocalEndpoint).Port;
            probe.Stop();
            Url = "http://127.0.0.1:" + port + "/";

            string exe = typeof(PkiServer.Pki).Assembly.Location;
            bool mono = Type.GetType("Mono.Runtime") != null;
            server = new Process();
            server.StartInfo = new ProcessStartInfo(mono ? "mono" : exe,
                (mono ? "\"" + exe + "\" " : "") + "--dir \"" + Dir + "\" --port " + port)
            { UseShellExecute = false, RedirectStandardOutput = true };
            ManualResetEvent ready = new ManualResetEvent(false);
            server.OutputDataReceived += (s, e) => { if (e.Data != null && e.Data.StartsWith("listening")) ready.Set(); };
            server.Start();
            server.BeginOutputReadLine();
            if (!ready.WaitOne(30000))
            {
                if (!server.HasExited) server.Kill();
                throw new InvalidOperationException("PKI stand-in did not start");
            }
        }

        public string File(string name)
        {
            return Path.Combine(Dir, name);
        }

        public void Dispose()
        {
            if (!server.HasExited) server.Kill();
            server.WaitForExit();
            Directory.Delete(Dir, true);
        }
    }
}
