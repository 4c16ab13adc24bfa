Partial Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim formatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim formatConditionRuleValue3 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        formatRule1.ApplyToRow = True
        formatRule1.Name = "Format0"
        formatConditionRuleValue3.Appearance.BackColor = System.Drawing.Color.LightCoral
        formatConditionRuleValue3.Appearance.FontStyleDelta = System.Drawing.FontStyle.Strikeout
        formatConditionRuleValue3.Appearance.ForeColor = System.Drawing.Color.Black
        formatConditionRuleValue3.Appearance.Options.UseBackColor = True
        formatConditionRuleValue3.Appearance.Options.UseFont = True
        formatConditionRuleValue3.Appearance.Options.UseForeColor = True
        formatConditionRuleValue3.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        formatConditionRuleValue3.Expression = "[Deleted] = True"
        formatConditionRuleValue3.PredefinedName = "Strikeout Text"
        formatRule1.Rule = formatConditionRuleValue3
        Me.grdViewPOS.FormatRules.Add(formatRule1)
        Me.grdViewPOS.GridControl = Me.grdPOS
        Me.grdViewPOS.Name = "grdViewPOS"
        Me.grdViewPOS.OptionsBehavior.Editable = False
        Me.grdViewPOS.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.grdViewPOS.OptionsView.AllowHtmlDrawHeaders = True
        Me.grdViewPOS.OptionsView.RowAutoHeight = True
        Me.grdViewPOS.OptionsView.ShowColumnHeaders = False
        Me.grdViewPOS.OptionsView.ShowGroupPanel = False
        Me.grdViewPOS.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewPOS.OptionsView.ShowIndicator = False
        Me.grdViewPOS.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colqty
        '
        Me.colqty.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colqty.AppearanceCell.Options.UseFont = True
        Me.colqty.AppearanceCell.Options.UseTextOptions = True
        Me.colqty.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.colqty.DisplayFormat.FormatString = "n2"
        Me.colqty.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colqty.FieldName = "qty"
        Me.colqty.MinWidth = 25
        Me.colqty.Name = "colqty"
        Me.colqty.Visible = True
        Me.colqty.VisibleIndex = 0
        Me.colqty.Width = 48
        '
        'ColUOM
        '
        Me.ColUOM.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.ColUOM.AppearanceCell.Options.UseFont = True
        Me.ColUOM.Caption = "UOM"
        Me.ColUOM.ColumnEdit = Me.RepositoryItemLookUpEditUOM
        Me.ColUOM.FieldName = "uom_id"
        Me.ColUOM.Name = "ColUOM"
        Me.ColUOM.Visible = True
        Me.ColUOM.VisibleIndex = 1
        Me.ColUOM.Width = 33
        '
        'RepositoryItemLookUpEditUOM
        '
        Me.RepositoryItemLookUpEditUOM.AutoHeight = False
        Me.RepositoryItemLookUpEditUOM.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEditUOM.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_id", "uom_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("uom_Symbol", "UOM")})
        Me.RepositoryItemLookUpEditUOM.DisplayMember = "uom_Symbol"
        Me.RepositoryItemLookUpEditUOM.Name = "RepositoryItemLookUpEditUOM"
        Me.RepositoryItemLookUpEditUOM.ValueMember = "uom_id"
        '
        'colPrice1
        '
        Me.colPrice1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colPrice1.AppearanceCell.Options.UseFont = True
        Me.colPrice1.AppearanceCell.Options.UseTextOptions = True
        Me.colPrice1.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.colPrice1.DisplayFormat.FormatString = "n2"
        Me.colPrice1.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPrice1.FieldName = "Price"
        Me.colPrice1.Name = "colPrice1"
        Me.colPrice1.Visible = True
        Me.colPrice1.VisibleIndex = 3
        Me.colPrice1.Width = 64
        '
        'collineTotal
        '
        Me.collineTotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.collineTotal.AppearanceCell.Options.UseFont = True
        Me.collineTotal.AppearanceCell.Options.UseTextOptions = True
        Me.collineTotal.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.collineTotal.DisplayFormat.FormatString = "n2"
        Me.collineTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.collineTotal.FieldName = "lineTotal"
        Me.collineTotal.Name = "collineTotal"
        Me.collineTotal.Visible = True
        Me.collineTotal.VisibleIndex = 4
        Me.collineTotal.Width = 111
        '
        'colInvDetail_id
        '
        Me.colInvDetail_id.FieldName = "InvDetail_id"
        Me.colInvDetail_id.Name = "colInvDetail_id"
        '
        'colInv_id
        '
        Me.colInv_id.FieldName = "Inv_id"
        Me.colInv_id.Name = "colInv_id"
        '
        'colStock_id
        '
        Me.colStock_id.FieldName = "Stock_id"
        Me.colStock_id.Name = "colStock_id"
        '
        'colStockDetail_id
        '
        Me.colStockDetail_id.FieldName = "StockDetail_id"
        Me.colStockDetail_id.Name = "colStockDetail_id"
        '
        'coluom_id
        '
        Me.coluom_id.FieldName = "uom_id"
        Me.coluom_id.Name = "coluom_id"
        '
        'colIsFree
        '
        Me.colIsFree.FieldName = "IsFree"
        Me.colIsFree.Name = "colIsFree"
        '
        'colDisc
        '
        Me.colDisc.FieldName = "Disc"
        Me.colDisc.Name = "colDisc"
        '
        'colDiscPercent
        '
        Me.colDiscPercent.FieldName = "DiscPercent"
        Me.colDiscPercent.Name = "colDiscPercent"
        '
        'colVAT
        '
        Me.colVAT.FieldName = "VAT"
        Me.colVAT.Name = "colVAT"
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        '
        'colInvDetailOrder
        '
        Me.colInvDetailOrder.FieldName = "InvDetailOrder"
        Me.colInvDetailOrder.Name = "colInvDetailOrder"
        '
        'colNote
        '
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        '
        'colCreatedBy
        '
        Me.colCreatedBy.FieldName = "CreatedBy"
        Me.colCreatedBy.Name = "colCreatedBy"
        '
        'colCreatedDate
        '
        Me.colCreatedDate.FieldName = "CreatedDate"
        Me.colCreatedDate.Name = "colCreatedDate"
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
        'colInvBarcode
        '
        Me.colInvBarcode.Caption = "Barcode"
        Me.colInvBarcode.FieldName = "Barcode"
        Me.colInvBarcode.Name = "colInvBarcode"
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
        'grpReturnAmount
        '
        Me.grpReturnAmount.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.grpReturnAmount.Appearance.BorderColor = System.Drawing.Color.White
        Me.grpReturnAmount.Appearance.Options.UseBackColor = True
        Me.grpReturnAmount.Appearance.Options.UseBorderColor = True
        Me.grpReturnAmount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpReturnAmount.Controls.Add(Me.lblReturnSecond)
        Me.grpReturnAmount.Controls.Add(Me.lblReturnFirst)
        Me.grpReturnAmount.Controls.Add(Me.spnReturnAmountfb)
        Me.grpReturnAmount.Controls.Add(Me.spnReturnAmountsb)
        Me.grpReturnAmount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpReturnAmount.Location = New System.Drawing.Point(0, 40)
        Me.grpReturnAmount.Name = "grpReturnAmount"
        Me.grpReturnAmount.Size = New System.Drawing.Size(460, 358)
        Me.grpReturnAmount.TabIndex = 55
        Me.grpReturnAmount.Text = "GroupControl5"
        '
        'lblReturnSecond
        '
        Me.lblReturnSecond.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblReturnSecond.Appearance.Font = New System.Drawing.Font("Tahoma", 39.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReturnSecond.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblReturnSecond.Appearance.Options.UseFont = True
        Me.lblReturnSecond.Appearance.Options.UseForeColor = True
        Me.lblReturnSecond.Appearance.Options.UseTextOptions = True
        Me.lblReturnSecond.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblReturnSecond.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblReturnSecond.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblReturnSecond.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblReturnSecond.Location = New System.Drawing.Point(338, 207)
        Me.lblReturnSecond.Name = "lblReturnSecond"
        Me.lblReturnSecond.Size = New System.Drawing.Size(115, 67)
        Me.lblReturnSecond.TabIndex = 56
        Me.lblReturnSecond.Tag = "2"
        Me.lblReturnSecond.Text = "USD"
        '
        'lblReturnFirst
        '
        Me.lblReturnFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblReturnFirst.Appearance.Font = New System.Drawing.Font("Tahoma", 39.75!, System.Drawing.FontStyle.Bold)
        Me.lblReturnFirst.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblReturnFirst.Appearance.Options.UseFont = True
        Me.lblReturnFirst.Appearance.Options.UseForeColor = True
        Me.lblReturnFirst.Appearance.Options.UseTextOptions = True
        Me.lblReturnFirst.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblReturnFirst.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblReturnFirst.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblReturnFirst.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblReturnFirst.Location = New System.Drawing.Point(338, 48)
        Me.lblReturnFirst.Name = "lblReturnFirst"
        Me.lblReturnFirst.Size = New System.Drawing.Size(115, 67)
        Me.lblReturnFirst.TabIndex = 55
        Me.lblReturnFirst.Text = "LL"
        '
        'spnReturnAmountfb
        '
        Me.spnReturnAmountfb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnReturnAmountfb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnReturnAmountfb.Location = New System.Drawing.Point(18, 45)
        Me.spnReturnAmountfb.Name = "spnReturnAmountfb"
        Me.spnReturnAmountfb.Properties.AllowFocused = False
        Me.spnReturnAmountfb.Properties.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.spnReturnAmountfb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnReturnAmountfb.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.spnReturnAmountfb.Properties.Appearance.Options.UseBackColor = True
        Me.spnReturnAmountfb.Properties.Appearance.Options.UseFont = True
        Me.spnReturnAmountfb.Properties.Appearance.Options.UseForeColor = True
        Me.spnReturnAmountfb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnReturnAmountfb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnReturnAmountfb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnAmountfb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnAmountfb.Properties.ReadOnly = True
        Me.spnReturnAmountfb.Size = New System.Drawing.Size(314, 68)
        Me.spnReturnAmountfb.TabIndex = 49
        Me.spnReturnAmountfb.TabStop = False
        '
        'spnReturnAmountsb
        '
        Me.spnReturnAmountsb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnReturnAmountsb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnReturnAmountsb.Location = New System.Drawing.Point(18, 207)
        Me.spnReturnAmountsb.Name = "spnReturnAmountsb"
        Me.spnReturnAmountsb.Properties.AllowFocused = False
        Me.spnReturnAmountsb.Properties.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.spnReturnAmountsb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 39.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnReturnAmountsb.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.spnReturnAmountsb.Properties.Appearance.Options.UseBackColor = True
        Me.spnReturnAmountsb.Properties.Appearance.Options.UseFont = True
        Me.spnReturnAmountsb.Properties.Appearance.Options.UseForeColor = True
        Me.spnReturnAmountsb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnReturnAmountsb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnReturnAmountsb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnAmountsb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnAmountsb.Properties.ReadOnly = True
        Me.spnReturnAmountsb.Size = New System.Drawing.Size(314, 68)
        Me.spnReturnAmountsb.TabIndex = 54
        Me.spnReturnAmountsb.TabStop = False
        '
        'grpBarcode
        '
        Me.grpBarcode.Appearance.BackColor = System.Drawing.Color.White
        Me.grpBarcode.Appearance.BackColor2 = System.Drawing.Color.White
        Me.grpBarcode.Appearance.BorderColor = System.Drawing.Color.White
        Me.grpBarcode.Appearance.Options.UseBackColor = True
        Me.grpBarcode.Appearance.Options.UseBorderColor = True
        Me.grpBarcode.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpBarcode.Controls.Add(Me.txtBarcode)
        Me.grpBarcode.Dock = System.Windows.Forms.DockStyle.Top
        Me.grpBarcode.Location = New System.Drawing.Point(0, 0)
        Me.grpBarcode.Name = "grpBarcode"
        Me.grpBarcode.Size = New System.Drawing.Size(460, 40)
        Me.grpBarcode.TabIndex = 25
        Me.grpBarcode.Text = "GroupControl2"
        '
        'txtBarcode
        '
        Me.txtBarcode.AllowHtmlTextInToolTip = DevExpress.Utils.DefaultBoolean.[False]
        Me.txtBarcode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtBarcode.EditValue = ""
        Me.txtBarcode.Location = New System.Drawing.Point(3, 3)
        Me.txtBarcode.Margin = New System.Windows.Forms.Padding(0)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.txtBarcode.Properties.Appearance.BackColor2 = System.Drawing.Color.White
        Me.txtBarcode.Properties.Appearance.BorderColor = System.Drawing.Color.Black
        Me.txtBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBarcode.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.txtBarcode.Properties.Appearance.Options.UseBackColor = True
        Me.txtBarcode.Properties.Appearance.Options.UseBorderColor = True
        Me.txtBarcode.Properties.Appearance.Options.UseFont = True
        Me.txtBarcode.Properties.Appearance.Options.UseForeColor = True
        Me.txtBarcode.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBarcode.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtBarcode.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.txtBarcode.Properties.AutoHeight = False
        Me.txtBarcode.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.txtBarcode.Size = New System.Drawing.Size(454, 34)
        Me.txtBarcode.TabIndex = 14
        '
        'grpInvoiceRemark
        '
        Me.grpInvoiceRemark.Appearance.BackColor = System.Drawing.Color.RoyalBlue
        Me.grpInvoiceRemark.Appearance.Options.UseBackColor = True
        Me.grpInvoiceRemark.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpInvoiceRemark.Controls.Add(Me.btnHide)
        Me.grpInvoiceRemark.Controls.Add(Me.txtInvoiceRemark)
        Me.grpInvoiceRemark.Location = New System.Drawing.Point(42, 63)
        Me.grpInvoiceRemark.Name = "grpInvoiceRemark"
        Me.grpInvoiceRemark.Size = New System.Drawing.Size(340, 122)
        Me.grpInvoiceRemark.TabIndex = 19
        Me.grpInvoiceRemark.Text = "GroupControl2"
        '
        'btnHide
        '
        Me.btnHide.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnHide.Appearance.Options.UseFont = True
        Me.btnHide.Location = New System.Drawing.Point(118, 91)
        Me.btnHide.LookAndFeel.SkinName = "McSkin"
        Me.btnHide.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(97, 28)
        Me.btnHide.TabIndex = 1
        Me.btnHide.Text = "Hide"
        '
        'txtInvoiceRemark
        '
        Me.txtInvoiceRemark.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtInvoiceRemark.EditValue = ""
        Me.txtInvoiceRemark.Location = New System.Drawing.Point(0, 0)
        Me.txtInvoiceRemark.Name = "txtInvoiceRemark"
        Me.txtInvoiceRemark.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txtInvoiceRemark.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceRemark.Properties.Appearance.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInvoiceRemark.Properties.Appearance.Options.UseBackColor = True
        Me.txtInvoiceRemark.Properties.Appearance.Options.UseFont = True
        Me.txtInvoiceRemark.Properties.Appearance.Options.UseForeColor = True
        Me.txtInvoiceRemark.Size = New System.Drawing.Size(340, 89)
        Me.txtInvoiceRemark.TabIndex = 0
        '
        'btnVisa
        '
        Me.btnVisa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVisa.Appearance.BackColor = System.Drawing.Color.Blue
        Me.btnVisa.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnVisa.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVisa.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnVisa.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnVisa.Appearance.Options.UseBackColor = True
        Me.btnVisa.Appearance.Options.UseBorderColor = True
        Me.btnVisa.Appearance.Options.UseFont = True
        Me.btnVisa.Appearance.Options.UseForeColor = True
        Me.btnVisa.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnVisa.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnVisa.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnVisa.AppearanceHovered.Options.UseBackColor = True
        Me.btnVisa.AppearanceHovered.Options.UseBorderColor = True
        Me.btnVisa.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnVisa.Location = New System.Drawing.Point(311, 596)
        Me.btnVisa.Name = "btnVisa"
        Me.btnVisa.Size = New System.Drawing.Size(152, 67)
        Me.btnVisa.TabIndex = 3
        Me.btnVisa.Text = "Visa(F2)"
        '
        'btnCash
        '
        Me.btnCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCash.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnCash.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnCash.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnCash.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCash.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCash.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCash.Appearance.Options.UseBackColor = True
        Me.btnCash.Appearance.Options.UseBorderColor = True
        Me.btnCash.Appearance.Options.UseFont = True
        Me.btnCash.Appearance.Options.UseForeColor = True
        Me.btnCash.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCash.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCash.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnCash.AppearanceHovered.Options.UseBackColor = True
        Me.btnCash.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCash.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnCash.Location = New System.Drawing.Point(140, 596)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(165, 67)
        Me.btnCash.TabIndex = 2
        Me.btnCash.Text = "Cash(F1)"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClose.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnClose.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnClose.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.AppearanceHovered.Options.UseBorderColor = True
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnClose.Location = New System.Drawing.Point(3, 596)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(131, 67)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblHeader.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.lblHeader.Appearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseBackColor = True
        Me.lblHeader.Appearance.Options.UseBorderColor = True
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Appearance.Options.UseTextOptions = True
        Me.lblHeader.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHeader.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblHeader.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHeader.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.HotFlat
        Me.lblHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeader.Location = New System.Drawing.Point(0, 0)
        Me.lblHeader.Margin = New System.Windows.Forms.Padding(0)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(469, 30)
        Me.lblHeader.TabIndex = 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.grdItems)
        Me.GroupControl1.Controls.Add(Me.grdCategory)
        Me.GroupControl1.Controls.Add(Me.PanelQty)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(577, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(475, 666)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'grdItems
        '
        Me.grdItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdItems.Location = New System.Drawing.Point(202, 0)
        Me.grdItems.MainView = Me.grdViewItems
        Me.grdItems.Name = "grdItems"
        Me.grdItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemButtonEdit2, Me.RepositoryItemMemoEdit3})
        Me.grdItems.Size = New System.Drawing.Size(273, 666)
        Me.grdItems.TabIndex = 2
        Me.grdItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewItems})
        '
        'grdViewItems
        '
        Me.grdViewItems.Appearance.Card.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.Card.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.CardCaption.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.CardCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.FieldCaption.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.FieldCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.FieldEditingValue.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.FieldEditingValue.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.FieldValue.BorderColor = System.Drawing.Color.Transparent
        Me.grdViewItems.Appearance.FieldValue.Options.UseBorderColor = True
        Me.grdViewItems.Appearance.FieldValue.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.FieldValue.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.FocusedCardCaption.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.FocusedCardCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.HideSelectionCardCaption.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.HideSelectionCardCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.SelectedCardCaption.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.SelectedCardCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.Appearance.SelectionFrame.Options.UseTextOptions = True
        Me.grdViewItems.Appearance.SelectionFrame.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.AppearancePrint.Card.Options.UseTextOptions = True
        Me.grdViewItems.AppearancePrint.Card.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.AppearancePrint.CardCaption.Options.UseTextOptions = True
        Me.grdViewItems.AppearancePrint.CardCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.AppearancePrint.FieldCaption.Options.UseTextOptions = True
        Me.grdViewItems.AppearancePrint.FieldCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.AppearancePrint.FieldValue.Options.UseTextOptions = True
        Me.grdViewItems.AppearancePrint.FieldValue.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.AppearancePrint.FilterPanel.Options.UseTextOptions = True
        Me.grdViewItems.AppearancePrint.FilterPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.grdViewItems.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.grdViewItems.CardHorzInterval = 0
        Me.grdViewItems.CardMinSize = New System.Drawing.Size(127, 72)
        Me.grdViewItems.CardVertInterval = 0
        Me.grdViewItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colItemName, Me.colScreenMenuCategoryId, Me.colScreenMenuItemId, Me.colMenuItemId, Me.colPrice, Me.colSortOrderItem, Me.colBarcode})
        Me.grdViewItems.GridControl = Me.grdItems
        Me.grdViewItems.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colstkbar_id1, Me.layoutViewField_colScreenMenuCategoryId, Me.layoutViewField_colShortcutID1, Me.layoutViewField_LayoutViewColumn1_2, Me.layoutViewField_LayoutViewColumn1_3})
        Me.grdViewItems.Name = "grdViewItems"
        Me.grdViewItems.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewItems.OptionsBehavior.AllowExpandCollapse = False
        Me.grdViewItems.OptionsBehavior.AllowRuntimeCustomization = False
        Me.grdViewItems.OptionsBehavior.AutoSelectAllInEditor = False
        Me.grdViewItems.OptionsBehavior.Editable = False
        Me.grdViewItems.OptionsCarouselMode.StretchCardToViewHeight = True
        Me.grdViewItems.OptionsCarouselMode.StretchCardToViewWidth = True
        Me.grdViewItems.OptionsCustomization.AllowFilter = False
        Me.grdViewItems.OptionsCustomization.AllowSort = False
        Me.grdViewItems.OptionsCustomization.ShowGroupCardCaptions = False
        Me.grdViewItems.OptionsCustomization.ShowGroupCardIndents = False
        Me.grdViewItems.OptionsCustomization.ShowGroupCards = False
        Me.grdViewItems.OptionsCustomization.ShowGroupFields = False
        Me.grdViewItems.OptionsCustomization.ShowGroupHiddenItems = False
        Me.grdViewItems.OptionsCustomization.ShowGroupLayout = False
        Me.grdViewItems.OptionsCustomization.ShowGroupLayoutTreeView = False
        Me.grdViewItems.OptionsCustomization.ShowGroupView = False
        Me.grdViewItems.OptionsCustomization.ShowResetShrinkButtons = False
        Me.grdViewItems.OptionsCustomization.ShowSaveLoadLayoutButtons = False
        Me.grdViewItems.OptionsFilter.AllowColumnMRUFilterList = False
        Me.grdViewItems.OptionsFilter.AllowFilterEditor = False
        Me.grdViewItems.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.grdViewItems.OptionsFilter.AllowMRUFilterList = False
        Me.grdViewItems.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.grdViewItems.OptionsFind.AllowFindPanel = False
        Me.grdViewItems.OptionsHeaderPanel.EnableCarouselModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnableColumnModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnableCustomizeButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnableMultiColumnModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnableMultiRowModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnablePanButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnableRowModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.EnableSingleModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowCarouselModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowColumnModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowCustomizeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowMultiColumnModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowMultiRowModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowPanButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowRowModeButton = False
        Me.grdViewItems.OptionsHeaderPanel.ShowSingleModeButton = False
        Me.grdViewItems.OptionsItemText.TextToControlDistance = 0
        Me.grdViewItems.OptionsMultiRecordMode.MaxCardColumns = 3
        Me.grdViewItems.OptionsMultiRecordMode.MaxCardRows = 100
        Me.grdViewItems.OptionsMultiRecordMode.MultiColumnScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Horizontal
        Me.grdViewItems.OptionsMultiRecordMode.MultiRowScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Horizontal
        Me.grdViewItems.OptionsMultiRecordMode.StretchCardToViewHeight = True
        Me.grdViewItems.OptionsMultiRecordMode.StretchCardToViewWidth = True
        Me.grdViewItems.OptionsPrint.PrintCardCaption = False
        Me.grdViewItems.OptionsView.AllowHotTrackFields = False
        Me.grdViewItems.OptionsView.ContentAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.grdViewItems.OptionsView.PartialCardsSimpleScrolling = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewItems.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.grdViewItems.OptionsView.ShowCardCaption = False
        Me.grdViewItems.OptionsView.ShowCardExpandButton = False
        Me.grdViewItems.OptionsView.ShowCardLines = False
        Me.grdViewItems.OptionsView.ShowFieldHints = False
        Me.grdViewItems.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdViewItems.OptionsView.ShowHeaderPanel = False
        Me.grdViewItems.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.grdViewItems.PaintStyleName = "Office2003"
        Me.grdViewItems.TemplateCard = Me.LayoutViewCard2
        '
        'colItemName
        '
        Me.colItemName.AppearanceCell.BorderColor = System.Drawing.Color.Transparent
        Me.colItemName.AppearanceCell.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.colItemName.AppearanceCell.Options.UseBorderColor = True
        Me.colItemName.AppearanceCell.Options.UseFont = True
        Me.colItemName.AppearanceCell.Options.UseTextOptions = True
        Me.colItemName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colItemName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colItemName.AppearanceHeader.BorderColor = System.Drawing.Color.White
        Me.colItemName.AppearanceHeader.Options.UseBorderColor = True
        Me.colItemName.AppearanceHeader.Options.UseTextOptions = True
        Me.colItemName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colItemName.AppearanceHeader.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colItemName.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colItemName.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colItemName.FieldName = "Name"
        Me.colItemName.LayoutViewField = Me.layoutViewField_colstkbar_name1
        Me.colItemName.Name = "colItemName"
        Me.colItemName.OptionsColumn.AllowEdit = False
        Me.colItemName.OptionsColumn.AllowShowHide = False
        Me.colItemName.OptionsColumn.AllowSize = False
        Me.colItemName.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'layoutViewField_colstkbar_name1
        '
        Me.layoutViewField_colstkbar_name1.AppearanceItemCaption.Options.UseTextOptions = True
        Me.layoutViewField_colstkbar_name1.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.layoutViewField_colstkbar_name1.AppearanceItemCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.layoutViewField_colstkbar_name1.EditorPreferredWidth = 123
        Me.layoutViewField_colstkbar_name1.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.layoutViewField_colstkbar_name1.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.layoutViewField_colstkbar_name1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colstkbar_name1.MaxSize = New System.Drawing.Size(123, 48)
        Me.layoutViewField_colstkbar_name1.MinSize = New System.Drawing.Size(123, 48)
        Me.layoutViewField_colstkbar_name1.Name = "layoutViewField_colstkbar_name1"
        Me.layoutViewField_colstkbar_name1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_colstkbar_name1.Size = New System.Drawing.Size(123, 48)
        Me.layoutViewField_colstkbar_name1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_colstkbar_name1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layoutViewField_colstkbar_name1.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_colstkbar_name1.TextToControlDistance = 0
        Me.layoutViewField_colstkbar_name1.TextVisible = False
        '
        'colScreenMenuCategoryId
        '
        Me.colScreenMenuCategoryId.FieldName = "ScreenMenuCategoryId"
        Me.colScreenMenuCategoryId.LayoutViewField = Me.layoutViewField_colScreenMenuCategoryId
        Me.colScreenMenuCategoryId.Name = "colScreenMenuCategoryId"
        Me.colScreenMenuCategoryId.OptionsColumn.ShowInCustomizationForm = False
        '
        'layoutViewField_colScreenMenuCategoryId
        '
        Me.layoutViewField_colScreenMenuCategoryId.EditorPreferredWidth = 10
        Me.layoutViewField_colScreenMenuCategoryId.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colScreenMenuCategoryId.Name = "layoutViewField_colScreenMenuCategoryId"
        Me.layoutViewField_colScreenMenuCategoryId.Size = New System.Drawing.Size(123, 68)
        Me.layoutViewField_colScreenMenuCategoryId.TextSize = New System.Drawing.Size(66, 20)
        '
        'colScreenMenuItemId
        '
        Me.colScreenMenuItemId.Caption = "ScreenMenuItemId"
        Me.colScreenMenuItemId.FieldName = "ScreenMenuItemId"
        Me.colScreenMenuItemId.LayoutViewField = Me.layoutViewField_colstkbar_id1
        Me.colScreenMenuItemId.Name = "colScreenMenuItemId"
        '
        'layoutViewField_colstkbar_id1
        '
        Me.layoutViewField_colstkbar_id1.EditorPreferredWidth = 10
        Me.layoutViewField_colstkbar_id1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colstkbar_id1.Name = "layoutViewField_colstkbar_id1"
        Me.layoutViewField_colstkbar_id1.Size = New System.Drawing.Size(123, 68)
        Me.layoutViewField_colstkbar_id1.TextSize = New System.Drawing.Size(46, 20)
        '
        'colMenuItemId
        '
        Me.colMenuItemId.FieldName = "StockDetail_id"
        Me.colMenuItemId.LayoutViewField = Me.layoutViewField_colShortcutID1
        Me.colMenuItemId.Name = "colMenuItemId"
        '
        'layoutViewField_colShortcutID1
        '
        Me.layoutViewField_colShortcutID1.EditorPreferredWidth = 10
        Me.layoutViewField_colShortcutID1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colShortcutID1.Name = "layoutViewField_colShortcutID1"
        Me.layoutViewField_colShortcutID1.Size = New System.Drawing.Size(123, 68)
        Me.layoutViewField_colShortcutID1.TextSize = New System.Drawing.Size(66, 20)
        '
        'colPrice
        '
        Me.colPrice.AppearanceCell.BorderColor = System.Drawing.Color.Transparent
        Me.colPrice.AppearanceCell.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold)
        Me.colPrice.AppearanceCell.ForeColor = System.Drawing.Color.Red
        Me.colPrice.AppearanceCell.Options.UseBorderColor = True
        Me.colPrice.AppearanceCell.Options.UseFont = True
        Me.colPrice.AppearanceCell.Options.UseForeColor = True

    End Sub


End Class
