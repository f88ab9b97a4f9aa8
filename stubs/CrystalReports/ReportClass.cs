// Stand-in for the Crystal Reports runtime's ReportClass (a report renderer that can't be had here).
// It keeps the layout file name (refusing a file that is not there, as the runtime fails to load it) and the
// data set it is given, and prints each table's rows as plain text lines (column: value) through
// System.Drawing.Printing to the printer named in PrintOptions.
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

    public class LoadSaveReportException : System.Exception
    {
        public LoadSaveReportException(string message) : base(message) { }
    }

    public class ReportClass
    {
        private DataSet _data;
        private string _fileName;
        public string FileName
        {
            get { return _fileName; }
            set { if (!System.IO.File.Exists(value)) throw new LoadSaveReportException("Invalid report file path."); _fileName = value; }
        }
        public PrintOptions PrintOptions { get; } = new PrintOptions();

        public void SetDataSource(DataSet dataSet) { _data = dataSet; }

        /// <summary>The lines printed: the layout name, then each table with its rows as "column: value" pairs,
        /// wrapped between pairs at Width characters so that every value lands on the page.</summary>
        private List<string> Lines()
        {
            const int Width = 80;
            var lines = new List<string> { System.IO.Path.GetFileNameWithoutExtension(FileName ?? "") };
            foreach (DataTable table in _data?.Tables ?? new DataSet().Tables)
            {
                lines.Add("");
                lines.Add(table.TableName);
                foreach (DataRow row in table.Rows)
                {
                    var line = "";
                    foreach (DataColumn column in table.Columns)
                    {
                        var pair = column.ColumnName + ": " + row[column];
                        if (line.Length > 0 && line.Length + 3 + pair.Length > Width) { lines.Add(line); line = ""; }
                        line += (line.Length > 0 ? " | " : "") + pair;
                    }
                    lines.Add(line);
                }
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
