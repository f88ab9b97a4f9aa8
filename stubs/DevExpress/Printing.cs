// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: printing links and export targets, the grid's exports, the print preview,
// the bar code control and its QR generator, and the document control that one report form declares.
// A grid is printed and exported as its view shows it: visible columns (captions), rows (display text)
// under their group rows, and the footer of summaries.
// Spreadsheets are written by NPOI, PDF files by PDFsharp, HTML and text here.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Windows.Forms;
using DevExpress.Utils;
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
    public enum ExportTarget { Pdf, Xls, Text, Html, Xlsx, Csv }

    /// <summary>A grid's visible columns and its rows, as values and as the text the grid shows.</summary>
    internal class GridTable
    {
        public readonly List<string> Captions = new List<string>();
        public readonly List<float> Widths = new List<float>();
        public readonly List<bool> Numeric = new List<bool>();
        /// <summary>Each column's number format for a spreadsheet ("#,##0.00" for N2), null when it has none.</summary>
        public readonly List<string> SheetFormats = new List<string>();
        public readonly List<object[]> Values = new List<object[]>();
        public readonly List<string[]> Texts = new List<string[]>();
        /// <summary>Rows that are one text across the table (group rows), and the footer of summaries (-1: none).</summary>
        public readonly HashSet<int> Spans = new HashSet<int>();
        public int Footer = -1;

        /// <summary>The rows of the grid's view as it shows them (filtered, sorted, under their group rows), in its
        /// visible columns, with the footer's summaries when the view shows them.</summary>
        public static GridTable From(GridControl grid)
        {
            var table = new GridTable();
            if (!(grid.MainView is ColumnView view)) return table;
            var columns = view.VisibleColumns;
            foreach (var c in columns)
            {
                table.Captions.Add(c.GetCaption()); table.Widths.Add(c.Width * 0.75f); table.Numeric.Add(true);
                var n = System.Text.RegularExpressions.Regex.Match(c.DisplayFormat.FormatString ?? "", @"^(?:\{0:)?[Nn](\d?)\}?$");
                table.SheetFormats.Add(!n.Success ? null : "#,##0" + (n.Groups[1].Value == "0" ? "" : "." + new string('0', n.Groups[1].Value == "" ? 2 : int.Parse(n.Groups[1].Value))));
            }
            var shown = view is XtraGrid.Views.Grid.GridView gv ? gv.ShownRows(columns) : Enumerable.Range(0, view.RowCount).Select(h => new KeyValuePair<int, string[]>(h, null));
            foreach (var item in shown)
            {
                int row = item.Key;
                if (row < 0)
                {
                    table.Spans.Add(table.Texts.Count);
                    table.Values.Add(new object[columns.Count]);
                    table.Texts.Add(item.Value);
                    continue;
                }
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
            if (view is XtraGrid.Views.Grid.GridView g && g.OptionsView.ShowFooter && columns.Any(c => c.SummaryItem.SummaryType != DevExpress.Data.SummaryItemType.None))
            {
                var all = Enumerable.Range(0, view.RowCount).ToList();
                table.Footer = table.Texts.Count;
                table.Values.Add(new object[columns.Count]);
                table.Texts.Add(columns.Select(c => c.SummaryItem.GetText(view, all, c.FieldName)).ToArray());
            }
            return table;
        }
    }

    /// <summary>Where a page is drawn: the printer's or preview's Graphics, or a PDF page; sizes in points.</summary>
    internal interface IPageCanvas
    {
        float Size { set; }
        float Measure(string text, bool bold);
        float LineHeight { get; }
        void Text(string text, RectangleF r, bool bold, bool right);
        void Shade(RectangleF r);
        void Line(float x1, float y1, float x2, float y2);
    }

    internal class GdiCanvas : IPageCanvas
    {
        private readonly Graphics g;
        private Font font, bold;
        public GdiCanvas(Graphics g) { this.g = g; g.PageUnit = GraphicsUnit.Point; }
        public float Size { set { font = new Font(FontFamily.GenericSansSerif, value, GraphicsUnit.Point); bold = new Font(font, FontStyle.Bold); } }
        public float Measure(string text, bool isBold) => g.MeasureString(text, isBold ? bold : font, PointF.Empty, StringFormat.GenericTypographic).Width;
        public float LineHeight => font.GetHeight(g);
        public void Text(string text, RectangleF r, bool isBold, bool right) =>
            g.DrawString(text, isBold ? bold : font, Brushes.Black, r, new StringFormat(StringFormat.GenericTypographic) { Alignment = right ? StringAlignment.Far : StringAlignment.Near, FormatFlags = StringFormatFlags.NoWrap });
        public void Shade(RectangleF r) => g.FillRectangle(Brushes.Gainsboro, r);
        public void Line(float x1, float y1, float x2, float y2) => g.DrawLine(Pens.Gray, x1, y1, x2, y2);
    }

    internal class PdfCanvas : IPageCanvas
    {
        static PdfCanvas() { if (GlobalFontSettings.FallbackFontResolver == null) GlobalFontSettings.FallbackFontResolver = new PdfSharp.Snippets.Font.FailsafeFontResolver(); }
        private readonly XGraphics g;
        private XFont font, bold;
        public PdfCanvas(XGraphics g) { this.g = g; }
        public float Size { set { font = new XFont("Arial", value); bold = new XFont("Arial", value, XFontStyleEx.Bold); } }
        public float Measure(string text, bool isBold) => (float)g.MeasureString(text, isBold ? bold : font).Width;
        public float LineHeight => (float)font.GetHeight();
        public void Text(string text, RectangleF r, bool isBold, bool right) =>
            g.DrawString(text, isBold ? bold : font, XBrushes.Black, new XRect(r.X, r.Y, r.Width, r.Height), right ? XStringFormats.TopRight : XStringFormats.TopLeft);
        public void Shade(RectangleF r) => g.DrawRectangle(XBrushes.Gainsboro, r.X, r.Y, r.Width, r.Height);
        public void Line(float x1, float y1, float x2, float y2) => g.DrawLine(XPens.Gray, x1, y1, x2, y2);
    }

    /// <summary>Lays a document (grid tables) out page by page, the header row on each page of a table; a table
    /// wider than the page is narrowed to fit, with smaller text.</summary>
    internal class DocumentPager
    {
        private readonly IList<GridTable> parts;
        private int part, row;
        public DocumentPager(IList<GridTable> parts) { this.parts = parts; }
        public bool HasMore => part < parts.Count;

        /// <summary>Whether a table is wider than a portrait page, so PDF pages go landscape.</summary>
        public static bool Wide(IEnumerable<GridTable> parts) => parts.Any(t => t.Widths.Sum() > 523);

        private static string Fit(IPageCanvas c, string text, float width, bool bold)
        {
            if (c.Measure(text, bold) <= width) return text;
            while (text.Length > 0 && c.Measure(text + "…", bold) > width) text = text.Substring(0, text.Length - 1);
            return text + "…";
        }

        private static void Row(IPageCanvas c, GridTable t, IList<string> texts, float x, float y, float scale, bool header, bool footer = false)
        {
            float h = c.LineHeight + 4, start = x;
            for (int i = 0; i < texts.Count; i++)
            {
                float w = t.Widths[i] * scale;
                var cell = new RectangleF(x, y, w, h);
                if (header) c.Shade(cell);
                c.Text(Fit(c, texts[i] ?? "", w - 6, header || footer), new RectangleF(x + 3, y + 2, w - 6, h - 2), header || footer, !header && t.Numeric[i]);
                x += w;
            }
            c.Line(start, y + h, x, y + h);
        }

        /// <summary>A group row, shaded and bold: its text across the columns up to the first summary, then the summaries.</summary>
        private static void Span(IPageCanvas c, GridTable t, string[] texts, float x, float y, float scale)
        {
            float h = c.LineHeight + 4, w = t.Widths.Sum() * scale;
            c.Shade(new RectangleF(x, y, w, h));
            int next = texts.Length > 1 ? Array.FindIndex(texts, 1, s => s != "") : -1;
            float textWidth = t.Widths.Take(next < 0 ? texts.Length : next).Sum() * scale;
            c.Text(Fit(c, texts.FirstOrDefault() ?? "", textWidth - 6, true), new RectangleF(x + 3, y + 2, textWidth - 6, h - 2), true, false);
            for (int i = 0; i < texts.Length; x += t.Widths[i] * scale, i++)
                if (i > 0 && texts[i] != "") c.Text(Fit(c, texts[i], t.Widths[i] * scale - 6, true), new RectangleF(x + 3, y + 2, t.Widths[i] * scale - 6, h - 2), true, true);
        }

        public void RenderPage(IPageCanvas c, RectangleF area)
        {
            float y = area.Top;
            while (part < parts.Count)
            {
                var t = parts[part];
                float total = t.Widths.Sum(), fit = total > area.Width ? area.Width / total : 1;
                c.Size = 8 * Math.Max(0.6f, fit);
                float h = c.LineHeight + 4;
                if (y + 2 * h > area.Bottom && y > area.Top) return;
                Row(c, t, t.Captions, area.Left, y, fit, true);
                y += h;
                for (; row < t.Texts.Count; row++, y += h)
                {
                    if (y + h > area.Bottom) return;
                    if (t.Spans.Contains(row)) Span(c, t, t.Texts[row], area.Left, y, fit);
                    else Row(c, t, t.Texts[row], area.Left, y, fit, false, row == t.Footer);
                }
                part++; row = 0; y += 12;
            }
        }
    }

    /// <summary>Writes documents and tables to files of each kind.</summary>
    internal static class DocumentWriter
    {
        public static void Pdf(IList<GridTable> parts, string path)
        {
            var document = new PdfDocument();
            var pager = new DocumentPager(parts);
            do
            {
                var page = document.AddPage();
                if (DocumentPager.Wide(parts)) page.Orientation = PdfSharp.PageOrientation.Landscape;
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
            var formats = new Dictionary<string, NPOI.SS.UserModel.ICellStyle>();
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
                        if (t.Numeric[i] && value != null && !(value is DBNull))
                        {
                            line.CreateCell(i).SetCellValue(Convert.ToDouble(value));
                            if (t.SheetFormats[i] == null) continue;
                            if (!formats.TryGetValue(t.SheetFormats[i], out var style))
                                (formats[t.SheetFormats[i]] = style = book.CreateCellStyle()).DataFormat = book.CreateDataFormat().GetFormat(t.SheetFormats[i]);
                            line.GetCell(i).CellStyle = style;
                        }
                        else line.CreateCell(i).SetCellValue(t.Texts[r][i]);
                        if (t.Spans.Contains(r) || r == t.Footer) line.GetCell(i).CellStyle = bold;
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
            for (int r = 0; r < t.Texts.Count; r++)
            {
                var texts = t.Texts[r];
                html.Append("<tr>");
                int first = !t.Spans.Contains(r) ? 0 : texts.Length > 1 ? Array.FindIndex(texts, 1, s => s != "") : -1;
                if (first != 0) html.Append("<th align=\"left\" colspan=\"" + (first < 0 ? texts.Length : first) + "\">").Append(WebUtility.HtmlEncode(texts[0])).Append("</th>");
                for (int i = Math.Max(first, 0); i < texts.Length && first >= 0; i++)
                    html.Append(r == t.Footer || first != 0 ? "<th" : "<td").Append(t.Numeric[i] ? " align=\"right\">" : ">").Append(WebUtility.HtmlEncode(texts[i])).Append(r == t.Footer || first != 0 ? "</th>" : "</td>");
                html.Append("</tr>\n");
            }
            File.WriteAllText(path, html.Append("</table>\n</body></html>\n").ToString(), Encoding.UTF8);
        }

        public static void Text(GridTable t, string path)
        {
            var lines = new List<string> { string.Join("\t", t.Captions) };
            foreach (var texts in t.Texts) lines.Add(string.Join("\t", texts));
            File.WriteAllLines(path, lines, Encoding.UTF8);
        }

        /// <summary>A Word document (RTF): the table with its header row and its group and footer rows in bold.</summary>
        public static void Rtf(GridTable t, string path)
        {
            var rtf = new StringBuilder("{\\rtf1\\ansi\\deff0{\\fonttbl{\\f0 Arial;}}\\fs18\n");
            void Row(IList<string> texts, bool bold)
            {
                rtf.Append("\\trowd");
                for (int i = 0, x = 0; i < texts.Count; i++) rtf.Append("\\cellx").Append(x += (int)(t.Widths[i] * 20));
                rtf.Append("\\pard\\intbl");
                foreach (var text in texts)
                {
                    rtf.Append(bold ? "\\b " : " ");
                    foreach (var c in text ?? "") rtf.Append(c == '\\' || c == '{' || c == '}' ? "\\" + c : c > 127 ? "\\u" + (short)c + "?" : c.ToString());
                    rtf.Append(bold ? "\\b0\\cell" : "\\cell");
                }
                rtf.Append("\\row\n");
            }
            Row(t.Captions, true);
            for (int r = 0; r < t.Texts.Count; r++) Row(t.Texts[r], t.Spans.Contains(r) || r == t.Footer);
            File.WriteAllText(path, rtf.Append("}\n").ToString(), Encoding.ASCII);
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
        internal List<GridTable> Document { get; } = new List<GridTable>();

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

        /// <summary>
        /// Shows the standard WinForms print dialog, unlike DevExpress, which shows its own. It
        /// prints the pages of Document as the last CreateDocument left them.
        /// </summary>
        public void PrintDlg()
        {
            var print = CreatePrintDocument();
            using (var dialog = new PrintDialog { Document = print, UseEXDialog = true })
                if (dialog.ShowDialog() == DialogResult.OK) print.Print();
        }

        public void ExportToPdf(string filePath) => DocumentWriter.Pdf(Document, filePath);

        public void ExportToXls(string filePath) => DocumentWriter.Sheet(Document, filePath, false);
    }

    /// <summary>Prints a component through the printing system it was added to (a grid makes the document).</summary>
    public class PrintableComponentLink : Component
    {
        public PrintingSystem PrintingSystem { get; set; }
        public object Component { get; set; }

        /// <summary>Makes the printing system's document from the component (a grid) as it is now.</summary>
        public void CreateDocument()
        {
            // Only a GridControl yields a table here, so any other component leaves the document
            // empty. DevExpress links print any printable component.
            PrintingSystem.Document.Clear();
            if (Component is GridControl grid) PrintingSystem.Document.Add(GridTable.From(grid));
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
            // Only a PrintingSystem source gets a preview here; a report, a link or any other
            // source leaves the preview empty. The DevExpress viewer accepts those sources as
            // well.
            set { documentSource = value; preview.Document = (value as PrintingSystem)?.CreatePrintDocument(); }
        }
    }
}

namespace DevExpress.XtraGrid
{
    /// <summary>The grid's exports, called late-bound with the file to write.</summary>
    public partial class GridControl
    {
        /// <summary>
        /// These exports use plain layouts with fixed fonts: 8-point text, made smaller for wide
        /// tables in PDF, with bold captions and grey header shading. They ignore the view's
        /// appearance settings, unlike DevExpress grid exports, which carry the view's fonts and
        /// colours over.
        /// </summary>
        public void ExportToPdf(string filePath) => DocumentWriter.Pdf(new[] { GridTable.From(this) }, filePath);
        public void ExportToXls(string filePath) => DocumentWriter.Sheet(new[] { GridTable.From(this) }, filePath, false);
        public void ExportToXlsx(string filePath) => DocumentWriter.Sheet(new[] { GridTable.From(this) }, filePath, true);
        public void ExportToHtml(string filePath) => DocumentWriter.Html(GridTable.From(this), filePath);
        public void ExportToText(string filePath) => DocumentWriter.Text(GridTable.From(this), filePath);
        public void ExportToRtf(string filePath) => DocumentWriter.Rtf(GridTable.From(this), filePath);
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    /// <summary>The same exports on a view (ocxExportarGrid calls them on a GridView), of its grid control.</summary>
    public partial class GridView
    {
        public void ExportToPdf(string filePath) => GridControl.ExportToPdf(filePath);
        public void ExportToXls(string filePath) => GridControl.ExportToXls(filePath);
        public void ExportToHtml(string filePath) => GridControl.ExportToHtml(filePath);
        public void ExportToText(string filePath) => GridControl.ExportToText(filePath);
        public void ExportToRtf(string filePath) => GridControl.ExportToRtf(filePath);
    }
}

namespace DevExpress.XtraPrinting.BarCode
{
    /// <summary>
    /// Only the first five versions are declared here, while the DevExpress enum goes on to
    /// Version40. A version above 5 has no member in this stub.
    /// </summary>
    public enum QRCodeVersion { AutoVersion, Version1, Version2, Version3, Version4, Version5 }

    public class BarCodeGeneratorBase { }

    public class QRCodeGenerator : BarCodeGeneratorBase
    {
        public QRCodeVersion Version { get; set; }
    }
}

namespace DevExpress.XtraEditors
{
    /// <summary>
    /// This stub draws nothing: Symbology, and the Version of a QRCodeGenerator given to it, are
    /// only held. The DevExpress control paints the bar code of its Text with the chosen symbology.
    /// </summary>
    public class BarCodeControl : Control
    {
        public BarCodeGeneratorBase Symbology { get; set; }
    }
}

namespace DevExpress.Snap
{
    /// <summary>
    /// This stub is an empty control, with none of the document editing, mail merge or reporting of
    /// the DevExpress SnapControl.
    /// </summary>
    public class SnapControl : Control { }
}
