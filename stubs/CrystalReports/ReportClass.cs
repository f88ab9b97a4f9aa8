// Stand-in for the Crystal Reports runtime's ReportClass (a report renderer that can't be had here).
// It keeps the layout file name and the data set it is given, and prints each table's rows as plain
// text lines through System.Drawing.Printing to the printer named in PrintOptions.
using System.Collections.Generic;
using System.Data;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;

namespace CrystalDecisions.CrystalReports.Engine
{
    public class PrintOptions
    {
        public string PrinterName { get; set; }
    }

    public class ReportClass
    {
        private DataSet _data;
        public string FileName { get; set; }
        public PrintOptions PrintOptions { get; } = new PrintOptions();

        public void SetDataSource(DataSet dataSet) { _data = dataSet; }

        /// <summary>The lines printed: the layout name, then each table with its columns and rows.</summary>
        private List<string> Lines()
        {
            var lines = new List<string> { System.IO.Path.GetFileNameWithoutExtension(FileName ?? "") };
            foreach (DataTable table in _data?.Tables ?? new DataSet().Tables)
            {
                lines.Add("");
                lines.Add(table.TableName);
                lines.Add(string.Join(" | ", table.Columns.Cast<DataColumn>().Select(c => c.ColumnName)));
                foreach (DataRow row in table.Rows)
                    lines.Add(string.Join(" | ", row.ItemArray.Select(v => v?.ToString())));
            }
            return lines;
        }

        public void PrintToPrinter(PrinterSettings printerSettings, PageSettings pageSettings, bool collated)
        {
            var lines = Lines();
            var document = new PrintDocument { PrinterSettings = printerSettings, DefaultPageSettings = pageSettings };
            if (!string.IsNullOrEmpty(PrintOptions.PrinterName))
                document.PrinterSettings.PrinterName = PrintOptions.PrinterName;
            document.DocumentName = lines[0];
            int next = 0;
            using (var font = new Font(FontFamily.GenericMonospace, 8))
            {
                document.PrintPage += (s, e) =>
                {
                    float y = e.MarginBounds.Top, height = font.GetHeight(e.Graphics);
                    while (next < lines.Count && y + height <= e.MarginBounds.Bottom)
                    {
                        e.Graphics.DrawString(lines[next++], font, Brushes.Black, e.MarginBounds.Left, y);
                        y += height;
                    }
                    e.HasMorePages = next < lines.Count;
                };
                document.Print();
            }
        }
    }
}
