Partial Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.grdViewAccountList.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewAccountList.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewAccountList.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewAccountList.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn12, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.colAccountType})
        Me.grdViewAccountList.GridControl = Me.grdAccountList
        Me.grdViewAccountList.GroupCount = 1
        Me.grdViewAccountList.Name = "grdViewAccountList"
        Me.grdViewAccountList.OptionsBehavior.AlignGroupSummaryInGroupRow = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountList.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountList.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountList.OptionsBehavior.AllowFixedGroups = DevExpress.Utils.DefaultBoolean.[True]
        Me.grdViewAccountList.OptionsBehavior.AllowGroupExpandAnimation = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountList.OptionsBehavior.AutoExpandAllGroups = True
        Me.grdViewAccountList.OptionsBehavior.Editable = False
        Me.grdViewAccountList.OptionsBehavior.ReadOnly = True
        Me.grdViewAccountList.OptionsDetail.EnableMasterViewMode = False
        Me.grdViewAccountList.OptionsDetail.SmartDetailExpand = False
        Me.grdViewAccountList.OptionsMenu.EnableGroupPanelMenu = False
        Me.grdViewAccountList.OptionsPrint.ExpandAllDetails = True
        Me.grdViewAccountList.OptionsView.ShowColumnHeaders = False
        Me.grdViewAccountList.OptionsView.ShowGroupPanel = False
        Me.grdViewAccountList.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountList.OptionsView.ShowIndicator = False
        Me.grdViewAccountList.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountList.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colAccountType, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.grdViewAccountList.ViewCaption = " "
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Account_id"
        Me.GridColumn1.FieldName = "Account_id"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn12
        '
        Me.GridColumn12.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn12.AppearanceCell.Options.UseFont = True
        Me.GridColumn12.Caption = "Account Name"
        Me.GridColumn12.FieldName = "AccountName"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 0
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
        'colAccountType
        '
        Me.colAccountType.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colAccountType.AppearanceCell.Options.UseFont = True
        Me.colAccountType.Caption = "Type"
        Me.colAccountType.ColumnEdit = Me.RepositoryItemLookUpEditAccountType
        Me.colAccountType.FieldName = "AccountType_id"
        Me.colAccountType.Name = "colAccountType"
        Me.colAccountType.Visible = True
        Me.colAccountType.VisibleIndex = 1
        '
        'RepositoryItemLookUpEditAccountType
        '
        Me.RepositoryItemLookUpEditAccountType.AutoHeight = False
        Me.RepositoryItemLookUpEditAccountType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEditAccountType.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountType_id", "AccountType_id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccName", "AccName")})
        Me.RepositoryItemLookUpEditAccountType.DisplayMember = "AccName"
        Me.RepositoryItemLookUpEditAccountType.Name = "RepositoryItemLookUpEditAccountType"
        Me.RepositoryItemLookUpEditAccountType.ValueMember = "AccountType_id"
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
        Me.RepositoryItemLookUpEditGroup.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEditGroup.Name = "RepositoryItemLookUpEditGroup"
        Me.RepositoryItemLookUpEditGroup.ValueMember = "Usergroup_id"
        '
        'pgAccountDetail
        '
        Me.pgAccountDetail.Caption = "pgAccountDetail"
        Me.pgAccountDetail.Controls.Add(Me.LabelControl31)
        Me.pgAccountDetail.Controls.Add(Me.spnAccountOpeningCR)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl29)
        Me.pgAccountDetail.Controls.Add(Me.spnAccountOpeningDB)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl27)
        Me.pgAccountDetail.Controls.Add(Me.spnDiscount)
        Me.pgAccountDetail.Controls.Add(Me.cboPaymentMethod)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl18)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl17)
        Me.pgAccountDetail.Controls.Add(Me.XtraTabControl1)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl4)
        Me.pgAccountDetail.Controls.Add(Me.cboNationality)
        Me.pgAccountDetail.Controls.Add(Me.LookUpTaxCategory)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl10)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl8)
        Me.pgAccountDetail.Controls.Add(Me.txtVATID)
        Me.pgAccountDetail.Controls.Add(Me.LookUpAccountCurr)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl7)
        Me.pgAccountDetail.Controls.Add(Me.cboAccountTitle)
        Me.pgAccountDetail.Controls.Add(Me.btnCancelAccount)
        Me.pgAccountDetail.Controls.Add(Me.btnSaveAccount)
        Me.pgAccountDetail.Controls.Add(Me.LookupAccountType)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl3)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl2)
        Me.pgAccountDetail.Controls.Add(Me.txtAccountName)
        Me.pgAccountDetail.Controls.Add(Me.LabelControl1)
        Me.pgAccountDetail.Controls.Add(Me.txtacnbr)
        Me.pgAccountDetail.Controls.Add(Me.spnCreditLimit)
        Me.pgAccountDetail.Name = "pgAccountDetail"
        Me.pgAccountDetail.Size = New System.Drawing.Size(708, 560)
        '
        'LabelControl31
        '
        Me.LabelControl31.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl31.Appearance.Options.UseFont = True
        Me.LabelControl31.Location = New System.Drawing.Point(512, 177)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(100, 18)
        Me.LabelControl31.TabIndex = 62
        Me.LabelControl31.Text = "Opening Credit:"
        '
        'spnAccountOpeningCR
        '
        Me.spnAccountOpeningCR.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnAccountOpeningCR.Location = New System.Drawing.Point(512, 201)
        Me.spnAccountOpeningCR.Name = "spnAccountOpeningCR"
        Me.spnAccountOpeningCR.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnAccountOpeningCR.Properties.Appearance.Options.UseFont = True
        Me.spnAccountOpeningCR.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnAccountOpeningCR.Properties.DisplayFormat.FormatString = "n2"
        Me.spnAccountOpeningCR.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAccountOpeningCR.Properties.EditFormat.FormatString = "n2"
        Me.spnAccountOpeningCR.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAccountOpeningCR.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spnAccountOpeningCR.Properties.Mask.EditMask = "n2"
        Me.spnAccountOpeningCR.Size = New System.Drawing.Size(123, 24)
        Me.spnAccountOpeningCR.TabIndex = 61
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(512, 123)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(96, 18)
        Me.LabelControl29.TabIndex = 60
        Me.LabelControl29.Text = "Opening Debit:"
        '
        'spnAccountOpeningDB
        '
        Me.spnAccountOpeningDB.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnAccountOpeningDB.Location = New System.Drawing.Point(512, 147)
        Me.spnAccountOpeningDB.Name = "spnAccountOpeningDB"
        Me.spnAccountOpeningDB.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnAccountOpeningDB.Properties.Appearance.Options.UseFont = True
        Me.spnAccountOpeningDB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnAccountOpeningDB.Properties.DisplayFormat.FormatString = "n2"
        Me.spnAccountOpeningDB.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAccountOpeningDB.Properties.EditFormat.FormatString = "n2"
        Me.spnAccountOpeningDB.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAccountOpeningDB.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spnAccountOpeningDB.Properties.Mask.EditMask = "n2"
        Me.spnAccountOpeningDB.Size = New System.Drawing.Size(123, 24)
        Me.spnAccountOpeningDB.TabIndex = 59
        '
        'LabelControl27
        '
        Me.LabelControl27.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl27.Appearance.Options.UseFont = True
        Me.LabelControl27.Location = New System.Drawing.Point(182, 177)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(60, 18)
        Me.LabelControl27.TabIndex = 58
        Me.LabelControl27.Text = "Discount:"
        '
        'spnDiscount
        '
        Me.spnDiscount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnDiscount.Location = New System.Drawing.Point(182, 201)
        Me.spnDiscount.Name = "spnDiscount"
        Me.spnDiscount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnDiscount.Properties.Appearance.Options.UseFont = True
        Me.spnDiscount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnDiscount.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spnDiscount.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.spnDiscount.Size = New System.Drawing.Size(160, 24)
        Me.spnDiscount.TabIndex = 57
        '
        'cboPaymentMethod
        '
        Me.cboPaymentMethod.EditValue = ""
        Me.cboPaymentMethod.Location = New System.Drawing.Point(348, 201)
        Me.cboPaymentMethod.Name = "cboPaymentMethod"
        Me.cboPaymentMethod.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboPaymentMethod.Properties.Appearance.Options.UseFont = True
        Me.cboPaymentMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cboPaymentMethod.Properties.PopupSizeable = True
        Me.cboPaymentMethod.Properties.Tag = ""
        Me.cboPaymentMethod.Size = New System.Drawing.Size(160, 24)
        Me.cboPaymentMethod.TabIndex = 56
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl18.Appearance.Options.UseFont = True
        Me.LabelControl18.Location = New System.Drawing.Point(348, 177)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(117, 18)
        Me.LabelControl18.TabIndex = 55
        Me.LabelControl18.Text = "Payment Method:"
        '
        'LabelControl17
        '
        Me.LabelControl17.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl17.Appearance.Options.UseFont = True
        Me.LabelControl17.Location = New System.Drawing.Point(13, 177)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl17.TabIndex = 54
        Me.LabelControl17.Text = "Credit Limit:"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(13, 246)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabAccountContact
        Me.XtraTabControl1.Size = New System.Drawing.Size(587, 203)
        Me.XtraTabControl1.TabIndex = 52
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabAccountContact, Me.XtraTabAccountAddress, Me.XtraTabAccountNote})
        '
        'XtraTabAccountContact
        '
        Me.XtraTabAccountContact.Controls.Add(Me.LabelControl16)
        Me.XtraTabAccountContact.Controls.Add(Me.txtAccountFax)
        Me.XtraTabAccountContact.Controls.Add(Me.LabelControl15)
        Me.XtraTabAccountContact.Controls.Add(Me.txtAccountEmail)
        Me.XtraTabAccountContact.Controls.Add(Me.LabelControl14)
        Me.XtraTabAccountContact.Controls.Add(Me.txtAccountMobile2)
        Me.XtraTabAccountContact.Controls.Add(Me.LabelControl13)
        Me.XtraTabAccountContact.Controls.Add(Me.txtAccountMobile1)
        Me.XtraTabAccountContact.Controls.Add(Me.LabelControl12)
        Me.XtraTabAccountContact.Controls.Add(Me.txtAccountPhone2)
        Me.XtraTabAccountContact.Controls.Add(Me.LabelControl11)
        Me.XtraTabAccountContact.Controls.Add(Me.txtAccountPhone1)
        Me.XtraTabAccountContact.Name = "XtraTabAccountContact"
        Me.XtraTabAccountContact.Size = New System.Drawing.Size(581, 175)
        Me.XtraTabAccountContact.Text = "Contact"
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(419, 3)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(29, 18)
        Me.LabelControl16.TabIndex = 32
        Me.LabelControl16.Text = "Fax:"
        '
        'txtAccountFax
        '
        Me.txtAccountFax.Location = New System.Drawing.Point(419, 27)
        Me.txtAccountFax.Name = "txtAccountFax"
        Me.txtAccountFax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountFax.Properties.Appearance.Options.UseFont = True
        Me.txtAccountFax.Size = New System.Drawing.Size(159, 24)
        Me.txtAccountFax.TabIndex = 31
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(3, 111)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(38, 18)
        Me.LabelControl15.TabIndex = 30
        Me.LabelControl15.Text = "Email:"
        '
        'txtAccountEmail
        '
        Me.txtAccountEmail.Location = New System.Drawing.Point(3, 135)
        Me.txtAccountEmail.Name = "txtAccountEmail"
        Me.txtAccountEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountEmail.Properties.Appearance.Options.UseFont = True
        Me.txtAccountEmail.Size = New System.Drawing.Size(367, 24)
        Me.txtAccountEmail.TabIndex = 29
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(211, 57)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl14.TabIndex = 28
        Me.LabelControl14.Text = "Mobile 2:"
        '
        'txtAccountMobile2
        '
        Me.txtAccountMobile2.Location = New System.Drawing.Point(211, 81)
        Me.txtAccountMobile2.Name = "txtAccountMobile2"
        Me.txtAccountMobile2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountMobile2.Properties.Appearance.Options.UseFont = True
        Me.txtAccountMobile2.Size = New System.Drawing.Size(159, 24)
        Me.txtAccountMobile2.TabIndex = 27
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(211, 3)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl13.TabIndex = 26
        Me.LabelControl13.Text = "Mobile 1:"
        '
        'txtAccountMobile1
        '
        Me.txtAccountMobile1.Location = New System.Drawing.Point(211, 27)
        Me.txtAccountMobile1.Name = "txtAccountMobile1"
        Me.txtAccountMobile1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountMobile1.Properties.Appearance.Options.UseFont = True
        Me.txtAccountMobile1.Size = New System.Drawing.Size(159, 24)
        Me.txtAccountMobile1.TabIndex = 25
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(3, 57)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "Phone 2:"
        '
        'txtAccountPhone2
        '
        Me.txtAccountPhone2.Location = New System.Drawing.Point(3, 81)
        Me.txtAccountPhone2.Name = "txtAccountPhone2"
        Me.txtAccountPhone2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountPhone2.Properties.Appearance.Options.UseFont = True
        Me.txtAccountPhone2.Size = New System.Drawing.Size(159, 24)
        Me.txtAccountPhone2.TabIndex = 23
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl11.TabIndex = 22
        Me.LabelControl11.Text = "Phone 1:"
        '
        'txtAccountPhone1
        '
        Me.txtAccountPhone1.Location = New System.Drawing.Point(3, 27)
        Me.txtAccountPhone1.Name = "txtAccountPhone1"
        Me.txtAccountPhone1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountPhone1.Properties.Appearance.Options.UseFont = True
        Me.txtAccountPhone1.Size = New System.Drawing.Size(159, 24)
        Me.txtAccountPhone1.TabIndex = 21
        '
        'XtraTabAccountAddress
        '
        Me.XtraTabAccountAddress.Controls.Add(Me.grdAccountAddress)
        Me.XtraTabAccountAddress.Controls.Add(Me.btnDeleteAddressAccount)
        Me.XtraTabAccountAddress.Controls.Add(Me.btnEditAddressAccount)
        Me.XtraTabAccountAddress.Controls.Add(Me.btnAddAddressAccount)
        Me.XtraTabAccountAddress.Name = "XtraTabAccountAddress"
        Me.XtraTabAccountAddress.Size = New System.Drawing.Size(581, 175)
        Me.XtraTabAccountAddress.Text = "Address"
        '
        'grdAccountAddress
        '
        Me.grdAccountAddress.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdAccountAddress.Location = New System.Drawing.Point(0, 0)
        Me.grdAccountAddress.MainView = Me.grdViewAccountAddress
        Me.grdAccountAddress.Name = "grdAccountAddress"
        Me.grdAccountAddress.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit4, Me.RepositoryItemLookUpEdit3, Me.RepositoryItemLookUpEdit5})
        Me.grdAccountAddress.Size = New System.Drawing.Size(509, 175)
        Me.grdAccountAddress.TabIndex = 19
        Me.grdAccountAddress.UseEmbeddedNavigator = True
        Me.grdAccountAddress.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewAccountAddress})
        '
        'grdViewAccountAddress
        '
        Me.grdViewAccountAddress.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountAddress.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountAddress.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewAccountAddress.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewAccountAddress.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewAccountAddress.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountAddress.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountAddress.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewAccountAddress.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewAccountAddress.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewAccountAddress.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountAddress.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountAddress.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewAccountAddress.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewAccountAddress.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewAccountAddress.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn2, Me.GridColumn27, Me.GridColumn28, Me.GridColumn29, Me.GridColumn30, Me.GridColumn36})
        Me.grdViewAccountAddress.GridControl = Me.grdAccountAddress
        Me.grdViewAccountAddress.Name = "grdViewAccountAddress"
        Me.grdViewAccountAddress.OptionsBehavior.Editable = False
        Me.grdViewAccountAddress.OptionsView.ShowGroupPanel = False
        Me.grdViewAccountAddress.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewAccountAddress.OptionsView.ShowIndicator = False
        Me.grdViewAccountAddress.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Address_id"
        Me.GridColumn2.FieldName = "Address_id"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'GridColumn27
        '
        Me.GridColumn27.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn27.AppearanceCell.Options.UseFont = True
        Me.GridColumn27.AppearanceHeader.Options.UseFont = True
        Me.GridColumn27.Caption = "Street"
        Me.GridColumn27.FieldName = "Street"
        Me.GridColumn27.Name = "GridColumn27"
        Me.GridColumn27.Visible = True
        Me.GridColumn27.VisibleIndex = 0
        Me.GridColumn27.Width = 112
        '
        'GridColumn28
        '
        Me.GridColumn28.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn28.AppearanceCell.Options.UseFont = True
        Me.GridColumn28.AppearanceHeader.Options.UseFont = True
        Me.GridColumn28.Caption = "City"
        Me.GridColumn28.FieldName = "City"
        Me.GridColumn28.Name = "GridColumn28"
        Me.GridColumn28.Visible = True
        Me.GridColumn28.VisibleIndex = 1
        Me.GridColumn28.Width = 103
        '
        'GridColumn29
        '
        Me.GridColumn29.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn29.AppearanceCell.Options.UseFont = True
        Me.GridColumn29.AppearanceHeader.Options.UseFont = True
        Me.GridColumn29.Caption = "Apartment"
        Me.GridColumn29.FieldName = "Apartment"
        Me.GridColumn29.Name = "GridColumn29"
        Me.GridColumn29.Visible = True
        Me.GridColumn29.VisibleIndex = 2
        Me.GridColumn29.Width = 93
        '
        'GridColumn30
        '
        Me.GridColumn30.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn30.AppearanceCell.Options.UseFont = True
        Me.GridColumn30.AppearanceHeader.Options.UseFont = True
        Me.GridColumn30.Caption = "Floor"
        Me.GridColumn30.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn30.FieldName = "Floor"
        Me.GridColumn30.Name = "GridColumn30"
        Me.GridColumn30.Visible = True
        Me.GridColumn30.VisibleIndex = 3
        Me.GridColumn30.Width = 43
        '
        'GridColumn36
        '
        Me.GridColumn36.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn36.AppearanceCell.Options.UseFont = True
        Me.GridColumn36.AppearanceHeader.Options.UseFont = True
        Me.GridColumn36.Caption = "Remarks"
        Me.GridColumn36.FieldName = "Remarks"
        Me.GridColumn36.Name = "GridColumn36"
        Me.GridColumn36.Visible = True
        Me.GridColumn36.VisibleIndex = 4
        Me.GridColumn36.Width = 156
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
        'RepositoryItemLookUpEdit5
        '
        Me.RepositoryItemLookUpEdit5.AutoHeight = False
        Me.RepositoryItemLookUpEdit5.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit5.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_id", "uom_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_Symbol", "Symbol")})
        Me.RepositoryItemLookUpEdit5.DisplayMember = "uom_Symbol"
        Me.RepositoryItemLookUpEdit5.Name = "RepositoryItemLookUpEdit5"
        Me.RepositoryItemLookUpEdit5.NullText = ""
        Me.RepositoryItemLookUpEdit5.ValueMember = "uom_id"
        '
        'btnDeleteAddressAccount
        '
        Me.btnDeleteAddressAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteAddressAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteAddressAccount.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteAddressAccount.Appearance.Options.UseFont = True
        Me.btnDeleteAddressAccount.Appearance.Options.UseForeColor = True
        Me.btnDeleteAddressAccount.Appearance.Options.UseTextOptions = True
        Me.btnDeleteAddressAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteAddressAccount.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAddressAccount.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteAddressAccount.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAddressAccount.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteAddressAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteAddressAccount.Location = New System.Drawing.Point(515, 61)
        Me.btnDeleteAddressAccount.Name = "btnDeleteAddressAccount"
        Me.btnDeleteAddressAccount.Size = New System.Drawing.Size(63, 23)
        Me.btnDeleteAddressAccount.TabIndex = 18
        Me.btnDeleteAddressAccount.Text = "Delete"
        '
        'btnEditAddressAccount
        '
        Me.btnEditAddressAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditAddressAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditAddressAccount.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnEditAddressAccount.Appearance.Options.UseFont = True
        Me.btnEditAddressAccount.Appearance.Options.UseForeColor = True
        Me.btnEditAddressAccount.Appearance.Options.UseTextOptions = True
        Me.btnEditAddressAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditAddressAccount.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditAddressAccount.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditAddressAccount.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditAddressAccount.AppearancePressed.Options.UseForeColor = True
        Me.btnEditAddressAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditAddressAccount.Location = New System.Drawing.Point(515, 32)
        Me.btnEditAddressAccount.Name = "btnEditAddressAccount"
        Me.btnEditAddressAccount.Size = New System.Drawing.Size(63, 23)
        Me.btnEditAddressAccount.TabIndex = 17
        Me.btnEditAddressAccount.Text = "Edit"
        '
        'btnAddAddressAccount
        '
        Me.btnAddAddressAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAddressAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddAddressAccount.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnAddAddressAccount.Appearance.Options.UseFont = True
        Me.btnAddAddressAccount.Appearance.Options.UseForeColor = True
        Me.btnAddAddressAccount.Appearance.Options.UseTextOptions = True
        Me.btnAddAddressAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddAddressAccount.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddAddressAccount.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddAddressAccount.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddAddressAccount.AppearancePressed.Options.UseForeColor = True
        Me.btnAddAddressAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddAddressAccount.Location = New System.Drawing.Point(515, 3)
        Me.btnAddAddressAccount.Name = "btnAddAddressAccount"
        Me.btnAddAddressAccount.Size = New System.Drawing.Size(63, 23)
        Me.btnAddAddressAccount.TabIndex = 16
        Me.btnAddAddressAccount.Text = "Add"
        '
        'XtraTabAccountNote
        '
        Me.XtraTabAccountNote.Controls.Add(Me.txtAccountNote)
        Me.XtraTabAccountNote.Name = "XtraTabAccountNote"
        Me.XtraTabAccountNote.Size = New System.Drawing.Size(581, 175)
        Me.XtraTabAccountNote.Text = "Notes"
        '
        'txtAccountNote
        '
        Me.txtAccountNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtAccountNote.Location = New System.Drawing.Point(0, 0)
        Me.txtAccountNote.Name = "txtAccountNote"
        Me.txtAccountNote.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccountNote.Properties.Appearance.Options.UseFont = True
        Me.txtAccountNote.Size = New System.Drawing.Size(581, 175)
        Me.txtAccountNote.TabIndex = 53
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(348, 123)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 18)
        Me.LabelControl4.TabIndex = 26
        Me.LabelControl4.Text = "Nationality:"
        '
        'cboNationality
        '
        Me.cboNationality.EditValue = ""
        Me.cboNationality.Location = New System.Drawing.Point(348, 147)
        Me.cboNationality.Name = "cboNationality"
        Me.cboNationality.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboNationality.Properties.Appearance.Options.UseFont = True
        Me.cboNationality.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton, New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cboNationality.Properties.PopupSizeable = True
        Me.cboNationality.Properties.Tag = ""
        Me.cboNationality.Size = New System.Drawing.Size(158, 24)
        Me.cboNationality.TabIndex = 34
        '
        'LookUpTaxCategory
        '
        Me.LookUpTaxCategory.Location = New System.Drawing.Point(182, 147)
        Me.LookUpTaxCategory.Name = "LookUpTaxCategory"
        Me.LookUpTaxCategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LookUpTaxCategory.Properties.Appearance.Options.UseFont = True
        Me.LookUpTaxCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpTaxCategory.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TaxCategory_id", "TaxCategory_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("TaxCategoryName", "Tax Category Name")})
        Me.LookUpTaxCategory.Properties.DisplayMember = "TaxCategoryName"
        Me.LookUpTaxCategory.Properties.NullText = ""
        Me.LookUpTaxCategory.Properties.Tag = ""
        Me.LookUpTaxCategory.Properties.ValueMember = "TaxCategory_id"
        Me.LookUpTaxCategory.Size = New System.Drawing.Size(160, 24)
        Me.LookUpTaxCategory.TabIndex = 51
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(182, 123)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl10.TabIndex = 50
        Me.LabelControl10.Text = "Tax Category:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(13, 123)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(49, 18)
        Me.LabelControl8.TabIndex = 49
        Me.LabelControl8.Text = "VATID:"
        '
        'txtVATID
        '
        Me.txtVATID.Location = New System.Drawing.Point(13, 147)
        Me.txtVATID.Name = "txtVATID"
        Me.txtVATID.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVATID.Properties.Appearance.Options.UseFont = True
        Me.txtVATID.Size = New System.Drawing.Size(163, 24)
        Me.txtVATID.TabIndex = 48
        '
        'LookUpAccountCurr
        '
        Me.LookUpAccountCurr.Location = New System.Drawing.Point(512, 93)
        Me.LookUpAccountCurr.Name = "LookUpAccountCurr"
        Me.LookUpAccountCurr.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LookUpAccountCurr.Properties.Appearance.Options.UseFont = True
        Me.LookUpAccountCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpAccountCurr.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Curr_id", "Curr_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrCode", "Code", 10, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrName", "Name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrSymbol", "Symbol", 10, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpAccountCurr.Properties.DisplayMember = "CurrSymbol"
        Me.LookUpAccountCurr.Properties.NullText = ""
        Me.LookUpAccountCurr.Properties.Tag = ""
        Me.LookUpAccountCurr.Properties.ValueMember = "Curr_id"
        Me.LookUpAccountCurr.Size = New System.Drawing.Size(123, 24)
        Me.LookUpAccountCurr.TabIndex = 46
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(512, 69)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(88, 18)
        Me.LabelControl7.TabIndex = 45
        Me.LabelControl7.Text = "Default Curr.:"
        '
        'cboAccountTitle
        '
        Me.cboAccountTitle.EditValue = ""
        Me.cboAccountTitle.Location = New System.Drawing.Point(13, 93)
        Me.cboAccountTitle.Name = "cboAccountTitle"
        Me.cboAccountTitle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboAccountTitle.Properties.Appearance.Options.UseFont = True
        Me.cboAccountTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.cboAccountTitle.Properties.Items.AddRange(New Object() {"Mr.", "Mrs.", "Dr.", "Prof.", "Eng."})
        Me.cboAccountTitle.Properties.PopupSizeable = True
        Me.cboAccountTitle.Properties.Tag = ""
        Me.cboAccountTitle.Size = New System.Drawing.Size(73, 24)
    End Sub

End Class
