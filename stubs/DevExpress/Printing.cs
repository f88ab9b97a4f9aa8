// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: printing links and export targets, the grid's exports, the print preview,
// the bar code control and its QR generator, and the document control that one report form declares.
using System;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraPrinting.BarCode;

namespace DevExpress.XtraPrinting
{
    public enum ExportTarget { Xls, Xlsx, Pdf, Html, Mht, Rtf, Text, Csv, Image }

    /// <summary>Builds a document from its links to print, preview or export.</summary>
    public class PrintingSystem : Component
    {
        public DXCollection<object> Links { get; } = new DXCollection<object>();
        public void PrintDlg() => throw new NotImplementedException("PrintingSystem.PrintDlg");
        public void ExportToPdf(string filePath) => throw new NotImplementedException("PrintingSystem.ExportToPdf");
        public void ExportToXls(string filePath) => throw new NotImplementedException("PrintingSystem.ExportToXls");
    }

    /// <summary>Prints a component (a grid or a chart) through a printing system.</summary>
    public class PrintableComponentLink : Component
    {
        public PrintableComponentLink() { }
        public PrintableComponentLink(PrintingSystem printingSystem) { PrintingSystem = printingSystem; }
        public PrintingSystem PrintingSystem { get; set; }
        public object Component { get; set; }
        public void CreateDocument() => throw new NotImplementedException("PrintableComponentLink.CreateDocument");
    }
}

namespace DevExpress.XtraPrinting.Preview
{
    /// <summary>Shows the document of its DocumentSource (a printing system) as a print preview.</summary>
    public class DocumentViewer : Control
    {
        public object DocumentSource { get; set; }
    }
}

namespace DevExpress.XtraGrid
{
    /// <summary>The grid's exports, called late-bound with the file to write.</summary>
    public partial class GridControl
    {
        public void ExportToPdf(string filePath) => throw new NotImplementedException("GridControl.ExportToPdf");
        public void ExportToXls(string filePath) => throw new NotImplementedException("GridControl.ExportToXls");
        public void ExportToHtml(string filePath) => throw new NotImplementedException("GridControl.ExportToHtml");
        public void ExportToText(string filePath) => throw new NotImplementedException("GridControl.ExportToText");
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
