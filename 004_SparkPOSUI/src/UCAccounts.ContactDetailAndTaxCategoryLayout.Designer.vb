Partial Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.pgContactDetail.Controls.Add(Me.txtContactFax)
        Me.pgContactDetail.Controls.Add(Me.txtFullName)
        Me.pgContactDetail.Controls.Add(Me.LabelControl22)
        Me.pgContactDetail.Controls.Add(Me.LabelControl34)
        Me.pgContactDetail.Controls.Add(Me.txtContactEmail)
        Me.pgContactDetail.Controls.Add(Me.txtLastName)
        Me.pgContactDetail.Controls.Add(Me.LabelControl23)
        Me.pgContactDetail.Controls.Add(Me.XtraTabControl2)
        Me.pgContactDetail.Controls.Add(Me.txtContactMobile2)
        Me.pgContactDetail.Controls.Add(Me.LabelControl24)
        Me.pgContactDetail.Controls.Add(Me.cboContactTitle)
        Me.pgContactDetail.Controls.Add(Me.txtContactMobile1)
        Me.pgContactDetail.Controls.Add(Me.LabelControl32)
        Me.pgContactDetail.Controls.Add(Me.LabelControl25)
        Me.pgContactDetail.Controls.Add(Me.txtMiddleName)
        Me.pgContactDetail.Controls.Add(Me.txtContactPhone2)
        Me.pgContactDetail.Controls.Add(Me.LabelControl33)
        Me.pgContactDetail.Controls.Add(Me.LabelControl26)
        Me.pgContactDetail.Controls.Add(Me.txtFirstName)
        Me.pgContactDetail.Controls.Add(Me.txtContactPhone1)
        Me.pgContactDetail.Controls.Add(Me.btnCancelContact)
        Me.pgContactDetail.Controls.Add(Me.btnSaveContact)
        Me.pgContactDetail.Name = "pgContactDetail"
        Me.pgContactDetail.Size = New System.Drawing.Size(708, 560)
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(14, 191)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(72, 18)
        Me.LabelControl9.TabIndex = 84
        Me.LabelControl9.Text = "Document:"
        '
        'txtContactDocument
        '
        Me.txtContactDocument.Location = New System.Drawing.Point(92, 188)
        Me.txtContactDocument.Name = "txtContactDocument"
        Me.txtContactDocument.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactDocument.Properties.Appearance.Options.UseFont = True
        Me.txtContactDocument.Size = New System.Drawing.Size(159, 24)
        Me.txtContactDocument.TabIndex = 83
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(312, 191)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(29, 18)
        Me.LabelControl21.TabIndex = 32
        Me.LabelControl21.Text = "Fax:"
        '
        'LabelControl35
        '
        Me.LabelControl35.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl35.Appearance.Options.UseFont = True
        Me.LabelControl35.Location = New System.Drawing.Point(9, 79)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(69, 18)
        Me.LabelControl35.TabIndex = 82
        Me.LabelControl35.Text = "Full Name:"
        '
        'txtContactFax
        '
        Me.txtContactFax.Location = New System.Drawing.Point(347, 188)
        Me.txtContactFax.Name = "txtContactFax"
        Me.txtContactFax.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactFax.Properties.Appearance.Options.UseFont = True
        Me.txtContactFax.Size = New System.Drawing.Size(159, 24)
        Me.txtContactFax.TabIndex = 31
        '
        'txtFullName
        '
        Me.txtFullName.Location = New System.Drawing.Point(92, 76)
        Me.txtFullName.Name = "txtFullName"
        Me.txtFullName.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtFullName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFullName.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtFullName.Properties.Appearance.Options.UseBackColor = True
        Me.txtFullName.Properties.Appearance.Options.UseFont = True
        Me.txtFullName.Properties.Appearance.Options.UseForeColor = True
        Me.txtFullName.Properties.ReadOnly = True
        Me.txtFullName.Size = New System.Drawing.Size(414, 24)
        Me.txtFullName.TabIndex = 81
        Me.txtFullName.TabStop = False
        '
        'LabelControl22
        '
        Me.LabelControl22.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl22.Appearance.Options.UseFont = True
        Me.LabelControl22.Location = New System.Drawing.Point(48, 236)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(38, 18)
        Me.LabelControl22.TabIndex = 30
        Me.LabelControl22.Text = "Email:"
        '
        'LabelControl34
        '
        Me.LabelControl34.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl34.Appearance.Options.UseFont = True
        Me.LabelControl34.Location = New System.Drawing.Point(372, 16)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl34.TabIndex = 80
        Me.LabelControl34.Text = "Last Name:"
        '
        'txtContactEmail
        '
        Me.txtContactEmail.Location = New System.Drawing.Point(92, 233)
        Me.txtContactEmail.Name = "txtContactEmail"
        Me.txtContactEmail.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactEmail.Properties.Appearance.Options.UseFont = True
        Me.txtContactEmail.Size = New System.Drawing.Size(414, 24)
        Me.txtContactEmail.TabIndex = 29
        '
        'txtLastName
        '
        Me.txtLastName.Location = New System.Drawing.Point(372, 40)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastName.Properties.Appearance.Options.UseFont = True
        Me.txtLastName.Size = New System.Drawing.Size(134, 24)
        Me.txtLastName.TabIndex = 79
        '
        'LabelControl23
        '
        Me.LabelControl23.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl23.Appearance.Options.UseFont = True
        Me.LabelControl23.Location = New System.Drawing.Point(28, 154)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl23.TabIndex = 28
        Me.LabelControl23.Text = "Mobile 2:"
        '
        'XtraTabControl2
        '
        Me.XtraTabControl2.Location = New System.Drawing.Point(18, 296)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage2
        Me.XtraTabControl2.Size = New System.Drawing.Size(678, 200)
        Me.XtraTabControl2.TabIndex = 74
        Me.XtraTabControl2.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage3, Me.XtraTabPage2})
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnDeleteAddressContact)
        Me.XtraTabPage2.Controls.Add(Me.btnEditAddressContact)
        Me.XtraTabPage2.Controls.Add(Me.btnAddAddressContact)
        Me.XtraTabPage2.Controls.Add(Me.grdContactAddress)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(672, 172)
        Me.XtraTabPage2.Text = "Address"
        '
        'btnDeleteAddressContact
        '
        Me.btnDeleteAddressContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteAddressContact.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteAddressContact.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnDeleteAddressContact.Appearance.Options.UseFont = True
        Me.btnDeleteAddressContact.Appearance.Options.UseForeColor = True
        Me.btnDeleteAddressContact.Appearance.Options.UseTextOptions = True
        Me.btnDeleteAddressContact.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteAddressContact.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAddressContact.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteAddressContact.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAddressContact.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteAddressContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteAddressContact.Location = New System.Drawing.Point(606, 61)
        Me.btnDeleteAddressContact.Name = "btnDeleteAddressContact"
        Me.btnDeleteAddressContact.Size = New System.Drawing.Size(63, 23)
        Me.btnDeleteAddressContact.TabIndex = 18
        Me.btnDeleteAddressContact.Text = "Delete"
        '
        'btnEditAddressContact
        '
        Me.btnEditAddressContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditAddressContact.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditAddressContact.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnEditAddressContact.Appearance.Options.UseFont = True
        Me.btnEditAddressContact.Appearance.Options.UseForeColor = True
        Me.btnEditAddressContact.Appearance.Options.UseTextOptions = True
        Me.btnEditAddressContact.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditAddressContact.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditAddressContact.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditAddressContact.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditAddressContact.AppearancePressed.Options.UseForeColor = True
        Me.btnEditAddressContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditAddressContact.Location = New System.Drawing.Point(606, 32)
        Me.btnEditAddressContact.Name = "btnEditAddressContact"
        Me.btnEditAddressContact.Size = New System.Drawing.Size(63, 23)
        Me.btnEditAddressContact.TabIndex = 17
        Me.btnEditAddressContact.Text = "Edit"
        '
        'btnAddAddressContact
        '
        Me.btnAddAddressContact.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAddressContact.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddAddressContact.Appearance.ForeColor = System.Drawing.Color.Blue
        Me.btnAddAddressContact.Appearance.Options.UseFont = True
        Me.btnAddAddressContact.Appearance.Options.UseForeColor = True
        Me.btnAddAddressContact.Appearance.Options.UseTextOptions = True
        Me.btnAddAddressContact.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddAddressContact.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddAddressContact.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddAddressContact.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddAddressContact.AppearancePressed.Options.UseForeColor = True
        Me.btnAddAddressContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddAddressContact.Location = New System.Drawing.Point(606, 3)
        Me.btnAddAddressContact.Name = "btnAddAddressContact"
        Me.btnAddAddressContact.Size = New System.Drawing.Size(63, 23)
        Me.btnAddAddressContact.TabIndex = 16
        Me.btnAddAddressContact.Text = "Add"
        '
        'grdContactAddress
        '
        Me.grdContactAddress.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdContactAddress.Location = New System.Drawing.Point(0, 0)
        Me.grdContactAddress.MainView = Me.grdViewContactAddress
        Me.grdContactAddress.Name = "grdContactAddress"
        Me.grdContactAddress.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemLookUpEdit6})
        Me.grdContactAddress.Size = New System.Drawing.Size(516, 172)
        Me.grdContactAddress.TabIndex = 14
        Me.grdContactAddress.UseEmbeddedNavigator = True
        Me.grdContactAddress.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewContactAddress})
        '
        'grdViewContactAddress
        '
        Me.grdViewContactAddress.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewContactAddress.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewContactAddress.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewContactAddress.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewContactAddress.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewContactAddress.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewContactAddress.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewContactAddress.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewContactAddress.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewContactAddress.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewContactAddress.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewContactAddress.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewContactAddress.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewContactAddress.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewContactAddress.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewContactAddress.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn11, Me.GridColumn13, Me.GridColumn14})
        Me.grdViewContactAddress.GridControl = Me.grdContactAddress
        Me.grdViewContactAddress.Name = "grdViewContactAddress"
        Me.grdViewContactAddress.OptionsBehavior.Editable = False
        Me.grdViewContactAddress.OptionsView.ShowGroupPanel = False
        Me.grdViewContactAddress.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewContactAddress.OptionsView.ShowIndicator = False
        Me.grdViewContactAddress.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Address_id"
        Me.GridColumn3.FieldName = "Address_id"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.AppearanceHeader.Options.UseFont = True
        Me.GridColumn4.Caption = "Street"
        Me.GridColumn4.FieldName = "Street"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 0
        Me.GridColumn4.Width = 112
        '
        'GridColumn5
        '
        Me.GridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn5.AppearanceCell.Options.UseFont = True
        Me.GridColumn5.AppearanceHeader.Options.UseFont = True
        Me.GridColumn5.Caption = "City"
        Me.GridColumn5.FieldName = "City"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = True
        Me.GridColumn5.VisibleIndex = 1
        Me.GridColumn5.Width = 103
        '
        'GridColumn11
        '
        Me.GridColumn11.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn11.AppearanceCell.Options.UseFont = True
        Me.GridColumn11.AppearanceHeader.Options.UseFont = True
        Me.GridColumn11.Caption = "Apartment"
        Me.GridColumn11.FieldName = "Apartment"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 2
        Me.GridColumn11.Width = 93
        '
        'GridColumn13
        '
        Me.GridColumn13.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn13.AppearanceCell.Options.UseFont = True
        Me.GridColumn13.AppearanceHeader.Options.UseFont = True
        Me.GridColumn13.Caption = "Floor"
        Me.GridColumn13.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.GridColumn13.FieldName = "Floor"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 3
        Me.GridColumn13.Width = 43
        '
        'GridColumn14
        '
        Me.GridColumn14.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.GridColumn14.AppearanceCell.Options.UseFont = True
        Me.GridColumn14.AppearanceHeader.Options.UseFont = True
        Me.GridColumn14.Caption = "Remarks"
        Me.GridColumn14.FieldName = "Remarks"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 4
        Me.GridColumn14.Width = 156
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "Usergroup_id"
        '
        'RepositoryItemLookUpEdit6
        '
        Me.RepositoryItemLookUpEdit6.AutoHeight = False
        Me.RepositoryItemLookUpEdit6.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit6.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_id", "uom_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_Symbol", "Symbol")})
        Me.RepositoryItemLookUpEdit6.DisplayMember = "uom_Symbol"
        Me.RepositoryItemLookUpEdit6.Name = "RepositoryItemLookUpEdit6"
        Me.RepositoryItemLookUpEdit6.NullText = ""
        Me.RepositoryItemLookUpEdit6.ValueMember = "uom_id"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.txtContactNote)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(672, 172)
        Me.XtraTabPage3.Text = "Notes"
        '
        'txtContactNote
        '
        Me.txtContactNote.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtContactNote.Location = New System.Drawing.Point(0, 0)
        Me.txtContactNote.Name = "txtContactNote"
        Me.txtContactNote.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactNote.Properties.Appearance.Options.UseFont = True
        Me.txtContactNote.Size = New System.Drawing.Size(672, 172)
        Me.txtContactNote.TabIndex = 53
        '
        'txtContactMobile2
        '
        Me.txtContactMobile2.Location = New System.Drawing.Point(92, 148)
        Me.txtContactMobile2.Name = "txtContactMobile2"
        Me.txtContactMobile2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactMobile2.Properties.Appearance.Options.UseFont = True
        Me.txtContactMobile2.Size = New System.Drawing.Size(159, 24)
        Me.txtContactMobile2.TabIndex = 27
        '
        'LabelControl24
        '
        Me.LabelControl24.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl24.Appearance.Options.UseFont = True
        Me.LabelControl24.Location = New System.Drawing.Point(28, 115)
        Me.LabelControl24.Name = "LabelControl24"
        Me.LabelControl24.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl24.TabIndex = 26
        Me.LabelControl24.Text = "Mobile 1:"
        '
        'cboContactTitle
        '
        Me.cboContactTitle.EditValue = ""
        Me.cboContactTitle.Location = New System.Drawing.Point(9, 40)
        Me.cboContactTitle.Name = "cboContactTitle"
        Me.cboContactTitle.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboContactTitle.Properties.Appearance.Options.UseFont = True
        Me.cboContactTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.cboContactTitle.Properties.Items.AddRange(New Object() {"Mr.", "Mrs.", "Dr.", "Prof.", "Eng."})
        Me.cboContactTitle.Properties.PopupSizeable = True
        Me.cboContactTitle.Properties.Tag = ""
        Me.cboContactTitle.Size = New System.Drawing.Size(73, 24)
        Me.cboContactTitle.TabIndex = 67
        '
        'txtContactMobile1
        '
        Me.txtContactMobile1.Location = New System.Drawing.Point(92, 109)
        Me.txtContactMobile1.Name = "txtContactMobile1"
        Me.txtContactMobile1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactMobile1.Properties.Appearance.Options.UseFont = True
        Me.txtContactMobile1.Size = New System.Drawing.Size(159, 24)
        Me.txtContactMobile1.TabIndex = 25
        '
        'LabelControl32
        '
        Me.LabelControl32.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl32.Appearance.Options.UseFont = True
        Me.LabelControl32.Location = New System.Drawing.Point(233, 16)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(89, 18)
        Me.LabelControl32.TabIndex = 60
        Me.LabelControl32.Text = "Middle Name:"
        '
        'LabelControl25
        '
        Me.LabelControl25.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl25.Appearance.Options.UseFont = True
        Me.LabelControl25.Location = New System.Drawing.Point(283, 151)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl25.TabIndex = 24
        Me.LabelControl25.Text = "Phone 2:"
        '
        'txtMiddleName
        '
        Me.txtMiddleName.Location = New System.Drawing.Point(232, 40)
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMiddleName.Properties.Appearance.Options.UseFont = True
        Me.txtMiddleName.Size = New System.Drawing.Size(134, 24)
        Me.txtMiddleName.TabIndex = 59
        '
        'txtContactPhone2
        '
        Me.txtContactPhone2.Location = New System.Drawing.Point(347, 148)
        Me.txtContactPhone2.Name = "txtContactPhone2"
        Me.txtContactPhone2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPhone2.Properties.Appearance.Options.UseFont = True
        Me.txtContactPhone2.Size = New System.Drawing.Size(159, 24)
        Me.txtContactPhone2.TabIndex = 23
        '
        'LabelControl33
        '
        Me.LabelControl33.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl33.Appearance.Options.UseFont = True
        Me.LabelControl33.Location = New System.Drawing.Point(92, 16)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl33.TabIndex = 58
        Me.LabelControl33.Text = "First Name:"
        '
        'LabelControl26
        '
        Me.LabelControl26.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl26.Appearance.Options.UseFont = True
        Me.LabelControl26.Location = New System.Drawing.Point(283, 109)
        Me.LabelControl26.Name = "LabelControl26"
        Me.LabelControl26.Size = New System.Drawing.Size(58, 18)
        Me.LabelControl26.TabIndex = 22
        Me.LabelControl26.Text = "Phone 1:"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(92, 40)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFirstName.Properties.Appearance.Options.UseFont = True
        Me.txtFirstName.Size = New System.Drawing.Size(134, 24)
        Me.txtFirstName.TabIndex = 57
        '
        'txtContactPhone1
        '
        Me.txtContactPhone1.Location = New System.Drawing.Point(347, 106)
        Me.txtContactPhone1.Name = "txtContactPhone1"
        Me.txtContactPhone1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContactPhone1.Properties.Appearance.Options.UseFont = True
        Me.txtContactPhone1.Size = New System.Drawing.Size(159, 24)
        Me.txtContactPhone1.TabIndex = 21
        '
        'btnCancelContact
        '
        Me.btnCancelContact.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelContact.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelContact.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelContact.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelContact.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelContact.Appearance.Options.UseBackColor = True
        Me.btnCancelContact.Appearance.Options.UseBorderColor = True
        Me.btnCancelContact.Appearance.Options.UseFont = True
        Me.btnCancelContact.Appearance.Options.UseForeColor = True
        Me.btnCancelContact.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelContact.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelContact.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelContact.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelContact.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelContact.Location = New System.Drawing.Point(576, 502)
        Me.btnCancelContact.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelContact.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelContact.Name = "btnCancelContact"
        Me.btnCancelContact.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelContact.TabIndex = 33
        Me.btnCancelContact.Text = "Cancel"
        '
        'btnSaveContact
        '
        Me.btnSaveContact.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveContact.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveContact.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveContact.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveContact.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveContact.Appearance.Options.UseBackColor = True
        Me.btnSaveContact.Appearance.Options.UseBorderColor = True
        Me.btnSaveContact.Appearance.Options.UseFont = True
        Me.btnSaveContact.Appearance.Options.UseForeColor = True
        Me.btnSaveContact.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveContact.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveContact.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveContact.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveContact.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveContact.Location = New System.Drawing.Point(9, 502)
        Me.btnSaveContact.Name = "btnSaveContact"
        Me.btnSaveContact.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveContact.TabIndex = 32
        Me.btnSaveContact.Text = "Save"
        '
        'XtraTaxCategory
        '
        Me.XtraTaxCategory.Controls.Add(Me.NavigationFrameTaxCategory)
        Me.XtraTaxCategory.Name = "XtraTaxCategory"
        Me.XtraTaxCategory.Size = New System.Drawing.Size(708, 560)
        Me.XtraTaxCategory.Text = "Tax Category"
        '
        'NavigationFrameTaxCategory
        '
        Me.NavigationFrameTaxCategory.Appearance.BackColor = System.Drawing.Color.GhostWhite
        Me.NavigationFrameTaxCategory.Appearance.Options.UseBackColor = True
        Me.NavigationFrameTaxCategory.Controls.Add(Me.pgTaxCategoryList)
        Me.NavigationFrameTaxCategory.Controls.Add(Me.pgTaxCategoryDetail)
        Me.NavigationFrameTaxCategory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameTaxCategory.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameTaxCategory.Name = "NavigationFrameTaxCategory"
        Me.NavigationFrameTaxCategory.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgTaxCategoryList, Me.pgTaxCategoryDetail})
        Me.NavigationFrameTaxCategory.SelectedPage = Me.pgTaxCategoryList
        Me.NavigationFrameTaxCategory.Size = New System.Drawing.Size(708, 560)
        Me.NavigationFrameTaxCategory.TabIndex = 0
        Me.NavigationFrameTaxCategory.Text = "NavigationFrame1"
        Me.NavigationFrameTaxCategory.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgTaxCategoryList
        '
        Me.pgTaxCategoryList.Caption = "pgTaxCategoryList"
        Me.pgTaxCategoryList.Controls.Add(Me.btnDeleteTaxCategory)
        Me.pgTaxCategoryList.Controls.Add(Me.btnEditTaxCategory)
        Me.pgTaxCategoryList.Controls.Add(Me.btnAddTaxCategory)
        Me.pgTaxCategoryList.Controls.Add(Me.grdTaxCategory)
        Me.pgTaxCategoryList.Name = "pgTaxCategoryList"
        Me.pgTaxCategoryList.Size = New System.Drawing.Size(708, 560)
        '
        'btnDeleteTaxCategory
        '
        Me.btnDeleteTaxCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteTaxCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteTaxCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteTaxCategory.Appearance.Options.UseFont = True
        Me.btnDeleteTaxCategory.Appearance.Options.UseForeColor = True
        Me.btnDeleteTaxCategory.Appearance.Options.UseTextOptions = True
        Me.btnDeleteTaxCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteTaxCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteTaxCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteTaxCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteTaxCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteTaxCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteTaxCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteTaxCategory.Location = New System.Drawing.Point(504, 61)
        Me.btnDeleteTaxCategory.Name = "btnDeleteTaxCategory"
        Me.btnDeleteTaxCategory.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteTaxCategory.TabIndex = 18
        Me.btnDeleteTaxCategory.Text = "Delete"
        '
        'btnEditTaxCategory
        '
        Me.btnEditTaxCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditTaxCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditTaxCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditTaxCategory.Appearance.Options.UseFont = True
        Me.btnEditTaxCategory.Appearance.Options.UseForeColor = True
        Me.btnEditTaxCategory.Appearance.Options.UseTextOptions = True
        Me.btnEditTaxCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditTaxCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditTaxCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditTaxCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditTaxCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnEditTaxCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditTaxCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditTaxCategory.Location = New System.Drawing.Point(504, 32)
        Me.btnEditTaxCategory.Name = "btnEditTaxCategory"
        Me.btnEditTaxCategory.Size = New System.Drawing.Size(81, 23)
        Me.btnEditTaxCategory.TabIndex = 17
        Me.btnEditTaxCategory.Text = "Edit"
        '
        'btnAddTaxCategory
        '
        Me.btnAddTaxCategory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddTaxCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddTaxCategory.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddTaxCategory.Appearance.Options.UseFont = True
        Me.btnAddTaxCategory.Appearance.Options.UseForeColor = True
        Me.btnAddTaxCategory.Appearance.Options.UseTextOptions = True
        Me.btnAddTaxCategory.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddTaxCategory.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddTaxCategory.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddTaxCategory.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddTaxCategory.AppearancePressed.Options.UseForeColor = True
        Me.btnAddTaxCategory.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddTaxCategory.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddTaxCategory.Location = New System.Drawing.Point(504, 3)
        Me.btnAddTaxCategory.Name = "btnAddTaxCategory"
        Me.btnAddTaxCategory.Size = New System.Drawing.Size(81, 23)
        Me.btnAddTaxCategory.TabIndex = 16
        Me.btnAddTaxCategory.Text = "Add"
        '
        'grdTaxCategory
        '
        Me.grdTaxCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTaxCategory.Location = New System.Drawing.Point(2, 2)
        Me.grdTaxCategory.MainView = Me.grdViewTaxCategory
        Me.grdTaxCategory.Name = "grdTaxCategory"
        Me.grdTaxCategory.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit6, Me.RepositoryItemLookUpEdit7})
        Me.grdTaxCategory.Size = New System.Drawing.Size(496, 557)
        Me.grdTaxCategory.TabIndex = 4
        Me.grdTaxCategory.UseEmbeddedNavigator = True
        Me.grdTaxCategory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewTaxCategory})
        '
        'grdViewTaxCategory
        '
        Me.grdViewTaxCategory.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewTaxCategory.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewTaxCategory.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewTaxCategory.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewTaxCategory.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewTaxCategory.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewTaxCategory.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewTaxCategory.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewTaxCategory.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewTaxCategory.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewTaxCategory.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewTaxCategory.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewTaxCategory.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewTaxCategory.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewTaxCategory.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewTaxCategory.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn15, Me.GridColumn16, Me.GridColumn33, Me.GridColumn17, Me.GridColumn18, Me.GridColumn21, Me.GridColumn31, Me.GridColumn32})
        Me.grdViewTaxCategory.GridControl = Me.grdTaxCategory
        Me.grdViewTaxCategory.Name = "grdViewTaxCategory"
        Me.grdViewTaxCategory.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewTaxCategory.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewTaxCategory.OptionsBehavior.Editable = False
        Me.grdViewTaxCategory.OptionsBehavior.ReadOnly = True
        Me.grdViewTaxCategory.OptionsView.ShowColumnHeaders = False
        Me.grdViewTaxCategory.OptionsView.ShowGroupPanel = False
        Me.grdViewTaxCategory.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewTaxCategory.OptionsView.ShowIndicator = False
        Me.grdViewTaxCategory.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "TaxCategory_id"
        Me.GridColumn15.FieldName = "TaxCategory_id"
        Me.GridColumn15.Name = "GridColumn15"
        '
        'GridColumn16
        '
        Me.GridColumn16.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn16.AppearanceCell.Options.UseFont = True
        Me.GridColumn16.Caption = "Tax Category Name"
        Me.GridColumn16.FieldName = "TaxCategoryName"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 0
        Me.GridColumn16.Width = 83
        '
        'GridColumn33
        '
        Me.GridColumn33.Caption = "Rate"
        Me.GridColumn33.FieldName = "Rate"
        Me.GridColumn33.Name = "GridColumn33"
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Create By"
        Me.GridColumn17.FieldName = "CreateBy"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Width = 70
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Create Date"
        Me.GridColumn18.FieldName = "CreateDate"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Width = 79
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Edited By"
        Me.GridColumn21.FieldName = "EditedBy"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'GridColumn31
        '
        Me.GridColumn31.Caption = "Edited Date"
        Me.GridColumn31.FieldName = "EditedDate"
        Me.GridColumn31.Name = "GridColumn31"
        '
        'GridColumn32
        '
        Me.GridColumn32.Caption = "Deleted"
        Me.GridColumn32.FieldName = "Deleted"
        Me.GridColumn32.Name = "GridColumn32"
        '
        'RepositoryItemCheckEdit6
        '
        Me.RepositoryItemCheckEdit6.AutoHeight = False
        Me.RepositoryItemCheckEdit6.Name = "RepositoryItemCheckEdit6"
        '
        'RepositoryItemLookUpEdit7
        '
        Me.RepositoryItemLookUpEdit7.AutoHeight = False
        Me.RepositoryItemLookUpEdit7.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEdit7.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit7.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit7.Name = "RepositoryItemLookUpEdit7"
        Me.RepositoryItemLookUpEdit7.ValueMember = "Usergroup_id"
        '
        'pgTaxCategoryDetail
        '
        Me.pgTaxCategoryDetail.Caption = "pgTaxCategoryDetail"
        Me.pgTaxCategoryDetail.Controls.Add(Me.LabelControl20)
        Me.pgTaxCategoryDetail.Controls.Add(Me.btnCancelTaxCategory)
        Me.pgTaxCategoryDetail.Controls.Add(Me.btnSaveTaxCategory)
        Me.pgTaxCategoryDetail.Controls.Add(Me.LabelControl19)
        Me.pgTaxCategoryDetail.Controls.Add(Me.txtTaxCategoryName)
    End Sub

End Class
