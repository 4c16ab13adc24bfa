Partial Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPOS))
        Me.TileViewColumn4 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn1 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.TileViewColumn6 = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.colDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvDetail_Desc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.gpActions = New DevExpress.XtraEditors.GroupControl()
        Me.btnContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckPrice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintLastInvoice = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDrawer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNote = New DevExpress.XtraEditors.SimpleButton()
        Me.btnHold = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelHold = New DevExpress.XtraEditors.PanelControl()
        Me.btnUp = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDown = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseHold = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectInvoiceHold = New DevExpress.XtraEditors.SimpleButton()
        Me.grdHold = New DevExpress.XtraGrid.GridControl()
        Me.LayoutViewHold = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.ColInvHoldSysref = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_GridColumn4 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.grdViewHold = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.ColInvHold_id = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalInvoiceHold = New DevExpress.XtraEditors.LabelControl()
        Me.gpPOS = New DevExpress.XtraEditors.GroupControl()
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
        Me.grpReturnAmount = New DevExpress.XtraEditors.GroupControl()
        Me.lblReturnSecond = New DevExpress.XtraEditors.LabelControl()
        Me.lblReturnFirst = New DevExpress.XtraEditors.LabelControl()
        Me.spnReturnAmountfb = New DevExpress.XtraEditors.SpinEdit()
        Me.spnReturnAmountsb = New DevExpress.XtraEditors.SpinEdit()
        Me.grpBarcode = New DevExpress.XtraEditors.GroupControl()
        Me.txtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.grpInvoiceRemark = New DevExpress.XtraEditors.GroupControl()
        Me.btnHide = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInvoiceRemark = New DevExpress.XtraEditors.MemoEdit()
        Me.btnVisa = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCash = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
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
        Me.RadialMenu1 = New DevExpress.XtraBars.Ribbon.RadialMenu(Me.components)
        Me.BarButtonItemChangePrice = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemChangeName = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemChangeMenu = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemClose = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpActions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpActions.SuspendLayout()
        CType(Me.PanelHold, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHold.SuspendLayout()
        CType(Me.grdHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewHold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_GridColumn4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewHold, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.grpReturnAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReturnAmount.SuspendLayout()
        CType(Me.spnReturnAmountfb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnReturnAmountsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TileViewColumn4
        '
        Me.TileViewColumn4.Caption = "Inv# "
        Me.TileViewColumn4.FieldName = "inv_sysref"
        Me.TileViewColumn4.Name = "TileViewColumn4"
        Me.TileViewColumn4.OptionsEditForm.Caption = "Inv# "
        Me.TileViewColumn4.Visible = True
        Me.TileViewColumn4.VisibleIndex = 0
        '
        'TileViewColumn1
        '
        Me.TileViewColumn1.Caption = "Total"
        Me.TileViewColumn1.FieldName = "inv_gtotal"
        Me.TileViewColumn1.Name = "TileViewColumn1"
        Me.TileViewColumn1.Visible = True
        Me.TileViewColumn1.VisibleIndex = 1
        '
        'TileViewColumn6
        '
        Me.TileViewColumn6.Caption = "Date "
        Me.TileViewColumn6.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm:ss tt"
        Me.TileViewColumn6.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.TileViewColumn6.FieldName = "CreateDate"
        Me.TileViewColumn6.Name = "TileViewColumn6"
        Me.TileViewColumn6.OptionsEditForm.Caption = "Date "
        Me.TileViewColumn6.Visible = True
        Me.TileViewColumn6.VisibleIndex = 2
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
        Me.colInvDetail_Desc.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colInvDetail_Desc.Caption = "Desc"
        Me.colInvDetail_Desc.ColumnEdit = Me.RepositoryItemMemoEdit1
        Me.colInvDetail_Desc.FieldName = "InvDetail_Desc"
        Me.colInvDetail_Desc.Name = "colInvDetail_Desc"
        Me.colInvDetail_Desc.Visible = True
        Me.colInvDetail_Desc.VisibleIndex = 2
        Me.colInvDetail_Desc.Width = 202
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
        Me.gpActions.Controls.Add(Me.btnContact)
        Me.gpActions.Controls.Add(Me.btnCheckPrice)
        Me.gpActions.Controls.Add(Me.btnPrintLastInvoice)
        Me.gpActions.Controls.Add(Me.btnDelete)
        Me.gpActions.Controls.Add(Me.btnDrawer)
        Me.gpActions.Controls.Add(Me.btnNote)
        Me.gpActions.Controls.Add(Me.btnHold)
        Me.gpActions.Dock = System.Windows.Forms.DockStyle.Left
        Me.gpActions.Location = New System.Drawing.Point(0, 0)
        Me.gpActions.Name = "gpActions"
        Me.gpActions.ShowCaption = False
        Me.gpActions.Size = New System.Drawing.Size(108, 666)
        Me.gpActions.TabIndex = 0
        Me.gpActions.Text = "GroupControl1"
        '
        'btnContact
        '
        Me.btnContact.Appearance.BackColor = System.Drawing.Color.White
        Me.btnContact.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnContact.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnContact.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContact.Appearance.Options.UseBackColor = True
        Me.btnContact.Appearance.Options.UseBorderColor = True
        Me.btnContact.Appearance.Options.UseFont = True
        Me.btnContact.Appearance.Options.UseTextOptions = True
        Me.btnContact.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnContact.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnContact.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnContact.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnContact.AppearanceHovered.Options.UseBackColor = True
        Me.btnContact.AppearanceHovered.Options.UseBorderColor = True
        Me.btnContact.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnContact.Location = New System.Drawing.Point(3, 543)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(101, 81)
        Me.btnContact.TabIndex = 6
        Me.btnContact.Text = "Contact " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F9)"
        '
        'btnCheckPrice
        '
        Me.btnCheckPrice.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCheckPrice.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnCheckPrice.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnCheckPrice.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckPrice.Appearance.Options.UseBackColor = True
        Me.btnCheckPrice.Appearance.Options.UseBorderColor = True
        Me.btnCheckPrice.Appearance.Options.UseFont = True
        Me.btnCheckPrice.Appearance.Options.UseTextOptions = True
        Me.btnCheckPrice.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnCheckPrice.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCheckPrice.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCheckPrice.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnCheckPrice.AppearanceHovered.Options.UseBackColor = True
        Me.btnCheckPrice.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCheckPrice.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnCheckPrice.Location = New System.Drawing.Point(3, 456)
        Me.btnCheckPrice.Name = "btnCheckPrice"
        Me.btnCheckPrice.Size = New System.Drawing.Size(101, 81)
        Me.btnCheckPrice.TabIndex = 5
        Me.btnCheckPrice.Text = "Check" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Price " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F8)"
        '
        'btnPrintLastInvoice
        '
        Me.btnPrintLastInvoice.Appearance.BackColor = System.Drawing.Color.White
        Me.btnPrintLastInvoice.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnPrintLastInvoice.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPrintLastInvoice.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintLastInvoice.Appearance.Options.UseBackColor = True
        Me.btnPrintLastInvoice.Appearance.Options.UseBorderColor = True
        Me.btnPrintLastInvoice.Appearance.Options.UseFont = True
        Me.btnPrintLastInvoice.Appearance.Options.UseTextOptions = True
        Me.btnPrintLastInvoice.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnPrintLastInvoice.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintLastInvoice.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintLastInvoice.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnPrintLastInvoice.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintLastInvoice.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPrintLastInvoice.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnPrintLastInvoice.Location = New System.Drawing.Point(3, 369)
        Me.btnPrintLastInvoice.Name = "btnPrintLastInvoice"
        Me.btnPrintLastInvoice.Size = New System.Drawing.Size(101, 81)
        Me.btnPrintLastInvoice.TabIndex = 4
        Me.btnPrintLastInvoice.Text = "Print Last " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Invoice " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F7)"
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
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnDelete.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnDelete.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnDelete.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnDelete.AppearanceHovered.Options.UseBackColor = True
        Me.btnDelete.AppearanceHovered.Options.UseBorderColor = True
        Me.btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnDelete.Location = New System.Drawing.Point(4, 108)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(101, 81)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "Delete " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F4)"
        '
        'btnDrawer
        '
        Me.btnDrawer.Appearance.BackColor = System.Drawing.Color.White
        Me.btnDrawer.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnDrawer.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnDrawer.Appearance.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDrawer.Appearance.Options.UseBackColor = True
        Me.btnDrawer.Appearance.Options.UseBorderColor = True
        Me.btnDrawer.Appearance.Options.UseFont = True
        Me.btnDrawer.Appearance.Options.UseTextOptions = True
        Me.btnDrawer.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnDrawer.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnDrawer.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnDrawer.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnDrawer.AppearanceHovered.Options.UseBackColor = True
        Me.btnDrawer.AppearanceHovered.Options.UseBorderColor = True
        Me.btnDrawer.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnDrawer.Location = New System.Drawing.Point(4, 282)
        Me.btnDrawer.Name = "btnDrawer"
        Me.btnDrawer.Size = New System.Drawing.Size(101, 81)
        Me.btnDrawer.TabIndex = 2
        Me.btnDrawer.Text = "Open" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Drawer " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F6)"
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
        Me.btnNote.Appearance.Options.UseTextOptions = True
        Me.btnNote.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnNote.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnNote.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnNote.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnNote.AppearanceHovered.Options.UseBackColor = True
        Me.btnNote.AppearanceHovered.Options.UseBorderColor = True
        Me.btnNote.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnNote.Location = New System.Drawing.Point(4, 195)
        Me.btnNote.Name = "btnNote"
        Me.btnNote.Size = New System.Drawing.Size(101, 81)
        Me.btnNote.TabIndex = 1
        Me.btnNote.Text = "Note (F5)"
        '
        'btnHold
        '
        Me.btnHold.Appearance.BackColor = System.Drawing.Color.White
        Me.btnHold.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnHold.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnHold.Appearance.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHold.Appearance.Options.UseBackColor = True
        Me.btnHold.Appearance.Options.UseBorderColor = True
        Me.btnHold.Appearance.Options.UseFont = True
        Me.btnHold.Appearance.Options.UseTextOptions = True
        Me.btnHold.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnHold.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnHold.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnHold.AppearanceHovered.BorderColor = System.Drawing.Color.Black
        Me.btnHold.AppearanceHovered.Options.UseBackColor = True
        Me.btnHold.AppearanceHovered.Options.UseBorderColor = True
        Me.btnHold.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnHold.Location = New System.Drawing.Point(4, 21)
        Me.btnHold.Name = "btnHold"
        Me.btnHold.Size = New System.Drawing.Size(101, 81)
        Me.btnHold.TabIndex = 0
        Me.btnHold.Text = "Hold (F3)"
        '
        'PanelHold
        '
        Me.PanelHold.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelHold.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelHold.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelHold.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelHold.Appearance.Options.UseBackColor = True
        Me.PanelHold.Appearance.Options.UseBorderColor = True
        Me.PanelHold.Controls.Add(Me.btnUp)
        Me.PanelHold.Controls.Add(Me.btnDown)
        Me.PanelHold.Controls.Add(Me.btnCloseHold)
        Me.PanelHold.Controls.Add(Me.btnSelectInvoiceHold)
        Me.PanelHold.Controls.Add(Me.grdHold)
        Me.PanelHold.Controls.Add(Me.LabelControl1)
        Me.PanelHold.Controls.Add(Me.lblTotalInvoiceHold)
        Me.PanelHold.Location = New System.Drawing.Point(0, 0)
        Me.PanelHold.Name = "PanelHold"
        Me.PanelHold.Size = New System.Drawing.Size(577, 665)
        Me.PanelHold.TabIndex = 26
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnUp.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnUp.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnUp.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUp.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnUp.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnUp.Appearance.Options.UseBackColor = True
        Me.btnUp.Appearance.Options.UseBorderColor = True
        Me.btnUp.Appearance.Options.UseFont = True
        Me.btnUp.Appearance.Options.UseForeColor = True
        Me.btnUp.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnUp.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnUp.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnUp.AppearanceHovered.Options.UseBackColor = True
        Me.btnUp.AppearanceHovered.Options.UseBorderColor = True
        Me.btnUp.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnUp.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnUp.ImageOptions.Image = CType(resources.GetObject("btnUp.ImageOptions.Image"), System.Drawing.Image)
        Me.btnUp.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.btnUp.Location = New System.Drawing.Point(201, 593)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(86, 67)
        Me.btnUp.TabIndex = 29
        Me.btnUp.Text = "Up"
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnDown.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnDown.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnDown.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold)
        Me.btnDown.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnDown.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnDown.Appearance.Options.UseBackColor = True
        Me.btnDown.Appearance.Options.UseBorderColor = True
        Me.btnDown.Appearance.Options.UseFont = True
        Me.btnDown.Appearance.Options.UseForeColor = True
        Me.btnDown.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnDown.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnDown.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnDown.AppearanceHovered.Options.UseBackColor = True
        Me.btnDown.AppearanceHovered.Options.UseBorderColor = True
        Me.btnDown.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDown.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnDown.ImageOptions.Image = CType(resources.GetObject("btnDown.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDown.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.BottomCenter
        Me.btnDown.Location = New System.Drawing.Point(293, 593)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(86, 67)
        Me.btnDown.TabIndex = 28
        Me.btnDown.Text = "Down"
        '
        'btnCloseHold
        '
        Me.btnCloseHold.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseHold.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseHold.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseHold.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseHold.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseHold.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseHold.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnCloseHold.Appearance.Options.UseBackColor = True
        Me.btnCloseHold.Appearance.Options.UseBorderColor = True
        Me.btnCloseHold.Appearance.Options.UseFont = True
        Me.btnCloseHold.Appearance.Options.UseForeColor = True
        Me.btnCloseHold.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseHold.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCloseHold.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseHold.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseHold.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseHold.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseHold.Location = New System.Drawing.Point(420, 593)
        Me.btnCloseHold.Name = "btnCloseHold"
        Me.btnCloseHold.Size = New System.Drawing.Size(152, 67)
        Me.btnCloseHold.TabIndex = 25
        Me.btnCloseHold.Text = "Close"
        '
        'btnSelectInvoiceHold
        '
        Me.btnSelectInvoiceHold.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelectInvoiceHold.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSelectInvoiceHold.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSelectInvoiceHold.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSelectInvoiceHold.Appearance.Font = New System.Drawing.Font("Tahoma", 24.0!, System.Drawing.FontStyle.Bold)
        Me.btnSelectInvoiceHold.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSelectInvoiceHold.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.btnSelectInvoiceHold.Appearance.Options.UseBackColor = True
        Me.btnSelectInvoiceHold.Appearance.Options.UseBorderColor = True
        Me.btnSelectInvoiceHold.Appearance.Options.UseFont = True
        Me.btnSelectInvoiceHold.Appearance.Options.UseForeColor = True
        Me.btnSelectInvoiceHold.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSelectInvoiceHold.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSelectInvoiceHold.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSelectInvoiceHold.AppearanceHovered.Options.UseBackColor = True
        Me.btnSelectInvoiceHold.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSelectInvoiceHold.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSelectInvoiceHold.Location = New System.Drawing.Point(5, 593)
        Me.btnSelectInvoiceHold.Name = "btnSelectInvoiceHold"
        Me.btnSelectInvoiceHold.Size = New System.Drawing.Size(152, 67)
        Me.btnSelectInvoiceHold.TabIndex = 27
        Me.btnSelectInvoiceHold.Text = "Select"
        '
        'grdHold
        '
        Me.grdHold.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHold.EmbeddedNavigator.Enabled = False
        Me.grdHold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdHold.Location = New System.Drawing.Point(5, 66)
        Me.grdHold.LookAndFeel.SkinName = "Office 2007 Green"
        Me.grdHold.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
        Me.grdHold.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grdHold.MainView = Me.LayoutViewHold
        Me.grdHold.Name = "grdHold"
        Me.grdHold.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit2, Me.RepositoryItemLookUpEdit1, Me.RepositoryItemMemoEdit2})
        Me.grdHold.Size = New System.Drawing.Size(567, 521)
        Me.grdHold.TabIndex = 26
        Me.grdHold.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutViewHold, Me.grdViewHold})
        '
        'LayoutViewHold
        '
        Me.LayoutViewHold.Appearance.CardCaption.BackColor = System.Drawing.Color.Gray
        Me.LayoutViewHold.Appearance.CardCaption.BackColor2 = System.Drawing.Color.Gray
        Me.LayoutViewHold.Appearance.CardCaption.BorderColor = System.Drawing.Color.Black
        Me.LayoutViewHold.Appearance.CardCaption.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutViewHold.Appearance.CardCaption.ForeColor = System.Drawing.Color.Black
        Me.LayoutViewHold.Appearance.CardCaption.Options.UseBackColor = True
        Me.LayoutViewHold.Appearance.CardCaption.Options.UseBorderColor = True
        Me.LayoutViewHold.Appearance.CardCaption.Options.UseFont = True
        Me.LayoutViewHold.Appearance.CardCaption.Options.UseForeColor = True
        Me.LayoutViewHold.Appearance.FieldCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.LayoutViewHold.Appearance.FieldCaption.ForeColor = System.Drawing.Color.Red
        Me.LayoutViewHold.Appearance.FieldCaption.Options.UseFont = True
        Me.LayoutViewHold.Appearance.FieldCaption.Options.UseForeColor = True
        Me.LayoutViewHold.Appearance.FieldValue.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutViewHold.Appearance.FieldValue.ForeColor = System.Drawing.Color.Navy
        Me.LayoutViewHold.Appearance.FieldValue.Options.UseFont = True
        Me.LayoutViewHold.Appearance.FieldValue.Options.UseForeColor = True
        Me.LayoutViewHold.Appearance.FilterCloseButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(184, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.LayoutViewHold.Appearance.FilterCloseButton.ForeColor = System.Drawing.Color.White
        Me.LayoutViewHold.Appearance.FilterCloseButton.Options.UseBackColor = True
        Me.LayoutViewHold.Appearance.FilterCloseButton.Options.UseForeColor = True
        Me.LayoutViewHold.Appearance.FilterPanel.ForeColor = System.Drawing.Color.Black
        Me.LayoutViewHold.Appearance.FilterPanel.Options.UseForeColor = True
        Me.LayoutViewHold.Appearance.FocusedCardCaption.BackColor = System.Drawing.Color.Green
        Me.LayoutViewHold.Appearance.FocusedCardCaption.BackColor2 = System.Drawing.Color.Green
        Me.LayoutViewHold.Appearance.FocusedCardCaption.BorderColor = System.Drawing.Color.Black
        Me.LayoutViewHold.Appearance.FocusedCardCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutViewHold.Appearance.FocusedCardCaption.ForeColor = System.Drawing.Color.White
        Me.LayoutViewHold.Appearance.FocusedCardCaption.Options.UseBackColor = True
        Me.LayoutViewHold.Appearance.FocusedCardCaption.Options.UseBorderColor = True
        Me.LayoutViewHold.Appearance.FocusedCardCaption.Options.UseFont = True
        Me.LayoutViewHold.Appearance.FocusedCardCaption.Options.UseForeColor = True
        Me.LayoutViewHold.Appearance.HideSelectionCardCaption.BackColor = System.Drawing.Color.Gray
        Me.LayoutViewHold.Appearance.HideSelectionCardCaption.BackColor2 = System.Drawing.Color.Gray
        Me.LayoutViewHold.Appearance.HideSelectionCardCaption.BorderColor = System.Drawing.Color.Black
        Me.LayoutViewHold.Appearance.HideSelectionCardCaption.ForeColor = System.Drawing.Color.Black
        Me.LayoutViewHold.Appearance.HideSelectionCardCaption.Options.UseBackColor = True
        Me.LayoutViewHold.Appearance.HideSelectionCardCaption.Options.UseBorderColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()

    End Sub

End Class
