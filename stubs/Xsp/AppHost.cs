// Stands in for xsp4's application host: lives in the ASP.NET application domain and runs one
// request at a time through HttpRuntime.
using System;
using System.Collections.Generic;
using System.IO;
using System.Threading;
using System.Web;
using System.Web.Hosting;

namespace XspStandin
{
    [Serializable]
    public class RequestData
    {
        public string Method, Path, Query, Protocol, RemoteAddress, LocalAddress;
        public int RemotePort, LocalPort;
        public string[] Headers;   // name, value, name, value ...
        public byte[] Body;
    }

    [Serializable]
    public class ResponseData
    {
        public int Status = 200;
        public string StatusDescription;
        public List<string> Headers = new List<string>();
        public byte[] Body;
    }

    public class AppHost : MarshalByRefObject
    {
        public override object InitializeLifetimeService() { return null; }

        public ResponseData Process(RequestData r)
        {
            var wr = new WorkerRequest(r);
            HttpRuntime.ProcessRequest(wr);
            wr.Done.WaitOne();
            wr.Response.Body = wr.Output.ToArray();
            return wr.Response;
        }
    }

    class WorkerRequest : SimpleWorkerRequest
    {
        readonly RequestData r;
        public readonly ResponseData Response = new ResponseData();
        public readonly MemoryStream Output = new MemoryStream();
        public readonly ManualResetEvent Done = new ManualResetEvent(false);

        public WorkerRequest(RequestData r) : base(Page(r.Path), r.Query, TextWriter.Null) { this.r = r; }

        // The path below the application's virtual directory.
        static string Page(string path)
        {
            string app = HttpRuntime.AppDomainAppVirtualPath ?? "/";
            if (!app.EndsWith("/")) app += "/";
            if (path.StartsWith(app, StringComparison.OrdinalIgnoreCase)) return path.Substring(app.Length);
            return path.TrimStart('/');
        }

        public override string GetHttpVerbName() { return r.Method; }
        public override string GetHttpVersion() { return r.Protocol; }
        public override string GetRawUrl() { return r.Query.Length > 0 ? r.Path + "?" + r.Query : r.Path; }
        public override string GetRemoteAddress() { return r.RemoteAddress; }
        public override int GetRemotePort() { return r.RemotePort; }
        public override string GetLocalAddress() { return r.LocalAddress; }
        public override int GetLocalPort() { return r.LocalPort; }

        string Header(string name)
        {
            for (int i = 0; i + 1 < r.Headers.Length; i += 2)
                if (string.Equals(r.Headers[i], name, StringComparison.OrdinalIgnoreCase)) return r.Headers[i + 1];
            return null;
        }

        public override string GetKnownRequestHeader(int index) { return Header(GetKnownRequestHeaderName(index)); }
        public override string GetUnknownRequestHeader(string name) { return Header(name); }
        public override string[][] GetUnknownRequestHeaders()
        {
            var list = new List<string[]>();
            for (int i = 0; i + 1 < r.Headers.Length; i += 2)
                if (GetKnownRequestHeaderIndex(r.Headers[i]) < 0) list.Add(new[] { r.Headers[i], r.Headers[i + 1] });
            return list.ToArray();
        }

        public override byte[] GetPreloadedEntityBody() { return r.Body; }
        public override int GetPreloadedEntityBodyLength() { return r.Body.Length; }
        public override int GetTotalEntityBodyLength() { return r.Body.Length; }
        public override bool IsEntireEntityBodyIsPreloaded() { return true; }
        public override int ReadEntityBody(byte[] buffer, int size) { return 0; }

        public override void SendStatus(int statusCode, string statusDescription)
        {
            Response.Status = statusCode;
            Response.StatusDescription = statusDescription;
        }
        public override void SendKnownResponseHeader(int index, string value)
        {
            Response.Headers.Add(GetKnownResponseHeaderName(index));
            Response.Headers.Add(value);
        }
        public override void SendUnknownResponseHeader(string name, string value)
        {
            Response.Headers.Add(name);
            Response.Headers.Add(value);
        }
        public override void SendResponseFromMemory(byte[] data, int length) { Output.Write(data, 0, length); }
        public override void SendResponseFromFile(string filename, long offset, long length)
        {
            using (var f = File.OpenRead(filename))
            {
                f.Seek(offset, SeekOrigin.Begin);
                var buf = new byte[length];
                int n = f.Read(buf, 0, buf.Length);
                Output.Write(buf, 0, n);
            }
        }
        public override void FlushResponse(bool finalFlush) { }
        public override void EndOfRequest() { Done.Set(); }
        public override void CloseConnection() { Done.Set(); }
    }
}
