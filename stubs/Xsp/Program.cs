// Stands in for xsp4, the ASP.NET web server of Debian's mono-xsp4: version 4.2 does not start on
// Mono 6.8, because its server types use TLS classes that Mono.Security no longer holds
// (TypeLoadException on Mono.Security.Protocol.Tls.*). This program takes xsp4's options
// (--port, --address, --root, --applications /vpath:dir, --nonstop) and serves one application
// over plain HTTP with System.Net.HttpListener, running each request through System.Web
// (ApplicationHost.CreateApplicationHost, HttpRuntime.ProcessRequest). Its own assembly must sit
// in the application's bin folder, where the application domain loads it from.
using System;
using System.IO;
using System.Net;
using System.Threading;
using System.Web.Hosting;

namespace XspStandin
{
    static class Program
    {
        static int Main(string[] args)
        {
            int port = 8080;
            string address = "0.0.0.0", root = Directory.GetCurrentDirectory(), apps = null;
            for (int i = 0; i < args.Length; i++)
            {
                string a = args[i].TrimStart('-').ToLowerInvariant();
                string v = i + 1 < args.Length ? args[i + 1] : null;
                switch (a)
                {
                    case "port": port = int.Parse(v); i++; break;
                    case "address": address = v; i++; break;
                    case "root": root = v; i++; break;
                    case "applications": apps = v; i++; break;
                    case "nonstop": break;
                    default: Console.Error.WriteLine("unknown option " + args[i]); return 2;
                }
            }

            // One application: "/vpath:dir" (the first of a comma list), else the root at "/".
            string vpath = "/", dir = root;
            if (!string.IsNullOrEmpty(apps))
            {
                string first = apps.Split(',')[0];
                int colon = first.IndexOf(':');
                vpath = first.Substring(0, colon);
                dir = Path.Combine(root, first.Substring(colon + 1));
            }
            dir = Path.GetFullPath(dir);
            if (!dir.EndsWith("/")) dir += "/";
            if (!vpath.EndsWith("/")) vpath += "/";

            var host = (AppHost)ApplicationHost.CreateApplicationHost(typeof(AppHost), vpath.TrimEnd('/') == "" ? "/" : vpath.TrimEnd('/'), dir);

            var listener = new HttpListener();
            string listenHost = address == "0.0.0.0" ? "+" : address;
            listener.Prefixes.Add("http://" + listenHost + ":" + port + vpath);
            listener.Start();
            Console.WriteLine("Listening on address: " + address);
            Console.WriteLine("Root directory: " + dir);
            Console.WriteLine("Listening on port: " + port + " (application " + vpath + ")");

            while (true)
            {
                HttpListenerContext ctx = listener.GetContext();
                ThreadPool.QueueUserWorkItem(_ => Serve(host, ctx));
            }
        }

        static void Serve(AppHost host, HttpListenerContext ctx)
        {
            try
            {
                var req = ctx.Request;
                var r = new RequestData
                {
                    Method = req.HttpMethod,
                    Path = req.Url.AbsolutePath,
                    Query = req.Url.Query.TrimStart('?'),
                    Protocol = "HTTP/" + req.ProtocolVersion,
                    RemoteAddress = req.RemoteEndPoint.Address.ToString(),
                    RemotePort = req.RemoteEndPoint.Port,
                    LocalAddress = req.LocalEndPoint.Address.ToString(),
                    LocalPort = req.LocalEndPoint.Port,
                };
                r.Headers = new string[req.Headers.Count * 2];
                for (int i = 0; i < req.Headers.Count; i++)
                {
                    r.Headers[2 * i] = req.Headers.GetKey(i);
                    r.Headers[2 * i + 1] = req.Headers.Get(i);
                }
                using (var ms = new MemoryStream())
                {
                    if (req.HasEntityBody) req.InputStream.CopyTo(ms);
                    r.Body = ms.ToArray();
                }

                ResponseData resp = host.Process(r);

                var res = ctx.Response;
                res.StatusCode = resp.Status;
                if (!string.IsNullOrEmpty(resp.StatusDescription)) res.StatusDescription = resp.StatusDescription;
                for (int i = 0; i + 1 < resp.Headers.Count; i += 2)
                {
                    string name = resp.Headers[i], value = resp.Headers[i + 1];
                    if (name.Equals("Content-Length", StringComparison.OrdinalIgnoreCase)) continue;
                    if (name.Equals("Content-Type", StringComparison.OrdinalIgnoreCase)) res.ContentType = value;
                    else if (name.Equals("Transfer-Encoding", StringComparison.OrdinalIgnoreCase) || name.Equals("Connection", StringComparison.OrdinalIgnoreCase)) continue;
                    else res.AddHeader(name, value);
                }
                res.ContentLength64 = resp.Body.Length;
                res.OutputStream.Write(resp.Body, 0, resp.Body.Length);
                res.Close();
            }
            catch (Exception e)
            {
                Console.Error.WriteLine(e);
                try { ctx.Response.StatusCode = 500; ctx.Response.Close(); } catch { }
            }
        }
    }
}
