// Stand-in for the certificate authority's CRL, OCSP and time-stamp (RFC 3161) servers that
// Com.Advantage.Security (006) asks; it answers on 127.0.0.1 only, from the test CA in its folder.
using System;
using System.IO;
using System.Net;

namespace PkiServer
{
    public static class Program
    {
        const string Usage =
            "PkiServer.exe --dir <folder> --port <n>                       serve GET /crl, POST /ocsp, POST /tsa on 127.0.0.1:<n>\n" +
            "PkiServer.exe --dir <folder> --issue <name> --password <pwd>  write <name>.p12 and <name>.cer, issued by the CA\n" +
            "PkiServer.exe --dir <folder> --revoke <file.cer>              list that certificate as revoked\n" +
            "The folder's ca.key/ca.cer (and tsa.key/tsa.cer) are used, or made there when missing.";

        public static int Main(string[] args)
        {
            string dir = null, port = null, issue = null, password = null, revoke = null;
            for (int i = 0; i + 1 < args.Length; i += 2)
            {
                switch (args[i])
                {
                    case "--dir": dir = args[i + 1]; break;
                    case "--port": port = args[i + 1]; break;
                    case "--issue": issue = args[i + 1]; break;
                    case "--password": password = args[i + 1]; break;
                    case "--revoke": revoke = args[i + 1]; break;
                }
            }
            if (dir == null || (port == null && issue == null && revoke == null))
            {
                Console.Error.WriteLine(Usage);
                return 2;
            }
            Pki pki = new Pki(dir);
            if (issue != null)
            {
                pki.Issue(issue, password ?? "");
                Console.WriteLine("issued " + Path.Combine(dir, issue + ".p12") + " and " + issue + ".cer");
            }
            if (revoke != null)
            {
                pki.Revoke(revoke);
                Console.WriteLine("revoked " + revoke);
            }
            if (port != null) Serve(pki, int.Parse(port));
            return 0;
        }

        static void Serve(Pki pki, int port)
        {
            HttpListener listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            Console.WriteLine("listening on http://127.0.0.1:" + port + "/");
            while (true)
            {
                HttpListenerContext ctx = listener.GetContext();
                try
                {
                    byte[] body;
                    using (MemoryStream input = new MemoryStream())
                    {
                        ctx.Request.InputStream.CopyTo(input);
                        body = input.ToArray();
                    }
                    string path = ctx.Request.Url.AbsolutePath.TrimEnd('/');
                    byte[] answer = null;
                    if (path == "/crl" && ctx.Request.HttpMethod == "GET")
                    {
                        answer = pki.Crl();
                        ctx.Response.ContentType = "application/pkix-crl";
                    }
                    else if (path == "/ocsp" && ctx.Request.HttpMethod == "POST")
                    {
                        answer = pki.Ocsp(body);
                        ctx.Response.ContentType = "application/ocsp-response";
                    }
                    else if (path == "/tsa" && ctx.Request.HttpMethod == "POST")
                    {
                        answer = pki.TimeStamp(body);
                        ctx.Response.ContentType = "application/timestamp-reply";
                    }
                    if (answer == null)
                    {
                        ctx.Response.StatusCode = 404;
                    }
                    else
                    {
                        ctx.Response.ContentLength64 = answer.Length;
                        ctx.Response.OutputStream.Write(answer, 0, answer.Length);
                    }
                    Console.WriteLine(ctx.Request.HttpMethod + " " + path + " -> " + ctx.Response.StatusCode);
                }
                catch (Exception e)
                {
                    Console.WriteLine(ctx.Request.HttpMethod + " " + ctx.Request.Url.AbsolutePath + " failed: " + e.Message);
                    ctx.Response.StatusCode = 500;
                }
                ctx.Response.Close();
            }
        }
    }
}
