// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the layout control (LayoutControl with its Root group of items, each holding one
// control or empty space at the Location / Size the designer gives). The controls keep the bounds that the
// designer wrote for them; each item's caption is shown as a label beside its control.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraLayout.Utils;

namespace DevExpress.XtraLayout
{
    public enum SizeConstraintsType { Default, SupportHorzAlignment, Custom }
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize, AlignWithControl }
    public enum MoveFocusDirection { AcrossThenDown, DownThenAcross }

    public class OptionsCustomizationForm
    {
        public Rectangle DesignTimeCustomizationFormPositionAndSize { get; set; }
    }

    public class OptionsFocus
    {
        public MoveFocusDirection MoveFocusDirection { get; set; }
    }

    /// <summary>Hosts the designer's controls where the designer put them; Root is the group of items that
    /// place them. When the control is first shown, each item puts its caption beside its control.</summary>
    public class LayoutControl : Panel, ISupportInitialize
    {
        private bool arranged;
        public LayoutControlGroup Root { get; set; }
        public OptionsCustomizationForm OptionsCustomizationForm { get; } = new OptionsCustomizationForm();
        public OptionsFocus OptionsFocus { get; } = new OptionsFocus();
        public Control ActiveControl => FindFocused(this);
        /// <summary>How much the form's automatic scaling has scaled the designer's coordinates.</summary>
        internal SizeF Scaling { get; private set; } = new SizeF(1, 1);
        public void BeginInit() { }
        public void EndInit() { }

        protected override void ScaleControl(SizeF factor, BoundsSpecified specified)
        {
            base.ScaleControl(factor, specified);
            Scaling = new SizeF(Scaling.Width * factor.Width, Scaling.Height * factor.Height);
        }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            if (arranged || Root == null) return;
            arranged = true;
            foreach (var item in Root.AllItems())
            {
                item.Owner = this;
                item.Place();
            }
        }

        private static Control FindFocused(Control parent)
        {
            foreach (Control c in parent.Controls)
                if (c.ContainsFocus) return c;
            return null;
        }
    }

    /// <summary>A cell of the layout: its place, its caption and the sizes it keeps.</summary>
    public class BaseLayoutItem : Component, ISupportInitialize
    {
        private string text;
        private bool textVisible = true;
        private LayoutVisibility visibility;
        public string Name { get; set; }
        public string Text { get => text; set { text = value; Arrange(); } }
        public string CustomizationFormText { get; set; }
        public Point Location { get; set; }
        public Size Size { get; set; }
        public Size MinSize { get; set; }
        public Size MaxSize { get; set; }
        public Size TextSize { get; set; }
        public bool TextVisible { get => textVisible; set { textVisible = value; Arrange(); } }
        public int TextToControlDistance { get; set; } = 3;
        public Locations TextLocation { get; set; }
        public TextAlignModeItem TextAlignMode { get; set; }
        public SizeConstraintsType SizeConstraintsType { get; set; }
        public Utils.Padding Padding { get; set; }
        public LayoutVisibility Visibility { get => visibility; set { visibility = value; Arrange(); } }
        public bool AllowHotTrack { get; set; }
        public DefaultBoolean AllowGlyphSkinning { get; set; }
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>The layout control that shows this item, once it is shown.</summary>
        internal LayoutControl Owner { get; set; }
        internal bool Shown => Visibility == LayoutVisibility.Always || Visibility == LayoutVisibility.OnlyInRuntime;
        /// <summary>Puts the item's parts in place when its layout control is first shown.</summary>
        internal virtual void Place() { }
        /// <summary>Shows a change of caption or visibility made after the item was placed.</summary>
        protected virtual void Arrange() { }
    }

    /// <summary>An item that holds one control, with its caption as a label on the side TextLocation says.</summary>
    public class LayoutControlItem : BaseLayoutItem
    {
        private bool contentVisible = true;
        private Label caption;
        private bool captionSpace;
        public Control Control { get; set; }
        public bool ContentVisible { get => contentVisible; set { contentVisible = value; Arrange(); } }
        public ContentAlignment ControlAlignment { get; set; }
        public bool TrimClientAreaToControl { get; set; }

        internal override void Place()
        {
            var control = Control;
            if (control == null || control.Parent == null) return;
            var scale = Owner.Scaling;
            caption = new Label { AutoSize = false, Text = Text, Visible = false };
            AppearanceItemCaption.ApplyTo(caption);
            caption.TextAlign = AppearanceItemCaption.GetTextAlignment(TextLocation == Locations.Top ? ContentAlignment.BottomLeft : ContentAlignment.MiddleLeft);
            control.Parent.Controls.Add(caption);
            Rectangle bounds = control.Bounds, label = CaptionBounds(bounds, false);
            caption.Bounds = label;
            captionSpace = TextVisible && !string.IsNullOrEmpty(Text);
            caption.Visible = captionSpace && Shown;
            if (control is XtraEditors.LabelControl text && text.AutoSize && ((int)ControlAlignment & 0x666) != 0)
            {
                // A label that the designer aligned to the right or centre keeps that side as its text grows.
                var width = (int)((Size.Width - 4) * scale.Width) - (TextVisible && Text != "" ? label.Width + Gap : 0);
                text.AutoSize = false;
                text.Bounds = new Rectangle(((int)ControlAlignment & 0x444) != 0 ? bounds.Right - width : bounds.Left + bounds.Width / 2 - width / 2, bounds.Top, width, bounds.Height);
                text.TextAlign = ControlAlignment;
            }
        }

        private int Gap => (int)(TextToControlDistance * Owner.Scaling.Width);

        /// <summary>Where the caption goes beside a control's bounds (or, when <paramref name="fromArea"/>, inside the item's area).</summary>
        private Rectangle CaptionBounds(Rectangle r, bool fromArea)
        {
            var scale = Owner.Scaling;
            var measured = TextRenderer.MeasureText(Text ?? "", caption.Font);
            int w = TextSize.Width > 0 ? (int)(TextSize.Width * scale.Width) : measured.Width, h = TextSize.Height > 0 ? (int)(TextSize.Height * scale.Height) : measured.Height;
            var g = fromArea ? 0 : Gap;
            switch (TextLocation)
            {
                case Locations.Top: return new Rectangle(r.Left, fromArea ? r.Top : r.Top - g - h, r.Width, h);
                case Locations.Bottom: return new Rectangle(r.Left, fromArea ? r.Bottom - h : r.Bottom + g, r.Width, h);
                case Locations.Right: return new Rectangle(fromArea ? r.Right - w : r.Right + g, r.Top, w, r.Height);
                default: return new Rectangle(r.Left - (fromArea ? 0 : g + w), r.Top, w, r.Height);
            }
        }

        /// <summary>Shows the caption and the control as the item's settings now say; the caption takes its room
        /// from the control's side (or gives it back).</summary>
        protected override void Arrange()
        {
            if (caption == null || Control == null) return;
            var area = captionSpace ? Rectangle.Union(caption.Bounds, Control.Bounds) : Control.Bounds;
            captionSpace = TextVisible && !string.IsNullOrEmpty(Text);
            caption.Text = Text;
            caption.Visible = captionSpace && Shown;
            Control.Visible = Shown && ContentVisible;
            if (!captionSpace) { Control.Bounds = area; return; }
            Rectangle label = CaptionBounds(area, true), rest;
            var g = Gap;
            if (TextLocation == Locations.Top) rest = new Rectangle(area.Left, label.Bottom + g, area.Width, area.Bottom - label.Bottom - g);
            else if (TextLocation == Locations.Bottom) rest = new Rectangle(area.Left, area.Top, area.Width, label.Top - g - area.Top);
            else if (TextLocation == Locations.Right) rest = new Rectangle(area.Left, area.Top, label.Left - g - area.Left, area.Height);
            else rest = new Rectangle(label.Right + g, area.Top, area.Right - label.Right - g, area.Height);
            caption.Bounds = label;
            Control.Bounds = rest;
        }
    }

    public class EmptySpaceItem : BaseLayoutItem { }

    public class LayoutControlGroup : BaseLayoutItem
    {
        public DXCollection<BaseLayoutItem> Items { get; } = new DXCollection<BaseLayoutItem>();
        public bool GroupBordersVisible { get; set; } = true;
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }

        /// <summary>This group's items and those of the groups inside it.</summary>
        internal IEnumerable<BaseLayoutItem> AllItems()
        {
            foreach (var item in Items)
            {
                yield return item;
                if (item is LayoutControlGroup group)
                    foreach (var inner in group.AllItems()) yield return inner;
            }
        }
    }
}

namespace DevExpress.XtraLayout.Utils
{
    public enum LayoutVisibility { Always, Never, OnlyInCustomization, OnlyInRuntime }

    public class Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }
}
