Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports Spark.Core

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any code in this assembly reach these controls. WithEvents lets methods attach
    ''' to a field through a Handles clause, and assigning a new object to the field moves those
    ''' handlers to the new object. Until a control is assigned, its field is Nothing, and touching
    ''' it throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents dteItemSalesTill As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' A DocumentViewer shows only the document source it is given. Giving it another source
    ''' replaces the preview instead of adding pages to it.
    ''' </summary>
    Friend WithEvents DocumentViewerItemSales As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A LookUpEdit's EditValue holds the key value of the row chosen from its data source. It
    ''' stays Nothing while no row is chosen, so code that reads it as a key needs that case
    ''' handled.
    ''' </summary>
    Friend WithEvents lookupItemSalesWP As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl7 As DevExpress.XtraEditors.PanelControl
    ''' <summary>
    ''' A SimpleButton raises Click. Because the field is WithEvents, a handler binds to it by name
    ''' through Handles, so renaming the field means renaming it in every Handles clause too.
    ''' </summary>
    Friend WithEvents btnCloseAccountList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefreshAccountList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrintAccountList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl6 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DocumentViewerAccountList As DevExpress.XtraPrinting.Preview.DocumentViewer
    Friend WithEvents btnRefreshWorkPeriod As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCostRpt As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReportDesignerItemSales As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' cmsItemSalesReport, cmsZReport and cmsItemStatisticsReport each pair a designer item with a
    ''' restore item. These are the same three reports that have a designer button and a
    ''' StrCustomReport string further down.
    ''' </summary>
    Friend WithEvents cmsItemSalesReport As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' A ToolStripMenuItem raises its own Click when it is chosen from its strip. The designer item
    ''' and the restore item of each pair therefore need separate handlers, or one handler that
    ''' checks the sender.
    ''' </summary>
    Friend WithEvents tsmItemSalesReportDesigner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmItemSalesRestoreDesigner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsZReport As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmZReportDesigner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmZReportRestoreDesigner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnReportDesignerZ As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' barDockControlLeft, Top, Bottom and Right are the four edges where the bar manager docks its
    ''' bars. All four are declared here, and a bar can dock to any edge that has one.
    ''' </summary>
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' The bbi, mi and PrintPreviewBarCheckItem fields that follow are preview toolbar commands of
    ''' the kind this manager hosts. Declaration order does not tie them to any one viewer.
    ''' </summary>
    Friend WithEvents DocumentViewerBarManager1 As DevExpress.XtraPrinting.Preview.DocumentViewerBarManager
    ''' <summary>
    ''' PreviewBar1 is a bar that the manager holds. A bar item shows up in it only through a link
    ''' on that bar, so declaring an item does not by itself show it.
    ''' </summary>
    Friend WithEvents PreviewBar1 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents bbiDocumentMap As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiParameters As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiThumbnails As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiFind As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiHighlightEditingFields As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiCustomize As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiOpen As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiSave As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiPrint As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiPrintDirect As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiPageSetup As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiEditPageHF As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiScale As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiHandTool As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiMagnifier As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiZoomOut As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    ''' <summary>
    ''' ZoomBarEditItem is an editor item, and its in-place editor comes from a repository item:
    ''' here, the combo box declared on the next line. Changing how the zoom box looks or behaves
    ''' therefore means changing that repository item, not bbiZoom.
    ''' </summary>
    Friend WithEvents bbiZoom As DevExpress.XtraPrinting.Preview.ZoomBarEditItem
    Friend WithEvents PrintPreviewRepositoryItemComboBox1 As DevExpress.XtraPrinting.Preview.PrintPreviewRepositoryItemComboBox
    Friend WithEvents bbiZoomIn As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiShowFirstPage As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiShowPrevPage As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiShowNextPage As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiShowLastPage As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiMultiplePages As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiFillBackground As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiWatermark As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiExportFile As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents bbiSendFile As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PrintPreviewStaticItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewStaticItem
    Friend WithEvents verticalSpaceItem As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' ProgressBarEditItem1 follows the same split: RepositoryItemProgressBar1 on the next line
    ''' describes the editor, and the bar item shows it.
    ''' </summary>
    Friend WithEvents ProgressBarEditItem1 As DevExpress.XtraPrinting.Preview.ProgressBarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents PrintPreviewBarItem1 As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem

    ''' <summary>
    ''' Dim at class level declares a Private field. These strings start as Nothing, not as empty
    ''' strings, so a null check and an empty check are different tests here. There is one string
    ''' for each report that has designer and restore menu items.
    ''' </summary>
    Dim StrCustomReportItemSales As String
    ''' <summary>
    ''' These strings are Private, and a Private field is shared by every partial declaration of
    ''' UCReports. Any part of this class can read or overwrite them, but no other class can. A
    ''' change made in one part of the class is therefore seen by all the others.
    ''' </summary>
    Dim StrCustomReportZ As String
    Dim StrCustomReportItemStatistics As String

End Class
