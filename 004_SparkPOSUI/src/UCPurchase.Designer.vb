Partial Class UCPurchase
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim EditorButtonImageOptions2 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject5 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject6 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject7 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject8 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPurchase))
        Me.colDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvDetail_Desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.gpActions = New DevExpress.XtraEditors.GroupControl()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNote = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutViewCard3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.gpPOS = New DevExpress.XtraEditors.GroupControl()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControlTotals = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalTAX = New DevExpress.XtraEditors.LabelControl()
        Me.lblRoundValue = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalFirstBase = New DevExpress.XtraEditors.LabelControl()
        Me.lblSubTotalSecondBaseTitle = New DevExpress.XtraEditors.LabelControl()
        Me.lblSubTotalFirstBase = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalItems = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblSubTotalSecondBase = New DevExpress.XtraEditors.LabelControl()
        Me.lblRound = New DevExpress.XtraEditors.LabelControl()
        Me.lblSubTotalFirstBaseTitle = New DevExpress.XtraEditors.LabelControl()
        Me.btnMinusQty = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPlusQty = New DevExpress.XtraEditors.SimpleButton()
        Me.GridSplitContainer1 = New DevExpress.XtraGrid.GridSplitContainer()
        Me.grdPOS = New DevExpress.XtraGrid.GridControl()
        Me.grdViewPOS = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colqty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ColUOM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditUOM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.collineTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvDetail_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInv_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStockDetail_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coluom_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsFree = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDisc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscPercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVAT = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvDetailOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreatedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEditGroup = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.grpBarcode = New DevExpress.XtraEditors.GroupControl()
        Me.txtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.grpInvoiceRemark = New DevExpress.XtraEditors.GroupControl()
        Me.btnHide = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInvoiceRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.btnCash = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.grdItems = New DevExpress.XtraGrid.GridControl()
        Me.grdViewItems = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.colItemName = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.layoutViewField_colstkbar_name1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colScreenMenuCategoryId = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colScreenMenuCategoryId = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colScreenMenuItemId = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colstkbar_id1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMenuItemId = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colShortcutID1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colPrice = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1_1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colSortOrderItem = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1_2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1_3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemButtonEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.grdCategory = New DevExpress.XtraGrid.GridControl()
        Me.grdViewCategory = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.colSortOrder = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField4 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colColumnCount = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField5 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colName = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField6 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMenuItemButtonHeight = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField7 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMenuItemButtonColor = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField8 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMenuItemFontSize = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField9 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colId = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn5 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colPageCount = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn11 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMainButtonHeight = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn12 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMainButtonColor = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colMainFontSize = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_LayoutViewColumn2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.PanelQty = New DevExpress.XtraEditors.PanelControl()
        Me.btnSetCot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSetQty = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteQty = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearQty = New DevExpress.XtraEditors.SimpleButton()
        Me.txtQty = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancelQty = New DevExpress.XtraEditors.SimpleButton()
        Me.btn0 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPoint = New DevExpress.XtraEditors.SimpleButton()
        Me.btn9 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn8 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn7 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn6 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btn1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LookUpSupplier = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpActions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpActions.SuspendLayout()
        CType(Me.LayoutViewCard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpPOS.SuspendLayout()
        CType(Me.GroupControlTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlTotals.SuspendLayout()
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridSplitContainer1.SuspendLayout()
        CType(Me.grdPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewPOS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpBarcode.SuspendLayout()
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpInvoiceRemark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInvoiceRemark.SuspendLayout()
        CType(Me.txtInvoiceRemark.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colstkbar_name1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colScreenMenuCategoryId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colstkbar_id1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colShortcutID1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_LayoutViewColumn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelQty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelQty.SuspendLayout()
        CType(Me.txtQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colDeleted
        '
        Me.colDeleted.FieldName = "Deleted"
        Me.colDeleted.Name = "colDeleted"
        '
        'colInvDetail_Desc
        '
        Me.colInvDetail_Desc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colInvDetail_Desc.AppearanceCell.Options.UseFont = True
        Me.colInvDetail_Desc.AppearanceCell.Options.UseTextOptions = True
        Me.colInvDetail_Desc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colInvDetail_Desc.Caption = "Desc"
        Me.colInvDetail_Desc.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colInvDetail_Desc.FieldName = "InvDetail_Desc"
        Me.colInvDetail_Desc.Name = "colInvDetail_Desc"
        Me.colInvDetail_Desc.OptionsColumn.AllowEdit = False
        Me.colInvDetail_Desc.OptionsColumn.ReadOnly = True
        Me.colInvDetail_Desc.Visible = True
        Me.colInvDetail_Desc.VisibleIndex = 2
        Me.colInvDetail_Desc.Width = 204
        '
        'RepositoryItemMemoEdit1
        '
        Me.RepositoryItemMemoEdit1.Name = "RepositoryItemMemoEdit1"
        '
        'gpActions
        '
        Me.gpActions.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.gpActions.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.gpActions.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.gpActions.Appearance.Options.UseBackColor = True
        Me.gpActions.Appearance.Options.UseBorderColor = True
        Me.gpActions.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gpActions.Controls.Add(Me.btnDelete)
        Me.gpActions.Controls.Add(Me.btnNote)
        Me.gpActions.Dock = System.Windows.Forms.DockStyle.Left
        Me.gpActions.Location = New System.Drawing.Point(0, 0)
        Me.gpActions.Name = "gpActions"
        Me.gpActions.ShowCaption = False
        Me.gpActions.Size = New System.Drawing.Size(108, 539)
        Me.gpActions.TabIndex = 0
        Me.gpActions.Text = "GroupControl1"
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDelete.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnDelete.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseBorderColor = True
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnDelete.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnDelete.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnDelete.AppearanceHovered.Options.UseBackColor = True
        Me.btnDelete.AppearanceHovered.Options.UseBorderColor = True
        Me.btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnDelete.Location = New System.Drawing.Point(4, 21)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(101, 81)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F4)"
        '
        'btnNote
        '
        Me.btnNote.Appearance.BackColor = System.Drawing.Color.White
        Me.btnNote.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnNote.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnNote.Appearance.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnNote.Appearance.Options.UseBackColor = True
        Me.btnNote.Appearance.Options.UseBorderColor = True
        Me.btnNote.Appearance.Options.UseFont = True
        Me.btnNote.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnNote.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnNote.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnNote.AppearanceHovered.Options.UseBackColor = True
        Me.btnNote.AppearanceHovered.Options.UseBorderColor = True
        Me.btnNote.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnNote.Location = New System.Drawing.Point(4, 108)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(101, 81)
        Me.btnNote.TabIndex = 1
        Me.btnNote.Text = "Note (F5)"
        '
        'LayoutViewCard3
        '
        Me.LayoutViewCard3.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutViewCard3.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard3.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard3.OptionsItemText.TextToControlDistance = 2
        Me.LayoutViewCard3.Padding = New DevExpress.XtraLayout.Utils.Padding(2, 2, 2, 2)
        Me.LayoutViewCard3.Text = "TemplateCard"
        Me.LayoutViewCard3.TextLocation = DevExpress.Utils.Locations.[Default]
        '
        'gpPOS
        '
        Me.gpPOS.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.gpPOS.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.gpPOS.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.gpPOS.Appearance.Options.UseBackColor = True
        Me.gpPOS.Appearance.Options.UseBorderColor = True
        Me.gpPOS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.gpPOS.Controls.Add(Me.LabelControl1)
        Me.gpPOS.Controls.Add(Me.LookUpSupplier)
        Me.gpPOS.Controls.Add(Me.lblHeader)
        Me.gpPOS.Controls.Add(Me.GroupControlTotals)
        Me.gpPOS.Controls.Add(Me.btnMinusQty)
        Me.gpPOS.Controls.Add(Me.btnPlusQty)
        Me.gpPOS.Controls.Add(Me.GridSplitContainer1)
        Me.gpPOS.Controls.Add(Me.btnCash)
        Me.gpPOS.Controls.Add(Me.btnClose)
        Me.gpPOS.Dock = System.Windows.Forms.DockStyle.Left
        Me.gpPOS.Location = New System.Drawing.Point(108, 0)
        Me.gpPOS.Name = "gpPOS"
        Me.gpPOS.ShowCaption = False
        Me.gpPOS.Size = New System.Drawing.Size(469, 539)
        Me.gpPOS.TabIndex = 1
        Me.gpPOS.Text = "GroupControl2"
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
        Me.lblHeader.TabIndex = 29
        '
        'GroupControlTotals
        '
        Me.GroupControlTotals.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupControlTotals.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControlTotals.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControlTotals.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControlTotals.Appearance.Options.UseBackColor = True
        Me.GroupControlTotals.Appearance.Options.UseBorderColor = True
        Me.GroupControlTotals.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControlTotals.Controls.Add(Me.LabelControl4)
        Me.GroupControlTotals.Controls.Add(Me.lblTotalTAX)
        Me.GroupControlTotals.Controls.Add(Me.lblRoundValue)
        Me.GroupControlTotals.Controls.Add(Me.lblTotalFirstBase)
        Me.GroupControlTotals.Controls.Add(Me.lblSubTotalSecondBaseTitle)
        Me.GroupControlTotals.Controls.Add(Me.lblSubTotalFirstBase)
        Me.GroupControlTotals.Controls.Add(Me.LabelControl6)
        Me.GroupControlTotals.Controls.Add(Me.lblTotalItems)
        Me.GroupControlTotals.Controls.Add(Me.LabelControl8)
        Me.GroupControlTotals.Controls.Add(Me.lblSubTotalSecondBase)
        Me.GroupControlTotals.Controls.Add(Me.lblRound)
        Me.GroupControlTotals.Controls.Add(Me.lblSubTotalFirstBaseTitle)
        Me.GroupControlTotals.Location = New System.Drawing.Point(3, 311)
        Me.GroupControlTotals.Name = "GroupControlTotals"
        Me.GroupControlTotals.ShowCaption = False
        Me.GroupControlTotals.Size = New System.Drawing.Size(382, 154)
        Me.GroupControlTotals.TabIndex = 28
        Me.GroupControlTotals.Text = "GroupControl1"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl4.Location = New System.Drawing.Point(5, 1)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(202, 24)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Total Items:"
        '
        'lblTotalTAX
        '
        Me.lblTotalTAX.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalTAX.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalTAX.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalTAX.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTotalTAX.Appearance.Options.UseBackColor = True
        Me.lblTotalTAX.Appearance.Options.UseFont = True
        Me.lblTotalTAX.Appearance.Options.UseForeColor = True
        Me.lblTotalTAX.Appearance.Options.UseTextOptions = True
        Me.lblTotalTAX.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalTAX.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotalTAX.Location = New System.Drawing.Point(209, 47)
        Me.lblTotalTAX.Name = "lblTotalTAX"
        Me.lblTotalTAX.Size = New System.Drawing.Size(160, 24)
        Me.lblTotalTAX.TabIndex = 18
        '
        'lblRoundValue
        '
        Me.lblRoundValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblRoundValue.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblRoundValue.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoundValue.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblRoundValue.Appearance.Options.UseBackColor = True
        Me.lblRoundValue.Appearance.Options.UseFont = True
        Me.lblRoundValue.Appearance.Options.UseForeColor = True
        Me.lblRoundValue.Appearance.Options.UseTextOptions = True
        Me.lblRoundValue.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.lblRoundValue.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRoundValue.Location = New System.Drawing.Point(69, 69)
        Me.lblRoundValue.Name = "lblRoundValue"
        Me.lblRoundValue.Size = New System.Drawing.Size(74, 20)
        Me.lblRoundValue.TabIndex = 21
        '
        'lblTotalFirstBase
        '
        Me.lblTotalFirstBase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalFirstBase.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalFirstBase.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalFirstBase.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTotalFirstBase.Appearance.Options.UseBackColor = True
        Me.lblTotalFirstBase.Appearance.Options.UseFont = True
        Me.lblTotalFirstBase.Appearance.Options.UseForeColor = True
        Me.lblTotalFirstBase.Appearance.Options.UseTextOptions = True
        Me.lblTotalFirstBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalFirstBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotalFirstBase.Location = New System.Drawing.Point(209, 24)
        Me.lblTotalFirstBase.Name = "lblTotalFirstBase"
        Me.lblTotalFirstBase.Size = New System.Drawing.Size(160, 24)
        Me.lblTotalFirstBase.TabIndex = 16
        '
        'lblSubTotalSecondBaseTitle
        '
        Me.lblSubTotalSecondBaseTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSubTotalSecondBaseTitle.Appearance.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotalSecondBaseTitle.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSubTotalSecondBaseTitle.Appearance.Options.UseFont = True
        Me.lblSubTotalSecondBaseTitle.Appearance.Options.UseForeColor = True
        Me.lblSubTotalSecondBaseTitle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSubTotalSecondBaseTitle.Location = New System.Drawing.Point(5, 115)
        Me.lblSubTotalSecondBaseTitle.Name = "lblSubTotalSecondBaseTitle"
        Me.lblSubTotalSecondBaseTitle.Size = New System.Drawing.Size(213, 29)
        Me.lblSubTotalSecondBaseTitle.TabIndex = 9
        Me.lblSubTotalSecondBaseTitle.Text = "(Curr 2):"
        '
        'lblSubTotalFirstBase
        '
        Me.lblSubTotalFirstBase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubTotalFirstBase.Appearance.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotalFirstBase.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSubTotalFirstBase.Appearance.Options.UseFont = True
        Me.lblSubTotalFirstBase.Appearance.Options.UseForeColor = True
        Me.lblSubTotalFirstBase.Appearance.Options.UseTextOptions = True
        Me.lblSubTotalFirstBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSubTotalFirstBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSubTotalFirstBase.Location = New System.Drawing.Point(209, 86)
        Me.lblSubTotalFirstBase.Name = "lblSubTotalFirstBase"
        Me.lblSubTotalFirstBase.Size = New System.Drawing.Size(160, 27)
        Me.lblSubTotalFirstBase.TabIndex = 12
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Appearance.Options.UseForeColor = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl6.Location = New System.Drawing.Point(5, 24)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(202, 24)
        Me.LabelControl6.TabIndex = 15
        Me.LabelControl6.Text = "Total:"
        '
        'lblTotalItems
        '
        Me.lblTotalItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalItems.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalItems.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalItems.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblTotalItems.Appearance.Options.UseBackColor = True
        Me.lblTotalItems.Appearance.Options.UseFont = True
        Me.lblTotalItems.Appearance.Options.UseForeColor = True
        Me.lblTotalItems.Appearance.Options.UseTextOptions = True
        Me.lblTotalItems.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblTotalItems.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotalItems.Location = New System.Drawing.Point(209, 1)
        Me.lblTotalItems.Name = "lblTotalItems"
        Me.lblTotalItems.Size = New System.Drawing.Size(160, 24)
        Me.lblTotalItems.TabIndex = 11
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Appearance.Options.UseForeColor = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl8.Location = New System.Drawing.Point(5, 47)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(202, 24)
        Me.LabelControl8.TabIndex = 17
        Me.LabelControl8.Text = "Tax Total:"
        '
        'lblSubTotalSecondBase
        '
        Me.lblSubTotalSecondBase.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSubTotalSecondBase.Appearance.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTotalSecondBase.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSubTotalSecondBase.Appearance.Options.UseFont = True
        Me.lblSubTotalSecondBase.Appearance.Options.UseForeColor = True
        Me.lblSubTotalSecondBase.Appearance.Options.UseTextOptions = True
        Me.lblSubTotalSecondBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblSubTotalSecondBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSubTotalSecondBase.Location = New System.Drawing.Point(209, 115)
        Me.lblSubTotalSecondBase.Name = "lblSubTotalSecondBase"
        Me.lblSubTotalSecondBase.Size = New System.Drawing.Size(160, 29)
        Me.lblSubTotalSecondBase.TabIndex = 13
        '
        'lblRound
        '
        Me.lblRound.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblRound.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRound.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblRound.Appearance.Options.UseFont = True
        Me.lblRound.Appearance.Options.UseForeColor = True
        Me.lblRound.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblRound.Location = New System.Drawing.Point(5, 69)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Size = New System.Drawing.Size(62, 20)
        Me.lblRound.TabIndex = 20
        Me.lblRound.Text = "Round:"
        '
        'lblSubTotalFirstBaseTitle
        '
        Me.lblSubTotalFirstBaseTitle.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSubTotalFirstBaseTitle.Appearance.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold)
        Me.lblSubTotalFirstBaseTitle.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblSubTotalFirstBaseTitle.Appearance.Options.UseFont = True
        Me.lblSubTotalFirstBaseTitle.Appearance.Options.UseForeColor = True
        Me.lblSubTotalFirstBaseTitle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSubTotalFirstBaseTitle.Location = New System.Drawing.Point(5, 88)
        Me.lblSubTotalFirstBaseTitle.Name = "lblSubTotalFirstBaseTitle"
        Me.lblSubTotalFirstBaseTitle.Size = New System.Drawing.Size(213, 27)
        Me.lblSubTotalFirstBaseTitle.TabIndex = 8
        Me.lblSubTotalFirstBaseTitle.Text = "Curr1:"
        '
        'btnMinusQty
        '
        Me.btnMinusQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMinusQty.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnMinusQty.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnMinusQty.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnMinusQty.Appearance.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMinusQty.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnMinusQty.Appearance.Options.UseBackColor = True
        Me.btnMinusQty.Appearance.Options.UseBorderColor = True
        Me.btnMinusQty.Appearance.Options.UseFont = True
        Me.btnMinusQty.Appearance.Options.UseForeColor = True
        Me.btnMinusQty.Appearance.Options.UseTextOptions = True
        Me.btnMinusQty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnMinusQty.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnMinusQty.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnMinusQty.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnMinusQty.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnMinusQty.AppearanceHovered.Options.UseBackColor = True
        Me.btnMinusQty.AppearanceHovered.Options.UseBorderColor = True
        Me.btnMinusQty.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnMinusQty.Location = New System.Drawing.Point(391, 394)
        Me.btnMinusQty.Name = "btnMinusQty"
        Me.btnMinusQty.Size = New System.Drawing.Size(72, 71)
        Me.btnMinusQty.TabIndex = 7
        Me.btnMinusQty.Text = "-"
        '
        'btnPlusQty
        '
        Me.btnPlusQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPlusQty.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnPlusQty.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnPlusQty.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPlusQty.Appearance.Font = New System.Drawing.Font("Tahoma", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlusQty.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPlusQty.Appearance.Options.UseBackColor = True
        Me.btnPlusQty.Appearance.Options.UseBorderColor = True
        Me.btnPlusQty.Appearance.Options.UseFont = True
        Me.btnPlusQty.Appearance.Options.UseForeColor = True
        Me.btnPlusQty.Appearance.Options.UseTextOptions = True
        Me.btnPlusQty.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnPlusQty.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnPlusQty.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPlusQty.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPlusQty.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnPlusQty.AppearanceHovered.Options.UseBackColor = True
        Me.btnPlusQty.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPlusQty.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnPlusQty.Location = New System.Drawing.Point(391, 311)
        Me.btnPlusQty.Name = "btnPlusQty"
        Me.btnPlusQty.Size = New System.Drawing.Size(72, 71)
        Me.btnPlusQty.TabIndex = 6
        Me.btnPlusQty.Text = "+"
        '
        'GridSplitContainer1
        '
        Me.GridSplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridSplitContainer1.Grid = Me.grdPOS
        Me.GridSplitContainer1.Location = New System.Drawing.Point(3, 36)
        Me.GridSplitContainer1.Name = "GridSplitContainer1"
        '
        'GridSplitContainer1.Panel1
        '
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.grdPOS)
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.grpBarcode)
        Me.GridSplitContainer1.Panel1.Controls.Add(Me.grpInvoiceRemark)
        Me.GridSplitContainer1.Size = New System.Drawing.Size(460, 271)
        Me.GridSplitContainer1.TabIndex = 27
        '
        'grdPOS
        '
        Me.grdPOS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPOS.EmbeddedNavigator.Enabled = False
        Me.grdPOS.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.Center
        Me.grdPOS.Location = New System.Drawing.Point(0, 40)
        Me.grdPOS.MainView = Me.grdViewPOS
        Me.grdPOS.Name = "grdPOS"
        Me.grdPOS.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemLookUpEditGroup, Me.RepositoryItemMemoEdit1, Me.RepositoryItemLookUpEditUOM})
        Me.grdPOS.Size = New System.Drawing.Size(460, 231)
        Me.grdPOS.TabIndex = 4
        Me.grdPOS.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewPOS})
        '
        'grdViewPOS
        '
        Me.grdViewPOS.Appearance.FocusedCell.BackColor = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.grdViewPOS.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewPOS.Appearance.FocusedCell.Options.UseForeColor = True
        Me.grdViewPOS.Appearance.FocusedRow.BackColor = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.grdViewPOS.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewPOS.Appearance.FocusedRow.Options.UseForeColor = True
        Me.grdViewPOS.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.grdViewPOS.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.grdViewPOS.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.grdViewPOS.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewPOS.Appearance.Row.Options.UseFont = True
        Me.grdViewPOS.Appearance.SelectedRow.BackColor = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.Blue
        Me.grdViewPOS.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.grdViewPOS.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewPOS.Appearance.SelectedRow.Options.UseForeColor = True
        Me.grdViewPOS.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colqty, Me.ColUOM, Me.colInvDetail_Desc, Me.colPrice1, Me.collineTotal, Me.colInvDetail_id, Me.colInv_id, Me.colStock_id, Me.colStockDetail_id, Me.coluom_id, Me.colIsFree, Me.colDisc, Me.colDiscPercent, Me.colVAT, Me.colCost, Me.colInvDetailOrder, Me.colNote, Me.colCreatedBy, Me.colCreatedDate, Me.colEditedBy, Me.colEditedDate, Me.colDeleted, Me.colInvBarcode})
        Me.grdViewPOS.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.LightCoral
        FormatConditionRuleValue1.Appearance.FontStyleDelta = System.Drawing.FontStyle.Strikeout
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.Black
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Appearance.Options.UseFont = True
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Expression
        FormatConditionRuleValue1.Expression = "[Deleted] = True"
        FormatConditionRuleValue1.PredefinedName = "Strikeout Text"
        GridFormatRule1.Rule = FormatConditionRuleValue1
        Me.grdViewPOS.FormatRules.Add(GridFormatRule1)
        Me.grdViewPOS.GridControl = Me.grdPOS
        Me.grdViewPOS.Name = "grdViewPOS"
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
        Me.colqty.OptionsColumn.AllowEdit = False
        Me.colqty.OptionsColumn.ReadOnly = True
        Me.colqty.Visible = True
        Me.colqty.VisibleIndex = 0
        Me.colqty.Width = 45
        '
        'ColUOM
        '
        Me.ColUOM.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.ColUOM.AppearanceCell.Options.UseFont = True
        Me.ColUOM.Caption = "UOM"
        Me.ColUOM.ColumnEdit = Me.RepositoryItemLookUpEditUOM
        Me.ColUOM.FieldName = "uom_id"
        Me.ColUOM.Name = "ColUOM"
        Me.ColUOM.OptionsColumn.AllowEdit = False
        Me.ColUOM.OptionsColumn.ReadOnly = True
        Me.ColUOM.Visible = True
        Me.ColUOM.VisibleIndex = 1
        Me.ColUOM.Width = 34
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
        Me.colPrice1.Width = 65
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
        Me.collineTotal.OptionsColumn.AllowEdit = False
        Me.collineTotal.OptionsColumn.ReadOnly = True
        Me.collineTotal.Visible = True
        Me.collineTotal.VisibleIndex = 4
        Me.collineTotal.Width = 110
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
        Me.colCost.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.colCost.AppearanceCell.Options.UseFont = True
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        Me.colCost.OptionsColumn.ReadOnly = True
        Me.colCost.Visible = True
        Me.colCost.VisibleIndex = 3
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
        Me.txtBarcode.TabIndex = 15
        '
        'grpInvoiceRemark
        '
        Me.grpInvoiceRemark.Appearance.BackColor = System.Drawing.Color.RoyalBlue
        Me.grpInvoiceRemark.Appearance.Options.UseBackColor = True
        Me.grpInvoiceRemark.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.grpInvoiceRemark.Controls.Add(Me.btnHide)
        Me.grpInvoiceRemark.Controls.Add(Me.txtInvoiceRemark)
        Me.grpInvoiceRemark.Location = New System.Drawing.Point(47, 17)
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
        Me.btnCash.Location = New System.Drawing.Point(140, 469)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(125, 67)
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
        Me.btnClose.Location = New System.Drawing.Point(3, 469)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(131, 67)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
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
        Me.GroupControl1.Size = New System.Drawing.Size(408, 539)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'grdItems
        '
        Me.grdItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdItems.Location = New System.Drawing.Point(225, 0)
        Me.grdItems.MainView = Me.grdViewItems
        Me.grdItems.Name = "grdItems"
        Me.grdItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemLookUpEdit2, Me.RepositoryItemButtonEdit2, Me.RepositoryItemMemoEdit3})
        Me.grdItems.Size = New System.Drawing.Size(183, 539)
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
        Me.grdViewItems.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdViewItems.CardHorzInterval = 1
        Me.grdViewItems.CardMinSize = New System.Drawing.Size(154, 79)
        Me.grdViewItems.CardVertInterval = 1
        Me.grdViewItems.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colItemName, Me.colScreenMenuCategoryId, Me.colScreenMenuItemId, Me.colMenuItemId, Me.colPrice, Me.colSortOrderItem, Me.colBarcode})
        Me.grdViewItems.DetailAutoHeight = False
        Me.grdViewItems.GridControl = Me.grdItems
        Me.grdViewItems.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colstkbar_id1, Me.layoutViewField_colScreenMenuCategoryId, Me.layoutViewField_colShortcutID1, Me.layoutViewField_LayoutViewColumn1_2, Me.layoutViewField_LayoutViewColumn1_3})
        Me.grdViewItems.Name = "grdViewItems"
        Me.grdViewItems.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewItems.OptionsBehavior.AllowExpandCollapse = False
        Me.grdViewItems.OptionsBehavior.AllowRuntimeCustomization = False
        Me.grdViewItems.OptionsBehavior.Editable = False
        Me.grdViewItems.OptionsBehavior.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Never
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
        Me.grdViewItems.OptionsItemText.AlignMode = DevExpress.XtraGrid.Views.Layout.FieldTextAlignMode.AutoSize
        Me.grdViewItems.OptionsItemText.TextToControlDistance = 0
        Me.grdViewItems.OptionsMultiRecordMode.MaxCardColumns = 3
        Me.grdViewItems.OptionsMultiRecordMode.MaxCardRows = 100
        Me.grdViewItems.OptionsMultiRecordMode.MultiColumnScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Vertical
        Me.grdViewItems.OptionsMultiRecordMode.MultiRowScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Vertical
        Me.grdViewItems.OptionsMultiRecordMode.StretchCardToViewWidth = True
        Me.grdViewItems.OptionsPrint.PrintCardCaption = False
        Me.grdViewItems.OptionsPrint.PrintFilterInfo = True
        Me.grdViewItems.OptionsPrint.UsePrintStyles = False
        Me.grdViewItems.OptionsSingleRecordMode.StretchCardToViewHeight = True
        Me.grdViewItems.OptionsSingleRecordMode.StretchCardToViewWidth = True
        Me.grdViewItems.OptionsView.ContentAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.grdViewItems.OptionsView.DefaultColumnCount = 1
        Me.grdViewItems.OptionsView.PartialCardsSimpleScrolling = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewItems.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.grdViewItems.OptionsView.ShowCardBorderIfCaptionHidden = False
        Me.grdViewItems.OptionsView.ShowCardCaption = False
        Me.grdViewItems.OptionsView.ShowCardExpandButton = False
        Me.grdViewItems.OptionsView.ShowCardLines = False
        Me.grdViewItems.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdViewItems.OptionsView.ShowHeaderPanel = False
        Me.grdViewItems.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.grdViewItems.PaintStyleName = "Style3D"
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
        Me.layoutViewField_colstkbar_name1.EditorPreferredWidth = 150
        Me.layoutViewField_colstkbar_name1.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.layoutViewField_colstkbar_name1.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.layoutViewField_colstkbar_name1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colstkbar_name1.MaxSize = New System.Drawing.Size(0, 55)
        Me.layoutViewField_colstkbar_name1.MinSize = New System.Drawing.Size(20, 20)
        Me.layoutViewField_colstkbar_name1.Name = "layoutViewField_colstkbar_name1"
        Me.layoutViewField_colstkbar_name1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_colstkbar_name1.Size = New System.Drawing.Size(20, 20)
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
        Me.layoutViewField_colScreenMenuCategoryId.Size = New System.Drawing.Size(162, 66)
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
        Me.layoutViewField_colstkbar_id1.Size = New System.Drawing.Size(162, 66)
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
        Me.layoutViewField_colShortcutID1.Size = New System.Drawing.Size(162, 66)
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
        Me.colPrice.AppearanceCell.Options.UseTextOptions = True
        Me.colPrice.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPrice.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Top
        Me.colPrice.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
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
        '
        'layoutViewField_LayoutViewColumn1_1
        '
        Me.layoutViewField_LayoutViewColumn1_1.EditorPreferredWidth = 150
        Me.layoutViewField_LayoutViewColumn1_1.HighlightFocusedItem = DevExpress.Utils.DefaultBoolean.[False]
        Me.layoutViewField_LayoutViewColumn1_1.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.layoutViewField_LayoutViewColumn1_1.Location = New System.Drawing.Point(0, 20)
        Me.layoutViewField_LayoutViewColumn1_1.MaxSize = New System.Drawing.Size(0, 25)
        Me.layoutViewField_LayoutViewColumn1_1.MinSize = New System.Drawing.Size(20, 20)
        Me.layoutViewField_LayoutViewColumn1_1.Name = "layoutViewField_LayoutViewColumn1_1"
        Me.layoutViewField_LayoutViewColumn1_1.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.layoutViewField_LayoutViewColumn1_1.Size = New System.Drawing.Size(20, 20)
        Me.layoutViewField_LayoutViewColumn1_1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_LayoutViewColumn1_1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layoutViewField_LayoutViewColumn1_1.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_LayoutViewColumn1_1.TextToControlDistance = 0
        Me.layoutViewField_LayoutViewColumn1_1.TextVisible = False
        '
        'colSortOrderItem
        '
        Me.colSortOrderItem.Caption = "SortOrder"
        Me.colSortOrderItem.FieldName = "SortOrder"
        Me.colSortOrderItem.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_2
        Me.colSortOrderItem.Name = "colSortOrderItem"
        '
        'layoutViewField_LayoutViewColumn1_2
        '
        Me.layoutViewField_LayoutViewColumn1_2.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1_2.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1_2.Name = "layoutViewField_LayoutViewColumn1_2"
        Me.layoutViewField_LayoutViewColumn1_2.Size = New System.Drawing.Size(162, 66)
        Me.layoutViewField_LayoutViewColumn1_2.TextSize = New System.Drawing.Size(127, 20)
        '
        'colBarcode
        '
        Me.colBarcode.Caption = "Barcode"
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_3
        Me.colBarcode.Name = "colBarcode"
        '
        'layoutViewField_LayoutViewColumn1_3
        '
        Me.layoutViewField_LayoutViewColumn1_3.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1_3.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1_3.Name = "layoutViewField_LayoutViewColumn1_3"
        Me.layoutViewField_LayoutViewColumn1_3.Size = New System.Drawing.Size(162, 66)
        Me.layoutViewField_LayoutViewColumn1_3.TextSize = New System.Drawing.Size(127, 20)
        '
        'LayoutViewCard2
        '
        Me.LayoutViewCard2.AppearanceGroup.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutViewCard2.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutViewCard2.AppearanceGroup.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceGroup.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceItemCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.AppearanceTabPage.Header.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.Header.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.AppearanceTabPage.HeaderActive.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.HeaderActive.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.AppearanceTabPage.HeaderDisabled.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.HeaderDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.AppearanceTabPage.HeaderHotTracked.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.HeaderHotTracked.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.AppearanceTabPage.PageClient.Options.UseTextOptions = True
        Me.LayoutViewCard2.AppearanceTabPage.PageClient.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LayoutViewCard2.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard2.GroupBordersVisible = False
        Me.LayoutViewCard2.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colstkbar_name1, Me.layoutViewField_LayoutViewColumn1_1})
        Me.LayoutViewCard2.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard2.OptionsItemText.TextToControlDistance = 0
        Me.LayoutViewCard2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard2.Spacing = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard2.Text = "TemplateCard"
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
        'RepositoryItemButtonEdit2
        '
        Me.RepositoryItemButtonEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemButtonEdit2.AppearanceDisabled.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemButtonEdit2.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemButtonEdit2.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemButtonEdit2.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemButtonEdit2.AutoHeight = False
        Me.RepositoryItemButtonEdit2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        SerializableAppearanceObject5.Options.UseTextOptions = True
        SerializableAppearanceObject5.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SerializableAppearanceObject6.Options.UseTextOptions = True
        SerializableAppearanceObject6.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        SerializableAppearanceObject7.Options.UseTextOptions = True
        SerializableAppearanceObject7.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        SerializableAppearanceObject8.Options.UseTextOptions = True
        SerializableAppearanceObject8.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.RepositoryItemButtonEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "", -1, True, True, False, EditorButtonImageOptions2, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject5, SerializableAppearanceObject6, SerializableAppearanceObject7, SerializableAppearanceObject8, "", Nothing, Nothing, DevExpress.Utils.ToolTipAnchor.[Default])})
        Me.RepositoryItemButtonEdit2.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RepositoryItemButtonEdit2.Name = "RepositoryItemButtonEdit2"
        '
        'grdCategory
        '
        Me.grdCategory.Dock = System.Windows.Forms.DockStyle.Left
        Me.grdCategory.EmbeddedNavigator.Margin = New System.Windows.Forms.Padding(0)
        Me.grdCategory.Location = New System.Drawing.Point(0, 0)
        Me.grdCategory.MainView = Me.grdViewCategory
        Me.grdCategory.Name = "grdCategory"
        Me.grdCategory.Size = New System.Drawing.Size(225, 539)
        Me.grdCategory.TabIndex = 1
        Me.grdCategory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewCategory})
        '
        'grdViewCategory
        '
        Me.grdViewCategory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.grdViewCategory.CardMinSize = New System.Drawing.Size(104, 63)
        Me.grdViewCategory.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colSortOrder, Me.colColumnCount, Me.colName, Me.colMenuItemButtonHeight, Me.colMenuItemButtonColor, Me.colMenuItemFontSize, Me.colId, Me.colPageCount, Me.colMainButtonHeight, Me.colMainButtonColor, Me.colMainFontSize})
        Me.grdViewCategory.DetailAutoHeight = False
        Me.grdViewCategory.GridControl = Me.grdCategory
        Me.grdViewCategory.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutViewField8, Me.LayoutViewField9, Me.LayoutViewField7, Me.layoutViewField_LayoutViewColumn5, Me.layoutViewField_LayoutViewColumn11, Me.layoutViewField_LayoutViewColumn12, Me.LayoutViewField5, Me.LayoutViewField4, Me.layoutViewField_LayoutViewColumn1, Me.layoutViewField_LayoutViewColumn2})
        Me.grdViewCategory.Name = "grdViewCategory"
        Me.grdViewCategory.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsBehavior.AllowExpandCollapse = False
        Me.grdViewCategory.OptionsBehavior.AllowRuntimeCustomization = False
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
        Me.grdViewCategory.OptionsMultiRecordMode.MultiColumnScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Vertical
        Me.grdViewCategory.OptionsMultiRecordMode.MultiRowScrollBarOrientation = DevExpress.XtraGrid.Views.Layout.ScrollBarOrientation.Vertical
        Me.grdViewCategory.OptionsMultiRecordMode.StretchCardToViewWidth = True
        Me.grdViewCategory.OptionsSingleRecordMode.StretchCardToViewHeight = True
        Me.grdViewCategory.OptionsView.ContentAlignment = System.Drawing.ContentAlignment.TopCenter
        Me.grdViewCategory.OptionsView.PartialCardsSimpleScrolling = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewCategory.OptionsView.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.grdViewCategory.OptionsView.ShowCardCaption = False
        Me.grdViewCategory.OptionsView.ShowCardExpandButton = False
        Me.grdViewCategory.OptionsView.ShowCardLines = False
        Me.grdViewCategory.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.grdViewCategory.OptionsView.ShowHeaderPanel = False
        Me.grdViewCategory.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.grdViewCategory.PaintStyleName = "Style3D"
        Me.grdViewCategory.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSortOrder, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.grdViewCategory.TemplateCard = Me.LayoutViewCard1
        '
        'colSortOrder
        '
        Me.colSortOrder.Caption = "SortOrder"
        Me.colSortOrder.FieldName = "SortOrder"
        Me.colSortOrder.LayoutViewField = Me.LayoutViewField4
        Me.colSortOrder.Name = "colSortOrder"
        Me.colSortOrder.OptionsColumn.AllowEdit = False
        Me.colSortOrder.OptionsColumn.ShowCaption = False
        Me.colSortOrder.OptionsFilter.AllowAutoFilter = False
        Me.colSortOrder.OptionsFilter.AllowFilter = False
        '
        'LayoutViewField4
        '
        Me.LayoutViewField4.EditorPreferredWidth = 20
        Me.LayoutViewField4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField4.Name = "LayoutViewField4"
        Me.LayoutViewField4.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField4.Size = New System.Drawing.Size(152, 23)
        Me.LayoutViewField4.TextLocation = DevExpress.Utils.Locations.Bottom
        Me.LayoutViewField4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField4.TextVisible = False
        '
        'colColumnCount
        '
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
        '
        'LayoutViewField5
        '
        Me.LayoutViewField5.EditorPreferredWidth = 20
        Me.LayoutViewField5.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutViewField5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField5.Name = "LayoutViewField5"
        Me.LayoutViewField5.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField5.Size = New System.Drawing.Size(152, 23)
        Me.LayoutViewField5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField5.TextVisible = False
        '
        'colName
        '
        Me.colName.AppearanceCell.BorderColor = System.Drawing.Color.Transparent
        Me.colName.AppearanceCell.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colName.AppearanceCell.Options.UseBorderColor = True
        Me.colName.AppearanceCell.Options.UseFont = True
        Me.colName.AppearanceCell.Options.UseTextOptions = True
        Me.colName.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colName.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.colName.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.colName.AppearanceHeader.BorderColor = System.Drawing.Color.Transparent
        Me.colName.AppearanceHeader.Options.UseBorderColor = True
        Me.colName.Caption = "Name"
        Me.colName.FieldName = "Name"
        Me.colName.LayoutViewField = Me.LayoutViewField6
        Me.colName.Name = "colName"
        '
        'LayoutViewField6
        '
        Me.LayoutViewField6.AppearanceItemCaption.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutViewField6.AppearanceItemCaption.Options.UseBorderColor = True
        Me.LayoutViewField6.AppearanceItemCaption.Options.UseTextOptions = True
        Me.LayoutViewField6.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LayoutViewField6.EditorPreferredWidth = 102
        Me.LayoutViewField6.ImageOptions.Alignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.LayoutViewField6.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField6.MaxSize = New System.Drawing.Size(102, 60)
        Me.LayoutViewField6.MinSize = New System.Drawing.Size(100, 18)
        Me.LayoutViewField6.Name = "LayoutViewField6"
        Me.LayoutViewField6.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField6.Size = New System.Drawing.Size(100, 18)
        Me.LayoutViewField6.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutViewField6.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutViewField6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField6.TextToControlDistance = 0
        Me.LayoutViewField6.TextVisible = False
        '
        'colMenuItemButtonHeight
        '
        Me.colMenuItemButtonHeight.Caption = "MenuItemButtonHeight"
        Me.colMenuItemButtonHeight.FieldName = "MenuItemButtonHeight"
        Me.colMenuItemButtonHeight.LayoutViewField = Me.LayoutViewField7
        Me.colMenuItemButtonHeight.Name = "colMenuItemButtonHeight"
        Me.colMenuItemButtonHeight.OptionsColumn.ShowInCustomizationForm = False
        '
        'LayoutViewField7
        '
        Me.LayoutViewField7.EditorPreferredWidth = 10
        Me.LayoutViewField7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField7.Name = "LayoutViewField7"
        Me.LayoutViewField7.Size = New System.Drawing.Size(152, 23)
        Me.LayoutViewField7.TextSize = New System.Drawing.Size(66, 20)
        '
        'colMenuItemButtonColor
        '
        Me.colMenuItemButtonColor.Caption = "MenuItemButtonColor"
        Me.colMenuItemButtonColor.FieldName = "MenuItemButtonColor"
        Me.colMenuItemButtonColor.LayoutViewField = Me.LayoutViewField8
        Me.colMenuItemButtonColor.Name = "colMenuItemButtonColor"
        '
        'LayoutViewField8
        '
        Me.LayoutViewField8.EditorPreferredWidth = 10
        Me.LayoutViewField8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField8.Name = "LayoutViewField8"
        Me.LayoutViewField8.Size = New System.Drawing.Size(152, 23)
        Me.LayoutViewField8.TextSize = New System.Drawing.Size(46, 20)
        '
        'colMenuItemFontSize
        '
        Me.colMenuItemFontSize.Caption = "MenuItemFontSize"
        Me.colMenuItemFontSize.FieldName = "MenuItemFontSize"
        Me.colMenuItemFontSize.LayoutViewField = Me.LayoutViewField9
        Me.colMenuItemFontSize.Name = "colMenuItemFontSize"
        '
        'LayoutViewField9
        '
        Me.LayoutViewField9.EditorPreferredWidth = 10
        Me.LayoutViewField9.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField9.Name = "LayoutViewField9"
        Me.LayoutViewField9.Padding = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.LayoutViewField9.Size = New System.Drawing.Size(152, 23)
        Me.LayoutViewField9.TextSize = New System.Drawing.Size(57, 20)
        '
        'colId
        '
        Me.colId.Caption = "Id"
        Me.colId.FieldName = "Id"
        Me.colId.LayoutViewField = Me.layoutViewField_LayoutViewColumn5
        Me.colId.Name = "colId"
        '
        'layoutViewField_LayoutViewColumn5
        '
        Me.layoutViewField_LayoutViewColumn5.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn5.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn5.Name = "layoutViewField_LayoutViewColumn5"
        Me.layoutViewField_LayoutViewColumn5.Size = New System.Drawing.Size(152, 23)
        Me.layoutViewField_LayoutViewColumn5.TextSize = New System.Drawing.Size(66, 20)
        '
        'colPageCount
        '
        Me.colPageCount.Caption = "PageCount"
        Me.colPageCount.FieldName = "PageCount"
        Me.colPageCount.LayoutViewField = Me.layoutViewField_LayoutViewColumn11
        Me.colPageCount.Name = "colPageCount"
        '
        'layoutViewField_LayoutViewColumn11
        '
        Me.layoutViewField_LayoutViewColumn11.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn11.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn11.Name = "layoutViewField_LayoutViewColumn11"
        Me.layoutViewField_LayoutViewColumn11.Size = New System.Drawing.Size(152, 23)
        Me.layoutViewField_LayoutViewColumn11.TextSize = New System.Drawing.Size(66, 20)
        '
        'colMainButtonHeight
        '
        Me.colMainButtonHeight.Caption = "MainButtonHeight"
        Me.colMainButtonHeight.FieldName = "MainButtonHeight"
        Me.colMainButtonHeight.LayoutViewField = Me.layoutViewField_LayoutViewColumn12
        Me.colMainButtonHeight.Name = "colMainButtonHeight"
        '
        'layoutViewField_LayoutViewColumn12
        '
        Me.layoutViewField_LayoutViewColumn12.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn12.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn12.Name = "layoutViewField_LayoutViewColumn12"
        Me.layoutViewField_LayoutViewColumn12.Size = New System.Drawing.Size(152, 23)
        Me.layoutViewField_LayoutViewColumn12.TextSize = New System.Drawing.Size(66, 20)
        '
        'colMainButtonColor
        '
        Me.colMainButtonColor.Caption = "MainButtonColor"
        Me.colMainButtonColor.FieldName = "MainButtonColor"
        Me.colMainButtonColor.LayoutViewField = Me.layoutViewField_LayoutViewColumn1
        Me.colMainButtonColor.Name = "colMainButtonColor"
        '
        'layoutViewField_LayoutViewColumn1
        '
        Me.layoutViewField_LayoutViewColumn1.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1.Name = "layoutViewField_LayoutViewColumn1"
        Me.layoutViewField_LayoutViewColumn1.Size = New System.Drawing.Size(152, 23)
        Me.layoutViewField_LayoutViewColumn1.TextSize = New System.Drawing.Size(115, 20)
        '
        'colMainFontSize
        '
        Me.colMainFontSize.Caption = "MainFontSize"
        Me.colMainFontSize.FieldName = "MainFontSize"
        Me.colMainFontSize.LayoutViewField = Me.layoutViewField_LayoutViewColumn2
        Me.colMainFontSize.Name = "colMainFontSize"
        '
        'layoutViewField_LayoutViewColumn2
        '
        Me.layoutViewField_LayoutViewColumn2.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn2.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn2.Name = "layoutViewField_LayoutViewColumn2"
        Me.layoutViewField_LayoutViewColumn2.Size = New System.Drawing.Size(152, 23)
        Me.layoutViewField_LayoutViewColumn2.TextSize = New System.Drawing.Size(115, 20)
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.AppearanceGroup.BorderColor = System.Drawing.Color.Transparent
        Me.LayoutViewCard1.AppearanceGroup.Options.UseBorderColor = True
        Me.LayoutViewCard1.CaptionImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.GroupBordersVisible = False
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutViewField6})
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 0
        Me.LayoutViewCard1.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard1.Spacing = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'PanelQty
        '
        Me.PanelQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelQty.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelQty.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelQty.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelQty.Appearance.Options.UseBackColor = True
        Me.PanelQty.Appearance.Options.UseBorderColor = True
        Me.PanelQty.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelQty.Controls.Add(Me.btnSetCot)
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
        Me.PanelQty.Location = New System.Drawing.Point(27, 21)
        Me.PanelQty.Name = "PanelQty"
        Me.PanelQty.Size = New System.Drawing.Size(372, 505)
        Me.PanelQty.TabIndex = 26
        '
        'btnSetCot
        '
        Me.btnSetCot.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSetCot.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSetCot.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSetCot.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btnSetCot.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSetCot.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnSetCot.Appearance.Options.UseBackColor = True
        Me.btnSetCot.Appearance.Options.UseBorderColor = True
        Me.btnSetCot.Appearance.Options.UseFont = True
        Me.btnSetCot.Appearance.Options.UseForeColor = True
        Me.btnSetCot.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSetCot.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSetCot.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSetCot.AppearanceHovered.Options.UseBackColor = True
        Me.btnSetCot.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSetCot.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSetCot.Location = New System.Drawing.Point(249, 428)
        Me.btnSetCot.Name = "btnSetCot"
        Me.btnSetCot.Size = New System.Drawing.Size(117, 70)
        Me.btnSetCot.TabIndex = 27
        Me.btnSetCot.Text = "Cost"
        '
        'btnSetQty
        '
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
        Me.btnSetQty.Location = New System.Drawing.Point(126, 429)
        Me.btnSetQty.Name = "btnSetQty"
        Me.btnSetQty.Size = New System.Drawing.Size(117, 70)
        Me.btnSetQty.TabIndex = 26
        Me.btnSetQty.Text = "Qty"
        '
        'btnDeleteQty
        '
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
        Me.btnDeleteQty.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnDeleteQty.Location = New System.Drawing.Point(291, 45)
        Me.btnDeleteQty.Name = "btnDeleteQty"
        Me.btnDeleteQty.Size = New System.Drawing.Size(63, 90)
        Me.btnDeleteQty.TabIndex = 24
        '
        'btnClearQty
        '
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
        Me.btnClearQty.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnClearQty.Location = New System.Drawing.Point(291, 141)
        Me.btnClearQty.Name = "btnClearQty"
        Me.btnClearQty.Size = New System.Drawing.Size(63, 90)
        Me.btnClearQty.TabIndex = 25
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(3, 7)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Properties.Appearance.Options.UseFont = True
        Me.txtQty.Size = New System.Drawing.Size(282, 32)
        Me.txtQty.TabIndex = 15
        '
        'btnCancelQty
        '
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
        Me.btnCancelQty.Location = New System.Drawing.Point(3, 429)
        Me.btnCancelQty.LookAndFeel.SkinMaskColor = System.Drawing.Color.White
        Me.btnCancelQty.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelQty.Name = "btnCancelQty"
        Me.btnCancelQty.Size = New System.Drawing.Size(117, 70)
        Me.btnCancelQty.TabIndex = 11
        Me.btnCancelQty.Text = "Cancel"
        '
        'btn0
        '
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
        '
        'btnPoint
        '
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
        Me.btnPoint.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPoint.AppearanceHovered.Options.UseBackColor = True
        Me.btnPoint.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPoint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPoint.Location = New System.Drawing.Point(3, 333)
        Me.btnPoint.Name = "btnPoint"
        Me.btnPoint.Size = New System.Drawing.Size(90, 90)
        Me.btnPoint.TabIndex = 9
        Me.btnPoint.Tag = "."
        Me.btnPoint.Text = "."
        '
        'btn9
        '
        Me.btn9.Appearance.BackColor = System.Drawing.Color.White
        Me.btn9.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn9.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn9.Appearance.Options.UseBackColor = True
        Me.btn9.Appearance.Options.UseBorderColor = True
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Appearance.Options.UseForeColor = True
        Me.btn9.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn9.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn9.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn9.AppearanceHovered.Options.UseBackColor = True
        Me.btn9.AppearanceHovered.Options.UseBorderColor = True
        Me.btn9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn9.Location = New System.Drawing.Point(195, 237)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(90, 90)
        Me.btn9.TabIndex = 8
        Me.btn9.Tag = "9"
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.Appearance.BackColor = System.Drawing.Color.White
        Me.btn8.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn8.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn8.Appearance.Options.UseBackColor = True
        Me.btn8.Appearance.Options.UseBorderColor = True
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Appearance.Options.UseForeColor = True
        Me.btn8.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn8.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn8.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn8.AppearanceHovered.Options.UseBackColor = True
        Me.btn8.AppearanceHovered.Options.UseBorderColor = True
        Me.btn8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn8.Location = New System.Drawing.Point(99, 237)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(90, 90)
        Me.btn8.TabIndex = 7
        Me.btn8.Tag = "8"
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.Appearance.BackColor = System.Drawing.Color.White
        Me.btn7.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn7.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn7.Appearance.Options.UseBackColor = True
        Me.btn7.Appearance.Options.UseBorderColor = True
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Appearance.Options.UseForeColor = True
        Me.btn7.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn7.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn7.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn7.AppearanceHovered.Options.UseBackColor = True
        Me.btn7.AppearanceHovered.Options.UseBorderColor = True
        Me.btn7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn7.Location = New System.Drawing.Point(3, 237)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(90, 90)
        Me.btn7.TabIndex = 6
        Me.btn7.Tag = "7"
        Me.btn7.Text = "7"
        '
        'btn6
        '
        Me.btn6.Appearance.BackColor = System.Drawing.Color.White
        Me.btn6.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn6.Appearance.Options.UseBackColor = True
        Me.btn6.Appearance.Options.UseBorderColor = True
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Appearance.Options.UseForeColor = True
        Me.btn6.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn6.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn6.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn6.AppearanceHovered.Options.UseBackColor = True
        Me.btn6.AppearanceHovered.Options.UseBorderColor = True
        Me.btn6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn6.Location = New System.Drawing.Point(195, 141)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(90, 90)
        Me.btn6.TabIndex = 5
        Me.btn6.Tag = "6"
        Me.btn6.Text = "6"
        '
        'btn5
        '
        Me.btn5.Appearance.BackColor = System.Drawing.Color.White
        Me.btn5.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn5.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn5.Appearance.Options.UseBackColor = True
        Me.btn5.Appearance.Options.UseBorderColor = True
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Appearance.Options.UseForeColor = True
        Me.btn5.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn5.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn5.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn5.AppearanceHovered.Options.UseBackColor = True
        Me.btn5.AppearanceHovered.Options.UseBorderColor = True
        Me.btn5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn5.Location = New System.Drawing.Point(99, 141)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(90, 90)
        Me.btn5.TabIndex = 4
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn4
        '
        Me.btn4.Appearance.BackColor = System.Drawing.Color.White
        Me.btn4.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn4.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn4.Appearance.Options.UseBackColor = True
        Me.btn4.Appearance.Options.UseBorderColor = True
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Appearance.Options.UseForeColor = True
        Me.btn4.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn4.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn4.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn4.AppearanceHovered.Options.UseBackColor = True
        Me.btn4.AppearanceHovered.Options.UseBorderColor = True
        Me.btn4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn4.Location = New System.Drawing.Point(3, 141)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(90, 90)
        Me.btn4.TabIndex = 3
        Me.btn4.Tag = "4"
        Me.btn4.Text = "4"
        '
        'btn3
        '
        Me.btn3.Appearance.BackColor = System.Drawing.Color.White
        Me.btn3.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn3.Appearance.Options.UseBackColor = True
        Me.btn3.Appearance.Options.UseBorderColor = True
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Appearance.Options.UseForeColor = True
        Me.btn3.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn3.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn3.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn3.AppearanceHovered.Options.UseBackColor = True
        Me.btn3.AppearanceHovered.Options.UseBorderColor = True
        Me.btn3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn3.Location = New System.Drawing.Point(195, 45)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(90, 90)
        Me.btn3.TabIndex = 2
        Me.btn3.Tag = "3"
        Me.btn3.Text = "3"
        '
        'btn2
        '
        Me.btn2.Appearance.BackColor = System.Drawing.Color.White
        Me.btn2.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn2.Appearance.Options.UseBackColor = True
        Me.btn2.Appearance.Options.UseBorderColor = True
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.Options.UseForeColor = True
        Me.btn2.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn2.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn2.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn2.AppearanceHovered.Options.UseBackColor = True
        Me.btn2.AppearanceHovered.Options.UseBorderColor = True
        Me.btn2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn2.Location = New System.Drawing.Point(99, 45)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(90, 90)
        Me.btn2.TabIndex = 1
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn1
        '
        Me.btn1.Appearance.BackColor = System.Drawing.Color.White
        Me.btn1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn1.Appearance.Options.UseBackColor = True
        Me.btn1.Appearance.Options.UseBorderColor = True
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseForeColor = True
        Me.btn1.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn1.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn1.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn1.AppearanceHovered.Options.UseBackColor = True
        Me.btn1.AppearanceHovered.Options.UseBorderColor = True
        Me.btn1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn1.Location = New System.Drawing.Point(3, 45)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(90, 90)
        Me.btn1.TabIndex = 0
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'LookUpSupplier
        '
        Me.LookUpSupplier.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LookUpSupplier.EnterMoveNextControl = True
        Me.LookUpSupplier.Location = New System.Drawing.Point(271, 504)
        Me.LookUpSupplier.Name = "LookUpSupplier"
        Me.LookUpSupplier.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LookUpSupplier.Properties.Appearance.Options.UseFont = True
        Me.LookUpSupplier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookUpSupplier.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Account_id", "Account_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNB", "acnbr"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "Account Name", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpSupplier.Properties.DisplayMember = "AccountName"
        Me.LookUpSupplier.Properties.NullText = ""
        Me.LookUpSupplier.Properties.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.LookUpSupplier.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpSupplier.Properties.ShowFooter = False
        Me.LookUpSupplier.Properties.Tag = ""
        Me.LookUpSupplier.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpSupplier.Properties.ValueMember = "Account_id"
        Me.LookUpSupplier.Size = New System.Drawing.Size(192, 26)
        Me.LookUpSupplier.TabIndex = 22
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Appearance.Options.UseTextOptions = True
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl1.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Location = New System.Drawing.Point(271, 474)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(192, 24)
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = "Supplier:"
        '
        'UCPurchase
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.gpPOS)
        Me.Controls.Add(Me.gpActions)
        Me.Name = "UCPurchase"
        Me.Size = New System.Drawing.Size(985, 539)
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpActions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpActions.ResumeLayout(False)
        CType(Me.LayoutViewCard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpPOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpPOS.ResumeLayout(False)
        CType(Me.GroupControlTotals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlTotals.ResumeLayout(False)
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.grdPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarcode.ResumeLayout(False)
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpInvoiceRemark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInvoiceRemark.ResumeLayout(False)
        CType(Me.txtInvoiceRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colstkbar_name1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colScreenMenuCategoryId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colstkbar_id1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colShortcutID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelQty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelQty.ResumeLayout(False)
        CType(Me.txtQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
