// Stand-in for Infragistics.Win.UltraWinGrid.ExcelExport (Infragistics grid-to-Excel exporter): writes
// the grid's visible columns and rows to the file asked for as tab-separated text, which a
// spreadsheet opens.
using System;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Text;

namespace Infragistics.Win.UltraWinGrid.ExcelExport
{
    /// <summary>
    /// Writes the first band's visible columns and visible rows as UTF-8 tab-separated text, unlike
    /// Infragistics, whose exporter builds a real Excel workbook.
    /// </summary>
    public class UltraGridExcelExporter : Component
    {
        public UltraGridExcelExporter() { }
        public UltraGridExcelExporter(IContainer container) { container?.Add(this); }

        static string Clean(string s) { return (s ?? "").Replace("\t", " ").Replace("\r", " ").Replace("\n", " "); }

        public void Export(UltraGrid grid, string fileName)
        {
            var band = grid.DisplayLayout.Bands.Count > 0 ? grid.DisplayLayout.Bands[0] : null;
            var cols = band == null ? new UltraGridColumn[0] : band.Columns.List.Where(c => !c.Hidden)
                .OrderBy(c => c.Header.VisiblePosition < 0 ? int.MaxValue : c.Header.VisiblePosition).ToArray();
            var sb = new StringBuilder();
            sb.AppendLine(string.Join("\t", cols.Select(c => Clean(c.Header.Caption))));
            foreach (UltraGridRow row in grid.Rows)
            {
                if (row.Hidden) continue;
                sb.AppendLine(string.Join("\t", cols.Select(c => Clean(row.Cells[c].Text))));
            }
            File.WriteAllText(fileName, sb.ToString(), Encoding.UTF8);
        }
    }
}
