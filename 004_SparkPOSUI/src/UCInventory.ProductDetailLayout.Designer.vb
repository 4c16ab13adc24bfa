Partial Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'RepositoryItemLookUpEditGroup
        '
        Me.RepositoryItemLookUpEditGroup.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEditGroup.Name = "RepositoryItemLookUpEditGroup"
        Me.RepositoryItemLookUpEditGroup.ValueMember = "Usergroup_id"
        '
        'GridView8
        '
        Me.GridView8.GridControl = Me.grdProductList
        Me.GridView8.Name = "GridView8"
        '
        'pgProductDetail
        '
        Me.pgProductDetail.Caption = "pgProductDetail"
        Me.pgProductDetail.Controls.Add(Me.grdProductDetail)
        Me.pgProductDetail.Controls.Add(Me.btnCancelProduct)
        Me.pgProductDetail.Controls.Add(Me.btnSaveProduct)
        Me.pgProductDetail.Controls.Add(Me.btnClearProductPic)
        Me.pgProductDetail.Controls.Add(Me.ProductPic)
        Me.pgProductDetail.Controls.Add(Me.chkIsServiceProduct)
        Me.pgProductDetail.Controls.Add(Me.chkIsVATProduct)
        Me.pgProductDetail.Controls.Add(Me.LabelControl4)
        Me.pgProductDetail.Controls.Add(Me.chkIsActiveProduct)
        Me.pgProductDetail.Controls.Add(Me.LookupProductCategory)
        Me.pgProductDetail.Controls.Add(Me.LabelControl3)
        Me.pgProductDetail.Controls.Add(Me.LabelControl2)
        Me.pgProductDetail.Controls.Add(Me.txtProductName)
        Me.pgProductDetail.Controls.Add(Me.LabelControl1)
        Me.pgProductDetail.Controls.Add(Me.txtProductCode)
        Me.pgProductDetail.Controls.Add(Me.cboProductBrand)
        Me.pgProductDetail.Controls.Add(Me.txtProductDetailID)
        Me.pgProductDetail.Controls.Add(Me.txtProductID)
        Me.pgProductDetail.Name = "pgProductDetail"
        Me.pgProductDetail.Size = New System.Drawing.Size(814, 560)
        '
        'grdProductDetail
        '
        Me.grdProductDetail.Location = New System.Drawing.Point(13, 178)
        Me.grdProductDetail.MainView = Me.grdViewProductDetail
        Me.grdProductDetail.Name = "grdProductDetail"
        Me.grdProductDetail.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpProductUOM, Me.RepositoryItemCheckEdit7})
        Me.grdProductDetail.Size = New System.Drawing.Size(570, 154)
        Me.grdProductDetail.TabIndex = 13
        Me.grdProductDetail.UseEmbeddedNavigator = True
        Me.grdProductDetail.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewProductDetail, Me.GridView7})
        '
        'grdViewProductDetail
        '
        Me.grdViewProductDetail.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewProductDetail.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewProductDetail.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewProductDetail.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewProductDetail.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewProductDetail.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewProductDetail.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewProductDetail.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewProductDetail.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewProductDetail.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewProductDetail.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewProductDetail.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewProductDetail.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewProductDetail.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewProductDetail.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewProductDetail.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn17, Me.GridColumn3, Me.GridColumn5, Me.GridColumn4, Me.GridColumnPrice1, Me.GridColumn46, Me.GridColumn18, Me.GridColumn11, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn47})
        Me.grdViewProductDetail.GridControl = Me.grdProductDetail
        Me.grdViewProductDetail.Name = "grdViewProductDetail"
        Me.grdViewProductDetail.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdViewProductDetail.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdViewProductDetail.OptionsNavigation.AutoFocusNewRow = True
        Me.grdViewProductDetail.OptionsNavigation.EnterMoveNextColumn = True
        Me.grdViewProductDetail.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.grdViewProductDetail.OptionsView.ShowGroupPanel = False
        Me.grdViewProductDetail.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewProductDetail.OptionsView.ShowIndicator = False
        Me.grdViewProductDetail.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "StockDetail_id"
        Me.GridColumn17.FieldName = "StockDetail_id"
        Me.GridColumn17.Name = "GridColumn17"
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Stock_id"
        Me.GridColumn3.FieldName = "Stock_id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.Caption = "UOM"
        Me.GridColumn5.ColumnEdit = Me.RepositoryItemLookUpProductUOM
        Me.GridColumn5.FieldName = "uom_id"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 0
        Me.GridColumn5.Width = 61
        '
        'RepositoryItemLookUpProductUOM
        '
        Me.RepositoryItemLookUpProductUOM.AutoHeight = False
        Me.RepositoryItemLookUpProductUOM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpProductUOM.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_id", "uom_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_Symbol", "Symbol")})
        Me.RepositoryItemLookUpProductUOM.DisplayMember = "uom_Symbol"
        Me.RepositoryItemLookUpProductUOM.Name = "RepositoryItemLookUpProductUOM"
        Me.RepositoryItemLookUpProductUOM.NullText = ""
        Me.RepositoryItemLookUpProductUOM.ValueMember = "uom_id"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.Caption = "Barcode"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn4.FieldName = "Barcode"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 1
        Me.GridColumn4.Width = 189
        '
        'GridColumnPrice1
        '
        Me.GridColumnPrice1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumnPrice1.AppearanceCell.Options.UseFont = True
        Me.GridColumnPrice1.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumnPrice1.AppearanceHeader.Options.UseFont = True
        Me.GridColumnPrice1.Caption = "Default Price"
        Me.GridColumnPrice1.DisplayFormat.FormatString = "n2"
        Me.GridColumnPrice1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumnPrice1.FieldName = "Price1"
        Me.GridColumnPrice1.Name = "GridColumnPrice1"
        Me.GridColumnPrice1.Visible = True
        Me.GridColumnPrice1.VisibleIndex = 3
        Me.GridColumnPrice1.Width = 87
        '
        'GridColumn46
        '
        Me.GridColumn46.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn46.AppearanceCell.Options.UseFont = True
        Me.GridColumn46.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn46.AppearanceHeader.Options.UseFont = True
        Me.GridColumn46.Caption = "Cost"
        Me.GridColumn46.FieldName = "Cost"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.OptionsColumn.AllowEdit = False
        Me.GridColumn46.OptionsColumn.AllowFocus = False
        Me.GridColumn46.OptionsColumn.ReadOnly = True
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 2
        '
        'GridColumn18
        '
        Me.GridColumn18.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn18.AppearanceCell.Options.UseFont = True
        Me.GridColumn18.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn18.AppearanceHeader.Options.UseFont = True
        Me.GridColumn18.Caption = "Reorder Pt."
        Me.GridColumn18.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn18.FieldName = "ReorderPoint"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 4
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Create By"
        Me.GridColumn11.FieldName = "CreateBy"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Width = 70
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Create Date"
        Me.GridColumn13.FieldName = "CreateDate"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Width = 79
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Edited By"
        Me.GridColumn14.FieldName = "EditedBy"
        Me.GridColumn14.Name = "GridColumn14"
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Edited Date"
        Me.GridColumn15.FieldName = "EditedDate"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Deleted"
        Me.GridColumn16.FieldName = "Deleted"
        Me.GridColumn16.Name = "GridColumn16"
        '
        'GridColumn47
        '
        Me.GridColumn47.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn47.AppearanceCell.Options.UseFont = True
        Me.GridColumn47.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.GridColumn47.AppearanceHeader.Options.UseFont = True
        Me.GridColumn47.Caption = "Is Balance"
        Me.GridColumn47.ColumnEdit = Me.RepositoryItemCheckEdit7
        Me.GridColumn47.FieldName = "IsBalance"
        Me.GridColumn47.Name = "GridColumn47"
        Me.GridColumn47.Visible = True
        Me.GridColumn47.VisibleIndex = 5
        Me.GridColumn47.Width = 81
        '
        'RepositoryItemCheckEdit7
        '
        Me.RepositoryItemCheckEdit7.AutoHeight = False
        Me.RepositoryItemCheckEdit7.Name = "RepositoryItemCheckEdit7"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "Usergroup_id"
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.grdProductDetail
        Me.GridView7.Name = "GridView7"
        '
        'btnCancelProduct
        '
        Me.btnCancelProduct.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelProduct.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelProduct.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelProduct.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelProduct.Appearance.Options.UseBackColor = True
        Me.btnCancelProduct.Appearance.Options.UseBorderColor = True
        Me.btnCancelProduct.Appearance.Options.UseFont = True
        Me.btnCancelProduct.Appearance.Options.UseForeColor = True
        Me.btnCancelProduct.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelProduct.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelProduct.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelProduct.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelProduct.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelProduct.Location = New System.Drawing.Point(463, 350)
        Me.btnCancelProduct.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelProduct.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelProduct.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelProduct.Name = "btnCancelProduct"
        Me.btnCancelProduct.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelProduct.TabIndex = 30
        Me.btnCancelProduct.Text = "Cancel"
        '
        'btnSaveProduct
        '
        Me.btnSaveProduct.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveProduct.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveProduct.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveProduct.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveProduct.Appearance.Options.UseBackColor = True
        Me.btnSaveProduct.Appearance.Options.UseBorderColor = True
        Me.btnSaveProduct.Appearance.Options.UseFont = True
        Me.btnSaveProduct.Appearance.Options.UseForeColor = True
        Me.btnSaveProduct.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveProduct.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveProduct.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveProduct.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveProduct.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveProduct.Location = New System.Drawing.Point(13, 350)
        Me.btnSaveProduct.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSaveProduct.Name = "btnSaveProduct"
        Me.btnSaveProduct.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveProduct.TabIndex = 22
        Me.btnSaveProduct.Text = "Save"
        '
        'btnClearProductPic
        '
        Me.btnClearProductPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearProductPic.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClearProductPic.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnClearProductPic.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnClearProductPic.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnClearProductPic.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClearProductPic.Appearance.Options.UseBackColor = True
        Me.btnClearProductPic.Appearance.Options.UseBorderColor = True
        Me.btnClearProductPic.Appearance.Options.UseFont = True
        Me.btnClearProductPic.Appearance.Options.UseForeColor = True
        Me.btnClearProductPic.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnClearProductPic.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnClearProductPic.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnClearProductPic.AppearanceHovered.Options.UseBackColor = True
        Me.btnClearProductPic.AppearanceHovered.Options.UseBorderColor = True
        Me.btnClearProductPic.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClearProductPic.Location = New System.Drawing.Point(606, 178)
        Me.btnClearProductPic.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnClearProductPic.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnClearProductPic.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnClearProductPic.Name = "btnClearProductPic"
        Me.btnClearProductPic.Size = New System.Drawing.Size(187, 30)
        Me.btnClearProductPic.TabIndex = 41
        Me.btnClearProductPic.Text = "Clear Logo"
        '
        'ProductPic
        '
        Me.ProductPic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProductPic.Cursor = System.Windows.Forms.Cursors.Default
        Me.ProductPic.Location = New System.Drawing.Point(606, 16)
        Me.ProductPic.Name = "ProductPic"
        Me.ProductPic.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductPic.Properties.Appearance.Options.UseFont = True
        Me.ProductPic.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.ProductPic.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.ProductPic.Size = New System.Drawing.Size(187, 156)
        Me.ProductPic.TabIndex = 40
        Me.ProductPic.TabStop = True
        '
        'chkIsServiceProduct
        '
        Me.chkIsServiceProduct.Location = New System.Drawing.Point(355, 95)
        Me.chkIsServiceProduct.Name = "chkIsServiceProduct"
        Me.chkIsServiceProduct.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.chkIsServiceProduct.Properties.Appearance.Options.UseFont = True
        Me.chkIsServiceProduct.Properties.Caption = "Is Service"
        Me.chkIsServiceProduct.Size = New System.Drawing.Size(84, 22)
        Me.chkIsServiceProduct.TabIndex = 33
        '
        'chkIsVATProduct
        '
        Me.chkIsVATProduct.Location = New System.Drawing.Point(376, 41)
        Me.chkIsVATProduct.Name = "chkIsVATProduct"
        Me.chkIsVATProduct.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.chkIsVATProduct.Properties.Appearance.Options.UseFont = True
        Me.chkIsVATProduct.Properties.Caption = "VAT"
        Me.chkIsVATProduct.Size = New System.Drawing.Size(63, 22)
        Me.chkIsVATProduct.TabIndex = 32
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(174, 124)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(43, 18)
        Me.LabelControl4.TabIndex = 26
        Me.LabelControl4.Text = "Brand:"
        '
        'chkIsActiveProduct
        '
        Me.chkIsActiveProduct.Location = New System.Drawing.Point(276, 41)
        Me.chkIsActiveProduct.Name = "chkIsActiveProduct"
        Me.chkIsActiveProduct.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.chkIsActiveProduct.Properties.Appearance.Options.UseFont = True
        Me.chkIsActiveProduct.Properties.Caption = "Is Active"
        Me.chkIsActiveProduct.Size = New System.Drawing.Size(83, 22)
        Me.chkIsActiveProduct.TabIndex = 25
        '
        'LookupProductCategory
        '
        Me.LookupProductCategory.Location = New System.Drawing.Point(13, 148)
        Me.LookupProductCategory.Name = "LookupProductCategory"
        Me.LookupProductCategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LookupProductCategory.Properties.Appearance.Options.UseFont = True
        Me.LookupProductCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookupProductCategory.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Cat_id", "Cat_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Cat_name", "Category name")})
        Me.LookupProductCategory.Properties.DisplayMember = "Cat_name"
        Me.LookupProductCategory.Properties.NullText = ""
        Me.LookupProductCategory.Properties.Tag = ""
        Me.LookupProductCategory.Properties.ValueMember = "Cat_id"
        Me.LookupProductCategory.Size = New System.Drawing.Size(141, 24)
        Me.LookupProductCategory.TabIndex = 23
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(13, 124)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(64, 18)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "Category:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(13, 70)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(44, 18)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Name:"
        '
        'txtProductName
        '
        Me.txtProductName.Location = New System.Drawing.Point(13, 94)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductName.Properties.Appearance.Options.UseFont = True
        Me.txtProductName.Size = New System.Drawing.Size(336, 24)
        Me.txtProductName.TabIndex = 19
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(13, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(38, 18)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "Code:"
        '
        'txtProductCode
        '
        Me.txtProductCode.Location = New System.Drawing.Point(13, 40)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProductCode.Properties.Appearance.Options.UseFont = True
        Me.txtProductCode.Size = New System.Drawing.Size(257, 24)
        Me.txtProductCode.TabIndex = 17
        '
        'cboProductBrand
        '
        Me.cboProductBrand.EditValue = ""
        Me.cboProductBrand.Location = New System.Drawing.Point(174, 148)
        Me.cboProductBrand.Name = "cboProductBrand"
        Me.cboProductBrand.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboProductBrand.Properties.Appearance.Options.UseFont = True
        Me.cboProductBrand.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cboProductBrand.Properties.PopupSizeable = True
        Me.cboProductBrand.Properties.Tag = ""
        Me.cboProductBrand.Size = New System.Drawing.Size(141, 24)
        Me.cboProductBrand.TabIndex = 34
        '
        'txtProductDetailID
        '
        Me.txtProductDetailID.Enabled = False
        Me.txtProductDetailID.Location = New System.Drawing.Point(130, 42)
        Me.txtProductDetailID.Name = "txtProductDetailID"
        Me.txtProductDetailID.Size = New System.Drawing.Size(69, 20)
        Me.txtProductDetailID.TabIndex = 42
        '
        'txtProductID
        '
        Me.txtProductID.Enabled = False
        Me.txtProductID.Location = New System.Drawing.Point(25, 42)
        Me.txtProductID.Name = "txtProductID"
        Me.txtProductID.Size = New System.Drawing.Size(69, 20)
        Me.txtProductID.TabIndex = 24
        '
        'XtraTabPage
        '
        Me.XtraTabPage.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.Options.UseBackColor = True
        Me.XtraTabPage.Appearance.Options.UseBorderColor = True
        Me.XtraTabPage.AppearancePage.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XtraTabPage.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabPage.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeaderAndOnMouseHover
        Me.XtraTabPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.WhenNeeded
        Me.XtraTabPage.Location = New System.Drawing.Point(160, 0)
        Me.XtraTabPage.Name = "XtraTabPage"
        Me.XtraTabPage.SelectedTabPage = Me.XtraProductList
        Me.XtraTabPage.Size = New System.Drawing.Size(820, 591)
        Me.XtraTabPage.TabIndex = 9
        Me.XtraTabPage.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraProductList, Me.XtraMenuList, Me.XtraPriceEditor, Me.XtraProductCategory, Me.XtraUOM})
        '
        'UCInventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.XtraTabPage)
        Me.Controls.Add(Me.AccordionControl1)
        Me.Name = "UCInventory"
        Me.Size = New System.Drawing.Size(980, 591)
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMeuListAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProviderUOM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraUOM.ResumeLayout(False)
        CType(Me.NavigationFrameUOM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameUOM.ResumeLayout(False)
        Me.pgUOMList.ResumeLayout(False)
        CType(Me.grdUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgUOMDetail.ResumeLayout(False)
        Me.pgUOMDetail.PerformLayout()
        CType(Me.txtUOMName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUOMDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUOMID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraProductCategory.ResumeLayout(False)
        CType(Me.NavigationFrameCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameCategory.ResumeLayout(False)
        Me.pgCategoryList.ResumeLayout(False)
        CType(Me.grdCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgCategoryDetail.ResumeLayout(False)
        Me.pgCategoryDetail.PerformLayout()
        CType(Me.txtCategoryName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoryDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoryID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraPriceEditor.ResumeLayout(False)
        Me.XtraPriceEditor.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.cboOperator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCalcPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnPercentage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBasePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPriceEditorSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPriceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewPriceEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpStockName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraMenuList.ResumeLayout(False)
        CType(Me.NavigationFrameMenuList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameMenuList.ResumeLayout(False)
        Me.pgMenuList.ResumeLayout(False)
        Me.pgMenuList.PerformLayout()
        CType(Me.txtMenuListSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMenuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewMenuList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgEditAllMenuList.ResumeLayout(False)
        CType(Me.grdMenuListAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewMeuListAll, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraProductList.ResumeLayout(False)
        CType(Me.NavigationFrameProductList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrameProductList.ResumeLayout(False)
        Me.pgProductList.ResumeLayout(False)
        Me.pgProductList.PerformLayout()
        CType(Me.txtSearchProduct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdProductList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewProductList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditCat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgProductDetail.ResumeLayout(False)
        Me.pgProductDetail.PerformLayout()
        CType(Me.grdProductDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewProductDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpProductUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProductPic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsServiceProduct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsVATProduct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsActiveProduct.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupProductCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductCode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProductBrand.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductDetailID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProductID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabPage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
