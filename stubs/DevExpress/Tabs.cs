// Stand-in for the DevExpress WinForms suite (a vendor library that can't be had here), written from
// the program's callers: the tab control (XtraTabControl / XtraTabPage on WinForms' TabControl) and the
// navigation bar (NavBarControl, groups, items and their links).
using System;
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

        internal void ShowPage(XtraTabPage page)
        {
            base.TabPages.Insert(Math.Min(TabPages.IndexOf(page), base.TabPages.Count), page);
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
        public bool PageVisible { get; set; } = true;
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

    public class NavBarControl : Panel, ISupportInitialize
    {
        public NavBarGroup ActiveGroup { get; set; }
        public DXCollection<NavBarGroup> Groups { get; } = new DXCollection<NavBarGroup>();
        public DXCollection<NavBarItem> Items { get; } = new DXCollection<NavBarItem>();
        public OptionsNavPane OptionsNavPane { get; } = new OptionsNavPane();
        public void BeginInit() { }
        public void EndInit() { }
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
    }

    public class NavBarItemLink
    {
        public NavBarItemLink(NavBarItem item) { Item = item; }
        public NavBarItem Item { get; }
    }
}
