// Stand-in for CrystalDecisions.CrystalReports.Engine (ReportDocument, Database, Tables, Table) and
// CrystalDecisions.Shared (ExportOptions, DiskFileDestinationOptions, ExportFormatType,
// ExportDestinationType) of Crystal Reports. A report holds the data given to its tables and its
// sub-reports; Export writes, whatever the format, the rows of every table (one line per row,
// column values separated by two spaces) and then each sub-report's, to the disk file of the
// export options. No layout engine, no PDF writer.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.IO;
using System.Linq;
using CrystalDecisions.Shared;

namespace CrystalDecisions.Shared
{
    public enum ExportFormatType { NoFormat, CrystalReport, RichText, WordForWindows, Excel, PortableDocFormat, HTML32, HTML40, ExcelRecord, Text, CharacterSeparatedValues, TabSeperatedText }
    public enum ExportDestinationType { NoDestination, DiskFile, ExchangeFolder, MicrosoftMail }

    public interface IDestinationOptions { }
    public class DiskFileDestinationOptions : IDestinationOptions
    {
        public string DiskFileName { get; set; }
    }

    public class ExportOptions
    {
        public ExportFormatType ExportFormatType { get; set; }
        public ExportDestinationType ExportDestinationType { get; set; }
        public IDestinationOptions DestinationOptions { get; set; }
    }
}

namespace CrystalDecisions.CrystalReports.Engine
{
    public class Table
    {
        internal object Data;
        public string Name { get; set; }
        public void SetDataSource(object val) { Data = val; }
    }

    // Tables are made on first use.
    public class Tables : IEnumerable<Table>
    {
        private readonly List<Table> _tables = new List<Table>();
        public int Count { get { return _tables.Count; } }
        public Table this[int index]
        {
            get { while (_tables.Count <= index) _tables.Add(new Table { Name = "Table" + _tables.Count }); return _tables[index]; }
        }
        public Table this[string name]
        {
            get
            {
                var t = _tables.FirstOrDefault(x => string.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase));
                if (t == null) { t = new Table { Name = name }; _tables.Add(t); }
                return t;
            }
        }
        internal void Clear() { _tables.Clear(); }
        public IEnumerator<Table> GetEnumerator() { return _tables.GetEnumerator(); }
        IEnumerator IEnumerable.GetEnumerator() { return _tables.GetEnumerator(); }
    }

    public class Database
    {
        private readonly Tables _tables = new Tables();
        public Tables Tables { get { return _tables; } }
    }

    public class ReportDocument : Component
    {
        private readonly Database _database = new Database();
        private readonly ExportOptions _exportOptions = new ExportOptions();
        private readonly Dictionary<string, ReportDocument> _subreports = new Dictionary<string, ReportDocument>(StringComparer.OrdinalIgnoreCase);

        public Database Database { get { return _database; } }
        public ExportOptions ExportOptions { get { return _exportOptions; } }
        public string FileName { get; private set; }
        public string Name { get; set; }

        /// <summary>
        /// Load here only records the file name and reads nothing, whereas Crystal Reports opens
        /// the .rpt file, takes its layout, tables and sub-reports from it, and fails on a missing
        /// or invalid file.
        /// </summary>
        public void Load(string filename) { FileName = filename; }

        // A DataSet gives each of its tables to a report table of the same position.
        public void SetDataSource(object dataSource)
        {
            var ds = dataSource as DataSet;
            if (ds == null) { _database.Tables[0].SetDataSource(dataSource); return; }
            for (int i = 0; i < ds.Tables.Count; i++) _database.Tables[i].SetDataSource(ds.Tables[i]);
        }
        public void SetDataSource(DataSet dataSet) { SetDataSource((object)dataSet); }
        public void SetDataSource(DataTable dataTable) { SetDataSource((object)dataTable); }

        public ReportDocument OpenSubreport(string subreportName)
        {
            ReportDocument sub;
            if (!_subreports.TryGetValue(subreportName, out sub)) { sub = new ReportDocument { Name = subreportName }; _subreports.Add(subreportName, sub); }
            return sub;
        }

        public void Export()
        {
            var disk = _exportOptions.DestinationOptions as DiskFileDestinationOptions;
            // Only a disk file is accepted as a destination here, and any other destination
            // throws, whereas Crystal Reports also sends exports to other destinations such as a
            // mail or Exchange folder.
            if (_exportOptions.ExportDestinationType != ExportDestinationType.DiskFile || disk == null || string.IsNullOrEmpty(disk.DiskFileName))
                throw new InvalidOperationException("Only export to a disk file is supported: set ExportDestinationType to DiskFile and a DiskFileDestinationOptions with DiskFileName.");
            File.WriteAllText(disk.DiskFileName, Text());
        }

        public void ExportToDisk(ExportFormatType formatType, string fileName)
        {
            _exportOptions.ExportFormatType = formatType;
            _exportOptions.ExportDestinationType = ExportDestinationType.DiskFile;
            _exportOptions.DestinationOptions = new DiskFileDestinationOptions { DiskFileName = fileName };
            Export();
        }

        /// <summary>
        /// Close does nothing in this stub, whereas Crystal Reports releases the loaded report
        /// there.
        /// </summary>
        public void Close() { }

        internal string Text()
        {
            var lines = new List<string>();
            foreach (var t in _database.Tables) lines.AddRange(Rows(t.Data));
            foreach (var sub in _subreports.Values) { lines.Add("[" + sub.Name + "]"); lines.Add(sub.Text()); }
            return string.Join(Environment.NewLine, lines);
        }

        private static IEnumerable<string> Rows(object data)
        {
            if (data is DataSet) data = ((DataSet)data).Tables.Count > 0 ? ((DataSet)data).Tables[0] : null;
            if (data is DataTable) data = ((DataTable)data).DefaultView;
            var items = data as IEnumerable;
            if (items == null) yield break;
            foreach (var item in items)
            {
                var drv = item as DataRowView;
                if (drv != null) yield return string.Join("  ", drv.Row.ItemArray.Select(v => Convert.ToString(v)));
                else yield return string.Join("  ", TypeDescriptor.GetProperties(item).Cast<PropertyDescriptor>().Select(p => Convert.ToString(p.GetValue(item))));
            }
        }
    }
}
