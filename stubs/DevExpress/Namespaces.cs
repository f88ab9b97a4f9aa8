// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: namespaces that some files import but from which they use nothing (among them
// AForge's video namespaces, which no served package provides). Each holds one placeholder class
// so that the namespace exists.

namespace AForge.Video.DirectShow { public static class NamespacePlaceholder { } }

namespace DevExpress.Charts { public static class NamespacePlaceholder { } }

namespace DevExpress.Data.Filtering { public static class NamespacePlaceholder { } }

namespace DevExpress.Export { public static class NamespacePlaceholder { } }

namespace DevExpress.Snap.API { public static class NamespacePlaceholder { } }

namespace DevExpress.Snap.Extensions { public static class NamespacePlaceholder { } }

namespace DevExpress.Spreadsheet { public static class NamespacePlaceholder { } }

namespace DevExpress.Utils.Drawing.Helpers { public static class NamespacePlaceholder { } }

namespace DevExpress.Utils.Menu { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraCharts.Design { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraCharts.Indicators { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraCharts.Localization { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraEditors.DXErrorProvider { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraEditors.Popup { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraEditors.TextEditController { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraGrid.Menu { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraGrid.Views.BandedGrid { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraPrintingLinks { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraReports.Parameters { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraReports.UI { public static class NamespacePlaceholder { } }

namespace DevExpress.XtraSplashScreen { public static class NamespacePlaceholder { } }
