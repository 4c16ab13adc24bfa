// Stand-in for DevExpress.XtraGrid (DevExpress is not available here). A GridControl shows its
// MainView: a GridView is a DataGridView bound to the DataSource (List(Of T), DataTable,
// BindingSource); LayoutView and TileView show one card button per row. Row handles are
// positions in the data source's CurrencyManager, so the focused row follows
// BindingSource.Current and the other way round. Looks-only options are stored.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using DevExpress.Data;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
    public class GridControl : Panel, ISupportInitialize
    {
        public const int InvalidRowHandle = int.MinValue;
        public const int NewItemRowHandle = int.MinValue + 1;
        public const int AutoFilterRowHandle = int.MinValue + 2;

        private object dataSource;
        private BaseView mainView;

        public GridControl() { Size = new Size(400, 200); }

        public List<BaseView> ViewCollection { get; } = new ViewCollectionList();
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public ControlNavigator EmbeddedNavigator { get; } = new ControlNavigator();
        /// <summary>
        /// Stored only: no navigator is shown, unlike DevExpress, where setting this to true shows
        /// the grid's embedded record navigator.
        /// </summary>
        public bool UseEmbeddedNavigator { get; set; }

        /// <summary>The rows: a List(Of T), DataTable/DataView, BindingSource or other list.</summary>
        [AttributeProvider(typeof(IListSource))]
        public object DataSource
        {
            get { return dataSource; }
            set { dataSource = value; mainView?.SetDataSource(value); }
        }

        /// <summary>
        /// Stored only: the views bind to DataSource as it is. DevExpress uses DataMember to pick a
        /// list inside the data source, such as one table of a DataSet.
        /// </summary>
        public string DataMember { get; set; }

        public BaseView MainView
        {
            get { return mainView; }
            set
            {
                if (mainView == value) return;
                if (mainView != null) Controls.Remove(mainView.ViewControl);
                mainView = value;
                if (mainView == null) return;
                if (!ViewCollection.Contains(mainView)) ViewCollection.Add(mainView);
                mainView.GridControl = this;
                var c = mainView.ViewControl;
                c.Dock = DockStyle.Fill;
                Controls.Add(c);
                mainView.SetDataSource(dataSource);
            }
        }

        /// <summary>
        /// Always the main view here, and it cannot be set. In DevExpress, the focused view can be
        /// a detail view of a master-detail grid.
        /// </summary>
        public BaseView FocusedView { get { return mainView; } }
        public BaseView DefaultView { get { return mainView; } }

        /// <summary>Re-reads the data source (for lists that do not report their changes).</summary>
        public void RefreshDataSource() { mainView?.RefreshData(); }

        /// <summary>Raised for a key pressed in the grid (also while a cell is edited); Handled stops the grid's own handling.</summary>
        public event KeyEventHandler ProcessGridKey;
        internal bool RaiseProcessGridKey(KeyEventArgs e) { ProcessGridKey?.Invoke(this, e); return e.Handled; }

        public void BeginInit() { }
        public void EndInit() { mainView?.SetDataSource(dataSource); }

        internal void RaiseClick(EventArgs e) { OnClick(e); }
        internal void RaiseDoubleClick(EventArgs e) { OnDoubleClick(e); }
        internal void RaiseKeyDown(KeyEventArgs e) { OnKeyDown(e); }
        internal void RaiseMouseUp(MouseEventArgs e) { OnMouseUp(e); }

        protected override void OnBindingContextChanged(EventArgs e)
        {
            base.OnBindingContextChanged(e);
            mainView?.ResetManager();
        }

        private class ViewCollectionList : List<BaseView> { }
    }

    public class ControlNavigator
    {
        public bool Enabled { get; set; } = true;
        public Padding Margin { get; set; }
        public DevExpress.XtraEditors.NavigatorButtonsTextLocation TextLocation { get; set; }
    }

    /// <summary>A grid in a panel that may be split (shown unsplit).</summary>
    public class GridSplitContainer : Panel, ISupportInitialize
    {
        private GridControl grid;
        public GridSplitContainer() { Panel1 = new Panel { Dock = DockStyle.Fill }; Controls.Add(Panel1); }
        public Panel Panel1 { get; }
        public GridControl Grid { get { return grid; } set { grid = value; if (value != null && value.Parent == null) Panel1.Controls.Add(value); } }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>A conditional look for the cells of a column or for whole rows.</summary>
    public class GridFormatRule
    {
        public string Name { get; set; }
        public GridColumn Column { get; set; }
        public bool ApplyToRow { get; set; }
        public bool Enabled { get; set; } = true;
        public FormatConditionRuleBase Rule { get; set; }

        /// <summary>The appearance to use for the row, or null where the rule does not apply.</summary>
        internal AppearanceObject Match(Func<string, object> field)
        {
            if (!Enabled) return null;
            if (Rule is FormatConditionRuleExpression ex)
                return ExpressionEvaluator.IsTrue(ExpressionEvaluator.Evaluate(ex.Expression, field)) ? ex.Appearance : null;
            var v = Rule as FormatConditionRuleValue;
            if (v == null) return null;
            if (v.Condition == FormatCondition.Expression)
                return ExpressionEvaluator.IsTrue(ExpressionEvaluator.Evaluate(v.Expression, field)) ? v.Appearance : null;
            if (Column == null) return null;
            object value = field(Column.FieldName);
            Func<object, int> cmp = other => ExpressionEvaluator.IsTrue(ExpressionEvaluator.Evaluate("[a] = [b]", f => f == "a" ? value : other)) ? 0
                : ExpressionEvaluator.IsTrue(ExpressionEvaluator.Evaluate("[a] < [b]", f => f == "a" ? value : other)) ? -1 : 1;
            bool ok;
            switch (v.Condition)
            {
                case FormatCondition.Equal: ok = cmp(v.Value1) == 0; break;
                case FormatCondition.NotEqual: ok = cmp(v.Value1) != 0; break;
                case FormatCondition.Less: ok = cmp(v.Value1) < 0; break;
                case FormatCondition.Greater: ok = cmp(v.Value1) > 0; break;
                case FormatCondition.LessOrEqual: ok = cmp(v.Value1) <= 0; break;
                case FormatCondition.GreaterOrEqual: ok = cmp(v.Value1) >= 0; break;
                case FormatCondition.Between: ok = cmp(v.Value1) >= 0 && cmp(v.Value2) <= 0; break;
                case FormatCondition.NotBetween: ok = cmp(v.Value1) < 0 || cmp(v.Value2) > 0; break;
                default: ok = false; break;
            }
            return ok ? v.Appearance : null;
        }
    }

    public class GridFormatRuleCollection : List<GridFormatRule> { }

    public class GridSummaryItem
    {
        public GridSummaryItem() { }
        public GridSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat)
        { SummaryType = summaryType; FieldName = fieldName; DisplayFormat = displayFormat; }
        public SummaryItemType SummaryType { get; set; }
        public string FieldName { get; set; }
        public string DisplayFormat { get; set; }
        public object Tag { get; set; }

        /// <summary>The summary of the field over the rows, formatted.</summary>
        internal string Compute(IEnumerable<object> values)
        {
            var list = values.Where(v => v != null && !(v is DBNull)).ToList();
            object result;
            Func<IEnumerable<decimal>> nums = () => list.Select(v => { try { return Convert.ToDecimal(v); } catch (Exception) { return 0m; } });
            switch (SummaryType)
            {
                case SummaryItemType.Sum: result = nums().Sum(); break;
                case SummaryItemType.Count: result = values.Count(); break;
                case SummaryItemType.Min: result = list.Count == 0 ? (object)null : nums().Min(); break;
                case SummaryItemType.Max: result = list.Count == 0 ? (object)null : nums().Max(); break;
                case SummaryItemType.Average: result = list.Count == 0 ? 0m : nums().Average(); break;
                default: return "";
            }
            if (string.IsNullOrEmpty(DisplayFormat)) return Convert.ToString(result);
            try { return DisplayFormat.Contains("{") ? string.Format(DisplayFormat, result) : string.Format("{0:" + DisplayFormat + "}", result); }
            catch (FormatException) { return Convert.ToString(result); }
        }
    }

    public class GridColumnSummaryItem : GridSummaryItem
    {
        public GridColumnSummaryItem() { }
        public GridColumnSummaryItem(SummaryItemType summaryType, string fieldName, string displayFormat) : base(summaryType, fieldName, displayFormat) { }
        public GridColumnSummaryItem(SummaryItemType summaryType) { SummaryType = summaryType; }
    }

    public class GridGroupSummaryItem : GridSummaryItem
    {
        public GridGroupSummaryItem() { }
        /// <summary>
        /// The showInGroupColumnFooter argument is ignored in this stub. In DevExpress it names the
        /// column under whose footer the group summary is shown.
        /// </summary>
        public GridGroupSummaryItem(SummaryItemType summaryType, string fieldName, GridColumn showInGroupColumnFooter, string displayFormat) : base(summaryType, fieldName, displayFormat) { }
    }

    public class GridColumnSummaryItemCollection : List<GridSummaryItem>
    {
        public void AddRange(GridSummaryItem[] items) { base.AddRange(items); }
        public void Add(SummaryItemType type, string fieldName, string displayFormat) { Add(new GridColumnSummaryItem(type, fieldName, displayFormat)); }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public bool AllowEdit { get; set; } = true;
        public bool AllowFocus { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool AllowShowHide { get; set; } = true;
        /// <summary>
        /// Stored only: BuildColumns leaves every column resizable by the user. In DevExpress,
        /// AllowSize and FixedWidth limit resizing.
        /// </summary>
        public bool AllowSize { get; set; } = true;
        public bool AllowMove { get; set; } = true;
        /// <summary>
        /// Stored only: BuildColumns gives every column automatic header-click sorting, whatever
        /// this says. In DevExpress, AllowSort false stops the user sorting by the column.
        /// </summary>
        public DefaultBoolean AllowSort { get; set; }
        public DefaultBoolean AllowGroup { get; set; }
        public bool ShowCaption { get; set; } = true;
        public bool ShowInCustomizationForm { get; set; } = true;
        public bool FixedWidth { get; set; }
    }

    public class OptionsColumnFilter
    {
        public bool AllowAutoFilter { get; set; } = true;
        public bool AllowFilter { get; set; } = true;
    }

    public class OptionsColumnEditForm { public string Caption { get; set; } }

    public class GridColumn : Component
    {
        private string fieldName = "", caption;
        private bool visible;
        private int visibleIndex = -1, width = 75;
        private RepositoryItem columnEdit;
        private ColumnSortOrder sortOrder;

        public string Name { get; set; }
        public ColumnView View { get; internal set; }
        public object Tag { get; set; }
        public string FieldName { get { return fieldName; } set { fieldName = value ?? ""; Changed(); } }
        public string Caption { get { return caption ?? fieldName; } set { caption = value; Changed(); } }
        public string CustomizationCaption { get; set; }
        /// <summary>
        /// Stored only: no tooltip is shown for the column header here. DevExpress shows it when
        /// the header is hovered.
        /// </summary>
        public string ToolTip { get; set; }
        public int Width { get { return width; } set { width = value; Changed(); } }
        /// <summary>
        /// MinWidth and MaxWidth are stored only: BuildColumns applies neither to the grid column.
        /// DevExpress keeps the column's width within them.
        /// </summary>
        public int MinWidth { get; set; }
        public int MaxWidth { get; set; }
        public int GroupIndex { get; set; } = -1;
        public int AbsoluteIndex { get { return View == null ? -1 : View.Columns.IndexOf(this); } }
        public FormatInfo DisplayFormat { get; } = new FormatInfo();
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        /// <summary>
        /// Stored only: BuildColumns applies the cell appearance but never this one. Headers take
        /// only the view's HeaderPanel font, unlike DevExpress, which styles each column header
        /// with it.
        /// </summary>
        public AppearanceObject AppearanceHeader { get; } = new AppearanceObject();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public OptionsColumnEditForm OptionsEditForm { get; } = new OptionsColumnEditForm();
        public GridColumnSummaryItemCollection Summary { get; } = new GridColumnSummaryItemCollection();
        public GridSummaryItem SummaryItem { get { if (Summary.Count == 0) Summary.Add(new GridColumnSummaryItem(SummaryItemType.None)); return Summary[0]; } }

        public RepositoryItem ColumnEdit { get { return columnEdit; } set { columnEdit = value; Changed(); } }
        public ColumnSortOrder SortOrder { get { return sortOrder; } set { sortOrder = value; View?.OnSortChanged(); } }

        /// <summary>Shown or not; showing a hidden column puts it last.</summary>
        public bool Visible
        {
            get { return visible; }
            set
            {
                if (visible == value) return;
                visible = value;
                if (!value) visibleIndex = -1;
                else if (visibleIndex < 0) visibleIndex = View == null ? 0 : View.Columns.Where(c => c != this && c.visible).Select(c => c.visibleIndex).DefaultIfEmpty(-1).Max() + 1;
                Changed();
            }
        }

        /// <summary>Place among the shown columns; a negative value hides the column.</summary>
        public int VisibleIndex
        {
            get { return visibleIndex; }
            set { visibleIndex = value; visible = value >= 0; Changed(); }
        }

        /// <summary>
        /// Resizes every column of the view here, not only this one. In DevExpress, BestFit fits
        /// just this column.
        /// </summary>
        public void BestFit() { View?.BestFitColumns(); }

        /// <summary>The text shown for a value: the editor's text (lookups show DisplayMember), else DisplayFormat.</summary>
        public string GetDisplayText(object value)
        {
            if (columnEdit != null && (columnEdit is RepositoryItemLookUpEditBase || !string.IsNullOrEmpty(columnEdit.DisplayFormat.FormatString)))
                return columnEdit.GetDisplayText(value);
            return DisplayFormat.GetDisplayText(value);
        }

        private void Changed() { View?.OnColumnsChanged(); }
        public override string ToString() { return Caption; }
    }

    public class LayoutViewColumn : GridColumn
    {
        public DevExpress.XtraGrid.Views.Layout.LayoutViewField LayoutViewField { get; set; }
    }

    public class TileViewColumn : GridColumn { }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo() { }
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder sortOrder) { Column = column; SortOrder = sortOrder; }
        public GridColumn Column { get; set; }
        public ColumnSortOrder SortOrder { get; set; }
    }

    public class GridColumnSortInfoCollection : List<GridColumnSortInfo>
    {
        internal ColumnView View;
        public void AddRange(GridColumnSortInfo[] items)
        {
            base.AddRange(items);
            foreach (var i in items) if (i.Column != null) i.Column.SortOrder = i.SortOrder;
            View?.OnSortChanged();
        }
        public new void Clear() { base.Clear(); View?.OnSortChanged(); }
    }

    public class GridColumnCollection : List<GridColumn>
    {
        internal ColumnView View;
        public new void Add(GridColumn column) { Attach(column); base.Add(column); View?.OnColumnsChanged(); }
        public void AddRange(GridColumn[] columns) { foreach (var c in columns) Attach(c); base.AddRange(columns); View?.OnColumnsChanged(); }
        public GridColumn AddField(string fieldName) { var c = new GridColumn { FieldName = fieldName }; Add(c); return c; }
        public GridColumn AddVisible(string fieldName) { var c = AddField(fieldName); c.Visible = true; return c; }
        public new void Remove(GridColumn column) { base.Remove(column); View?.OnColumnsChanged(); }
        public new void Clear() { base.Clear(); View?.OnColumnsChanged(); }
        public GridColumn ColumnByFieldName(string fieldName) { return this[fieldName]; }
        public GridColumn this[string fieldName] { get { return Find(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)) ?? Find(c => c.Name == fieldName); } }
        private void Attach(GridColumn c)
        {
            c.View = View;
            // A column the designer made visible before it was added keeps its place.
            if (c.Visible && c.VisibleIndex < 0) c.VisibleIndex = Count;
        }
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    using DevExpress.XtraGrid.Columns;

    public enum ScrollVisibility { Never, Always, Auto }
    public enum ShowButtonModeEnum { Default, ShowAlways, ShowForFocusedRow, ShowForFocusedCell, ShowOnlyInEditor }
    public enum ShowFilterPanelMode { Default, ShowAlways, Never }

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prevFocusedRowHandle, int focusedRowHandle) { PrevFocusedRowHandle = prevFocusedRowHandle; FocusedRowHandle = focusedRowHandle; }
        public int PrevFocusedRowHandle { get; }
        public int FocusedRowHandle { get; }
    }
    public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);

    public class CellValueChangedEventArgs : EventArgs
    {
        public CellValueChangedEventArgs(int rowHandle, GridColumn column, object value) { RowHandle = rowHandle; Column = column; Value = value; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object Value { get; }
    }
    public delegate void CellValueChangedEventHandler(object sender, CellValueChangedEventArgs e);

    public class RowObjectEventArgs : EventArgs
    {
        public RowObjectEventArgs(int rowHandle, object row) { RowHandle = rowHandle; Row = row; }
        public int RowHandle { get; }
        public object Row { get; }
    }
    public delegate void RowObjectEventHandler(object sender, RowObjectEventArgs e);

    public class RowCellCustomDrawEventArgs : EventArgs
    {
        public RowCellCustomDrawEventArgs(int rowHandle, GridColumn column, object cellValue, string displayText, AppearanceObject appearance, Rectangle bounds)
        { RowHandle = rowHandle; Column = column; CellValue = cellValue; DisplayText = displayText; Appearance = appearance; Bounds = bounds; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
        public string DisplayText { get; set; }
        public AppearanceObject Appearance { get; }
        public Rectangle Bounds { get; }
        public bool Handled { get; set; }
    }
    public delegate void RowCellCustomDrawEventHandler(object sender, RowCellCustomDrawEventArgs e);

    public class ViewAppearances
    {
        public AppearanceObject Row { get; } = new AppearanceObject();
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject FocusedRow { get; } = new AppearanceObject();
        public AppearanceObject FocusedCell { get; } = new AppearanceObject();
        public AppearanceObject SelectedRow { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionRow { get; } = new AppearanceObject();
        public AppearanceObject HeaderPanel { get; } = new AppearanceObject();
        public AppearanceObject FooterPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupButton { get; } = new AppearanceObject();
        public AppearanceObject GroupPanel { get; } = new AppearanceObject();
        public AppearanceObject GroupRow { get; } = new AppearanceObject();
        public AppearanceObject Card { get; } = new AppearanceObject();
        public AppearanceObject CardCaption { get; } = new AppearanceObject();
        public AppearanceObject FieldCaption { get; } = new AppearanceObject();
        public AppearanceObject FieldValue { get; } = new AppearanceObject();
        public AppearanceObject FieldEditingValue { get; } = new AppearanceObject();
        public AppearanceObject FilterCloseButton { get; } = new AppearanceObject();
        public AppearanceObject FilterPanel { get; } = new AppearanceObject();
        public AppearanceObject FocusedCardCaption { get; } = new AppearanceObject();
        public AppearanceObject HideSelectionCardCaption { get; } = new AppearanceObject();
        public AppearanceObject SelectedCardCaption { get; } = new AppearanceObject();
        public AppearanceObject SelectionFrame { get; } = new AppearanceObject();
        public AppearanceObject SeparatorLine { get; } = new AppearanceObject();
        public AppearanceObject EmptySpace { get; } = new AppearanceObject();
        public AppearanceObject ViewCaption { get; } = new AppearanceObject();
    }

    public class ViewOptionsBehavior
    {
        internal Action changed;
        private bool editable = true, readOnly;
        private DefaultBoolean allowAddRows, allowDeleteRows;
        public bool Editable { get { return editable; } set { editable = value; changed?.Invoke(); } }
        public bool ReadOnly { get { return readOnly; } set { readOnly = value; changed?.Invoke(); } }
        public DefaultBoolean AllowAddRows { get { return allowAddRows; } set { allowAddRows = value; changed?.Invoke(); } }
        public DefaultBoolean AllowDeleteRows { get { return allowDeleteRows; } set { allowDeleteRows = value; changed?.Invoke(); } }
        public DefaultBoolean AlignGroupSummaryInGroupRow { get; set; }
        public DefaultBoolean AllowFixedGroups { get; set; }
        public DefaultBoolean AllowGroupExpandAnimation { get; set; }
        public bool AutoExpandAllGroups { get; set; }
        public bool AllowExpandCollapse { get; set; } = true;
        public bool AllowRuntimeCustomization { get; set; } = true;
        public bool AutoSelectAllInEditor { get; set; } = true;
        public bool AutoPopulateColumns { get; set; } = true;
        public ScrollVisibility ScrollVisibility { get; set; } = ScrollVisibility.Auto;
    }

    public class ViewOptionsView
    {
        internal Action changed;
        private bool showFooter, showColumnHeaders = true, showIndicator = true, rowAutoHeight;
        private DevExpress.XtraGrid.Views.Grid.NewItemRowPosition newItemRowPosition;
        public bool ShowFooter { get { return showFooter; } set { showFooter = value; changed?.Invoke(); } }
        public bool ShowColumnHeaders { get { return showColumnHeaders; } set { showColumnHeaders = value; changed?.Invoke(); } }
        public bool ShowIndicator { get { return showIndicator; } set { showIndicator = value; changed?.Invoke(); } }
        public bool RowAutoHeight { get { return rowAutoHeight; } set { rowAutoHeight = value; changed?.Invoke(); } }
        public DevExpress.XtraGrid.Views.Grid.NewItemRowPosition NewItemRowPosition { get { return newItemRowPosition; } set { newItemRowPosition = value; changed?.Invoke(); } }
        /// <summary>
        /// Stored only: no group panel is shown here.
        /// </summary>
        public bool ShowGroupPanel { get; set; } = true;
        public bool AllowHtmlDrawHeaders { get; set; }
        public DevExpress.XtraGrid.Views.Grid.GridBestFitMode BestFitMode { get; set; }
        public DefaultBoolean ShowHorizontalLines { get; set; }
        public DefaultBoolean ShowVerticalLines { get; set; }
        public bool ColumnAutoWidth { get; set; } = true;
        /// <summary>
        /// EnableAppearanceEvenRow and EnableAppearanceOddRow are stored only: rows are never
        /// painted with Appearance.EvenRow or OddRow here. DevExpress uses those appearances when
        /// these options are on.
        /// </summary>
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        // card views
        public bool AllowHotTrackFields { get; set; } = true;
        public DevExpress.XtraGrid.Views.Layout.CardsAlignment CardsAlignment { get; set; }
        public ContentAlignment ContentAlignment { get; set; }
        public int DefaultColumnCount { get; set; }
        public DefaultBoolean PartialCardsSimpleScrolling { get; set; }
        public ShowButtonModeEnum ShowButtonMode { get; set; }
        public bool ShowCardBorderIfCaptionHidden { get; set; } = true;
        public bool ShowCardCaption { get; set; } = true;
        public bool ShowCardExpandButton { get; set; } = true;
        public bool ShowCardLines { get; set; } = true;
        public bool ShowFieldHints { get; set; } = true;
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowHeaderPanel { get; set; } = true;
        public DevExpress.XtraGrid.Views.Layout.LayoutViewMode ViewMode { get; set; }
    }

    /// <summary>Options that only change looks or customisation menus: stored.</summary>
    public class ViewOptionsStored
    {
        public bool EnableMasterViewMode { get; set; } = true;
        public bool SmartDetailExpand { get; set; } = true;
        public bool EnableGroupPanelMenu { get; set; } = true;
        public bool AutoFocusNewRow { get; set; }
        public bool EnterMoveNextColumn { get; set; }
        public bool ExpandAllDetails { get; set; }
        public bool PrintCardCaption { get; set; } = true;
        public bool PrintFilterInfo { get; set; }
        public bool UsePrintStyles { get; set; } = true;
        public bool EnableAppearanceFocusedCell { get; set; } = true;
        public bool EnableAppearanceFocusedRow { get; set; } = true;
        /// <summary>
        /// Has no effect on GridView here, whose grid allows a single selected row at a time. In
        /// DevExpress, MultiSelect lets the user select several rows.
        /// </summary>
        public bool MultiSelect { get; set; }
        public bool AllowFilter { get; set; } = true;
        public bool AllowSort { get; set; } = true;
        public bool ShowGroupCardCaptions { get; set; } = true;
        public bool ShowGroupCardIndents { get; set; } = true;
        public bool ShowGroupCards { get; set; } = true;
        public bool ShowGroupFields { get; set; } = true;
        public bool ShowGroupHiddenItems { get; set; } = true;
        public bool ShowGroupLayout { get; set; } = true;
        public bool ShowGroupLayoutTreeView { get; set; } = true;
        public bool ShowGroupView { get; set; } = true;
        public bool ShowResetShrinkButtons { get; set; } = true;
        public bool ShowSaveLoadLayoutButtons { get; set; } = true;
        public bool AllowColumnMRUFilterList { get; set; } = true;
        public bool AllowFilterEditor { get; set; } = true;
        public bool AllowFilterIncrementalSearch { get; set; } = true;
        public bool AllowMRUFilterList { get; set; } = true;
        public bool AllowMultiSelectInCheckedFilterPopup { get; set; } = true;
        public bool AllowFindPanel { get; set; } = true;
        public bool EnableCarouselModeButton { get; set; } = true;
        public bool EnableColumnModeButton { get; set; } = true;
        public bool EnableCustomizeButton { get; set; } = true;
        public bool EnableMultiColumnModeButton { get; set; } = true;
        public bool EnableMultiRowModeButton { get; set; } = true;
        public bool EnablePanButton { get; set; } = true;
        public bool EnableRowModeButton { get; set; } = true;
        public bool EnableSingleModeButton { get; set; } = true;
        public bool ShowCarouselModeButton { get; set; } = true;
        public bool ShowColumnModeButton { get; set; } = true;
        public bool ShowCustomizeButton { get; set; } = true;
        public bool ShowMultiColumnModeButton { get; set; } = true;
        public bool ShowMultiRowModeButton { get; set; } = true;
        public bool ShowPanButton { get; set; } = true;
        public bool ShowRowModeButton { get; set; } = true;
        public bool ShowSingleModeButton { get; set; } = true;
        public DevExpress.XtraGrid.Views.Layout.FieldTextAlignMode AlignMode { get; set; }
        public int TextToControlDistance { get; set; }
        public bool StretchCardToViewHeight { get; set; }
        public bool StretchCardToViewWidth { get; set; }
        public int MaxCardColumns { get; set; }
        public int MaxCardRows { get; set; }
        public DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation MultiColumnScrollBarOrientation { get; set; }
        public DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation MultiRowScrollBarOrientation { get; set; }
        public int EditFormColumnCount { get; set; }
    }

    public class BaseView : Component, ISupportInitialize
    {
        private GridControl grid;
        public string Name { get; set; }
        public string ViewCaption { get; set; }
        public string PaintStyleName { get; set; }
        public DevExpress.XtraEditors.Controls.BorderStyles BorderStyle { get; set; }
        public object Tag { get; set; }
        public ViewAppearances Appearance { get; } = new ViewAppearances();
        public ViewAppearances AppearancePrint { get; } = new ViewAppearances();

        public GridControl GridControl
        {
            get { return grid; }
            set { grid = value; }
        }

        public event EventHandler Click, DoubleClick;
        public event KeyEventHandler KeyDown;

        /// <summary>The Windows Forms control that shows this view inside its GridControl.</summary>
        public virtual Control ViewControl { get { return null; } }

        internal virtual void SetDataSource(object dataSource) { }
        internal virtual void ResetManager() { }
        public virtual void RefreshData() { }
        public void Focus() { ViewControl?.Focus(); }
        public bool IsFocusedView { get { return grid?.FocusedView == this; } }

        protected void OnClick(EventArgs e) { Click?.Invoke(this, e); grid?.RaiseClick(e); }
        protected void OnDoubleClick(EventArgs e) { DoubleClick?.Invoke(this, e); grid?.RaiseDoubleClick(e); }
        protected void OnKeyDown(KeyEventArgs e) { KeyDown?.Invoke(this, e); if (!e.Handled) grid?.RaiseKeyDown(e); }

        protected bool Initializing { get; private set; }
        public void BeginInit() { Initializing = true; }
        public void EndInit() { Initializing = false; OnInitialized(); }
        protected virtual void OnInitialized() { }
    }

    /// <summary>A view with columns over the rows of a data source (a CurrencyManager list).</summary>
    public class ColumnView : BaseView
    {
        private object dataSource;
        private CurrencyManager manager;
        private IList rawList;
        private int lastFocused = GridControl.InvalidRowHandle, updateLock;

        public ColumnView()
        {
            Columns = new GridColumnCollection { View = this };
            SortInfo = new GridColumnSortInfoCollection { View = this };
            OptionsBehavior.changed = OnOptionsChanged;
            OptionsView.changed = OnOptionsChanged;
        }

        public GridColumnCollection Columns { get; }
        public GridColumnSortInfoCollection SortInfo { get; }
        public GridFormatRuleCollection FormatRules { get; } = new GridFormatRuleCollection();
        public ViewOptionsBehavior OptionsBehavior { get; } = new ViewOptionsBehavior();
        public ViewOptionsView OptionsView { get; } = new ViewOptionsView();
        public ViewOptionsStored OptionsCustomization { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsFilter { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsFind { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsPrint { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsSelection { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsMenu { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsDetail { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsNavigation { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsEditForm { get; } = new ViewOptionsStored();

        public event FocusedRowChangedEventHandler FocusedRowChanged;
        public event CellValueChangedEventHandler CellValueChanged;
        public event RowObjectEventHandler RowUpdated;

        public object DataSource { get { return dataSource; } }

        internal override void SetDataSource(object value)
        {
            DetachManager();
            if (addingSource != null) { addingSource.AddingNew -= SourceAddingNew; addingSource.ListChanged -= SourceListChanged; }
            addingSource = value as BindingSource;
            if (addingSource != null) { addingSource.AddingNew += SourceAddingNew; addingSource.ListChanged += SourceListChanged; }
            dataSource = value;
            rawList = DevExpress.XtraEditors.Repository.ListHelper.GetList(value);
            if (Columns.Count == 0 && value != null && OptionsBehavior.AutoPopulateColumns) PopulateColumns();
            EnsureManager(); // before the control binds, so ManagerListChanged runs ahead of its handlers
            BindControl(value);
            lastFocused = FocusedRowHandle;
            OnDataChanged();
        }

        // Mono's BindingSource.AddNew leaves Position where it was; on .NET it moves to the new row.
        private BindingSource addingSource;
        private bool addingNew;
        private void SourceAddingNew(object sender, AddingNewEventArgs e) { addingNew = true; }
        private void SourceListChanged(object sender, ListChangedEventArgs e)
        {
            if (!addingNew || e.ListChangedType != ListChangedType.ItemAdded) return;
            addingNew = false;
            addingSource.Position = e.NewIndex;
        }

        /// <summary>Adds a column per field of the data source.</summary>
        public void PopulateColumns()
        {
            var list = DevExpress.XtraEditors.Repository.ListHelper.GetList(dataSource);
            if (list == null) return;
            int i = 0;
            foreach (PropertyDescriptor p in DevExpress.XtraEditors.Repository.ListHelper.GetItemProperties(list))
                if (p.IsBrowsable && !typeof(IList).IsAssignableFrom(p.PropertyType) || p.PropertyType == typeof(string) || p.PropertyType == typeof(byte[]))
                    Columns.Add(new GridColumn { FieldName = p.Name, Caption = p.DisplayName, VisibleIndex = i++ });
        }

        internal override void ResetManager() { DetachManager(); EnsureManager(); OnDataChanged(); }

        /// <summary>The CurrencyManager of the data source in the grid's BindingContext.</summary>
        protected CurrencyManager Manager { get { EnsureManager(); return manager; } }

        private void EnsureManager()
        {
            if (manager != null || dataSource == null || GridControl == null) return;
            var ctx = GridControl.BindingContext;
            if (ctx == null) return;
            try { manager = (CurrencyManager)ctx[dataSource]; } catch (Exception) { manager = null; return; }
            manager.PositionChanged += ManagerPositionChanged;
            manager.ListChanged += ManagerListChanged;
        }

        private void DetachManager()
        {
            if (manager == null) return;
            manager.PositionChanged -= ManagerPositionChanged;
            manager.ListChanged -= ManagerListChanged;
            manager = null;
        }

        private void ManagerPositionChanged(object sender, EventArgs e) { OnPositionChanged(); }
        private void ManagerListChanged(object sender, ListChangedEventArgs e)
        {
            // Mono's CurrencyManager keeps its old position while a BindingSource's list is replaced
            // by a shorter one, and the bound grid and editors then fail on it: bring it in range.
            if (manager != null && manager.Position >= manager.Count) ListPosition.SetValue(manager, manager.Count - 1);
            if (updateLock == 0) OnDataChanged();
        }
        private static readonly System.Reflection.FieldInfo ListPosition = typeof(CurrencyManager).GetField("listposition", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance);

        /// <summary>The rows in view order.</summary>
        protected IList List { get { var m = Manager; return m != null ? m.List : rawList; } }

        protected virtual void BindControl(object value) { }
        protected virtual void OnDataChanged() { }
        internal virtual void OnColumnsChanged() { }
        internal virtual void OnSortChanged() { }
        protected virtual void OnOptionsChanged() { }

        protected virtual void OnPositionChanged()
        {
            int now = FocusedRowHandle;
            if (now == lastFocused) return;
            int prev = lastFocused; lastFocused = now;
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, now));
        }

        /// <summary>Raises FocusedRowChanged when the focused row differs from the last one reported.</summary>
        protected void CheckFocusedRowChanged() { OnPositionChanged(); }

        // Row handles: a handle is a position in the view order (ListIndex maps it to the list).
        protected virtual int ListIndex(int rowHandle) { return rowHandle; }
        protected virtual int RowHandleOf(int listIndex) { return listIndex; }

        public virtual int RowCount { get { return List?.Count ?? 0; } }
        public int DataRowCount { get { return List?.Count ?? 0; } }

        public virtual bool IsValidRowHandle(int rowHandle) { return rowHandle >= 0 && rowHandle < RowCount; }
        public bool IsNewItemRow(int rowHandle) { return rowHandle == GridControl.NewItemRowHandle; }
        public bool IsDataRow(int rowHandle) { return rowHandle >= 0; }
        /// <summary>
        /// Always false here, as rows are never grouped. In DevExpress, the negative handles of
        /// group rows give true.
        /// </summary>
        public bool IsGroupRow(int rowHandle) { return false; }

        public virtual int FocusedRowHandle
        {
            get
            {
                var m = Manager;
                if (m != null) return m.Count > 0 && m.Position >= 0 ? RowHandleOf(m.Position) : GridControl.InvalidRowHandle;
                return rawList != null && rawList.Count > 0 ? 0 : GridControl.InvalidRowHandle;
            }
            set
            {
                var m = Manager;
                if (m != null && IsValidRowHandle(value)) m.Position = ListIndex(value);
                CheckFocusedRowChanged();
            }
        }

        public bool IsFirstRow { get { return FocusedRowHandle == 0; } }
        public bool IsLastRow { get { return FocusedRowHandle == RowCount - 1; } }

        public virtual object GetRow(int rowHandle)
        {
            var list = List;
            int i = ListIndex(rowHandle);
            return list != null && i >= 0 && i < list.Count ? list[i] : null;
        }
        public object GetFocusedRow() { return GetRow(FocusedRowHandle); }
        public DataRow GetDataRow(int rowHandle) { return (GetRow(rowHandle) as DataRowView)?.Row ?? GetRow(rowHandle) as DataRow; }
        public DataRow GetFocusedDataRow() { return GetDataRow(FocusedRowHandle); }

        private GridColumn ColumnOf(string fieldName) { return Columns[fieldName] ?? new GridColumn { FieldName = fieldName }; }

        public virtual object GetRowCellValue(int rowHandle, string fieldName)
        {
            var row = GetRow(rowHandle);
            return row == null ? null : DevExpress.XtraEditors.Repository.ListHelper.GetValue(row, fieldName, null);
        }
        public object GetRowCellValue(int rowHandle, GridColumn column) { return column == null ? null : GetRowCellValue(rowHandle, column.FieldName); }
        public object GetFocusedRowCellValue(string fieldName) { return GetRowCellValue(FocusedRowHandle, fieldName); }
        public object GetFocusedRowCellValue(GridColumn column) { return GetRowCellValue(FocusedRowHandle, column); }
        public string GetRowCellDisplayText(int rowHandle, GridColumn column) { return column == null ? "" : column.GetDisplayText(GetRowCellValue(rowHandle, column)); }
        public string GetRowCellDisplayText(int rowHandle, string fieldName) { return GetRowCellDisplayText(rowHandle, ColumnOf(fieldName)); }
        public string GetFocusedRowCellDisplayText(GridColumn column) { return GetRowCellDisplayText(FocusedRowHandle, column); }
        public string GetFocusedRowCellDisplayText(string fieldName) { return GetRowCellDisplayText(FocusedRowHandle, fieldName); }

        /// <summary>Writes a field of a row (through its property or DataRow column) and raises CellValueChanged.</summary>
        public virtual void SetRowCellValue(int rowHandle, string fieldName, object value)
        {
            var row = GetRow(rowHandle);
            if (row == null) return;
            if (row is DataRowView drv) drv[fieldName] = value ?? DBNull.Value;
            else
            {
                var p = TypeDescriptor.GetProperties(row).Find(fieldName, true);
                if (p == null || p.IsReadOnly) return;
                if (value != null && !(value is DBNull) && !p.PropertyType.IsInstanceOfType(value))
                {
                    var t = Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
                    try { value = Convert.ChangeType(value, t); } catch (Exception) { }
                }
                p.SetValue(row, value is DBNull ? null : value);
            }
            RefreshRow(rowHandle);
            RaiseCellValueChanged(rowHandle, ColumnOf(fieldName), value);
        }
        public void SetRowCellValue(int rowHandle, GridColumn column, object value) { SetRowCellValue(rowHandle, column.FieldName, value); }
        public void SetFocusedRowCellValue(string fieldName, object value) { SetRowCellValue(FocusedRowHandle, fieldName, value); }
        public void SetFocusedRowCellValue(GridColumn column, object value) { SetRowCellValue(FocusedRowHandle, column, value); }

        protected void RaiseCellValueChanged(int rowHandle, GridColumn column, object value) { CellValueChanged?.Invoke(this, new CellValueChangedEventArgs(rowHandle, column, value)); }
        protected void RaiseRowUpdated(int rowHandle) { RowUpdated?.Invoke(this, new RowObjectEventArgs(rowHandle, GetRow(rowHandle))); }

        public virtual void RefreshRow(int rowHandle) { }

        /// <summary>Re-reads the list (for lists that do not report their changes).</summary>
        public override void RefreshData()
        {
            if (dataSource is BindingSource bs) bs.ResetBindings(false);
            else Manager?.Refresh();
            rawList = DevExpress.XtraEditors.Repository.ListHelper.GetList(dataSource);
            OnDataChanged();
            CheckFocusedRowChanged();
        }

        public void DeleteRow(int rowHandle)
        {
            var m = Manager;
            if (m != null && IsValidRowHandle(rowHandle)) { m.RemoveAt(ListIndex(rowHandle)); OnDataChanged(); }
        }
        /// <summary>
        /// Deletes only the focused row in this stub, whether or not it is selected. DevExpress
        /// deletes every selected row.
        /// </summary>
        public void DeleteSelectedRows() { DeleteRow(FocusedRowHandle); }
        /// <summary>The position in the bound list of the row at rowHandle.</summary>
        public int GetDataSourceRowIndex(int rowHandle) { return ListIndex(rowHandle); }

        public void MoveFirst() { if (RowCount > 0) FocusedRowHandle = 0; }
        public void MoveLast() { if (RowCount > 0) FocusedRowHandle = RowCount - 1; }
        public void MoveNext() { if (FocusedRowHandle + 1 < RowCount) FocusedRowHandle = FocusedRowHandle + 1; }
        public void MovePrev() { if (FocusedRowHandle > 0) FocusedRowHandle = FocusedRowHandle - 1; }
        /// <summary>
        /// Jumps to the last row in this base class (GridView and the card views override it).
        /// DevExpress moves the focus one page down.
        /// </summary>
        public virtual void MoveNextPage() { MoveLast(); }
        public virtual void MovePrevPage() { MoveFirst(); }

        public void BeginUpdate() { updateLock++; }
        /// <summary>Set when columns changed while the view was locked: EndUpdate then rebuilds them (and only then,
        /// as a rebuild under an edit or a row change loses the grid's current cell).</summary>
        internal bool ColumnsPending;
        public void EndUpdate() { if (updateLock > 0) updateLock--; if (updateLock == 0) { if (ColumnsPending) OnColumnsChanged(); OnDataChanged(); } }
        public void BeginDataUpdate() { BeginUpdate(); }
        public void EndDataUpdate() { EndUpdate(); }
        public void BeginSort() { BeginUpdate(); }
        public void EndSort() { EndUpdate(); }
        protected bool IsLocked { get { return updateLock > 0 || Initializing; } }
        protected override void OnInitialized() { OnColumnsChanged(); OnDataChanged(); }

        public virtual void BestFitColumns() { }
        public virtual void CloseEditor() { }
        public virtual bool PostEditor() { return true; }
        /// <summary>
        /// Always returns true and raises no row validation here. DevExpress validates the focused
        /// row first and returns false when that fails.
        /// </summary>
        public virtual bool UpdateCurrentRow() { CloseEditor(); Manager?.EndCurrentEdit(); return true; }
        public virtual void ShowEditor() { }
        public virtual void HideEditor() { }
        public virtual bool IsEditing { get { return false; } }

        /// <summary>The field values of all rows, for summaries and sorting.</summary>
        protected IEnumerable<object> ColumnValues(string fieldName)
        {
            var list = List;
            if (list == null) yield break;
            var props = DevExpress.XtraEditors.Repository.ListHelper.GetItemProperties(list);
            foreach (var row in list) yield return DevExpress.XtraEditors.Repository.ListHelper.GetValue(row, fieldName, props);
        }

        /// <summary>The appearance that the format rules give a row, or null.</summary>
        protected AppearanceObject RuleAppearance(int rowHandle)
        {
            AppearanceObject result = null;
            var row = GetRow(rowHandle);
            if (row == null) return null;
            foreach (var rule in FormatRules)
            {
                var a = rule.Match(f => DevExpress.XtraEditors.Repository.ListHelper.GetValue(row, f, null));
                // Only rules with ApplyToRow set have any effect here. A rule for a column's cells
                // alone is never applied, unlike DevExpress, which styles that column's cells.
                if (a != null && rule.ApplyToRow) result = a;
            }
            return result;
        }

        public ColumnSortOrder GetSortOrder(GridColumn column) { return column.SortOrder; }

        public void ClearSorting() { foreach (var c in Columns) c.SortOrder = ColumnSortOrder.None; SortInfo.Clear(); }

        /// <summary>Writes each column's visibility, order and width to an XML file.</summary>
        public void SaveLayoutToXml(string path)
        {
            // Writes its own small format of Column elements under a Layout root.
            // RestoreLayoutFromXml reads only that format, not the different XML that DevExpress
            // writes for a whole view's layout.
            new XElement("Layout", Columns.Select(c => new XElement("Column",
                new XAttribute("Name", c.Name ?? c.FieldName ?? ""), new XAttribute("FieldName", c.FieldName ?? ""),
                new XAttribute("Visible", c.Visible), new XAttribute("VisibleIndex", c.VisibleIndex), new XAttribute("Width", c.Width)))).Save(path);
        }

        /// <summary>Gives the columns named in the file the visibility, order and width stored there.</summary>
        public void RestoreLayoutFromXml(string path)
        {
            BeginUpdate();
            try
            {
                foreach (var x in XElement.Load(path).Elements("Column"))
                {
                    var c = Columns.Find(col => (col.Name ?? col.FieldName ?? "") == (string)x.Attribute("Name")) ?? Columns[(string)x.Attribute("FieldName")];
                    if (c == null) continue;
                    c.Visible = (bool)x.Attribute("Visible");
                    c.VisibleIndex = (int)x.Attribute("VisibleIndex");
                    c.Width = (int)x.Attribute("Width");
                }
            }
            finally { EndUpdate(); }
            LayoutRestored();
        }

        protected virtual void LayoutRestored() { }

        /// <summary>Shows the rows as text in a preview window (no printer here).</summary>
        public void ShowPrintPreview()
        {
            var cols = Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex).ToList();
            var sb = new System.Text.StringBuilder();
            sb.AppendLine(string.Join("\t", cols.Select(c => c.Caption)));
            for (int h = 0; h < RowCount; h++) sb.AppendLine(string.Join("\t", cols.Select(c => GetRowCellDisplayText(h, c))));
            var form = new Form { Text = ViewCaption ?? "Print preview", Size = new Size(800, 600), StartPosition = FormStartPosition.CenterScreen };
            form.Controls.Add(new TextBox { Multiline = true, ReadOnly = true, ScrollBars = ScrollBars.Both, WordWrap = false, Dock = DockStyle.Fill, Text = sb.ToString(), Font = new Font(FontFamily.GenericMonospace, 9f) });
            form.ShowDialog();
        }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    using DevExpress.XtraGrid.Columns;
    using DevExpress.XtraGrid.Views.Base;

    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }
    public enum GridBestFitMode { Default, Fast, Full }
    public enum NewItemRowPosition { None, Top, Bottom }

    public class RowCellClickEventArgs : MouseEventArgs
    {
        public RowCellClickEventArgs(MouseEventArgs e, int rowHandle, GridColumn column, object cellValue) : base(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        { RowHandle = rowHandle; Column = column; CellValue = cellValue; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public object CellValue { get; }
        public bool Handled { get; set; }
    }
    public delegate void RowCellClickEventHandler(object sender, RowCellClickEventArgs e);

    /// <summary>A DataGridView that offers its keys (including Enter/Tab while editing) to ProcessGridKey first.</summary>
    internal class GridDataGridView : DataGridView
    {
        internal Func<KeyEventArgs, bool> KeyHook;
        private Keys offered = Keys.None;
        protected override bool ProcessDialogKey(Keys keyData)
        {
            offered = keyData;
            try
            {
                if (KeyHook != null && KeyHook(new KeyEventArgs(keyData))) return true;
                return base.ProcessDialogKey(keyData);
            }
            finally { offered = Keys.None; }
        }
        protected override bool ProcessDataGridViewKey(KeyEventArgs e)
        {
            if (e.KeyData != offered && KeyHook != null && KeyHook(e)) return true;
            return base.ProcessDataGridViewKey(e);
        }
        // When the data source is swapped for a shorter list, Mono rebuilds the rows while its
        // CurrencyManager still holds the old position: moving or leaving the current cell then
        // reads past the list. The rows are rebuilt anyway, so such a move is skipped.
        protected override void OnCellLeave(DataGridViewCellEventArgs e)
        {
            if (e.RowIndex < 0 || e.RowIndex >= Rows.Count || e.ColumnIndex < 0 || e.ColumnIndex >= Rows.SharedRow(e.RowIndex).Cells.Count) return;
            base.OnCellLeave(e);
        }
        // Mono focuses a clicked grid only when its container doesn't hold it as active already, as a
        // container still does after a message box took the focus away: the click then left keys nowhere.
        protected override void OnMouseDown(MouseEventArgs e) { if (!ContainsFocus) Focus(); base.OnMouseDown(e); }
        /// <summary>The row the current cell is moving to (Mono raises RowLeave for a move within the row too).</summary>
        internal int TargetRow = -1;
        protected override bool SetCurrentCellAddressCore(int columnIndex, int rowIndex, bool setAnchorCellAddress, bool validateCurrentCell, bool throughMouseClick)
        {
            TargetRow = rowIndex;
            try { return base.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick); }
            catch (IndexOutOfRangeException) { return false; }
            catch (ArgumentOutOfRangeException) { return false; }
            finally { TargetRow = -1; }
        }
    }

    /// <summary>Rows and columns in a DataGridView bound to the data source; an optional footer shows column summaries.</summary>
    public class GridView : ColumnView
    {
        private readonly Panel host = new Panel();
        private readonly DataGridView dgv;
        private readonly Label footer = new Label { Dock = DockStyle.Bottom, Height = 20, Visible = false, TextAlign = ContentAlignment.MiddleRight, AutoEllipsis = true };
        private readonly Dictionary<DataGridViewColumn, GridColumn> map = new Dictionary<DataGridViewColumn, GridColumn>();
        private bool rowDirty, building;

        public event RowCellClickEventHandler RowCellClick;

        public GridView()
        {
            dgv = new GridDataGridView
            {
                KeyHook = e => GridControl != null && GridControl.RaiseProcessGridKey(e),
                Dock = DockStyle.Fill, AutoGenerateColumns = false, SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                MultiSelect = false, AllowUserToAddRows = false, AllowUserToDeleteRows = false, AllowUserToResizeRows = false,
                // As DevExpress: a click focuses a cell (the Delete key then reaches KeyDown), typing or F2 opens its editor.
                BackgroundColor = SystemColors.Window, RowHeadersWidth = 24, EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
            };
            host.Controls.Add(dgv);
            host.Controls.Add(footer);
            host.Controls.Add(groupList);
            groupList.DoubleClick += (s, e) => ExpandAllGroups();
            host.Controls.Add(newRow);
            newRow.DataError += (s, e) => { e.ThrowException = false; e.Cancel = false; };
            newRow.CellEnter += (s, e) => newRowCurrent = true;
            newRow.Leave += (s, e) => PostNewRow();
            newRow.KeyHook = e => { if (e.KeyData != Keys.Enter) return false; newRow.EndEdit(); PostNewRow(); newRowCurrent = true; return true; };
            dgv.CellEnter += (s, e) => { if (newRowCurrent) PostNewRow(); };
            dgv.DataError += (s, e) => { e.ThrowException = false; e.Cancel = false; };
            dgv.CellFormatting += CellFormatting;
            dgv.CurrentCellChanged += (s, e) => { if (!building) CheckFocusedRowChanged(); };
            dgv.CellMouseClick += (s, e) =>
            {
                if (e.RowIndex < 0) return;
                GridColumn col = e.ColumnIndex >= 0 && map.TryGetValue(dgv.Columns[e.ColumnIndex], out var c) ? c : null;
                int handle = HandleOfRow(e.RowIndex);
                RowCellClick?.Invoke(this, new RowCellClickEventArgs(e, handle, col, col == null ? null : GetRowCellValue(handle, col)));
            };
            dgv.Click += (s, e) => OnClick(e);
            dgv.DoubleClick += (s, e) => OnDoubleClick(e);
            dgv.KeyDown += (s, e) => OnKeyDown(e);
            dgv.CellValueChanged += (s, e) =>
            {
                if (building || e.RowIndex < 0 || e.ColumnIndex < 0) return;
                rowDirty = true;
                if (map.TryGetValue(dgv.Columns[e.ColumnIndex], out var col)) RaiseCellValueChanged(HandleOfRow(e.RowIndex), col, dgv.Rows[e.RowIndex].Cells[e.ColumnIndex].Value);
                UpdateFooter();
            };
            dgv.CurrentCellDirtyStateChanged += (s, e) => { if (dgv.CurrentCell is DataGridViewCheckBoxCell) dgv.CommitEdit(DataGridViewDataErrorContexts.Commit); };
            dgv.CellFormatting += LookupText;
            newRow.CellFormatting += LookupText;
            dgv.EditingControlShowing += (s, e) => { if (e.Control is ComboBox cb && dgv.CurrentCell?.Value != null) try { cb.SelectedValue = dgv.CurrentCell.Value; } catch (Exception) { } };
            // RowUpdated once an edited row loses the focus, while it is still the current item (Mono raises no RowValidated).
            dgv.RowLeave += (s, e) => { if (((GridDataGridView)dgv).TargetRow != e.RowIndex) PostRow(e.RowIndex); };
            dgv.Leave += (s, e) => PostRow(dgv.CurrentCell?.RowIndex ?? -1);
        }

        private void PostRow(int rowIndex)
        {
            if (!rowDirty || building || rowIndex < 0) return;
            rowDirty = false;
            bool focused = dgv.Focused;
            RaiseRowUpdated(HandleOfRow(rowIndex));
            if (focused && !dgv.Focused) dgv.Focus(); // Mono gives no focus back after a handler's message box
        }

        public override Control ViewControl { get { return host; } }
        public DrawFocusRectStyle FocusRectStyle { get; set; }
        private int groupCount;
        /// <summary>Number of grouped columns (grouping is stored, rows are shown ungrouped).</summary>
        public int GroupCount { get { return Math.Max(groupCount, Columns.Count(c => c.GroupIndex >= 0)); } set { groupCount = value; } }
        public int SelectedRowsCount { get { return dgv.SelectedRows.Count; } }
        /// <summary>
        /// Always null here. In DevExpress, a detail view returns its master view.
        /// </summary>
        public GridView ParentView { get { return null; } }

        private int HandleOfRow(int rowIndex)
        {
            if (rowIndex >= 0 && rowIndex < dgv.Rows.Count && dgv.Rows[rowIndex].IsNewRow) return GridControl.NewItemRowHandle;
            return rowIndex;
        }

        protected override void BindControl(object value)
        {
            building = true;
            rowDirty = false;
            try { dgv.DataSource = null; BuildColumns(); dgv.DataSource = value; ApplyOptions(); ApplySort(); }
            finally { building = false; }
        }

        internal override void OnColumnsChanged() { ColumnsPending = IsLocked; if (!IsLocked) { building = true; try { BuildColumns(); } finally { building = false; } AutoHeightRows(); } }
        internal override void OnSortChanged() { if (!IsLocked) ApplySort(); }
        protected override void OnOptionsChanged() { ApplyOptions(); }
        protected override void OnDataChanged() { dgv.Invalidate(); UpdateFooter(); if (groupsCollapsed) ShowGroups(); }
        protected override void LayoutRestored() { OnColumnsChanged(); }

        private void BuildColumns()
        {
            dgv.Columns.Clear();
            map.Clear();
            bool editable = OptionsBehavior.Editable && !OptionsBehavior.ReadOnly;
            foreach (var c in Columns.Where(c => c.Visible && c.VisibleIndex >= 0).OrderBy(c => c.VisibleIndex))
            {
                DataGridViewColumn dc;
                bool colEditable = editable && c.OptionsColumn.AllowEdit && !c.OptionsColumn.ReadOnly && !(c.ColumnEdit?.ReadOnly ?? false);
                if (c.ColumnEdit is RepositoryItemCheckEdit || (c.ColumnEdit == null && FieldType(c.FieldName) == typeof(bool)))
                    dc = new DataGridViewCheckBoxColumn();
                else if (c.ColumnEdit is RepositoryItemLookUpEditBase lk && colEditable)
                {
                    var entries = lk.GetEntries();
                    dc = new DataGridViewComboBoxColumn { CellTemplate = new LookupCell(), DataSource = entries, DisplayMember = "Text", ValueMember = "Value", DisplayStyle = DataGridViewComboBoxDisplayStyle.Nothing, FlatStyle = FlatStyle.Flat };
                    lk.PropertiesChanged -= LookupChanged; lk.PropertiesChanged += LookupChanged;
                }
                else dc = new DataGridViewTextBoxColumn();
                if (c.ColumnEdit is RepositoryItemMemoEdit || OptionsView.RowAutoHeight) dc.DefaultCellStyle.WrapMode = DataGridViewTriState.True;
                dc.DataPropertyName = c.FieldName;
                dc.Name = c.Name ?? c.FieldName;
                dc.HeaderText = c.Caption;
                dc.Width = Math.Max(c.Width, 5);
                dc.ReadOnly = !colEditable;
                dc.SortMode = DataGridViewColumnSortMode.Automatic;
                var a = c.AppearanceCell;
                if (a.Font != null) dc.DefaultCellStyle.Font = a.Font;
                if (a.ForeColor != Color.Empty) dc.DefaultCellStyle.ForeColor = a.ForeColor;
                if (a.BackColor != Color.Empty) dc.DefaultCellStyle.BackColor = a.BackColor;
                if (a.TextOptions.HAlignment == HorzAlignment.Far) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight;
                else if (a.TextOptions.HAlignment == HorzAlignment.Center) dc.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter;
                map[dc] = c;
                dgv.Columns.Add(dc);
            }
            if (OptionsView.ColumnAutoWidth && dgv.Columns.Count > 0) dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill;
            if (Appearance.Row.Font != null) dgv.DefaultCellStyle.Font = Appearance.Row.Font;
            if (Appearance.HeaderPanel.Font != null) dgv.ColumnHeadersDefaultCellStyle.Font = Appearance.HeaderPanel.Font;
            if (Appearance.FocusedRow.BackColor != Color.Empty) { dgv.DefaultCellStyle.SelectionBackColor = Appearance.FocusedRow.BackColor; dgv.DefaultCellStyle.SelectionForeColor = dgv.DefaultCellStyle.ForeColor; }
            if (Appearance.FocusedRow.ForeColor != Color.Empty) dgv.DefaultCellStyle.SelectionForeColor = Appearance.FocusedRow.ForeColor;
            // Rows as tall as their largest font (Mono draws no text in a row too short for it).
            int rowHeight = dgv.Columns.Cast<DataGridViewColumn>().Select(dc => dc.DefaultCellStyle.Font).Concat(new[] { dgv.DefaultCellStyle.Font })
                .Where(f => f != null).Select(f => f.Height + 6).DefaultIfEmpty(0).Max();
            if (rowHeight > dgv.RowTemplate.Height) dgv.RowTemplate.Height = rowHeight;
            newRow.CurrentCell = null;
            newRow.Rows.Clear();
            newRow.Columns.Clear();
            foreach (DataGridViewColumn dc in dgv.Columns) newRow.Columns.Add((DataGridViewColumn)dc.Clone());
            if (newRow.Columns.Count > 0) { newRow.RowTemplate.Height = dgv.RowTemplate.Height; newRow.Rows.Add(); newRow.AutoSizeColumnsMode = dgv.AutoSizeColumnsMode; }
            newRow.Height = dgv.RowTemplate.Height + 4;
            UpdateFooter();
        }

        private void LookupChanged(object sender, EventArgs e) { OnColumnsChanged(); }

        // Mono's combo box cell shows its value as it is and parses the chosen text as the value:
        // show the lookup's text for the value, and give the cell the value of the chosen text
        // (a bound row refuses the text, and the edit would stay open).
        private class LookupCell : DataGridViewComboBoxCell
        {
            public override object ParseFormattedValue(object formattedValue, DataGridViewCellStyle cellStyle, TypeConverter formattedValueTypeConverter, TypeConverter valueTypeConverter)
            {
                if (DataGridView != null && formattedValue is string text && Lookup(DataGridView, ColumnIndex, text, false, out var value)) return value;
                return base.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter);
            }
        }
        private static void LookupText(object sender, DataGridViewCellFormattingEventArgs e)
        {
            if (e.Value != null && !(e.Value is string) && Lookup((DataGridView)sender, e.ColumnIndex, e.Value, true, out var text)) { e.Value = text; e.FormattingApplied = true; }
        }
        private static bool Lookup(DataGridView g, int column, object key, bool byValue, out object result)
        {
            result = null;
            if (column < 0 || !(g.Columns[column] is DataGridViewComboBoxColumn col) || !(col.DataSource is IList entries)) return false;
            foreach (var entry in entries)
            {
                var props = TypeDescriptor.GetProperties(entry);
                object value = props[col.ValueMember]?.GetValue(entry), text = Convert.ToString(props[col.DisplayMember]?.GetValue(entry));
                if (byValue ? Equals(value, key) : Equals(text, key)) { result = byValue ? text : value; return true; }
            }
            return false;
        }

        private Type FieldType(string field)
        {
            var list = List;
            if (list == null) return null;
            var p = DevExpress.XtraEditors.Repository.ListHelper.GetItemProperties(list).Find(field, true);
            return p == null ? null : Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
        }

        private void ApplyOptions()
        {
            bool editable = OptionsBehavior.Editable && !OptionsBehavior.ReadOnly;
            dgv.ReadOnly = !editable;
            bool allowNew = editable && OptionsView.NewItemRowPosition != NewItemRowPosition.None && OptionsBehavior.AllowAddRows != DefaultBoolean.False;
            newRow.Visible = allowNew;
            newRow.Dock = OptionsView.NewItemRowPosition == NewItemRowPosition.Top ? DockStyle.Top : DockStyle.Bottom;
            dgv.AllowUserToDeleteRows = false; // the Delete key is the screens' own (DevExpress deletes a row on Ctrl+Del only)
            dgv.ColumnHeadersVisible = OptionsView.ShowColumnHeaders;
            dgv.RowHeadersVisible = OptionsView.ShowIndicator;
            dgv.AutoSizeRowsMode = OptionsView.RowAutoHeight ? DataGridViewAutoSizeRowsMode.AllCells : DataGridViewAutoSizeRowsMode.None;
            AutoHeightRows();
            footer.Visible = OptionsView.ShowFooter;
            UpdateFooter();
        }

        /// <summary>Sizes the rows to their text (RowAutoHeight): rows added by a rebind are otherwise not painted under Mono.</summary>
        private void AutoHeightRows() { if (OptionsView.RowAutoHeight && dgv.Rows.Count > 0) dgv.AutoResizeRows(); }

        private void ApplySort()
        {
            var sort = SortInfo.Where(s => s.Column != null && s.SortOrder != ColumnSortOrder.None).Select(s => s.Column)
                .Concat(Columns.Where(c => c.SortOrder != ColumnSortOrder.None)).FirstOrDefault();
            if (sort == null || !(List is IBindingList bl) || !bl.SupportsSorting) return;
            var dc = map.FirstOrDefault(kv => kv.Value == sort).Key;
            if (dc == null) return;
            try { dgv.Sort(dc, sort.SortOrder == ColumnSortOrder.Descending ? ListSortDirection.Descending : ListSortDirection.Ascending); } catch (Exception) { }
        }

        private void UpdateFooter()
        {
            if (!OptionsView.ShowFooter) return;
            var parts = new List<string>();
            foreach (var c in Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex))
                foreach (var s in c.Summary.Where(s => s.SummaryType != SummaryItemType.None))
                    parts.Add(s.Compute(ColumnValues(string.IsNullOrEmpty(s.FieldName) ? c.FieldName : s.FieldName)));
            // All summaries go into one right-aligned label under the grid, spaced apart.
            // DevExpress shows each summary in the footer cell of its own column.
            footer.Text = string.Join("    ", parts);
        }

        private void CellFormatting(object sender, DataGridViewCellFormattingEventArgs e)
        {
            if (e.RowIndex < 0 || e.ColumnIndex < 0 || dgv.Rows[e.RowIndex].IsNewRow) return;
            if (!map.TryGetValue(dgv.Columns[e.ColumnIndex], out var col)) return;
            if (!(dgv.Columns[e.ColumnIndex] is DataGridViewCheckBoxColumn) && !(dgv.Columns[e.ColumnIndex] is DataGridViewComboBoxColumn))
            {
                var text = col.GetDisplayText(e.Value);
                if (e.Value != null && !(e.Value is DBNull) && (col.ColumnEdit != null || !string.IsNullOrEmpty(col.DisplayFormat.FormatString))) { e.Value = text; e.FormattingApplied = true; }
            }
            if (FormatRules.Count > 0)
            {
                var a = RuleAppearance(e.RowIndex);
                if (a != null)
                {
                    if (a.ForeColor != Color.Empty) e.CellStyle.ForeColor = a.ForeColor;
                    if (a.BackColor != Color.Empty) e.CellStyle.BackColor = a.BackColor;
                    var baseFont = e.CellStyle.Font ?? dgv.Font;
                    if (a.Font != null) e.CellStyle.Font = a.Font;
                    else if (a.FontStyleDelta != FontStyle.Regular) e.CellStyle.Font = new Font(baseFont, baseFont.Style | a.FontStyleDelta);
                }
            }
        }

        public override int FocusedRowHandle
        {
            get
            {
                if (newRowCurrent) return GridControl.NewItemRowHandle;
                return base.FocusedRowHandle;
            }
            set
            {
                if (value == GridControl.NewItemRowHandle)
                {
                    if (!newRow.Visible || newRow.Rows.Count == 0) return;
                    newRowCurrent = true;
                    newRow.Focus();
                    CheckFocusedRowChanged();
                    return;
                }
                if (newRowCurrent) PostNewRow();
                if (value < 0 && value != GridControl.NewItemRowHandle) { dgv.ClearSelection(); return; }
                base.FocusedRowHandle = value;
                if (IsValidRowHandle(value) && value < dgv.Rows.Count && dgv.CurrentRow?.Index != value && dgv.Columns.Count > 0)
                {
                    var first = dgv.Columns.Cast<DataGridViewColumn>().Where(c => c.Visible).OrderBy(c => c.DisplayIndex).FirstOrDefault();
                    try { if (first != null) dgv.CurrentCell = dgv.Rows[value].Cells[first.Index]; } catch (Exception) { }
                }
            }
        }

        public override bool IsValidRowHandle(int rowHandle) { return base.IsValidRowHandle(rowHandle) || (rowHandle == GridControl.NewItemRowHandle && newRow.Visible); }

        public override object GetRowCellValue(int rowHandle, string fieldName)
        {
            if (rowHandle == GridControl.NewItemRowHandle)
            {
                var dc = map.FirstOrDefault(kv => string.Equals(kv.Value.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)).Key;
                return newRow.Rows.Count > 0 && dc != null ? newRow.Rows[0].Cells[dc.Index].Value : null;
            }
            return base.GetRowCellValue(rowHandle, fieldName);
        }

        /// <summary>The grid column the focused cell is in.</summary>
        public GridColumn FocusedColumn
        {
            get { return dgv.CurrentCell != null && map.TryGetValue(dgv.Columns[dgv.CurrentCell.ColumnIndex], out var c) ? c : null; }
            set
            {
                var dc = map.FirstOrDefault(kv => kv.Value == value).Key;
                if (dc != null && dgv.CurrentRow != null) dgv.CurrentCell = dgv.CurrentRow.Cells[dc.Index];
            }
        }

        /// <summary>Starts a new row through the list's AddNew (so BindingSource.AddingNew supplies it).</summary>
        public void AddNewRow()
        {
            var m = Manager;
            if (m == null) return;
            if (DataSource is BindingSource bs) bs.AddNew(); else m.AddNew();
            OnDataChanged();
            CheckFocusedRowChanged();
        }

        public override void RefreshRow(int rowHandle) { if (rowHandle >= 0 && rowHandle < dgv.Rows.Count) dgv.InvalidateRow(rowHandle); UpdateFooter(); }
        public override void RefreshData() { base.RefreshData(); dgv.Invalidate(); }
        public void LayoutChanged() { OnColumnsChanged(); }
        public override void BestFitColumns() { dgv.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.DisplayedCells); }
        public override void CloseEditor() { if (dgv.IsCurrentCellInEditMode) dgv.EndEdit(); }
        /// <summary>
        /// Always returns true here, with no check of the edited value. DevExpress returns false
        /// when the editor's value fails validation.
        /// </summary>
        public override bool PostEditor() { CloseEditor(); return true; }
        public override void ShowEditor() { dgv.BeginEdit(true); }
        public override void HideEditor() { dgv.CancelEdit(); }
        public override bool IsEditing { get { return dgv.IsCurrentCellInEditMode; } }

        public void MakeRowVisible(int rowHandle) { MakeRowVisible(rowHandle, false); }
        /// <summary>
        /// The invalidate argument is ignored, and the row is scrolled to the top even when it is
        /// already in view. DevExpress scrolls only as far as needed.
        /// </summary>
        public void MakeRowVisible(int rowHandle, bool invalidate)
        {
            if (rowHandle >= 0 && rowHandle < dgv.Rows.Count && dgv.Rows[rowHandle].Visible)
                try { dgv.FirstDisplayedScrollingRowIndex = rowHandle; } catch (Exception) { }
        }
        public void SelectRow(int rowHandle) { if (rowHandle >= 0 && rowHandle < dgv.Rows.Count) dgv.Rows[rowHandle].Selected = true; }
        public void UnselectRow(int rowHandle) { if (rowHandle >= 0 && rowHandle < dgv.Rows.Count) dgv.Rows[rowHandle].Selected = false; }
        public void ClearSelection() { dgv.ClearSelection(); }
        public void SelectAll() { dgv.SelectAll(); }
        public int[] GetSelectedRows() { return dgv.SelectedRows.Cast<DataGridViewRow>().Select(r => HandleOfRow(r.Index)).OrderBy(i => i).ToArray(); }

        public override void MoveNextPage()
        {
            int page = Math.Max(1, dgv.DisplayedRowCount(false));
            int h = Math.Min(RowCount - 1, Math.Max(0, FocusedRowHandle) + page);
            if (h >= 0) FocusedRowHandle = h;
        }
        public override void MovePrevPage()
        {
            int page = Math.Max(1, dgv.DisplayedRowCount(false));
            if (RowCount > 0) FocusedRowHandle = Math.Max(0, FocusedRowHandle - page);
        }

        // The new item row: a one-row grid of its own under (or over) the rows. Leaving it (or Enter)
        // with values adds a row through the list's AddNew (so BindingSource.AddingNew supplies it),
        // gives it the values, focuses it and raises RowUpdated with NewItemRowHandle.
        private readonly GridDataGridView newRow = new GridDataGridView
        {
            Visible = false, AllowUserToAddRows = false, AllowUserToDeleteRows = false, AllowUserToResizeRows = false, AutoGenerateColumns = false,
            ColumnHeadersVisible = false, RowHeadersVisible = false, ScrollBars = ScrollBars.None, EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
            BackgroundColor = SystemColors.Window,
        };
        private bool newRowCurrent, posting;

        public override bool UpdateCurrentRow() { if (newRowCurrent) PostNewRow(); return base.UpdateCurrentRow(); }

        private void PostNewRow()
        {
            newRowCurrent = false;
            if (posting || newRow.Rows.Count == 0) return;
            newRow.EndEdit();
            var cells = newRow.Rows[0].Cells.Cast<DataGridViewCell>().Where(c => c.Value != null && !(c.Value is DBNull) && !"".Equals(c.Value)).ToList();
            var m = Manager;
            if (cells.Count == 0 || m == null) return;
            posting = true;
            try
            {
                object item;
                if (DataSource is BindingSource bs) item = bs.AddNew(); else { m.AddNew(); item = m.Current; }
                var props = TypeDescriptor.GetProperties(item);
                foreach (var c in cells)
                {
                    var p = props.Find(c.OwningColumn.DataPropertyName, true);
                    if (p == null || p.IsReadOnly) continue;
                    var t = Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType;
                    object v = c.Value;
                    try { if (!t.IsInstanceOfType(v)) v = t == typeof(Guid) ? new Guid(v.ToString()) : Convert.ChangeType(v, t); } catch (Exception) { continue; }
                    p.SetValue(item, v);
                }
                m.EndCurrentEdit();
                foreach (DataGridViewCell c in newRow.Rows[0].Cells) c.Value = null;
                int index = m.List.IndexOf(item);
                if (index >= 0) m.Position = index;
                dgv.Invalidate();
                RaiseRowUpdated(GridControl.NewItemRowHandle);
            }
            finally { posting = false; }
        }

        // Grouping: rows are shown ungrouped; with all groups collapsed a list of the group rows
        // (the grouped column's text and its row count) takes the grid's place.
        private readonly ListBox groupList = new ListBox { Dock = DockStyle.Fill, Visible = false, IntegralHeight = false };
        private bool groupsCollapsed;
        public void ExpandAllGroups() { groupsCollapsed = false; ShowGroups(); }
        public void CollapseAllGroups() { groupsCollapsed = GroupCount > 0; ShowGroups(); }
        /// <summary>Whether a group row (a negative handle) shows its rows.</summary>
        public bool GetRowExpanded(int rowHandle) { return rowHandle < 0 && GroupCount > 0 && !groupsCollapsed; }
        private void ShowGroups()
        {
            groupList.Visible = groupsCollapsed;
            dgv.Visible = !groupsCollapsed;
            if (!groupsCollapsed) return;
            var col = Columns.FirstOrDefault(c => c.GroupIndex >= 0) ?? SortInfo.Select(i => i.Column).FirstOrDefault(c => c != null);
            groupList.Items.Clear();
            if (col == null) return;
            foreach (var g in Enumerable.Range(0, RowCount).GroupBy(h => GetRowCellDisplayText(h, col)))
                groupList.Items.Add(col.Caption + ": " + g.Key + " (" + g.Count() + ")");
        }
    }
}

namespace DevExpress.XtraGrid.Views.Layout
{
    using DevExpress.XtraGrid.Columns;
    using DevExpress.XtraGrid.Views.Base;
    using DevExpress.XtraGrid.Views.Layout.Events;

    public enum CardsAlignment { Center, Near, Far }
    public enum FieldTextAlignMode { AlignGlobal, AlignInGroups, AutoSize, CustomSize }
    public enum LayoutViewMode { SingleRecord, Row, Column, MultiRow, MultiColumn, Carousel }
    public enum ScrollBarOrientation { Default, Horizontal, Vertical }

    /// <summary>Layout items of a card (designer placement, stored).</summary>
    public class LayoutViewField : DevExpress.XtraLayout.LayoutControlItem
    {
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public int EditorPreferredWidth { get; set; }
        public DefaultBoolean HighlightFocusedItem { get; set; }
        public LayoutItemImageOptions ImageOptions { get; } = new LayoutItemImageOptions();
        public Size MaxSize { get; set; }
        public Size MinSize { get; set; }
        public DevExpress.XtraLayout.Utils.Padding Padding { get; set; }
        public DevExpress.XtraLayout.Utils.Padding Spacing { get; set; }
        public DevExpress.XtraLayout.SizeConstraintsType SizeConstraintsType { get; set; }
        public DevExpress.XtraLayout.TextAlignModeItem TextAlignMode { get; set; }
        public Locations TextLocation { get; set; }
        public int TextToControlDistance { get; set; }
        public TableLayoutItemOptions OptionsTableLayoutItem { get; } = new TableLayoutItemOptions();
    }

    public class LayoutItemImageOptions
    {
        public ContentAlignment Alignment { get; set; }
        public int ImageToTextDistance { get; set; }
    }

    public class TableLayoutItemOptions
    {
        public int ColumnIndex { get; set; }
        public int RowIndex { get; set; }
    }

    public class LayoutViewCard : DevExpress.XtraLayout.LayoutControlGroup
    {
        public AppearanceObject AppearanceGroup { get; } = new AppearanceObject();
        public AppearanceObject AppearanceItemCaption { get; } = new AppearanceObject();
        public TabPageAppearances AppearanceTabPage { get; } = new TabPageAppearances();
        public CaptionImageOptions CaptionImageOptions { get; } = new CaptionImageOptions();
        public string CustomizationFormText { get; set; }
        public GroupElementLocation HeaderButtonsLocation { get; set; }
        public ViewOptionsStored OptionsItemText { get; } = new ViewOptionsStored();
        public DevExpress.XtraLayout.Utils.Padding Padding { get; set; }
        public DevExpress.XtraLayout.Utils.Padding Spacing { get; set; }
        public Locations TextLocation { get; set; }
    }

    public class CaptionImageOptions { public DefaultBoolean AllowGlyphSkinning { get; set; } }

    public class TabPageAppearances
    {
        public AppearanceObject Header { get; } = new AppearanceObject();
        public AppearanceObject HeaderActive { get; } = new AppearanceObject();
        public AppearanceObject HeaderDisabled { get; } = new AppearanceObject();
        public AppearanceObject HeaderHotTracked { get; } = new AppearanceObject();
        public AppearanceObject PageClient { get; } = new AppearanceObject();
    }

    /// <summary>Base of the card views: one button per row (a page of them), the visible fields' text on it.</summary>
    public class CardViewBase : ColumnView
    {
        private readonly FlowLayoutPanel panel = new FlowLayoutPanel { AutoScroll = true, BackColor = SystemColors.Window };
        private int[] order = new int[0];
        private int focused = GridControl.InvalidRowHandle, pageStart;
        private bool unfocused; // code set an invalid handle: no card is focused until a card or the data position is chosen again
        private readonly List<Button> cards = new List<Button>();

        public event CardClickEventHandler CardClick;
        public event LayoutViewFieldValueStyleEventHandler CustomFieldValueStyle;
        public event RowCellCustomDrawEventHandler CustomDrawCardFieldValue;

        public CardViewBase()
        {
            Appearance.Card.Changed += (s, e) => { foreach (var b in cards) StyleCard(b, Appearance.Card); };
            panel.Resize += (s, e) => { if (PageSize > 0) Rebuild(); };
            panel.Click += (s, e) => OnClick(e);
        }

        public override Control ViewControl { get { return panel; } }
        public Size CardMinSize { get; set; } = new Size(120, 60);
        public int CardHorzInterval { get; set; } = 4;
        public int CardVertInterval { get; set; } = 4;
        public bool DetailAutoHeight { get; set; }
        public ViewOptionsStored OptionsItemText { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsMultiRecordMode { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsSingleRecordMode { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsCarouselMode { get; } = new ViewOptionsStored();
        public ViewOptionsStored OptionsHeaderPanel { get; } = new ViewOptionsStored();

        /// <summary>Cards per page: MaxCardColumns x MaxCardRows where set, else as many as fit.</summary>
        private int PageSize
        {
            get
            {
                int cols = OptionsMultiRecordMode.MaxCardColumns, rows = OptionsMultiRecordMode.MaxCardRows;
                var size = CardSize;
                int fitCols = Math.Max(1, panel.ClientSize.Width / (size.Width + CardHorzInterval * 2));
                int fitRows = Math.Max(1, panel.ClientSize.Height / (size.Height + CardVertInterval * 2));
                if (cols <= 0) cols = fitCols;
                if (rows <= 0 || rows > fitRows) rows = fitRows;
                return panel.ClientSize.Height == 0 ? 0 : cols * rows;
            }
        }

        private Size CardSize { get { return new Size(Math.Max(40, CardMinSize.Width), Math.Max(30, CardMinSize.Height)); } }

        protected override int ListIndex(int rowHandle) { return rowHandle >= 0 && rowHandle < order.Length ? order[rowHandle] : rowHandle; }
        protected override int RowHandleOf(int listIndex) { int h = Array.IndexOf(order, listIndex); return h >= 0 ? h : listIndex; }

        public override int FocusedRowHandle
        {
            get { return focused; }
            set
            {
                if (IsValidRowHandle(value)) { unfocused = false; focused = value; base.FocusedRowHandle = value; }
                else { unfocused = value < 0; focused = value < 0 ? value : focused; CheckFocusedRowChanged(); }
                HighlightFocused();
            }
        }

        protected override void OnPositionChanged()
        {
            var m = Manager;
            if (!unfocused && m != null && m.Count > 0 && m.Position >= 0) focused = RowHandleOf(m.Position);
            base.OnPositionChanged();
            HighlightFocused();
        }

        protected override void BindControl(object value) { }
        protected override void OnDataChanged() { unfocused = false; Rebuild(); }
        internal override void OnColumnsChanged() { if (!IsLocked) Rebuild(); }
        internal override void OnSortChanged() { if (!IsLocked) Rebuild(); }

        private IEnumerable<GridColumn> ShownColumns()
        {
            var hidden = new HashSet<object>(HiddenFields());
            // A layout column with a field shows while its field is on the card (not hidden), as the designer leaves Visible unset.
            return Columns.Where(c => c is LayoutViewColumn lc && lc.LayoutViewField != null ? !hidden.Contains(lc.LayoutViewField) : c.Visible)
                          .OrderBy(c => c.VisibleIndex < 0 ? int.MaxValue : c.VisibleIndex);
        }

        protected virtual IEnumerable<object> HiddenFields() { yield break; }

        /// <summary>Builds the row order (sorted by the sort columns) and the buttons of the current page.</summary>
        private void Rebuild()
        {
            if (IsLocked) return;
            var list = List;
            int n = list?.Count ?? 0;
            var idx = Enumerable.Range(0, n);
            var sorts = SortInfo.Where(s => s.Column != null && s.SortOrder != ColumnSortOrder.None).Select(s => s.Column).Concat(Columns.Where(c => c.SortOrder != ColumnSortOrder.None)).Distinct().ToList();
            if (sorts.Count > 0 && n > 0)
            {
                var props = DevExpress.XtraEditors.Repository.ListHelper.GetItemProperties(list);
                IOrderedEnumerable<int> sorted = null;
                foreach (var c in sorts)
                {
                    Func<int, object> key = i => DevExpress.XtraEditors.Repository.ListHelper.GetValue(list[i], c.FieldName, props) is IComparable v ? v : null;
                    var cmp = Comparer<object>.Create((a, b) => a == null ? (b == null ? 0 : -1) : b == null ? 1 : ((IComparable)a).CompareTo(b));
                    bool desc = c.SortOrder == ColumnSortOrder.Descending;
                    sorted = sorted == null ? (desc ? idx.OrderByDescending(key, cmp) : idx.OrderBy(key, cmp)) : (desc ? sorted.ThenByDescending(key, cmp) : sorted.ThenBy(key, cmp));
                }
                idx = sorted;
            }
            order = idx.ToArray();
            var m = Manager;
            if (!unfocused) focused = m != null && m.Count > 0 && m.Position >= 0 ? RowHandleOf(m.Position) : (n > 0 && focused >= 0 && focused < n ? focused : (n > 0 ? 0 : GridControl.InvalidRowHandle));
            int page = PageSize;
            if (pageStart >= n) pageStart = page > 0 ? Math.Max(0, (n - 1) / page * page) : 0;
            BuildCards(page > 0 ? Math.Min(n, pageStart + page) : n);
        }

        private void BuildCards(int end)
        {
            panel.SuspendLayout();
            foreach (var b in cards) b.Dispose();
            cards.Clear();
            panel.Controls.Clear();
            var shown = ShownColumns().ToList();
            for (int h = pageStart; h < end; h++)
            {
                int handle = h;
                var btn = new Button { Size = CardSize, Margin = new Padding(CardHorzInterval, CardVertInterval, CardHorzInterval, CardVertInterval), Tag = handle, UseVisualStyleBackColor = false, FlatStyle = FlatStyle.Flat };
                if (Appearance.FieldValue.Font != null) btn.Font = Appearance.FieldValue.Font;
                if (Appearance.FieldValue.ForeColor != Color.Empty) btn.ForeColor = Appearance.FieldValue.ForeColor;
                btn.Text = string.Join(Environment.NewLine, Paint(btn, handle, shown));
                btn.MouseUp += (s, e) => CardMouseUp(handle, e);
                btn.MouseDown += (s, e) => { if (e.Clicks > 1) OnDoubleClick(e); }; // a Button raises no DoubleClick
                btn.KeyDown += (s, e) => OnKeyDown(e);
                cards.Add(btn);
            }
            panel.Controls.AddRange(cards.ToArray());
            panel.ResumeLayout();
            HighlightFocused();
        }

        /// <summary>Styles a card through the draw and style events of its fields; returns the fields' text.</summary>
        private List<string> Paint(Button btn, int handle, List<GridColumn> shown)
        {
            var lines = new List<string>();
            StyleCard(btn, Appearance.Card);
            foreach (var c in shown)
            {
                object value = GetRowCellValue(handle, c);
                string text = c.GetDisplayText(value);
                var appearance = new AppearanceObject();
                // The bounds are the whole card's size, not the field's own area as DevExpress
                // gives.
                var draw = new RowCellCustomDrawEventArgs(handle, c, value, text, appearance, new Rectangle(Point.Empty, CardSize));
                // Handled is ignored: the card always takes the handler's DisplayText and
                // appearance. In DevExpress, Handled set to true stops the default drawing of the
                // field.
                CustomDrawCardFieldValue?.Invoke(this, draw);
                var style = new LayoutViewFieldValueStyleEventArgs(handle, c, appearance);
                CustomFieldValueStyle?.Invoke(this, style);
                StyleCard(btn, Appearance.Card);
                StyleCard(btn, appearance);
                if (appearance.Font != null) btn.Font = appearance.Font;
                if (appearance.ForeColor != Color.Empty) btn.ForeColor = appearance.ForeColor;
                if (!string.IsNullOrEmpty(draw.DisplayText)) lines.Add(draw.DisplayText);
            }
            var rule = RuleAppearance(handle);
            if (rule != null) StyleCard(btn, rule);
            return lines;
        }

        private static void StyleCard(Button b, AppearanceObject a)
        {
            if (a.BackColor != Color.Empty) b.BackColor = a.BackColor;
            if (a.BorderColor != Color.Empty) b.FlatAppearance.BorderColor = a.BorderColor;
            if (a.ForeColor != Color.Empty) b.ForeColor = a.ForeColor;
        }

        private void HighlightFocused()
        {
            foreach (var b in cards) b.FlatAppearance.BorderSize = (int)b.Tag == focused ? 3 : 1;
        }

        private void CardMouseUp(int handle, MouseEventArgs e)
        {
            FocusedRowHandle = handle;
            CardClick?.Invoke(this, new CardClickEventArgs(handle, e.Button, e.Clicks));
            OnClick(e);
            // The cards are painted again after a click, so their style events run again.
            var shown = ShownColumns().ToList();
            foreach (var b in cards.ToList()) if (!b.IsDisposed) Paint(b, (int)b.Tag, shown);
        }

        public override void MoveNextPage()
        {
            int page = PageSize;
            if (page > 0 && pageStart + page < RowCount) { pageStart += page; Rebuild(); }
            else panel.AutoScrollPosition = new Point(0, -panel.AutoScrollPosition.Y + panel.ClientSize.Height);
        }

        public override void MovePrevPage()
        {
            int page = PageSize;
            if (page > 0 && pageStart > 0) { pageStart = Math.Max(0, pageStart - page); Rebuild(); }
            else panel.AutoScrollPosition = new Point(0, Math.Max(0, -panel.AutoScrollPosition.Y - panel.ClientSize.Height));
        }

        public override void RefreshRow(int rowHandle) { Rebuild(); }
    }

    public class LayoutView : CardViewBase
    {
        /// <summary>
        /// Stored only: cards show their fields as lines of text, whatever this card describes.
        /// DevExpress lays out every card after the template card.
        /// </summary>
        public LayoutViewCard TemplateCard { get; set; }
        public List<DevExpress.XtraLayout.BaseLayoutItem> HiddenItems { get; } = new HiddenItemList();
        protected override IEnumerable<object> HiddenFields() { return HiddenItems; }
        private class HiddenItemList : List<DevExpress.XtraLayout.BaseLayoutItem> { }
    }
}

namespace DevExpress.XtraGrid.Views.Layout.Events
{
    using DevExpress.XtraGrid.Columns;

    public class CardClickEventArgs : EventArgs
    {
        public CardClickEventArgs(int rowHandle, MouseButtons button, int clicks) { RowHandle = rowHandle; Button = button; Clicks = clicks; }
        public int RowHandle { get; }
        public MouseButtons Button { get; }
        public int Clicks { get; }
    }
    public delegate void CardClickEventHandler(object sender, CardClickEventArgs e);

    public class LayoutViewFieldValueStyleEventArgs : EventArgs
    {
        public LayoutViewFieldValueStyleEventArgs(int rowHandle, GridColumn column, AppearanceObject appearance) { RowHandle = rowHandle; Column = column; Appearance = appearance; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public AppearanceObject Appearance { get; }
    }
    public delegate void LayoutViewFieldValueStyleEventHandler(object sender, LayoutViewFieldValueStyleEventArgs e);
}

namespace DevExpress.XtraGrid.Views.Tile
{
    using DevExpress.XtraGrid.Columns;

    public enum TileViewLayoutMode { Default, List, Kanban }

    public class TileViewItemElement
    {
        public StateAppearances Appearance { get; } = new StateAppearances();
        public GridColumn Column { get; set; }
        public string Text { get; set; }
        public DevExpress.XtraEditors.TileItemContentAlignment TextAlignment { get; set; }
    }

    public class TileViewOptions
    {
        public Padding ItemPadding { get; set; }
        public Size ItemSize { get; set; }
        public TileViewLayoutMode LayoutMode { get; set; }
        public Orientation Orientation { get; set; }
        public Padding Padding { get; set; }
        public DevExpress.XtraEditors.TileControlScrollMode ScrollMode { get; set; }
        public VertAlignment VerticalContentAlignment { get; set; }
    }

    /// <summary>Tiles: shown as cards, one per row.</summary>
    public class TileView : DevExpress.XtraGrid.Views.Layout.CardViewBase
    {
        public TileViewOptions OptionsTiles { get; } = new TileViewOptions();
        /// <summary>
        /// Stored only: tiles show the shown columns' text, one line per field. DevExpress places
        /// each tile's content by these elements.
        /// </summary>
        public List<TileViewItemElement> TileTemplate { get; } = new List<TileViewItemElement>();
    }
}
