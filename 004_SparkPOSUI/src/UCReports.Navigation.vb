' Manages which report pages appear in the reports tab control. On load every report page is taken
' out of the tab control. Each report button puts its page back, selects it and prepares that
' page's inputs: date editors, lookup data sources, a previously saved custom layout and an
' emptied document viewer. The data loaders and refresh handlers for the pages live in the other
' part of UCReports, and they check blnLoading, which is cleared here only after the pages are
' removed. Closing a tab through its close button removes the page without disposing it, so its
' button can add it back later.
Imports DevExpress.Xpo
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.UI
Imports DevExpress.Snap.Core.API
Imports System.Data.SQLite
Imports Spark.Core.BL
Imports Spark.Core
Imports System.Management
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Export
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraSpreadsheet.Commands
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraTab
Imports DevExpress.XtraTab.ViewInfo

Partial Public Class UCReports

    Private Sub UCReports_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' All seven report pages start out of the tab control; each one is added back only by its
        ' button's Click handler below.
        XtraTabPage.TabPages.Remove(pgWorkPeriodRpt)
        XtraTabPage.TabPages.Remove(pgItemSalesRpt)
        XtraTabPage.TabPages.Remove(pgListOfInvoicesRpt)
        XtraTabPage.TabPages.Remove(pgListOfAccountsRpt)
        XtraTabPage.TabPages.Remove(pgZReport)
        XtraTabPage.TabPages.Remove(pgCostReport)
        XtraTabPage.TabPages.Remove(pgItemStatistics)
        ' Cleared last so that handlers guarded by blnLoading do nothing while the pages are still
        ' being removed.
        blnLoading = False
    End Sub

    Private Sub btnWorkPeriodRpt_Click(sender As Object, e As EventArgs) Handles btnWorkPeriodRpt.Click
        XtraTabPage.TabPages.Add(pgWorkPeriodRpt)
        XtraTabPage.SelectedTabPage = pgWorkPeriodRpt
        LoadDataWorkPeriod()
    End Sub

    Private Sub btnItemSalesRpt_Click(sender As Object, e As EventArgs) Handles btnItemSalesRpt.Click
        XtraTabPage.TabPages.Add(pgItemSalesRpt)
        XtraTabPage.SelectedTabPage = pgItemSalesRpt
        ' Both dates default to today before LoadDataItemSales runs, because that method filters
        ' the work-period lookup by these two editors.
        dteItemSalesFrom.DateTime = DateTime.Now
        dteItemSalesTill.DateTime = DateTime.Now
        LoadDataItemSales()
        ' GetSetting reads a saved layout file name from the per-user Visual Basic settings area
        ' and returns an empty string when none was saved; in that case LoadLayout is skipped and
        ' the report keeps its built-in layout.
        StrCustomReportItemSales = GetSetting("SparkPOS", "Custom Reports", "ItemSalesReport", "")
        If StrCustomReportItemSales <> "" Then
            XtraItemSales.LoadLayout(StrCustomReportItemSales)
        End If
        ' Clears any document left from an earlier run, so the viewer stays empty until the report
        ' is refreshed.
        DocumentViewerItemSales.DocumentSource = Nothing
    End Sub

    Private Sub btnListOfInvoicesRpt_Click(sender As Object, e As EventArgs) Handles btnListOfInvoicesRpt.Click
        XtraTabPage.TabPages.Add(pgListOfInvoicesRpt)
        XtraTabPage.SelectedTabPage = pgListOfInvoicesRpt
        dteInvoiceListFrom.DateTime = DateTime.Now
        dteInvoiceListTill.DateTime = DateTime.Now
        With LookupTransactionType
            ' The same list backs the transaction-type condition that btnRefreshInvoiceList_Click
            ' adds to its filter.
            .Properties.DataSource = ListRespond.TransactionType
        End With
        DocumentViewerInvoiceList.DocumentSource = Nothing
    End Sub

    Private Sub btnListOfAccountsRpt_Click(sender As Object, e As EventArgs) Handles btnListOfAccountsRpt.Click
        XtraTabPage.TabPages.Add(pgListOfAccountsRpt)
        XtraTabPage.SelectedTabPage = pgListOfAccountsRpt
        DocumentViewerAccountList.DocumentSource = Nothing
    End Sub

    Private Sub btnZReport_Click(sender As Object, e As EventArgs) Handles btnZReport.Click
        XtraTabPage.TabPages.Add(pgZReport)
        XtraTabPage.SelectedTabPage = pgZReport

        StrCustomReportZ = GetSetting("SparkPOS", "Custom Reports", "ZReport", "")
        If StrCustomReportZ <> "" Then
            XtraZReport.LoadLayout(StrCustomReportZ)
        End If
        ' Fills the work-period grid, and grdWorkPeriodZrpt_Click then builds the report from
        ' whichever row is focused.
        LoadZReport()
        DocumentViewerZrpt.DocumentSource = Nothing

    End Sub

    Private Sub BtnCostRpt_Click(sender As Object, e As EventArgs) Handles btnCostRpt.Click
        XtraTabPage.TabPages.Add(pgCostReport)
        XtraTabPage.SelectedTabPage = pgCostReport
        With LookUpCategory
            .Properties.DataSource = ListRespond.CategoryList
        End With
    End Sub

    Private Sub BtnItemStatistics_Click(sender As Object, e As EventArgs) Handles btnItemStatistics.Click
        XtraTabPage.TabPages.Add(pgItemStatistics)
        XtraTabPage.SelectedTabPage = pgItemStatistics
        ' The range defaults to the seven days up to now.
        dteFromItemStatistics.DateTime = DateTime.Now.AddDays(-7)
        dteTillItemStatistics.DateTime = DateTime.Now
        With cboItemsItemStatistics
            .Properties.DataSource = ListRespond.vwStockList("")
            .Properties.DisplayMember = "NameUOM"
            .Properties.ValueMember = "StockDetail_id"
        End With

        With cboCategoryItemStatistics
            .Properties.DataSource = ListRespond.CategoryList
            .Properties.DisplayMember = "Cat_name"
            .Properties.ValueMember = "Cat_id"
        End With

        With cboTransTypeItemStatistics
            .Properties.DataSource = ListRespond.TransactionType
            .Properties.DisplayMember = "TransactionType"
            .Properties.ValueMember = "ID"
        End With

        With cboPOSstationItemStatistics
            .Properties.DataSource = ListRespond.POSStation
            .Properties.DisplayMember = "POSName"
            .Properties.ValueMember = "ID"
        End With

        With cboUsersItemStatistics
            .Properties.DataSource = ListRespond.UserList
            .Properties.DisplayMember = "UserName"
            ' User names serve as both display text and value, so the selected value is the name
            ' itself.
            .Properties.ValueMember = "UserName"
        End With

        StrCustomReportItemStatistics = GetSetting("SparkPOS", "Custom Reports", "ItemStatistics", "")
        If StrCustomReportItemStatistics <> "" Then
            XtraItemStatistics.LoadLayout(StrCustomReportItemStatistics)
        End If
        DocumentViewerItemStatistics.DocumentSource = Nothing
    End Sub


    Private Sub XtraTabPage_CloseButtonClick(sender As Object, e As EventArgs) Handles XtraTabPage.CloseButtonClick
        Dim tabControl As XtraTabControl = CType(sender, XtraTabControl)
        ' ClosePageButtonEventArgs.Page is the tab whose close button was pressed, which need not
        ' be the selected tab.
        Dim hitInfo As ClosePageButtonEventArgs = TryCast(e, ClosePageButtonEventArgs)
        tabControl.TabPages.Remove(TryCast(hitInfo.Page, XtraTabPage))

    End Sub

    Private Sub BtnHide_Click(sender As Object, e As EventArgs) Handles btnHide.Click
        ' Hide and Show swap the two group controls, so exactly one of them is visible after
        ' either click.
        GroupControl1.Visible = False
        GroupControl2.Visible = True
    End Sub

    Private Sub btnShow_Click(sender As Object, e As EventArgs) Handles btnShow.Click
        GroupControl1.Visible = True
        GroupControl2.Visible = False
    End Sub

#Region "Function"


#End Region

End Class
