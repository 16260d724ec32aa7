// Stand-in for DataDynamics.ActiveReports.Viewer.Viewer (the ActiveReports viewer control): shows the
// text of every page of its Document in a read-only text box. Toolbar, ReportViewer and
// TableOfContents keep their settings.
using System.Drawing;
using System.Windows.Forms;

namespace DataDynamics.ActiveReports.Viewer
{
    public enum ViewType { Normal, Multipage, Continuous }

    public class ReportViewer
    {
        public int CurrentPage { get; set; }
        public int MultiplePageCols { get; set; }
        public int MultiplePageRows { get; set; }
        public ViewType ViewType { get; set; }
        public float Zoom { get; set; }
    }

    public class TableOfContents
    {
        public string Text { get; set; }
        public int Width { get; set; }
    }

    public class Toolbar
    {
        public Font Font { get; set; }
    }

    /// <summary>
    /// This viewer has no page navigation, zoom or toolbar: the ReportViewer, Toolbar and
    /// TableOfContents settings below are only kept, whereas the ActiveReports viewer applies them.
    /// </summary>
    public class Viewer : UserControl
    {
        private readonly System.Windows.Forms.TextBox _pages = new System.Windows.Forms.TextBox();
        private readonly ReportViewer _reportViewer = new ReportViewer();
        private readonly TableOfContents _toc = new TableOfContents();
        private readonly Toolbar _toolbar = new Toolbar();
        private Document.Document _document;

        public Viewer()
        {
            _pages.Multiline = true;
            _pages.ReadOnly = true;
            _pages.ScrollBars = ScrollBars.Both;
            _pages.WordWrap = false;
            _pages.Font = new Font(FontFamily.GenericMonospace, 9f);
            _pages.Dock = DockStyle.Fill;
            Controls.Add(_pages);
        }

        public Document.Document Document
        {
            get { return _document; }
            set { _document = value; _pages.Text = value == null ? "" : value.ToString(); }
        }
        public ReportViewer ReportViewer { get { return _reportViewer; } }
        public TableOfContents TableOfContents { get { return _toc; } }
        public Toolbar Toolbar { get { return _toolbar; } }
        public int TabTitleLength { get; set; }
    }
}
