// Stand-in for DevExpress.XtraLayout (DevExpress is not available here). The controls keep the
// places the designer gives them; a tabbed group shows the controls of its selected page only.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;
using DevExpress.Utils;

namespace DevExpress.XtraLayout
{
    public class LayoutControl : Panel, ISupportInitialize
    {
        /// <summary>
        /// Root is only stored here and the stub never reads it, whereas the real LayoutControl
        /// arranges its controls from this tree of items.
        /// </summary>
        public LayoutControlGroup Root { get; set; }
        public object OptionsCustomizationForm { get; } = new CustomizationFormOptions();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class CustomizationFormOptions { public System.Drawing.Rectangle DesignTimeCustomizationFormPositionAndSize { get; set; } }

    public class BaseLayoutItem : Component, ISupportInitialize
    {
        public string Name { get; set; }
        public string Text { get; set; }
        public bool TextVisible { get; set; } = true;
        public System.Drawing.Size TextSize { get; set; }
        public System.Drawing.Point Location { get; set; }
        public System.Drawing.Size Size { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
        internal virtual void SetVisible(bool visible) { }
    }

    public class LayoutControlItem : BaseLayoutItem
    {
        public Control Control { get; set; }
        internal override void SetVisible(bool visible) { if (Control != null) Control.Visible = visible; }
    }

    public class LayoutItemCollection : List<BaseLayoutItem>
    {
        public void AddRange(BaseLayoutItem[] items) { base.AddRange(items); }
    }

    public class LayoutControlGroup : BaseLayoutItem
    {
        public LayoutItemCollection Items { get; } = new LayoutItemCollection();
        public DefaultBoolean EnableIndentsWithoutBorders { get; set; }
        public bool GroupBordersVisible { get; set; } = true;
        internal override void SetVisible(bool visible) { foreach (var i in Items) i.SetVisible(visible); }
    }

    public class TabbedControlGroup : BaseLayoutItem
    {
        private LayoutControlGroup selected;
        public LayoutItemCollection TabPages { get; } = new LayoutItemCollection();
        public DefaultBoolean ShowTabHeader { get; set; }
        public int SelectedTabPageIndex
        {
            get { return TabPages.IndexOf(selected); }
            set { if (value >= 0 && value < TabPages.Count) SelectedTabPage = (LayoutControlGroup)TabPages[value]; }
        }
        public LayoutControlGroup SelectedTabPage
        {
            get { return selected; }
            // Switching pages here only hides and shows the pages' controls, and ShowTabHeader is
            // never read, whereas the real tabbed group draws tab headers.
            set { selected = value; foreach (var p in TabPages) p.SetVisible(p == value); }
        }
        internal override void SetVisible(bool visible) { foreach (var p in TabPages) p.SetVisible(visible && p == selected); }
    }
}

namespace DevExpress.XtraLayout
{
    public enum SizeConstraintsType { Default, SupportHorzAlignment, Custom }
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize, AlignInGroups }
}

namespace DevExpress.XtraLayout.Utils
{
    /// <summary>Spacing around a layout item (stored).</summary>
    public struct Padding
    {
        public Padding(int all) : this(all, all, all, all) { }
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left { get; set; }
        public int Right { get; set; }
        public int Top { get; set; }
        public int Bottom { get; set; }
    }
}
