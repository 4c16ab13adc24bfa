Partial Class UCInvoiceList
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Component Designer generated code"
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.PrintPreviewStaticItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.BarStaticItem1 = New DevExpress.XtraBars.BarStaticItem()
        Me.ProgressBarEditItem1 = New DevExpress.XtraPrinting.Preview.ProgressBarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.PrintPreviewStaticItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem()
        Me.ZoomTrackBarEditItem1 = New DevExpress.XtraPrinting.Preview.ZoomTrackBarEditItem()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.PrintPreviewBarItem1 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem2 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem3 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem4 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem5 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem7 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem8 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem9 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem10 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem11 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem12 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem13 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem14 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem15 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem16 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem17 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem18 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem19 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem20 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem21 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem22 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem23 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem24 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem25 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem26 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem27 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem28 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem29 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem30 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem31 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem32 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem33 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem34 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem35 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem36 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem37 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem38 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem39 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem40 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem41 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem42 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem43 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem44 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem45 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem46 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem47 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem48 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem49 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.PrintPreviewBarItem50 = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.BarSubItemOpenDesinger = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItemOpenSales = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemOpenPurchase = New DevExpress.XtraBars.BarButtonItem()
        Me.BarSubItemRestorDesigner = New DevExpress.XtraBars.BarSubItem()
        Me.BarButtonItemRestorSales = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItemRestorPurchase = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.PrintPreviewRibbonPageGroup2 = New DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.DocumentViewerRibbonController1 = New DevExpress.XtraPrinting.Preview.DocumentViewerRibbonController(Me.components)
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.grdInvoiceList = New DevExpress.XtraGrid.GridControl()
        Me.VwInvoiceParentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInv_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoicetype_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSStation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_sysref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSysRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_user_ref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContact_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_curr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_rate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_disc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_discpercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_vat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_remark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPosted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkPeriod_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComputerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRound = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrSymbol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceTypeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_gtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSysref = New DevExpress.XtraEditors.TextEdit()
        Me.lblPOSStation = New DevExpress.XtraEditors.LabelControl()
        Me.lookupPOSStation = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.lblInvoiceType = New DevExpress.XtraEditors.LabelControl()
        Me.LookupInvoiceType = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnClearFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFromDate = New DevExpress.XtraEditors.LabelControl()
        Me.dteFromDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblTillDate = New DevExpress.XtraEditors.LabelControl()
        Me.dteTillDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnSaveLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.DocumentViewer1 = New DevExpress.XtraPrinting.Preview.DocumentViewer()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentViewerRibbonController1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.grdInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VwInvoiceParentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtSysref.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupInvoiceType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.PrintPreviewStaticItem1, Me.BarStaticItem1, Me.ProgressBarEditItem1, Me.BarButtonItem1, Me.PrintPreviewStaticItem2, Me.ZoomTrackBarEditItem1, Me.PrintPreviewBarItem1, Me.PrintPreviewBarItem2, Me.PrintPreviewBarItem3, Me.PrintPreviewBarItem4, Me.PrintPreviewBarItem5, Me.PrintPreviewBarItem7, Me.PrintPreviewBarItem8, Me.PrintPreviewBarItem9, Me.PrintPreviewBarItem10, Me.PrintPreviewBarItem11, Me.PrintPreviewBarItem12, Me.PrintPreviewBarItem13, Me.PrintPreviewBarItem14, Me.PrintPreviewBarItem15, Me.PrintPreviewBarItem16, Me.PrintPreviewBarItem17, Me.PrintPreviewBarItem18, Me.PrintPreviewBarItem19, Me.PrintPreviewBarItem20, Me.PrintPreviewBarItem21, Me.PrintPreviewBarItem22, Me.PrintPreviewBarItem23, Me.PrintPreviewBarItem24, Me.PrintPreviewBarItem25, Me.PrintPreviewBarItem26, Me.PrintPreviewBarItem27, Me.PrintPreviewBarItem28, Me.PrintPreviewBarItem29, Me.PrintPreviewBarItem30, Me.PrintPreviewBarItem31, Me.PrintPreviewBarItem32, Me.PrintPreviewBarItem33, Me.PrintPreviewBarItem34, Me.PrintPreviewBarItem35, Me.PrintPreviewBarItem36, Me.PrintPreviewBarItem37, Me.PrintPreviewBarItem38, Me.PrintPreviewBarItem39, Me.PrintPreviewBarItem40, Me.PrintPreviewBarItem41, Me.PrintPreviewBarItem42, Me.PrintPreviewBarItem43, Me.PrintPreviewBarItem44, Me.PrintPreviewBarItem45, Me.PrintPreviewBarItem46, Me.PrintPreviewBarItem47, Me.PrintPreviewBarItem48, Me.PrintPreviewBarItem49, Me.PrintPreviewBarItem50, Me.BarSubItemOpenDesinger, Me.BarButtonItemOpenSales, Me.BarButtonItemOpenPurchase, Me.BarSubItemRestorDesigner, Me.BarButtonItemRestorSales, Me.BarButtonItemRestorPurchase})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 61
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl1.Size = New System.Drawing.Size(1095, 48)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'PrintPreviewStaticItem1
        '
        Me.PrintPreviewStaticItem1.Caption = "Nothing"
        Me.PrintPreviewStaticItem1.Type = "PageOfPages"
        Me.PrintPreviewStaticItem1.Id = 0
        Me.PrintPreviewStaticItem1.Name = "PrintPreviewStaticItem1"
        '
        'BarStaticItem1
        '
        Me.BarStaticItem1.Id = 1
        Me.BarStaticItem1.Name = "BarStaticItem1"
        '
        'ProgressBarEditItem1
        '
        Me.ProgressBarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.ProgressBarEditItem1.EditWidth = 150
        Me.ProgressBarEditItem1.Id = 2
        Me.ProgressBarEditItem1.Name = "ProgressBarEditItem1"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Enabled = False
        Me.BarButtonItem1.Id = 3
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'PrintPreviewStaticItem2
        '
        Me.PrintPreviewStaticItem2.Caption = "100%"
        Me.PrintPreviewStaticItem2.Type = "ZoomFactor"
        Me.PrintPreviewStaticItem2.Id = 4
        Me.PrintPreviewStaticItem2.Name = "PrintPreviewStaticItem2"
        '
        'ZoomTrackBarEditItem1
        '
        Me.ZoomTrackBarEditItem1.Edit = Me.RepositoryItemZoomTrackBar1
        Me.ZoomTrackBarEditItem1.EditValue = 90
        Me.ZoomTrackBarEditItem1.EditWidth = 140
        Me.ZoomTrackBarEditItem1.Range = New Integer() {10, 500}
        Me.ZoomTrackBarEditItem1.Id = 5
        Me.ZoomTrackBarEditItem1.Name = "ZoomTrackBarEditItem1"
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.Maximum = 180
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        '
        'PrintPreviewBarItem1
        '
        Me.PrintPreviewBarItem1.Caption = "Document Map"
        Me.PrintPreviewBarItem1.Command = DevExpress.XtraPrinting.PrintingSystemCommand.DocumentMap
        Me.PrintPreviewBarItem1.Id = 6
        Me.PrintPreviewBarItem1.Name = "PrintPreviewBarItem1"
        '
        'PrintPreviewBarItem2
        '
        Me.PrintPreviewBarItem2.Caption = "Parameters"
        Me.PrintPreviewBarItem2.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Parameters
        Me.PrintPreviewBarItem2.Id = 7
        Me.PrintPreviewBarItem2.Name = "PrintPreviewBarItem2"
        '
        'PrintPreviewBarItem3
        '
        Me.PrintPreviewBarItem3.Caption = "Find"
        Me.PrintPreviewBarItem3.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Find
        Me.PrintPreviewBarItem3.Id = 8
        Me.PrintPreviewBarItem3.Name = "PrintPreviewBarItem3"
        '
        'PrintPreviewBarItem4
        '
        Me.PrintPreviewBarItem4.Caption = "Thumbnails"
        Me.PrintPreviewBarItem4.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Thumbnails
        Me.PrintPreviewBarItem4.Id = 9
        Me.PrintPreviewBarItem4.Name = "PrintPreviewBarItem4"
        '
        'PrintPreviewBarItem5
        '
        Me.PrintPreviewBarItem5.Caption = "Options"
        Me.PrintPreviewBarItem5.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Customize
        Me.PrintPreviewBarItem5.Id = 10
        Me.PrintPreviewBarItem5.Name = "PrintPreviewBarItem5"
        '
        'PrintPreviewBarItem7
        '
        Me.PrintPreviewBarItem7.Caption = "Open"
        Me.PrintPreviewBarItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.OpenFile
        Me.PrintPreviewBarItem7.Id = 11
        Me.PrintPreviewBarItem7.Name = "PrintPreviewBarItem7"
        '
        'PrintPreviewBarItem8
        '
        Me.PrintPreviewBarItem8.Caption = "Save"
        Me.PrintPreviewBarItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SaveFile
        Me.PrintPreviewBarItem8.Id = 12
        Me.PrintPreviewBarItem8.Name = "PrintPreviewBarItem8"
        '
        'PrintPreviewBarItem9
        '
        Me.PrintPreviewBarItem9.Caption = "Print"
        Me.PrintPreviewBarItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.PrintPreviewBarItem9.Id = 13
        Me.PrintPreviewBarItem9.Name = "PrintPreviewBarItem9"
        '
        'PrintPreviewBarItem10
        '
        Me.PrintPreviewBarItem10.Caption = "Quick Print"
        Me.PrintPreviewBarItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PrintDirect
        Me.PrintPreviewBarItem10.Id = 14
        Me.PrintPreviewBarItem10.Name = "PrintPreviewBarItem10"
        '
        'PrintPreviewBarItem11
        '
        Me.PrintPreviewBarItem11.Caption = "Page Setup"
        Me.PrintPreviewBarItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageSetup
        Me.PrintPreviewBarItem11.Id = 15
        Me.PrintPreviewBarItem11.Name = "PrintPreviewBarItem11"
        '
        'PrintPreviewBarItem12
        '
        Me.PrintPreviewBarItem12.Caption = "Header/Footer"
        Me.PrintPreviewBarItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.EditPageHF
        Me.PrintPreviewBarItem12.Id = 16
        Me.PrintPreviewBarItem12.Name = "PrintPreviewBarItem12"
        '
        'PrintPreviewBarItem13
        '
        Me.PrintPreviewBarItem13.Caption = "Scale"
        Me.PrintPreviewBarItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Scale
        Me.PrintPreviewBarItem13.Id = 17
        Me.PrintPreviewBarItem13.Name = "PrintPreviewBarItem13"
        '
        'PrintPreviewBarItem14
        '
        Me.PrintPreviewBarItem14.Caption = "Hand Tool"
        Me.PrintPreviewBarItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HandTool
        Me.PrintPreviewBarItem14.Id = 18
        Me.PrintPreviewBarItem14.Name = "PrintPreviewBarItem14"
        '
        'PrintPreviewBarItem15
        '
        Me.PrintPreviewBarItem15.Caption = "Magnifier"
        Me.PrintPreviewBarItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Magnifier
        Me.PrintPreviewBarItem15.Id = 19
        Me.PrintPreviewBarItem15.Name = "PrintPreviewBarItem15"
        '
        'PrintPreviewBarItem16
        '
        Me.PrintPreviewBarItem16.Caption = "Zoom Out"
        Me.PrintPreviewBarItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.PrintPreviewBarItem16.Id = 20
        Me.PrintPreviewBarItem16.Name = "PrintPreviewBarItem16"
        '
        'PrintPreviewBarItem17
        '
        Me.PrintPreviewBarItem17.Caption = "Zoom In"
        Me.PrintPreviewBarItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.PrintPreviewBarItem17.Id = 21
        Me.PrintPreviewBarItem17.Name = "PrintPreviewBarItem17"
        '
        'PrintPreviewBarItem18
        '
        Me.PrintPreviewBarItem18.Caption = "Zoom"
        Me.PrintPreviewBarItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Zoom
        Me.PrintPreviewBarItem18.Id = 22
        Me.PrintPreviewBarItem18.Name = "PrintPreviewBarItem18"
        '
        'PrintPreviewBarItem19
        '
        Me.PrintPreviewBarItem19.Caption = "First Page"
        Me.PrintPreviewBarItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowFirstPage
        Me.PrintPreviewBarItem19.Id = 23
        Me.PrintPreviewBarItem19.Name = "PrintPreviewBarItem19"
        '
        'PrintPreviewBarItem20
        '
        Me.PrintPreviewBarItem20.Caption = "Previous Page"
        Me.PrintPreviewBarItem20.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowPrevPage
        Me.PrintPreviewBarItem20.Id = 24
        Me.PrintPreviewBarItem20.Name = "PrintPreviewBarItem20"
        '
        'PrintPreviewBarItem21
        '
        Me.PrintPreviewBarItem21.Caption = "Next Page"
        Me.PrintPreviewBarItem21.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowNextPage
        Me.PrintPreviewBarItem21.Id = 25
        Me.PrintPreviewBarItem21.Name = "PrintPreviewBarItem21"
        '
        'PrintPreviewBarItem22
        '
        Me.PrintPreviewBarItem22.Caption = "Last Page"
        Me.PrintPreviewBarItem22.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ShowLastPage
        Me.PrintPreviewBarItem22.Id = 26
        Me.PrintPreviewBarItem22.Name = "PrintPreviewBarItem22"
        '
        'PrintPreviewBarItem23
        '
        Me.PrintPreviewBarItem23.Caption = "Many Pages"
        Me.PrintPreviewBarItem23.Command = DevExpress.XtraPrinting.PrintingSystemCommand.MultiplePages
        Me.PrintPreviewBarItem23.Id = 27
        Me.PrintPreviewBarItem23.Name = "PrintPreviewBarItem23"
        '
        'PrintPreviewBarItem24
        '
        Me.PrintPreviewBarItem24.Caption = "Page Color"
        Me.PrintPreviewBarItem24.Command = DevExpress.XtraPrinting.PrintingSystemCommand.FillBackground
        Me.PrintPreviewBarItem24.Id = 28
        Me.PrintPreviewBarItem24.Name = "PrintPreviewBarItem24"
        '
        'PrintPreviewBarItem25
        '
        Me.PrintPreviewBarItem25.Caption = "Watermark"
        Me.PrintPreviewBarItem25.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Watermark
        Me.PrintPreviewBarItem25.Id = 29
        Me.PrintPreviewBarItem25.Name = "PrintPreviewBarItem25"
        '
        'PrintPreviewBarItem26
        '
        Me.PrintPreviewBarItem26.Caption = "Export To"
        Me.PrintPreviewBarItem26.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportFile
        Me.PrintPreviewBarItem26.Id = 30
        Me.PrintPreviewBarItem26.Name = "PrintPreviewBarItem26"
        '
        'PrintPreviewBarItem27
        '
        Me.PrintPreviewBarItem27.Caption = "E-Mail As"
        Me.PrintPreviewBarItem27.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendFile
        Me.PrintPreviewBarItem27.Id = 31
        Me.PrintPreviewBarItem27.Name = "PrintPreviewBarItem27"
        '
        'PrintPreviewBarItem28
        '
        Me.PrintPreviewBarItem28.Caption = "Close Print Preview"
        Me.PrintPreviewBarItem28.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.PrintPreviewBarItem28.Id = 32
        Me.PrintPreviewBarItem28.Name = "PrintPreviewBarItem28"
        '
        'PrintPreviewBarItem29
        '
        Me.PrintPreviewBarItem29.Caption = "Page Layout"
        Me.PrintPreviewBarItem29.Command = DevExpress.XtraPrinting.PrintingSystemCommand.PageLayout
        Me.PrintPreviewBarItem29.Id = 33
        Me.PrintPreviewBarItem29.Name = "PrintPreviewBarItem29"
        '
        'PrintPreviewBarItem30
        '
        Me.PrintPreviewBarItem30.Caption = "PDF File"
        Me.PrintPreviewBarItem30.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.PrintPreviewBarItem30.Id = 34
        Me.PrintPreviewBarItem30.Name = "PrintPreviewBarItem30"
        '
        'PrintPreviewBarItem31
        '
        Me.PrintPreviewBarItem31.Caption = "HTML File"
        Me.PrintPreviewBarItem31.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportHtm
        Me.PrintPreviewBarItem31.Id = 35
        Me.PrintPreviewBarItem31.Name = "PrintPreviewBarItem31"
        '
        'PrintPreviewBarItem32
        '
        Me.PrintPreviewBarItem32.Caption = "Text File"
        Me.PrintPreviewBarItem32.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarItem32.Id = 36
        Me.PrintPreviewBarItem32.Name = "PrintPreviewBarItem32"
        '
        'PrintPreviewBarItem33
        '
        Me.PrintPreviewBarItem33.Caption = "CSV File"
        Me.PrintPreviewBarItem33.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarItem33.Id = 37
        Me.PrintPreviewBarItem33.Name = "PrintPreviewBarItem33"
        '
        'PrintPreviewBarItem34
        '
        Me.PrintPreviewBarItem34.Caption = "MHT File"
        Me.PrintPreviewBarItem34.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportMht
        Me.PrintPreviewBarItem34.Id = 38
        Me.PrintPreviewBarItem34.Name = "PrintPreviewBarItem34"
        '
        'PrintPreviewBarItem35
        '
        Me.PrintPreviewBarItem35.Caption = "XLS File"
        Me.PrintPreviewBarItem35.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.PrintPreviewBarItem35.Id = 39
        Me.PrintPreviewBarItem35.Name = "PrintPreviewBarItem35"
        '
        'PrintPreviewBarItem36
        '
        Me.PrintPreviewBarItem36.Caption = "XLSX File"
        Me.PrintPreviewBarItem36.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarItem36.Id = 40
        Me.PrintPreviewBarItem36.Name = "PrintPreviewBarItem36"
        '
        'PrintPreviewBarItem37
        '
        Me.PrintPreviewBarItem37.Caption = "RTF File"
        Me.PrintPreviewBarItem37.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportRtf
        Me.PrintPreviewBarItem37.Id = 41
        Me.PrintPreviewBarItem37.Name = "PrintPreviewBarItem37"
        '
        'PrintPreviewBarItem38
        '
        Me.PrintPreviewBarItem38.Caption = "DOCX File"
        Me.PrintPreviewBarItem38.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportDocx
        Me.PrintPreviewBarItem38.Id = 42
        Me.PrintPreviewBarItem38.Name = "PrintPreviewBarItem38"
        '
        'PrintPreviewBarItem39
        '
        Me.PrintPreviewBarItem39.Caption = "Image File"
        Me.PrintPreviewBarItem39.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarItem39.Id = 43
        Me.PrintPreviewBarItem39.Name = "PrintPreviewBarItem39"
        '
        'PrintPreviewBarItem40
        '
        Me.PrintPreviewBarItem40.Caption = "PDF File"
        Me.PrintPreviewBarItem40.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarItem40.Id = 44
        Me.PrintPreviewBarItem40.Name = "PrintPreviewBarItem40"
        '
        'PrintPreviewBarItem41
        '
        Me.PrintPreviewBarItem41.Caption = "Text File"
        Me.PrintPreviewBarItem41.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarItem41.Id = 45
        Me.PrintPreviewBarItem41.Name = "PrintPreviewBarItem41"
        '
        'PrintPreviewBarItem42
        '
        Me.PrintPreviewBarItem42.Caption = "CSV File"
        Me.PrintPreviewBarItem42.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarItem42.Id = 46
        Me.PrintPreviewBarItem42.Name = "PrintPreviewBarItem42"
        '
        'PrintPreviewBarItem43
        '
        Me.PrintPreviewBarItem43.Caption = "MHT File"
        Me.PrintPreviewBarItem43.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarItem43.Id = 47
        Me.PrintPreviewBarItem43.Name = "PrintPreviewBarItem43"
        '
        'PrintPreviewBarItem44
        '
        Me.PrintPreviewBarItem44.Caption = "XLS File"
        Me.PrintPreviewBarItem44.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarItem44.Id = 48
        Me.PrintPreviewBarItem44.Name = "PrintPreviewBarItem44"
        '
        'PrintPreviewBarItem45
        '
        Me.PrintPreviewBarItem45.Caption = "XLSX File"
        Me.PrintPreviewBarItem45.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarItem45.Id = 49
        Me.PrintPreviewBarItem45.Name = "PrintPreviewBarItem45"
        '
        'PrintPreviewBarItem46
        '
        Me.PrintPreviewBarItem46.Caption = "RTF File"
        Me.PrintPreviewBarItem46.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarItem46.Id = 50
        Me.PrintPreviewBarItem46.Name = "PrintPreviewBarItem46"
        '
        'PrintPreviewBarItem47
        '
        Me.PrintPreviewBarItem47.Caption = "DOCX File"
        Me.PrintPreviewBarItem47.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendDocx
        Me.PrintPreviewBarItem47.Id = 51
        Me.PrintPreviewBarItem47.Name = "PrintPreviewBarItem47"
        '
        'PrintPreviewBarItem48
        '
        Me.PrintPreviewBarItem48.Caption = "Image File"
        Me.PrintPreviewBarItem48.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarItem48.Id = 52
        Me.PrintPreviewBarItem48.Name = "PrintPreviewBarItem48"
        '
        'PrintPreviewBarItem49
        '
        Me.PrintPreviewBarItem49.Caption = "Editing Fields"
        Me.PrintPreviewBarItem49.Command = DevExpress.XtraPrinting.PrintingSystemCommand.HighlightEditingFields
        Me.PrintPreviewBarItem49.Id = 53
        Me.PrintPreviewBarItem49.Name = "PrintPreviewBarItem49"
        '
        'PrintPreviewBarItem50
        '
        Me.PrintPreviewBarItem50.Caption = "Stop"
        Me.PrintPreviewBarItem50.Command = DevExpress.XtraPrinting.PrintingSystemCommand.StopPageBuilding
        Me.PrintPreviewBarItem50.Id = 54
        Me.PrintPreviewBarItem50.Name = "PrintPreviewBarItem50"
        '
        'BarSubItemOpenDesinger
        '
        Me.BarSubItemOpenDesinger.Caption = "Open Designer"
        Me.BarSubItemOpenDesinger.Id = 55
        Me.BarSubItemOpenDesinger.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpenSales), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemOpenPurchase)})
        Me.BarSubItemOpenDesinger.Name = "BarSubItemOpenDesinger"
        '
        'BarButtonItemOpenSales
        '
        Me.BarButtonItemOpenSales.Caption = "Sales Receipt"
        Me.BarButtonItemOpenSales.Id = 56
        Me.BarButtonItemOpenSales.Name = "BarButtonItemOpenSales"
        '
        'BarButtonItemOpenPurchase
        '
        Me.BarButtonItemOpenPurchase.Caption = "Purchase Receipt"
        Me.BarButtonItemOpenPurchase.Id = 57
        Me.BarButtonItemOpenPurchase.Name = "BarButtonItemOpenPurchase"
        '
        'BarSubItemRestorDesigner
        '
        Me.BarSubItemRestorDesigner.Caption = "Restore Designer"
        Me.BarSubItemRestorDesigner.Id = 58
        Me.BarSubItemRestorDesigner.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRestorSales), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemRestorPurchase)})
        Me.BarSubItemRestorDesigner.Name = "BarSubItemRestorDesigner"
        '
        'BarButtonItemRestorSales
        '
        Me.BarButtonItemRestorSales.Caption = "Sales Receipt"
        Me.BarButtonItemRestorSales.Id = 59
        Me.BarButtonItemRestorSales.Name = "BarButtonItemRestorSales"
        '
        'BarButtonItemRestorPurchase
        '
        Me.BarButtonItemRestorPurchase.Caption = "Purchase Receipt"
        Me.BarButtonItemRestorPurchase.Id = 60
        Me.BarButtonItemRestorPurchase.Name = "BarButtonItemRestorPurchase"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PrintPreviewRibbonPageGroup2, Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Print Preview"
        '
        'PrintPreviewRibbonPageGroup2
        '
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem9)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem10)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem16)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem17)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem26)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem32)
        Me.PrintPreviewRibbonPageGroup2.ItemLinks.Add(Me.PrintPreviewBarItem36)
        Me.PrintPreviewRibbonPageGroup2.Name = "PrintPreviewRibbonPageGroup2"
        Me.PrintPreviewRibbonPageGroup2.Text = "Print"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItemOpenDesinger)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarSubItemRestorDesigner)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Receipt Designer"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarStaticItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ProgressBarEditItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewBarItem50)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.PrintPreviewStaticItem2)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.ZoomTrackBarEditItem1)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 608)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1095, 25)
        '
        'DocumentViewerRibbonController1
        '
        Me.DocumentViewerRibbonController1.DocumentViewer = Me.DocumentViewer1
        Me.DocumentViewerRibbonController1.RibbonControl = Me.RibbonControl1
        Me.DocumentViewerRibbonController1.RibbonStatusBar = Me.RibbonStatusBar1
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 48)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grdInvoiceList)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.DocumentViewer1)
        Me.SplitContainerControl1.Panel2.MinSize = 50
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1095, 560)
        Me.SplitContainerControl1.SplitterPosition = 343
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'grdInvoiceList
        '
        Me.grdInvoiceList.DataSource = Me.VwInvoiceParentBindingSource
        Me.grdInvoiceList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdInvoiceList.Location = New System.Drawing.Point(0, 84)
        Me.grdInvoiceList.MainView = Me.GridView1
        Me.grdInvoiceList.Name = "grdInvoiceList"
        Me.grdInvoiceList.Size = New System.Drawing.Size(747, 476)
        Me.grdInvoiceList.TabIndex = 1
        Me.grdInvoiceList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'VwInvoiceParentBindingSource
        '
        Me.VwInvoiceParentBindingSource.DataSource = GetType(SparkPOSUI.vwInvoiceParent)
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInv_id, Me.colInvoicetype_id, Me.colPOSStation, Me.colinv_sysref, Me.colSysRef, Me.colinv_user_ref, Me.colAccount_id, Me.colContact_id, Me.colinv_curr, Me.colinv_rate, Me.colinv_total, Me.colinv_disc, Me.colinv_discpercent, Me.colinv_vat, Me.colinv_remark, Me.colinv_status, Me.colIsPosted, Me.colWorkPeriod_Id, Me.colCreateBy, Me.colCreateDate, Me.colEditedBy, Me.colEditedDate, Me.colDeleted, Me.colComputerName, Me.colRound, Me.colStatus, Me.colCurrCode, Me.colCurrName, Me.colCurrSymbol, Me.colInvoiceTypeCode, Me.colinv_gtotal})
        Me.GridView1.GridControl = Me.grdInvoiceList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colInv_id
        '
        Me.colInv_id.FieldName = "Inv_id"
        Me.colInv_id.Name = "colInv_id"
        '
        'colInvoicetype_id
        '
        Me.colInvoicetype_id.FieldName = "Invoicetype_id"
        Me.colInvoicetype_id.Name = "colInvoicetype_id"
        '
        'colPOSStation
        '
        Me.colPOSStation.Caption = "POSStation"
        Me.colPOSStation.FieldName = "POSStation"
        Me.colPOSStation.Name = "colPOSStation"
        '
        'colinv_sysref
        '
        Me.colinv_sysref.Caption = "Ref."
        Me.colinv_sysref.FieldName = "inv_sysref"
        Me.colinv_sysref.Name = "colinv_sysref"
        '
        'colSysRef
        '
        Me.colSysRef.Caption = "Ref."
        Me.colSysRef.FieldName = "SysRef"
        Me.colSysRef.Name = "colSysRef"
        Me.colSysRef.Visible = True
        Me.colSysRef.VisibleIndex = 1
        Me.colSysRef.Width = 134
        '
        'colinv_user_ref
        '
        Me.colinv_user_ref.FieldName = "inv_user_ref"
        Me.colinv_user_ref.Name = "colinv_user_ref"
        '
        'colAccount_id
        '
        Me.colAccount_id.FieldName = "Account_id"
        Me.colAccount_id.Name = "colAccount_id"
        '
        'colContact_id
        '
        Me.colContact_id.FieldName = "Contact_id"
        Me.colContact_id.Name = "colContact_id"
        '
        'colinv_curr
        '
        Me.colinv_curr.FieldName = "inv_curr"
        Me.colinv_curr.Name = "colinv_curr"
        '
        'colinv_rate
        '
        Me.colinv_rate.FieldName = "inv_rate"
        Me.colinv_rate.Name = "colinv_rate"
        '
        'colinv_total
        '
        Me.colinv_total.Caption = "Total"
        Me.colinv_total.DisplayFormat.FormatString = "n2"
        Me.colinv_total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_total.FieldName = "inv_total"
        Me.colinv_total.Name = "colinv_total"
        Me.colinv_total.Visible = True
        Me.colinv_total.VisibleIndex = 4
        Me.colinv_total.Width = 62
        '
        'colinv_disc
        '
        Me.colinv_disc.Caption = "Discount"
        Me.colinv_disc.DisplayFormat.FormatString = "n2"
        Me.colinv_disc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_disc.FieldName = "inv_disc"
        Me.colinv_disc.Name = "colinv_disc"
        Me.colinv_disc.Visible = True
        Me.colinv_disc.VisibleIndex = 5
        Me.colinv_disc.Width = 70
        '
        'colinv_discpercent
        '
        Me.colinv_discpercent.FieldName = "inv_discpercent"
        Me.colinv_discpercent.Name = "colinv_discpercent"
        '
        'colinv_vat
        '
        Me.colinv_vat.Caption = "VAT"
        Me.colinv_vat.DisplayFormat.FormatString = "n2"
        Me.colinv_vat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_vat.FieldName = "inv_vat"
        Me.colinv_vat.Name = "colinv_vat"
        Me.colinv_vat.Visible = True
        Me.colinv_vat.VisibleIndex = 6
        Me.colinv_vat.Width = 50
        '
        'colinv_remark
        '
        Me.colinv_remark.Caption = "Remark"
        Me.colinv_remark.FieldName = "inv_remark"
        Me.colinv_remark.Name = "colinv_remark"
        '
        'colinv_status
        '
        Me.colinv_status.Caption = "Status"
        Me.colinv_status.FieldName = "inv_status"
        Me.colinv_status.Name = "colinv_status"
        '
        'colIsPosted
        '
        Me.colIsPosted.FieldName = "IsPosted"
        Me.colIsPosted.Name = "colIsPosted"
        '
        'colWorkPeriod_Id
        '
        Me.colWorkPeriod_Id.FieldName = "WorkPeriod_Id"
        Me.colWorkPeriod_Id.Name = "colWorkPeriod_Id"
        '
        'colCreateBy
        '
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        '
        'colCreateDate
        '
        Me.colCreateDate.Caption = "Date"
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        Me.colCreateDate.Visible = True
        Me.colCreateDate.VisibleIndex = 9
        Me.colCreateDate.Width = 120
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
        'colComputerName
        '
        Me.colComputerName.FieldName = "ComputerName"
        Me.colComputerName.Name = "colComputerName"
        '
        'colRound
        '
        Me.colRound.Caption = "Round"
        Me.colRound.DisplayFormat.FormatString = "n2"
        Me.colRound.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRound.FieldName = "Round"
        Me.colRound.Name = "colRound"
        Me.colRound.Visible = True
        Me.colRound.VisibleIndex = 7
        Me.colRound.Width = 56
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 2
        Me.colStatus.Width = 54
        '
        'colCurrCode
        '
        Me.colCurrCode.FieldName = "CurrCode"
        Me.colCurrCode.Name = "colCurrCode"
        '
        'colCurrName
        '
        Me.colCurrName.FieldName = "CurrName"
        Me.colCurrName.Name = "colCurrName"
        '
        'colCurrSymbol
        '
        Me.colCurrSymbol.Caption = "Currency"
        Me.colCurrSymbol.FieldName = "CurrSymbol"
        Me.colCurrSymbol.Name = "colCurrSymbol"
        Me.colCurrSymbol.Visible = True
        Me.colCurrSymbol.VisibleIndex = 3
        Me.colCurrSymbol.Width = 82
        '
        'colInvoiceTypeCode
        '
        Me.colInvoiceTypeCode.Caption = "Code"
        Me.colInvoiceTypeCode.FieldName = "InvoiceTypeCode"
        Me.colInvoiceTypeCode.Name = "colInvoiceTypeCode"
        Me.colInvoiceTypeCode.Visible = True
        Me.colInvoiceTypeCode.VisibleIndex = 0
        Me.colInvoiceTypeCode.Width = 44
        '
        'colinv_gtotal
        '
        Me.colinv_gtotal.Caption = "G. Total"
        Me.colinv_gtotal.DisplayFormat.FormatString = "n2"
        Me.colinv_gtotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_gtotal.FieldName = "inv_gtotal"
        Me.colinv_gtotal.Name = "colinv_gtotal"
        Me.colinv_gtotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "inv_gtotal", "{0:n2}")})
        Me.colinv_gtotal.Visible = True
        Me.colinv_gtotal.VisibleIndex = 8
        Me.colinv_gtotal.Width = 140

        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(747, 84)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtSysref)
        Me.GroupControl2.Controls.Add(Me.lblPOSStation)
        Me.GroupControl2.Controls.Add(Me.lookupPOSStation)
        Me.GroupControl2.Controls.Add(Me.btnFilter)
        Me.GroupControl2.Controls.Add(Me.lblInvoiceType)
        Me.GroupControl2.Controls.Add(Me.LookupInvoiceType)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.cboStatus)
        Me.GroupControl2.Controls.Add(Me.btnClearFilter)
        Me.GroupControl2.Controls.Add(Me.lblFromDate)
        Me.GroupControl2.Controls.Add(Me.dteFromDate)
        Me.GroupControl2.Controls.Add(Me.lblTillDate)
        Me.GroupControl2.Controls.Add(Me.dteTillDate)
        Me.GroupControl2.Controls.Add(Me.btnSaveLayout)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(747, 83)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "GroupControl2"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(3, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 14)
        Me.LabelControl5.TabIndex = 20
        Me.LabelControl5.Text = "Sys. reference"
        '
        'txtSysref
        '
        Me.txtSysref.Location = New System.Drawing.Point(88, 5)
        Me.txtSysref.Name = "txtSysref"
        Me.txtSysref.Size = New System.Drawing.Size(136, 20)
        Me.txtSysref.TabIndex = 21
        '
        'lblPOSStation
        '
        Me.lblPOSStation.Location = New System.Drawing.Point(230, 8)
        Me.lblPOSStation.Name = "lblPOSStation"
        Me.lblPOSStation.Size = New System.Drawing.Size(66, 14)
        Me.lblPOSStation.TabIndex = 22
        Me.lblPOSStation.Text = "POS Station"
        '
        'lookupPOSStation
        '
        Me.lookupPOSStation.Location = New System.Drawing.Point(307, 5)
        Me.lookupPOSStation.Name = "lookupPOSStation"
        Me.lookupPOSStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.lookupPOSStation.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[True]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("POSName", "POS Name")})
        Me.lookupPOSStation.Properties.DisplayMember = "POSName"
        Me.lookupPOSStation.Properties.NullText = ""
        Me.lookupPOSStation.Properties.ValueMember = "ID"
        Me.lookupPOSStation.Size = New System.Drawing.Size(136, 20)
        Me.lookupPOSStation.TabIndex = 23
        '
        'btnFilter
        '
        Me.btnFilter.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnFilter.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilter.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnFilter.Appearance.Options.UseBackColor = True
        Me.btnFilter.Appearance.Options.UseFont = True
        Me.btnFilter.Appearance.Options.UseForeColor = True
        Me.btnFilter.Location = New System.Drawing.Point(449, 3)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(120, 24)
        Me.btnFilter.TabIndex = 30
        Me.btnFilter.Text = "Filter"
        '
        'lblInvoiceType
        '
        Me.lblInvoiceType.Location = New System.Drawing.Point(3, 34)
        Me.lblInvoiceType.Name = "lblInvoiceType"
        Me.lblInvoiceType.Size = New System.Drawing.Size(68, 14)
        Me.lblInvoiceType.TabIndex = 24
        Me.lblInvoiceType.Text = "Invoice Type"
        '
        'LookupInvoiceType
        '
        Me.LookupInvoiceType.Location = New System.Drawing.Point(88, 31)
        Me.LookupInvoiceType.Name = "LookupInvoiceType"
        Me.LookupInvoiceType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookupInvoiceType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("InvoiceTypeCode", "Code")})
        Me.LookupInvoiceType.Properties.DisplayMember = "InvoiceTypeCode"
        Me.LookupInvoiceType.Properties.NullText = ""
        Me.LookupInvoiceType.Properties.ValueMember = "Invoicetype_id"
        Me.LookupInvoiceType.Size = New System.Drawing.Size(136, 20)
        Me.LookupInvoiceType.TabIndex = 25
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(230, 34)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 14)
        Me.LabelControl1.TabIndex = 26
        Me.LabelControl1.Text = "Status"
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(307, 31)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboStatus.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Value", "Status")})
        Me.cboStatus.Properties.DisplayMember = "Value"
        Me.cboStatus.Properties.NullText = ""
        Me.cboStatus.Properties.ValueMember = "Key"
        Me.cboStatus.Size = New System.Drawing.Size(136, 20)
        Me.cboStatus.TabIndex = 27
        '
        'btnClearFilter
        '
        Me.btnClearFilter.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearFilter.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClearFilter.Appearance.Options.UseBackColor = True
        Me.btnClearFilter.Appearance.Options.UseFont = True
        Me.btnClearFilter.Appearance.Options.UseForeColor = True
        Me.btnClearFilter.Location = New System.Drawing.Point(449, 29)
        Me.btnClearFilter.Name = "btnClearFilter"
        Me.btnClearFilter.Size = New System.Drawing.Size(120, 24)
        Me.btnClearFilter.TabIndex = 31
        Me.btnClearFilter.Text = "Clear"
        '
        'lblFromDate
        '
        Me.lblFromDate.Location = New System.Drawing.Point(3, 60)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(57, 14)
        Me.lblFromDate.TabIndex = 28
        Me.lblFromDate.Text = "From Date"
        '
        'dteFromDate
        '
        Me.dteFromDate.EditValue = Nothing
        Me.dteFromDate.Location = New System.Drawing.Point(88, 57)
        Me.dteFromDate.Name = "dteFromDate"
        Me.dteFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteFromDate.Size = New System.Drawing.Size(136, 20)
        Me.dteFromDate.TabIndex = 33
        '
        'lblTillDate
        '
        Me.lblTillDate.Location = New System.Drawing.Point(230, 60)
        Me.lblTillDate.Name = "lblTillDate"
        Me.lblTillDate.Size = New System.Drawing.Size(44, 14)
        Me.lblTillDate.TabIndex = 29
        Me.lblTillDate.Text = "Till Date"
        '
        'dteTillDate
        '
        Me.dteTillDate.EditValue = Nothing
        Me.dteTillDate.Location = New System.Drawing.Point(307, 57)
        Me.dteTillDate.Name = "dteTillDate"
        Me.dteTillDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteTillDate.Size = New System.Drawing.Size(136, 20)
        Me.dteTillDate.TabIndex = 34
        '
        'btnSaveLayout
        '
        Me.btnSaveLayout.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnSaveLayout.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveLayout.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveLayout.Appearance.Options.UseBackColor = True
        Me.btnSaveLayout.Appearance.Options.UseFont = True
        Me.btnSaveLayout.Appearance.Options.UseForeColor = True
        Me.btnSaveLayout.Location = New System.Drawing.Point(449, 55)
        Me.btnSaveLayout.Name = "btnSaveLayout"
        Me.btnSaveLayout.Size = New System.Drawing.Size(120, 24)
        Me.btnSaveLayout.TabIndex = 32
        Me.btnSaveLayout.Text = "Save Layout"
        '
        'DocumentViewer1
        '
        Me.DocumentViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewer1.IsMetric = False
        Me.DocumentViewer1.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewer1.Name = "DocumentViewer1"
        Me.DocumentViewer1.Size = New System.Drawing.Size(343, 560)
        Me.DocumentViewer1.TabIndex = 0
        '
        'UCInvoiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "UCInvoiceList"
        Me.Size = New System.Drawing.Size(1095, 633)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentViewerRibbonController1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.grdInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VwInvoiceParentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtSysref.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupInvoiceType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents colInv_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoicetype_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSStation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_sysref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_user_ref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContact_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_curr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_rate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_disc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_discpercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_vat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_gtotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_remark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsPosted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkPeriod_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComputerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRound As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrSymbol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceTypeCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DocumentViewer1 As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSysref As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnClearFilter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblInvoiceType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LookupInvoiceType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblPOSStation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupPOSStation As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboStatus As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents lblTillDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFromDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFilter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dteTillDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents PrintPreviewRibbonPageGroup2 As DevExpress.XtraPrinting.Preview.PrintPreviewRibbonPageGroup
    Friend WithEvents colSysRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarSubItemOpenDesinger As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemOpenSales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemOpenPurchase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItemRestorDesigner As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemRestorSales As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemRestorPurchase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveLayout As DevExpress.XtraEditors.SimpleButton

#End Region
End Class
