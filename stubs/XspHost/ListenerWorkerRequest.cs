// Part of the stand-in for xsp4 (see Program.cs): hands one HttpListener request to ASP.NET and
// writes ASP.NET's answer back to the listener's response.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Web;
using System.Web.Hosting;

namespace XspHost
{
    class ListenerWorkerRequest : HttpWorkerRequest
    {
        readonly HttpListenerContext ctx;
        readonly string path, pathInfo;
        EndOfSendNotification endOfSend;
        object endOfSendData;

        public ListenerWorkerRequest(HttpListenerContext context)
        {
            ctx = context;
            string p = Uri.UnescapeDataString(ctx.Request.Url.AbsolutePath);
            int asmx = p.IndexOf(".asmx/", StringComparison.OrdinalIgnoreCase);
            path = asmx < 0 ? p : p.Substring(0, asmx + 5);
            pathInfo = asmx < 0 ? "" : p.Substring(asmx + 5);
        }

        public override string GetUriPath() { return path + pathInfo; }
        public override string GetFilePath() { return path; }
        public override string GetPathInfo() { return pathInfo; }
        public override string GetQueryString() { string q = ctx.Request.Url.Query; return q.StartsWith("?") ? q.Substring(1) : q; }
        public override string GetRawUrl() { return ctx.Request.RawUrl; }
        public override string GetHttpVerbName() { return ctx.Request.HttpMethod; }
        public override string GetHttpVersion() { return "HTTP/" + ctx.Request.ProtocolVersion; }
        public override string GetRemoteAddress() { return ctx.Request.RemoteEndPoint.Address.ToString(); }
        public override int GetRemotePort() { return ctx.Request.RemoteEndPoint.Port; }
        public override string GetLocalAddress() { return ctx.Request.LocalEndPoint.Address.ToString(); }
        public override int GetLocalPort() { return ctx.Request.LocalEndPoint.Port; }
        public override string GetServerName() { return ctx.Request.Url.Host; }
        public override string GetAppPath() { return HttpRuntime.AppDomainAppVirtualPath; }
        public override string GetAppPathTranslated() { return HttpRuntime.AppDomainAppPath; }
        public override string GetFilePathTranslated() { return MapPath(path); }
        public override string MapPath(string virtualPath)
        {
            string rel = (virtualPath ?? "").TrimStart('/').Replace('/', Path.DirectorySeparatorChar);
            return Path.Combine(HttpRuntime.AppDomainAppPath, rel);
        }

        public override string GetKnownRequestHeader(int index) { return ctx.Request.Headers[GetKnownRequestHeaderName(index)]; }
        public override string GetUnknownRequestHeader(string name) { return ctx.Request.Headers[name]; }
        public override string[][] GetUnknownRequestHeaders()
        {
            var list = new List<string[]>();
            foreach (string name in ctx.Request.Headers.AllKeys)
                if (GetKnownRequestHeaderIndex(name) < 0) list.Add(new[] { name, ctx.Request.Headers[name] });
            return list.ToArray();
        }

        public override byte[] GetPreloadedEntityBody() { return null; }
        public override bool IsEntireEntityBodyIsPreloaded() { return false; }
        public override int ReadEntityBody(byte[] buffer, int size) { return ctx.Request.InputStream.Read(buffer, 0, size); }
        public override int ReadEntityBody(byte[] buffer, int offset, int size) { return ctx.Request.InputStream.Read(buffer, offset, size); }

        public override void SendStatus(int statusCode, string statusDescription)
        {
            ctx.Response.StatusCode = statusCode;
            ctx.Response.StatusDescription = statusDescription;
        }

        public override void SendKnownResponseHeader(int index, string value) { SendUnknownResponseHeader(GetKnownResponseHeaderName(index), value); }

        public override void SendUnknownResponseHeader(string name, string value)
        {
            switch (name.ToLowerInvariant())
            {
                case "content-length": ctx.Response.ContentLength64 = long.Parse(value); break;
                case "content-type": ctx.Response.ContentType = value; break;
                case "transfer-encoding": case "connection": case "keep-alive": case "server": case "date": break;
                default: try { ctx.Response.AppendHeader(name, value); } catch (Exception) { } break;
            }
        }

        public override void SendResponseFromMemory(byte[] data, int length) { if (length > 0) ctx.Response.OutputStream.Write(data, 0, length); }

        public override void SendResponseFromFile(string filename, long offset, long length)
        {
            using (var f = File.OpenRead(filename))
            {
                if (length < 0) length = f.Length - offset;
                f.Seek(offset, SeekOrigin.Begin);
                var buf = new byte[65536];
                int n;
                while (length > 0 && (n = f.Read(buf, 0, (int)Math.Min(buf.Length, length))) > 0)
                {
                    ctx.Response.OutputStream.Write(buf, 0, n);
                    length -= n;
                }
            }
        }

        public override void SendResponseFromFile(IntPtr handle, long offset, long length) { throw new NotSupportedException(); }

        public override void FlushResponse(bool finalFlush) { ctx.Response.OutputStream.Flush(); }

        public override void SetEndOfSendNotification(EndOfSendNotification callback, object extraData)
        {
            endOfSend = callback;
            endOfSendData = extraData;
        }

        public override void EndOfRequest()
        {
            try { ctx.Response.Close(); } catch (Exception) { }
            if (endOfSend != null) endOfSend(this, endOfSendData);
        }
    }
}
