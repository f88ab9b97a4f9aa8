// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: printing links and export targets, the grid's exports, the print preview,
// the bar code control and its QR generator, and the document control that one report form declares.
// A grid is printed and exported as its visible columns (captions) and rows (display text); a chart as
// its picture. Spreadsheets are written by NPOI, PDF files by PDFsharp, HTML and text here.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Net;
using System.Text;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraCharts;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraPrinting;
using DevExpress.XtraPrinting.BarCode;
using PdfSharp.Drawing;
using PdfSharp.Fonts;
using PdfSharp.Pdf;

namespace DevExpress.XtraPrinting
{
    /// <summary>Export formats. The program converts its own option lists (PDF, XLS, TXT, HTML) to this type by value.</summary>
    public enum ExportTarget { Pdf, Xls, Text, Html, Xlsx, Csv, Mht, Rtf, Image }

    /// <summary>A grid's visible columns and its rows, as values and as the text the grid shows.</summary>
    internal class GridTable
    {
        public readonly List<string> Captions = new List<string>();
        public readonly List<float> Widths = new List<float>();
        public readonly List<bool> Numeric = new List<bool>();
        public readonly List<object[]> Values = new List<object[]>();
        public readonly List<string[]> Texts = new List<string[]>();

        /// <summary>The rows of the grid's view as it shows them (filtered and sorted), in its visible columns.</summary>
        public static GridTable From(GridControl grid)
        {
            var table = new GridTable();
            if (!(grid.MainView is ColumnView view)) return table;
            var columns = view.VisibleColumns;
            foreach (var c in columns) { table.Captions.Add(c.GetCaption()); table.Widths.Add(c.Width * 0.75f); table.Numeric.Add(true); }
            for (int row = 0; row < view.RowCount; row++)
            {
                var values = new object[columns.Count];
                var texts = new string[columns.Count];
                for (int i = 0; i < columns.Count; i++)
                {
                    values[i] = view.GetRowCellValue(row, columns[i]);
                    texts[i] = view.GetRowCellDisplayText(row, columns[i]);
                    var code = values[i] == null ? TypeCode.Empty : Type.GetTypeCode(values[i].GetType());
                    if (code != TypeCode.Empty && code != TypeCode.DBNull && (code < TypeCode.SByte || code > TypeCode.Decimal)) table.Numeric[i] = false;
                }
                table.Values.Add(values);
                table.Texts.Add(texts);
            }
            return table;
        }
    }

    /// <summary>Where a page is drawn: the printer's or preview's Graphics, or a PDF page; sizes in points.</summary>
    internal interface IPageCanvas
    {
        float Measure(string text, bool bold);
        float LineHeight { get; }
        void Text(string text, RectangleF r, bool bold, bool right);
        void Shade(RectangleF r);
        void Line(float x1, float y1, float x2, float y2);
        void Picture(Image image, RectangleF r);
    }

    internal class GdiCanvas : IPageCanvas
    {
        private readonly Graphics g;
        private readonly Font font = new Font(FontFamily.GenericSansSerif, 8f, GraphicsUnit.Point), bold = new Font(FontFamily.GenericSansSerif, 8f, FontStyle.Bold, GraphicsUnit.Point);
        public GdiCanvas(Graphics g) { this.g = g; g.PageUnit = GraphicsUnit.Point; }
        public float Measure(string text, bool isBold) => g.MeasureString(text, isBold ? bold : font, PointF.Empty, StringFormat.GenericTypographic).Width;
        public float LineHeight => font.GetHeight(g);
        public void Text(string text, RectangleF r, bool isBold, bool right) =>
            g.DrawString(text, isBold ? bold : font, Brushes.Black, r, new StringFormat(StringFormat.GenericTypographic) { Alignment = right ? StringAlignment.Far : StringAlignment.Near, FormatFlags = StringFormatFlags.NoWrap });
        public void Shade(RectangleF r) => g.FillRectangle(Brushes.Gainsboro, r);
        public void Line(float x1, float y1, float x2, float y2) => g.DrawLine(Pens.Gray, x1, y1, x2, y2);
        public void Picture(Image image, RectangleF r) => g.DrawImage(image, r);
    }

    internal class PdfCanvas : IPageCanvas
    {
        static PdfCanvas() { if (GlobalFontSettings.FallbackFontResolver == null) GlobalFontSettings.FallbackFontResolver = new PdfSharp.Snippets.Font.FailsafeFontResolver(); }
        private readonly XGraphics g;
        private readonly XFont font = new XFont("Arial", 8), bold = new XFont("Arial", 8, XFontStyleEx.Bold);
        public PdfCanvas(XGraphics g) { this.g = g; }
        public float Measure(string text, bool isBold) => (float)g.MeasureString(text, isBold ? bold : font).Width;
        public float LineHeight => (float)font.GetHeight();
        public void Text(string text, RectangleF r, bool isBold, bool right) =>
            g.DrawString(text, isBold ? bold : font, XBrushes.Black, new XRect(r.X, r.Y, r.Width, r.Height), right ? XStringFormats.TopRight : XStringFormats.TopLeft);
        public void Shade(RectangleF r) => g.DrawRectangle(XBrushes.Gainsboro, r.X, r.Y, r.Width, r.Height);
        public void Line(float x1, float y1, float x2, float y2) => g.DrawLine(XPens.Gray, x1, y1, x2, y2);
        public void Picture(Image image, RectangleF r)
        {
            var stream = new MemoryStream();
            image.Save(stream, System.Drawing.Imaging.ImageFormat.Png);
            stream.Position = 0;
            g.DrawImage(XImage.FromStream(stream), r.X, r.Y, r.Width, r.Height);
        }
    }

    /// <summary>Lays a document (grid tables and pictures) out page by page, the header row on each page of a table.</summary>
    internal class DocumentPager
    {
        private readonly IList<object> parts;
        private int part, row;
        public DocumentPager(IList<object> parts) { this.parts = parts; }
        public bool HasMore => part < parts.Count;

        private static string Fit(IPageCanvas c, string text, float width, bool bold)
        {
            if (c.Measure(text, bold) <= width) return text;
            while (text.Length > 0 && c.Measure(text + "…", bold) > width) text = text.Substring(0, text.Length - 1);
            return text + "…";
        }

        private static void Row(IPageCanvas c, GridTable t, IList<string> texts, float x, float y, float scale, bool header)
        {
            float h = c.LineHeight + 4, start = x;
            for (int i = 0; i < texts.Count; i++)
            {
                float w = t.Widths[i] * scale;
                var cell = new RectangleF(x, y, w, h);
                if (header) c.Shade(cell);
                c.Text(Fit(c, texts[i] ?? "", w - 6, header), new RectangleF(x + 3, y + 2, w - 6, h - 2), header, !header && t.Numeric[i]);
                x += w;
            }
            c.Line(start, y + h, x, y + h);
        }

        public void RenderPage(IPageCanvas c, RectangleF area)
        {
            float y = area.Top, h = c.LineHeight + 4;
            while (part < parts.Count)
            {
                if (parts[part] is Image image)
                {
                    float scale = Math.Min(area.Width / image.Width, (area.Bottom - y) / image.Height);
                    if (scale < 0.5f && y > area.Top) return;
                    scale = Math.Min(area.Width / image.Width, area.Height / image.Height);
                    c.Picture(image, new RectangleF(area.Left, y, image.Width * scale, image.Height * scale));
                    y += image.Height * scale + 12;
                    part++;
                    continue;
                }
                var t = (GridTable)parts[part];
                float total = 0;
                foreach (var w in t.Widths) total += w;
                float fit = total > area.Width ? area.Width / total : 1;
                if (y + 2 * h > area.Bottom && y > area.Top) return;
                Row(c, t, t.Captions, area.Left, y, fit, true);
                y += h;
                for (; row < t.Texts.Count; row++, y += h)
                {
                    if (y + h > area.Bottom) return;
                    Row(c, t, t.Texts[row], area.Left, y, fit, false);
                }
                part++; row = 0; y += 12;
            }
        }
    }

    /// <summary>Writes documents and tables to files of each kind.</summary>
    internal static class DocumentWriter
    {
        public static void Pdf(IList<object> parts, string path)
        {
            var document = new PdfDocument();
            var pager = new DocumentPager(parts);
            do
            {
                var page = document.AddPage();
                using (var g = XGraphics.FromPdfPage(page))
                    pager.RenderPage(new PdfCanvas(g), new RectangleF(36, 36, (float)page.Width.Point - 72, (float)page.Height.Point - 72));
            } while (pager.HasMore);
            document.Save(path);
        }

        public static void Sheet(IEnumerable<GridTable> tables, string path, bool xlsx)
        {
            NPOI.SS.UserModel.IWorkbook book = xlsx ? (NPOI.SS.UserModel.IWorkbook)new NPOI.XSSF.UserModel.XSSFWorkbook() : new NPOI.HSSF.UserModel.HSSFWorkbook();
            var bold = book.CreateCellStyle();
            var font = book.CreateFont();
            font.Boldweight = (short)NPOI.SS.UserModel.FontBoldWeight.Bold;
            bold.SetFont(font);
            foreach (var t in tables)
            {
                var sheet = book.CreateSheet("Sheet" + (book.NumberOfSheets + 1));
                var header = sheet.CreateRow(0);
                for (int i = 0; i < t.Captions.Count; i++)
                {
                    var cell = header.CreateCell(i);
                    cell.SetCellValue(t.Captions[i]);
                    cell.CellStyle = bold;
                    sheet.SetColumnWidth(i, Math.Min(255 * 256, (int)(t.Widths[i] / 0.75f / 7 * 256)));
                }
                for (int r = 0; r < t.Texts.Count; r++)
                {
                    var line = sheet.CreateRow(r + 1);
                    for (int i = 0; i < t.Captions.Count; i++)
                    {
                        var value = t.Values[r][i];
                        if (t.Numeric[i] && value != null && !(value is DBNull)) line.CreateCell(i).SetCellValue(Convert.ToDouble(value));
                        else line.CreateCell(i).SetCellValue(t.Texts[r][i]);
                    }
                }
            }
            using (var file = File.Create(path)) book.Write(file);
        }

        public static void Html(GridTable t, string path)
        {
            var html = new StringBuilder("<html><head><meta charset=\"utf-8\"></head><body>\n<table border=\"1\" cellspacing=\"0\" cellpadding=\"3\">\n<tr>");
            foreach (var caption in t.Captions) html.Append("<th>").Append(WebUtility.HtmlEncode(caption)).Append("</th>");
            html.Append("</tr>\n");
            foreach (var texts in t.Texts)
            {
                html.Append("<tr>");
                for (int i = 0; i < texts.Length; i++)
                    html.Append(t.Numeric[i] ? "<td align=\"right\">" : "<td>").Append(WebUtility.HtmlEncode(texts[i])).Append("</td>");
                html.Append("</tr>\n");
            }
            File.WriteAllText(path, html.Append("</table>\n</body></html>\n").ToString(), Encoding.UTF8);
        }

        public static void Text(GridTable t, string path, string separator)
        {
            string Field(string s) => separator == "," && (s.Contains(",") || s.Contains("\"")) ? "\"" + s.Replace("\"", "\"\"") + "\"" : s;
            var lines = new List<string> { string.Join(separator, t.Captions.ConvertAll(Field)) };
            foreach (var texts in t.Texts) lines.Add(string.Join(separator, Array.ConvertAll(texts, Field)));
            File.WriteAllLines(path, lines, Encoding.UTF8);
        }

        /// <summary>Writes a grid to a file of the target's kind.</summary>
        public static void Export(GridControl grid, ExportTarget target, string path)
        {
            var table = GridTable.From(grid);
            switch (target)
            {
                case ExportTarget.Pdf: Pdf(new object[] { table }, path); break;
                case ExportTarget.Xls: Sheet(new[] { table }, path, false); break;
                case ExportTarget.Xlsx: Sheet(new[] { table }, path, true); break;
                case ExportTarget.Html: Html(table, path); break;
                case ExportTarget.Text: Text(table, path, "\t"); break;
                case ExportTarget.Csv: Text(table, path, ","); break;
                default: throw new NotSupportedException("Export to " + target);
            }
        }
    }

    /// <summary>The links of a printing system; a link added prints through it.</summary>
    public class LinkCollection : DXCollection<object>
    {
        private readonly PrintingSystem owner;
        internal LinkCollection(PrintingSystem owner) { this.owner = owner; }
        protected override void InsertItem(int index, object item)
        {
            base.InsertItem(index, item);
            if (item is PrintableComponentLink link) link.PrintingSystem = owner;
        }
    }

    /// <summary>Holds the document its links create, to print, preview or export.</summary>
    public class PrintingSystem : Component
    {
        public PrintingSystem() { Links = new LinkCollection(this); }
        public LinkCollection Links { get; }
        internal List<object> Document { get; } = new List<object>();

        /// <summary>A print document that draws the document's pages from the start each time it prints.</summary>
        internal PrintDocument CreatePrintDocument()
        {
            var print = new PrintDocument();
            DocumentPager pager = null;
            print.BeginPrint += (s, e) => pager = new DocumentPager(Document);
            print.PrintPage += (s, e) =>
            {
                var m = e.MarginBounds;
                pager.RenderPage(new GdiCanvas(e.Graphics), new RectangleF(m.X * 0.72f, m.Y * 0.72f, m.Width * 0.72f, m.Height * 0.72f));
                e.HasMorePages = pager.HasMore;
            };
            return print;
        }

        public void PrintDlg()
        {
            var print = CreatePrintDocument();
            using (var dialog = new PrintDialog { Document = print, UseEXDialog = true })
                if (dialog.ShowDialog() == DialogResult.OK) print.Print();
        }

        public void ExportToPdf(string filePath) => DocumentWriter.Pdf(Document, filePath);

        public void ExportToXls(string filePath) => DocumentWriter.Sheet(Document.FindAll(p => p is GridTable).ConvertAll(p => (GridTable)p), filePath, false);
    }

    /// <summary>Prints a component (a grid or a chart) through a printing system.</summary>
    public class PrintableComponentLink : Component
    {
        public PrintableComponentLink() { }
        public PrintableComponentLink(PrintingSystem printingSystem) { PrintingSystem = printingSystem; }
        public PrintingSystem PrintingSystem { get; set; }
        public object Component { get; set; }

        /// <summary>Makes the printing system's document from the component as it is now.</summary>
        public void CreateDocument()
        {
            var document = PrintingSystem.Document;
            document.Clear();
            if (Component is GridControl grid) document.Add(GridTable.From(grid));
            else if (Component is ChartControl chart) document.Add(chart.ToBitmap());
            else if (Component is Control control && control.Width > 0 && control.Height > 0)
            {
                var bitmap = new Bitmap(control.Width, control.Height);
                control.DrawToBitmap(bitmap, new Rectangle(Point.Empty, bitmap.Size));
                document.Add(bitmap);
            }
        }
    }
}

namespace DevExpress.XtraPrinting.Preview
{
    /// <summary>Shows the document of its DocumentSource (a printing system) as a print preview.</summary>
    public class DocumentViewer : Control
    {
        private readonly PrintPreviewControl preview = new PrintPreviewControl { Dock = DockStyle.Fill, AutoZoom = true };
        private object documentSource;
        public DocumentViewer() { Controls.Add(preview); }
        public object DocumentSource
        {
            get => documentSource;
            set { documentSource = value; preview.Document = (value as PrintingSystem)?.CreatePrintDocument(); }
        }
    }
}

namespace DevExpress.XtraGrid
{
    /// <summary>The grid's exports, called late-bound with the file to write.</summary>
    public partial class GridControl
    {
        public void ExportToPdf(string filePath) => DocumentWriter.Export(this, ExportTarget.Pdf, filePath);
        public void ExportToXls(string filePath) => DocumentWriter.Export(this, ExportTarget.Xls, filePath);
        public void ExportToXlsx(string filePath) => DocumentWriter.Export(this, ExportTarget.Xlsx, filePath);
        public void ExportToHtml(string filePath) => DocumentWriter.Export(this, ExportTarget.Html, filePath);
        public void ExportToText(string filePath) => DocumentWriter.Export(this, ExportTarget.Text, filePath);
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    /// <summary>The same exports on a view (ocxExportarGrid calls them on a GridView), of its grid control.</summary>
    public partial class GridView
    {
        public void ExportToPdf(string filePath) => GridControl.ExportToPdf(filePath);
        public void ExportToXls(string filePath) => GridControl.ExportToXls(filePath);
        public void ExportToXlsx(string filePath) => GridControl.ExportToXlsx(filePath);
        public void ExportToHtml(string filePath) => GridControl.ExportToHtml(filePath);
        public void ExportToText(string filePath) => GridControl.ExportToText(filePath);
    }
}

namespace DevExpress.XtraPrinting.BarCode
{
    public enum QRCodeVersion { AutoVersion, Version1, Version2, Version3, Version4, Version5 }

    public class BarCodeGeneratorBase { }

    public class QRCodeGenerator : BarCodeGeneratorBase
    {
        public QRCodeVersion Version { get; set; }
    }
}

namespace DevExpress.XtraEditors
{
    public class BarCodeControl : Control
    {
        public BarCodeGeneratorBase Symbology { get; set; }
    }
}

namespace DevExpress.Snap
{
    public class SnapControl : Control { }
}
