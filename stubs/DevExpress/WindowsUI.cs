// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the Windows-UI button panel (a row or column of round glyph buttons with
// captions, raising ButtonClick with the button pressed) and the tile control (groups of coloured
// tiles showing their elements, raising ItemClick).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraBars.Docking2010;
using DevExpress.XtraEditors.ButtonPanel;

namespace DevExpress.XtraEditors.ButtonPanel
{
    /// <summary>What a panel button shows and whether it can be pressed; Enabled and Visible repaint its panel.</summary>
    public class ButtonProperties
    {
        private bool enabled = true, visible = true;
        internal Action Changed;
        public string Caption { get; set; } = "";
        public Image Image { get; set; }
        public bool Enabled { get => enabled; set { enabled = value; Changed?.Invoke(); } }
        public bool Visible { get => visible; set { visible = value; Changed?.Invoke(); } }
        /// <summary>
        /// Checked is stored but never drawn or toggled in this stub. A CheckButton looks like a
        /// PushButton, and a click leaves Checked as it was, unlike DevExpress, which toggles it
        /// and shows the button pressed.
        /// </summary>
        public bool Checked { get; set; }
        public object Tag { get; set; }
        /// <summary>
        /// ToolTip and SuperTip are kept, but no tip is ever shown here, unlike DevExpress, which
        /// shows them on hover.
        /// </summary>
        public string ToolTip { get; set; } = "";
        public ButtonStyle Style { get; set; }
        public XtraBars.Docking2010.ImageLocation ImageLocation { get; set; }
        public int VisibleIndex { get; set; } = -1;
        /// <summary>
        /// GroupIndex is stored only. Check buttons sharing a group don't uncheck one another here
        /// as they do in DevExpress.
        /// </summary>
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

        /// <summary>
        /// imageIndex, useCaption, useImage, imageUri, useNativeImage and isLeft are dropped, so
        /// the caption and any Image always show, unlike DevExpress, where useCaption or useImage
        /// false hides them.
        /// </summary>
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
        private readonly Control owner;
        internal WindowsUIButtonCollection(Control owner) { this.owner = owner; }

        public IBaseButton this[string caption]
        {
            get { foreach (var b in this) if (b.Properties.Caption == caption) return b; return null; }
        }

        protected override void InsertItem(int index, IBaseButton item)
        {
            base.InsertItem(index, item);
            item.Properties.Changed = owner.Invalidate;
            owner.Invalidate();
        }
    }

    /// <summary>
    /// Draws its visible buttons as round glyphs with the caption below, side by side (or stacked when
    /// Orientation is Vertical), placed by ContentAlignment and ButtonInterval. A click on an enabled button
    /// raises ButtonClick.
    /// </summary>
    public class WindowsUIButtonPanel : Panel
    {
        private const int Glyph = 32;
        private IBaseButton hot, pressed;

        public WindowsUIButtonPanel()
        {
            Buttons = new WindowsUIButtonCollection(this);
            DoubleBuffered = true;
            ResizeRedraw = true;
        }

        public WindowsUIButtonCollection Buttons { get; }
        public ContentAlignment ContentAlignment { get; set; } = ContentAlignment.MiddleCenter;
        public Orientation Orientation { get; set; }
        public int ButtonInterval { get; set; } = 10;
        public bool AllowGlyphSkinning { get; set; }
        /// <summary>
        /// WrapButtons and AllowGlyphSkinning are ignored here: buttons that don't fit run past the
        /// edge in one line, and glyphs keep their own colours. DevExpress wraps them onto more
        /// lines or tints the glyphs with the skin colour.
        /// </summary>
        public bool WrapButtons { get; set; }
        public ToolTipController ToolTipController { get; set; }
        public event ButtonEventHandler ButtonClick;
        /// <summary>
        /// Never raised in this stub, unlike DevExpress, which raises it when a check button is
        /// unchecked.
        /// </summary>
        public event ButtonEventHandler ButtonUnchecked;
        protected virtual void OnButtonClick(ButtonEventArgs e) => ButtonClick?.Invoke(this, e);

        /// <summary>The visible buttons with their bounds.</summary>
        private List<KeyValuePair<IBaseButton, Rectangle>> Arrange()
        {
            var list = new List<KeyValuePair<IBaseButton, Rectangle>>();
            var sizes = new List<Size>();
            bool vertical = Orientation == Orientation.Vertical;
            int total = 0, across = 0;
            foreach (var b in Buttons)
            {
                if (!b.Properties.Visible) continue;
                var text = TextRenderer.MeasureText(b.Properties.Caption, Font);
                var size = new Size(Math.Max(Glyph + 16, text.Width + 8), Glyph + 4 + text.Height);
                list.Add(new KeyValuePair<IBaseButton, Rectangle>(b, Rectangle.Empty));
                sizes.Add(size);
                total += (vertical ? size.Height : size.Width) + (sizes.Count > 1 ? ButtonInterval : 0);
                across = Math.Max(across, vertical ? size.Width : size.Height);
            }
            var area = DisplayRectangle;
            area = new Rectangle(area.X + Padding.Left, area.Y + Padding.Top, area.Width - Padding.Horizontal, area.Height - Padding.Vertical);
            string align = ContentAlignment.ToString();
            int Place(int start, int length, int content, bool near, bool far) =>
                near ? start : far ? start + length - content : start + (length - content) / 2;
            bool left = align.EndsWith("Left"), right = align.EndsWith("Right"), top = align.StartsWith("Top"), bottom = align.StartsWith("Bottom");
            int pos = vertical ? Place(area.Y, area.Height, total, top, bottom) : Place(area.X, area.Width, total, left, right);
            int line = vertical ? Place(area.X, area.Width, across, left, right) : Place(area.Y, area.Height, across, top, bottom);
            for (int i = 0; i < list.Count; i++)
            {
                var s = sizes[i];
                var r = vertical ? new Rectangle(line + (across - s.Width) / 2, pos, s.Width, s.Height)
                                 : new Rectangle(pos, line + (across - s.Height) / 2, s.Width, s.Height);
                list[i] = new KeyValuePair<IBaseButton, Rectangle>(list[i].Key, r);
                pos += (vertical ? s.Height : s.Width) + ButtonInterval;
            }
            return list;
        }

        private IBaseButton HitTest(Point p)
        {
            foreach (var item in Arrange()) if (item.Value.Contains(p)) return item.Key;
            return null;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;
            foreach (var item in Arrange())
            {
                var p = item.Key.Properties;
                var r = item.Value;
                bool active = p.Enabled && Enabled;
                var color = active ? ForeColor : SystemColors.GrayText;
                var circle = new Rectangle(r.X + (r.Width - Glyph) / 2, r.Y, Glyph - 1, Glyph - 1);
                if (active && item.Key == pressed)
                    using (var fill = new SolidBrush(Color.FromArgb(90, color))) g.FillEllipse(fill, circle);
                else if (active && item.Key == hot)
                    using (var fill = new SolidBrush(Color.FromArgb(40, color))) g.FillEllipse(fill, circle);
                using (var pen = new Pen(color, 2)) g.DrawEllipse(pen, circle);
                if (p.Image != null) g.DrawImage(p.Image, Rectangle.Inflate(circle, -6, -6));
                var textBounds = new Rectangle(r.X, r.Y + Glyph + 4, r.Width, r.Height - Glyph - 4);
                TextRenderer.DrawText(g, p.Caption, Font, textBounds, color, TextFormatFlags.HorizontalCenter | TextFormatFlags.Top);
            }
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            var b = HitTest(e.Location);
            if (b != hot) { hot = b; Invalidate(); }
        }

        protected override void OnMouseLeave(EventArgs e)
        {
            base.OnMouseLeave(e);
            hot = null;
            Invalidate();
        }

        protected override void OnMouseDown(MouseEventArgs e)
        {
            base.OnMouseDown(e);
            if (e.Button == MouseButtons.Left) { pressed = HitTest(e.Location); Invalidate(); }
        }

        protected override void OnMouseUp(MouseEventArgs e)
        {
            var b = pressed;
            pressed = null;
            Invalidate();
            base.OnMouseUp(e);
            if (b != null && b == HitTest(e.Location) && b.Properties.Enabled && Enabled) OnButtonClick(new ButtonEventArgs(b));
        }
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
        private bool visible = true;
        internal TileGroup Group;
        public string Name { get; set; }
        public int Id { get; set; }
        public object Tag { get; set; }
        public bool Visible { get => visible; set { visible = value; Group?.Control?.Invalidate(); } }
        public TileItemSize ItemSize { get; set; }
        /// <summary>
        /// TextShowMode is ignored here: element text is always drawn, unlike DevExpress, where
        /// Hover shows it only under the mouse.
        /// </summary>
        public TileItemContentShowMode TextShowMode { get; set; }
        public StateAppearances AppearanceItem { get; } = new StateAppearances();
        public DXCollection<TileItemElement> Elements { get; } = new DXCollection<TileItemElement>();
        public string Text => Elements.Count > 0 ? Elements[0].Text : "";
        public event TileItemClickEventHandler ItemClick;
        protected internal virtual void OnItemClick(TileItemEventArgs e) => ItemClick?.Invoke(this, e);
    }

    /// <summary>The tiles of a group; a tile added shows in the group's control.</summary>
    public class TileItemCollection : DXCollection<TileItem>
    {
        private readonly TileGroup group;
        internal TileItemCollection(TileGroup group) { this.group = group; }
        /// <summary>
        /// Only insertion repaints here. A tile removed from the group stays drawn until something
        /// else repaints the control, unlike DevExpress, which updates at once.
        /// </summary>
        protected override void InsertItem(int index, TileItem item) { item.Group = group; base.InsertItem(index, item); group.Control?.Invalidate(); }
    }

    public class TileGroup : Component
    {
        internal TileControl Control;
        public TileGroup() { Items = new TileItemCollection(this); }
        public string Name { get; set; }
        public string Text { get; set; }
        public TileItemCollection Items { get; }
    }

    public class TileGroupCollection : DXCollection<TileGroup>
    {
        private readonly TileControl control;
        internal TileGroupCollection(TileControl control) { this.control = control; }
        protected override void InsertItem(int index, TileGroup group) { group.Control = control; base.InsertItem(index, group); control.Invalidate(); }
    }

    /// <summary>
    /// Shows its groups side by side, each with its caption over columns of tiles (Small one unit, Medium
    /// 2x2, Wide 4x2, Large 4x4 units, four units a column), scrolling sideways when they don't fit; a click
    /// on a tile raises the tile's ItemClick, then the control's.
    /// </summary>
    public class TileControl : ScrollableControl
    {
        private const int Unit = 64, Gap = 8, Margin0 = 16;
        private TileItem hot;

        public TileControl()
        {
            Groups = new TileGroupCollection(this);
            DoubleBuffered = true;
            ResizeRedraw = true;
            AutoScroll = true;
            BackColor = Color.FromArgb(40, 40, 40);
        }

        public TileGroupCollection Groups { get; }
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

        private int TitleHeight => ShowText && !string.IsNullOrEmpty(Text) ? 40 : 0;

        private static Size Units(TileItemSize size) =>
            size == TileItemSize.Small ? new Size(1, 1) : size == TileItemSize.Wide ? new Size(4, 2) : size == TileItemSize.Large ? new Size(4, 4) : new Size(2, 2);

        /// <summary>The visible tiles with their bounds (unscrolled), and each group's caption position.</summary>
        private List<KeyValuePair<object, Rectangle>> Arrange()
        {
            var list = new List<KeyValuePair<object, Rectangle>>();
            int top = Margin0 + TitleHeight + (ShowGroupText ? 24 : 0);
            int rows = Math.Max(4, (ClientSize.Height - top - Margin0 + Gap) / Unit);
            int x = Margin0;
            foreach (var group in Groups)
            {
                var used = new List<bool[]>();
                int blockX = x, right = x;
                list.Add(new KeyValuePair<object, Rectangle>(group, new Rectangle(x, top - 24, 0, 20)));
                foreach (var item in group.Items)
                {
                    if (!item.Visible) continue;
                    var u = Units(item.ItemSize);
                    int row = 0, col = 0;
                    while (true)
                    {
                        while (used.Count < row + u.Height) used.Add(new bool[4]);
                        bool free = col + u.Width <= 4;
                        for (int r = row; free && r < row + u.Height; r++)
                            for (int c = col; free && c < col + u.Width; c++) free = !used[r][c];
                        if (free && (row + u.Height <= rows || row == 0)) break;
                        if (free) { blockX += 4 * Unit + Gap; used.Clear(); row = 0; col = 0; continue; }
                        if (++col > 3) { col = 0; row++; }
                    }
                    for (int r = row; r < row + u.Height; r++)
                        for (int c = col; c < col + u.Width; c++) used[r][c] = true;
                    var bounds = new Rectangle(blockX + col * Unit, top + row * Unit, u.Width * Unit - Gap, u.Height * Unit - Gap);
                    list.Add(new KeyValuePair<object, Rectangle>(item, bounds));
                    right = Math.Max(right, bounds.Right);
                }
                x = right + 3 * Gap;
            }
            if (AutoScrollMinSize.Width != x) AutoScrollMinSize = new Size(x, 0);
            return list;
        }

        private TileItem HitTest(Point p)
        {
            p.Offset(-AutoScrollPosition.X, -AutoScrollPosition.Y);
            foreach (var item in Arrange()) if (item.Key is TileItem tile && item.Value.Contains(p)) return tile;
            return null;
        }

        private static T Pick<T>(T own, bool useOwn, T shared, bool useShared, T fallback) => useOwn ? own : useShared ? shared : fallback;

        private static StringFormat Format(TileItemContentAlignment a)
        {
            string s = a == TileItemContentAlignment.Default ? "TopLeft" : a.ToString();
            var f = new StringFormat { Trimming = StringTrimming.EllipsisWord };
            f.LineAlignment = s.StartsWith("Top") ? StringAlignment.Near : s.StartsWith("Bottom") ? StringAlignment.Far : StringAlignment.Center;
            f.Alignment = s.EndsWith("Left") ? StringAlignment.Near : s.EndsWith("Right") ? StringAlignment.Far : StringAlignment.Center;
            return f;
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            var g = e.Graphics;
            var shared = AppearanceItem.Normal;
            if (TitleHeight > 0)
                using (var font = new Font(Font.FontFamily, 18f))
                using (var brush = new SolidBrush(AppearanceText.Options.UseForeColor ? AppearanceText.ForeColor : Color.White))
                    g.DrawString(Text, font, brush, Margin0 + AutoScrollPosition.X, Margin0);
            foreach (var entry in Arrange())
            {
                var r = entry.Value;
                r.Offset(AutoScrollPosition);
                if (entry.Key is TileGroup group)
                {
                    if (ShowGroupText)
                        using (var brush = new SolidBrush(AppearanceGroupText.Options.UseForeColor ? AppearanceGroupText.ForeColor : Color.White))
                            g.DrawString(group.Text, Font, brush, r.Location);
                    continue;
                }
                var item = (TileItem)entry.Key;
                var own = item.AppearanceItem.Normal;
                var back = Pick(own.BackColor, own.Options.UseBackColor, shared.BackColor, shared.Options.UseBackColor, Color.SteelBlue);
                var fore = Pick(own.ForeColor, own.Options.UseForeColor, shared.ForeColor, shared.Options.UseForeColor, Color.White);
                var font = Pick(own.Font, own.Options.UseFont, shared.Font, shared.Options.UseFont, Font);
                if (item == hot)
                    back = item.AppearanceItem.Hovered.Options.UseBackColor ? item.AppearanceItem.Hovered.BackColor : ControlPaint.Light(back, 0.3f);
                using (var brush = new SolidBrush(back)) g.FillRectangle(brush, r);
                if (own.Options.UseBorderColor)
                    using (var pen = new Pen(own.BorderColor)) g.DrawRectangle(pen, r.X, r.Y, r.Width - 1, r.Height - 1);
                var inner = Rectangle.Inflate(r, -8, -6);
                foreach (var element in item.Elements)
                {
                    if (element.Image != null)
                    {
                        var size = new Size(Math.Min(element.Image.Width, inner.Width), Math.Min(element.Image.Height, inner.Height));
                        var f = Format(element.ImageAlignment);
                        int ix = f.Alignment == StringAlignment.Near ? inner.X : f.Alignment == StringAlignment.Far ? inner.Right - size.Width : inner.X + (inner.Width - size.Width) / 2;
                        int iy = f.LineAlignment == StringAlignment.Near ? inner.Y : f.LineAlignment == StringAlignment.Far ? inner.Bottom - size.Height : inner.Y + (inner.Height - size.Height) / 2;
                        g.DrawImage(element.Image, new Rectangle(new Point(ix, iy), size));
                    }
                    var elementFont = element.Appearance.Normal.Options.UseFont ? element.Appearance.Normal.Font : font;
                    var textBounds = new Rectangle(inner.X + element.TextLocation.X, inner.Y + element.TextLocation.Y, inner.Width, inner.Height);
                    using (var brush = new SolidBrush(fore))
                    using (var format = Format(element.TextAlignment))
                        g.DrawString(element.Text, elementFont, brush, textBounds, format);
                }
            }
        }

        protected override void OnMouseMove(MouseEventArgs e)
        {
            base.OnMouseMove(e);
            var tile = HitTest(e.Location);
            if (tile != hot) { hot = tile; Invalidate(); }
        }

        protected override void OnMouseLeave(EventArgs e)
        {
            base.OnMouseLeave(e);
            hot = null;
            Invalidate();
        }

        protected override void OnMouseClick(MouseEventArgs e)
        {
            base.OnMouseClick(e);
            var tile = e.Button == MouseButtons.Left ? HitTest(e.Location) : null;
            if (tile == null) return;
            var args = new TileItemEventArgs(tile);
            tile.OnItemClick(args);
            OnItemClick(args);
        }
    }

    public class TileItemEventArgs : EventArgs
    {
        public TileItemEventArgs(TileItem item) { Item = item; }
        public TileItem Item { get; }
    }

    public delegate void TileItemClickEventHandler(object sender, TileItemEventArgs e);
}
