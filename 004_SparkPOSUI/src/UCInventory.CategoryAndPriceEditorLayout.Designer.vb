Partial Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.LabelControl9.Location = New System.Drawing.Point(15, 16)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(90, 18)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "UOM Symbol:"
        '
        'txtUOMName
        '
        Me.txtUOMName.Location = New System.Drawing.Point(15, 40)
        Me.txtUOMName.Name = "txtUOMName"
        Me.txtUOMName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUOMName.Properties.Appearance.Options.UseFont = True
        Me.txtUOMName.Size = New System.Drawing.Size(113, 24)
        Me.txtUOMName.TabIndex = 19
        '
        'txtUOMDescription
        '
        Me.txtUOMDescription.Location = New System.Drawing.Point(15, 103)
        Me.txtUOMDescription.Name = "txtUOMDescription"
        Me.txtUOMDescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUOMDescription.Properties.Appearance.Options.UseFont = True
        Me.txtUOMDescription.Size = New System.Drawing.Size(302, 88)
        Me.txtUOMDescription.TabIndex = 21
        '
        'txtUOMID
        '
        Me.txtUOMID.Enabled = False
        Me.txtUOMID.Location = New System.Drawing.Point(222, 121)
        Me.txtUOMID.Name = "txtUOMID"
        Me.txtUOMID.Size = New System.Drawing.Size(69, 20)
        Me.txtUOMID.TabIndex = 25
        '
        'XtraProductCategory
        '
        Me.XtraProductCategory.Controls.Add(Me.NavigationFrameCategory)
        Me.XtraProductCategory.Name = "XtraProductCategory"
        Me.XtraProductCategory.Size = New System.Drawing.Size(814, 560)
        Me.XtraProductCategory.Text = "Product Category"
        '
        'NavigationFrameCategory
        '
        Me.NavigationFrameCategory.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameCategory.Appearance.Options.UseBackColor = True
        Me.NavigationFrameCategory.Controls.Add(Me.pgCategoryList)
        Me.NavigationFrameCategory.Controls.Add(Me.pgCategoryDetail)
        Me.NavigationFrameCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameCategory.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameCategory.Name = "NavigationFrameCategory"
        Me.NavigationFrameCategory.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgCategoryList, Me.pgCategoryDetail})
        Me.NavigationFrameCategory.SelectedPage = Me.pgCategoryList
        Me.NavigationFrameCategory.Size = New System.Drawing.Size(814, 560)
        Me.NavigationFrameCategory.TabIndex = 0
        Me.NavigationFrameCategory.Text = "NavigationFrame1"
        Me.NavigationFrameCategory.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgCategoryList
        '
        Me.pgCategoryList.Caption = "pgCategoryList"
        Me.pgCategoryList.Controls.Add(Me.btnBulkUpdateCategory)
        Me.pgCategoryList.Controls.Add(Me.btnDeleteCategory)
        Me.pgCategoryList.Controls.Add(Me.btnEditCategory)
        Me.pgCategoryList.Controls.Add(Me.btnAddCategory)
        Me.pgCategoryList.Controls.Add(Me.grdCategory)
        Me.pgCategoryList.Name = "pgCategoryList"
        Me.pgCategoryList.Size = New System.Drawing.Size(814, 560)
        '
        'btnBulkUpdateCategory
        '
        Me.btnBulkUpdateCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBulkUpdateCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBulkUpdateCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnBulkUpdateCategory.Appearance.Options.UseFont = True
        Me.btnBulkUpdateCategory.Appearance.Options.UseForeColor = True
        Me.btnBulkUpdateCategory.Appearance.Options.UseTextOptions = True
        Me.btnBulkUpdateCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnBulkUpdateCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnBulkUpdateCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnBulkUpdateCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnBulkUpdateCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnBulkUpdateCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnBulkUpdateCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBulkUpdateCategory.Location = New System.Drawing.Point(610, 90)
        Me.btnBulkUpdateCategory.Name = "btnBulkUpdateCategory"
        Me.btnBulkUpdateCategory.Size = New System.Drawing.Size(113, 23)
        Me.btnBulkUpdateCategory.TabIndex = 17
        Me.btnBulkUpdateCategory.Text = "Bulk Update"
        '
        'btnDeleteCategory
        '
        Me.btnDeleteCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteCategory.Appearance.Options.UseFont = True
        Me.btnDeleteCategory.Appearance.Options.UseForeColor = True
        Me.btnDeleteCategory.Appearance.Options.UseTextOptions = True
        Me.btnDeleteCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteCategory.Location = New System.Drawing.Point(610, 61)
        Me.btnDeleteCategory.Name = "btnDeleteCategory"
        Me.btnDeleteCategory.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteCategory.TabIndex = 15
        Me.btnDeleteCategory.Text = "Delete"
        '
        'btnEditCategory
        '
        Me.btnEditCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditCategory.Appearance.Options.UseFont = True
        Me.btnEditCategory.Appearance.Options.UseForeColor = True
        Me.btnEditCategory.Appearance.Options.UseTextOptions = True
        Me.btnEditCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnEditCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditCategory.Location = New System.Drawing.Point(610, 32)
        Me.btnEditCategory.Name = "btnEditCategory"
        Me.btnEditCategory.Size = New System.Drawing.Size(81, 23)
        Me.btnEditCategory.TabIndex = 14
        Me.btnEditCategory.Text = "Edit"
        '
        'btnAddCategory
        '
        Me.btnAddCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddCategory.Appearance.Options.UseFont = True
        Me.btnAddCategory.Appearance.Options.UseForeColor = True
        Me.btnAddCategory.Appearance.Options.UseTextOptions = True
        Me.btnAddCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnAddCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddCategory.Location = New System.Drawing.Point(610, 3)
        Me.btnAddCategory.Name = "btnAddCategory"
        Me.btnAddCategory.Size = New System.Drawing.Size(81, 23)
        Me.btnAddCategory.TabIndex = 13
        Me.btnAddCategory.Text = "Add"
        '
        'grdCategory
        '
        Me.grdCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCategory.Location = New System.Drawing.Point(2, 2)
        Me.grdCategory.MainView = Me.grdViewCategory
        Me.grdCategory.Name = "grdCategory"
        Me.grdCategory.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit4, Me.RepositoryItemLookUpEdit3})
        Me.grdCategory.Size = New System.Drawing.Size(602, 557)
        Me.grdCategory.TabIndex = 3
        Me.grdCategory.UseEmbeddedNavigator = True
        Me.grdCategory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewCategory, Me.GridView3})
        '
        'grdViewCategory
        '
        Me.grdViewCategory.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewCategory.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewCategory.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewCategory.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewCategory.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewCategory.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewCategory.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewCategory.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewCategory.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewCategory.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewCategory.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewCategory.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewCategory.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewCategory.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewCategory.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewCategory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn31, Me.GridColumn32, Me.GridColumn33, Me.GridColumn34})
        Me.grdViewCategory.GridControl = Me.grdCategory
        Me.grdViewCategory.Name = "grdViewCategory"
        Me.grdViewCategory.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsBehavior.Editable = False
        Me.grdViewCategory.OptionsBehavior.ReadOnly = True
        Me.grdViewCategory.OptionsView.ShowColumnHeaders = False
        Me.grdViewCategory.OptionsView.ShowGroupPanel = False
        Me.grdViewCategory.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsView.ShowIndicator = False
        Me.grdViewCategory.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn27
        '
        Me.GridColumn27.Caption = "Cat_id"
        Me.GridColumn27.FieldName = "Cat_id"
        Me.GridColumn27.Name = "GridColumn27"
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn28.AppearanceCell.Options.UseFont = True
        Me.GridColumn28.Caption = "Category name"
        Me.GridColumn28.FieldName = "Cat_name"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 0
        Me.GridColumn28.Width = 83
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn29.AppearanceCell.Options.UseFont = True
        Me.GridColumn29.Caption = "Category description"
        Me.GridColumn29.FieldName = "Cat_description"
        Me.GridColumn29.Name = "GridColumn29"
        '
        'GridColumn30
        '
        Me.GridColumn30.Caption = "Create By"
        Me.GridColumn30.FieldName = "CreateBy"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Width = 70
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Create Date"
        Me.GridColumn31.FieldName = "CreateDate"
        Me.GridColumn31.Name = "GridColumn31"
        Me.GridColumn31.Width = 79
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Edited By"
        Me.GridColumn32.FieldName = "EditedBy"
        Me.GridColumn32.Name = "GridColumn32"
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Edited Date"
        Me.GridColumn33.FieldName = "EditedDate"
        Me.GridColumn33.Name = "GridColumn33"
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Deleted"
        Me.GridColumn34.FieldName = "Deleted"
        Me.GridColumn34.Name = "GridColumn34"
        '
        'RepositoryItemCheckEdit4
        '
        Me.RepositoryItemCheckEdit4.AutoHeight = False
        Me.RepositoryItemCheckEdit4.Name = "RepositoryItemCheckEdit4"
        '
        'RepositoryItemLookUpEdit3
        '
        Me.RepositoryItemLookUpEdit3.AutoHeight = False
        Me.RepositoryItemLookUpEdit3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit3.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit3.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit3.Name = "RepositoryItemLookUpEdit3"
        Me.RepositoryItemLookUpEdit3.ValueMember = "Usergroup_id"
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.grdCategory
        Me.GridView3.Name = "GridView3"
        '
        'pgCategoryDetail
        '
        Me.pgCategoryDetail.Caption = "pgCategoryDetail"
        Me.pgCategoryDetail.Controls.Add(Me.btnCancelCategory)
        Me.pgCategoryDetail.Controls.Add(Me.btnSaveCategory)
        Me.pgCategoryDetail.Controls.Add(Me.LabelControl7)
        Me.pgCategoryDetail.Controls.Add(Me.LabelControl5)
        Me.pgCategoryDetail.Controls.Add(Me.txtCategoryName)
        Me.pgCategoryDetail.Controls.Add(Me.txtCategoryDescription)
        Me.pgCategoryDetail.Controls.Add(Me.txtCategoryID)
        Me.pgCategoryDetail.Name = "pgCategoryDetail"
        Me.pgCategoryDetail.Size = New System.Drawing.Size(814, 560)
        '
        'btnCancelCategory
        '
        Me.btnCancelCategory.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelCategory.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelCategory.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelCategory.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelCategory.Appearance.Options.UseBackColor = True
        Me.btnCancelCategory.Appearance.Options.UseBorderColor = True
        Me.btnCancelCategory.Appearance.Options.UseFont = True
        Me.btnCancelCategory.Appearance.Options.UseForeColor = True
        Me.btnCancelCategory.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelCategory.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelCategory.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelCategory.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelCategory.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelCategory.Location = New System.Drawing.Point(196, 225)
        Me.btnCancelCategory.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelCategory.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelCategory.Name = "btnCancelCategory"
        Me.btnCancelCategory.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelCategory.TabIndex = 32
        Me.btnCancelCategory.Text = "Cancel"
        '
        'btnSaveCategory
        '
        Me.btnSaveCategory.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveCategory.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveCategory.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveCategory.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveCategory.Appearance.Options.UseBackColor = True
        Me.btnSaveCategory.Appearance.Options.UseBorderColor = True
        Me.btnSaveCategory.Appearance.Options.UseFont = True
        Me.btnSaveCategory.Appearance.Options.UseForeColor = True
        Me.btnSaveCategory.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveCategory.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveCategory.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveCategory.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveCategory.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveCategory.Location = New System.Drawing.Point(15, 225)
        Me.btnSaveCategory.Name = "btnSaveCategory"
        Me.btnSaveCategory.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveCategory.TabIndex = 31
        Me.btnSaveCategory.Text = "Save"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(15, 79)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl7.TabIndex = 22
        Me.LabelControl7.Text = "Description:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(15, 16)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(108, 18)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "Category Name:"
        '
        'txtCategoryName
        '
        Me.txtCategoryName.Location = New System.Drawing.Point(15, 40)
        Me.txtCategoryName.Name = "txtCategoryName"
        Me.txtCategoryName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoryName.Properties.Appearance.Options.UseFont = True
        Me.txtCategoryName.Size = New System.Drawing.Size(302, 24)
        Me.txtCategoryName.TabIndex = 19
        '
        'txtCategoryDescription
        '
        Me.txtCategoryDescription.Location = New System.Drawing.Point(15, 103)
        Me.txtCategoryDescription.Name = "txtCategoryDescription"
        Me.txtCategoryDescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCategoryDescription.Properties.Appearance.Options.UseFont = True
        Me.txtCategoryDescription.Size = New System.Drawing.Size(302, 88)
        Me.txtCategoryDescription.TabIndex = 21
        '
        'txtCategoryID
        '
        Me.txtCategoryID.Enabled = False
        Me.txtCategoryID.Location = New System.Drawing.Point(187, 123)
        Me.txtCategoryID.Name = "txtCategoryID"
        Me.txtCategoryID.Size = New System.Drawing.Size(69, 20)
        Me.txtCategoryID.TabIndex = 25
        '
        'XtraPriceEditor
        '
        Me.XtraPriceEditor.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.XtraPriceEditor.Appearance.PageClient.BackColor2 = System.Drawing.SystemColors.Control
        Me.XtraPriceEditor.Appearance.PageClient.BorderColor = System.Drawing.SystemColors.Control
        Me.XtraPriceEditor.Appearance.PageClient.Options.UseBackColor = True
        Me.XtraPriceEditor.Appearance.PageClient.Options.UseBorderColor = True
        Me.XtraPriceEditor.Controls.Add(Me.GroupControl1)
        Me.XtraPriceEditor.Controls.Add(Me.LabelControl11)
        Me.XtraPriceEditor.Controls.Add(Me.txtPriceEditorSearch)
        Me.XtraPriceEditor.Controls.Add(Me.btnCancelPriceEditor)
        Me.XtraPriceEditor.Controls.Add(Me.btnSavePriceEditor)
        Me.XtraPriceEditor.Controls.Add(Me.grdPriceEditor)
        Me.XtraPriceEditor.Name = "XtraPriceEditor"
        Me.XtraPriceEditor.Size = New System.Drawing.Size(814, 560)
        Me.XtraPriceEditor.Text = "Price Editor"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.GroupControl1.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Navy
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.Controls.Add(Me.cboOperator)
        Me.GroupControl1.Controls.Add(Me.cboCalcPrice)
        Me.GroupControl1.Controls.Add(Me.spnPercentage)
        Me.GroupControl1.Controls.Add(Me.cboBasePrice)
        Me.GroupControl1.Controls.Add(Me.btnUpdatePrice)
        Me.GroupControl1.Location = New System.Drawing.Point(203, 6)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(610, 72)
        Me.GroupControl1.TabIndex = 37
        Me.GroupControl1.Text = "Price Formula"
        '
        'cboOperator
        '
        Me.cboOperator.Location = New System.Drawing.Point(307, 37)
        Me.cboOperator.Name = "cboOperator"
        Me.cboOperator.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOperator.Properties.Appearance.Options.UseFont = True
        Me.cboOperator.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOperator.Properties.NullText = ""
        Me.cboOperator.Size = New System.Drawing.Size(49, 24)
        Me.cboOperator.TabIndex = 44
        '
        'cboCalcPrice
        '
        Me.cboCalcPrice.Location = New System.Drawing.Point(155, 37)
        Me.cboCalcPrice.Name = "cboCalcPrice"
        Me.cboCalcPrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCalcPrice.Properties.Appearance.Options.UseFont = True
        Me.cboCalcPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCalcPrice.Properties.NullText = ""
        Me.cboCalcPrice.Size = New System.Drawing.Size(146, 24)
        Me.cboCalcPrice.TabIndex = 39
        '
        'spnPercentage
        '
        Me.spnPercentage.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnPercentage.Location = New System.Drawing.Point(362, 37)
        Me.spnPercentage.Name = "spnPercentage"
        Me.spnPercentage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.spnPercentage.Properties.Appearance.Options.UseFont = True
        Me.spnPercentage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnPercentage.Properties.DisplayFormat.FormatString = "p2"
        Me.spnPercentage.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnPercentage.Properties.EditFormat.FormatString = "p2"
        Me.spnPercentage.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnPercentage.Properties.Mask.EditMask = "p"
        Me.spnPercentage.Size = New System.Drawing.Size(91, 24)
        Me.spnPercentage.TabIndex = 43
        '
        'cboBasePrice
        '
        Me.cboBasePrice.Location = New System.Drawing.Point(3, 37)
        Me.cboBasePrice.Name = "cboBasePrice"
        Me.cboBasePrice.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboBasePrice.Properties.Appearance.Options.UseFont = True
        Me.cboBasePrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBasePrice.Properties.NullText = ""
        Me.cboBasePrice.Size = New System.Drawing.Size(146, 24)
        Me.cboBasePrice.TabIndex = 38
        '
        'btnUpdatePrice
        '
        Me.btnUpdatePrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUpdatePrice.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnUpdatePrice.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnUpdatePrice.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnUpdatePrice.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnUpdatePrice.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnUpdatePrice.Appearance.Options.UseBackColor = True
        Me.btnUpdatePrice.Appearance.Options.UseBorderColor = True
        Me.btnUpdatePrice.Appearance.Options.UseFont = True
        Me.btnUpdatePrice.Appearance.Options.UseForeColor = True
        Me.btnUpdatePrice.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnUpdatePrice.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnUpdatePrice.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnUpdatePrice.AppearanceHovered.Options.UseBackColor = True
        Me.btnUpdatePrice.AppearanceHovered.Options.UseBorderColor = True
        Me.btnUpdatePrice.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnUpdatePrice.Location = New System.Drawing.Point(459, 23)
        Me.btnUpdatePrice.Name = "btnUpdatePrice"
        Me.btnUpdatePrice.Size = New System.Drawing.Size(146, 44)
        Me.btnUpdatePrice.TabIndex = 42
        Me.btnUpdatePrice.Text = "Update Price"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(5, 19)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl11.TabIndex = 34
        Me.LabelControl11.Text = "Search:"
        '
        'txtPriceEditorSearch
        '
        Me.txtPriceEditorSearch.Location = New System.Drawing.Point(5, 43)
        Me.txtPriceEditorSearch.Name = "txtPriceEditorSearch"
        Me.txtPriceEditorSearch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPriceEditorSearch.Properties.Appearance.Options.UseFont = True
        Me.txtPriceEditorSearch.Size = New System.Drawing.Size(192, 24)
        Me.txtPriceEditorSearch.TabIndex = 33
        '
        'btnCancelPriceEditor
        '
        Me.btnCancelPriceEditor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancelPriceEditor.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelPriceEditor.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelPriceEditor.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelPriceEditor.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelPriceEditor.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelPriceEditor.Appearance.Options.UseBackColor = True
        Me.btnCancelPriceEditor.Appearance.Options.UseBorderColor = True
        Me.btnCancelPriceEditor.Appearance.Options.UseFont = True
        Me.btnCancelPriceEditor.Appearance.Options.UseForeColor = True
        Me.btnCancelPriceEditor.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelPriceEditor.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelPriceEditor.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelPriceEditor.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelPriceEditor.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelPriceEditor.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelPriceEditor.Location = New System.Drawing.Point(693, 517)
        Me.btnCancelPriceEditor.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelPriceEditor.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelPriceEditor.Name = "btnCancelPriceEditor"
        Me.btnCancelPriceEditor.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelPriceEditor.TabIndex = 32
        Me.btnCancelPriceEditor.Text = "Cancel"
        '
        'btnSavePriceEditor
        '
        Me.btnSavePriceEditor.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSavePriceEditor.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSavePriceEditor.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSavePriceEditor.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSavePriceEditor.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSavePriceEditor.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSavePriceEditor.Appearance.Options.UseBackColor = True
        Me.btnSavePriceEditor.Appearance.Options.UseBorderColor = True
        Me.btnSavePriceEditor.Appearance.Options.UseFont = True
        Me.btnSavePriceEditor.Appearance.Options.UseForeColor = True
        Me.btnSavePriceEditor.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSavePriceEditor.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSavePriceEditor.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSavePriceEditor.AppearanceHovered.Options.UseBackColor = True
        Me.btnSavePriceEditor.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSavePriceEditor.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSavePriceEditor.Location = New System.Drawing.Point(5, 517)
        Me.btnSavePriceEditor.Name = "btnSavePriceEditor"
        Me.btnSavePriceEditor.Size = New System.Drawing.Size(120, 40)
        Me.btnSavePriceEditor.TabIndex = 31
        Me.btnSavePriceEditor.Text = "Save"
        '
        'grdPriceEditor
        '
        Me.grdPriceEditor.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdPriceEditor.Location = New System.Drawing.Point(5, 84)
        Me.grdPriceEditor.MainView = Me.grdViewPriceEditor
        Me.grdPriceEditor.Name = "grdPriceEditor"
        Me.grdPriceEditor.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.LookUpStockName, Me.LookUpUOM})
        Me.grdPriceEditor.Size = New System.Drawing.Size(808, 427)
        Me.grdPriceEditor.TabIndex = 0
        Me.grdPriceEditor.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewPriceEditor, Me.GridView4})
        '
        'grdViewPriceEditor
        '
        Me.grdViewPriceEditor.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.grdViewPriceEditor.Appearance.HeaderPanel.Options.UseFont = True
        Me.grdViewPriceEditor.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewPriceEditor.Appearance.Row.Options.UseFont = True
        Me.grdViewPriceEditor.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colStockDetail_id, Me.colStock_id, Me.colBarcode, Me.coluom_id, Me.colCost_id, Me.colQtyOnHand, Me.colReorderPoint, Me.colPrice1, Me.colPrice2, Me.colPrice3, Me.colZPrice, Me.colCreateBy, Me.colCreateDate, Me.colEditedBy, Me.colEditedDate, Me.colDeleted})
        Me.grdViewPriceEditor.GridControl = Me.grdPriceEditor
        Me.grdViewPriceEditor.Name = "grdViewPriceEditor"
        Me.grdViewPriceEditor.OptionsNavigation.EnterMoveNextColumn = True
        Me.grdViewPriceEditor.OptionsView.ShowGroupPanel = False
        '
        'colStockDetail_id
        '
        Me.colStockDetail_id.FieldName = "StockDetail_id"
        Me.colStockDetail_id.Name = "colStockDetail_id"
        '
        'colStock_id
        '
        Me.colStock_id.Caption = "Name"
        Me.colStock_id.ColumnEdit = Me.LookUpStockName
        Me.colStock_id.FieldName = "Stock_id"
        Me.colStock_id.Name = "colStock_id"
        Me.colStock_id.OptionsColumn.AllowEdit = False
        Me.colStock_id.OptionsColumn.ReadOnly = True
        Me.colStock_id.Visible = True
        Me.colStock_id.VisibleIndex = 0
        Me.colStock_id.Width = 125
        '
        'LookUpStockName
        '
        Me.LookUpStockName.AutoHeight = False
        Me.LookUpStockName.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpStockName.DisplayMember = "StockName"
        Me.LookUpStockName.Name = "LookUpStockName"
        Me.LookUpStockName.ValueMember = "Stock_id"
        '
        'colBarcode
        '
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        Me.colBarcode.OptionsColumn.ReadOnly = True
        Me.colBarcode.Visible = True
        Me.colBarcode.VisibleIndex = 1
        Me.colBarcode.Width = 81
        '
        'coluom_id
        '
        Me.coluom_id.Caption = "UOM"
        Me.coluom_id.ColumnEdit = Me.LookUpUOM
        Me.coluom_id.FieldName = "uom_id"
        Me.coluom_id.Name = "coluom_id"
        Me.coluom_id.OptionsColumn.AllowEdit = False
        Me.coluom_id.OptionsColumn.ReadOnly = True
        Me.coluom_id.Visible = True
        Me.coluom_id.VisibleIndex = 2
        Me.coluom_id.Width = 30
        '
        'LookUpUOM
        '
        Me.LookUpUOM.AutoHeight = False
        Me.LookUpUOM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpUOM.DisplayMember = "uom_Symbol"
        Me.LookUpUOM.Name = "LookUpUOM"
        Me.LookUpUOM.NullText = ""
        Me.LookUpUOM.ValueMember = "uom_id"
        '
        'colCost_id
        '
        Me.colCost_id.FieldName = "Cost_id"
        Me.colCost_id.Name = "colCost_id"
        '
        'colQtyOnHand
        '
        Me.colQtyOnHand.FieldName = "QtyOnHand"
        Me.colQtyOnHand.Name = "colQtyOnHand"
        '
        'colReorderPoint
        '
        Me.colReorderPoint.FieldName = "ReorderPoint"
        Me.colReorderPoint.Name = "colReorderPoint"
        '
        'colPrice1
        '
        Me.colPrice1.DisplayFormat.FormatString = "n2"
        Me.colPrice1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice1.FieldName = "Price1"
        Me.colPrice1.Name = "colPrice1"
        Me.colPrice1.Visible = True
        Me.colPrice1.VisibleIndex = 3
        Me.colPrice1.Width = 66
        '
        'colPrice2
        '
        Me.colPrice2.DisplayFormat.FormatString = "n2"
        Me.colPrice2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice2.FieldName = "Price2"
        Me.colPrice2.Name = "colPrice2"
        Me.colPrice2.Visible = True
        Me.colPrice2.VisibleIndex = 4
        Me.colPrice2.Width = 66
        '
        'colPrice3
        '
        Me.colPrice3.DisplayFormat.FormatString = "n2"
        Me.colPrice3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice3.FieldName = "Price3"
        Me.colPrice3.Name = "colPrice3"
        Me.colPrice3.Visible = True
        Me.colPrice3.VisibleIndex = 5
        Me.colPrice3.Width = 62
        '
        'colZPrice
        '
        Me.colZPrice.Caption = "ZPrice"
        Me.colZPrice.DisplayFormat.FormatString = "n2"
        Me.colZPrice.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colZPrice.FieldName = "ZPrice"
        Me.colZPrice.Name = "colZPrice"
        Me.colZPrice.Visible = True
        Me.colZPrice.VisibleIndex = 6
        Me.colZPrice.Width = 53
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        '
        'colCreateDate
        '
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        '
        'colEditedBy
        '
        Me.colEditedBy.FieldName = "EditedBy"
        Me.colEditedBy.Name = "colEditedBy"
        '
        'colEditedDate
        '
        Me.colEditedDate.FieldName = "EditedDate"
        Me.colEditedDate.Name = "colEditedDate"
        '
        'colDeleted
        '
        Me.colDeleted.FieldName = "Deleted"
        Me.colDeleted.Name = "colDeleted"
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.grdPriceEditor
        Me.GridView4.Name = "GridView4"
        '
        'XtraMenuList
        '
        Me.XtraMenuList.Controls.Add(Me.NavigationFrameMenuList)
        Me.XtraMenuList.Name = "XtraMenuList"
        Me.XtraMenuList.Size = New System.Drawing.Size(814, 560)
        Me.XtraMenuList.Text = "Menu List"
        '
        'NavigationFrameMenuList
        '
        Me.NavigationFrameMenuList.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameMenuList.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.NavigationFrameMenuList.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameMenuList.Appearance.Options.UseBackColor = True
        Me.NavigationFrameMenuList.Appearance.Options.UseBorderColor = True
        Me.NavigationFrameMenuList.Controls.Add(Me.pgMenuList)
        Me.NavigationFrameMenuList.Controls.Add(Me.pgEditAllMenuList)
        Me.NavigationFrameMenuList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameMenuList.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameMenuList.Name = "NavigationFrameMenuList"
        Me.NavigationFrameMenuList.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgMenuList, Me.pgEditAllMenuList})
        Me.NavigationFrameMenuList.SelectedPage = Me.pgMenuList
        Me.NavigationFrameMenuList.Size = New System.Drawing.Size(814, 560)
        Me.NavigationFrameMenuList.TabIndex = 0
        Me.NavigationFrameMenuList.Text = "NavigationFrame1"
        Me.NavigationFrameMenuList.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgMenuList
        '
        Me.pgMenuList.Caption = "pgMenuList"
        Me.pgMenuList.Controls.Add(Me.btnEditProductCategory)
        Me.pgMenuList.Controls.Add(Me.btnEditAllMenuList)
        Me.pgMenuList.Controls.Add(Me.LabelControl10)
        Me.pgMenuList.Controls.Add(Me.txtMenuListSearch)
        Me.pgMenuList.Controls.Add(Me.btnDeleteMenuList)
        Me.pgMenuList.Controls.Add(Me.btnEditMenuList)
        Me.pgMenuList.Controls.Add(Me.btnAddMenuList)
        Me.pgMenuList.Controls.Add(Me.grdMenuList)
        Me.pgMenuList.Name = "pgMenuList"
        Me.pgMenuList.Size = New System.Drawing.Size(814, 560)
        '
        'btnEditProductCategory
        '
        Me.btnEditProductCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditProductCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditProductCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditProductCategory.Appearance.Options.UseFont = True
        Me.btnEditProductCategory.Appearance.Options.UseForeColor = True
        Me.btnEditProductCategory.Appearance.Options.UseTextOptions = True
        Me.btnEditProductCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditProductCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditProductCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditProductCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditProductCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnEditProductCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
    End Sub

End Class
