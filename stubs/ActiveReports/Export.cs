// Stand-in for the ActiveReports exports (DataDynamics.ActiveReports.Export.Pdf.PdfExport,
// .Xls.XlsExport, .Rtf.RtfExport, .Text.TextExport): each writes the text of the document's pages to
// the file asked for. No PDF, Excel or RTF writer: the file holds the pages' text.
using System.ComponentModel;
using System.IO;
using System.Text;

namespace DataDynamics.ActiveReports.Export
{
    public abstract class DocumentExport : Component
    {
        public void Export(Document.Document document, string filePath)
        {
            File.WriteAllText(filePath, document.ToString(), Encoding.UTF8);
        }
    }
}

namespace DataDynamics.ActiveReports.Export.Pdf
{
    public enum ImageQuality { Lowest, Medium, Highest }
    public class PdfExport : DocumentExport
    {
        public ImageQuality ImageQuality { get; set; }
    }
}

namespace DataDynamics.ActiveReports.Export.Xls
{
    public class XlsExport : DocumentExport
    {
        public int Tweak { get; set; }
    }
}

namespace DataDynamics.ActiveReports.Export.Rtf
{
    public class RtfExport : DocumentExport
    {
        public bool EnableShapes { get; set; }
    }
}

namespace DataDynamics.ActiveReports.Export.Text
{
    public class TextExport : DocumentExport { }
}
