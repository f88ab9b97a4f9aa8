// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the Windows-UI button panel (a row of buttons raising ButtonClick with the button
// pressed) and the tile control (groups of tiles raising ItemClick).
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraBars.Docking2010;
using DevExpress.XtraEditors.ButtonPanel;

namespace DevExpress.XtraEditors.ButtonPanel
{
    /// <summary>What a panel button shows and whether it can be pressed.</summary>
    public class ButtonProperties
    {
        public string Caption { get; set; } = "";
        public object Tag { get; set; }
        public Image Image { get; set; }
        public string ToolTip { get; set; } = "";
        public bool Enabled { get; set; } = true;
        public bool Visible { get; set; } = true;
        public bool Checked { get; set; }
        public ButtonStyle Style { get; set; }
        public XtraBars.Docking2010.ImageLocation ImageLocation { get; set; }
        public int VisibleIndex { get; set; } = -1;
        public int GroupIndex { get; set; } = -1;
        public object SuperTip { get; set; }
    }

    public interface IBaseButton
    {
        ButtonProperties Properties { get; }
    }
}

namespace DevExpress.XtraBars.Docking2010
{
    public enum ButtonStyle { PushButton, CheckButton }
    public enum ImageLocation { Default, MiddleCenter, TopCenter, BottomCenter, MiddleLeft, MiddleRight }

    public class WindowsUIButton : IBaseButton
    {
        public WindowsUIButton() { }

        public WindowsUIButton(string caption, Image image, int imageIndex, ButtonStyle style, int groupIndex)
        {
            Properties.Caption = caption; Properties.Image = image; Properties.Style = style; Properties.GroupIndex = groupIndex;
        }

        public WindowsUIButton(string caption, Image image, int imageIndex, ImageLocation imageLocation, ButtonStyle style,
            string toolTip, bool useCaption, int visibleIndex, bool enabled, object superTip, bool useImage, bool isChecked,
            bool visible, object imageUri, object tag, int groupIndex, bool useNativeImage, bool isLeft)
        {
            Properties.Caption = caption; Properties.Image = image; Properties.ImageLocation = imageLocation; Properties.Style = style;
            Properties.ToolTip = toolTip; Properties.VisibleIndex = visibleIndex; Properties.Enabled = enabled; Properties.SuperTip = superTip;
            Properties.Checked = isChecked; Properties.Visible = visible; Properties.Tag = tag; Properties.GroupIndex = groupIndex;
        }

        public ButtonProperties Properties { get; } = new ButtonProperties();
    }

    public class ButtonEventArgs : EventArgs
    {
        public ButtonEventArgs(IBaseButton button) { Button = button; }
        public IBaseButton Button { get; }
    }

    public delegate void ButtonEventHandler(object sender, ButtonEventArgs e);

    /// <summary>The buttons of a panel; a caption finds its button (null when none has it).</summary>
    public class WindowsUIButtonCollection : DXCollection<IBaseButton>
    {
        public IBaseButton this[string caption]
        {
            get { foreach (var b in this) if (b.Properties.Caption == caption) return b; return null; }
        }
    }

    public class WindowsUIButtonPanel : Panel
    {
        public WindowsUIButtonCollection Buttons { get; } = new WindowsUIButtonCollection();
        public ContentAlignment ContentAlignment { get; set; } = ContentAlignment.MiddleCenter;
        public Orientation Orientation { get; set; }
        public int ButtonInterval { get; set; }
        public bool AllowGlyphSkinning { get; set; }
        public bool WrapButtons { get; set; }
        public ToolTipController ToolTipController { get; set; }
        public event ButtonEventHandler ButtonClick;
        public event ButtonEventHandler ButtonChecked;
        public event ButtonEventHandler ButtonUnchecked;
        protected virtual void OnButtonClick(ButtonEventArgs e) => ButtonClick?.Invoke(this, e);
    }
}

namespace DevExpress.XtraEditors
{
    public enum TileItemContentAlignment { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight }
    public enum TileItemContentShowMode { Default, Always, Hover }
    public enum TileItemSize { Default, Small, Medium, Wide, Large }

    public class TileItemElement
    {
        public string Text { get; set; } = "";
        public Image Image { get; set; }
        public TileItemContentAlignment TextAlignment { get; set; }
        public TileItemContentAlignment ImageAlignment { get; set; }
        public Point TextLocation { get; set; }
        public int MaxWidth { get; set; }
        public StateAppearances Appearance { get; } = new StateAppearances();
    }

    /// <summary>A tile; its Text is the text of its first element.</summary>
    public class TileItem : Component
    {
        private string text = "";
        public string Name { get; set; }
        public int Id { get; set; }
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public TileItemSize ItemSize { get; set; }
        public TileItemContentShowMode TextShowMode { get; set; }
        public StateAppearances AppearanceItem { get; } = new StateAppearances();
        public DXCollection<TileItemElement> Elements { get; } = new DXCollection<TileItemElement>();
        public string Text { get => Elements.Count > 0 ? Elements[0].Text : text; set { if (Elements.Count > 0) Elements[0].Text = value; else text = value; } }
        public event TileItemClickEventHandler ItemClick;
        protected internal virtual void OnItemClick(TileItemEventArgs e) => ItemClick?.Invoke(this, e);
    }

    public class TileGroup : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public DXCollection<TileItem> Items { get; } = new DXCollection<TileItem>();
    }

    public class TileControl : Control
    {
        public DXCollection<TileGroup> Groups { get; } = new DXCollection<TileGroup>();
        public StateAppearances AppearanceItem { get; } = new StateAppearances();
        public AppearanceObject AppearanceGroupText { get; } = new AppearanceObject();
        public AppearanceObject AppearanceText { get; } = new AppearanceObject();
        public int MaxId { get; set; }
        public int Position { get; set; }
        public bool ShowGroupText { get; set; }
        public bool ShowText { get; set; }
        public VertAlignment VerticalContentAlignment { get; set; }
        public event TileItemClickEventHandler ItemClick;
        protected virtual void OnItemClick(TileItemEventArgs e) => ItemClick?.Invoke(this, e);
    }

    public class TileItemEventArgs : EventArgs
    {
        public TileItemEventArgs(TileItem item) { Item = item; }
        public TileItem Item { get; }
    }

    public delegate void TileItemClickEventHandler(object sender, TileItemEventArgs e);
}
