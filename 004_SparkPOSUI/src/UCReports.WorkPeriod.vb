' Fills and refreshes the work-period, Z-report, invoice-list and item-sales report pages of
' UCReports. Lookups and grids take non-deleted rows of the vwWorkPeriod view through
' Fuctions.GetAllWithoutDeleted. Refresh handlers build a SQL filter from the page's editors and
' pass it to MyData. They bind the returned DataTable to the page's XtraReport, call
' CreateDocument and hand the report to that page's document viewer. The Z report adds three
' subreports and a company header, and its layout can be replaced through the designer, stored
' with SaveSetting and read back with GetSetting each time the report is built.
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

Partial Public Class UCReports


#Region "WorkPeriod"
    Private Sub LoadDataWorkPeriod()
        ' Empty filter and sort arguments are passed, so the lookup receives every non-deleted
        ' work period with no sort order.
        tblWP = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", "", "")
        With lookupWorkPeriod
            .Properties.DataSource = tblWP
        End With
    End Sub

    Private Sub btnPrintWP_Click(sender As Object, e As EventArgs) Handles btnPrintWP.Click
        printToolWorkPeriod.Print()
    End Sub

    Private Sub btnCloseWP_Click(sender As Object, e As EventArgs) Handles btnCloseWP.Click
        XtraTabPage.TabPages.Remove(pgWorkPeriodRpt)
    End Sub

    Private Sub lookupWorkPeriod_Validated(sender As Object, e As EventArgs) Handles lookupWorkPeriod.Validated

    End Sub

    Private Sub btnRefreshWorkPeriod_Click(sender As Object, e As EventArgs) Handles btnRefreshWorkPeriod.Click
        ' Does nothing until UCReports_Load has cleared blnLoading.
        If blnLoading = True Then Exit Sub
        Dim loadingFrm As New WaitDialogForm("Loading Data Please Wait")
        Dim filter As String = ""
        Dim Msg As String = ""

        ' Without a selected work period both the filter and the label text stay empty, so
        ' GetInvoiceList receives no condition.
        If IsDBNullOrEmptyString(lookupWorkPeriod.EditValue) = False Then
            ' Single quotes in the id are doubled so the value stays inside the SQL string
            ' literal; an id of a'b becomes 'a''b'.
            filter = "WorkPeriod_Id = '" & lookupWorkPeriod.EditValue.ToString.Replace("'", "''") & "' "
            Msg = "Work period : " & lookupWorkPeriod.Text.ToString
        End If

        Try
            tblWPrpt = MyData.GetInvoiceList(filter)
            With XtraWorkPeriod
                .DataSource = tblWPrpt
                .XrLabelDates.Text = Msg
                .CreateDocument()
            End With
            DocumentViewerWorkPeriod.DocumentSource = XtraWorkPeriod
            ' The wait dialog is closed on success and again in the Catch before rethrowing, so it
            ' does not stay open when this Try fails.
            loadingFrm.Close()
        Catch ex As Exception
            loadingFrm.Close()
            Throw ex
        End Try
    End Sub

#End Region

#Region "ZReport"

    Private Sub LoadZReport()
        ' Rows are sorted by StartDate descending, so the newest work periods come first.
        tblZrpt = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", "", "StartDate DESC")
        grdWorkPeriodZrpt.DataSource = tblZrpt
    End Sub

    Private Sub grdWorkPeriodZrpt_Click(sender As Object, e As EventArgs) Handles grdWorkPeriodZrpt.Click
        ' A click that leaves no valid focused row, such as on an empty grid, exits before any
        ' query runs.
        If grdViewWorkPeriodZrpt.IsValidRowHandle(grdViewWorkPeriodZrpt.FocusedRowHandle) = False Then
            Exit Sub
        End If

        Dim rptSubPayments As New SubrptZReport_Payment
        Dim rptSubDailyTotals As New SubrptZReport_DailyTotals
        Dim rptSubFooter As New SubrptZReport_Footer
        Dim tblItemReport As New DataTable
        Dim tblPayment As New DataTable
        Dim tblDaily As New DataTable
        Dim tblFooter As New DataTable

        Try
            ' All four queries use the focused row's WorkPeriod_Id; the item table feeds the main
            ' report and the other three tables feed the subreports.
            tblItemReport = MyData.GetItemByCategory(grdViewWorkPeriodZrpt.GetFocusedRowCellValue("WorkPeriod_Id").ToString, "")
            tblPayment = MyData.GetPaymentInfo(grdViewWorkPeriodZrpt.GetFocusedRowCellValue("WorkPeriod_Id").ToString)
            tblDaily = MyData.GetDailyTotals(grdViewWorkPeriodZrpt.GetFocusedRowCellValue("WorkPeriod_Id").ToString)
            tblFooter = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", " WorkPeriod_Id = '" & grdViewWorkPeriodZrpt.GetFocusedRowCellValue("WorkPeriod_Id").ToString.Replace("'", "''") & "' ", "")

            rptSubPayments.DataSource = tblPayment
            rptSubDailyTotals.DataSource = tblDaily
            rptSubFooter.DataSource = tblFooter

            With XtraZReport
                ' The saved layout is reloaded before the data and subreports are assigned, so
                ' those assignments apply to the report as laid out by the loaded file.
                StrCustomReportZ = GetSetting("SparkPOS", "Custom Reports", "ZReport", "")
                If StrCustomReportZ <> "" Then
                    .LoadLayout(StrCustomReportZ)
                End If
                .DataSource = tblItemReport
                .XrSubreport1.ReportSource = rptSubPayments
                .XrSubreport2.ReportSource = rptSubDailyTotals
                .XrSubreport3.ReportSource = rptSubFooter
                ' The header is built from the first row of Helper.dtSetting, so that table needs
                ' at least one row holding these five columns.
                .XrTitle.Text = Helper.dtSetting.Rows(0)("CompanyName").ToString & _
                    vbCrLf & Helper.dtSetting.Rows(0)("Address").ToString & _
                    vbCrLf & "Phone: " & Helper.dtSetting.Rows(0)("Phone").ToString & _
                    vbCrLf & "Mobile: " & Helper.dtSetting.Rows(0)("Mobile").ToString & _
                    vbCrLf & "RegNumber: " & Helper.dtSetting.Rows(0)("VATRegNum").ToString
                .CreateDocument()
            End With
            DocumentViewerZrpt.DocumentSource = XtraZReport

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub dteSearchZrpt_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles dteSearchZrpt.ButtonClick
        If blnLoading = True Then Exit Sub
        If e.Button.Kind = ButtonPredefines.Delete Then
            ' The Delete button clears the date and reloads the unfiltered list, newest start date
            ' first.
            dteSearchZrpt.DateTime = Nothing
            LoadZReport()
        End If
    End Sub

    Private Sub dteSearchZrpt_EditValueChanged(sender As Object, e As EventArgs) Handles dteSearchZrpt.EditValueChanged
        If blnLoading = True Then Exit Sub
        If IsDBNullOrEmptyString(dteSearchZrpt.EditValue) = False Then
            ' Style 112 turns StartDate into eight digits, year then month then day with no
            ' separators. That text is compared with the result of MyHelper.SQLdate, so the time
            ' of day is ignored and every work period started on the chosen day matches.
            tblZrpt = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", " Convert(VARCHAR(8), StartDate, 112) = '" & MyHelper.SQLdate(dteSearchZrpt.DateTime) & "' ", " StartDate DESC")
            grdWorkPeriodZrpt.DataSource = tblZrpt
        End If
    End Sub

    Private Sub btnCloseZrpt_Click(sender As Object, e As EventArgs) Handles btnCloseZrpt.Click
        XtraTabPage.TabPages.Remove(pgZReport)
    End Sub

    Private Sub btnPrintZrpt_Click(sender As Object, e As EventArgs) Handles btnPrintZrpt.Click
        printToolZReport.Print()
    End Sub


    Private Sub BtnReportDesignerZ_Click(sender As Object, e As EventArgs) Handles btnReportDesignerZ.Click
        ' Opens the context menu at the cursor; its items either run the designer or restore the
        ' default layout.
        cmsZReport.Show(Control.MousePosition)
    End Sub

    Private Sub tsmZReportDesigner_Click(sender As Object, e As EventArgs) Handles tsmZReportDesigner.Click
        Dim loadingFrm As New WaitDialogForm("Saving Data Please Wait")

        Try
            StrCustomReportZ = GetSetting("SparkPOS", "Custom Reports", "ZReport", "")
            ' The wait dialog is pushed behind so the designer opens above it.
            loadingFrm.SendToBack()
            MyHelper.OpenDesigner(StrCustomReportZ, XtraZReport, btnPrintZrpt)
            ' Whatever StrCustomReportZ holds after the designer returns is stored as the Z report
            ' layout that later builds load.
            SaveSetting("SparkPOS", "Custom Reports", "ZReport", StrCustomReportZ)
            loadingFrm.BringToFront()
            loadingFrm.Close()
            MsgBox.Display("New Z Report Designer Saved as Default Report", frmMsg.ImagesType.Info)
            MsgBox.ShowDialog()
        Catch ex As Exception
            loadingFrm.Close()
            Throw ex
        End Try
    End Sub

    Private Sub tsmZReportRestoreDesigner_Click(sender As Object, e As EventArgs) Handles tsmZReportRestoreDesigner.Click
        Dim loadingFrm As New WaitDialogForm("Saving Data Please Wait")

        Try
            ' Storing an empty string makes later GetSetting calls return empty, so later builds
            ' skip LoadLayout.
            SaveSetting("SparkPOS", "Custom Reports", "ZReport", "")
            loadingFrm.Close()
            MsgBox.Display("Z Report Designer Restored to Default Report", frmMsg.ImagesType.Info)
            MsgBox.ShowDialog()
        Catch ex As Exception
            loadingFrm.Close()
            Throw ex
        End Try
    End Sub
#End Region

#Region "InvoiceList"
    Private Sub btnRefreshInvoiceList_Click(sender As Object, e As EventArgs) Handles btnRefreshInvoiceList.Click
        If blnLoading = True Then Exit Sub
        Dim filter As String = ""
        Dim Msg As String = ""
        ' The date condition is added only when both dates are set; a single date adds no date
        ' condition.
        If IsDBNullOrEmptyString(dteInvoiceListFrom.EditValue) = False AndAlso IsDBNullOrEmptyString(dteInvoiceListTill.EditValue) = False Then
            ' BETWEEN on the eight-digit year-month-day strings includes both end days in full;
            ' with From and Till on the same day, only that day's invoices match.
            filter = " (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteInvoiceListFrom.DateTime) & "' And '" & MyHelper.SQLdate(dteInvoiceListTill.DateTime) & "') "
            Msg = "Dates Between " & dteInvoiceListFrom.DateTime.ToShortDateString & " And " & dteInvoiceListTill.DateTime.ToShortDateString & " "
        End If
        If IsDBNullOrEmptyString(LookupTransactionType.EditValue) = False Then
            ' The transaction type is joined with AND when a date condition exists and otherwise
            ' becomes the whole filter. CInt needs a numeric edit value, and the number is left
            ' unquoted.
            If filter <> "" Then
                filter = filter & " AND TransactionType =  " & CInt(LookupTransactionType.EditValue)
            Else
                filter = " TransactionType =  " & CInt(LookupTransactionType.EditValue)
            End If
        End If

        Try
            tblInvoiceListrpt = MyData.GetInvoiceList(filter)
            With XtraInvoiceList
                .DataSource = tblInvoiceListrpt
                .XrLabelDates.Text = Msg
                .CreateDocument()
            End With
            DocumentViewerInvoiceList.DocumentSource = XtraInvoiceList

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub btnPrintInvoiceList_Click(sender As Object, e As EventArgs) Handles btnPrintInvoiceList.Click
        printToolInvoiceList.Print()
    End Sub

    Private Sub btnCloseInvoiceList_Click(sender As Object, e As EventArgs) Handles btnCloseInvoiceList.Click
        XtraTabPage.TabPages.Remove(pgListOfInvoicesRpt)
    End Sub

    Private Sub LookupTransactionType_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles LookupTransactionType.ButtonClick
        If e.Button.Kind = ButtonPredefines.Delete Then
            ' Clearing the value makes the next refresh leave out the transaction-type condition.
            LookupTransactionType.EditValue = Nothing
        End If
    End Sub

#End Region

#Region "ItemSales"
    Private Sub LoadDataItemSales()
        ' Keeps work periods that started on or after the From day and ended on or before the Till
        ' day, both compared as eight-digit year-month-day text, newest first. With both editors
        ' set to today, only periods that started and ended today appear.
        tblWPItemSales = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", " Convert(VARCHAR(8), StartDate, 112) >= '" & MyHelper.SQLdate(dteItemSalesFrom.DateTime) & _
                                         "' AND Convert(VARCHAR(8), EndDate, 112) <= '" & MyHelper.SQLdate(dteItemSalesTill.DateTime) & "' ", " StartDate DESC")
        With lookupItemSalesWP
            .Properties.DataSource = tblWPItemSales
        End With
    End Sub

#End Region
End Class
