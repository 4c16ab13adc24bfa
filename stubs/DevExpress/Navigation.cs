// Stand-in for DevExpress.XtraBars.Navigation (DevExpress is not available here): a
// NavigationFrame shows only its SelectedPage; an AccordionControl lists group and item
// elements as buttons (a group button folds its items), an item click raises its Click.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.XtraBars.Navigation
{
    public enum ElementStyle { Group, Item }
    public enum HeaderElementType { Image, Text, HeaderControl, ContextButtons }
    public enum ScrollBarMode { Default, Auto, Hidden, Fluent, Standard, Touch }

    public class NavigationPageBase : Panel
    {
        public NavigationPageBase() { Dock = DockStyle.Fill; }
        public string Caption { get; set; }
        public string PageText { get; set; }
        public NavigationPageAppearances Appearance { get; } = new NavigationPageAppearances();
    }

    public class NavigationPageAppearances : AppearanceObject { }

    public class NavigationPage : NavigationPageBase { }

    public class NavigationPageCollection : List<NavigationPageBase>
    {
        internal NavigationFrame Owner;
        public new void Add(NavigationPageBase page) { base.Add(page); Owner?.PageAdded(page); }
        public void AddRange(NavigationPageBase[] pages) { foreach (var p in pages) Add(p); }
    }

    public class TransitionAnimationProperties
    {
        public int FrameInterval { get; set; }
        public int FrameCount { get; set; }
    }

    public class SelectedPageChangedEventArgs : EventArgs
    {
        public SelectedPageChangedEventArgs(NavigationPageBase oldPage, NavigationPageBase page) { OldPage = oldPage; Page = page; }
        public NavigationPageBase OldPage { get; }
        public NavigationPageBase Page { get; }
    }
    public delegate void SelectedPageChangedEventHandler(object sender, SelectedPageChangedEventArgs e);

    /// <summary>Pages on top of each other; only SelectedPage is shown.</summary>
    public class NavigationFrame : Panel, ISupportInitialize
    {
        private NavigationPageBase selected;
        public event SelectedPageChangedEventHandler SelectedPageChanged;

        public NavigationFrame()
        {
            Pages = new NavigationPageCollection { Owner = this };
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }

        public NavigationPageCollection Pages { get; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        /// <summary>
        /// AllowTransitionAnimation and TransitionAnimationProperties are stored but never read, so
        /// this stub switches pages at once, whereas the real NavigationFrame can animate the
        /// change.
        /// </summary>
        public DefaultBoolean AllowTransitionAnimation { get; set; }
        public TransitionAnimationProperties TransitionAnimationProperties { get; } = new TransitionAnimationProperties();

        internal void PageAdded(NavigationPageBase page)
        {
            if (page.Parent != this) Controls.Add(page);
            page.Dock = DockStyle.Fill;
            page.Visible = selected == null ? Pages.Count == 1 : page == selected;
            if (selected == null) selected = page;
        }

        public NavigationPageBase SelectedPage
        {
            get { return selected; }
            set
            {
                if (value != null && !Pages.Contains(value)) Pages.Add(value);
                var old = selected;
                selected = value;
                foreach (var p in Pages) p.Visible = p == value;
                value?.BringToFront();
                if (old != value) SelectedPageChanged?.Invoke(this, new SelectedPageChangedEventArgs(old, value));
            }
        }

        public int SelectedPageIndex
        {
            get { return Pages.IndexOf(selected); }
            set { if (value >= 0 && value < Pages.Count) SelectedPage = Pages[value]; }
        }

        public void SelectNextPage() { SelectedPageIndex = SelectedPageIndex + 1; }
        public void SelectPrevPage() { SelectedPageIndex = SelectedPageIndex - 1; }
        public void BeginInit() { }
        public void EndInit() { SelectedPage = selected ?? Pages.FirstOrDefault(); }
    }

    public class HeaderElementInfo
    {
        public HeaderElementInfo(HeaderElementType type) { Type = type; }
        public HeaderElementType Type { get; }
    }

    public class HeaderElementInfoCollection : List<HeaderElementInfo>
    {
        public void AddRange(HeaderElementInfo[] items) { base.AddRange(items); }
    }

    public class AccordionControlElementCollection : List<AccordionControlElement>
    {
        internal Action changed;
        public new void Add(AccordionControlElement e) { base.Add(e); changed?.Invoke(); }
        public void AddRange(AccordionControlElement[] items) { base.AddRange(items); changed?.Invoke(); }
    }

    public class AccordionControlElement : Component
    {
        private bool expanded, visible = true;
        private string text;
        internal Action changed;
        public event EventHandler Click;

        public AccordionControlElement() { Elements.changed = () => changed?.Invoke(); }
        public AccordionControlElement(ElementStyle style) : this() { Style = style; }

        public string Name { get; set; }
        public object Tag { get; set; }
        public ElementStyle Style { get; set; }
        public string Text { get { return text; } set { text = value; changed?.Invoke(); } }
        public bool Expanded { get { return expanded; } set { expanded = value; changed?.Invoke(); } }
        public bool Visible { get { return visible; } set { visible = value; changed?.Invoke(); } }
        /// <summary>
        /// Setting Enabled does not rebuild the buttons, unlike Text, Expanded and Visible, so a
        /// change shows only after the next rebuild; the real AccordionControl updates the element
        /// at once.
        /// </summary>
        public bool Enabled { get; set; } = true;
        public AccordionControlElementCollection Elements { get; } = new AccordionControlElementCollection();
        /// <summary>
        /// HeaderTemplate is stored but never read, and every button puts its image before its
        /// text.
        /// </summary>
        public HeaderElementInfoCollection HeaderTemplate { get; } = new HeaderElementInfoCollection();
        public BarItemImageOptions ImageOptions { get; } = new BarItemImageOptions();

        internal void RaiseClick() { Click?.Invoke(this, EventArgs.Empty); }
    }

    public class AccordionAppearances
    {
        public AppearanceObject AccordionControl { get; } = new AppearanceObject();
        public StateAppearances Group { get; } = new StateAppearances();
        public StateAppearances Item { get; } = new StateAppearances();
    }

    public class AccordionElementClickEventArgs : EventArgs
    {
        public AccordionElementClickEventArgs(AccordionControlElement element) { Element = element; }
        public AccordionControlElement Element { get; }
        public bool Handled { get; set; }
    }
    public delegate void ElementClickEventHandler(object sender, AccordionElementClickEventArgs e);

    /// <summary>A vertical list: a button per group (folds its items) and per item (raises Click).</summary>
    public class AccordionControl : Panel, ISupportInitialize
    {
        private readonly FlowLayoutPanel list = new FlowLayoutPanel { Dock = DockStyle.Fill, FlowDirection = FlowDirection.TopDown, WrapContents = false, AutoScroll = true };
        private bool initializing;
        public event ElementClickEventHandler ElementClick;

        public AccordionControl()
        {
            Controls.Add(list);
            Elements.changed = Rebuild;
            list.Resize += (s, e) => { foreach (Control c in list.Controls) c.Width = list.ClientSize.Width - 6; };
        }

        public AccordionControlElementCollection Elements { get; }  = new AccordionControlElementCollection();
        public AccordionAppearances Appearance { get; } = new AccordionAppearances();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public bool ExpandGroupOnHeaderClick { get; set; } = true;
        public bool ExpandItemOnHeaderClick { get; set; } = true;
        /// <summary>
        /// ShowGroupExpandButtons, ShowItemExpandButtons and ScrollBarMode are stored but never
        /// read; the stub marks a group with a "+" or "-" prefix in its button text instead of
        /// drawing the expand buttons the real AccordionControl shows.
        /// </summary>
        public bool ShowGroupExpandButtons { get; set; } = true;
        public bool ShowItemExpandButtons { get; set; } = true;
        public ScrollBarMode ScrollBarMode { get; set; }
        public AccordionControlElement SelectedElement { get; set; }

        public void BeginInit() { initializing = true; }
        public void EndInit() { initializing = false; Rebuild(); }

        private void Rebuild()
        {
            if (initializing) return;
            list.SuspendLayout();
            list.Controls.Clear();
            if (Appearance.AccordionControl.BackColor != Color.Empty) list.BackColor = Appearance.AccordionControl.BackColor;
            foreach (var e in Elements) Add(e, 0);
            list.ResumeLayout();
        }

        private void Add(AccordionControlElement element, int depth)
        {
            element.changed = Rebuild;
            if (!element.Visible) return;
            var a = element.Style == ElementStyle.Group ? Appearance.Group.Normal : Appearance.Item.Normal;
            var btn = new Button
            {
                Text = (element.Style == ElementStyle.Group ? (element.Expanded ? "- " : "+ ") : "") + element.Text,
                TextAlign = ContentAlignment.MiddleLeft, FlatStyle = FlatStyle.Flat, Height = element.Style == ElementStyle.Group ? 32 : 28,
                Width = Math.Max(60, list.ClientSize.Width - 6), Margin = new Padding(depth * 12, 1, 0, 1), Enabled = element.Enabled, Image = element.ImageOptions.Image,
                ImageAlign = ContentAlignment.MiddleLeft, TextImageRelation = TextImageRelation.ImageBeforeText,
            };
            btn.FlatAppearance.BorderSize = 0;
            if (a.Font != null) btn.Font = a.Font;
            if (a.ForeColor != Color.Empty) btn.ForeColor = a.ForeColor;
            if (a.BackColor != Color.Empty) btn.BackColor = a.BackColor;
            btn.Click += (s, ev) =>
            {
                SelectedElement = element;
                var args = new AccordionElementClickEventArgs(element);
                ElementClick?.Invoke(this, args);
                if (args.Handled) return;
                element.RaiseClick();
                if (element.Elements.Count > 0 && (element.Style == ElementStyle.Group ? ExpandGroupOnHeaderClick : ExpandItemOnHeaderClick)) element.Expanded = !element.Expanded;
            };
            list.Controls.Add(btn);
            if (element.Expanded) foreach (var child in element.Elements) Add(child, depth + 1);
        }
    }
}
