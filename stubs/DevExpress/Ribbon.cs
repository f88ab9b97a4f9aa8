// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: ribbon, bars, popup menus, galleries and the chart-command gallery drop-downs.
// The designers build these but no run-time code uses them beyond the skin gallery helpers.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Skins;
using DevExpress.Utils;
using DevExpress.Utils.Drawing;
using DevExpress.XtraBars.Ribbon;
using DevExpress.XtraBars.Ribbon.Gallery;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public class BarItem : Component
    {
        public string Name { get; set; }
        public string Caption { get; set; }
        public int Id { get; set; }
    }

    public class RibbonGalleryBarItem : BarItem
    {
        public InDropDownGallery Gallery { get; } = new InDropDownGallery();
    }

    public class BarDockControl : Control { }

    public class PopupMenu : Component, ISupportInitialize
    {
        public PopupMenu() { }
        public PopupMenu(IContainer container) { container?.Add(this); }
        public string Name { get; set; }
        public RibbonControl Ribbon { get; set; }
        public object Manager { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraBars.Commands
{
    /// <summary>A drop-down holding a gallery of chart commands.</summary>
    public class CommandBarGalleryDropDown : PopupMenu
    {
        public CommandBarGalleryDropDown() { }
        public CommandBarGalleryDropDown(IContainer container) : base(container) { }
        public InDropDownGallery Gallery { get; } = new InDropDownGallery();
    }
}

namespace DevExpress.XtraBars.Helpers
{
    public static class SkinHelper
    {
        /// <summary>
        /// Leaves the gallery item empty in this stub, unlike DevExpress, which fills it with one
        /// item per available skin.
        /// </summary>
        public static void InitSkinGallery(object galleryItem, bool useDefaultCustomization, bool useDefaultEventHandler) { }
        /// <summary>
        /// Adds nothing to the menu in this stub, unlike DevExpress, which lists the available
        /// skins in it.
        /// </summary>
        public static void InitSkinPopupMenu(PopupMenu menu) { }
    }
}

namespace DevExpress.XtraBars.Ribbon
{
    public class GalleryItem
    {
        public string Caption { get; set; }
        public string Description { get; set; }
        public string Hint { get; set; }
        public Image Image { get; set; }
        public object Tag { get; set; }
        public object Value { get; set; }
        public bool Checked { get; set; }
    }

    public class GalleryItemCollection : DXCollection<GalleryItem> { }

    public class GalleryItemGroup
    {
        public string Caption { get; set; }
        public GalleryItemCollection Items { get; } = new GalleryItemCollection();
    }

    public class RibbonPageGroup : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public bool ShowCaptionButton { get; set; } = true;
        public DXCollection<BarItem> ItemLinks { get; } = new DXCollection<BarItem>();
    }

    public class RibbonPage : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public DXCollection<RibbonPageGroup> Groups { get; } = new DXCollection<RibbonPageGroup>();
    }

    public class RibbonMiniToolbar : Component
    {
        public RibbonMiniToolbar(IContainer container) { container?.Add(this); }
    }

    public class RibbonStatusBar : Control
    {
        public RibbonControl Ribbon { get; set; }
    }

    /// <summary>
    /// Paints nothing in this stub: pages, groups and items are only held in these collections,
    /// unlike DevExpress, which draws the ribbon from them.
    /// </summary>
    public class RibbonControl : Control, ISupportInitialize
    {
        public BarItem ExpandCollapseItem { get; } = new BarItem();
        public DXCollection<BarItem> Items { get; } = new DXCollection<BarItem>();
        public DXCollection<RibbonPage> Pages { get; } = new DXCollection<RibbonPage>();
        public DXCollection<RibbonMiniToolbar> MiniToolbars { get; } = new DXCollection<RibbonMiniToolbar>();
        public DXCollection<RepositoryItem> RepositoryItems { get; } = new DXCollection<RepositoryItem>();
        public RibbonStatusBar StatusBar { get; set; }
        public int MaxItemId { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraBars.Ribbon.Gallery
{
    public enum ShowScrollBar { Auto, Show, Hide, False }

    public class GalleryAppearances
    {
        public StateAppearances ItemCaptionAppearance { get; } = new StateAppearances();
        public StateAppearances ItemDescriptionAppearance { get; } = new StateAppearances();
    }

    public class BaseGallery
    {
        public DXCollection<GalleryItemGroup> Groups { get; } = new DXCollection<GalleryItemGroup>();
        public GalleryAppearances Appearance { get; } = new GalleryAppearances();
        public int ColumnCount { get; set; }
        public int RowCount { get; set; }
        public Size ImageSize { get; set; }
        public bool ShowGroupCaption { get; set; } = true;
        public bool ShowItemText { get; set; }
        public ImageLayoutMode ItemImageLayout { get; set; }
        public XtraEditors.ImageLocation ItemImageLocation { get; set; }
        public SkinPaddingEdges ItemImagePadding { get; set; } = new SkinPaddingEdges();
        public SkinPaddingEdges ItemTextPadding { get; set; } = new SkinPaddingEdges();
    }

    public class StandaloneGallery : BaseGallery
    {
        public bool AllowFilter { get; set; } = true;
        public ShowScrollBar ShowScrollBar { get; set; }
    }

    public class InDropDownGallery : StandaloneGallery { }
    public class GalleryControlGallery : StandaloneGallery { }
}

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItemPopupGalleryEdit : RepositoryItemPopupBase { }
}
