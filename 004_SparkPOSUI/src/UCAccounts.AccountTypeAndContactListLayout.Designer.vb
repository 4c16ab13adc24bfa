Partial Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.cboAccountTitle.TabIndex = 44
        Me.btnCancelAccount.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelAccount.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelAccount.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelAccount.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelAccount.Appearance.Options.UseBackColor = True
        Me.btnCancelAccount.Appearance.Options.UseBorderColor = True
        Me.btnCancelAccount.Appearance.Options.UseFont = True
        Me.btnCancelAccount.Appearance.Options.UseForeColor = True
        Me.btnCancelAccount.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelAccount.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelAccount.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelAccount.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelAccount.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelAccount.Location = New System.Drawing.Point(474, 465)
        Me.btnCancelAccount.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelAccount.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelAccount.Name = "btnCancelAccount"
        Me.btnCancelAccount.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelAccount.TabIndex = 30
        Me.btnCancelAccount.Text = "Cancel"
        '
        'btnSaveAccount
        '
        Me.btnSaveAccount.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveAccount.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveAccount.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveAccount.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveAccount.Appearance.Options.UseBackColor = True
        Me.btnSaveAccount.Appearance.Options.UseBorderColor = True
        Me.btnSaveAccount.Appearance.Options.UseFont = True
        Me.btnSaveAccount.Appearance.Options.UseForeColor = True
        Me.btnSaveAccount.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveAccount.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveAccount.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveAccount.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveAccount.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveAccount.Location = New System.Drawing.Point(13, 465)
        Me.btnSaveAccount.Name = "btnSaveAccount"
        Me.btnSaveAccount.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveAccount.TabIndex = 22
        Me.btnSaveAccount.Text = "Save"
        '
        'LookupAccountType
        '
        Me.LookupAccountType.Location = New System.Drawing.Point(348, 93)
        Me.LookupAccountType.Name = "LookupAccountType"
        Me.LookupAccountType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LookupAccountType.Properties.Appearance.Options.UseFont = True
        Me.LookupAccountType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookupAccountType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType_id", "AccountType_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccName", "Account Type Name")})
        Me.LookupAccountType.Properties.DisplayMember = "AccName"
        Me.LookupAccountType.Properties.NullText = ""
        Me.LookupAccountType.Properties.Tag = ""
        Me.LookupAccountType.Properties.ValueMember = "AccountType_id"
        Me.LookupAccountType.Size = New System.Drawing.Size(158, 24)
        Me.LookupAccountType.TabIndex = 23
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(348, 69)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl3.TabIndex = 21
        Me.LabelControl3.Text = "Account Type:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(92, 69)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(101, 18)
        Me.LabelControl2.TabIndex = 20
        Me.LabelControl2.Text = "Account Name:"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(92, 93)
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountName.Properties.Appearance.Options.UseFont = True
        Me.txtAccountName.Size = New System.Drawing.Size(250, 24)
        Me.txtAccountName.TabIndex = 19
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(13, 16)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(73, 18)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "Account #:"
        '
        'txtacnbr
        '
        Me.txtacnbr.EditValue = ""
        Me.txtacnbr.Location = New System.Drawing.Point(13, 40)
        Me.txtacnbr.Name = "txtacnbr"
        Me.txtacnbr.Properties.Appearance.BackColor = System.Drawing.Color.CadetBlue
        Me.txtacnbr.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtacnbr.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtacnbr.Properties.Appearance.Options.UseBackColor = True
        Me.txtacnbr.Properties.Appearance.Options.UseFont = True
        Me.txtacnbr.Properties.Appearance.Options.UseForeColor = True
        Me.txtacnbr.Properties.DisplayFormat.FormatString = "n0"
        Me.txtacnbr.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtacnbr.Properties.EditFormat.FormatString = "n0"
        Me.txtacnbr.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtacnbr.Properties.MaxLength = 5
        Me.txtacnbr.Properties.ReadOnly = True
        Me.txtacnbr.Size = New System.Drawing.Size(73, 26)
        Me.txtacnbr.TabIndex = 17
        Me.txtacnbr.TabStop = False
        '
        'spnCreditLimit
        '
        Me.spnCreditLimit.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnCreditLimit.Location = New System.Drawing.Point(13, 201)
        Me.spnCreditLimit.Name = "spnCreditLimit"
        Me.spnCreditLimit.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnCreditLimit.Properties.Appearance.Options.UseFont = True
        Me.spnCreditLimit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnCreditLimit.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.spnCreditLimit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.spnCreditLimit.Size = New System.Drawing.Size(163, 24)
        Me.spnCreditLimit.TabIndex = 53
        '
        'XtraAccountType
        '
        Me.XtraAccountType.Controls.Add(Me.NavigationFrameAccountType)
        Me.XtraAccountType.Name = "XtraAccountType"
        Me.XtraAccountType.Size = New System.Drawing.Size(708, 560)
        Me.XtraAccountType.Text = "Account Type"
        '
        'NavigationFrameAccountType
        '
        Me.NavigationFrameAccountType.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.NavigationFrameAccountType.Appearance.Options.UseBackColor = True
        Me.NavigationFrameAccountType.Controls.Add(Me.pgAccountTypeList)
        Me.NavigationFrameAccountType.Controls.Add(Me.pgAccountTypeDetail)
        Me.NavigationFrameAccountType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameAccountType.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameAccountType.Name = "NavigationFrameAccountType"
        Me.NavigationFrameAccountType.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgAccountTypeList, Me.pgAccountTypeDetail})
        Me.NavigationFrameAccountType.SelectedPage = Me.pgAccountTypeList
        Me.NavigationFrameAccountType.Size = New System.Drawing.Size(708, 560)
        Me.NavigationFrameAccountType.TabIndex = 1
        Me.NavigationFrameAccountType.Text = "NavigationFrame1"
        Me.NavigationFrameAccountType.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgAccountTypeList
        '
        Me.pgAccountTypeList.Caption = "pgAccountTypeList"
        Me.pgAccountTypeList.Controls.Add(Me.btnBulkUpdateAccounType)
        Me.pgAccountTypeList.Controls.Add(Me.btnDeleteAccounType)
        Me.pgAccountTypeList.Controls.Add(Me.btnEditAccounType)
        Me.pgAccountTypeList.Controls.Add(Me.btnAddAccounType)
        Me.pgAccountTypeList.Controls.Add(Me.grdAccountType)
        Me.pgAccountTypeList.Name = "pgAccountTypeList"
        Me.pgAccountTypeList.Size = New System.Drawing.Size(708, 560)
        '
        'btnBulkUpdateAccounType
        '
        Me.btnBulkUpdateAccounType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBulkUpdateAccounType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBulkUpdateAccounType.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnBulkUpdateAccounType.Appearance.Options.UseFont = True
        Me.btnBulkUpdateAccounType.Appearance.Options.UseForeColor = True
        Me.btnBulkUpdateAccounType.Appearance.Options.UseTextOptions = True
        Me.btnBulkUpdateAccounType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnBulkUpdateAccounType.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnBulkUpdateAccounType.AppearanceHovered.Options.UseForeColor = True
        Me.btnBulkUpdateAccounType.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnBulkUpdateAccounType.AppearancePressed.Options.UseForeColor = True
        Me.btnBulkUpdateAccounType.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnBulkUpdateAccounType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBulkUpdateAccounType.Location = New System.Drawing.Point(504, 90)
        Me.btnBulkUpdateAccounType.Name = "btnBulkUpdateAccounType"
        Me.btnBulkUpdateAccounType.Size = New System.Drawing.Size(113, 23)
        Me.btnBulkUpdateAccounType.TabIndex = 16
        Me.btnBulkUpdateAccounType.Text = "Bulk Update"
        '
        'btnDeleteAccounType
        '
        Me.btnDeleteAccounType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteAccounType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteAccounType.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteAccounType.Appearance.Options.UseFont = True
        Me.btnDeleteAccounType.Appearance.Options.UseForeColor = True
        Me.btnDeleteAccounType.Appearance.Options.UseTextOptions = True
        Me.btnDeleteAccounType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteAccounType.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAccounType.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteAccounType.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAccounType.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteAccounType.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteAccounType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteAccounType.Location = New System.Drawing.Point(504, 61)
        Me.btnDeleteAccounType.Name = "btnDeleteAccounType"
        Me.btnDeleteAccounType.Size = New System.Drawing.Size(113, 23)
        Me.btnDeleteAccounType.TabIndex = 15
        Me.btnDeleteAccounType.Text = "Delete"
        '
        'btnEditAccounType
        '
        Me.btnEditAccounType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditAccounType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditAccounType.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditAccounType.Appearance.Options.UseFont = True
        Me.btnEditAccounType.Appearance.Options.UseForeColor = True
        Me.btnEditAccounType.Appearance.Options.UseTextOptions = True
        Me.btnEditAccounType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditAccounType.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditAccounType.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditAccounType.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditAccounType.AppearancePressed.Options.UseForeColor = True
        Me.btnEditAccounType.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditAccounType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditAccounType.Location = New System.Drawing.Point(504, 32)
        Me.btnEditAccounType.Name = "btnEditAccounType"
        Me.btnEditAccounType.Size = New System.Drawing.Size(113, 23)
        Me.btnEditAccounType.TabIndex = 14
        Me.btnEditAccounType.Text = "Edit"
        '
        'btnAddAccounType
        '
        Me.btnAddAccounType.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAccounType.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddAccounType.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddAccounType.Appearance.Options.UseFont = True
        Me.btnAddAccounType.Appearance.Options.UseForeColor = True
        Me.btnAddAccounType.Appearance.Options.UseTextOptions = True
        Me.btnAddAccounType.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddAccounType.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddAccounType.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddAccounType.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddAccounType.AppearancePressed.Options.UseForeColor = True
        Me.btnAddAccounType.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddAccounType.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddAccounType.Location = New System.Drawing.Point(504, 3)
        Me.btnAddAccounType.Name = "btnAddAccounType"
        Me.btnAddAccounType.Size = New System.Drawing.Size(113, 23)
        Me.btnAddAccounType.TabIndex = 13
        Me.btnAddAccounType.Text = "Add"
        '
        'grdAccountType
        '
        Me.grdAccountType.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountType.Location = New System.Drawing.Point(2, 2)
        Me.grdAccountType.MainView = Me.grdViewAccountType
        Me.grdAccountType.Name = "grdAccountType"
        Me.grdAccountType.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemLookUpEditAccType})
        Me.grdAccountType.Size = New System.Drawing.Size(496, 557)
        Me.grdAccountType.TabIndex = 3
        Me.grdAccountType.UseEmbeddedNavigator = True
        Me.grdAccountType.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewAccountType})
        '
        'grdViewAccountType
        '
        Me.grdViewAccountType.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountType.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountType.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewAccountType.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewAccountType.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewAccountType.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountType.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountType.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewAccountType.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewAccountType.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewAccountType.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountType.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountType.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewAccountType.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewAccountType.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewAccountType.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26})
        Me.grdViewAccountType.GridControl = Me.grdAccountType
        Me.grdViewAccountType.Name = "grdViewAccountType"
        Me.grdViewAccountType.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountType.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountType.OptionsBehavior.Editable = False
        Me.grdViewAccountType.OptionsBehavior.ReadOnly = True
        Me.grdViewAccountType.OptionsView.ShowColumnHeaders = False
        Me.grdViewAccountType.OptionsView.ShowGroupPanel = False
        Me.grdViewAccountType.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountType.OptionsView.ShowIndicator = False
        Me.grdViewAccountType.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "AccountType_id"
        Me.GridColumn19.FieldName = "AccountType_id"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn20.AppearanceCell.Options.UseFont = True
        Me.GridColumn20.Caption = "Account Type"
        Me.GridColumn20.ColumnEdit = Me.RepositoryItemLookUpEditAccType
        Me.GridColumn20.FieldName = "AccType"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 83
        '
        'RepositoryItemLookUpEditAccType
        '
        Me.RepositoryItemLookUpEditAccType.AutoHeight = False
        Me.RepositoryItemLookUpEditAccType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEditAccType.DisplayMember = "AccName"
        Me.RepositoryItemLookUpEditAccType.Name = "RepositoryItemLookUpEditAccType"
        Me.RepositoryItemLookUpEditAccType.ValueMember = "AccType"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Create By"
        Me.GridColumn22.FieldName = "CreateBy"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Width = 70
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Create Date"
        Me.GridColumn23.FieldName = "CreateDate"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Width = 79
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Edited By"
        Me.GridColumn24.FieldName = "EditedBy"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Edited Date"
        Me.GridColumn25.FieldName = "EditedDate"
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Deleted"
        Me.GridColumn26.FieldName = "Deleted"
        Me.GridColumn26.Name = "GridColumn26"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "Usergroup_id"
        '
        'pgAccountTypeDetail
        '
        Me.pgAccountTypeDetail.Caption = "pgAccountTypeDetail"
        Me.pgAccountTypeDetail.Controls.Add(Me.LabelControl28)
        Me.pgAccountTypeDetail.Controls.Add(Me.txtAccountTypePrefix)
        Me.pgAccountTypeDetail.Controls.Add(Me.btnCancelAccountType)
        Me.pgAccountTypeDetail.Controls.Add(Me.btnSaveAccountType)
        Me.pgAccountTypeDetail.Controls.Add(Me.rgAccType)
        Me.pgAccountTypeDetail.Name = "pgAccountTypeDetail"
        Me.pgAccountTypeDetail.Size = New System.Drawing.Size(708, 560)
        '
        'LabelControl28
        '
        Me.LabelControl28.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl28.Appearance.Options.UseFont = True
        Me.LabelControl28.Location = New System.Drawing.Point(15, 14)
        Me.LabelControl28.Name = "LabelControl28"
        Me.LabelControl28.Size = New System.Drawing.Size(164, 18)
        Me.LabelControl28.TabIndex = 34
        Me.LabelControl28.Text = "Account Type Sequence:"
        '
        'txtAccountTypePrefix
        '
        Me.txtAccountTypePrefix.Location = New System.Drawing.Point(15, 38)
        Me.txtAccountTypePrefix.Name = "txtAccountTypePrefix"
        Me.txtAccountTypePrefix.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountTypePrefix.Properties.Appearance.Options.UseFont = True
        Me.txtAccountTypePrefix.Properties.DisplayFormat.FormatString = "n0"
        Me.txtAccountTypePrefix.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAccountTypePrefix.Properties.EditFormat.FormatString = "n0"
        Me.txtAccountTypePrefix.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtAccountTypePrefix.Properties.MaxLength = 5
        Me.txtAccountTypePrefix.Size = New System.Drawing.Size(164, 24)
        Me.txtAccountTypePrefix.TabIndex = 33
        '
        'btnCancelAccountType
        '
        Me.btnCancelAccountType.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelAccountType.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelAccountType.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelAccountType.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelAccountType.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelAccountType.Appearance.Options.UseBackColor = True
        Me.btnCancelAccountType.Appearance.Options.UseBorderColor = True
        Me.btnCancelAccountType.Appearance.Options.UseFont = True
        Me.btnCancelAccountType.Appearance.Options.UseForeColor = True
        Me.btnCancelAccountType.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelAccountType.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelAccountType.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelAccountType.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelAccountType.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelAccountType.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelAccountType.Location = New System.Drawing.Point(289, 244)
        Me.btnCancelAccountType.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelAccountType.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelAccountType.Name = "btnCancelAccountType"
        Me.btnCancelAccountType.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelAccountType.TabIndex = 32
        Me.btnCancelAccountType.Text = "Cancel"
        '
        'btnSaveAccountType
        '
        Me.btnSaveAccountType.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveAccountType.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveAccountType.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveAccountType.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveAccountType.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveAccountType.Appearance.Options.UseBackColor = True
        Me.btnSaveAccountType.Appearance.Options.UseBorderColor = True
        Me.btnSaveAccountType.Appearance.Options.UseFont = True
        Me.btnSaveAccountType.Appearance.Options.UseForeColor = True
        Me.btnSaveAccountType.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveAccountType.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveAccountType.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveAccountType.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveAccountType.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveAccountType.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveAccountType.Location = New System.Drawing.Point(15, 244)
        Me.btnSaveAccountType.Name = "btnSaveAccountType"
        Me.btnSaveAccountType.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveAccountType.TabIndex = 31
        Me.btnSaveAccountType.Text = "Save"
        '
        'rgAccType
        '
        Me.rgAccType.EditValue = 1
        Me.rgAccType.Location = New System.Drawing.Point(15, 68)
        Me.rgAccType.Name = "rgAccType"
        Me.rgAccType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgAccType.Properties.Appearance.Options.UseFont = True
        Me.rgAccType.Properties.Columns = 2
        Me.rgAccType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Reveivable Accounts", True, 1), New DevExpress.XtraEditors.Controls.RadioGroupItem(2, "Payable Accounts", True, 2), New DevExpress.XtraEditors.Controls.RadioGroupItem(3, "Sales Accounts", True, 3), New DevExpress.XtraEditors.Controls.RadioGroupItem(4, "Purchase Accounts", True, 4), New DevExpress.XtraEditors.Controls.RadioGroupItem(5, "Payment Accounts", True, 5), New DevExpress.XtraEditors.Controls.RadioGroupItem(6, "Receipt Accounts", True, 6), New DevExpress.XtraEditors.Controls.RadioGroupItem(7, "Customer Accounts", True, 7), New DevExpress.XtraEditors.Controls.RadioGroupItem(8, "Supplier Accounts", True, 8), New DevExpress.XtraEditors.Controls.RadioGroupItem(9, "Discount Accounts", True, 9), New DevExpress.XtraEditors.Controls.RadioGroupItem(10, "Service Accounts", True, 10)})
        Me.rgAccType.Size = New System.Drawing.Size(394, 142)
        Me.rgAccType.TabIndex = 35
        '
        'XtraContactList
        '
        Me.XtraContactList.Controls.Add(Me.NavigationFrameContactList)
        Me.XtraContactList.Name = "XtraContactList"
        Me.XtraContactList.Size = New System.Drawing.Size(708, 560)
        Me.XtraContactList.Text = "Contact List"
        '
        'NavigationFrameContactList
        '
        Me.NavigationFrameContactList.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.NavigationFrameContactList.Appearance.Options.UseBackColor = True
        Me.NavigationFrameContactList.Controls.Add(Me.pgContactList)
        Me.NavigationFrameContactList.Controls.Add(Me.pgContactDetail)
        Me.NavigationFrameContactList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameContactList.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameContactList.Name = "NavigationFrameContactList"
        Me.NavigationFrameContactList.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgContactList, Me.pgContactDetail})
        Me.NavigationFrameContactList.SelectedPage = Me.pgContactList
        Me.NavigationFrameContactList.Size = New System.Drawing.Size(708, 560)
        Me.NavigationFrameContactList.TabIndex = 0
        Me.NavigationFrameContactList.Text = "NavigationFrame1"
        Me.NavigationFrameContactList.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgContactList
        '
        Me.pgContactList.Caption = "pgContactList"
        Me.pgContactList.Controls.Add(Me.LabelControl5)
        Me.pgContactList.Controls.Add(Me.txtSearchContact)
        Me.pgContactList.Controls.Add(Me.btnDeleteContact)
        Me.pgContactList.Controls.Add(Me.btnEditContact)
        Me.pgContactList.Controls.Add(Me.btnAddContact)
        Me.pgContactList.Controls.Add(Me.grdContactList)
        Me.pgContactList.Name = "pgContactList"
        Me.pgContactList.Size = New System.Drawing.Size(708, 560)
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(504, 9)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl5.TabIndex = 31
        Me.LabelControl5.Text = "Search:"
        '
        'txtSearchContact
        '
        Me.txtSearchContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchContact.Location = New System.Drawing.Point(504, 33)
        Me.txtSearchContact.Name = "txtSearchContact"
        Me.txtSearchContact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchContact.Properties.Appearance.Options.UseFont = True
        Me.txtSearchContact.Size = New System.Drawing.Size(195, 24)
        Me.txtSearchContact.TabIndex = 30
        '
        'btnDeleteContact
        '
        Me.btnDeleteContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteContact.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteContact.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteContact.Appearance.Options.UseFont = True
        Me.btnDeleteContact.Appearance.Options.UseForeColor = True
        Me.btnDeleteContact.Appearance.Options.UseTextOptions = True
        Me.btnDeleteContact.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteContact.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteContact.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteContact.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteContact.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteContact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteContact.Location = New System.Drawing.Point(504, 121)
        Me.btnDeleteContact.Name = "btnDeleteContact"
        Me.btnDeleteContact.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteContact.TabIndex = 29
        Me.btnDeleteContact.Text = "Delete"
        '
        'btnEditContact
        '
        Me.btnEditContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditContact.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditContact.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditContact.Appearance.Options.UseFont = True
        Me.btnEditContact.Appearance.Options.UseForeColor = True
        Me.btnEditContact.Appearance.Options.UseTextOptions = True
        Me.btnEditContact.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditContact.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditContact.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditContact.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditContact.AppearancePressed.Options.UseForeColor = True
        Me.btnEditContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditContact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditContact.Location = New System.Drawing.Point(504, 92)
        Me.btnEditContact.Name = "btnEditContact"
        Me.btnEditContact.Size = New System.Drawing.Size(81, 23)
        Me.btnEditContact.TabIndex = 28
        Me.btnEditContact.Text = "Edit"
        '
        'btnAddContact
        '
        Me.btnAddContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddContact.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddContact.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddContact.Appearance.Options.UseFont = True
        Me.btnAddContact.Appearance.Options.UseForeColor = True
        Me.btnAddContact.Appearance.Options.UseTextOptions = True
        Me.btnAddContact.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddContact.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddContact.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddContact.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddContact.AppearancePressed.Options.UseForeColor = True
        Me.btnAddContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddContact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddContact.Location = New System.Drawing.Point(504, 63)
        Me.btnAddContact.Name = "btnAddContact"
        Me.btnAddContact.Size = New System.Drawing.Size(81, 23)
        Me.btnAddContact.TabIndex = 27
        Me.btnAddContact.Text = "Add"
        '
        'grdContactList
        '
        Me.grdContactList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdContactList.Location = New System.Drawing.Point(2, 2)
        Me.grdContactList.MainView = Me.grdViewContactList
        Me.grdContactList.Name = "grdContactList"
        Me.grdContactList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit5, Me.RepositoryItemLookUpEdit4})
        Me.grdContactList.Size = New System.Drawing.Size(496, 557)
        Me.grdContactList.TabIndex = 2
        Me.grdContactList.UseEmbeddedNavigator = True
        Me.grdContactList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewContactList})
        '
        'grdViewContactList
        '
        Me.grdViewContactList.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewContactList.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewContactList.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewContactList.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewContactList.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewContactList.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewContactList.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewContactList.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewContactList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewContactList.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewContactList.Appearance.HideSelectionRow.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewContactList.Appearance.HideSelectionRow.Options.UseFont = True
        Me.grdViewContactList.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewContactList.Appearance.Row.Options.UseFont = True
        Me.grdViewContactList.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewContactList.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewContactList.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewContactList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewContactList.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewContactList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn34, Me.GridColumn35})
        Me.grdViewContactList.GridControl = Me.grdContactList
        Me.grdViewContactList.Name = "grdViewContactList"
        Me.grdViewContactList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewContactList.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewContactList.OptionsBehavior.Editable = False
        Me.grdViewContactList.OptionsBehavior.ReadOnly = True
        Me.grdViewContactList.OptionsView.ShowColumnHeaders = False
        Me.grdViewContactList.OptionsView.ShowGroupPanel = False
        Me.grdViewContactList.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewContactList.OptionsView.ShowIndicator = False
        Me.grdViewContactList.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn34
        '
        Me.GridColumn34.Caption = "Contact_id"
        Me.GridColumn34.FieldName = "Contact_id"
        Me.GridColumn34.Name = "GridColumn34"
        '
        'GridColumn35
        '
        Me.GridColumn35.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn35.AppearanceCell.Options.UseFont = True
        Me.GridColumn35.Caption = "Ful lName"
        Me.GridColumn35.FieldName = "FullName"
        Me.GridColumn35.Name = "GridColumn35"
        Me.GridColumn35.Visible = True
        Me.GridColumn35.VisibleIndex = 0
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
        'pgContactDetail
        '
        Me.pgContactDetail.Caption = "pgContactDetail"
        Me.pgContactDetail.Controls.Add(Me.LabelControl9)
        Me.pgContactDetail.Controls.Add(Me.txtContactDocument)
        Me.pgContactDetail.Controls.Add(Me.LabelControl21)
        Me.pgContactDetail.Controls.Add(Me.LabelControl35)
    End Sub
End Class
