Partial Class UCInvoiceList
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Component Designer generated code"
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
