// Stand-in for DataDynamics.ActiveReports.Document (the ActiveReports document: Document, Page,
// PagesCollection, Printer, PageOrientation). A page holds the text lines its report printed;
// printing draws those lines on the printer named in Printer.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Windows.Forms;

namespace DataDynamics.ActiveReports.Document
{
    public enum PageOrientation { Default, Portrait, Landscape }

    public class Page
    {
        private readonly List<string> _lines = new List<string>();
        public List<string> Lines { get { return _lines; } }
        public int PageNumber { get; set; }
        public string Text { get { return string.Join(Environment.NewLine, _lines); } }
    }

    public class PagesCollection : Collection<Page>
    {
        public void AddRange(PagesCollection pages) { foreach (var p in pages.ToList()) Add(p); }
        public void AddRange(Page[] pages) { foreach (var p in pages) Add(p); }
    }

    public class Printer
    {
        public string PrinterName { get; set; }
    }

    public class Document : IDisposable
    {
        private readonly PagesCollection _pages = new PagesCollection();
        private readonly Printer _printer = new Printer();
        public Document() : this("") { }
        public Document(string name) { Name = name; }
        public string Name { get; set; }
        public PagesCollection Pages { get { return _pages; } }
        /// <summary>
        /// Print here draws each page's text lines one below the other in 9-point monospace from
        /// the top-left margin, without wrapping or starting a new sheet when a page overflows,
        /// whereas ActiveReports prints the laid-out page drawings.
        /// </summary>
        public Printer Printer { get { return _printer; } }

        // The text of every page, each after a "Page n of m" line.
        public override string ToString()
        {
            var parts = new List<string>();
            for (int i = 0; i < _pages.Count; i++)
            {
                parts.Add("--- Page " + (i + 1) + " of " + _pages.Count + " ---");
                parts.Add(_pages[i].Text);
            }
            return string.Join(Environment.NewLine, parts);
        }

        public bool Print(bool showPrintDialog, bool showPrintProgressDialog)
        {
            using (var pd = new PrintDocument())
            {
                pd.DocumentName = Name;
                if (!string.IsNullOrEmpty(_printer.PrinterName)) pd.PrinterSettings.PrinterName = _printer.PrinterName;
                if (showPrintDialog)
                    using (var dlg = new PrintDialog { Document = pd })
                        if (dlg.ShowDialog() != DialogResult.OK) return false;
                int index = 0;
                using (var font = new Font(FontFamily.GenericMonospace, 9f))
                {
                    pd.PrintPage += (s, e) =>
                    {
                        float y = e.MarginBounds.Top;
                        foreach (var line in index < _pages.Count ? _pages[index].Lines : new List<string>())
                        {
                            e.Graphics.DrawString(line, font, Brushes.Black, e.MarginBounds.Left, y);
                            y += font.GetHeight(e.Graphics);
                        }
                        index++;
                        e.HasMorePages = index < _pages.Count;
                    };
                    pd.Print();
                }
            }
            return true;
        }

        public void Dispose() { _pages.Clear(); }
    }
}
