// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: list and popup editors (LookUpEdit, SearchLookUpEdit, ComboBoxEdit, ImageComboBoxEdit,
// CheckedComboBoxEdit, ComboBox, RadioGroup, ListBoxControl, ColorPickEdit), their settings, items and enums.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid;
using DevExpress.XtraGrid.Views.Grid;

namespace DevExpress.XtraEditors
{
    /// <summary>Base of the editors whose drop-down is a control put on the form under the editor (above it
    /// when there is no room); it closes when the focus leaves it. With a TextEditStyle other than Standard the
    /// text can't be typed and a click opens the drop-down.</summary>
    public class ListPopupEdit : PopupBaseEdit
    {
        private Control popup;

        public ListPopupEdit()
        {
            Editor.Click += (s, e) => { if (!TextTyped && !Properties.ReadOnly) ShowPopup(); };
        }

        /// <summary>True where the text can be typed (not only picked from the drop-down).</summary>
        protected virtual bool TextTyped => Properties.TextEditStyle == TextEditStyles.Standard;

        protected internal override void OnPropertiesChanged()
        {
            base.OnPropertiesChanged();
            if (Editor is TextBox box && !TextTyped) box.ReadOnly = true;
        }

        /// <summary>
        /// The drop-down here is a child control added to the form, so it is clipped to the form's
        /// client area: it moves above the editor when it would run past the bottom, and left when
        /// it would run past the right edge. DevExpress shows its drop-downs in a separate popup
        /// window, which can reach past the form.
        /// </summary>
        protected void OpenPopup(Control content, Control focus)
        {
            var form = FindForm();
            if (form == null || Parent == null) return;
            ClosePopup();
            popup = content;
            var p = form.PointToClient(Parent.PointToScreen(new Point(Left, Bottom)));
            if (p.Y + content.Height > form.ClientSize.Height) p.Y = Math.Max(0, p.Y - Height - content.Height);
            content.Location = new Point(Math.Max(0, Math.Min(p.X, form.ClientSize.Width - content.Width)), p.Y);
            content.Leave += (s, e) => { if (popup == content) ClosePopup(); };
            form.Controls.Add(content);
            content.BringToFront();
            focus.Focus();
        }

        /// <summary>Closes the drop-down and gives the focus back to the editor.</summary>
        protected void ClosePopup()
        {
            var content = popup;
            popup = null;
            if (content == null || content.IsDisposed) return;
            if (content.ContainsFocus) Focus();
            BeginInvoke(new Action(content.Dispose));
        }
    }

    /// <summary>
    /// Base of the editors that pick a row of Properties.DataSource: EditValue is the row's ValueMember value (of
    /// that field's own type: a key of another type matches no row), the text its DisplayMember. Typing completes
    /// to the first row whose text starts so; Up / Down step through the rows; the drop-down lists them in a grid.
    /// </summary>
    public class LookUpEditBase : ListPopupEdit
    {
        private bool completing, deleting;

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemLookUpEditBase();
        public new RepositoryItemLookUpEditBase Properties => (RepositoryItemLookUpEditBase)base.Properties;

        protected override string GetDisplayText(object value)
        {
            var i = Properties.FindIndex(value);
            return i >= 0 ? Properties.GetDisplayText(i) : "";
        }

        protected override object ParseEditorText(string text) => EditValue;

        protected override void OnEditorTextChanged()
        {
            if (completing) return;
            var text = Editor.Text;
            var typing = Editor.Focused;
            if (text == "") { SetEditValue(null, false); return; }
            var names = Enumerable.Range(0, Properties.Count).Select(i => Properties.GetDisplayText(i)).ToList();
            var i = names.FindIndex(n => string.Equals(n, text, StringComparison.CurrentCultureIgnoreCase));
            if (i < 0 && typing) i = names.FindIndex(n => n.StartsWith(text, StringComparison.CurrentCultureIgnoreCase));
            if (i < 0) return;
            SetEditValue(Properties.GetKey(i), false);
            if (!typing) { ShowEditValue(); return; }
            if (deleting || !(Editor is TextBox box) || names[i].Length == text.Length) return;
            completing = true;
            try { box.Text = names[i]; box.Select(text.Length, names[i].Length - text.Length); } finally { completing = false; }
        }

        protected override void OnEditorKeyDown(KeyEventArgs e)
        {
            deleting = e.KeyCode == Keys.Back || e.KeyCode == Keys.Delete;
            if ((e.KeyCode == Keys.Up || e.KeyCode == Keys.Down) && !e.Alt && !Properties.ReadOnly && Properties.Count > 0)
            {
                var i = Properties.FindIndex(EditValue) + (e.KeyCode == Keys.Up ? -1 : 1);
                EditValue = Properties.GetKey(Math.Max(0, Math.Min(Properties.Count - 1, i)));
                SelectAll();
                e.Handled = true;
                return;
            }
            base.OnEditorKeyDown(e);
        }

        /// <summary>The grid view that the drop-down shows.</summary>
        protected virtual GridView CreatePopupView() =>
            new GridView { OptionsView = { ShowGroupPanel = false, ShowIndicator = false }, OptionsBehavior = { Editable = false } };

        /// <summary>Lists the rows in a grid (with a find box for SearchLookUpEdit); a click or Enter picks the
        /// focused row, Escape closes it.</summary>
        protected override void ShowPopup()
        {
            var view = CreatePopupView();
            var grid = new GridControl { Dock = DockStyle.Fill, Font = Font };
            grid.MainView = view;
            grid.DataSource = Properties.DataSource;
            var panel = new Panel { BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle };
            panel.Controls.Add(grid);
            TextBox find = null;
            if (this is SearchLookUpEdit)
            {
                find = new TextBox { Dock = DockStyle.Top };
                find.TextChanged += (s, e) => view.FindFilterText = find.Text;
                find.KeyDown += (s, e) =>
                {
                    if (e.KeyCode == Keys.Down) { grid.Focus(); e.Handled = true; }
                    else if (e.KeyCode == Keys.Enter) { Pick(view, view.FocusedRowHandle); e.Handled = true; }
                    else if (e.KeyCode == Keys.Escape) ClosePopup();
                };
                panel.Controls.Add(find);
            }
            var rowHeight = Font.Height + 8;
            panel.Size = new Size(Math.Max(Width, 260), Math.Min(12, Math.Max(3, Properties.Count)) * rowHeight + rowHeight + 12 + (find?.Height ?? 0));
            for (var h = 0; h < view.RowCount; h++)
                if (Equals(view.GetRowCellValue(h, Properties.ValueMember), EditValue)) { view.FocusedRowHandle = h; break; }
            view.RowClick += (s, e) => Pick(view, e.RowHandle);
            grid.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Enter) { Pick(view, view.FocusedRowHandle); e.Handled = true; }
                else if (e.KeyCode == Keys.Escape) { ClosePopup(); e.Handled = true; }
            };
            OpenPopup(panel, (Control)find ?? grid);
        }

        private void Pick(GridView view, int rowHandle)
        {
            if (rowHandle < 0) return;
            var row = view.GetDataRow(rowHandle);
            EditValue = string.IsNullOrEmpty(Properties.ValueMember) ? (object)row : view.GetRowCellValue(rowHandle, Properties.ValueMember);
            ClosePopup();
        }
    }

    public class LookUpEdit : LookUpEditBase
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemLookUpEdit();
        public new RepositoryItemLookUpEdit Properties => (RepositoryItemLookUpEdit)base.Properties;

        /// <summary>Index of the selected row in Properties.DataSource (-1: none); setting it selects that row's key.</summary>
        public int ItemIndex
        {
            get => Properties.FindIndex(EditValue);
            set => EditValue = value >= 0 && value < Properties.Count ? Properties.GetKey(value) : null;
        }
    }

    /// <summary>A lookup whose drop-down is its Properties.View grid, with a find box.</summary>
    public class SearchLookUpEdit : LookUpEditBase
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemSearchLookUpEdit();
        public new RepositoryItemSearchLookUpEdit Properties => (RepositoryItemSearchLookUpEdit)base.Properties;

        protected override GridView CreatePopupView()
        {
            var view = Properties.View;
            view.OptionsBehavior.Editable = false;
            view.FindFilterText = "";
            return view;
        }
    }

    /// <summary>A drop-down of Properties.Items; EditValue is the item picked (or the text typed).</summary>
    public class ComboBoxEdit : ListPopupEdit
    {
        private int lastIndex = -1;

        public ComboBoxEdit() { Properties.Items.Changed += (s, e) => ShowEditValue(); }
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemComboBox();
        public new RepositoryItemComboBox Properties => (RepositoryItemComboBox)base.Properties;
        public event EventHandler SelectedIndexChanged;

        /// <summary>The value an item stands for (the item itself; an image combo's item gives its Value).</summary>
        protected virtual object ItemValue(object item) => item;

        public int SelectedIndex
        {
            get
            {
                for (var i = 0; i < Properties.Items.Count; i++) if (Equals(ItemValue(Properties.Items[i]), EditValue)) return i;
                return -1;
            }
            set => EditValue = value >= 0 && value < Properties.Items.Count ? ItemValue(Properties.Items[value]) : null;
        }

        public object SelectedItem
        {
            get { var i = SelectedIndex; return i >= 0 ? Properties.Items[i] : null; }
            set => EditValue = ItemValue(value);
        }

        protected override string GetDisplayText(object value)
        {
            if (value == null || value is DBNull) return "";
            foreach (var item in Properties.Items) if (Equals(ItemValue(item), value)) return Convert.ToString(item, CultureInfo.CurrentCulture);
            return Convert.ToString(value, CultureInfo.CurrentCulture);
        }

        protected override object ParseEditorText(string text)
        {
            foreach (var item in Properties.Items) if (Convert.ToString(item, CultureInfo.CurrentCulture) == text) return ItemValue(item);
            return text;
        }

        protected override void OnEditValueChanged(EventArgs e)
        {
            base.OnEditValueChanged(e);
            var i = SelectedIndex;
            if (i == lastIndex) return;
            lastIndex = i;
            SelectedIndexChanged?.Invoke(this, e);
        }

        protected override void OnEditorKeyDown(KeyEventArgs e)
        {
            if ((e.KeyCode == Keys.Up || e.KeyCode == Keys.Down) && !e.Alt && !Properties.ReadOnly && Properties.Items.Count > 0)
            {
                SelectedIndex = Math.Max(0, Math.Min(Properties.Items.Count - 1, SelectedIndex + (e.KeyCode == Keys.Up ? -1 : 1)));
                SelectAll();
                e.Handled = true;
                return;
            }
            base.OnEditorKeyDown(e);
        }

        /// <summary>Lists the items; a click or Enter picks one, Escape closes the list.</summary>
        protected override void ShowPopup()
        {
            var list = new ListBox { IntegralHeight = false, Font = Font, BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle, BackColor = SystemColors.Window, ForeColor = SystemColors.WindowText };
            foreach (var item in Properties.Items) list.Items.Add(Convert.ToString(item, CultureInfo.CurrentCulture));
            list.Size = new Size(Math.Max(Width, 120), Math.Min(Properties.DropDownRows, Math.Max(1, Properties.Items.Count)) * list.ItemHeight + 4);
            list.SelectedIndex = SelectedIndex;
            void Pick() { if (list.SelectedIndex >= 0) SelectedIndex = list.SelectedIndex; ClosePopup(); }
            list.MouseClick += (s, e) => Pick();
            list.KeyDown += (s, e) =>
            {
                if (e.KeyCode == Keys.Enter) { Pick(); e.Handled = true; }
                else if (e.KeyCode == Keys.Escape) { ClosePopup(); e.Handled = true; }
            };
            OpenPopup(list, list);
        }
    }

    /// <summary>A combo of ImageComboBoxItems: EditValue is the picked item's Value, the text its Description.</summary>
    public class ImageComboBoxEdit : ComboBoxEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemImageComboBox();
        public new RepositoryItemImageComboBox Properties => (RepositoryItemImageComboBox)base.Properties;
        protected override object ItemValue(object item) => item is ImageComboBoxItem i ? i.Value : item;
        protected override bool TextTyped => false;
    }

    /// <summary>A drop-down of check boxes (Properties.Items); the text lists the checked items' descriptions,
    /// and EditValue their values (or descriptions) joined by ", ".</summary>
    public class CheckedComboBoxEdit : ListPopupEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemCheckedComboBoxEdit();
        public new RepositoryItemCheckedComboBoxEdit Properties => (RepositoryItemCheckedComboBoxEdit)base.Properties;
        protected override bool TextTyped => false;
        protected override object ParseEditorText(string text) => EditValue;
        private string Checked(Func<CheckedListBoxItem, object> part) =>
            string.Join(", ", Properties.Items.Where(i => i.CheckState == CheckState.Checked).Select(i => Convert.ToString(part(i), CultureInfo.CurrentCulture)));
        protected override string GetDisplayText(object value) => Checked(i => i.Description ?? i.Value);

        protected override void ShowPopup()
        {
            var list = new CheckedListBox { CheckOnClick = true, IntegralHeight = false, Font = Font, BackColor = SystemColors.Window, ForeColor = SystemColors.WindowText };
            foreach (var item in Properties.Items) list.Items.Add(item, item.CheckState);
            list.Size = new Size(Math.Max(Width, 160), Math.Min(10, Math.Max(1, Properties.Items.Count)) * list.ItemHeight + 6);
            list.ItemCheck += (s, e) =>
            {
                Properties.Items[e.Index].CheckState = e.NewValue;
                EditValue = Checked(i => i.Value ?? i.Description);
                ShowEditValue();
            };
            list.KeyDown += (s, e) => { if (e.KeyCode == Keys.Escape || e.KeyCode == Keys.Enter) { ClosePopup(); e.Handled = true; } };
            OpenPopup(list, list);
        }
    }

    /// <summary>A color: the text names it over a swatch of the color, the drop-down button opens the color dialog.</summary>
    public class ColorPickEdit : ListPopupEdit
    {
        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemColorPickEdit();
        public new RepositoryItemColorPickEdit Properties => (RepositoryItemColorPickEdit)base.Properties;
        public Color Color { get => EditValue is Color c ? c : Color.Empty; set => EditValue = value; }
        protected override bool TextTyped => false;
        protected override object ParseEditorText(string text) => EditValue;
        protected override string GetDisplayText(object value) => value is Color c && !c.IsEmpty ? c.IsNamedColor ? c.Name : $"{c.R}, {c.G}, {c.B}" : "";

        protected override void ApplyAppearance()
        {
            base.ApplyAppearance();
            var c = Color;
            if (Editor == null || c.IsEmpty) return;
            Editor.BackColor = Color.FromArgb(255, c);
            Editor.ForeColor = c.GetBrightness() < 0.5 ? Color.White : Color.Black;
        }

        protected override void OnEditValueChanged(EventArgs e) { ApplyAppearance(); base.OnEditValueChanged(e); }

        /// <summary>
        /// The drop-down button opens the Windows ColorDialog in this stub, while DevExpress
        /// ColorPickEdit drops down its own popup of color palettes under the editor.
        /// </summary>
        protected override void ShowPopup()
        {
            using (var dialog = new ColorDialog { Color = Color, FullOpen = true })
                if (dialog.ShowDialog(FindForm()) == DialogResult.OK) Color = dialog.Color;
        }
    }

    /// <summary>Radio buttons of Properties.Items (Properties.Columns to a row, all in one row when 0); EditValue is
    /// the checked item's Value. SelectedIndex is kept apart, so items may share a value.</summary>
    public class RadioGroup : BaseEdit
    {
        private int selectedIndex = -1;
        private bool showing;

        public RadioGroup()
        {
            Properties.Items.Changed += (s, e) => BuildButtons();
            Editor.Resize += (s, e) => LayoutRadios();
        }

        protected override RepositoryItem CreateRepositoryItem() => new RepositoryItemRadioGroup();
        protected override Control CreateEditor() => new Panel();
        public new RepositoryItemRadioGroup Properties => (RepositoryItemRadioGroup)base.Properties;
        public event EventHandler SelectedIndexChanged;
        protected override void OnEditorTextChanged() { }

        public int SelectedIndex
        {
            get => selectedIndex;
            set
            {
                if (value < 0 || value >= Properties.Items.Count) { SetIndex(-1); EditValue = null; return; }
                SetIndex(value);
                EditValue = Properties.Items[value].Value;
                ShowEditValue();
            }
        }

        private void SetIndex(int index)
        {
            if (index == selectedIndex) return;
            selectedIndex = index;
            SelectedIndexChanged?.Invoke(this, EventArgs.Empty);
        }

        protected override void SetEditValue(object value, bool show)
        {
            base.SetEditValue(value, show);
            var items = Properties.Items;
            if (selectedIndex < 0 || selectedIndex >= items.Count || !Equals(items[selectedIndex].Value, EditValue))
            {
                var i = 0;
                while (i < items.Count && !Equals(items[i].Value, EditValue)) i++;
                SetIndex(i < items.Count ? i : -1);
            }
            ShowEditValue();
        }

        protected override void ShowEditValue()
        {
            showing = true;
            try { for (var i = 0; i < Editor.Controls.Count; i++) ((RadioButton)Editor.Controls[i]).Checked = i == selectedIndex; }
            finally { showing = false; }
        }

        private void BuildButtons()
        {
            Editor.Controls.Clear();
            for (var i = 0; i < Properties.Items.Count; i++)
            {
                var index = i;
                var radio = new RadioButton { Text = Properties.Items[i].Description, Enabled = Properties.Items[i].Enabled, AutoCheck = false };
                radio.Click += (s, e) => { if (!Properties.ReadOnly && !showing) SelectedIndex = index; };
                Editor.Controls.Add(radio);
            }
            LayoutRadios();
            ShowEditValue();
        }

        private void LayoutRadios()
        {
            var n = Editor.Controls.Count;
            if (n == 0) return;
            var columns = Properties.Columns > 0 ? Properties.Columns : n;
            var rows = (n + columns - 1) / columns;
            int w = Editor.ClientSize.Width / columns, h = Math.Max(1, Editor.ClientSize.Height / rows);
            for (var i = 0; i < n; i++) Editor.Controls[i].Bounds = new Rectangle(i % columns * w + 4, i / columns * h, w - 4, h);
        }

        protected internal override void OnPropertiesChanged() { LayoutRadios(); base.OnPropertiesChanged(); }
    }

    public class ComboBox : System.Windows.Forms.ComboBox { }

    /// <summary>A list box; a DrawItem handler gives each item's colors through its Appearance.</summary>
    public class ListBoxControl : ListBox, ISupportInitialize
    {
        private ListBoxDrawItemEventHandler drawItem;

        public ListBoxControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();

        public new event ListBoxDrawItemEventHandler DrawItem
        {
            add { drawItem += value; DrawMode = DrawMode.OwnerDrawFixed; }
            remove { drawItem -= value; if (drawItem == null) DrawMode = DrawMode.Normal; }
        }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            if (drawItem == null || e.Index < 0) { base.OnDrawItem(e); return; }
            var selected = (e.State & DrawItemState.Selected) != 0;
            var appearance = new AppearanceObject
            {
                BackColor = selected ? SystemColors.Highlight : BackColor,
                ForeColor = selected ? SystemColors.HighlightText : ForeColor,
                Font = Font
            };
            var args = new ListBoxDrawItemEventArgs(e.Graphics, e.Bounds, e.Index, Items[e.Index], e.State, appearance);
            drawItem(this, args);
            if (args.Handled) return;
            using (var back = new SolidBrush(appearance.BackColor)) e.Graphics.FillRectangle(back, e.Bounds);
            TextRenderer.DrawText(e.Graphics, GetItemText(Items[e.Index]), appearance.Font, e.Bounds, appearance.ForeColor, TextFormatFlags.VerticalCenter | TextFormatFlags.Left);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ListBoxDrawItemEventArgs : EventArgs
    {
        public ListBoxDrawItemEventArgs(Graphics graphics, Rectangle bounds, int index, object item, DrawItemState state, AppearanceObject appearance)
        {
            Graphics = graphics; Bounds = bounds; Index = index; Item = item; State = state; Appearance = appearance;
        }
        public Graphics Graphics { get; }
        public Rectangle Bounds { get; }
        public int Index { get; }
        public object Item { get; }
        public DrawItemState State { get; }
        public AppearanceObject Appearance { get; }
        public bool Handled { get; set; }
    }

    public delegate void ListBoxDrawItemEventHandler(object sender, ListBoxDrawItemEventArgs e);
}

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>The rows a lookup picks from: DataSource (a DataTable, DataView or list) with its ValueMember
    /// (the key) and DisplayMember (the text).</summary>
    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        private object dataSource;
        private string displayMember = "", valueMember = "";

        public object DataSource { get => dataSource; set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get => displayMember; set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get => valueMember; set { valueMember = value ?? ""; OnPropertiesChanged(); } }
        public DefaultBoolean AllowNullInput { get; set; }
        public BestFitMode BestFitMode { get; set; }
        /// <summary>
        /// SearchMode is only stored. LookUpEditBase here always completes typed text to the first
        /// row whose text starts the same way, whatever the mode, while DevExpress changes how
        /// typed text searches the rows (completing, filtering the drop-down, or searching only in
        /// the popup) by this setting.
        /// </summary>
        public SearchMode SearchMode { get; set; }
        public int EditValueChangedDelay { get; set; }
        public AppearanceObject AppearanceDropDownHeader { get; } = new AppearanceObject();

        private IList List
        {
            get
            {
                var source = dataSource is DataSet ds ? (ds.Tables.Count > 0 ? ds.Tables[0] : null) : dataSource;
                return source is IListSource ls ? ls.GetList() : source as IList;
            }
        }

        internal int Count => List?.Count ?? 0;

        private static object Field(object row, string member)
        {
            if (string.IsNullOrEmpty(member)) return row;
            if (row is DataRowView drv) { var c = drv.Row.Table.Columns[member]; return c == null ? null : drv.Row[c]; }
            return row == null ? null : TypeDescriptor.GetProperties(row).Find(member, true)?.GetValue(row);
        }

        internal object GetKey(int index) => Field(List[index], valueMember);
        internal string GetDisplayText(int index) => Convert.ToString(Field(List[index], displayMember), CultureInfo.CurrentCulture);

        internal int FindIndex(object key)
        {
            if (key == null || key is DBNull) return -1;
            var list = List;
            for (var i = 0; list != null && i < list.Count; i++) if (Equals(Field(list[i], valueMember), key)) return i;
            return -1;
        }
    }

    public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase { }

    public class RepositoryItemSearchLookUpEdit : RepositoryItemLookUpEditBase
    {
        public GridView View { get; set; } = new GridView { OptionsView = { ShowGroupPanel = false, ShowIndicator = false } };
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        /// <summary>
        /// AutoComplete is only stored: ComboBoxEdit in this stub never completes typed text from
        /// Items, while DevExpress completes the text to a matching item when this is true.
        /// </summary>
        public bool AutoComplete { get; set; } = true;
        public int DropDownRows { get; set; } = 7;
    }

    public class RepositoryItemImageComboBox : RepositoryItemComboBox
    {
        public object SmallImages { get; set; }
    }

    public class RepositoryItemCheckedComboBoxEdit : RepositoryItemPopupBase
    {
        public CheckedListBoxItemCollection Items { get; } = new CheckedListBoxItemCollection();
    }

    public class RepositoryItemColorPickEdit : RepositoryItemPopupBase { }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        private int columns;
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get => columns; set { columns = value; OnPropertiesChanged(); } }
    }
}

namespace DevExpress.XtraEditors.Controls
{
    public enum PictureSizeMode { Clip, Stretch, Zoom, StretchHorizontal, StretchVertical, Squeeze }
    public enum SearchMode { OnlyInPopup, AutoComplete, AutoFilter, AutoSearch }
    public enum BestFitMode { None, BestFit, BestFitResizePopup }

    /// <summary>The items of a list editor; Changed tells the editor to show them again.</summary>
    public class EditorItemCollection<T> : DXCollection<T>
    {
        internal event EventHandler Changed;
        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void SetItem(int index, T item) { base.SetItem(index, item); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(this, EventArgs.Empty); }
        protected override void ClearItems() { base.ClearItems(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class ComboBoxItemCollection : EditorItemCollection<object> { }

    public class CheckedListBoxItem
    {
        public CheckedListBoxItem() { }
        public CheckedListBoxItem(object value, string description, CheckState checkState) { Value = value; Description = description; CheckState = checkState; }
        public object Value { get; set; }
        public string Description { get; set; }
        public CheckState CheckState { get; set; }
        public bool Enabled { get; set; } = true;
        public override string ToString() => Description ?? Convert.ToString(Value);
    }

    public class CheckedListBoxItemCollection : EditorItemCollection<CheckedListBoxItem> { }

    public class ImageComboBoxItem
    {
        public ImageComboBoxItem(string description, object value, int imageIndex) { Description = description; Value = value; ImageIndex = imageIndex; }
        public string Description { get; set; }
        public object Value { get; set; }
        public int ImageIndex { get; set; }
        public override string ToString() => Description;
    }

    public class RadioGroupItem
    {
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public object Value { get; set; }
        public string Description { get; set; }
        public bool Enabled { get; set; } = true;
    }

    public class RadioGroupItemCollection : EditorItemCollection<RadioGroupItem> { }
}
