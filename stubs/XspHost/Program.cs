// Stands in for xsp4, the small ASP.NET web server of Debian's mono-xsp4 package. That xsp4
// (4.2) does not start on Mono 6.8: its Server and XSPWebSource classes hold fields of
// Mono.Security.Protocol.Tls types that Mono 6.8's Mono.Security no longer has (TypeLoadException).
// This host takes the same options (--address, --port, --root; --nonstop is accepted) and serves
// one ASP.NET site folder at "/" through System.Web's own hosting (ApplicationHost, HttpRuntime)
// behind an HttpListener. It copies itself into <root>/bin so the site's AppDomain can load it.
using System;
using System.IO;
using System.Net;
using System.Threading;
using System.Web.Hosting;

namespace XspHost
{
    static class Program
    {
        static int Main(string[] args)
        {
            string address = "0.0.0.0", port = "8080", root = ".";
            for (int i = 0; i < args.Length; i++)
            {
                switch (args[i])
                {
                    case "--address": address = args[++i]; break;
                    case "--port": port = args[++i]; break;
                    case "--root": root = args[++i]; break;
                    case "--nonstop": break;
                    default: Console.Error.WriteLine("usage: XspHost.exe [--address A] [--port P] [--root DIR] [--nonstop]"); return 2;
                }
            }
            root = Path.GetFullPath(root);
            string bin = Path.Combine(root, "bin");
            Directory.CreateDirectory(bin);
            string self = typeof(Program).Assembly.Location;
            string copy = Path.Combine(bin, Path.GetFileName(self));
            if (!string.Equals(Path.GetFullPath(self), copy, StringComparison.Ordinal)) File.Copy(self, copy, true);

            string prefix = "http://" + (address == "0.0.0.0" ? "*" : address) + ":" + port + "/";
            while (true)
            {
                // ASP.NET unloads the site's AppDomain when Web.config or bin/ change; the
                // listener closes with it and the site is set up again, as xsp4 does.
                var site = (Site)ApplicationHost.CreateApplicationHost(typeof(Site), "/", root);
                site.Start(prefix);
                Console.WriteLine("Listening on " + prefix + " for " + root);
                try { while (site.Listening) Thread.Sleep(500); } catch (Exception) { }
                Thread.Sleep(500);
            }
        }
    }

    /// <summary>Lives in the site's AppDomain; takes each request off the listener and runs it through HttpRuntime.</summary>
    public class Site : MarshalByRefObject
    {
        HttpListener listener;

        public override object InitializeLifetimeService() { return null; }

        public void Start(string prefix)
        {
            listener = new HttpListener();
            listener.Prefixes.Add(prefix);
            listener.Start();
            AppDomain.CurrentDomain.DomainUnload += (o, e) => { try { listener.Close(); } catch (Exception) { } };
            new Thread(Loop) { IsBackground = true }.Start();
        }

        public bool Listening { get { return listener.IsListening; } }

        void Loop()
        {
            while (listener.IsListening)
            {
                HttpListenerContext ctx;
                try { ctx = listener.GetContext(); } catch (Exception) { continue; }
                ThreadPool.QueueUserWorkItem(_ => Serve(ctx));
            }
        }

        static void Serve(HttpListenerContext ctx)
        {
            try
            {
                System.Web.HttpRuntime.ProcessRequest(new ListenerWorkerRequest(ctx));
            }
            catch (Exception e)
            {
                Console.Error.WriteLine(e);
                try { ctx.Response.StatusCode = 500; ctx.Response.Close(); } catch (Exception) { }
            }
        }
    }
}
