Imports DevExpress.XtraEditors

Partial Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.XtraTabPage = New DevExpress.XtraTab.XtraTabControl()
        Me.pgItemSalesRpt = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.DocumentViewerItemSales = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.btnReportDesignerItemSales = New DevExpress.XtraEditors.SimpleButton()
        Me.cmsItemSalesReport = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmItemSalesReportDesigner = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmItemSalesRestoreDesigner = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lookupItemSalesWP = New DevExpress.XtraEditors.LookUpEdit()
        Me.dteItemSalesTill = New DevExpress.XtraEditors.DateEdit()
        Me.btnCloseItemSales = New DevExpress.XtraEditors.SimpleButton()
        Me.dteItemSalesFrom = New DevExpress.XtraEditors.DateEdit()
        Me.btnRefreshItemSales = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrintItemSales = New DevExpress.XtraEditors.SimpleButton()
        Me.pgWorkPeriodRpt = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelSettings = New DevExpress.XtraEditors.PanelControl()
        Me.DocumentViewerWorkPeriod = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRefreshWorkPeriod = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseWP = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrintWP = New DevExpress.XtraEditors.SimpleButton()
        Me.lookupWorkPeriod = New DevExpress.XtraEditors.LookUpEdit()
        Me.pgListOfInvoicesRpt = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LookupTransactionType = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnCloseInvoiceList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefreshInvoiceList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintInvoiceList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dteInvoiceListFrom = New DevExpress.XtraEditors.DateEdit()
        Me.dteInvoiceListTill = New DevExpress.XtraEditors.DateEdit()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.DocumentViewerInvoiceList = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.DocumentViewerBarManager1 = New DevExpress.XtraPrinting.Preview.DocumentViewerBarManager(Me.components)
        Me.PreviewBar1 = New DevExpress.XtraPrinting.Preview.PreviewBar()
        Me.bbiDocumentMap = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiParameters = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiThumbnails = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiFind = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiHighlightEditingFields = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiCustomize = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiOpen = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiSave = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiPrint = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiPrintDirect = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiPageSetup = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiEditPageHF = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiScale = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiHandTool = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiMagnifier = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiZoomOut = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiZoom = New DevExpress.XtraPrinting.Preview.ZoomBarEditItem()
        Me.PrintPreviewRepositoryItemComboBox1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRepositoryItemComboBox()
        Me.bbiZoomIn = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiShowFirstPage = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiShowPrevPage = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiShowNextPage = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiShowLastPage = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiMultiplePages = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiFillBackground = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiWatermark = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiExportFile = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.bbiSendFile = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.verticalSpaceItem = New DevExpress.XtraBars.BarStaticItem()
        Me.ProgressBarEditItem1 = New DevExpress.XtraPrinting.Preview.ProgressBarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.ZoomTrackBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.miFile = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem()
        Me.miView = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem()
        Me.miPageLayout = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem()
        Me.miPageLayoutFacing = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.miPageLayoutContinuous = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.miToolbars = New DevExpress.XtraBars.BarToolbarsListItem()
        Me.miBackground = New DevExpress.XtraPrinting.Preview.PrintPreviewSubItem()
        Me.PrintPreviewBarCheckItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem6 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.PrintPreviewBarCheckItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarCheckItem()
        Me.pgListOfAccountsRpt = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl7 = New DevExpress.XtraEditors.PanelControl()
        Me.btnCloseAccountList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefreshAccountList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintAccountList = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl6 = New DevExpress.XtraEditors.PanelControl()
        Me.DocumentViewerAccountList = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.pgZReport = New DevExpress.XtraTab.XtraTabPage()
        Me.SidePanel2 = New DevExpress.XtraEditors.SidePanel()
        Me.btnReportDesignerZ = New DevExpress.XtraEditors.SimpleButton()
        Me.cmsZReport = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmZReportDesigner = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmZReportRestoreDesigner = New System.Windows.Forms.ToolStripMenuItem()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dteSearchZrpt = New DevExpress.XtraEditors.DateEdit()
        Me.grdWorkPeriodZrpt = New DevExpress.XtraGrid.GridControl()
        Me.grdViewWorkPeriodZrpt = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPrintZrpt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseZrpt = New DevExpress.XtraEditors.SimpleButton()
        Me.SidePanel1 = New DevExpress.XtraEditors.SidePanel()
        Me.DocumentViewerZrpt = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.pgCostReport = New DevExpress.XtraTab.XtraTabPage()
        Me.DocumentViewerCostReport = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.PanelControl8 = New DevExpress.XtraEditors.PanelControl()
        Me.rgIsServiceCostRpt = New DevExpress.XtraEditors.RadioGroup()
        Me.btnRefreshCostReport = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpCategory = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnCloseCostReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintCostReport = New DevExpress.XtraEditors.SimpleButton()
        Me.pgItemStatistics = New DevExpress.XtraTab.XtraTabPage()
        Me.DocumentViewerItemStatistics = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        Me.BarDockControl5 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl6 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl7 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl8 = New DevExpress.XtraBars.BarDockControl()
        Me.PanelControl9 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.cboUsersItemStatistics = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.btnDesingerItemStatistics = New DevExpress.XtraEditors.SimpleButton()
        Me.cboItemsItemStatistics = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.dteFromItemStatistics = New DevExpress.XtraEditors.DateEdit()
        Me.dteTillItemStatistics = New DevExpress.XtraEditors.DateEdit()
        Me.rgIsServiceItemStatistics = New DevExpress.XtraEditors.RadioGroup()
        Me.btnRefreshItemStatistics = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCloseItemStatistics = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintItemStatistics = New DevExpress.XtraEditors.SimpleButton()
        Me.cboCategoryItemStatistics = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboTransTypeItemStatistics = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboPOSstationItemStatistics = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnHide = New DevExpress.XtraEditors.SimpleButton()
        Me.btnItemStatistics = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCostRpt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnZReport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnListOfAccountsRpt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnListOfInvoicesRpt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnItemSalesRpt = New DevExpress.XtraEditors.SimpleButton()
        Me.btnWorkPeriodRpt = New DevExpress.XtraEditors.SimpleButton()
        Me.cmsItemStatisticsReport = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmItemStatisticsReportDesigner = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmItemStatisticsRestorDesigner = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnShow = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabPage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage.SuspendLayout()
        Me.pgItemSalesRpt.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.cmsItemSalesReport.SuspendLayout()
        CType(Me.lookupItemSalesWP.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteItemSalesTill.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteItemSalesTill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteItemSalesFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteItemSalesFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgWorkPeriodRpt.SuspendLayout()
        CType(Me.PanelSettings, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSettings.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.lookupWorkPeriod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgListOfInvoicesRpt.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.LookupTransactionType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInvoiceListFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInvoiceListFrom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInvoiceListTill.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteInvoiceListTill.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        Me.DocumentViewerInvoiceList.SuspendLayout()
        CType(Me.DocumentViewerBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintPreviewRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgListOfAccountsRpt.SuspendLayout()
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl7.SuspendLayout()
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl6.SuspendLayout()
        Me.pgZReport.SuspendLayout()
        Me.SidePanel2.SuspendLayout()
        Me.cmsZReport.SuspendLayout()
        CType(Me.dteSearchZrpt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteSearchZrpt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdWorkPeriodZrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewWorkPeriodZrpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SidePanel1.SuspendLayout()
        Me.pgCostReport.SuspendLayout()
        Me.DocumentViewerCostReport.SuspendLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl8.SuspendLayout()
        CType(Me.rgIsServiceCostRpt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgItemStatistics.SuspendLayout()
        Me.DocumentViewerItemStatistics.SuspendLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl9.SuspendLayout()
        CType(Me.cboUsersItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemsItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromItemStatistics.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillItemStatistics.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgIsServiceItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategoryItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTransTypeItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPOSstationItemStatistics.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.cmsItemStatisticsReport.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'XtraTabPage
        '
        Me.XtraTabPage.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.Options.UseBackColor = True
        Me.XtraTabPage.Appearance.Options.UseBorderColor = True
        Me.XtraTabPage.AppearancePage.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabPage.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabPage.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageHeaderAndOnMouseHover
        Me.XtraTabPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.WhenNeeded
        Me.XtraTabPage.Location = New System.Drawing.Point(269, 0)
        Me.XtraTabPage.Name = "XtraTabPage"
        Me.XtraTabPage.SelectedTabPage = Me.pgItemSalesRpt
        Me.XtraTabPage.Size = New System.Drawing.Size(877, 533)
        Me.XtraTabPage.TabIndex = 10
        Me.XtraTabPage.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pgWorkPeriodRpt, Me.pgItemSalesRpt, Me.pgListOfInvoicesRpt, Me.pgListOfAccountsRpt, Me.pgZReport, Me.pgCostReport, Me.pgItemStatistics})
        '
        'pgItemSalesRpt
        '
        Me.pgItemSalesRpt.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.pgItemSalesRpt.Appearance.PageClient.BackColor2 = System.Drawing.SystemColors.Control
        Me.pgItemSalesRpt.Appearance.PageClient.BorderColor = System.Drawing.SystemColors.Control
        Me.pgItemSalesRpt.Appearance.PageClient.Options.UseBackColor = True
        Me.pgItemSalesRpt.Appearance.PageClient.Options.UseBorderColor = True
        Me.pgItemSalesRpt.Controls.Add(Me.PanelControl4)
        Me.pgItemSalesRpt.Controls.Add(Me.PanelControl5)
        Me.pgItemSalesRpt.Name = "pgItemSalesRpt"
        Me.pgItemSalesRpt.Size = New System.Drawing.Size(871, 502)
        Me.pgItemSalesRpt.Text = "Item Sales"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl4.Controls.Add(Me.DocumentViewerItemSales)
        Me.PanelControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl4.Location = New System.Drawing.Point(0, 70)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(871, 432)
        Me.PanelControl4.TabIndex = 75
        '
        'DocumentViewerItemSales
        '
        Me.DocumentViewerItemSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerItemSales.IsMetric = False
        Me.DocumentViewerItemSales.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewerItemSales.Name = "DocumentViewerItemSales"
        Me.DocumentViewerItemSales.Size = New System.Drawing.Size(871, 432)
        Me.DocumentViewerItemSales.TabIndex = 0
        '
        'PanelControl5
        '
        Me.PanelControl5.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelControl5.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelControl5.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelControl5.Appearance.Options.UseBackColor = True
        Me.PanelControl5.Appearance.Options.UseBorderColor = True
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl5.Controls.Add(Me.btnReportDesignerItemSales)
        Me.PanelControl5.Controls.Add(Me.LabelControl8)
        Me.PanelControl5.Controls.Add(Me.LabelControl3)
        Me.PanelControl5.Controls.Add(Me.lookupItemSalesWP)
        Me.PanelControl5.Controls.Add(Me.dteItemSalesTill)
        Me.PanelControl5.Controls.Add(Me.btnCloseItemSales)
        Me.PanelControl5.Controls.Add(Me.dteItemSalesFrom)
        Me.PanelControl5.Controls.Add(Me.btnRefreshItemSales)
        Me.PanelControl5.Controls.Add(Me.LabelControl2)
        Me.PanelControl5.Controls.Add(Me.btnPrintItemSales)
        Me.PanelControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl5.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(871, 70)
        Me.PanelControl5.TabIndex = 1
        '
        'btnReportDesignerItemSales
        '
        Me.btnReportDesignerItemSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReportDesignerItemSales.Appearance.BackColor = System.Drawing.Color.Navy
        Me.btnReportDesignerItemSales.Appearance.BackColor2 = System.Drawing.Color.Navy
        Me.btnReportDesignerItemSales.Appearance.BorderColor = System.Drawing.Color.Navy
        Me.btnReportDesignerItemSales.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReportDesignerItemSales.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReportDesignerItemSales.Appearance.Options.UseBackColor = True
        Me.btnReportDesignerItemSales.Appearance.Options.UseBorderColor = True
        Me.btnReportDesignerItemSales.Appearance.Options.UseFont = True
        Me.btnReportDesignerItemSales.Appearance.Options.UseForeColor = True
        Me.btnReportDesignerItemSales.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnReportDesignerItemSales.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnReportDesignerItemSales.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnReportDesignerItemSales.AppearanceHovered.Options.UseBackColor = True
        Me.btnReportDesignerItemSales.AppearanceHovered.Options.UseBorderColor = True
        Me.btnReportDesignerItemSales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnReportDesignerItemSales.ContextMenuStrip = Me.cmsItemSalesReport
        Me.btnReportDesignerItemSales.Location = New System.Drawing.Point(662, 31)
        Me.btnReportDesignerItemSales.Name = "btnReportDesignerItemSales"
        Me.btnReportDesignerItemSales.Size = New System.Drawing.Size(100, 33)
        Me.btnReportDesignerItemSales.TabIndex = 75
        Me.btnReportDesignerItemSales.Text = "Designer"
        '
        'cmsItemSalesReport
        '
        Me.cmsItemSalesReport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmItemSalesReportDesigner, Me.tsmItemSalesRestoreDesigner})
        Me.cmsItemSalesReport.Name = "cmsItemSalesReport"
        Me.cmsItemSalesReport.Size = New System.Drawing.Size(163, 48)
        '
        'tsmItemSalesReportDesigner
        '
        Me.tsmItemSalesReportDesigner.Name = "tsmItemSalesReportDesigner"
        Me.tsmItemSalesReportDesigner.Size = New System.Drawing.Size(162, 22)
        Me.tsmItemSalesReportDesigner.Text = "Report Designer"
        '
        'tsmItemSalesRestoreDesigner
        '
        Me.tsmItemSalesRestoreDesigner.Name = "tsmItemSalesRestoreDesigner"
        Me.tsmItemSalesRestoreDesigner.Size = New System.Drawing.Size(162, 22)
        Me.tsmItemSalesRestoreDesigner.Text = "Restore Designer"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(3, 44)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(100, 18)
        Me.LabelControl8.TabIndex = 74
        Me.LabelControl8.Text = "WORK PERIOD"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(3, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(40, 18)
        Me.LabelControl3.TabIndex = 67
        Me.LabelControl3.Text = "FROM"
        '
        'lookupItemSalesWP
        '
        Me.lookupItemSalesWP.Location = New System.Drawing.Point(109, 40)
        Me.lookupItemSalesWP.Name = "lookupItemSalesWP"
        Me.lookupItemSalesWP.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupItemSalesWP.Properties.Appearance.Options.UseFont = True
        Me.lookupItemSalesWP.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.lookupItemSalesWP.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("WorkPeriod_Id", "WorkPeriod_Id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("StartEndDate", "Work Period")})
        Me.lookupItemSalesWP.Properties.DisplayMember = "StartEndDate"
        Me.lookupItemSalesWP.Properties.NullText = ""
        Me.lookupItemSalesWP.Properties.ValueMember = "WorkPeriod_Id"
        Me.lookupItemSalesWP.Size = New System.Drawing.Size(276, 26)
        Me.lookupItemSalesWP.TabIndex = 73
        '
        'dteItemSalesTill
        '
        Me.dteItemSalesTill.EditValue = Nothing
        Me.dteItemSalesTill.Location = New System.Drawing.Point(268, 10)
        Me.dteItemSalesTill.Name = "dteItemSalesTill"
        Me.dteItemSalesTill.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteItemSalesTill.Properties.Appearance.Options.UseFont = True
        Me.dteItemSalesTill.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteItemSalesTill.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteItemSalesTill.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteItemSalesTill.Size = New System.Drawing.Size(117, 24)
        Me.dteItemSalesTill.TabIndex = 68
        '
        'btnCloseItemSales
        '
        Me.btnCloseItemSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseItemSales.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseItemSales.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseItemSales.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseItemSales.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseItemSales.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseItemSales.Appearance.Options.UseBackColor = True
        Me.btnCloseItemSales.Appearance.Options.UseBorderColor = True
        Me.btnCloseItemSales.Appearance.Options.UseFont = True
        Me.btnCloseItemSales.Appearance.Options.UseForeColor = True
        Me.btnCloseItemSales.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseItemSales.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCloseItemSales.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseItemSales.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseItemSales.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseItemSales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseItemSales.Location = New System.Drawing.Point(768, 31)
        Me.btnCloseItemSales.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCloseItemSales.Name = "btnCloseItemSales"
        Me.btnCloseItemSales.Size = New System.Drawing.Size(100, 33)
        Me.btnCloseItemSales.TabIndex = 72
        Me.btnCloseItemSales.Text = "Close"
        '
        'dteItemSalesFrom
        '
        Me.dteItemSalesFrom.EditValue = Nothing
        Me.dteItemSalesFrom.Location = New System.Drawing.Point(109, 9)
        Me.dteItemSalesFrom.Name = "dteItemSalesFrom"
        Me.dteItemSalesFrom.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteItemSalesFrom.Properties.Appearance.Options.UseFont = True
        Me.dteItemSalesFrom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteItemSalesFrom.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteItemSalesFrom.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteItemSalesFrom.Properties.MaxLength = 50
        Me.dteItemSalesFrom.Size = New System.Drawing.Size(117, 24)
        Me.dteItemSalesFrom.TabIndex = 66
        '
        'btnRefreshItemSales
        '
        Me.btnRefreshItemSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshItemSales.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnRefreshItemSales.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnRefreshItemSales.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnRefreshItemSales.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefreshItemSales.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRefreshItemSales.Appearance.Options.UseBackColor = True
        Me.btnRefreshItemSales.Appearance.Options.UseBorderColor = True
        Me.btnRefreshItemSales.Appearance.Options.UseFont = True
        Me.btnRefreshItemSales.Appearance.Options.UseForeColor = True
        Me.btnRefreshItemSales.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshItemSales.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRefreshItemSales.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshItemSales.AppearanceHovered.Options.UseBackColor = True
        Me.btnRefreshItemSales.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRefreshItemSales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRefreshItemSales.Location = New System.Drawing.Point(450, 31)
        Me.btnRefreshItemSales.Name = "btnRefreshItemSales"
        Me.btnRefreshItemSales.Size = New System.Drawing.Size(100, 33)
        Me.btnRefreshItemSales.TabIndex = 70
        Me.btnRefreshItemSales.Text = "Refresh"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(232, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(30, 18)
        Me.LabelControl2.TabIndex = 69
        Me.LabelControl2.Text = "TILL"
        '
        'btnPrintItemSales
        '
        Me.btnPrintItemSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintItemSales.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnPrintItemSales.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnPrintItemSales.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnPrintItemSales.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrintItemSales.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrintItemSales.Appearance.Options.UseBackColor = True
        Me.btnPrintItemSales.Appearance.Options.UseBorderColor = True
        Me.btnPrintItemSales.Appearance.Options.UseFont = True
        Me.btnPrintItemSales.Appearance.Options.UseForeColor = True
        Me.btnPrintItemSales.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintItemSales.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintItemSales.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintItemSales.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintItemSales.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPrintItemSales.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPrintItemSales.Location = New System.Drawing.Point(556, 31)
        Me.btnPrintItemSales.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnPrintItemSales.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Lime
        Me.btnPrintItemSales.Name = "btnPrintItemSales"
        Me.btnPrintItemSales.Size = New System.Drawing.Size(100, 33)
        Me.btnPrintItemSales.TabIndex = 71
        Me.btnPrintItemSales.Text = "Print"
        '
        'pgWorkPeriodRpt
        '
        Me.pgWorkPeriodRpt.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.pgWorkPeriodRpt.Appearance.PageClient.BackColor2 = System.Drawing.SystemColors.Control
        Me.pgWorkPeriodRpt.Appearance.PageClient.BorderColor = System.Drawing.SystemColors.Control
        Me.pgWorkPeriodRpt.Appearance.PageClient.Options.UseBackColor = True
        Me.pgWorkPeriodRpt.Appearance.PageClient.Options.UseBorderColor = True
        Me.pgWorkPeriodRpt.Controls.Add(Me.PanelSettings)
        Me.pgWorkPeriodRpt.Controls.Add(Me.PanelControl1)
        Me.pgWorkPeriodRpt.Name = "pgWorkPeriodRpt"
        Me.pgWorkPeriodRpt.Size = New System.Drawing.Size(871, 502)
        Me.pgWorkPeriodRpt.Text = "Work Period"
        '
        'PanelSettings
        '
        Me.PanelSettings.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelSettings.Controls.Add(Me.DocumentViewerWorkPeriod)
        Me.PanelSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelSettings.Location = New System.Drawing.Point(0, 50)
        Me.PanelSettings.Name = "PanelSettings"
        Me.PanelSettings.Size = New System.Drawing.Size(871, 452)
        Me.PanelSettings.TabIndex = 44
        '
        'DocumentViewerWorkPeriod
        '
        Me.DocumentViewerWorkPeriod.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DocumentViewerWorkPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerWorkPeriod.IsMetric = False
        Me.DocumentViewerWorkPeriod.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewerWorkPeriod.Name = "DocumentViewerWorkPeriod"
        Me.DocumentViewerWorkPeriod.Size = New System.Drawing.Size(871, 452)
        Me.DocumentViewerWorkPeriod.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelControl1.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Appearance.Options.UseBorderColor = True
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.btnRefreshWorkPeriod)
        Me.PanelControl1.Controls.Add(Me.btnCloseWP)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.btnPrintWP)
        Me.PanelControl1.Controls.Add(Me.lookupWorkPeriod)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(871, 50)
        Me.PanelControl1.TabIndex = 51
        '
        'btnRefreshWorkPeriod
        '
        Me.btnRefreshWorkPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshWorkPeriod.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnRefreshWorkPeriod.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnRefreshWorkPeriod.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnRefreshWorkPeriod.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefreshWorkPeriod.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRefreshWorkPeriod.Appearance.Options.UseBackColor = True
        Me.btnRefreshWorkPeriod.Appearance.Options.UseBorderColor = True
        Me.btnRefreshWorkPeriod.Appearance.Options.UseFont = True
        Me.btnRefreshWorkPeriod.Appearance.Options.UseForeColor = True
        Me.btnRefreshWorkPeriod.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshWorkPeriod.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRefreshWorkPeriod.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshWorkPeriod.AppearanceHovered.Options.UseBackColor = True
        Me.btnRefreshWorkPeriod.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRefreshWorkPeriod.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRefreshWorkPeriod.Location = New System.Drawing.Point(556, 10)
        Me.btnRefreshWorkPeriod.Name = "btnRefreshWorkPeriod"
        Me.btnRefreshWorkPeriod.Size = New System.Drawing.Size(100, 33)
        Me.btnRefreshWorkPeriod.TabIndex = 71
        Me.btnRefreshWorkPeriod.Text = "Refresh"
        '
        'btnCloseWP
        '
        Me.btnCloseWP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseWP.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseWP.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseWP.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseWP.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseWP.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseWP.Appearance.Options.UseBackColor = True
        Me.btnCloseWP.Appearance.Options.UseBorderColor = True
        Me.btnCloseWP.Appearance.Options.UseFont = True
        Me.btnCloseWP.Appearance.Options.UseForeColor = True
        Me.btnCloseWP.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseWP.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCloseWP.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseWP.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseWP.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseWP.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseWP.Location = New System.Drawing.Point(768, 10)
        Me.btnCloseWP.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCloseWP.Name = "btnCloseWP"
        Me.btnCloseWP.Size = New System.Drawing.Size(100, 33)
        Me.btnCloseWP.TabIndex = 66
        Me.btnCloseWP.Text = "Close"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(2, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(169, 18)
        Me.LabelControl1.TabIndex = 49
        Me.LabelControl1.Text = "SELECT A WORK PERIOD"
        '
        'btnPrintWP
        '
        Me.btnPrintWP.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintWP.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnPrintWP.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnPrintWP.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnPrintWP.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrintWP.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrintWP.Appearance.Options.UseBackColor = True
        Me.btnPrintWP.Appearance.Options.UseBorderColor = True
        Me.btnPrintWP.Appearance.Options.UseFont = True
        Me.btnPrintWP.Appearance.Options.UseForeColor = True
        Me.btnPrintWP.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintWP.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintWP.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintWP.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintWP.AppearanceHovered.Options.UseBorderColor = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
