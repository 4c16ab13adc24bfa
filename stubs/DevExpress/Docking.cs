// Stand-in for DevExpress.XtraBars.Docking2010 (DevExpress is not available here): a
// DocumentManager puts a WindowsUIView in its container control. The view shows the tiles of its
// TileContainer as buttons; activating a tile (or document) shows the document's control docked
// fill with the tiles hidden, and Controller.Back() shows the tiles again.
//
//   Dim view As New WindowsUIView()
//   Dim manager As New DocumentManager() With {.ContainerControl = Me, .View = view}
//   Dim tiles As New TileContainer() With {.Caption = "Start"}
//   view.ContentContainers.Add(tiles)
//   btnPOS = New Tile() With {.Caption = "POS", .Document = New Document() With {.Caption = "POS", .Control = New UCPOS()}}
//   tiles.Items.Add(btnPOS)          ' a Document without Control is asked for through view.QueryControl
//   view.Controller.Activate(btnPOS) : view.Controller.Back()
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars.Docking2010.Views;
using DevExpress.XtraBars.Docking2010.Views.WindowsUI;

namespace DevExpress.XtraBars.Docking2010
{
    /// <summary>Puts its View into ContainerControl (a form or panel).</summary>
    public class DocumentManager : Component, ISupportInitialize
    {
        private Control container;
        private BaseView view;
        public DocumentManager() { }
        public DocumentManager(IContainer container) { container?.Add(this); }

        public Control ContainerControl { get { return container; } set { container = value; Attach(); } }
        public Form MdiParent { get { return container as Form; } set { ContainerControl = value; } }
        public BaseView View { get { return view; } set { view?.Detach(); view = value; Attach(); } }
        public List<BaseView> ViewCollection { get; } = new List<BaseView>();

        private void Attach()
        {
            if (view == null || container == null) return;
            if (!ViewCollection.Contains(view)) ViewCollection.Add(view);
            view.AttachTo(container);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }
}

namespace DevExpress.XtraBars.Docking2010.Views
{
    public abstract class BaseView : Component, ISupportInitialize
    {
        protected BaseView() { }
        protected BaseView(IContainer container) { container?.Add(this); }
        public string Caption { get; set; }
        internal abstract void AttachTo(Control container);
        internal abstract void Detach();
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>Asks for the control of a document that has none yet (e.Control = the screen).</summary>
    public class QueryControlEventArgs : EventArgs
    {
        public QueryControlEventArgs(BaseDocument document) { Document = document; }
        public BaseDocument Document { get; }
        public Control Control { get; set; }
    }
    public delegate void QueryControlEventHandler(object sender, QueryControlEventArgs e);

    /// <summary>A screen of the view: its Control is shown when it is activated.</summary>
    public class BaseDocument : Component
    {
        public string Caption { get; set; }
        public string ControlName { get; set; }
        public string ControlTypeName { get; set; }
        public object Tag { get; set; }
        public Control Control { get; set; }
        public Image Image { get; set; }
    }
}

namespace DevExpress.XtraBars.Docking2010.Views.WindowsUI
{
    public class Document : BaseDocument
    {
        public Document() { }
        public Document(IContainer container) { container?.Add(this); }
    }

    public class DocumentCollection : List<BaseDocument> { }

    public class TileClickEventArgs : EventArgs
    {
        public TileClickEventArgs(Tile tile) { Tile = tile; }
        public Tile Tile { get; }
        public bool Handled { get; set; }
    }
    public delegate void TileClickEventHandler(object sender, TileClickEventArgs e);

    /// <summary>A tile of a TileContainer; clicking it activates its Document (Click may handle it instead).</summary>
    public class Tile : Component
    {
        private string caption; private bool visible = true, enabled = true;
        internal Action changed;
        public event TileClickEventHandler Click;

        public Tile() { }
        public Tile(IContainer container) { container?.Add(this); }
        public Tile(string caption, Control control) { Caption = caption; Document = new Document { Caption = caption, Control = control }; }

        public string Name { get; set; }
        public string Caption { get { return caption ?? Document?.Caption; } set { caption = value; changed?.Invoke(); } }
        public BaseDocument Document { get; set; }
        public object Tag { get; set; }
        public Image Image { get; set; }
        public Color BackColor { get; set; } = Color.SteelBlue;
        public bool Visible { get { return visible; } set { visible = value; changed?.Invoke(); } }
        public bool Enabled { get { return enabled; } set { enabled = value; changed?.Invoke(); } }

        internal bool RaiseClick() { var e = new TileClickEventArgs(this); Click?.Invoke(this, e); return e.Handled; }
    }

    public class TileCollection : List<Tile>
    {
        internal Action changed;
        public new void Add(Tile t) { base.Add(t); changed?.Invoke(); }
        public void AddRange(Tile[] tiles) { base.AddRange(tiles); changed?.Invoke(); }
        public new bool Remove(Tile t) { bool r = base.Remove(t); changed?.Invoke(); return r; }
    }

    public interface IContentContainer { string Caption { get; set; } }

    /// <summary>The tiles shown on the view's start screen.</summary>
    public class TileContainer : Component, IContentContainer, ISupportInitialize
    {
        public TileContainer() { Items.changed = () => Changed?.Invoke(this, EventArgs.Empty); }
        public TileContainer(IContainer container) : this() { container?.Add(this); }
        public void BeginInit() { }
        public void EndInit() { }
        public string Name { get; set; }
        public string Caption { get; set; }
        public TileCollection Items { get; } = new TileCollection();
        internal event EventHandler Changed;
    }

    public class ContentContainerCollection : List<IContentContainer>
    {
        internal Action changed;
        public new void Add(IContentContainer c) { base.Add(c); changed?.Invoke(); }
        public void AddRange(IContentContainer[] items) { base.AddRange(items); changed?.Invoke(); }
    }

    public class DocumentEventArgs : EventArgs
    {
        public DocumentEventArgs(BaseDocument document) { Document = document; }
        public BaseDocument Document { get; }
    }
    public delegate void DocumentEventHandler(object sender, DocumentEventArgs e);

    /// <summary>Moves between the tiles and the screens.</summary>
    public class WindowsUIViewController
    {
        private readonly WindowsUIView view;
        internal WindowsUIViewController(WindowsUIView view) { this.view = view; }

        /// <summary>Shows a screen: a Tile's document, a Document, or (for a TileContainer) the tiles.</summary>
        public bool Activate(object target)
        {
            if (target is Tile t) { if (!t.Enabled || t.Document == null) return false; return view.ShowDocument(t.Document); }
            if (target is BaseDocument d) return view.ShowDocument(d);
            if (target is IContentContainer c) { view.ShowTiles(c as TileContainer); return true; }
            return false;
        }

        /// <summary>Returns to the tiles.</summary>
        public bool Back() { view.ShowTiles(null); return true; }
        /// <summary>
        /// Home does just what Back does here and shows the tiles of the last activated
        /// TileContainer, whereas the DevExpress Home goes to the view's root container.
        /// </summary>
        public bool Home() { return Back(); }
    }

    /// <summary>A tile start screen and full-size screens, shown in the DocumentManager's container.</summary>
    public class WindowsUIView : BaseView
    {
        private Control host;
        private readonly Panel tilesPanel = new Panel { Dock = DockStyle.Fill };
        private readonly Panel backBar = new Panel { Dock = DockStyle.Top, Height = 34, Visible = false };
        private readonly Button backButton = new Button { Text = "\u2190", Dock = DockStyle.Left, Width = 44, FlatStyle = FlatStyle.Flat, Font = new Font(FontFamily.GenericSansSerif, 14f) };
        private readonly Label backCaption = new Label { Dock = DockStyle.Fill, Font = new Font(FontFamily.GenericSansSerif, 13f), TextAlign = ContentAlignment.MiddleLeft };
        private readonly Label header = new Label { Dock = DockStyle.Top, Height = 56, Font = new Font(FontFamily.GenericSansSerif, 20f), Padding = new Padding(24, 8, 0, 0) };
        private readonly FlowLayoutPanel tilesFlow = new FlowLayoutPanel { Dock = DockStyle.Fill, AutoScroll = true, Padding = new Padding(20) };
        private TileContainer shownContainer;

        public event QueryControlEventHandler QueryControl;
        public event DocumentEventHandler DocumentActivated;
        public event EventHandler NavigatedBack;

        public WindowsUIView(IContainer container) : this() { container?.Add(this); }
        public WindowsUIView()
        {
            Controller = new WindowsUIViewController(this);
            tilesPanel.Controls.Add(tilesFlow);
            tilesPanel.Controls.Add(header);
            backBar.Controls.Add(backCaption);
            backBar.Controls.Add(backButton); // the screen's header: its caption and the back arrow to the tiles
            backButton.Click += (s, e) => Controller.Back();
            ContentContainers.changed = () => BuildTiles();
        }

        public WindowsUIViewController Controller { get; }
        public ContentContainerCollection ContentContainers { get; } = new ContentContainerCollection();
        public DocumentCollection Documents { get; } = new DocumentCollection();
        public BaseDocument ActiveDocument { get; private set; }
        public IContentContainer ActiveContentContainer { get { return ActiveDocument == null ? shownContainer : null; } }
        public Size TileSize { get; set; } = new Size(180, 120);

        internal override void AttachTo(Control container)
        {
            host = container;
            host.Controls.Add(tilesPanel);
            host.Controls.Add(backBar);
            tilesPanel.BringToFront();
            BuildTiles();
        }

        internal override void Detach() { host?.Controls.Remove(tilesPanel); host?.Controls.Remove(backBar); host = null; }

        private TileContainer StartContainer { get { return shownContainer ?? ContentContainers.OfType<TileContainer>().FirstOrDefault(); } }

        private void BuildTiles()
        {
            var container = StartContainer;
            foreach (var c in ContentContainers.OfType<TileContainer>()) { c.Changed -= ContainerChanged; c.Changed += ContainerChanged; }
            header.Text = container?.Caption ?? Caption;
            tilesFlow.SuspendLayout();
            tilesFlow.Controls.Clear();
            if (container != null)
                foreach (var tile in container.Items)
                {
                    tile.changed = () => BuildTiles();
                    if (!tile.Visible) continue;
                    var t = tile;
                    var btn = new Button
                    {
                        Text = t.Caption, Size = TileSize, Margin = new Padding(6), Enabled = t.Enabled, BackColor = t.BackColor, ForeColor = Color.White,
                        FlatStyle = FlatStyle.Flat, Font = new Font(FontFamily.GenericSansSerif, 12f), Image = t.Image, Name = t.Name, Tag = t,
                        TextAlign = ContentAlignment.BottomLeft, ImageAlign = ContentAlignment.MiddleCenter,
                    };
                    btn.Click += (s, e) => { if (!t.RaiseClick()) Controller.Activate(t); };
                    tilesFlow.Controls.Add(btn);
                }
            tilesFlow.ResumeLayout();
        }

        private void ContainerChanged(object sender, EventArgs e) { BuildTiles(); }

        internal bool ShowDocument(BaseDocument document)
        {
            if (host == null) return false;
            if (document.Control == null)
            {
                var q = new QueryControlEventArgs(document);
                QueryControl?.Invoke(this, q);
                document.Control = q.Control;
                if (document.Control == null) return false;
            }
            if (!Documents.Contains(document)) Documents.Add(document);
            if (ActiveDocument != null && ActiveDocument != document && ActiveDocument.Control != null) ActiveDocument.Control.Visible = false;
            var c = document.Control;
            c.Dock = DockStyle.Fill;
            ActiveDocument = document;
            tilesPanel.Visible = false;
            backCaption.Text = document.Caption;
            backBar.Visible = true;
            if (c.Parent != host) host.Controls.Add(c);
            c.Visible = true;
            if (ActiveDocument != document) return false; // the screen went back while it loaded
            c.BringToFront();
            c.Focus();
            DocumentActivated?.Invoke(this, new DocumentEventArgs(document));
            return true;
        }

        internal void ShowTiles(TileContainer container)
        {
            if (container != null) shownContainer = container;
            var document = ActiveDocument;
            if (document?.Control != null)
            {
                document.Control.Visible = false;
                if (document.ControlName != null)
                {
                    // A screen made by QueryControl is released, so the next visit makes (and loads) it anew.
                    var old = document.Control;
                    document.Control = null;
                    host.Controls.Remove(old);
                    if (host.IsHandleCreated) host.BeginInvoke((Action)old.Dispose);
                }
            }
            bool wasDocument = document != null;
            ActiveDocument = null;
            BuildTiles();
            backBar.Visible = false;
            tilesPanel.Visible = true;
            tilesPanel.BringToFront();
            if (wasDocument) NavigatedBack?.Invoke(this, EventArgs.Empty);
        }
    }
}
