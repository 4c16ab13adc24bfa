Partial Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.btnEditProductCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditProductCategory.Location = New System.Drawing.Point(610, 149)
        Me.btnEditProductCategory.Name = "btnEditProductCategory"
        Me.btnEditProductCategory.Size = New System.Drawing.Size(185, 23)
        Me.btnEditProductCategory.TabIndex = 26
        Me.btnEditProductCategory.Text = "Edit Product Category"
        '
        'btnEditAllMenuList
        '
        Me.btnEditAllMenuList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditAllMenuList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditAllMenuList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditAllMenuList.Appearance.Options.UseFont = True
        Me.btnEditAllMenuList.Appearance.Options.UseForeColor = True
        Me.btnEditAllMenuList.Appearance.Options.UseTextOptions = True
        Me.btnEditAllMenuList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditAllMenuList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditAllMenuList.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditAllMenuList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditAllMenuList.AppearancePressed.Options.UseForeColor = True
        Me.btnEditAllMenuList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditAllMenuList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditAllMenuList.Location = New System.Drawing.Point(610, 120)
        Me.btnEditAllMenuList.Name = "btnEditAllMenuList"
        Me.btnEditAllMenuList.Size = New System.Drawing.Size(81, 23)
        Me.btnEditAllMenuList.TabIndex = 25
        Me.btnEditAllMenuList.Text = "Edit All"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(611, 8)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl10.TabIndex = 24
        Me.LabelControl10.Text = "Search:"
        '
        'txtMenuListSearch
        '
        Me.txtMenuListSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtMenuListSearch.Location = New System.Drawing.Point(611, 32)
        Me.txtMenuListSearch.Name = "txtMenuListSearch"
        Me.txtMenuListSearch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMenuListSearch.Properties.Appearance.Options.UseFont = True
        Me.txtMenuListSearch.Size = New System.Drawing.Size(197, 24)
        Me.txtMenuListSearch.TabIndex = 23
        '
        'btnDeleteMenuList
        '
        Me.btnDeleteMenuList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteMenuList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteMenuList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteMenuList.Appearance.Options.UseFont = True
        Me.btnDeleteMenuList.Appearance.Options.UseForeColor = True
        Me.btnDeleteMenuList.Appearance.Options.UseTextOptions = True
        Me.btnDeleteMenuList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteMenuList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteMenuList.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteMenuList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteMenuList.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteMenuList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteMenuList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteMenuList.Location = New System.Drawing.Point(611, 178)
        Me.btnDeleteMenuList.Name = "btnDeleteMenuList"
        Me.btnDeleteMenuList.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteMenuList.TabIndex = 22
        Me.btnDeleteMenuList.Text = "Delete"
        '
        'btnEditMenuList
        '
        Me.btnEditMenuList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditMenuList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditMenuList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditMenuList.Appearance.Options.UseFont = True
        Me.btnEditMenuList.Appearance.Options.UseForeColor = True
        Me.btnEditMenuList.Appearance.Options.UseTextOptions = True
        Me.btnEditMenuList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditMenuList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditMenuList.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditMenuList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditMenuList.AppearancePressed.Options.UseForeColor = True
        Me.btnEditMenuList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditMenuList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditMenuList.Location = New System.Drawing.Point(611, 91)
        Me.btnEditMenuList.Name = "btnEditMenuList"
        Me.btnEditMenuList.Size = New System.Drawing.Size(81, 23)
        Me.btnEditMenuList.TabIndex = 21
        Me.btnEditMenuList.Text = "Edit"
        '
        'btnAddMenuList
        '
        Me.btnAddMenuList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddMenuList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddMenuList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddMenuList.Appearance.Options.UseFont = True
        Me.btnAddMenuList.Appearance.Options.UseForeColor = True
        Me.btnAddMenuList.Appearance.Options.UseTextOptions = True
        Me.btnAddMenuList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddMenuList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddMenuList.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddMenuList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddMenuList.AppearancePressed.Options.UseForeColor = True
        Me.btnAddMenuList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddMenuList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddMenuList.Location = New System.Drawing.Point(611, 62)
        Me.btnAddMenuList.Name = "btnAddMenuList"
        Me.btnAddMenuList.Size = New System.Drawing.Size(81, 23)
        Me.btnAddMenuList.TabIndex = 20
        Me.btnAddMenuList.Text = "Add"
        '
        'grdMenuList
        '
        Me.grdMenuList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMenuList.Location = New System.Drawing.Point(2, 2)
        Me.grdMenuList.MainView = Me.grdViewMenuList
        Me.grdMenuList.Name = "grdMenuList"
        Me.grdMenuList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemLookUpEdit4})
        Me.grdMenuList.Size = New System.Drawing.Size(602, 557)
        Me.grdMenuList.TabIndex = 2
        Me.grdMenuList.UseEmbeddedNavigator = True
        Me.grdMenuList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewMenuList, Me.GridView6})
        '
        'grdViewMenuList
        '
        Me.grdViewMenuList.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewMenuList.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewMenuList.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewMenuList.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewMenuList.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewMenuList.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewMenuList.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewMenuList.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewMenuList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewMenuList.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewMenuList.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewMenuList.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewMenuList.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewMenuList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewMenuList.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewMenuList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colId, Me.colName, Me.colSortOrder, Me.colColumnCount, Me.colMenuItemButtonHeight, Me.colMenuItemButtonColor, Me.colMenuItemFontSize, Me.colPageCount, Me.colMainButtonHeight, Me.colMainButtonColor, Me.colMainFontSize})
        Me.grdViewMenuList.GridControl = Me.grdMenuList
        Me.grdViewMenuList.Name = "grdViewMenuList"
        Me.grdViewMenuList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewMenuList.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewMenuList.OptionsBehavior.Editable = False
        Me.grdViewMenuList.OptionsBehavior.ReadOnly = True
        Me.grdViewMenuList.OptionsView.ShowColumnHeaders = False
        Me.grdViewMenuList.OptionsView.ShowGroupPanel = False
        Me.grdViewMenuList.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewMenuList.OptionsView.ShowIndicator = False
        Me.grdViewMenuList.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colId
        '
        Me.colId.FieldName = "Id"
        Me.colId.Name = "colId"
        '
        'colName
        '
        Me.colName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colName.AppearanceCell.Options.UseFont = True
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colSortOrder
        '
        Me.colSortOrder.FieldName = "SortOrder"
        Me.colSortOrder.Name = "colSortOrder"
        '
        'colColumnCount
        '
        Me.colColumnCount.FieldName = "ColumnCount"
        Me.colColumnCount.Name = "colColumnCount"
        '
        'colMenuItemButtonHeight
        '
        Me.colMenuItemButtonHeight.FieldName = "MenuItemButtonHeight"
        Me.colMenuItemButtonHeight.Name = "colMenuItemButtonHeight"
        '
        'colMenuItemButtonColor
        '
        Me.colMenuItemButtonColor.FieldName = "MenuItemButtonColor"
        Me.colMenuItemButtonColor.Name = "colMenuItemButtonColor"
        '
        'colMenuItemFontSize
        '
        Me.colMenuItemFontSize.FieldName = "MenuItemFontSize"
        Me.colMenuItemFontSize.Name = "colMenuItemFontSize"
        '
        'colPageCount
        '
        Me.colPageCount.FieldName = "PageCount"
        Me.colPageCount.Name = "colPageCount"
        '
        'colMainButtonHeight
        '
        Me.colMainButtonHeight.FieldName = "MainButtonHeight"
        Me.colMainButtonHeight.Name = "colMainButtonHeight"
        '
        'colMainButtonColor
        '
        Me.colMainButtonColor.FieldName = "MainButtonColor"
        Me.colMainButtonColor.Name = "colMainButtonColor"
        '
        'colMainFontSize
        '
        Me.colMainFontSize.FieldName = "MainFontSize"
        Me.colMainFontSize.Name = "colMainFontSize"
        '
        'RepositoryItemCheckEdit5
        '
        Me.RepositoryItemCheckEdit5.AutoHeight = False
        Me.RepositoryItemCheckEdit5.Name = "RepositoryItemCheckEdit5"
        '
        'RepositoryItemLookUpEdit4
        '
        Me.RepositoryItemLookUpEdit4.AutoHeight = False
        Me.RepositoryItemLookUpEdit4.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit4.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit4.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit4.Name = "RepositoryItemLookUpEdit4"
        Me.RepositoryItemLookUpEdit4.ValueMember = "Usergroup_id"
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.grdMenuList
        Me.GridView6.Name = "GridView6"
        '
        'pgEditAllMenuList
        '
        Me.pgEditAllMenuList.Caption = "pgEditAllMenuList"
        Me.pgEditAllMenuList.Controls.Add(Me.grdMenuListAll)
        Me.pgEditAllMenuList.Controls.Add(Me.btnCancelMenuList)
        Me.pgEditAllMenuList.Controls.Add(Me.btnSaveMenuList)
        Me.pgEditAllMenuList.Name = "pgEditAllMenuList"
        Me.pgEditAllMenuList.Size = New System.Drawing.Size(814, 560)
        '
        'grdMenuListAll
        '
        Me.grdMenuListAll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMenuListAll.Location = New System.Drawing.Point(5, 3)
        Me.grdMenuListAll.MainView = Me.grdViewMeuListAll
        Me.grdMenuListAll.Name = "grdMenuListAll"
        Me.grdMenuListAll.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit6, Me.RepositoryItemLookUpEdit5, Me.RepositoryItemColorEdit1, Me.RepositoryItemColorEdit2})
        Me.grdMenuListAll.Size = New System.Drawing.Size(806, 508)
        Me.grdMenuListAll.TabIndex = 34
        Me.grdMenuListAll.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewMeuListAll, Me.GridView5})
        '
        'grdViewMeuListAll
        '
        Me.grdViewMeuListAll.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewMeuListAll.Appearance.Row.Options.UseFont = True
        Me.grdViewMeuListAll.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn35, Me.GridColumn36, Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45})
        Me.grdViewMeuListAll.GridControl = Me.grdMenuListAll
        Me.grdViewMeuListAll.Name = "grdViewMeuListAll"
        Me.grdViewMeuListAll.OptionsView.ShowGroupPanel = False
        Me.grdViewMeuListAll.OptionsView.ShowIndicator = False
        Me.grdViewMeuListAll.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn35
        '
        Me.GridColumn35.FieldName = "Id"
        Me.GridColumn35.Name = "GridColumn35"
        '
        'GridColumn36
        '
        Me.GridColumn36.FieldName = "Name"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 0
        '
        'GridColumn37
        '
        Me.GridColumn37.FieldName = "SortOrder"
        Me.GridColumn37.Name = "GridColumn37"
        Me.GridColumn37.Visible = True
        Me.GridColumn37.VisibleIndex = 1
        '
        'GridColumn38
        '
        Me.GridColumn38.FieldName = "ColumnCount"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 2
        '
        'GridColumn39
        '
        Me.GridColumn39.FieldName = "MenuItemButtonHeight"
        Me.GridColumn39.Name = "GridColumn39"
        '
        'GridColumn40
        '
        Me.GridColumn40.ColumnEdit = Me.RepositoryItemColorEdit1
        Me.GridColumn40.FieldName = "MenuItemButtonColor"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 4
        '
        'RepositoryItemColorEdit1
        '
        Me.RepositoryItemColorEdit1.AutoHeight = False
        Me.RepositoryItemColorEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit1.Name = "RepositoryItemColorEdit1"
        Me.RepositoryItemColorEdit1.StoreColorAsInteger = True
        '
        'GridColumn41
        '
        Me.GridColumn41.FieldName = "MenuItemFontSize"
        Me.GridColumn41.Name = "GridColumn41"
        '
        'GridColumn42
        '
        Me.GridColumn42.FieldName = "PageCount"
        Me.GridColumn42.Name = "GridColumn42"
        '
        'GridColumn43
        '
        Me.GridColumn43.FieldName = "MainButtonHeight"
        Me.GridColumn43.Name = "GridColumn43"
        '
        'GridColumn44
        '
        Me.GridColumn44.ColumnEdit = Me.RepositoryItemColorEdit2
        Me.GridColumn44.FieldName = "MainButtonColor"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 3
        '
        'RepositoryItemColorEdit2
        '
        Me.RepositoryItemColorEdit2.AutoHeight = False
        Me.RepositoryItemColorEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemColorEdit2.Name = "RepositoryItemColorEdit2"
        Me.RepositoryItemColorEdit2.StoreColorAsInteger = True
        '
        'GridColumn45
        '
        Me.GridColumn45.FieldName = "MainFontSize"
        Me.GridColumn45.Name = "GridColumn45"
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        '
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit5.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.ValueMember = "Usergroup_id"
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.grdMenuListAll
        Me.GridView5.Name = "GridView5"
        '
        'btnCancelMenuList
        '
        Me.btnCancelMenuList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelMenuList.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelMenuList.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelMenuList.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelMenuList.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelMenuList.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelMenuList.Appearance.Options.UseBackColor = True
        Me.btnCancelMenuList.Appearance.Options.UseBorderColor = True
        Me.btnCancelMenuList.Appearance.Options.UseFont = True
        Me.btnCancelMenuList.Appearance.Options.UseForeColor = True
        Me.btnCancelMenuList.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelMenuList.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelMenuList.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelMenuList.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelMenuList.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelMenuList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelMenuList.Location = New System.Drawing.Point(691, 517)
        Me.btnCancelMenuList.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelMenuList.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelMenuList.Name = "btnCancelMenuList"
        Me.btnCancelMenuList.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelMenuList.TabIndex = 33
        Me.btnCancelMenuList.Text = "Cancel"
        '
        'btnSaveMenuList
        '
        Me.btnSaveMenuList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveMenuList.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveMenuList.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveMenuList.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveMenuList.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveMenuList.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveMenuList.Appearance.Options.UseBackColor = True
        Me.btnSaveMenuList.Appearance.Options.UseBorderColor = True
        Me.btnSaveMenuList.Appearance.Options.UseFont = True
        Me.btnSaveMenuList.Appearance.Options.UseForeColor = True
        Me.btnSaveMenuList.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveMenuList.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveMenuList.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveMenuList.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveMenuList.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveMenuList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveMenuList.Location = New System.Drawing.Point(5, 517)
        Me.btnSaveMenuList.Name = "btnSaveMenuList"
        Me.btnSaveMenuList.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveMenuList.TabIndex = 32
        Me.btnSaveMenuList.Text = "Save"
        '
        'XtraProductList
        '
        Me.XtraProductList.Controls.Add(Me.NavigationFrameProductList)
        Me.XtraProductList.Name = "XtraProductList"
        Me.XtraProductList.Size = New System.Drawing.Size(814, 560)
        Me.XtraProductList.Text = "Product List"
        '
        'NavigationFrameProductList
        '
        Me.NavigationFrameProductList.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.NavigationFrameProductList.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.NavigationFrameProductList.Appearance.Options.UseBackColor = True
        Me.NavigationFrameProductList.Appearance.Options.UseFont = True
        Me.NavigationFrameProductList.Controls.Add(Me.pgProductList)
        Me.NavigationFrameProductList.Controls.Add(Me.pgProductDetail)
        Me.NavigationFrameProductList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameProductList.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameProductList.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavigationFrameProductList.Name = "NavigationFrameProductList"
        Me.NavigationFrameProductList.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgProductList, Me.pgProductDetail})
        Me.NavigationFrameProductList.SelectedPage = Me.pgProductList
        Me.NavigationFrameProductList.Size = New System.Drawing.Size(814, 560)
        Me.NavigationFrameProductList.TabIndex = 0
        Me.NavigationFrameProductList.Text = "NavigationFrame1"
        Me.NavigationFrameProductList.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgProductList
        '
        Me.pgProductList.Caption = "pgProductList"
        Me.pgProductList.Controls.Add(Me.btnImportFromExcel)
        Me.pgProductList.Controls.Add(Me.btnCollapseProductList)
        Me.pgProductList.Controls.Add(Me.btnExpandProductList)
        Me.pgProductList.Controls.Add(Me.LabelControl6)
        Me.pgProductList.Controls.Add(Me.txtSearchProduct)
        Me.pgProductList.Controls.Add(Me.btnDeleteProduct)
        Me.pgProductList.Controls.Add(Me.btnEditProduct)
        Me.pgProductList.Controls.Add(Me.btnAddProduct)
        Me.pgProductList.Controls.Add(Me.grdProductList)
        Me.pgProductList.Name = "pgProductList"
        Me.pgProductList.Size = New System.Drawing.Size(814, 560)
        '
        'btnImportFromExcel
        '
        Me.btnImportFromExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportFromExcel.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnImportFromExcel.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnImportFromExcel.Appearance.Options.UseFont = True
        Me.btnImportFromExcel.Appearance.Options.UseForeColor = True
        Me.btnImportFromExcel.Appearance.Options.UseTextOptions = True
        Me.btnImportFromExcel.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnImportFromExcel.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnImportFromExcel.AppearanceHovered.Options.UseForeColor = True
        Me.btnImportFromExcel.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnImportFromExcel.AppearancePressed.Options.UseForeColor = True
        Me.btnImportFromExcel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnImportFromExcel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImportFromExcel.Location = New System.Drawing.Point(610, 294)
        Me.btnImportFromExcel.Name = "btnImportFromExcel"
        Me.btnImportFromExcel.Size = New System.Drawing.Size(194, 23)
        Me.btnImportFromExcel.TabIndex = 22
        Me.btnImportFromExcel.Text = "Import From Excel"
        '
        'btnCollapseProductList
        '
        Me.btnCollapseProductList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCollapseProductList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnCollapseProductList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnCollapseProductList.Appearance.Options.UseFont = True
        Me.btnCollapseProductList.Appearance.Options.UseForeColor = True
        Me.btnCollapseProductList.Appearance.Options.UseTextOptions = True
        Me.btnCollapseProductList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCollapseProductList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnCollapseProductList.AppearanceHovered.Options.UseForeColor = True
        Me.btnCollapseProductList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnCollapseProductList.AppearancePressed.Options.UseForeColor = True
        Me.btnCollapseProductList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCollapseProductList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCollapseProductList.Location = New System.Drawing.Point(610, 222)
        Me.btnCollapseProductList.Name = "btnCollapseProductList"
        Me.btnCollapseProductList.Size = New System.Drawing.Size(106, 23)
        Me.btnCollapseProductList.TabIndex = 21
        Me.btnCollapseProductList.Text = "Collapse All"
        '
        'btnExpandProductList
        '
        Me.btnExpandProductList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExpandProductList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnExpandProductList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnExpandProductList.Appearance.Options.UseFont = True
        Me.btnExpandProductList.Appearance.Options.UseForeColor = True
        Me.btnExpandProductList.Appearance.Options.UseTextOptions = True
        Me.btnExpandProductList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnExpandProductList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnExpandProductList.AppearanceHovered.Options.UseForeColor = True
        Me.btnExpandProductList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnExpandProductList.AppearancePressed.Options.UseForeColor = True
        Me.btnExpandProductList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnExpandProductList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpandProductList.Location = New System.Drawing.Point(610, 193)
        Me.btnExpandProductList.Name = "btnExpandProductList"
        Me.btnExpandProductList.Size = New System.Drawing.Size(106, 23)
        Me.btnExpandProductList.TabIndex = 20
        Me.btnExpandProductList.Text = "Expand All"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(610, 9)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "Search:"
        '
        'txtSearchProduct
        '
        Me.txtSearchProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchProduct.Location = New System.Drawing.Point(610, 33)
        Me.txtSearchProduct.Name = "txtSearchProduct"
        Me.txtSearchProduct.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchProduct.Properties.Appearance.Options.UseFont = True
        Me.txtSearchProduct.Size = New System.Drawing.Size(194, 24)
        Me.txtSearchProduct.TabIndex = 18
        '
        'btnDeleteProduct
        '
        Me.btnDeleteProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteProduct.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteProduct.Appearance.Options.UseFont = True
        Me.btnDeleteProduct.Appearance.Options.UseForeColor = True
        Me.btnDeleteProduct.Appearance.Options.UseTextOptions = True
        Me.btnDeleteProduct.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteProduct.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteProduct.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteProduct.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteProduct.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteProduct.Location = New System.Drawing.Point(610, 121)
        Me.btnDeleteProduct.Name = "btnDeleteProduct"
        Me.btnDeleteProduct.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteProduct.TabIndex = 9
        Me.btnDeleteProduct.Text = "Delete"
        '
        'btnEditProduct
        '
        Me.btnEditProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditProduct.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditProduct.Appearance.Options.UseFont = True
        Me.btnEditProduct.Appearance.Options.UseForeColor = True
        Me.btnEditProduct.Appearance.Options.UseTextOptions = True
        Me.btnEditProduct.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditProduct.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditProduct.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditProduct.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditProduct.AppearancePressed.Options.UseForeColor = True
        Me.btnEditProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditProduct.Location = New System.Drawing.Point(610, 92)
        Me.btnEditProduct.Name = "btnEditProduct"
        Me.btnEditProduct.Size = New System.Drawing.Size(81, 23)
        Me.btnEditProduct.TabIndex = 8
        Me.btnEditProduct.Text = "Edit"
        '
        'btnAddProduct
        '
        Me.btnAddProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddProduct.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddProduct.Appearance.Options.UseFont = True
        Me.btnAddProduct.Appearance.Options.UseForeColor = True
        Me.btnAddProduct.Appearance.Options.UseTextOptions = True
        Me.btnAddProduct.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddProduct.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddProduct.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddProduct.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddProduct.AppearancePressed.Options.UseForeColor = True
        Me.btnAddProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddProduct.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddProduct.Location = New System.Drawing.Point(610, 63)
        Me.btnAddProduct.Name = "btnAddProduct"
        Me.btnAddProduct.Size = New System.Drawing.Size(81, 23)
        Me.btnAddProduct.TabIndex = 7
        Me.btnAddProduct.Text = "Add"
        '
        'grdProductList
        '
        Me.grdProductList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProductList.Location = New System.Drawing.Point(2, 2)
        Me.grdProductList.MainView = Me.grdViewProductList
        Me.grdProductList.Name = "grdProductList"
        Me.grdProductList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemLookUpEditGroup, Me.RepositoryItemLookUpEditCat})
        Me.grdProductList.Size = New System.Drawing.Size(602, 557)
        Me.grdProductList.TabIndex = 1
        Me.grdProductList.UseEmbeddedNavigator = True
        Me.grdProductList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewProductList, Me.GridView8})
        '
        'grdViewProductList
        '
        Me.grdViewProductList.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewProductList.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewProductList.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewProductList.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewProductList.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewProductList.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewProductList.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewProductList.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewProductList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewProductList.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewProductList.Appearance.GroupButton.BackColor = System.Drawing.SystemColors.Control
        Me.grdViewProductList.Appearance.GroupButton.BackColor2 = System.Drawing.SystemColors.Control
        Me.grdViewProductList.Appearance.GroupButton.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.grdViewProductList.Appearance.GroupButton.ForeColor = System.Drawing.Color.Navy
        Me.grdViewProductList.Appearance.GroupButton.Options.UseBackColor = True
        Me.grdViewProductList.Appearance.GroupButton.Options.UseFont = True
        Me.grdViewProductList.Appearance.GroupButton.Options.UseForeColor = True
        Me.grdViewProductList.Appearance.GroupPanel.BackColor = System.Drawing.SystemColors.Control
        Me.grdViewProductList.Appearance.GroupPanel.BackColor2 = System.Drawing.SystemColors.Control
        Me.grdViewProductList.Appearance.GroupPanel.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.grdViewProductList.Appearance.GroupPanel.ForeColor = System.Drawing.Color.Navy
        Me.grdViewProductList.Appearance.GroupPanel.Options.UseBackColor = True
        Me.grdViewProductList.Appearance.GroupPanel.Options.UseFont = True
        Me.grdViewProductList.Appearance.GroupPanel.Options.UseForeColor = True
        Me.grdViewProductList.Appearance.GroupRow.BackColor = System.Drawing.SystemColors.Control
        Me.grdViewProductList.Appearance.GroupRow.BackColor2 = System.Drawing.SystemColors.Control
        Me.grdViewProductList.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewProductList.Appearance.GroupRow.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grdViewProductList.Appearance.GroupRow.Options.UseBackColor = True
        Me.grdViewProductList.Appearance.GroupRow.Options.UseFont = True
        Me.grdViewProductList.Appearance.GroupRow.Options.UseForeColor = True
        Me.grdViewProductList.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewProductList.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewProductList.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewProductList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewProductList.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewProductList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn12, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.colCat_id})
        Me.grdViewProductList.GridControl = Me.grdProductList
        Me.grdViewProductList.GroupCount = 1
        Me.grdViewProductList.Name = "grdViewProductList"
        Me.grdViewProductList.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductList.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductList.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdViewProductList.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductList.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdViewProductList.OptionsBehavior.Editable = False
        Me.grdViewProductList.OptionsBehavior.ReadOnly = True
        Me.grdViewProductList.OptionsDetail.EnableMasterViewMode = False
        Me.grdViewProductList.OptionsDetail.SmartDetailExpand = False
        Me.grdViewProductList.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdViewProductList.OptionsPrint.ExpandAllDetails = True
        Me.grdViewProductList.OptionsView.BestFitMode = DevExpress.XtraGrid.Views.Grid.GridBestFitMode.Full
        Me.grdViewProductList.OptionsView.ShowColumnHeaders = False
        Me.grdViewProductList.OptionsView.ShowGroupPanel = False
        Me.grdViewProductList.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductList.OptionsView.ShowIndicator = False
        Me.grdViewProductList.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colCat_id, DevExpress.Data.ColumnSortOrder.Ascending), New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Stock_id"
        Me.GridColumn1.FieldName = "Stock_id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.Caption = "StockCode"
        Me.GridColumn2.FieldName = "StockCode"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 0
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn12.AppearanceCell.Options.UseFont = True
        Me.GridColumn12.Caption = "Product Name"
        Me.GridColumn12.FieldName = "StockName"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 1
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Create By"
        Me.GridColumn6.FieldName = "CreateBy"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Width = 70
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Create Date"
        Me.GridColumn7.FieldName = "CreateDate"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Width = 79
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "Edited By"
        Me.GridColumn8.FieldName = "EditedBy"
        Me.GridColumn8.Name = "GridColumn8"
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Edited Date"
        Me.GridColumn9.FieldName = "EditedDate"
        Me.GridColumn9.Name = "GridColumn9"
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Deleted"
        Me.GridColumn10.FieldName = "Deleted"
        Me.GridColumn10.Name = "GridColumn10"
        '
        'colCat_id
        '
        Me.colCat_id.Caption = "Category"
        Me.colCat_id.ColumnEdit = Me.RepositoryItemLookUpEditCat
        Me.colCat_id.FieldName = "Cat_id"
        Me.colCat_id.Name = "colCat_id"
        Me.colCat_id.Visible = True
        Me.colCat_id.VisibleIndex = 1
        '
        'RepositoryItemLookUpEditCat
        '
        Me.RepositoryItemLookUpEditCat.AutoHeight = False
        Me.RepositoryItemLookUpEditCat.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEditCat.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Cat_name", "Cat_name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Cat_id", "Cat_id")})
        Me.RepositoryItemLookUpEditCat.DisplayMember = "Cat_name"
        Me.RepositoryItemLookUpEditCat.Name = "RepositoryItemLookUpEditCat"
        Me.RepositoryItemLookUpEditCat.ValueMember = "Cat_id"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'RepositoryItemLookUpEditGroup
        '
        Me.RepositoryItemLookUpEditGroup.AutoHeight = False
        Me.RepositoryItemLookUpEditGroup.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEditGroup.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
    End Sub

End Class
