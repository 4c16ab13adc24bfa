// Stand-in for DevExpress.XtraBars and XtraBars.Ribbon (DevExpress is not available here). Bar
// items raise ItemClick; a RadialMenu pops up its items as a context menu; a ribbon and its status
// bar show their items as tool strips. Bars and dock controls are kept as the designer sets them.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraBars
{
    public enum BarButtonStyle { Default, Check, DropDown, CheckDropDown }
    public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
    public enum BarItemLinkAlignment { Default, Left, Right }
    public enum BarItemVisibility { Always, Never, OnlyInCustomizing, OnlyInRuntime }

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item, object link) { Item = item; Link = link; }
        public BarItem Item { get; }
        public object Link { get; }
    }
    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class BarItemImageOptions
    {
        public Image Image { get; set; }
        public Image LargeImage { get; set; }
    }

    public class BarItem : Component
    {
        public event ItemClickEventHandler ItemClick;
        public string Name { get; set; }
        public string Caption { get; set; }
        public int Id { get; set; }
        public bool Enabled { get; set; } = true;
        public string Hint { get; set; }
        public object Tag { get; set; }
        public int GroupIndex { get; set; }
        public BarItemVisibility Visibility { get; set; }
        public BarItemLinkAlignment Alignment { get; set; }
        public BarManager Manager { get; set; }
        public BarItemImageOptions ImageOptions { get; } = new BarItemImageOptions();
        public StateAppearances ItemAppearance { get; } = new StateAppearances();
        public StateAppearances ItemInMenuAppearance { get; } = new StateAppearances();
        public void PerformClick() { if (Enabled) ItemClick?.Invoke(this, new ItemClickEventArgs(this, null)); }
    }

    public class BarButtonItem : BarItem
    {
        public BarButtonStyle ButtonStyle { get; set; }
        public bool ActAsDropDown { get; set; }
        public bool CloseRadialMenuOnItemClick { get; set; }
        public bool Down { get; set; }
    }

    public class BarCheckItem : BarItem
    {
        /// <summary>
        /// Clicking this item only raises ItemClick through BarItem.PerformClick and leaves Checked
        /// as it was, whereas a DevExpress BarCheckItem toggles Checked on each click.
        /// </summary>
        public bool Checked { get; set; }
        public bool BindableChecked { get { return Checked; } set { Checked = value; } }
    }

    public class BarStaticItem : BarItem
    {
        public DevExpress.XtraEditors.Controls.BorderStyles Border { get; set; }
        public int LeftIndent { get; set; }
        public int RightIndent { get; set; }
        public StringAlignment TextAlignment { get; set; }
    }

    public class BarSubItem : BarItem
    {
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
    }

    public class BarToolbarsListItem : BarItem { }

    public class BarEditItem : BarItem
    {
        public RepositoryItem Edit { get; set; }
        public object EditValue { get; set; }
        public int EditWidth { get; set; }
        public int EditHeight { get; set; }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) : this(item, false) { }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        public BarItem Item { get; }
        public bool BeginGroup { get; }
    }

    public class LinksInfo : List<LinkPersistInfo>
    {
        public void AddRange(LinkPersistInfo[] items) { base.AddRange(items); }
        public void Add(BarItem item) { Add(new LinkPersistInfo(item)); }
    }

    public class BarItems : List<BarItem>
    {
        public void AddRange(BarItem[] items) { base.AddRange(items); }
    }

    public class Bar
    {
        public Bar() { }
        public Bar(BarManager manager) { Manager = manager; }
        public BarManager Manager { get; set; }
        public string BarName { get; set; }
        public string Text { get; set; }
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
    }

    public class Bars : List<Bar>
    {
        public void AddRange(Bar[] items) { base.AddRange(items); }
    }

    /// <summary>Owner of bar items and bars (kept; the project shows no toolbar).</summary>
    public class BarManager : Component, ISupportInitialize
    {
        public BarManager() { }
        public BarManager(IContainer container) { container?.Add(this); }
        public Control Form { get; set; }
        public List<BarDockControl> DockControls { get; } = new List<BarDockControl>();
        public BarItems Items { get; } = new BarItems();
        public Bars Bars { get; } = new Bars();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public int MaxItemId { get; set; }
        public object Images { get; set; }
        public DefaultBoolean TransparentEditorsMode { get; set; }
        /// <summary>
        /// BeginInit and EndInit do nothing here, so the manager never turns its bars into controls
        /// and none of them appears on the form; a DevExpress BarManager shows its bars in the dock
        /// controls around the form.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>The strip along a form's edge where bars dock (empty here).</summary>
    public class BarDockControl : Control
    {
        public BarManager Manager { get; set; }
    }
}

namespace DevExpress.XtraBars.Ribbon
{
    public enum PaintStyle { Default, Skin }

    /// <summary>A round menu; here ShowPopup shows its items as a context menu at the point.</summary>
    public class RadialMenu : Component, ISupportInitialize
    {
        private ContextMenuStrip menu;
        public RadialMenu() { }
        public RadialMenu(IContainer container) { container?.Add(this); }
        public string Name { get; set; }
        public BarManager Manager { get; set; }
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public Color MenuColor { get; set; }
        public int InnerRadius { get; set; }
        public PaintStyle PaintStyle { get; set; }
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Shows the items at a screen point; clicking one raises its ItemClick.</summary>
        public void ShowPopup(Point screenPoint)
        {
            menu?.Dispose();
            menu = new ContextMenuStrip();
            foreach (var link in LinksPersistInfo)
            {
                if (link.Item == null || link.Item.Visibility == BarItemVisibility.Never) continue;
                if (link.BeginGroup && menu.Items.Count > 0) menu.Items.Add(new ToolStripSeparator());
                var item = link.Item;
                var mi = new ToolStripMenuItem(item.Caption, item.ImageOptions.Image) { Enabled = item.Enabled };
                mi.Click += (s, e) => item.PerformClick();
                menu.Items.Add(mi);
            }
            menu.Show(screenPoint);
        }

        public void HidePopup() { menu?.Close(); }
    }

    /// <summary>A ribbon along the top: EndInit shows each page's groups as one tool strip of their
    /// items (a sub item drops down its links); clicking one raises its ItemClick.</summary>
    public class RibbonControl : Control, ISupportInitialize
    {
        public RibbonControl() { Dock = DockStyle.Top; Height = 48; }
        public BarItems Items { get; } = new BarItems();
        public List<RibbonPage> Pages { get; } = new List<RibbonPage>();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public int MaxItemId { get; set; }
        public RibbonStatusBar StatusBar { get; set; }
        public void BeginInit() { }
        public void EndInit()
        {
            // The groups of every page go side by side into one strip with no page tabs, while a
            // DevExpress ribbon shows only the selected page's groups and switches pages through
            // tabs.
            Controls.Add(ToolStripOf(Pages.SelectMany(p => p.Groups).Select(g => g.ItemLinks), DockStyle.Fill));
            StatusBar?.Controls.Add(ToolStripOf(new[] { StatusBar.ItemLinks }, DockStyle.Fill));
        }

        internal static ToolStrip ToolStripOf(IEnumerable<LinksInfo> groups, DockStyle dock)
        {
            var strip = new ToolStrip { Dock = dock, GripStyle = ToolStripGripStyle.Hidden };
            foreach (var links in groups)
            {
                if (strip.Items.Count > 0) strip.Items.Add(new ToolStripSeparator());
                foreach (var link in links) strip.Items.Add(ToolItem(link.Item));
            }
            return strip;
        }

        private static ToolStripItem ToolItem(BarItem item)
        {
            // An edit item becomes a plain label showing its caption, so its editor (Edit,
            // EditValue) is never shown or usable; DevExpress puts the editor itself into the
            // ribbon or status bar.
            if (item is BarStaticItem || item is BarEditItem) return new ToolStripLabel(item.Caption);
            var sub = item as BarSubItem;
            ToolStripItem t = sub != null ? new ToolStripDropDownButton(item.Caption) : (ToolStripItem)new ToolStripButton(item.Caption);
            t.Enabled = item.Enabled;
            if (sub != null) foreach (var link in sub.LinksPersistInfo) ((ToolStripDropDownButton)t).DropDownItems.Add(link.Item.Caption, null, (s, e) => link.Item.PerformClick());
            else t.Click += (s, e) => item.PerformClick();
            return t;
        }
    }

    public class RibbonPage : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public List<RibbonPageGroup> Groups { get; } = new List<RibbonPageGroup>();
    }

    public class RibbonPageGroup : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public LinksInfo ItemLinks { get; } = new LinksInfo();
    }

    public class RibbonStatusBar : Control
    {
        public RibbonStatusBar() { Dock = DockStyle.Bottom; Height = 25; }
        public RibbonControl Ribbon { get; set; }
        public LinksInfo ItemLinks { get; } = new LinksInfo();
    }
}
