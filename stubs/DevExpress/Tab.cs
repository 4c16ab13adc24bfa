// Stand-in for DevExpress.XtraTab (DevExpress is not available here): a TabControl in a panel;
// TabPages.Add of a page already there does nothing; a close button (when ClosePageButtonShowMode
// asks for one) raises CloseButtonClick with the selected page.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraTab
{
    public enum ClosePageButtonShowMode { Default, InActiveTabPageHeader, InAllTabPageHeaders, InActiveTabPageHeaderAndOnMouseHover, InAllTabPagesAndTabControlHeader, InTabControlHeader }
    public enum TabButtonShowMode { Default, Always, Never, WhenNeeded }
    public enum TabHeaderLocation { Top, Bottom, Left, Right }

    public class PageAppearance
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject HeaderActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderDisabled { get; } = new AppearanceObject();
        public AppearanceObject HeaderHotTracked { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    public class XtraTabPage : TabPage
    {
        public XtraTabPage() { UseVisualStyleBackColor = true; }
        public PageAppearance Appearance { get; } = new PageAppearance();
        public bool PageVisible { get { return Parent != null; } set { } }
        public DefaultBoolean ShowCloseButton { get; set; }
        public XtraTabControl TabControl { get { return (Parent as TabControl)?.Parent as XtraTabControl; } }
    }

    public class XtraTabPageCollection : IEnumerable<XtraTabPage>
    {
        private readonly XtraTabControl owner;
        internal XtraTabPageCollection(XtraTabControl owner) { this.owner = owner; }
        private TabControl.TabPageCollection Pages { get { return owner.Tabs.TabPages; } }
        public int Count { get { return Pages.Count; } }
        public XtraTabPage this[int index] { get { return (XtraTabPage)Pages[index]; } }
        public bool Contains(XtraTabPage page) { return Pages.Contains(page); }
        public int IndexOf(XtraTabPage page) { return Pages.IndexOf(page); }
        /// <summary>Adds the page unless it is already there.</summary>
        public XtraTabPage Add(XtraTabPage page) { if (!Pages.Contains(page)) Pages.Add(page); return page; }
        public XtraTabPage Add(string text) { return Add(new XtraTabPage { Text = text }); }
        public void AddRange(XtraTabPage[] pages) { foreach (var p in pages) Add(p); }
        public void Insert(int index, XtraTabPage page) { if (!Pages.Contains(page)) Pages.Insert(index, page); }
        /// <summary>Removes the page; a selected page gives the selection and the focus to a neighbour first,
        /// and containers holding one of its controls as active hold the tabs instead (Mono reads the
        /// removed page's index when the focus or a container's active control leaves a removed page).</summary>
        public void Remove(XtraTabPage page)
        {
            int index = Pages.IndexOf(page);
            if (index < 0) return;
            if (page == owner.Tabs.SelectedTab && Pages.Count > 1) owner.Tabs.SelectedIndex = index > 0 ? index - 1 : 1;
            if (page.ContainsFocus) owner.Tabs.Focus();
            for (Control c = owner.Parent; c != null; c = c.Parent)
                if (c is ContainerControl cc && cc.ActiveControl != null && (cc.ActiveControl == page || page.Contains(cc.ActiveControl))) cc.ActiveControl = owner.Tabs;
            Pages.Remove(page);
        }
        public void RemoveAt(int index) { Pages.RemoveAt(index); }
        public void Clear() { Pages.Clear(); }
        public IEnumerator<XtraTabPage> GetEnumerator() { return Pages.Cast<XtraTabPage>().GetEnumerator(); }
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator() { return GetEnumerator(); }
    }

    public class TabPageChangedEventArgs : EventArgs
    {
        public TabPageChangedEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }
    public delegate void TabPageChangedEventHandler(object sender, TabPageChangedEventArgs e);

    /// <summary>Tab pages with an optional close button at the right of the headers.</summary>
    public class XtraTabControl : Panel, ISupportInitialize
    {
        internal readonly TabControl Tabs = new TabControl { Dock = DockStyle.Fill };
        private readonly Button closeButton = new Button { Text = "x", Size = new Size(20, 20), Anchor = AnchorStyles.Top | AnchorStyles.Right, FlatStyle = FlatStyle.Flat, Visible = false, TabStop = false };
        private ClosePageButtonShowMode closeMode;
        private XtraTabPage lastPage;

        public event EventHandler CloseButtonClick;
        public event TabPageChangedEventHandler SelectedPageChanged;

        public XtraTabControl()
        {
            TabPages = new XtraTabPageCollection(this);
            Controls.Add(Tabs);
            Controls.Add(closeButton);
            closeButton.BringToFront();
            closeButton.FlatAppearance.BorderSize = 0;
            Resize += (s, e) => closeButton.Location = new Point(Width - closeButton.Width - 2, 1);
            closeButton.Click += (s, e) => { if (SelectedTabPage != null) CloseButtonClick?.Invoke(this, new ViewInfo.ClosePageButtonEventArgs(SelectedTabPage, SelectedTabPage)); };
            Tabs.SelectedIndexChanged += (s, e) =>
            {
                var page = SelectedTabPage;
                if (page == lastPage) return;
                var prev = lastPage; lastPage = page;
                SelectedPageChanged?.Invoke(this, new TabPageChangedEventArgs(prev, page));
            };
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }

        public XtraTabPageCollection TabPages { get; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public PageAppearance AppearancePage { get; } = new PageAppearance();
        public TabButtonShowMode HeaderButtonsShowMode { get; set; }
        public TabHeaderLocation HeaderLocation { get; set; }
        public DefaultBoolean ShowTabHeader { get; set; }

        public ClosePageButtonShowMode ClosePageButtonShowMode
        {
            get { return closeMode; }
            set { closeMode = value; closeButton.Visible = value != ClosePageButtonShowMode.Default; }
        }

        public XtraTabPage SelectedTabPage
        {
            get { return Tabs.SelectedTab as XtraTabPage; }
            set { if (value != null) { TabPages.Add(value); Tabs.SelectedTab = value; } }
        }

        public int SelectedTabPageIndex { get { return Tabs.SelectedIndex; } set { Tabs.SelectedIndex = value; } }

        public void BeginInit() { }
        public void EndInit() { lastPage = SelectedTabPage; }
    }
}

namespace DevExpress.XtraTab.ViewInfo
{
    public class ClosePageButtonEventArgs : EventArgs
    {
        public ClosePageButtonEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }
}
