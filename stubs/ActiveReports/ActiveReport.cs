// Stand-in for DataDynamics.ActiveReports.ActiveReport (the DataDynamics ActiveReports report engine).
// Run binds the report to its DataSource/DataMember row by row the way the engine does: ReportStart,
// DataInitialize, then per record FetchData, group headers when a group's DataField value changes,
// the Detail section (its bound controls take their field values, then Format, BeforePrint,
// AfterPrint), group footers, the report header/footer, a page header/footer on every page, and
// ReportEnd. No layout: each printed section adds the text of its visible controls to the current
// page (one line per row of controls), and a new page starts when the sections' heights fill the
// paper or a section/PageBreak asks for one. Document holds the pages.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using DataDynamics.ActiveReports.Document;

namespace DataDynamics.ActiveReports
{
    public class Margins
    {
        public float Top { get; set; } = 1f;
        public float Bottom { get; set; } = 1f;
        public float Left { get; set; } = 1f;
        public float Right { get; set; } = 1f;
    }

    public class PageSettings
    {
        private readonly Margins _margins = new Margins();
        public Margins Margins { get { return _margins; } }
        public PageOrientation Orientation { get; set; }
        public float PaperHeight { get; set; } = 11f;
        public float PaperWidth { get; set; } = 8.5f;
        public bool DefaultPaperSize { get; set; } = true;
        public System.Drawing.Printing.PaperKind PaperKind { get; set; }
    }

    public class Field
    {
        public Field(string name) { Name = name; }
        public string Name { get; private set; }
        public object Value { get; set; }
    }

    public class FieldCollection : IEnumerable<Field>
    {
        private readonly List<Field> _fields = new List<Field>();
        public int Count { get { return _fields.Count; } }
        public Field this[int index] { get { return _fields[index]; } }
        // A name not yet in the collection is added, as the engine does for unbound fields.
        public Field this[string name]
        {
            get { var f = Find(name); if (f == null) f = Add(name); return f; }
        }
        public Field Add(string name) { var f = new Field(name); _fields.Add(f); return f; }
        public bool Contains(string name) { return Find(name) != null; }
        public void Remove(string name) { var f = Find(name); if (f != null) _fields.Remove(f); }
        public void Clear() { _fields.Clear(); }
        internal Field Find(string name)
        {
            foreach (var f in _fields) if (string.Equals(f.Name, name, StringComparison.OrdinalIgnoreCase)) return f;
            return null;
        }
        public IEnumerator<Field> GetEnumerator() { return _fields.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return _fields.GetEnumerator(); }
    }

    public class StyleSheet : List<DDCssLib.StyleSheetRule> { }

    public class ActiveReport : Component, ISupportInitialize
    {
        public class FetchEventArgs : EventArgs
        {
            public bool EOF { get; set; }
        }
        public delegate void FetchEventHandler(object sender, FetchEventArgs eArgs);

        private readonly SectionCollection _sections = new SectionCollection();
        private readonly PageSettings _pageSettings = new PageSettings();
        private readonly FieldCollection _fields = new FieldCollection();
        private readonly StyleSheet _styleSheet = new StyleSheet();
        private Document.Document _document = new Document.Document("ARNet Document");

        public SectionCollection Sections { get { return _sections; } }
        public PageSettings PageSettings { get { return _pageSettings; } }
        public FieldCollection Fields { get { return _fields; } }
        public StyleSheet StyleSheet { get { return _styleSheet; } }
        public Document.Document Document { get { return _document; } set { _document = value; } }
        public object DataSource { get; set; }
        public string DataMember { get; set; }
        public float PrintWidth { get; set; }
        public bool MasterReport { get; set; }
        /// <summary>
        /// Watermark, WatermarkPrintOnPages and WatermarkSizeMode are only stored in this stub and
        /// never reach the pages, whereas ActiveReports draws the watermark image on the rendered
        /// pages.
        /// </summary>
        public Image Watermark { get; set; }
        public string WatermarkPrintOnPages { get; set; }
        public SizeModes WatermarkSizeMode { get; set; }
        /// <summary>
        /// ScriptLanguage is only stored here and no report script ever runs, unlike ActiveReports,
        /// which runs the report's script code in the named language.
        /// </summary>
        public string ScriptLanguage { get; set; }
        public int PageNumber { get { return _pageNumber; } }

        public event EventHandler ReportStart;
        public event EventHandler ReportEnd;
        public event EventHandler DataInitialize;
        public event FetchEventHandler FetchData;
        public event EventHandler NoData;
        public event EventHandler PageStart;
        public event EventHandler PageEnd;

        public void BeginInit() { }
        public void EndInit() { }

        // State of one run.
        private bool _asSubReport;
        private Page _page;
        private float _used;
        private bool _bodyOnPage;
        private int _pageNumber;

        public void Run() { Run(false); }
        public void Run(bool syncDocument)
        {
            _document.Pages.Clear();
            _asSubReport = false;
            Execute();
        }

        // A sub-report prints without page headers/footers or page breaks; its text goes to the
        // page of the report that holds it.
        internal string RunAsSubReport()
        {
            _asSubReport = true;
            var keep = _document;
            _document = new Document.Document("SubReport");
            try
            {
                Execute();
                return string.Join(Environment.NewLine, _document.Pages.Cast<Page>().Select(p => p.Text).Where(t => t.Length > 0));
            }
            finally { _document = keep; }
        }

        private void Execute()
        {
            _page = null;
            _pageNumber = 0;
            ReportStart?.Invoke(this, EventArgs.Empty);
            DataInitialize?.Invoke(this, EventArgs.Empty);

            var headers = _sections.OfType<GroupHeader>().ToList();
            var footers = _sections.OfType<GroupFooter>().Reverse().ToList();
            object[] keys = null;

            int records = 0;
            IEnumerator<Dictionary<string, object>> rows = Records().GetEnumerator();
            bool bound = DataSource != null;
            while (true)
            {
                Dictionary<string, object> previous = Snapshot();
                if (bound)
                {
                    if (!rows.MoveNext()) break;
                    foreach (var kv in rows.Current) _fields[kv.Key].Value = kv.Value;
                    var e = new FetchEventArgs { EOF = false };
                    FetchData?.Invoke(this, e);
                    if (e.EOF) break;
                }
                else
                {
                    // Unbound: the FetchData handler supplies the fields and says when the data
                    // ends; with no handler the detail prints once.
                    var e = new FetchEventArgs { EOF = true };
                    if (FetchData == null) e.EOF = records > 0; else FetchData(this, e);
                    if (e.EOF) break;
                }

                object[] newKeys = headers.Select(h => string.IsNullOrEmpty(h.DataField) ? null : _fields[h.DataField].Value).ToArray();
                int level = 0;
                if (keys != null)
                {
                    level = headers.Count;
                    for (int i = 0; i < headers.Count; i++)
                        if (!Equals(Convert.ToString(keys[i]), Convert.ToString(newKeys[i]))) { level = i; break; }
                    if (level < headers.Count)
                    {
                        // Footers print with the values of the group's last record.
                        var current = Snapshot();
                        Restore(previous);
                        for (int i = headers.Count - 1; i >= level; i--) if (i < footers.Count) PrintSection(footers[i]);
                        Restore(current);
                    }
                }
                // The report header and the first page header print with the first record's values.
                if (records == 0) { StartPage(); PrintSection(Find<ReportHeader>()); }
                for (int i = level; i < headers.Count; i++) PrintSection(headers[i]);
                keys = newKeys;
                records++;
                PrintSection(Find<Detail>());
            }

            if (records == 0) { NoData?.Invoke(this, EventArgs.Empty); StartPage(); PrintSection(Find<ReportHeader>()); }
            else for (int i = headers.Count - 1; i >= 0; i--) if (i < footers.Count) PrintSection(footers[i]);
            PrintSection(Find<ReportFooter>());
            EndPage();
            ReportEnd?.Invoke(this, EventArgs.Empty);
        }

        private T Find<T>() where T : Section { return _sections.OfType<T>().FirstOrDefault(); }

        private Dictionary<string, object> Snapshot()
        {
            var d = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            foreach (var f in _fields) d[f.Name] = f.Value;
            return d;
        }
        private void Restore(Dictionary<string, object> values) { foreach (var kv in values) _fields[kv.Key].Value = kv.Value; }

        // The records of DataSource (DataSet with DataMember, DataTable, DataView, IListSource,
        // IDataReader or a list of objects), each as field name -> value.
        private IEnumerable<Dictionary<string, object>> Records()
        {
            object source = DataSource;
            var ds = source as DataSet;
            if (ds != null)
            {
                if (ds.Tables.Count == 0) yield break;
                source = string.IsNullOrEmpty(DataMember) || !ds.Tables.Contains(DataMember) ? ds.Tables[0] : ds.Tables[DataMember];
            }
            var table = source as DataTable;
            if (table != null) source = table.DefaultView;
            var reader = source as IDataReader;
            if (reader != null)
            {
                while (reader.Read())
                {
                    var d = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                    for (int i = 0; i < reader.FieldCount; i++) d[reader.GetName(i)] = reader.GetValue(i);
                    yield return d;
                }
                yield break;
            }
            var listSource = source as IListSource;
            if (listSource != null) source = listSource.GetList();
            var items = source as IEnumerable;
            if (items == null || source is string) yield break;
            foreach (var item in items)
            {
                var d = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                var drv = item as DataRowView;
                if (drv != null)
                    foreach (DataColumn c in drv.Row.Table.Columns) d[c.ColumnName] = drv[c.ColumnName];
                else
                    foreach (PropertyDescriptor p in TypeDescriptor.GetProperties(item)) d[p.Name] = p.GetValue(item);
                yield return d;
            }
        }

        private float BodyHeight()
        {
            float paper = _pageSettings.Orientation == PageOrientation.Landscape ? _pageSettings.PaperWidth : _pageSettings.PaperHeight;
            var ph = Find<PageHeader>(); var pf = Find<PageFooter>();
            return paper - _pageSettings.Margins.Top - _pageSettings.Margins.Bottom - (ph == null ? 0 : ph.Height) - (pf == null ? 0 : pf.Height);
        }

        private void StartPage()
        {
            _page = new Page();
            _used = 0;
            _bodyOnPage = false;
            if (_asSubReport) return;
            _pageNumber++;
            _page.PageNumber = _pageNumber;
            PageStart?.Invoke(this, EventArgs.Empty);
            PrintSection(Find<PageHeader>(), true);
        }

        private void EndPage()
        {
            if (_page == null) return;
            if (!_asSubReport)
            {
                PrintSection(Find<PageFooter>(), true);
                PageEnd?.Invoke(this, EventArgs.Empty);
            }
            _document.Pages.Add(_page);
            _page = null;
        }

        private void NewPage()
        {
            if (_asSubReport) return;
            EndPage();
            StartPage();
        }

        private void PrintSection(Section section, bool pageSection = false)
        {
            if (section == null) return;
            foreach (var c in section.Controls)
            {
                string df = c.DataField;
                // A DataField starting with "=" is left unbound in this stub, so such a control
                // keeps whatever value it already had, whereas ActiveReports evaluates it as an
                // expression over the current fields.
                if (!string.IsNullOrEmpty(df) && !df.StartsWith("=")) c.Bind(_fields[df].Value);
            }
            section.OnFormat();
            if (!section.Visible) return;
            if (!pageSection)
            {
                if ((section.NewPage == ActiveReports.NewPage.Before || section.NewPage == ActiveReports.NewPage.BeforeAfter) && _bodyOnPage) NewPage();
                else if (_bodyOnPage && _used + section.Height > BodyHeight()) NewPage();
            }
            section.OnBeforePrint();
            // One line per row of controls (same Top), left to right.
            foreach (var row in section.Controls.Where(c => c.Visible).GroupBy(c => Math.Round(c.Top, 2)).OrderBy(g => g.Key))
            {
                var parts = new List<string>();
                foreach (var c in row.OrderBy(c => c.Left))
                {
                    if (c is PageBreak && !pageSection) { Flush(parts); NewPage(); continue; }
                    string t = c.PageText();
                    if (!string.IsNullOrEmpty(t)) parts.Add(t);
                }
                Flush(parts);
            }
            section.OnAfterPrint();
            if (!pageSection)
            {
                _used += section.Height;
                _bodyOnPage = true;
                if (section.NewPage == ActiveReports.NewPage.After || section.NewPage == ActiveReports.NewPage.BeforeAfter) NewPage();
            }
        }

        private void Flush(List<string> parts)
        {
            if (parts.Count > 0) _page.Lines.Add(string.Join("  ", parts));
            parts.Clear();
        }
    }
}

namespace DDCssLib
{
    // Stand-in for DDCssLib.StyleSheetRule (ActiveReports style sheet entry): kept, not applied.
    public class StyleSheetRule
    {
        public StyleSheetRule(string rule, string name) { Rule = rule; Name = name; }
        public StyleSheetRule(string rule, string name, string parentName) : this(rule, name) { ParentName = parentName; }
        public string ParentName { get; private set; }
        public string Rule { get; private set; }
        public string Name { get; private set; }
    }
}
