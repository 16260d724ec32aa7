// Stand-in for Microsoft.Reporting.WinForms (ReportViewer control, LocalReport, ReportDataSource,
// ReportParameter). LocalReport reads the data set names and the text box values of a report
// definition (RDLC); RefreshReport shows, as text, each literal text box, each parameter, and per
// data source one line per row with the row's values of the fields the definition names
// (=Fields!X.Value), or of all its columns when it names none. No layout engine.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using System.Xml.Linq;

namespace Microsoft.Reporting.WinForms
{
    public class ReportParameter
    {
        public ReportParameter() { Values = new List<string>(); }
        public ReportParameter(string name) : this() { Name = name; }
        public ReportParameter(string name, string value) : this(name) { Values.Add(value); }
        public ReportParameter(string name, string[] values) : this(name) { Values.AddRange(values); }
        public string Name { get; set; }
        public List<string> Values { get; private set; }
    }

    public class ReportDataSource
    {
        public ReportDataSource() { }
        public ReportDataSource(string name, object dataSourceValue) { Name = name; Value = dataSourceValue; }
        public ReportDataSource(string name, DataTable dataSourceValue) : this(name, (object)dataSourceValue) { }
        public string Name { get; set; }
        public object Value { get; set; }
    }

    public class ReportDataSourceCollection : Collection<ReportDataSource>
    {
        public ReportDataSource this[string name] { get { return this.FirstOrDefault(d => string.Equals(d.Name, name, StringComparison.OrdinalIgnoreCase)); } }
    }

    public class LocalReport
    {
        private XDocument _definition;
        private readonly ReportDataSourceCollection _dataSources = new ReportDataSourceCollection();
        private readonly List<ReportParameter> _parameters = new List<ReportParameter>();
        private string _reportPath;

        public ReportDataSourceCollection DataSources { get { return _dataSources; } }
        public string ReportPath
        {
            get { return _reportPath; }
            // Setting the path parses the file at once, so a missing or malformed file throws from
            // this setter; the real LocalReport reads the definition only when it processes the
            // report.
            set { _reportPath = value; _definition = string.IsNullOrEmpty(value) ? null : XDocument.Load(value); }
        }
        public void LoadReportDefinition(TextReader definition) { _definition = XDocument.Load(definition); }
        public void LoadReportDefinition(Stream definition) { _definition = XDocument.Load(definition); }

        // The names of the DataSet elements of the definition.
        public IList<string> GetDataSourceNames()
        {
            return Elements("DataSet").Select(e => (string)e.Attribute("Name")).Where(n => n != null).ToList();
        }

        /// <summary>
        /// Any name is stored, including one the definition does not declare; the real
        /// SetParameters throws for a parameter that is not defined in the report.
        /// </summary>
        public void SetParameters(IEnumerable<ReportParameter> parameters)
        {
            foreach (var p in parameters)
            {
                _parameters.RemoveAll(x => x.Name == p.Name);
                _parameters.Add(p);
            }
        }
        public void SetParameters(ReportParameter parameter) { SetParameters(new[] { parameter }); }

        private IEnumerable<XElement> Elements(string localName)
        {
            return _definition == null ? Enumerable.Empty<XElement>() : _definition.Descendants().Where(e => e.Name.LocalName == localName);
        }

        // The report as text.
        internal string Render()
        {
            var lines = new List<string>();
            var fieldRef = new Regex(@"Fields!(\w+)\.Value");
            var paramRef = new Regex(@"^=\s*Parameters!(\w+)\.Value\s*$");
            var fieldsUsed = new List<string>();
            foreach (var v in Elements("Value").Select(e => e.Value.Trim()))
            {
                if (!v.StartsWith("=")) { if (v.Length > 0) lines.Add(v); continue; }
                var pm = paramRef.Match(v);
                if (pm.Success)
                {
                    var p = _parameters.FirstOrDefault(x => x.Name == pm.Groups[1].Value);
                    if (p != null) lines.Add(string.Join(", ", p.Values));
                    continue;
                }
                foreach (Match m in fieldRef.Matches(v)) if (!fieldsUsed.Contains(m.Groups[1].Value)) fieldsUsed.Add(m.Groups[1].Value);
            }
            foreach (var ds in _dataSources)
            {
                var table = ds.Value as DataTable;
                if (table == null && ds.Value is DataView) table = ((DataView)ds.Value).ToTable();
                if (table == null) continue;
                var cols = fieldsUsed.Where(f => table.Columns.Contains(f)).ToList();
                if (cols.Count == 0) cols = table.Columns.Cast<DataColumn>().Select(c => c.ColumnName).ToList();
                foreach (DataRow row in table.Rows)
                    if (row.RowState != DataRowState.Deleted)
                        lines.Add(string.Join("  ", cols.Select(c => Convert.ToString(row[c]))));
            }
            return string.Join(Environment.NewLine, lines);
        }
    }

    public class ReportViewer : UserControl
    {
        private readonly LocalReport _localReport = new LocalReport();
        private readonly TextBox _text = new TextBox();

        public ReportViewer()
        {
            _text.Multiline = true;
            _text.ReadOnly = true;
            _text.ScrollBars = ScrollBars.Both;
            _text.WordWrap = false;
            _text.Dock = DockStyle.Fill;
            Controls.Add(_text);
        }

        public LocalReport LocalReport { get { return _localReport; } }

        /// <summary>
        /// Renders synchronously into the text box and raises no events; the real control processes
        /// the report in the background and raises RenderingComplete when done.
        /// </summary>
        public void RefreshReport() { _text.Text = _localReport.Render(); }
    }
}
