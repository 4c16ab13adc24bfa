Partial Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPOS))
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.colPrice.AppearanceCell.Options.UseTextOptions = True
        Me.colPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrice.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colPrice.AppearanceHeader.BorderColor = System.Drawing.Color.White
        Me.colPrice.AppearanceHeader.Options.UseBorderColor = True
        Me.colPrice.DisplayFormat.FormatString = "n0"
        Me.colPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice.FieldName = "Price1"
        Me.colPrice.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_1
        Me.colPrice.Name = "colPrice"
        Me.colPrice.OptionsColumn.AllowEdit = False
        Me.colPrice.OptionsColumn.AllowShowHide = False
        Me.colPrice.OptionsColumn.AllowSize = False
        Me.colPrice.OptionsColumn.ReadOnly = True
        Me.layoutViewField_LayoutViewColumn1_1.EditorPreferredWidth = 123
        Me.layoutViewField_LayoutViewColumn1_1.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.layoutViewField_LayoutViewColumn1_1.ImageOptions.Alignment = System.Drawing.ContentAlignment.TopCenter
        Me.layoutViewField_LayoutViewColumn1_1.Location = New System.Drawing.Point(0, 48)
        Me.layoutViewField_LayoutViewColumn1_1.MaxSize = New System.Drawing.Size(123, 20)
        Me.layoutViewField_LayoutViewColumn1_1.MinSize = New System.Drawing.Size(123, 20)
        Me.layoutViewField_LayoutViewColumn1_1.Name = "layoutViewField_LayoutViewColumn1_1"
        Me.layoutViewField_LayoutViewColumn1_1.OptionsTableLayoutItem.ColumnIndex = 1
        Me.layoutViewField_LayoutViewColumn1_1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn1_1.Size = New System.Drawing.Size(123, 20)
        Me.layoutViewField_LayoutViewColumn1_1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_LayoutViewColumn1_1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layoutViewField_LayoutViewColumn1_1.TextLocation = DevExpress.Utils.Locations.Right
        Me.layoutViewField_LayoutViewColumn1_1.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_LayoutViewColumn1_1.TextToControlDistance = 0
        Me.layoutViewField_LayoutViewColumn1_1.TextVisible = False
        Me.colSortOrderItem.Caption = "SortOrder"
        Me.colSortOrderItem.FieldName = "SortOrder"
        Me.colSortOrderItem.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_2
        Me.colSortOrderItem.Name = "colSortOrderItem"
        Me.layoutViewField_LayoutViewColumn1_2.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1_2.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1_2.Name = "layoutViewField_LayoutViewColumn1_2"
        Me.layoutViewField_LayoutViewColumn1_2.Size = New System.Drawing.Size(123, 68)
        Me.layoutViewField_LayoutViewColumn1_2.TextSize = New System.Drawing.Size(127, 20)
        Me.colBarcode.Caption = "Barcode"
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_3
        Me.colBarcode.Name = "colBarcode"
        Me.layoutViewField_LayoutViewColumn1_3.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1_3.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1_3.Name = "layoutViewField_LayoutViewColumn1_3"
        Me.layoutViewField_LayoutViewColumn1_3.Size = New System.Drawing.Size(123, 68)
        Me.layoutViewField_LayoutViewColumn1_3.TextSize = New System.Drawing.Size(127, 20)
        Me.LayoutViewCard2.AppearanceGroup.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutViewCard2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutViewCard2.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceGroup.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceItemCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.AppearanceTabPage.Header.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.AppearanceTabPage.HeaderActive.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.AppearanceTabPage.HeaderDisabled.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.AppearanceTabPage.HeaderHotTracked.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.AppearanceTabPage.PageClient.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.LayoutViewCard2.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard2.GroupBordersVisible = False
        Me.LayoutViewCard2.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colstkbar_name1, Me.layoutViewField_LayoutViewColumn1_1})
        Me.LayoutViewCard2.Name = "LayoutViewCard2"
        Me.LayoutViewCard2.OptionsItemText.TextToControlDistance = 0
        Me.LayoutViewCard2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard2.Spacing = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard2.Text = "TemplateCard"
        Me.LayoutViewCard2.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "Usergroup_id"
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemButtonEdit2.AppearanceDisabled.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemButtonEdit2.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemButtonEdit2.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject1.Options.UseTextOptions = True
        SerializableAppearanceObject1.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        SerializableAppearanceObject2.Options.UseTextOptions = True
        SerializableAppearanceObject2.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SerializableAppearanceObject3.Options.UseTextOptions = True
        SerializableAppearanceObject3.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        SerializableAppearanceObject4.Options.UseTextOptions = True
        SerializableAppearanceObject4.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph, "", -1, True, True, False, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        Me.grdCategory.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdCategory.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.grdCategory.Location = New System.Drawing.Point(0, 0)
        Me.grdCategory.MainView = Me.grdViewCategory
        Me.grdCategory.Margin = New System.Windows.Forms.Padding(0)
        Me.grdCategory.Name = "grdCategory"
        Me.grdCategory.Padding = New System.Windows.Forms.Padding(1)
        Me.grdCategory.Size = New System.Drawing.Size(202, 666)
        Me.grdCategory.TabIndex = 1
        Me.grdCategory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewCategory})
        Me.grdViewCategory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.grdViewCategory.CardHorzInterval = 0
        Me.grdViewCategory.CardMinSize = New System.Drawing.Size(95, 53)
        Me.grdViewCategory.CardVertInterval = 0
        Me.grdViewCategory.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colSortOrder, Me.colColumnCount, Me.colName, Me.colMenuItemButtonHeight, Me.colMenuItemButtonColor, Me.colMenuItemFontSize, Me.colId, Me.colPageCount, Me.colMainButtonHeight, Me.colMainButtonColor, Me.colMainFontSize})
        Me.grdViewCategory.GridControl = Me.grdCategory
        Me.grdViewCategory.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutViewField8, Me.LayoutViewField9, Me.LayoutViewField7, Me.layoutViewField_LayoutViewColumn5, Me.layoutViewField_LayoutViewColumn11, Me.layoutViewField_LayoutViewColumn12, Me.LayoutViewField4, Me.layoutViewField_LayoutViewColumn1, Me.layoutViewField_LayoutViewColumn2, Me.LayoutViewField5})
        Me.grdViewCategory.Name = "grdViewCategory"
        Me.grdViewCategory.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsBehavior.AllowExpandCollapse = False
        Me.grdViewCategory.OptionsBehavior.AllowRuntimeCustomization = False
        Me.grdViewCategory.OptionsBehavior.AutoSelectAllInEditor = False
        Me.grdViewCategory.OptionsBehavior.Editable = False
        Me.grdViewCategory.OptionsBehavior.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
        Me.grdViewCategory.OptionsCarouselMode.StretchCardToViewHeight = True
        Me.grdViewCategory.OptionsCarouselMode.StretchCardToViewWidth = True
        Me.grdViewCategory.OptionsCustomization.AllowFilter = False
        Me.grdViewCategory.OptionsCustomization.AllowSort = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupCardCaptions = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupCardIndents = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupCards = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupFields = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupHiddenItems = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupLayout = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupLayoutTreeView = False
        Me.grdViewCategory.OptionsCustomization.ShowGroupView = False
        Me.grdViewCategory.OptionsCustomization.ShowResetShrinkButtons = False
        Me.grdViewCategory.OptionsCustomization.ShowSaveLoadLayoutButtons = False
        Me.grdViewCategory.OptionsFilter.AllowColumnMRUFilterList = False
        Me.grdViewCategory.OptionsFilter.AllowFilterEditor = False
        Me.grdViewCategory.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.grdViewCategory.OptionsFilter.AllowMRUFilterList = False
        Me.grdViewCategory.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.grdViewCategory.OptionsFind.AllowFindPanel = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableCarouselModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableColumnModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableCustomizeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableMultiColumnModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableMultiRowModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnablePanButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableRowModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.EnableSingleModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowCarouselModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowColumnModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowCustomizeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowMultiColumnModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowMultiRowModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowPanButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowRowModeButton = False
        Me.grdViewCategory.OptionsHeaderPanel.ShowSingleModeButton = False
        Me.grdViewCategory.OptionsItemText.TextToControlDistance = 0
        Me.grdViewCategory.OptionsMultiRecordMode.MaxCardColumns = 2
        Me.grdViewCategory.OptionsMultiRecordMode.MaxCardRows = 100
        Me.grdViewCategory.OptionsMultiRecordMode.MultiColumnScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Horizontal
        Me.grdViewCategory.OptionsMultiRecordMode.MultiRowScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Horizontal
        Me.grdViewCategory.OptionsMultiRecordMode.StretchCardToViewHeight = True
        Me.grdViewCategory.OptionsMultiRecordMode.StretchCardToViewWidth = True
        Me.grdViewCategory.OptionsPrint.PrintCardCaption = False
        Me.grdViewCategory.OptionsView.AllowHotTrackFields = False
        Me.grdViewCategory.OptionsView.ContentAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.grdViewCategory.OptionsView.PartialCardsSimpleScrolling = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.grdViewCategory.OptionsView.ShowCardBorderIfCaptionHidden = False
        Me.grdViewCategory.OptionsView.ShowCardCaption = False
        Me.grdViewCategory.OptionsView.ShowCardExpandButton = False
        Me.grdViewCategory.OptionsView.ShowCardLines = False
        Me.grdViewCategory.OptionsView.ShowFieldHints = False
        Me.grdViewCategory.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdViewCategory.OptionsView.ShowHeaderPanel = False
        Me.grdViewCategory.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.grdViewCategory.PaintStyleName = "Office2003"
        Me.grdViewCategory.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSortOrder, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.grdViewCategory.TemplateCard = Me.LayoutViewCard1
        Me.colSortOrder.Caption = "SortOrder"
        Me.colSortOrder.FieldName = "SortOrder"
        Me.colSortOrder.LayoutViewField = Me.LayoutViewField4
        Me.colSortOrder.Name = "colSortOrder"
        Me.colSortOrder.OptionsColumn.AllowEdit = False
        Me.colSortOrder.OptionsColumn.ShowCaption = False
        Me.colSortOrder.OptionsFilter.AllowAutoFilter = False
        Me.colSortOrder.OptionsFilter.AllowFilter = False
        Me.LayoutViewField4.EditorPreferredWidth = 20
        Me.LayoutViewField4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField4.Name = "LayoutViewField4"
        Me.LayoutViewField4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField4.Size = New System.Drawing.Size(103, 53)
        Me.LayoutViewField4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField4.TextVisible = False
        Me.colColumnCount.AppearanceCell.BorderColor = System.Drawing.Color.Gainsboro
        Me.colColumnCount.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colColumnCount.AppearanceCell.ForeColor = System.Drawing.Color.Blue
        Me.colColumnCount.AppearanceCell.Options.UseBorderColor = True
        Me.colColumnCount.AppearanceCell.Options.UseFont = True
        Me.colColumnCount.AppearanceCell.Options.UseForeColor = True
        Me.colColumnCount.AppearanceCell.Options.UseTextOptions = True
        Me.colColumnCount.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colColumnCount.Caption = "ColumnCount"
        Me.colColumnCount.DisplayFormat.FormatString = "{0:#,#0}"
        Me.colColumnCount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colColumnCount.FieldName = "ColumnCount"
        Me.colColumnCount.LayoutViewField = Me.LayoutViewField5
        Me.colColumnCount.Name = "colColumnCount"
        Me.LayoutViewField5.EditorPreferredWidth = 20
        Me.LayoutViewField5.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutViewField5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField5.Name = "LayoutViewField5"
        Me.LayoutViewField5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField5.Size = New System.Drawing.Size(103, 53)
        Me.LayoutViewField5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField5.TextVisible = False
        Me.colName.AppearanceCell.BorderColor = System.Drawing.Color.Transparent
        Me.colName.AppearanceCell.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.colName.AppearanceCell.ForeColor = System.Drawing.Color.Black
        Me.colName.AppearanceCell.Options.UseBorderColor = True
        Me.colName.AppearanceCell.Options.UseFont = True
        Me.colName.AppearanceCell.Options.UseForeColor = True
        Me.colName.AppearanceCell.Options.UseTextOptions = True
        Me.colName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colName.AppearanceHeader.BorderColor = System.Drawing.Color.Transparent
        Me.colName.AppearanceHeader.Options.UseBorderColor = True
        Me.colName.Caption = "Name"
        Me.colName.FieldName = "Name"
        Me.colName.LayoutViewField = Me.LayoutViewField6
        Me.colName.Name = "colName"
        Me.LayoutViewField6.AppearanceItemCaption.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutViewField6.AppearanceItemCaption.Options.UseBorderColor = True
        Me.LayoutViewField6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutViewField6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutViewField6.EditorPreferredWidth = 95
        Me.LayoutViewField6.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutViewField6.ImageOptions.ImageToTextDistance = 0
        Me.LayoutViewField6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField6.MaxSize = New System.Drawing.Size(95, 53)
        Me.LayoutViewField6.MinSize = New System.Drawing.Size(95, 53)
        Me.LayoutViewField6.Name = "LayoutViewField6"
        Me.LayoutViewField6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField6.Size = New System.Drawing.Size(111, 69)
        Me.LayoutViewField6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutViewField6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField6.TextVisible = False
        Me.colMenuItemButtonHeight.Caption = "MenuItemButtonHeight"
        Me.colMenuItemButtonHeight.FieldName = "MenuItemButtonHeight"
        Me.colMenuItemButtonHeight.LayoutViewField = Me.LayoutViewField7
        Me.colMenuItemButtonHeight.Name = "colMenuItemButtonHeight"
        Me.colMenuItemButtonHeight.OptionsColumn.ShowInCustomizationForm = False
        Me.LayoutViewField7.EditorPreferredWidth = 10
        Me.LayoutViewField7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField7.Name = "LayoutViewField7"
        Me.LayoutViewField7.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField7.Size = New System.Drawing.Size(103, 53)
        Me.LayoutViewField7.TextSize = New System.Drawing.Size(66, 20)
        Me.colMenuItemButtonColor.Caption = "MenuItemButtonColor"
        Me.colMenuItemButtonColor.FieldName = "MenuItemButtonColor"
        Me.colMenuItemButtonColor.LayoutViewField = Me.LayoutViewField8
        Me.colMenuItemButtonColor.Name = "colMenuItemButtonColor"
        Me.LayoutViewField8.EditorPreferredWidth = 10
        Me.LayoutViewField8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField8.Name = "LayoutViewField8"
        Me.LayoutViewField8.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField8.Size = New System.Drawing.Size(103, 53)
        Me.LayoutViewField8.TextSize = New System.Drawing.Size(46, 20)
        Me.colMenuItemFontSize.Caption = "MenuItemFontSize"
        Me.colMenuItemFontSize.FieldName = "MenuItemFontSize"
        Me.colMenuItemFontSize.LayoutViewField = Me.LayoutViewField9
        Me.colMenuItemFontSize.Name = "colMenuItemFontSize"
        Me.LayoutViewField9.EditorPreferredWidth = 10
        Me.LayoutViewField9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField9.Name = "LayoutViewField9"
        Me.LayoutViewField9.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField9.Size = New System.Drawing.Size(103, 53)
        Me.LayoutViewField9.TextSize = New System.Drawing.Size(57, 20)
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "Id"
        Me.colId.LayoutViewField = Me.layoutViewField_LayoutViewColumn5
        Me.colId.Name = "colId"
        Me.layoutViewField_LayoutViewColumn5.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn5.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn5.Name = "layoutViewField_LayoutViewColumn5"
        Me.layoutViewField_LayoutViewColumn5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn5.Size = New System.Drawing.Size(103, 53)
        Me.layoutViewField_LayoutViewColumn5.TextSize = New System.Drawing.Size(66, 20)
        Me.colPageCount.Caption = "PageCount"
        Me.colPageCount.FieldName = "PageCount"
        Me.colPageCount.LayoutViewField = Me.layoutViewField_LayoutViewColumn11
        Me.colPageCount.Name = "colPageCount"
        Me.layoutViewField_LayoutViewColumn11.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn11.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn11.Name = "layoutViewField_LayoutViewColumn11"
        Me.layoutViewField_LayoutViewColumn11.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn11.Size = New System.Drawing.Size(103, 53)
        Me.layoutViewField_LayoutViewColumn11.TextSize = New System.Drawing.Size(66, 20)
        Me.colMainButtonHeight.Caption = "MainButtonHeight"
        Me.colMainButtonHeight.FieldName = "MainButtonHeight"
        Me.colMainButtonHeight.LayoutViewField = Me.layoutViewField_LayoutViewColumn12
        Me.colMainButtonHeight.Name = "colMainButtonHeight"
        Me.layoutViewField_LayoutViewColumn12.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn12.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn12.Name = "layoutViewField_LayoutViewColumn12"
        Me.layoutViewField_LayoutViewColumn12.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn12.Size = New System.Drawing.Size(103, 53)
        Me.layoutViewField_LayoutViewColumn12.TextSize = New System.Drawing.Size(66, 20)
        Me.colMainButtonColor.Caption = "MainButtonColor"
        Me.colMainButtonColor.FieldName = "MainButtonColor"
        Me.colMainButtonColor.LayoutViewField = Me.layoutViewField_LayoutViewColumn1
        Me.colMainButtonColor.Name = "colMainButtonColor"
        Me.layoutViewField_LayoutViewColumn1.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1.Name = "layoutViewField_LayoutViewColumn1"
        Me.layoutViewField_LayoutViewColumn1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn1.Size = New System.Drawing.Size(103, 53)
        Me.layoutViewField_LayoutViewColumn1.TextSize = New System.Drawing.Size(115, 20)
        Me.colMainFontSize.Caption = "MainFontSize"
        Me.colMainFontSize.FieldName = "MainFontSize"
        Me.colMainFontSize.LayoutViewField = Me.layoutViewField_LayoutViewColumn2
        Me.colMainFontSize.Name = "colMainFontSize"
        Me.layoutViewField_LayoutViewColumn2.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn2.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn2.Name = "layoutViewField_LayoutViewColumn2"
        Me.layoutViewField_LayoutViewColumn2.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn2.Size = New System.Drawing.Size(103, 53)
        Me.layoutViewField_LayoutViewColumn2.TextSize = New System.Drawing.Size(115, 20)
        Me.LayoutViewCard1.AppearanceGroup.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutViewCard1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.GroupBordersVisible = False
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutViewField6})
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 1
        Me.LayoutViewCard1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard1.Spacing = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard1.Text = "TemplateCard"
        Me.LayoutViewCard1.TextLocation = DevExpress.Utils.Locations.[Default]
        Me.PanelQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelQty.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelQty.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelQty.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelQty.Appearance.Options.UseBackColor = True
        Me.PanelQty.Appearance.Options.UseBorderColor = True
        Me.PanelQty.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelQty.Controls.Add(Me.btnSetQty)
        Me.PanelQty.Controls.Add(Me.btnDeleteQty)
        Me.PanelQty.Controls.Add(Me.btnClearQty)
        Me.PanelQty.Controls.Add(Me.txtQty)
        Me.PanelQty.Controls.Add(Me.btnCancelQty)
        Me.PanelQty.Controls.Add(Me.btn0)
        Me.PanelQty.Controls.Add(Me.btnPoint)
        Me.PanelQty.Controls.Add(Me.btn9)
        Me.PanelQty.Controls.Add(Me.btn8)
        Me.PanelQty.Controls.Add(Me.btn7)
        Me.PanelQty.Controls.Add(Me.btn6)
        Me.PanelQty.Controls.Add(Me.btn5)
        Me.PanelQty.Controls.Add(Me.btn4)
        Me.PanelQty.Controls.Add(Me.btn3)
        Me.PanelQty.Controls.Add(Me.btn2)
        Me.PanelQty.Controls.Add(Me.btn1)
        Me.PanelQty.Location = New System.Drawing.Point(109, 148)
        Me.PanelQty.Name = "PanelQty"
        Me.PanelQty.Size = New System.Drawing.Size(357, 505)
        Me.PanelQty.TabIndex = 26
        Me.btnSetQty.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSetQty.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSetQty.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSetQty.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btnSetQty.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSetQty.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnSetQty.Appearance.Options.UseBackColor = True
        Me.btnSetQty.Appearance.Options.UseBorderColor = True
        Me.btnSetQty.Appearance.Options.UseFont = True
        Me.btnSetQty.Appearance.Options.UseForeColor = True
        Me.btnSetQty.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSetQty.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSetQty.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSetQty.AppearanceHovered.Options.UseBackColor = True
        Me.btnSetQty.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSetQty.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSetQty.Location = New System.Drawing.Point(204, 428)
        Me.btnSetQty.Name = "btnSetQty"
        Me.btnSetQty.Size = New System.Drawing.Size(150, 70)
        Me.btnSetQty.TabIndex = 26
        Me.btnSetQty.Text = "OK"
        Me.btnDeleteQty.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDeleteQty.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnDeleteQty.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnDeleteQty.Appearance.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteQty.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteQty.Appearance.Options.UseBackColor = True
        Me.btnDeleteQty.Appearance.Options.UseBorderColor = True
        Me.btnDeleteQty.Appearance.Options.UseFont = True
        Me.btnDeleteQty.Appearance.Options.UseForeColor = True
        Me.btnDeleteQty.Appearance.Options.UseTextOptions = True
        Me.btnDeleteQty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnDeleteQty.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnDeleteQty.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDeleteQty.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnDeleteQty.ImageOptions.Image = CType(resources.GetObject("btnDeleteQty.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDeleteQty.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnDeleteQty.Location = New System.Drawing.Point(291, 45)
        Me.btnDeleteQty.Name = "btnDeleteQty"
        Me.btnDeleteQty.Size = New System.Drawing.Size(63, 90)
        Me.btnDeleteQty.TabIndex = 24
        Me.btnClearQty.Appearance.BackColor = System.Drawing.Color.White
        Me.btnClearQty.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnClearQty.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnClearQty.Appearance.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearQty.Appearance.ForeColor = System.Drawing.Color.Red
        Me.btnClearQty.Appearance.Options.UseBackColor = True
        Me.btnClearQty.Appearance.Options.UseBorderColor = True
        Me.btnClearQty.Appearance.Options.UseFont = True
        Me.btnClearQty.Appearance.Options.UseForeColor = True
        Me.btnClearQty.Appearance.Options.UseTextOptions = True
        Me.btnClearQty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnClearQty.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnClearQty.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClearQty.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClearQty.ImageOptions.Image = CType(resources.GetObject("btnClearQty.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClearQty.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClearQty.Location = New System.Drawing.Point(291, 141)
        Me.btnClearQty.Name = "btnClearQty"
        Me.btnClearQty.Size = New System.Drawing.Size(63, 90)
        Me.btnClearQty.TabIndex = 25
        Me.txtQty.Location = New System.Drawing.Point(3, 7)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Properties.Appearance.Options.UseFont = True
        Me.txtQty.Size = New System.Drawing.Size(282, 32)
        Me.txtQty.TabIndex = 15
        Me.btnCancelQty.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelQty.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelQty.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelQty.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelQty.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelQty.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCancelQty.Appearance.Options.UseBackColor = True
        Me.btnCancelQty.Appearance.Options.UseBorderColor = True
        Me.btnCancelQty.Appearance.Options.UseFont = True
        Me.btnCancelQty.Appearance.Options.UseForeColor = True
        Me.btnCancelQty.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelQty.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelQty.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelQty.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelQty.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelQty.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelQty.Location = New System.Drawing.Point(3, 428)
        Me.btnCancelQty.LookAndFeel.SkinMaskColor = System.Drawing.Color.White
        Me.btnCancelQty.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelQty.Name = "btnCancelQty"
        Me.btnCancelQty.Size = New System.Drawing.Size(150, 70)
        Me.btnCancelQty.TabIndex = 11
        Me.btnCancelQty.Text = "Cancel"
        Me.btn0.Appearance.BackColor = System.Drawing.Color.White
        Me.btn0.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn0.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn0.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn0.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn0.Appearance.Options.UseBackColor = True
        Me.btn0.Appearance.Options.UseBorderColor = True
        Me.btn0.Appearance.Options.UseFont = True
        Me.btn0.Appearance.Options.UseForeColor = True
        Me.btn0.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn0.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn0.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn0.AppearanceHovered.Options.UseBackColor = True
        Me.btn0.AppearanceHovered.Options.UseBorderColor = True
        Me.btn0.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn0.Location = New System.Drawing.Point(99, 332)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(186, 90)
        Me.btn0.TabIndex = 10
        Me.btn0.Tag = "0"
        Me.btn0.Text = "0"
        Me.btnPoint.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPoint.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnPoint.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPoint.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPoint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPoint.Appearance.Options.UseBackColor = True
        Me.btnPoint.Appearance.Options.UseBorderColor = True
        Me.btnPoint.Appearance.Options.UseFont = True
        Me.btnPoint.Appearance.Options.UseForeColor = True
        Me.btnPoint.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPoint.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
    End Sub

    Friend WithEvents txtViewCustomer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents pnlInvoice As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents pnlCheckOut As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents Panel3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnVoid As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtServiceCharge As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents btn99 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn50 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelQty As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSetQty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeleteQty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClearQty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCancelQty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPoint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btn1 As DevExpress.XtraEditors.SimpleButton


    Friend WithEvents layoutViewField_LayoutViewColumn1_1 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1_2 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1_3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn5 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn11 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn12 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn2 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents btnSearchItem As DevExpress.XtraEditors.ButtonEdit
End Class
