// Stands in for the outside error-log web service EDCSvc (namespace http://tempuri.org/EDCService/EDCSvc)
// that 023's EDCService.EDCSvc proxy calls from every RIAAException / RIAALogInfoException:
// setEDCErr appends each error row it is sent to a log file.
using System;
using System.Data;
using System.IO;
using System.Text;
using System.Web;
using System.Web.Services;
using System.Web.Services.Protocols;

namespace EDCService
{
    /// <summary>The SOAP header the client sends with each error.</summary>
    public class ErrorCredentials : SoapHeader
    {
        public string RIAAGUID;
    }

    [WebService(Namespace = "http://tempuri.org/EDCService/EDCSvc")]
    [WebServiceBinding(Name = "EDCSvcSoap")]
    public class EDCSvc : WebService
    {
        static readonly object LogLock = new object();

        public ErrorCredentials ErrorCredentialsValue;

        /// <summary>Log file: appSettings "ErrorLogFile" (relative to the site), default App_Data/EDCErrors.log.</summary>
        static string LogPath
        {
            get
            {
                string p = System.Configuration.ConfigurationManager.AppSettings["ErrorLogFile"];
                if (string.IsNullOrEmpty(p)) p = Path.Combine("App_Data", "EDCErrors.log");
                return Path.IsPathRooted(p) ? p : Path.Combine(HttpRuntime.AppDomainAppPath, p);
            }
        }

        /// <summary>Writes one log entry per row of every table in oDS; returns the number written.</summary>
        [WebMethod]
        [SoapHeader("ErrorCredentialsValue")]
        public int setEDCErr(DataSet oDS)
        {
            var sb = new StringBuilder();
            int n = 0;
            string guid = ErrorCredentialsValue == null ? "" : ErrorCredentialsValue.RIAAGUID;
            if (oDS != null)
            {
                foreach (DataTable t in oDS.Tables)
                {
                    foreach (DataRow r in t.Rows)
                    {
                        sb.Append(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss")).Append(" RIAAGUID=").Append(guid);
                        foreach (DataColumn c in t.Columns)
                            sb.Append(" | ").Append(c.ColumnName).Append('=').Append(Convert.ToString(r[c]).Replace("\r", "").Replace("\n", " / "));
                        sb.AppendLine();
                        n++;
                    }
                }
            }
            string path = LogPath;
            lock (LogLock)
            {
                Directory.CreateDirectory(Path.GetDirectoryName(path));
                File.AppendAllText(path, sb.ToString());
            }
            return n;
        }
    }
}
