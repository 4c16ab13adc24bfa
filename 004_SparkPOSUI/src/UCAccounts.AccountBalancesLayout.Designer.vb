Partial Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the component
    'It can be modified using the Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.pgTaxCategoryDetail.Controls.Add(Me.spnTaxCategoryRate)
        Me.pgTaxCategoryDetail.Name = "pgTaxCategoryDetail"
        Me.pgTaxCategoryDetail.Size = New System.Drawing.Size(708, 560)
        Me.LabelControl20.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl20.Appearance.Options.UseFont = True
        Me.LabelControl20.Location = New System.Drawing.Point(15, 70)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(67, 18)
        Me.LabelControl20.TabIndex = 38
        Me.LabelControl20.Text = "Rate (%):"
        '
        'btnCancelTaxCategory
        '
        Me.btnCancelTaxCategory.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelTaxCategory.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelTaxCategory.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelTaxCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelTaxCategory.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelTaxCategory.Appearance.Options.UseBackColor = True
        Me.btnCancelTaxCategory.Appearance.Options.UseBorderColor = True
        Me.btnCancelTaxCategory.Appearance.Options.UseFont = True
        Me.btnCancelTaxCategory.Appearance.Options.UseForeColor = True
        Me.btnCancelTaxCategory.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelTaxCategory.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelTaxCategory.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelTaxCategory.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelTaxCategory.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelTaxCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelTaxCategory.Location = New System.Drawing.Point(197, 153)
        Me.btnCancelTaxCategory.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelTaxCategory.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelTaxCategory.Name = "btnCancelTaxCategory"
        Me.btnCancelTaxCategory.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelTaxCategory.TabIndex = 36
        Me.btnCancelTaxCategory.Text = "Cancel"
        '
        'btnSaveTaxCategory
        '
        Me.btnSaveTaxCategory.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveTaxCategory.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveTaxCategory.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveTaxCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveTaxCategory.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveTaxCategory.Appearance.Options.UseBackColor = True
        Me.btnSaveTaxCategory.Appearance.Options.UseBorderColor = True
        Me.btnSaveTaxCategory.Appearance.Options.UseFont = True
        Me.btnSaveTaxCategory.Appearance.Options.UseForeColor = True
        Me.btnSaveTaxCategory.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveTaxCategory.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveTaxCategory.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveTaxCategory.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveTaxCategory.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveTaxCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveTaxCategory.Location = New System.Drawing.Point(15, 153)
        Me.btnSaveTaxCategory.Name = "btnSaveTaxCategory"
        Me.btnSaveTaxCategory.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveTaxCategory.TabIndex = 35
        Me.btnSaveTaxCategory.Text = "Save"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl19.Appearance.Options.UseFont = True
        Me.LabelControl19.Location = New System.Drawing.Point(15, 16)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(139, 18)
        Me.LabelControl19.TabIndex = 34
        Me.LabelControl19.Text = "Tax Category Name:"
        '
        'txtTaxCategoryName
        '
        Me.txtTaxCategoryName.Location = New System.Drawing.Point(15, 40)
        Me.txtTaxCategoryName.Name = "txtTaxCategoryName"
        Me.txtTaxCategoryName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTaxCategoryName.Properties.Appearance.Options.UseFont = True
        Me.txtTaxCategoryName.Size = New System.Drawing.Size(139, 24)
        Me.txtTaxCategoryName.TabIndex = 33
        '
        'spnTaxCategoryRate
        '
        Me.spnTaxCategoryRate.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnTaxCategoryRate.Location = New System.Drawing.Point(15, 94)
        Me.spnTaxCategoryRate.Name = "spnTaxCategoryRate"
        Me.spnTaxCategoryRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnTaxCategoryRate.Properties.Appearance.Options.UseFont = True
        Me.spnTaxCategoryRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnTaxCategoryRate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.spnTaxCategoryRate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.spnTaxCategoryRate.Size = New System.Drawing.Size(139, 24)
        Me.spnTaxCategoryRate.TabIndex = 37
        '
        'XtraAccountBalances
        '
        Me.XtraAccountBalances.Controls.Add(Me.NavigationFrameAccountBalances)
        Me.XtraAccountBalances.Name = "XtraAccountBalances"
        Me.XtraAccountBalances.Size = New System.Drawing.Size(708, 560)
        Me.XtraAccountBalances.Text = "Account Balances"
        '
        'NavigationFrameAccountBalances
        '
        Me.NavigationFrameAccountBalances.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameAccountBalances.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.NavigationFrameAccountBalances.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameAccountBalances.Appearance.Options.UseBackColor = True
        Me.NavigationFrameAccountBalances.Appearance.Options.UseBorderColor = True
        Me.NavigationFrameAccountBalances.Controls.Add(Me.pgAccountBalances)
        Me.NavigationFrameAccountBalances.Controls.Add(Me.pgAccountBalancesDetail)
        Me.NavigationFrameAccountBalances.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameAccountBalances.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameAccountBalances.Name = "NavigationFrameAccountBalances"
        Me.NavigationFrameAccountBalances.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgAccountBalances, Me.pgAccountBalancesDetail})
        Me.NavigationFrameAccountBalances.SelectedPage = Me.pgAccountBalances
        Me.NavigationFrameAccountBalances.Size = New System.Drawing.Size(708, 560)
        Me.NavigationFrameAccountBalances.TabIndex = 1
        Me.NavigationFrameAccountBalances.Text = "NavigationFrame1"
        Me.NavigationFrameAccountBalances.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgAccountBalances
        '
        Me.pgAccountBalances.Caption = "pgAccountBalances"
        Me.pgAccountBalances.Controls.Add(Me.LabelControl30)
        Me.pgAccountBalances.Controls.Add(Me.txtSearchAccountBalance)
        Me.pgAccountBalances.Controls.Add(Me.btnPrint)
        Me.pgAccountBalances.Controls.Add(Me.btnAccountDetails)
        Me.pgAccountBalances.Controls.Add(Me.grdAccountBalances)
        Me.pgAccountBalances.Name = "pgAccountBalances"
        Me.pgAccountBalances.Size = New System.Drawing.Size(708, 560)
        '
        'LabelControl30
        '
        Me.LabelControl30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl30.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl30.Appearance.Options.UseFont = True
        Me.LabelControl30.Location = New System.Drawing.Point(504, 9)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl30.TabIndex = 19
        Me.LabelControl30.Text = "Search:"
        '
        'txtSearchAccountBalance
        '
        Me.txtSearchAccountBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchAccountBalance.Location = New System.Drawing.Point(504, 33)
        Me.txtSearchAccountBalance.Name = "txtSearchAccountBalance"
        Me.txtSearchAccountBalance.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchAccountBalance.Properties.Appearance.Options.UseFont = True
        Me.txtSearchAccountBalance.Size = New System.Drawing.Size(195, 24)
        Me.txtSearchAccountBalance.TabIndex = 18
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.Appearance.Options.UseTextOptions = True
        Me.btnPrint.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrint.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnPrint.AppearanceHovered.Options.UseForeColor = True
        Me.btnPrint.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnPrint.AppearancePressed.Options.UseForeColor = True
        Me.btnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrint.Location = New System.Drawing.Point(504, 92)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(138, 23)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Print"
        '
        'btnAccountDetails
        '
        Me.btnAccountDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccountDetails.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAccountDetails.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAccountDetails.Appearance.Options.UseFont = True
        Me.btnAccountDetails.Appearance.Options.UseForeColor = True
        Me.btnAccountDetails.Appearance.Options.UseTextOptions = True
        Me.btnAccountDetails.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAccountDetails.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAccountDetails.AppearanceHovered.Options.UseForeColor = True
        Me.btnAccountDetails.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAccountDetails.AppearancePressed.Options.UseForeColor = True
        Me.btnAccountDetails.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAccountDetails.CausesValidation = False
        Me.btnAccountDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAccountDetails.Location = New System.Drawing.Point(504, 63)
        Me.btnAccountDetails.Name = "btnAccountDetails"
        Me.btnAccountDetails.Size = New System.Drawing.Size(138, 23)
        Me.btnAccountDetails.TabIndex = 7
        Me.btnAccountDetails.Text = "Account Details"
        '
        'grdAccountBalances
        '
        Me.grdAccountBalances.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountBalances.Location = New System.Drawing.Point(2, 2)
        Me.grdAccountBalances.MainView = Me.grdviewAccountBalances
        Me.grdAccountBalances.Name = "grdAccountBalances"
        Me.grdAccountBalances.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit7, Me.RepositoryItemLookUpEdit9, Me.RepositoryItemLookUpEdit8})
        Me.grdAccountBalances.Size = New System.Drawing.Size(496, 557)
        Me.grdAccountBalances.TabIndex = 1
        Me.grdAccountBalances.UseEmbeddedNavigator = True
        Me.grdAccountBalances.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAccountBalances})
        '
        'grdviewAccountBalances
        '
        Me.grdviewAccountBalances.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewAccountBalances.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewAccountBalances.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountBalances.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdviewAccountBalances.Appearance.FocusedCell.Options.UseFont = True
        Me.grdviewAccountBalances.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewAccountBalances.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewAccountBalances.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountBalances.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdviewAccountBalances.Appearance.FocusedRow.Options.UseFont = True
        Me.grdviewAccountBalances.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountBalances.Appearance.FooterPanel.Options.UseFont = True
        Me.grdviewAccountBalances.Appearance.GroupRow.BackColor = System.Drawing.SystemColors.Control
        Me.grdviewAccountBalances.Appearance.GroupRow.BackColor2 = System.Drawing.SystemColors.Control
        Me.grdviewAccountBalances.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountBalances.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.grdviewAccountBalances.Appearance.GroupRow.Options.UseBackColor = True
        Me.grdviewAccountBalances.Appearance.GroupRow.Options.UseFont = True
        Me.grdviewAccountBalances.Appearance.GroupRow.Options.UseForeColor = True
        Me.grdviewAccountBalances.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.grdviewAccountBalances.Appearance.HeaderPanel.Options.UseFont = True
        Me.grdviewAccountBalances.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewAccountBalances.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewAccountBalances.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountBalances.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdviewAccountBalances.Appearance.SelectedRow.Options.UseFont = True
        Me.grdviewAccountBalances.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn37, Me.GridColumn38, Me.GridColumn39, Me.GridColumn40, Me.GridColumn41})
        Me.grdviewAccountBalances.GridControl = Me.grdAccountBalances
        Me.grdviewAccountBalances.Name = "grdviewAccountBalances"
        Me.grdviewAccountBalances.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountBalances.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountBalances.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountBalances.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdviewAccountBalances.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountBalances.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdviewAccountBalances.OptionsBehavior.Editable = False
        Me.grdviewAccountBalances.OptionsBehavior.ReadOnly = True
        Me.grdviewAccountBalances.OptionsDetail.EnableMasterViewMode = False
        Me.grdviewAccountBalances.OptionsDetail.SmartDetailExpand = False
        Me.grdviewAccountBalances.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdviewAccountBalances.OptionsPrint.ExpandAllDetails = True
        Me.grdviewAccountBalances.OptionsView.ShowFooter = True
        Me.grdviewAccountBalances.OptionsView.ShowGroupPanel = False
        Me.grdviewAccountBalances.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountBalances.OptionsView.ShowIndicator = False
        Me.grdviewAccountBalances.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn37
        '
        Me.GridColumn37.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn37.AppearanceCell.Options.UseFont = True
        Me.GridColumn37.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn37.AppearanceHeader.Options.UseFont = True
        Me.GridColumn37.Caption = "Account_id"
        Me.GridColumn37.FieldName = "Account_id"
        Me.GridColumn37.Name = "GridColumn37"
        '
        'GridColumn38
        '
        Me.GridColumn38.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn38.AppearanceCell.Options.UseFont = True
        Me.GridColumn38.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn38.AppearanceHeader.Options.UseFont = True
        Me.GridColumn38.Caption = "Account Name"
        Me.GridColumn38.FieldName = "AccountName"
        Me.GridColumn38.Name = "GridColumn38"
        Me.GridColumn38.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "AccountName", "Grand Total")})
        Me.GridColumn38.Visible = True
        Me.GridColumn38.VisibleIndex = 0
        Me.GridColumn38.Width = 374
        '
        'GridColumn39
        '
        Me.GridColumn39.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn39.AppearanceCell.Options.UseFont = True
        Me.GridColumn39.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn39.AppearanceHeader.Options.UseFont = True
        Me.GridColumn39.Caption = "Debit"
        Me.GridColumn39.DisplayFormat.FormatString = "{0:n2}"
        Me.GridColumn39.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn39.FieldName = "Debit"
        Me.GridColumn39.Name = "GridColumn39"
        Me.GridColumn39.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Debit", "{0:n2}")})
        Me.GridColumn39.Visible = True
        Me.GridColumn39.VisibleIndex = 1
        Me.GridColumn39.Width = 155
        '
        'GridColumn40
        '
        Me.GridColumn40.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn40.AppearanceCell.Options.UseFont = True
        Me.GridColumn40.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn40.AppearanceHeader.Options.UseFont = True
        Me.GridColumn40.Caption = "Credit"
        Me.GridColumn40.DisplayFormat.FormatString = "{0:n2}"
        Me.GridColumn40.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn40.FieldName = "Credit"
        Me.GridColumn40.Name = "GridColumn40"
        Me.GridColumn40.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Credit", "{0:n2}")})
        Me.GridColumn40.Visible = True
        Me.GridColumn40.VisibleIndex = 2
        Me.GridColumn40.Width = 176
        '
        'GridColumn41
        '
        Me.GridColumn41.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn41.AppearanceCell.Options.UseFont = True
        Me.GridColumn41.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn41.AppearanceHeader.Options.UseFont = True
        Me.GridColumn41.Caption = "Balance"
        Me.GridColumn41.DisplayFormat.FormatString = "{0:n2}"
        Me.GridColumn41.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn41.FieldName = "Balance"
        Me.GridColumn41.Name = "GridColumn41"
        Me.GridColumn41.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Balance", "{0:n2}")})
        Me.GridColumn41.Visible = True
        Me.GridColumn41.VisibleIndex = 3
        Me.GridColumn41.Width = 175
        '
        'RepositoryItemCheckEdit7
        '
        Me.RepositoryItemCheckEdit7.AutoHeight = False
        Me.RepositoryItemCheckEdit7.Name = "RepositoryItemCheckEdit7"
        '
        'RepositoryItemLookUpEdit9
        '
        Me.RepositoryItemLookUpEdit9.AutoHeight = False
        Me.RepositoryItemLookUpEdit9.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit9.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit9.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit9.Name = "RepositoryItemLookUpEdit9"
        Me.RepositoryItemLookUpEdit9.ValueMember = "Usergroup_id"
        '
        'RepositoryItemLookUpEdit8
        '
        Me.RepositoryItemLookUpEdit8.AutoHeight = False
        Me.RepositoryItemLookUpEdit8.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit8.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountTypeName", "AccountTypeName"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType_id", "AccountType_id")})
        Me.RepositoryItemLookUpEdit8.DisplayMember = "AccountTypeName"
        Me.RepositoryItemLookUpEdit8.Name = "RepositoryItemLookUpEdit8"
        Me.RepositoryItemLookUpEdit8.ValueMember = "AccountType_id"
        '
        'pgAccountBalancesDetail
        '
        Me.pgAccountBalancesDetail.Caption = "pgAccountBalancesDetail"
        Me.pgAccountBalancesDetail.Controls.Add(Me.btnCloseBalanceDetails)
        Me.pgAccountBalancesDetail.Controls.Add(Me.lblAccountBalance)
        Me.pgAccountBalancesDetail.Controls.Add(Me.lblAccountName)
        Me.pgAccountBalancesDetail.Controls.Add(Me.grdAccountDetails)
        Me.pgAccountBalancesDetail.Controls.Add(Me.btnPrintAccountBalancesDetail)
        Me.pgAccountBalancesDetail.Controls.Add(Me.btnRefreshAccountBalances)
        Me.pgAccountBalancesDetail.Controls.Add(Me.LabelControl36)
        Me.pgAccountBalancesDetail.Controls.Add(Me.dteTillAccountDetails)
        Me.pgAccountBalancesDetail.Controls.Add(Me.dteFromBalanceDetails)
        Me.pgAccountBalancesDetail.Controls.Add(Me.LabelControl37)
        Me.pgAccountBalancesDetail.Name = "pgAccountBalancesDetail"
        Me.pgAccountBalancesDetail.Size = New System.Drawing.Size(708, 560)
        '
        'btnCloseBalanceDetails
        '
        Me.btnCloseBalanceDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseBalanceDetails.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCloseBalanceDetails.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnCloseBalanceDetails.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnCloseBalanceDetails.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnCloseBalanceDetails.Appearance.Options.UseBackColor = True
        Me.btnCloseBalanceDetails.Appearance.Options.UseFont = True
        Me.btnCloseBalanceDetails.Appearance.Options.UseForeColor = True
        Me.btnCloseBalanceDetails.Appearance.Options.UseTextOptions = True
        Me.btnCloseBalanceDetails.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCloseBalanceDetails.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnCloseBalanceDetails.AppearanceHovered.Options.UseForeColor = True
        Me.btnCloseBalanceDetails.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnCloseBalanceDetails.AppearancePressed.Options.UseForeColor = True
        Me.btnCloseBalanceDetails.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCloseBalanceDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCloseBalanceDetails.Location = New System.Drawing.Point(601, 146)
        Me.btnCloseBalanceDetails.Name = "btnCloseBalanceDetails"
        Me.btnCloseBalanceDetails.Size = New System.Drawing.Size(104, 23)
        Me.btnCloseBalanceDetails.TabIndex = 89
        Me.btnCloseBalanceDetails.Text = "Close"
        '
        'lblAccountBalance
        '
        Me.lblAccountBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAccountBalance.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountBalance.Appearance.Options.UseFont = True
        Me.lblAccountBalance.Appearance.Options.UseTextOptions = True
        Me.lblAccountBalance.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAccountBalance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAccountBalance.Location = New System.Drawing.Point(430, 54)
        Me.lblAccountBalance.Name = "lblAccountBalance"
        Me.lblAccountBalance.Size = New System.Drawing.Size(165, 25)
        Me.lblAccountBalance.TabIndex = 88
        '
        'lblAccountName
        '
        Me.lblAccountName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblAccountName.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountName.Appearance.Options.UseFont = True
        Me.lblAccountName.Appearance.Options.UseTextOptions = True
        Me.lblAccountName.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblAccountName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblAccountName.Location = New System.Drawing.Point(1, 58)
        Me.lblAccountName.Name = "lblAccountName"
        Me.lblAccountName.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.lblAccountName.Size = New System.Drawing.Size(423, 20)
        Me.lblAccountName.TabIndex = 87
        '
        'grdAccountDetails
        '
        Me.grdAccountDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountDetails.Location = New System.Drawing.Point(2, 88)
        Me.grdAccountDetails.MainView = Me.grdviewAccountDetails
        Me.grdAccountDetails.Name = "grdAccountDetails"
        Me.grdAccountDetails.Size = New System.Drawing.Size(593, 471)
        Me.grdAccountDetails.TabIndex = 86
        Me.grdAccountDetails.UseEmbeddedNavigator = True
        Me.grdAccountDetails.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewAccountDetails})
        '
        'grdviewAccountDetails
        '
        Me.grdviewAccountDetails.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewAccountDetails.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewAccountDetails.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountDetails.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdviewAccountDetails.Appearance.FocusedCell.Options.UseFont = True
        Me.grdviewAccountDetails.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewAccountDetails.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewAccountDetails.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountDetails.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdviewAccountDetails.Appearance.FocusedRow.Options.UseFont = True
        Me.grdviewAccountDetails.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdviewAccountDetails.Appearance.FooterPanel.Options.UseFont = True
        Me.grdviewAccountDetails.Appearance.GroupRow.BackColor = System.Drawing.SystemColors.Control
        Me.grdviewAccountDetails.Appearance.GroupRow.BackColor2 = System.Drawing.SystemColors.Control
        Me.grdviewAccountDetails.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountDetails.Appearance.GroupRow.ForeColor = System.Drawing.Color.Navy
        Me.grdviewAccountDetails.Appearance.GroupRow.Options.UseBackColor = True
        Me.grdviewAccountDetails.Appearance.GroupRow.Options.UseFont = True
        Me.grdviewAccountDetails.Appearance.GroupRow.Options.UseForeColor = True
        Me.grdviewAccountDetails.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.grdviewAccountDetails.Appearance.HeaderPanel.Options.UseFont = True
        Me.grdviewAccountDetails.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewAccountDetails.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewAccountDetails.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewAccountDetails.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdviewAccountDetails.Appearance.SelectedRow.Options.UseFont = True
        Me.grdviewAccountDetails.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn46, Me.GridColumn42, Me.GridColumn43, Me.GridColumn44, Me.GridColumn45, Me.colBalanceDetails})
        Me.grdviewAccountDetails.GridControl = Me.grdAccountDetails
        Me.grdviewAccountDetails.Name = "grdviewAccountDetails"
        Me.grdviewAccountDetails.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountDetails.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountDetails.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountDetails.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdviewAccountDetails.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountDetails.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdviewAccountDetails.OptionsBehavior.Editable = False
        Me.grdviewAccountDetails.OptionsBehavior.ReadOnly = True
        Me.grdviewAccountDetails.OptionsDetail.EnableMasterViewMode = False
        Me.grdviewAccountDetails.OptionsDetail.SmartDetailExpand = False
        Me.grdviewAccountDetails.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdviewAccountDetails.OptionsPrint.ExpandAllDetails = True
        Me.grdviewAccountDetails.OptionsView.ShowFooter = True
        Me.grdviewAccountDetails.OptionsView.ShowGroupPanel = False
        Me.grdviewAccountDetails.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdviewAccountDetails.OptionsView.ShowIndicator = False
        Me.grdviewAccountDetails.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn46
        '
        Me.GridColumn46.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn46.AppearanceCell.Options.UseFont = True
        Me.GridColumn46.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn46.AppearanceHeader.Options.UseFont = True
        Me.GridColumn46.Caption = "Jv Type"
        Me.GridColumn46.FieldName = "JvDescription"
        Me.GridColumn46.Name = "GridColumn46"
        Me.GridColumn46.Visible = True
        Me.GridColumn46.VisibleIndex = 0
        Me.GridColumn46.Width = 90
        '
        'GridColumn42
        '
        Me.GridColumn42.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn42.AppearanceCell.Options.UseFont = True
        Me.GridColumn42.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn42.AppearanceHeader.Options.UseFont = True
        Me.GridColumn42.Caption = "Value Date"
        Me.GridColumn42.FieldName = "ValueDate"
        Me.GridColumn42.Name = "GridColumn42"
        Me.GridColumn42.Visible = True
        Me.GridColumn42.VisibleIndex = 1
        Me.GridColumn42.Width = 97
        '
        'GridColumn43
        '
        Me.GridColumn43.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn43.AppearanceCell.Options.UseFont = True
        Me.GridColumn43.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn43.AppearanceHeader.Options.UseFont = True
        Me.GridColumn43.Caption = "Description"
        Me.GridColumn43.FieldName = "Description"
        Me.GridColumn43.Name = "GridColumn43"
        Me.GridColumn43.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "AccountName", "Grand Total")})
        Me.GridColumn43.Visible = True
        Me.GridColumn43.VisibleIndex = 2
        Me.GridColumn43.Width = 169
        '
        'GridColumn44
        '
        Me.GridColumn44.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn44.AppearanceCell.Options.UseFont = True
        Me.GridColumn44.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn44.AppearanceHeader.Options.UseFont = True
        Me.GridColumn44.Caption = "Debit"
        Me.GridColumn44.DisplayFormat.FormatString = "{0:n2}"
        Me.GridColumn44.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn44.FieldName = "Debit"
        Me.GridColumn44.Name = "GridColumn44"
        Me.GridColumn44.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Debit", "{0:n2}")})
        Me.GridColumn44.Visible = True
        Me.GridColumn44.VisibleIndex = 3
        Me.GridColumn44.Width = 69
        '
        'GridColumn45
        '
        Me.GridColumn45.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn45.AppearanceCell.Options.UseFont = True
        Me.GridColumn45.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn45.AppearanceHeader.Options.UseFont = True
        Me.GridColumn45.Caption = "Credit"
        Me.GridColumn45.DisplayFormat.FormatString = "{0:n2}"
        Me.GridColumn45.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn45.FieldName = "Credit"
        Me.GridColumn45.Name = "GridColumn45"
        Me.GridColumn45.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Credit", "{0:n2}")})
        Me.GridColumn45.Visible = True
        Me.GridColumn45.VisibleIndex = 4
        Me.GridColumn45.Width = 77
        '
        'colBalanceDetails
        '
        Me.colBalanceDetails.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colBalanceDetails.AppearanceCell.Options.UseFont = True
        Me.colBalanceDetails.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colBalanceDetails.AppearanceHeader.Options.UseFont = True
        Me.colBalanceDetails.Caption = "Balance"
        Me.colBalanceDetails.DisplayFormat.FormatString = "{0:n2}"
        Me.colBalanceDetails.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colBalanceDetails.FieldName = "Balance"
        Me.colBalanceDetails.Name = "colBalanceDetails"
        Me.colBalanceDetails.Visible = True
        Me.colBalanceDetails.VisibleIndex = 5
        Me.colBalanceDetails.Width = 93
        '
        'btnPrintAccountBalancesDetail
        '
        Me.btnPrintAccountBalancesDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintAccountBalancesDetail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrintAccountBalancesDetail.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnPrintAccountBalancesDetail.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnPrintAccountBalancesDetail.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnPrintAccountBalancesDetail.Appearance.Options.UseBackColor = True
        Me.btnPrintAccountBalancesDetail.Appearance.Options.UseFont = True
        Me.btnPrintAccountBalancesDetail.Appearance.Options.UseForeColor = True
        Me.btnPrintAccountBalancesDetail.Appearance.Options.UseTextOptions = True
        Me.btnPrintAccountBalancesDetail.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnPrintAccountBalancesDetail.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnPrintAccountBalancesDetail.AppearanceHovered.Options.UseForeColor = True
        Me.btnPrintAccountBalancesDetail.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnPrintAccountBalancesDetail.AppearancePressed.Options.UseForeColor = True
        Me.btnPrintAccountBalancesDetail.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnPrintAccountBalancesDetail.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPrintAccountBalancesDetail.Location = New System.Drawing.Point(601, 117)
        Me.btnPrintAccountBalancesDetail.Name = "btnPrintAccountBalancesDetail"
        Me.btnPrintAccountBalancesDetail.Size = New System.Drawing.Size(104, 23)
        Me.btnPrintAccountBalancesDetail.TabIndex = 85
        Me.btnPrintAccountBalancesDetail.Text = "Print"
        '
        'btnRefreshAccountBalances
        '
        Me.btnRefreshAccountBalances.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshAccountBalances.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRefreshAccountBalances.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnRefreshAccountBalances.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnRefreshAccountBalances.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnRefreshAccountBalances.Appearance.Options.UseBackColor = True
        Me.btnRefreshAccountBalances.Appearance.Options.UseFont = True
        Me.btnRefreshAccountBalances.Appearance.Options.UseForeColor = True
        Me.btnRefreshAccountBalances.Appearance.Options.UseTextOptions = True
        Me.btnRefreshAccountBalances.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnRefreshAccountBalances.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnRefreshAccountBalances.AppearanceHovered.Options.UseForeColor = True
        Me.btnRefreshAccountBalances.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnRefreshAccountBalances.AppearancePressed.Options.UseForeColor = True
        Me.btnRefreshAccountBalances.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnRefreshAccountBalances.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRefreshAccountBalances.Location = New System.Drawing.Point(601, 88)
        Me.btnRefreshAccountBalances.Name = "btnRefreshAccountBalances"
        Me.btnRefreshAccountBalances.Size = New System.Drawing.Size(104, 23)
        Me.btnRefreshAccountBalances.TabIndex = 84
        Me.btnRefreshAccountBalances.Text = "Refresh"
        '
        'LabelControl36
        '
        Me.LabelControl36.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl36.Appearance.Options.UseFont = True
        Me.LabelControl36.Location = New System.Drawing.Point(5, 14)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(40, 18)
        Me.LabelControl36.TabIndex = 76
        Me.LabelControl36.Text = "FROM"
        '
        'dteTillAccountDetails
        '
        Me.dteTillAccountDetails.EditValue = Nothing
        Me.dteTillAccountDetails.Location = New System.Drawing.Point(211, 11)
        Me.dteTillAccountDetails.Name = "dteTillAccountDetails"
        Me.dteTillAccountDetails.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteTillAccountDetails.Properties.Appearance.Options.UseFont = True
        Me.dteTillAccountDetails.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillAccountDetails.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillAccountDetails.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
    End Sub

End Class
