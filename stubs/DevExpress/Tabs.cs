// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the tab control (XtraTabControl / XtraTabPage on WinForms' TabControl; a page with
// PageVisible false is taken off the tabs) and the navigation bar (NavBarControl showing its groups' item
// links as links that raise LinkClicked).
using System;
using System.Drawing;
using System.Linq;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;

namespace DevExpress.XtraTab
{
    public enum TabHeaderLocation { Top, Bottom, Left, Right }

    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject HeaderActive { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    /// <summary>The pages of an XtraTabControl; each page added is shown as a WinForms tab page.</summary>
    public class XtraTabPageCollection : DXCollection<XtraTabPage>
    {
        private readonly XtraTabControl owner;
        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }

        protected override void InsertItem(int index, XtraTabPage page)
        {
            base.InsertItem(index, page);
            page.Owner = owner;
            owner.ShowPage(page);
        }

        protected override void RemoveItem(int index)
        {
            owner.HidePage(this[index]);
            base.RemoveItem(index);
        }

        protected override void ClearItems()
        {
            foreach (var page in this) owner.HidePage(page);
            base.ClearItems();
        }
    }

    public class XtraTabControl : TabControl, ISupportInitialize
    {
        private XtraTabPage selected, previous;

        public XtraTabControl() { TabPages = new XtraTabPageCollection(this); }

        public new XtraTabPageCollection TabPages { get; }
        /// <summary>
        /// Appearance, AppearancePage, HeaderLocation, ShowTabHeader, HeaderAutoFill and the border
        /// and paint-style settings are stored but not applied. The headers stay as WinForms draws
        /// them at the top, unlike DevExpress, which places, fills or hides the headers by these
        /// values.
        /// </summary>
        public new AppearanceObject Appearance { get; } = new AppearanceObject();
        public PageAppearance AppearancePage { get; } = new PageAppearance();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public BorderStyles BorderStyle { get; set; }
        public BorderStyles BorderStylePage { get; set; }
        public DefaultBoolean HeaderAutoFill { get; set; }
        public TabHeaderLocation HeaderLocation { get; set; }
        public string PaintStyleName { get; set; }
        public DefaultBoolean ShowTabHeader { get; set; }
        public event TabPageChangedEventHandler SelectedPageChanged;

        public XtraTabPage SelectedTabPage
        {
            get => SelectedTab as XtraTabPage ?? selected;
            set { selected = value; if (value != null && base.TabPages.Contains(value)) SelectedTab = value; }
        }

        /// <summary>Puts the page on the tabs, after the shown pages that come before it (unless PageVisible is false).</summary>
        internal void ShowPage(XtraTabPage page)
        {
            if (!page.PageVisible || base.TabPages.Contains(page)) return;
            var before = TabPages.Take(TabPages.IndexOf(page)).Count(p => base.TabPages.Contains(p));
            base.TabPages.Insert(before, page);
            if (page == selected) SelectedTab = page;
        }

        internal void HidePage(XtraTabPage page) => base.TabPages.Remove(page);

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            var page = SelectedTab as XtraTabPage;
            SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(previous, page));
            previous = page;
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class XtraTabPage : TabPage
    {
        private bool pageVisible = true;
        internal XtraTabControl Owner { get; set; }

        public bool PageVisible
        {
            get => pageVisible;
            set
            {
                pageVisible = value;
                if (Owner == null) return;
                if (value) Owner.ShowPage(this); else Owner.HidePage(this);
            }
        }

        public PageAppearance Appearance { get; } = new PageAppearance();
    }

    public class TabPageChangedEventArgs : EventArgs
    {
        public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }

    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);
}

namespace DevExpress.XtraNavBar
{
    public class OptionsNavPane
    {
        public int ExpandedWidth { get; set; }
    }

    /// <summary>Lists each group's caption with its item links under it; a click on a link raises LinkClicked
    /// on the item and on the control.</summary>
    public class NavBarControl : Panel, ISupportInitialize
    {
        public NavBarControl() { AutoScroll = true; BackColor = SystemColors.Window; }
        public NavBarGroup ActiveGroup { get; set; }
        public DXCollection<NavBarGroup> Groups { get; } = new DXCollection<NavBarGroup>();
        public DXCollection<NavBarItem> Items { get; } = new DXCollection<NavBarItem>();
        public OptionsNavPane OptionsNavPane { get; } = new OptionsNavPane();
        public event NavBarLinkEventHandler LinkClicked;
        public void BeginInit() { }
        public void EndInit() => BuildLinks();
        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); BuildLinks(); }

        /// <summary>
        /// Links are built only at EndInit and when the handle is created. Groups or links added
        /// later don't show until one of these runs again, unlike DevExpress, which updates the bar
        /// as they change.
        /// </summary>
        private void BuildLinks()
        {
            Controls.Clear();
            var y = 4;
            foreach (var group in Groups)
            {
                var header = new Label { Text = group.Caption, Font = new Font(Font, FontStyle.Bold), BackColor = SystemColors.Control, Bounds = new Rectangle(0, y, Width, Font.Height + 10), TextAlign = ContentAlignment.MiddleLeft, Anchor = AnchorStyles.Left | AnchorStyles.Right | AnchorStyles.Top };
                Controls.Add(header);
                y = header.Bottom + 4;
                // Every group's links are listed whatever its Expanded value or the ActiveGroup,
                // unlike DevExpress, where a collapsed group hides its links.
                foreach (var link in group.ItemLinks)
                {
                    var label = new LinkLabel { Text = link.Item.Caption, Bounds = new Rectangle(12, y, Width - 16, Font.Height + 6), Anchor = AnchorStyles.Left | AnchorStyles.Right | AnchorStyles.Top };
                    label.LinkClicked += (s, e) => { var args = new NavBarLinkEventArgs(link); link.Item.OnLinkClicked(args); LinkClicked?.Invoke(this, args); };
                    Controls.Add(label);
                    y = label.Bottom + 2;
                }
            }
        }
    }

    public class NavBarGroup : Component
    {
        public string Name { get; set; }
        public string Caption { get; set; }
        public bool Expanded { get; set; }
        public DXCollection<NavBarItemLink> ItemLinks { get; } = new DXCollection<NavBarItemLink>();
    }

    public class NavBarItem : Component
    {
        public string Name { get; set; }
        public string Caption { get; set; }
        public event NavBarLinkEventHandler LinkClicked;
        internal void OnLinkClicked(NavBarLinkEventArgs e) => LinkClicked?.Invoke(this, e);
    }

    public class NavBarItemLink
    {
        public NavBarItemLink(NavBarItem item) { Item = item; }
        public NavBarItem Item { get; }
    }

    public class NavBarLinkEventArgs : EventArgs
    {
        public NavBarLinkEventArgs(NavBarItemLink link) { Link = link; }
        public NavBarItemLink Link { get; }
    }

    public delegate void NavBarLinkEventHandler(object sender, NavBarLinkEventArgs e);
}
