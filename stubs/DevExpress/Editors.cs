// Stand-in for DevExpress.XtraEditors (DevExpress is not available here): the editors the project
// names, built on Windows Forms controls. EditValue is the value (and what data binding binds);
// looks-only properties are simply stored.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Data;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.LookAndFeel;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;

namespace DevExpress.XtraEditors.Controls
{
    public enum ButtonPredefines { Glyph, Down, Close, Right, Left, Up, Ellipsis, Plus, Minus, Redo, Undo, Delete, Search, Clear, Separator, Combo, DropDown, OK }
    public enum BorderStyles { Default, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003, NoBorder }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
    public enum CameraMenuItemVisibility { Auto, Always, Never }
    public enum EditValueChangedFiringMode { Default, Buffered }
    public enum PictureSizeMode { Clip, Stretch, Zoom, StretchHorizontal, StretchVertical, Squeeze }
    public enum SearchMode { OnlyInPopup, AutoComplete, AutoFilter, AutoSearch }

    public class EditorButtonImageOptions { public Image Image { get; set; } }

    public class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Combo) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft,
            EditorButtonImageOptions imageOptions, KeyShortcut shortcut, SerializableAppearanceObject appearance,
            SerializableAppearanceObject appearanceHovered, SerializableAppearanceObject appearancePressed,
            SerializableAppearanceObject appearanceDisabled, string toolTip, object tag, object superTip, ToolTipAnchor toolTipAnchor)
        {
            Kind = kind; Caption = caption; Width = width; Enabled = enabled; Visible = visible; IsLeft = isLeft;
            ImageOptions = imageOptions ?? new EditorButtonImageOptions(); ToolTip = toolTip; Tag = tag;
        }
        public ButtonPredefines Kind { get; set; }
        public string Caption { get; set; }
        public int Width { get; set; } = -1;
        public bool IsLeft { get; set; }
        public string ToolTip { get; set; }
        public object Tag { get; set; }
        public bool Visible { get; set; } = true;
        public bool Enabled { get; set; } = true;
        public EditorButtonImageOptions ImageOptions { get; set; } = new EditorButtonImageOptions();
    }

    public class EditorButtonCollection : List<EditorButton>
    {
        public event EventHandler Changed;
        public new void Add(EditorButton b) { base.Add(b); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(EditorButton[] items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
        public new void Clear() { base.Clear(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    /// <summary>A column of a lookup's drop-down (stored; the drop-down shows DisplayMember).</summary>
    public class LookUpColumnInfo
    {
        public LookUpColumnInfo() { }
        public LookUpColumnInfo(string fieldName) { FieldName = fieldName; }
        public LookUpColumnInfo(string fieldName, string caption) { FieldName = fieldName; Caption = caption; }
        public LookUpColumnInfo(string fieldName, string caption, int width, FormatType formatType, string formatString, bool visible,
            HorzAlignment alignment, DevExpress.Data.ColumnSortOrder sortOrder, DefaultBoolean allowSort)
        {
            FieldName = fieldName; Caption = caption; Width = width; FormatType = formatType; FormatString = formatString;
            Visible = visible; Alignment = alignment; SortOrder = sortOrder; AllowSort = allowSort;
        }
        public string FieldName { get; set; }
        public string Caption { get; set; }
        public int Width { get; set; }
        public FormatType FormatType { get; set; }
        public string FormatString { get; set; }
        public bool Visible { get; set; } = true;
        public HorzAlignment Alignment { get; set; }
        public DevExpress.Data.ColumnSortOrder SortOrder { get; set; }
        public DefaultBoolean AllowSort { get; set; }
    }

    public class LookUpColumnInfoCollection : List<LookUpColumnInfo>
    {
        public void AddRange(LookUpColumnInfo[] items) { base.AddRange(items); }
        public LookUpColumnInfo this[string fieldName] { get { return Find(c => c.FieldName == fieldName); } }
    }

    public class RadioGroupItem
    {
        public RadioGroupItem() { }
        public RadioGroupItem(object value, string description) { Value = value; Description = description; }
        public RadioGroupItem(object value, string description, bool enabled, object tag) { Value = value; Description = description; Enabled = enabled; Tag = tag; }
        public object Value { get; set; }
        public string Description { get; set; }
        public bool Enabled { get; set; } = true;
        public object Tag { get; set; }
    }

    public class RadioGroupItemCollection : List<RadioGroupItem>
    {
        public event EventHandler Changed;
        public new void Add(RadioGroupItem i) { base.Add(i); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(RadioGroupItem[] items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class ComboBoxItemCollection : List<object>
    {
        public event EventHandler Changed;
        public new void Add(object item) { base.Add(item); Changed?.Invoke(this, EventArgs.Empty); }
        public void AddRange(object[] items) { base.AddRange(items); Changed?.Invoke(this, EventArgs.Empty); }
        public new void Clear() { base.Clear(); Changed?.Invoke(this, EventArgs.Empty); }
    }

    public class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }
    public delegate void ButtonPressedEventHandler(object sender, ButtonPressedEventArgs e);

    public class ChangingEventArgs : CancelEventArgs
    {
        public ChangingEventArgs(object oldValue, object newValue) { OldValue = oldValue; NewValue = newValue; }
        public object OldValue { get; }
        public object NewValue { get; set; }
    }
    public delegate void ChangingEventHandler(object sender, ChangingEventArgs e);
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom }

    public class MaskProperties
    {
        public string EditMask { get; set; } = "";
        public MaskType MaskType { get; set; }
        public bool UseMaskAsDisplayFormat { get; set; }
    }
}

namespace DevExpress.XtraEditors.Repository
{
    using DevExpress.XtraEditors.Mask;

    /// <summary>An editor's settings; also used alone as a grid column's editor (ColumnEdit).</summary>
    public class RepositoryItem : Component, ISupportInitialize
    {
        private bool readOnly;
        /// <summary>Raised when a setting that the editor shows changes (ReadOnly, data source, items...).</summary>
        public event EventHandler PropertiesChanged;
        protected void OnPropertiesChanged() { PropertiesChanged?.Invoke(this, EventArgs.Empty); }

        public string Name { get; set; }
        public object Tag { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceFocused { get; } = new AppearanceObject();
        public AppearanceObject AppearanceReadOnly { get; } = new AppearanceObject();
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public FormatInfo EditFormat { get; } = new FormatInfo();
        public BorderStyles BorderStyle { get; set; }
        public bool AutoHeight { get; set; } = true;
        public bool AllowFocused { get; set; } = true;
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; OnPropertiesChanged(); } }
        /// <summary>
        /// NullText starts empty for every editor here, lookups included, and a lookup whose value
        /// is null shows an empty box; in DevExpress a lookup's NullText defaults to a placeholder
        /// text that is shown for a null value.
        /// </summary>
        public string NullText { get; set; } = "";
        public EditValueChangedFiringMode EditValueChangedFiringMode { get; set; }
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>The text shown for a value (DisplayFormat applied).</summary>
        public virtual string GetDisplayText(object value) { return DisplayFormat.GetDisplayText(value); }
    }

    public class RepositoryItemCollection : List<RepositoryItem>
    {
        public void AddRange(RepositoryItem[] items) { base.AddRange(items); }
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        public char PasswordChar { get; set; }
        public bool UseSystemPasswordChar { get; set; }
        public int MaxLength { get; set; }
        public MaskProperties Mask { get; } = new MaskProperties();
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public ScrollBars ScrollBars { get; set; } = ScrollBars.Vertical;
        public bool WordWrap { get; set; } = true;
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        public EditorButtonCollection Buttons { get; } = new EditorButtonCollection();
        public TextEditStyles TextEditStyle { get; set; }
        public BorderStyles ButtonsStyle { get; set; }
    }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        public bool PopupSizeable { get; set; } = true;
        public int DropDownRows { get; set; } = 7;
        public bool ShowPopupCloseButton { get; set; } = true;
    }

    public class RepositoryItemComboBox : RepositoryItemPopupBase
    {
        public ComboBoxItemCollection Items { get; } = new ComboBoxItemCollection();
        public bool AutoComplete { get; set; } = true;
    }

    public class RepositoryItemSpinEdit : RepositoryItemButtonEdit
    {
        public bool IsFloatValue { get; set; } = true;
        public decimal MinValue { get; set; }
        public decimal MaxValue { get; set; }
        public decimal Increment { get; set; } = 1;
    }

    public class RepositoryItemCalcEdit : RepositoryItemPopupBase { }

    public class RepositoryItemDateEdit : RepositoryItemPopupBase
    {
        public RepositoryItemButtonEdit CalendarTimeProperties { get; } = new RepositoryItemButtonEdit();
        public DefaultBoolean ShowOk { get; set; }
        public DefaultBoolean AllowNullInput { get; set; }
    }

    public class RepositoryItemColorEdit : RepositoryItemPopupBase
    {
        public bool StoreColorAsInteger { get; set; }
    }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        private string caption = "";
        public string Caption { get { return caption; } set { caption = value; OnPropertiesChanged(); } }
        public override string GetDisplayText(object value) { return value is bool b ? (b ? "Checked" : "Unchecked") : base.GetDisplayText(value); }
    }

    public class RepositoryItemPictureEdit : RepositoryItem
    {
        public PictureSizeMode SizeMode { get; set; }
        public CameraMenuItemVisibility ShowCameraMenuItem { get; set; }
    }

    public class RepositoryItemRadioGroup : RepositoryItem
    {
        public RadioGroupItemCollection Items { get; } = new RadioGroupItemCollection();
        public int Columns { get; set; }
    }

    public class RepositoryItemProgressBar : RepositoryItem { }

    public class RepositoryItemZoomTrackBar : RepositoryItem
    {
        public int Maximum { get; set; } = 10;
        public int Minimum { get; set; }
        public VertAlignment Alignment { get; set; }
    }

    public class RepositoryItemSearchControl : RepositoryItemButtonEdit { }

    /// <summary>Base of the list-bound editors: value/text pairs read from DataSource.</summary>
    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        private object dataSource; private string displayMember = "", valueMember = "";
        public object DataSource { get { return dataSource; } set { dataSource = value; OnPropertiesChanged(); } }
        public string DisplayMember { get { return displayMember; } set { displayMember = value ?? ""; OnPropertiesChanged(); } }
        public string ValueMember { get { return valueMember; } set { valueMember = value ?? ""; OnPropertiesChanged(); } }
        public PopupFilterMode PopupFilterMode { get; set; }
        public SearchMode SearchMode { get; set; }
        public bool ShowFooter { get; set; } = true;
        public bool ShowHeader { get; set; } = true;

        /// <summary>The rows of DataSource as (value, text, row); a dictionary gives Key/Value.</summary>
        public List<ListEntry> GetEntries()
        {
            var result = new List<ListEntry>();
            if (dataSource is IDictionary dict)
            {
                foreach (DictionaryEntry e in dict) result.Add(new ListEntry(e.Key, Convert.ToString(e.Value), e));
                return result;
            }
            IList list = ListHelper.GetList(dataSource);
            if (list == null) return result;
            var props = ListHelper.GetItemProperties(list);
            foreach (var row in list)
            {
                if (row is DictionaryEntry de) { result.Add(new ListEntry(de.Key, Convert.ToString(de.Value), row)); continue; }
                var kvType = row?.GetType();
                if (kvType != null && kvType.IsGenericType && kvType.GetGenericTypeDefinition() == typeof(KeyValuePair<,>) && valueMember == "" )
                {
                    result.Add(new ListEntry(kvType.GetProperty("Key").GetValue(row), Convert.ToString(kvType.GetProperty("Value").GetValue(row)), row));
                    continue;
                }
                object value = ListHelper.GetValue(row, valueMember, props);
                object text = displayMember == "" ? row : ListHelper.GetValue(row, displayMember, props);
                result.Add(new ListEntry(value is DBNull ? null : value, text == null || text is DBNull ? "" : Convert.ToString(text), row));
            }
            return result;
        }

        public ListEntry FindEntry(object value)
        {
            if (value == null || value is DBNull) return null;
            return GetEntries().FirstOrDefault(e => ListHelper.ValuesEqual(e.Value, value));
        }

        public override string GetDisplayText(object value)
        {
            var e = FindEntry(value);
            return e != null ? e.Text : (value == null || value is DBNull ? NullText : "");
        }

        /// <summary>The value of a field of the row whose ValueMember is the given value.</summary>
        public object GetDataSourceValue(string fieldName, object keyValue)
        {
            var e = FindEntry(keyValue);
            return e == null ? null : ListHelper.GetValue(e.Row, fieldName, null);
        }
    }

    public class ListEntry
    {
        public ListEntry(object value, string text, object row) { Value = value; Text = text; Row = row; }
        public object Value { get; }
        public string Text { get; }
        public object Row { get; }
        public override string ToString() { return Text; }
    }

    public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase
    {
        public LookUpColumnInfoCollection Columns { get; } = new LookUpColumnInfoCollection();
    }

    public class RepositoryItemGridLookUpEdit : RepositoryItemLookUpEditBase
    {
        public DevExpress.XtraGrid.Views.Grid.GridView PopupView { get; set; }
    }

    public class RepositoryItemSearchLookUpEdit : RepositoryItemGridLookUpEdit { }

    /// <summary>The checked items of a CheckedComboBoxEdit; ToString joins their values with ", ".</summary>
    public class CheckedItemCollection : List<object>
    {
        /// <summary>
        /// The values are always joined with a comma and a space, whatever SeparatorChar is set to;
        /// DevExpress joins the checked values with SeparatorChar followed by a space.
        /// </summary>
        public override string ToString() { return string.Join(", ", this.Select(v => Convert.ToString(v))); }
    }

    public class RepositoryItemCheckedComboBoxEdit : RepositoryItemLookUpEditBase
    {
        internal Func<CheckedItemCollection> checkedItems = () => new CheckedItemCollection();
        public char SeparatorChar { get; set; } = ',';
        public CheckedItemCollection GetCheckedItems() { return checkedItems(); }
    }

    public class ClearButton : EditorButton { public ClearButton() : base(ButtonPredefines.Clear) { } }
    public class SearchButton : EditorButton { public SearchButton() : base(ButtonPredefines.Search) { } }

    /// <summary>Reading rows of List(Of T), DataTable, DataView, BindingSource and the like.</summary>
    public static class ListHelper
    {
        public static IList GetList(object source)
        {
            if (source == null) return null;
            if (source is IListSource ls) return ls.GetList();
            if (source is IList l) return l;
            if (source is IEnumerable en && !(source is string)) return en.Cast<object>().ToList();
            return null;
        }

        public static PropertyDescriptorCollection GetItemProperties(IList list)
        {
            if (list is ITypedList tl) return tl.GetItemProperties(null);
            if (list.Count > 0 && list[0] != null) return TypeDescriptor.GetProperties(list[0]);
            var t = list.GetType();
            var elem = t.IsGenericType ? t.GetGenericArguments()[0] : null;
            return elem != null ? TypeDescriptor.GetProperties(elem) : new PropertyDescriptorCollection(null);
        }

        public static object GetValue(object row, string field, PropertyDescriptorCollection props)
        {
            if (row == null || string.IsNullOrEmpty(field)) return row;
            if (row is DataRowView drv) return drv.Row.Table.Columns.Contains(field) ? drv[field] : null;
            if (row is DataRow dr) return dr.Table.Columns.Contains(field) ? dr[field] : null;
            var p = (props ?? TypeDescriptor.GetProperties(row)).Find(field, true) ?? TypeDescriptor.GetProperties(row).Find(field, true);
            return p?.GetValue(row);
        }

        public static bool ValuesEqual(object a, object b)
        {
            if (a is DBNull) a = null; if (b is DBNull) b = null;
            if (a == null || b == null) return a == null && b == null;
            if (a.Equals(b)) return true;
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a) == Convert.ToDecimal(b);
            return string.Equals(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture), StringComparison.OrdinalIgnoreCase);
        }

        static bool IsNumber(object o) { return o is int || o is long || o is short || o is byte || o is decimal || o is double || o is float; }
    }
}

namespace DevExpress.XtraEditors
{
    public enum LabelAutoSizeMode { Default, None, Horizontal, Vertical }
    public enum ImageLocation { Default, TopCenter, TopLeft, TopRight, MiddleCenter, MiddleLeft, MiddleRight, BottomCenter, BottomLeft, BottomRight }
    public enum FormBorderEffect { Default, None, Shadow, Glow }
    public enum Alignment { Default, Near, Center, Far }
    public enum PopupFilterMode { Default, StartsWith, Contains }
    public enum SplitFixedPanel { None, Panel1, Panel2 }
    public enum NavigatorButtonsTextLocation { None, Center, Begin, End }
    public enum TileItemContentAlignment { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight, Manual }
    public enum TileItemContentAnimationType { Default, Fade, SegmentedFade, RandomSegmentedFade, ScrollTop, ScrollLeft, ScrollRight, ScrollDown, PushTop, PushLeft, PushRight, PushDown }
    public enum TileItemSize { Default, Small, Medium, Wide, Large }
    public enum TileControlScrollMode { Default, None, ScrollBar, ScrollButtons, Touch }
    public enum FormatCondition { None, Equal, NotEqual, Between, NotBetween, Less, Greater, GreaterOrEqual, LessOrEqual, Expression }

    public class XtraForm : Form
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public FormBorderEffect FormBorderEffect { get; set; }
    }

    public class XtraUserControl : UserControl
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }

    public class XtraScrollableControl : Panel
    {
        public XtraScrollableControl() { AutoScroll = true; Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }

    public class LabelControl : Label
    {
        private LabelAutoSizeMode autoSizeMode;
        public LabelControl()
        {
            AutoSize = true;
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
        }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public new BorderStyles BorderStyle { get; set; }
        public LabelAutoSizeMode AutoSizeMode
        {
            get { return autoSizeMode; }
            // Vertical switches AutoSize off, so the label keeps its set size and does not grow
            // downward to fit wrapped text, as a DevExpress label in Vertical mode does.
            set { autoSizeMode = value; AutoSize = value == LabelAutoSizeMode.Default || value == LabelAutoSizeMode.Horizontal; }
        }
        protected override void OnPaint(PaintEventArgs e)
        {
            var t = Appearance.TextOptions;
            int h = t.HAlignment == HorzAlignment.Center ? 1 : t.HAlignment == HorzAlignment.Far ? 2 : 0;
            int v = t.VAlignment == VertAlignment.Center ? 1 : t.VAlignment == VertAlignment.Bottom ? 2 : 0;
            TextAlign = (ContentAlignment)(1 << (v * 4 + h));
            base.OnPaint(e);
        }
    }

    public class GroupControl : GroupBox, ISupportInitialize
    {
        public GroupControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceCaption { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public new BorderStyles BorderStyle { get; set; }
        private bool showCaption = true;
        /// <summary>False leaves out the caption and frame, and their room.</summary>
        public bool ShowCaption { get { return showCaption; } set { showCaption = value; PerformLayout(); Invalidate(); } }
        public override Rectangle DisplayRectangle { get { return showCaption ? base.DisplayRectangle : new Rectangle(Point.Empty, ClientSize); } }
        /// <summary>
        /// DevExpress, by contrast, keeps drawing the group's border when ShowCaption is false and
        /// drops only the caption bar.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e) { if (showCaption) base.OnPaint(e); }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class PanelControl : Panel, ISupportInitialize
    {
        public PanelControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public new BorderStyles BorderStyle { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SidePanel : PanelControl { }

    /// <summary>A line across the control.</summary>
    public class SeparatorControl : Control, ISupportInitialize
    {
        public Alignment LineAlignment { get; set; }
        public Orientation LineOrientation { get; set; } = Orientation.Horizontal;
        public int LineThickness { get; set; } = 1;
        public Color LineColor { get; set; } = Color.Gray;
        public void BeginInit() { }
        public void EndInit() { }
        /// <summary>
        /// LineAlignment is not read, so the line is always drawn through the middle of the
        /// control, while DevExpress puts it at the near, centre or far side as LineAlignment says.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            using (var pen = new Pen(LineColor, Math.Max(1, LineThickness)))
            {
                if (LineOrientation == Orientation.Horizontal) e.Graphics.DrawLine(pen, 0, Height / 2, Width, Height / 2);
                else e.Graphics.DrawLine(pen, Width / 2, 0, Width / 2, Height);
            }
        }
    }

    public class SplitGroupPanel : Panel
    {
        internal SplitterPanel Host;
        public int MinSize { get { return Host == null ? 0 : (Host.Parent as SplitContainer)?.Panel1 == Host ? ((SplitContainer)Host.Parent).Panel1MinSize : ((SplitContainer)Host.Parent).Panel2MinSize; } set { var sc = Host?.Parent as SplitContainer; if (sc == null) return; if (sc.Panel1 == Host) sc.Panel1MinSize = value; else sc.Panel2MinSize = value; } }
    }

    /// <summary>Two panels with a splitter between them; SplitterPosition is the size of Panel2 when
    /// that panel is the fixed one, else of Panel1.</summary>
    public class SplitContainerControl : Panel, ISupportInitialize
    {
        private readonly SplitContainer split = new SplitContainer { Dock = DockStyle.Fill };
        private int position = -1;
        public SplitContainerControl()
        {
            Panel1 = new SplitGroupPanel { Dock = DockStyle.Fill, Host = split.Panel1 };
            Panel2 = new SplitGroupPanel { Dock = DockStyle.Fill, Host = split.Panel2 };
            split.Panel1.Controls.Add(Panel1);
            split.Panel2.Controls.Add(Panel2);
            Controls.Add(split);
            split.SizeChanged += (s, e) => { if (position >= 0) ApplyPosition(); };
            split.SplitterMoved += (s, e) => { if (position >= 0) position = SplitterPosition; };
        }
        public SplitGroupPanel Panel1 { get; }
        public SplitGroupPanel Panel2 { get; }
        public bool Horizontal { get { return split.Orientation == Orientation.Vertical; } set { split.Orientation = value ? Orientation.Vertical : Orientation.Horizontal; } }
        public SplitFixedPanel FixedPanel { get { return (SplitFixedPanel)(int)split.FixedPanel; } set { split.FixedPanel = (FixedPanel)(int)value; } }
        private int Length { get { return (Horizontal ? split.Width : split.Height) - split.SplitterWidth; } }
        public int SplitterPosition
        {
            get { return FixedPanel == SplitFixedPanel.Panel2 ? Length - split.SplitterDistance : split.SplitterDistance; }
            set { position = value; ApplyPosition(); }
        }
        private void ApplyPosition()
        {
            int distance = FixedPanel == SplitFixedPanel.Panel2 ? Length - position : position;
            try { if (distance > 0 && distance != split.SplitterDistance) split.SplitterDistance = distance; } catch (Exception) { }
        }
        // The panels take their size at once (the designer places anchored controls in them before its layout runs).
        protected override void OnSizeChanged(EventArgs e) { base.OnSizeChanged(e); split.Size = ClientSize; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SimpleButtonImageOptions
    {
        internal Action<Image> changed;
        private Image image;
        public Image Image { get { return image; } set { image = value; changed?.Invoke(value); } }
        public DefaultBoolean AllowGlyphSkinning { get; set; }
        public ImageLocation Location { get; set; }
    }

    public class SimpleButton : Button
    {
        public SimpleButton()
        {
            Appearance.Changed += (s, e) => Appearance.ApplyTo(this);
            // ImageOptions.Location is not read: an image always sits before the text, whereas
            // DevExpress places it where Location says, for example above the text or to its
            // right.
            ImageOptions.changed = img => { Image = img; if (img != null) TextImageRelation = TextImageRelation.ImageBeforeText; };
        }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public AppearanceObject AppearanceHovered { get; } = new AppearanceObject();
        public AppearanceObject AppearancePressed { get; } = new AppearanceObject();
        public SimpleButtonImageOptions ImageOptions { get; } = new SimpleButtonImageOptions();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public BorderStyles ButtonStyle { get; set; }
    }

    /// <summary>A list; ItemCount, GetItemText(index), SelectedValue through DataSource/ValueMember.</summary>
    public class ListBoxControl : ListBox, ISupportInitialize
    {
        public ListBoxControl() { Appearance.Changed += (s, e) => Appearance.ApplyTo(this); }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public int ItemCount { get { return Items.Count; } }
        public string GetItemText(int index) { return index >= 0 && index < Items.Count ? GetItemText(Items[index]) : ""; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A tile of a tile control (designer only here).</summary>
    public class TileItem : Component
    {
        public string Name { get; set; }
        public int Id { get; set; }
        public string Text { get; set; }
        public TileItemSize ItemSize { get; set; }
        public StateAppearances AppearanceItem { get; } = new StateAppearances();
        public List<TileItemElement> Elements { get; } = new List<TileItemElement>();
        public List<TileItemFrame> Frames { get; } = new List<TileItemFrame>();
    }

    public class TileItemElement
    {
        public StateAppearances Appearance { get; } = new StateAppearances();
        public Image Image { get; set; }
        public int MaxWidth { get; set; }
        public string Text { get; set; }
        public TileItemContentAlignment TextAlignment { get; set; }
        public Point TextLocation { get; set; }
    }

    public class TileItemFrame
    {
        public TileItemContentAnimationType Animation { get; set; }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public List<TileItemElement> Elements { get; } = new List<TileItemElement>();
        public Image Image { get; set; }
    }

    /// <summary>A conditional appearance (grid format rules): Condition with Value1/Value2, or an Expression.</summary>
    public class FormatConditionRuleBase { }
    public class FormatConditionRuleValue : FormatConditionRuleBase
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public FormatCondition Condition { get; set; }
        public string Expression { get; set; } = "";
        public string PredefinedName { get; set; }
        public object Value1 { get; set; }
        public object Value2 { get; set; }
    }
    public class FormatConditionRuleExpression : FormatConditionRuleBase
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public string Expression { get; set; } = "";
        public string PredefinedName { get; set; }
    }

    /// <summary>Base of the editors: a control holding one Windows Forms editor, with EditValue.</summary>
    public abstract class BaseEdit : Control
    {
        private object editValue;
        private bool settingValue;

        public event EventHandler EditValueChanged;
        public event ChangingEventHandler EditValueChanging;

        protected BaseEdit()
        {
            Size = new Size(100, 20);
            // An empty editor writes null to the bound field (Mono's Binding would write DBNull, which a
            // String, Guid? or Date? field refuses, and the failed validation then keeps the focus).
            DataBindings.CollectionChanged += (s, e) => { if (e.Action == CollectionChangeAction.Add && e.Element is Binding b) b.DataSourceNullValue = null; };
        }

        protected void SetInner(Control inner)
        {
            inner.Dock = DockStyle.Fill;
            Controls.Add(inner);
            inner.KeyDown += (s, e) =>
            {
                OnKeyDown(e);
                if (!e.Handled && EnterMoveNextControl && e.KeyCode == Keys.Enter && e.Modifiers == Keys.None)
                {
                    e.Handled = true; e.SuppressKeyPress = true;
                    Parent?.SelectNextControl(this, true, true, true, true);
                }
            };
            inner.KeyUp += (s, e) => OnKeyUp(e);
            inner.KeyPress += (s, e) => OnKeyPress(e);
            inner.Click += (s, e) => OnClick(e);
            inner.DoubleClick += (s, e) => OnDoubleClick(e);
            inner.MouseDown += (s, e) => OnMouseDown(e);
            inner.MouseUp += (s, e) => OnMouseUp(e);
            inner.Leave += (s, e) => { WriteBindings(); };
            inner.GotFocus += (s, e) => OnGotFocus(e);
        }

        /// <summary>Pushes EditValue to the bound data source (done when the editor is left).</summary>
        protected void WriteBindings()
        {
            foreach (Binding b in DataBindings)
                if (b.DataSourceUpdateMode != DataSourceUpdateMode.Never && b.IsBinding)
                    try { b.WriteValue(); } catch (Exception) { }
        }

        [Bindable(true)]
        public virtual object EditValue
        {
            get { return editValue; }
            set { SetEditValue(value, true); }
        }

        /// <summary>Sets the value; the editor is refreshed unless the change came from it.</summary>
        protected bool SetEditValue(object value, bool refresh)
        {
            if (settingValue) return false;
            if (value is DBNull) value = null;
            value = NormalizeValue(value);
            if (Equals(editValue, value)) { if (refresh) Refresh(value); return true; }
            var changing = new ChangingEventArgs(editValue, value);
            EditValueChanging?.Invoke(this, changing);
            if (changing.Cancel) { if (!refresh) Refresh(editValue); return false; }
            editValue = changing.NewValue;
            if (refresh) Refresh(editValue);
            IsModified = true;
            OnEditValueChanged();
            return true;
        }

        private void Refresh(object value)
        {
            settingValue = true;
            try { ShowValue(value); } finally { settingValue = false; }
        }

        /// <summary>Shows the current EditValue again (after the editor's settings changed).</summary>
        protected void RefreshValue() { Refresh(editValue); }

        protected virtual object NormalizeValue(object value) { return value; }
        protected bool IsSettingValue { get { return settingValue; } }
        protected abstract void ShowValue(object value);
        protected virtual void OnEditValueChanged() { EditValueChanged?.Invoke(this, EventArgs.Empty); }

        public bool ReadOnly { get; set; }
        public bool EnterMoveNextControl { get; set; }
        public DefaultBoolean AllowHtmlTextInToolTip { get; set; }
        public void SelectAll() { (Controls.Count > 0 ? Controls[0] as TextBoxBase : null)?.SelectAll(); }
        public new bool Focus() { return Controls.Count > 0 ? Controls[0].Focus() : base.Focus(); }
        public bool IsModified { get; set; }
        public override bool Focused { get { return ContainsFocus; } }
    }

    public class TextEdit : BaseEdit
    {
        private readonly RepositoryItemTextEdit properties;
        protected readonly TextBox textBox;

        public TextEdit() : this(new RepositoryItemTextEdit()) { }
        protected TextEdit(RepositoryItemTextEdit props, Control inner = null)
        {
            properties = props;
            textBox = inner == null ? new TextBox() : inner as TextBox;
            Control editor = inner ?? textBox;
            SetInner(editor);
            if (editor is TextBox || editor is ComboBox)
                editor.TextChanged += (s, e) => { if (!IsSettingValue) { SetEditValue(ParseText(Controls[0].Text), false); base.Text = Controls[0].Text; } };
            properties.Appearance.Changed += (s, e) => properties.Appearance.ApplyTo(Controls[0]);
            properties.PropertiesChanged += (s, e) => ApplyProperties();
        }

        public RepositoryItemTextEdit Properties { get { return properties; } }

        /// <summary>
        /// Only ReadOnly, MaxLength and the password settings reach the text box. Properties.Mask
        /// is never applied, so any text can be typed, while a DevExpress TextEdit lets through
        /// only what its mask allows.
        /// </summary>
        protected virtual void ApplyProperties()
        {
            if (textBox == null) return;
            textBox.ReadOnly = properties.ReadOnly;
            if (properties.MaxLength > 0) textBox.MaxLength = properties.MaxLength;
            if (properties.PasswordChar != '\0') textBox.PasswordChar = properties.PasswordChar;
            if (properties.UseSystemPasswordChar) textBox.UseSystemPasswordChar = true;
        }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            ApplyProperties();
        }

        protected virtual object ParseText(string text) { return text; }

        protected override void ShowValue(object value)
        {
            Controls[0].Text = FormatValue(value);
            base.Text = Controls[0].Text;
        }

        protected virtual string FormatValue(object value)
        {
            return value is IFormattable && !string.IsNullOrEmpty(properties.DisplayFormat.FormatString) ? properties.DisplayFormat.GetDisplayText(value) : Convert.ToString(value);
        }

        public override string Text
        {
            get { return Controls.Count > 0 ? Controls[0].Text : base.Text; }
            set { EditValue = value; }
        }
    }

    public class MemoEdit : TextEdit
    {
        public MemoEdit() : base(new RepositoryItemMemoEdit(), new TextBox { Multiline = true, ScrollBars = ScrollBars.Vertical, AcceptsReturn = true }) { }
        public new RepositoryItemMemoEdit Properties { get { return (RepositoryItemMemoEdit)base.Properties; } }
        public string[] Lines { get { return textBox.Lines; } set { EditValue = string.Join(Environment.NewLine, value); } }
    }

    /// <summary>An editor with buttons (Properties.Buttons) at its right; a click raises ButtonClick.</summary>
    public class ButtonEdit : TextEdit
    {
        public event ButtonPressedEventHandler ButtonClick;
        private readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Right, AutoSize = true, AutoSizeMode = AutoSizeMode.GrowAndShrink, WrapContents = false, Margin = Padding.Empty, Padding = Padding.Empty };

        /// <summary>
        /// A ButtonEdit made here starts with no buttons and shows one only after
        /// Properties.Buttons gets one; a new DevExpress ButtonEdit already has a single ellipsis
        /// button.
        /// </summary>
        public ButtonEdit() : this(new RepositoryItemButtonEdit()) { }
        protected ButtonEdit(RepositoryItemButtonEdit props, Control inner = null) : base(props, inner)
        {
            Controls.Add(strip);
            props.Buttons.Changed += (s, e) => BuildButtons();
        }
        public new RepositoryItemButtonEdit Properties { get { return (RepositoryItemButtonEdit)base.Properties; } }

        /// <summary>True where the inner Windows Forms control has its own drop-down arrow.</summary>
        protected virtual bool HasOwnDropDown { get { return false; } }

        private static bool IsPopupKind(ButtonPredefines k) { return k == ButtonPredefines.Combo || k == ButtonPredefines.DropDown; }

        /// <summary>
        /// TextEditStyle and ButtonsStyle are not read, so the text box stays editable whatever
        /// TextEditStyle says, while DevExpress blocks typing for DisableTextEditor and hides the
        /// text box for HideTextEditor.
        /// </summary>
        private void BuildButtons()
        {
            strip.Controls.Clear();
            foreach (var b in Properties.Buttons)
            {
                if (!b.Visible || (HasOwnDropDown && IsPopupKind(b.Kind))) continue;
                var button = b;
                var btn = new Button { Text = Glyph(b), Width = 22, Height = Math.Max(18, Height - 2), Margin = Padding.Empty, Enabled = b.Enabled, TabStop = false, FlatStyle = FlatStyle.Flat, Image = b.ImageOptions?.Image };
                if (!string.IsNullOrEmpty(b.Caption)) btn.Width = Math.Max(22, TextRenderer.MeasureText(b.Caption, Font).Width + 8);
                btn.Click += (s, e) => { if (IsPopupKind(button.Kind)) ShowPopup(); else PerformButtonClick(button); };
                strip.Controls.Add(btn);
            }
        }

        private static string Glyph(EditorButton b)
        {
            if (!string.IsNullOrEmpty(b.Caption)) return b.Caption;
            switch (b.Kind)
            {
                case ButtonPredefines.Delete: case ButtonPredefines.Close: case ButtonPredefines.Clear: return "x";
                case ButtonPredefines.Plus: return "+";
                case ButtonPredefines.Minus: return "-";
                case ButtonPredefines.Ellipsis: return "...";
                case ButtonPredefines.Right: return ">";
                case ButtonPredefines.Left: return "<";
                case ButtonPredefines.Up: return "^";
                case ButtonPredefines.Down: case ButtonPredefines.Combo: case ButtonPredefines.DropDown: return "v";
                case ButtonPredefines.Search: return "?";
                case ButtonPredefines.OK: return "OK";
                default: return "";
            }
        }

        /// <summary>Opens the editor's drop-down (for editors that have one).</summary>
        public virtual void ShowPopup() { }

        public void PerformButtonClick(EditorButton button) { ButtonClick?.Invoke(this, new ButtonPressedEventArgs(button)); }
    }

    /// <summary>A text box with a drop-down list of Properties.Items; QueryPopUp comes before it opens.</summary>
    public class ComboBoxEdit : ButtonEdit
    {
        public event CancelEventHandler QueryPopUp;
        private readonly ComboBox combo;

        public ComboBoxEdit() : this(new ComboBox { DropDownStyle = ComboBoxStyle.DropDown }) { }
        private ComboBoxEdit(ComboBox combo) : base(new RepositoryItemComboBox(), combo)
        {
            this.combo = combo;
            Properties.Items.Changed += (s, e) => { combo.Items.Clear(); combo.Items.AddRange(Properties.Items.ToArray()); };
            combo.DropDown += (s, e) => QueryPopUp?.Invoke(this, new CancelEventArgs());
            combo.SelectedIndexChanged += (s, e) => { if (combo.SelectedIndex >= 0 && !IsSettingValue) SetEditValue(combo.SelectedItem, false); };
        }

        protected override bool HasOwnDropDown { get { return true; } }
        public override void ShowPopup() { combo.DroppedDown = true; }
        public new RepositoryItemComboBox Properties { get { return (RepositoryItemComboBox)base.Properties; } }
        public int SelectedIndex { get { return combo.SelectedIndex; } set { combo.SelectedIndex = value; } }
        public object SelectedItem { get { return combo.SelectedItem; } set { combo.SelectedItem = value; } }
    }

    /// <summary>A number editor: Value (Decimal) and EditValue.</summary>
    public class SpinEdit : ButtonEdit
    {
        private readonly NumericUpDown spin;
        public SpinEdit() : this(new NumericUpDown { Minimum = -1000000000000m, Maximum = 1000000000000m, DecimalPlaces = 2, TextAlign = HorizontalAlignment.Right }) { }
        private SpinEdit(NumericUpDown spin) : base(new RepositoryItemSpinEdit(), spin)
        {
            this.spin = spin;
            spin.ValueChanged += (s, e) => { if (!IsSettingValue) SetEditValue(spin.Value, false); };
            spin.TextChanged += (s, e) => { if (!IsSettingValue && decimal.TryParse(spin.Text, out var d)) SetEditValue(d, false); };
            base.EditValue = 0m;
        }
        protected override bool HasOwnDropDown { get { return true; } }
        public new RepositoryItemSpinEdit Properties { get { return (RepositoryItemSpinEdit)base.Properties; } }
        public decimal Value { get { return EditValue == null ? 0m : Convert.ToDecimal(EditValue); } set { EditValue = value; } }

        protected override object NormalizeValue(object value)
        {
            if (value == null || value is decimal) return value;
            if (value is string s) return decimal.TryParse(s, out var d) ? d : 0m;
            try { return Convert.ToDecimal(value); } catch (Exception) { return value; }
        }

        protected override void ApplyProperties()
        {
            spin.ReadOnly = Properties.ReadOnly;
            spin.DecimalPlaces = Properties.IsFloatValue ? DecimalsOf(Properties.DisplayFormat.FormatString) : 0;
            if (Properties.MaxValue > Properties.MinValue) { spin.Minimum = Properties.MinValue; spin.Maximum = Properties.MaxValue; }
            spin.Increment = Properties.Increment;
        }

        private static int DecimalsOf(string format)
        {
            if (string.IsNullOrEmpty(format)) return 2;
            format = format.Trim('{', '}').Split(':').Last();
            int dot = format.IndexOf('.');
            if (dot >= 0) return format.Length - dot - 1;
            return format.Length > 1 && char.IsDigit(format[1]) ? int.Parse(format.Substring(1)) : 2;
        }

        protected override void ShowValue(object value)
        {
            decimal d = value == null ? 0m : Convert.ToDecimal(value);
            if (d < spin.Minimum) spin.Minimum = d;
            if (d > spin.Maximum) spin.Maximum = d;
            spin.Value = d;
        }
    }

    /// <summary>A plain number box (the calculator drop-down is not shown).</summary>
    public class CalcEdit : ButtonEdit
    {
        public CalcEdit() : base(new RepositoryItemCalcEdit()) { }
        public new RepositoryItemCalcEdit Properties { get { return (RepositoryItemCalcEdit)base.Properties; } }
        public decimal Value { get { return EditValue == null ? 0m : Convert.ToDecimal(EditValue); } set { EditValue = value; } }
        protected override object ParseText(string text) { return decimal.TryParse(text, out var d) ? (object)d : null; }
    }

    /// <summary>A date editor: DateTime, and EditValue (Nothing when cleared, shown blank).</summary>
    public class DateEdit : ButtonEdit
    {
        private readonly DateTimePicker picker;
        public DateEdit() : this(new DatePicker { Format = DateTimePickerFormat.Short }) { }
        // Mono focuses a clicked DateTimePicker only while its form holds the focus: after a wait dialog or a
        // message had it, nothing in the form does, and the typed digits were lost.
        private class DatePicker : DateTimePicker
        {
            protected override void OnMouseDown(MouseEventArgs e) { if (!Focused) Focus(); base.OnMouseDown(e); }
        }
        private DateEdit(DateTimePicker picker) : base(new RepositoryItemDateEdit(), picker)
        {
            this.picker = picker;
            picker.ValueChanged += (s, e) => { if (!IsSettingValue) { SetEditValue(picker.Value, false); ShowFormat(true); } };
            picker.KeyDown += (s, e) => { if (e.KeyCode == Keys.Delete && Properties.AllowNullInput != DefaultBoolean.False) EditValue = null; };
            ShowFormat(false);
        }
        protected override bool HasOwnDropDown { get { return true; } }
        public new RepositoryItemDateEdit Properties { get { return (RepositoryItemDateEdit)base.Properties; } }
        public DateTime DateTime { get { return EditValue is DateTime d ? d : DateTime.MinValue; } set { EditValue = value; } }
        public bool UpdateSelectionWhenNavigating { get; set; }
        public override void ShowPopup() { picker.Focus(); SendKeys.Send("%{DOWN}"); }

        protected override object NormalizeValue(object value)
        {
            if (value is string s) return DateTime.TryParse(s, out var d) ? (object)d : null;
            return value;
        }

        private void ShowFormat(bool hasValue)
        {
            picker.Format = DateTimePickerFormat.Custom;
            string f = Properties.DisplayFormat.FormatString;
            if (string.IsNullOrEmpty(f) || f.Length == 1) f = f == "g" || f == "G" ? CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern + " " + CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern : CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern;
            picker.CustomFormat = hasValue ? f : " ";
            picker.Invalidate(); // Mono's DateTimePicker does not repaint for a new CustomFormat
        }

        protected override void ShowValue(object value)
        {
            if (value is DateTime d && d >= DateTimePicker.MinimumDateTime && d <= DateTimePicker.MaximumDateTime)
            {
                picker.Value = d;
                ShowFormat(true);
            }
            else ShowFormat(false);
        }

        public override string Text { get { return EditValue is DateTime d ? Properties.DisplayFormat.GetDisplayText(d) : ""; } set { EditValue = value; } }
    }

    /// <summary>A drop-down list of Properties.DataSource rows showing DisplayMember; EditValue is the ValueMember value.</summary>
    public class LookUpEditBase : ButtonEdit
    {
        protected readonly ComboBox combo;
        private bool building;
        /// <summary>
        /// The drop-down list only lets the user pick a row, showing each row's DisplayMember text.
        /// It has no typing search or filtering (PopupFilterMode and SearchMode are only stored)
        /// and no columns or PopupView grid, which DevExpress lookups show in their popups.
        /// </summary>
        protected LookUpEditBase(RepositoryItemLookUpEditBase props) : this(props, new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList }) { }
        private LookUpEditBase(RepositoryItemLookUpEditBase props, ComboBox combo) : base(props, combo)
        {
            this.combo = combo;
            props.PropertiesChanged += (s, e) => Rebuild();
            combo.SelectedIndexChanged += (s, e) =>
            {
                if (building || IsSettingValue) return;
                SetEditValue(combo.SelectedItem is ListEntry le ? le.Value : null, false);
            };
        }
        protected override bool HasOwnDropDown { get { return true; } }
        public new RepositoryItemLookUpEditBase Properties { get { return (RepositoryItemLookUpEditBase)base.Properties; } }
        public override void ShowPopup() { combo.DroppedDown = true; }

        private void Rebuild()
        {
            building = true;
            try
            {
                combo.Items.Clear();
                foreach (var e in Properties.GetEntries()) combo.Items.Add(e);
                // ReadOnly disables the whole list, greying it and taking it out of the tab order,
                // whereas a read-only DevExpress editor stays enabled and focusable and only
                // refuses changes.
                combo.Enabled = !Properties.ReadOnly;
            }
            finally { building = false; }
            RefreshValue();
        }

        protected override void ShowValue(object value)
        {
            building = true;
            try
            {
                int index = -1;
                for (int i = 0; i < combo.Items.Count; i++)
                    if (value != null && ListHelper.ValuesEqual(((ListEntry)combo.Items[i]).Value, value)) { index = i; break; }
                combo.SelectedIndex = index;
            }
            finally { building = false; }
        }

        /// <summary>The text shown: DisplayMember of the row whose ValueMember is EditValue.</summary>
        public override string Text
        {
            get { return combo.SelectedItem is ListEntry le ? le.Text : (EditValue == null ? "" : Properties.GetDisplayText(EditValue)); }
            set { var e = Properties.GetEntries().FirstOrDefault(x => x.Text == value); EditValue = e?.Value; }
        }

        /// <summary>The data source row of the current value.</summary>
        public object GetSelectedDataRow() { return Properties.FindEntry(EditValue)?.Row; }
        public object GetColumnValue(string fieldName) { return ListHelper.GetValue(GetSelectedDataRow(), fieldName, null); }
        public int ItemIndex { get { return combo.SelectedIndex; } set { combo.SelectedIndex = value; } }
    }

    public class LookUpEdit : LookUpEditBase
    {
        public LookUpEdit() : base(new RepositoryItemLookUpEdit()) { }
        public new RepositoryItemLookUpEdit Properties { get { return (RepositoryItemLookUpEdit)base.Properties; } }
    }

    public class GridLookUpEdit : LookUpEditBase
    {
        public GridLookUpEdit() : base(new RepositoryItemGridLookUpEdit()) { }
        public new RepositoryItemGridLookUpEdit Properties { get { return (RepositoryItemGridLookUpEdit)base.Properties; } }
    }

    public class SearchLookUpEdit : LookUpEditBase
    {
        /// <summary>
        /// This editor behaves just as LookUpEdit does here, with no find box in its drop-down,
        /// unlike the DevExpress SearchLookUpEdit, whose popup grid filters its rows by the text
        /// typed into its search box.
        /// </summary>
        public SearchLookUpEdit() : base(new RepositoryItemSearchLookUpEdit()) { }
        public new RepositoryItemSearchLookUpEdit Properties { get { return (RepositoryItemSearchLookUpEdit)base.Properties; } }
    }

    /// <summary>A drop-down list with check boxes; EditValue is the checked values joined by ", ".</summary>
    public class CheckedComboBoxEdit : ButtonEdit
    {
        /// <summary>
        /// The list has no "(Select All)" entry, which the DevExpress drop-down shows at its top by
        /// default; CheckAll is the only way here to check every item at once.
        /// </summary>
        private readonly CheckedListBox list = new CheckedListBox { CheckOnClick = true, BorderStyle = System.Windows.Forms.BorderStyle.None };
        // A borderless form, not a ToolStripDropDown: under Mono a hosted CheckedListBox stays blank there.
        private readonly Form popup = new Form { FormBorderStyle = FormBorderStyle.None, ShowInTaskbar = false, StartPosition = FormStartPosition.Manual };
        private bool building;

        public CheckedComboBoxEdit() : base(new RepositoryItemCheckedComboBoxEdit())
        {
            textBox.ReadOnly = true;
            list.Dock = DockStyle.Fill;
            popup.Controls.Add(list);
            popup.Deactivate += (s, e) => popup.Hide();
            list.LostFocus += (s, e) => popup.Hide();
            list.KeyDown += (s, e) => { if (e.KeyCode == Keys.Escape || e.KeyCode == Keys.Enter) popup.Hide(); };
            Properties.PropertiesChanged += (s, e) => Rebuild();
            Properties.checkedItems = () =>
            {
                var c = new CheckedItemCollection();
                foreach (ListEntry e in list.CheckedItems) c.Add(e.Value);
                return c;
            };
            list.ItemCheck += (s, e) => BeginInvokeSafe(() => { if (!building) SetEditValue(Properties.GetCheckedItems().ToString(), true); });
            textBox.Click += (s, e) => ShowPopup();
        }

        private void BeginInvokeSafe(Action a) { if (IsHandleCreated) BeginInvoke(a); else a(); }
        public new RepositoryItemCheckedComboBoxEdit Properties { get { return (RepositoryItemCheckedComboBoxEdit)base.Properties; } }

        public override void ShowPopup()
        {
            popup.Size = new Size(Math.Max(Width, 150), Math.Min(Math.Max(1, list.Items.Count), Math.Max(Properties.DropDownRows, 7)) * list.ItemHeight + 6);
            popup.Location = PointToScreen(new Point(0, Height));
            popup.Show(FindForm());
        }

        private void Rebuild()
        {
            building = true;
            try { list.Items.Clear(); foreach (var e in Properties.GetEntries()) list.Items.Add(e); }
            finally { building = false; }
            RefreshValue();
        }

        protected override object NormalizeValue(object value) { return value == null ? "" : value is string ? value : Convert.ToString(value); }

        protected override void ShowValue(object value)
        {
            var values = Convert.ToString(value).Split(new[] { Properties.SeparatorChar }, StringSplitOptions.RemoveEmptyEntries).Select(v => v.Trim()).ToList();
            building = true;
            try
            {
                for (int i = 0; i < list.Items.Count; i++)
                    list.SetItemChecked(i, values.Any(v => ListHelper.ValuesEqual(((ListEntry)list.Items[i]).Value, v)));
            }
            finally { building = false; }
            textBox.Text = string.Join(", ", list.CheckedItems.Cast<ListEntry>().Select(e => e.Text));
        }

        protected override object ParseText(string text) { return EditValue; }
        protected override void ApplyProperties() { textBox.ReadOnly = true; }
        public void CheckAll() { for (int i = 0; i < list.Items.Count; i++) list.SetItemChecked(i, true); }
        public void SetEditValue(object value) { EditValue = value; }
    }

    /// <summary>A colour chooser: EditValue is a Color, or an Integer ARGB with StoreColorAsInteger.</summary>
    public class ColorEdit : ButtonEdit
    {
        private readonly Panel swatch;
        public ColorEdit() : this(new Panel { BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle }) { }
        private ColorEdit(Panel swatch) : base(new RepositoryItemColorEdit(), swatch)
        {
            this.swatch = swatch;
            swatch.Click += (s, e) => ShowPopup();
        }
        public new RepositoryItemColorEdit Properties { get { return (RepositoryItemColorEdit)base.Properties; } }
        public Color Color
        {
            get { return EditValue is int i ? Color.FromArgb(i) : EditValue is Color c ? c : Color.Empty; }
            set { EditValue = value; }
        }
        protected override object NormalizeValue(object value)
        {
            if (value == null) return null;
            Color c = value is Color col ? col : value is string s ? (s == "" ? Color.Empty : ColorTranslator.FromHtml(s)) : Color.FromArgb(Convert.ToInt32(value));
            return Properties.StoreColorAsInteger ? (object)c.ToArgb() : c;
        }
        /// <summary>
        /// Both the button and a click on the swatch open the system colour dialog, unlike the
        /// DevExpress ColorEdit, which drops down its own palette with custom, web and system
        /// colours.
        /// </summary>
        public override void ShowPopup()
        {
            using (var dlg = new ColorDialog { Color = Color })
                if (dlg.ShowDialog(FindForm()) == DialogResult.OK) EditValue = dlg.Color;
        }
        protected override void ShowValue(object value) { swatch.BackColor = Color == Color.Empty ? SystemColors.Window : Color; }
        public override string Text { get { return Color == Color.Empty ? "" : ColorTranslator.ToHtml(Color); } set { EditValue = value; } }
    }

    /// <summary>A find box: EditValueChanged as the text changes.</summary>
    public class SearchControl : ButtonEdit
    {
        public SearchControl() : base(new RepositoryItemSearchControl()) { }
        public new RepositoryItemSearchControl Properties { get { return (RepositoryItemSearchControl)base.Properties; } }
        /// <summary>
        /// Client is only stored and nothing gets filtered as the text changes, whereas the
        /// DevExpress SearchControl applies its text as a find filter to the Client control.
        /// </summary>
        public object Client { get; set; }
    }

    /// <summary>A check box: Checked (bindable, CheckedChanged) and EditValue (Boolean).</summary>
    public class CheckEdit : BaseEdit
    {
        private readonly CheckBox box = new CheckBox();
        public event EventHandler CheckedChanged;
        public CheckEdit()
        {
            SetInner(box);
            Properties.PropertiesChanged += (s, e) => { box.Text = Properties.Caption; box.Enabled = !Properties.ReadOnly; };
            Properties.Appearance.Changed += (s, e) => Properties.Appearance.ApplyTo(box);
            box.CheckedChanged += (s, e) => { if (!IsSettingValue) SetEditValue(box.Checked, false); };
            base.EditValue = false;
        }
        public RepositoryItemCheckEdit Properties { get; } = new RepositoryItemCheckEdit();
        [Bindable(true)]
        public bool Checked { get { return EditValue is bool b && b; } set { EditValue = value; } }
        public CheckState CheckState { get { return box.CheckState; } set { EditValue = value == CheckState.Checked; } }
        protected override object NormalizeValue(object value)
        {
            if (value == null || value is bool) return value ?? false;
            if (value is string s) return bool.TryParse(s, out var b) ? b : s == "1";
            try { return Convert.ToBoolean(value); } catch (Exception) { return false; }
        }
        protected override void ShowValue(object value) { box.Checked = value is bool b && b; }
        protected override void OnEditValueChanged() { base.OnEditValueChanged(); CheckedChanged?.Invoke(this, EventArgs.Empty); }
        public override string Text { get { return Properties.Caption; } set { Properties.Caption = value; } }
    }

    /// <summary>A picture: Image, and EditValue (an Image or the bytes of one).</summary>
    public class PictureEdit : BaseEdit
    {
        private readonly PictureBox box = new PictureBox { SizeMode = PictureBoxSizeMode.Zoom };
        /// <summary>
        /// No context menu is attached, so pictures cannot be cut, copied, pasted, loaded or saved
        /// with the mouse, and ShowCameraMenuItem is ignored; a DevExpress PictureEdit offers these
        /// through its right-click menu.
        /// </summary>
        public PictureEdit() { SetInner(box); }
        public RepositoryItemPictureEdit Properties { get; } = new RepositoryItemPictureEdit();
        /// <summary>A picture set here (loaded by the user) goes to the bound field at once, as leaving the editor would.</summary>
        public Image Image
        {
            get { return box.Image; }
            set { EditValue = value; WriteBindings(); }
        }
        protected override void ShowValue(object value)
        {
            // Only Clip and Stretch get a layout of their own. StretchHorizontal, StretchVertical
            // and Squeeze all show as Zoom here, while DevExpress stretches one dimension only,
            // or, for Squeeze, shrinks a large picture without enlarging a small one.
            switch (Properties.SizeMode)
            {
                case PictureSizeMode.Clip: box.SizeMode = PictureBoxSizeMode.Normal; break;
                case PictureSizeMode.Stretch: box.SizeMode = PictureBoxSizeMode.StretchImage; break;
                default: box.SizeMode = PictureBoxSizeMode.Zoom; break;
            }
            if (value is Image img) box.Image = img;
            else if (value is byte[] bytes && bytes.Length > 0)
            {
                try { box.Image = Image.FromStream(new System.IO.MemoryStream(bytes)); } catch (ArgumentException) { box.Image = null; }
            }
            else box.Image = null;
        }
    }

    /// <summary>Option buttons, one per Properties.Items entry; EditValue is the chosen item's Value.</summary>
    public class RadioGroup : BaseEdit
    {
        public event EventHandler SelectedIndexChanged;
        private readonly RepositoryItemRadioGroup properties = new RepositoryItemRadioGroup();
        private readonly FlowLayoutPanel panel = new FlowLayoutPanel { FlowDirection = FlowDirection.TopDown, WrapContents = false };
        private int selectedIndex = -1, lastIndex = -1;

        public RadioGroup()
        {
            SetInner(panel);
            properties.Items.Changed += (s, e) => BuildButtons();
        }

        public RepositoryItemRadioGroup Properties { get { return properties; } }

        private void BuildButtons()
        {
            panel.Controls.Clear();
            if (properties.Columns > 1 || (properties.Columns == 0 && Width > Height * 3)) { panel.FlowDirection = FlowDirection.LeftToRight; panel.WrapContents = true; }
            for (int i = 0; i < properties.Items.Count; i++)
            {
                int index = i;
                var rb = new RadioButton { Text = properties.Items[i].Description, AutoSize = true, Enabled = properties.Items[i].Enabled };
                rb.CheckedChanged += (s, e) => { if (rb.Checked && !IsSettingValue) SelectedIndex = index; };
                panel.Controls.Add(rb);
            }
            ShowValue(EditValue);
        }

        public int SelectedIndex
        {
            get { return selectedIndex; }
            set { EditValue = value >= 0 && value < properties.Items.Count ? properties.Items[value].Value : null; }
        }

        protected override void ShowValue(object value)
        {
            selectedIndex = properties.Items.FindIndex(i => Equals(i.Value, value) || (i.Value != null && value != null && i.Value.ToString() == value.ToString()));
            for (int i = 0; i < panel.Controls.Count; i++) ((RadioButton)panel.Controls[i]).Checked = i == selectedIndex;
        }

        protected override void OnEditValueChanged()
        {
            base.OnEditValueChanged();
            if (lastIndex != selectedIndex) { lastIndex = selectedIndex; SelectedIndexChanged?.Invoke(this, EventArgs.Empty); }
        }
    }
}

namespace DevExpress.XtraEditors.DXErrorProvider
{
    /// <summary>Shows an error icon beside a control; SetError(control, "") clears it.</summary>
    public class DXErrorProvider : ErrorProvider
    {
        /// <summary>
        /// This is a plain Windows Forms ErrorProvider, so every error shows the same icon, unlike
        /// DevExpress, which picks the icon from the ErrorType given to SetError.
        /// </summary>
        public DXErrorProvider() { }
        public DXErrorProvider(IContainer container) : base(container) { }
    }
}
