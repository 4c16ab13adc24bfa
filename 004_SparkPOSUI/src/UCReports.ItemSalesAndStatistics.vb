' Builds and shows four report tabs (item sales, list of accounts, cost, item statistics) from
' filters the user sets in each tab's editors. Each Refresh handler builds a SQL filter string,
' fetches a DataTable through MyData, binds it to that tab's report object or its subreports,
' calls CreateDocument and hands the report to the tab's document viewer. Print and Close act on
' the tab's print tool and tab page. For item sales and item statistics, a saved layout string
' read with GetSetting is loaded before binding; the designer menu items write an edited layout
' back, and the restore items blank it. Date filters compare yyyymmdd strings produced by CONVERT
' style 112.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.Parameters

Partial Public Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Variables"

#End Region

#Region "Enumerators"
    ''' <summary>
    ''' Report kinds with explicit integer values, so any code that stores or compares the numbers
    ''' keeps the same meaning if members are reordered.
    ''' </summary>
    Private Enum RptType
        WorkPeriod = 0
        ItemSales = 1
        ListOfInvoices = 2
        ListOfAccounts = 3
        ZReport = 4
        Cost = 5
    End Enum

#End Region

#Region "Buttons"
    ''' <summary>
    ''' A selected work period takes precedence over the date range: the period id is passed with an
    ''' empty filter, and otherwise both dates must be set. Three tables feed four subreports,
    ''' because the quantity and sales subreports share one table.
    ''' </summary>
    Private Sub btnRefreshItemSales_Click(sender As Object, e As EventArgs) Handles btnRefreshItemSales.Click
        Dim ReportQty As New SubrptItemSales_Qty
        Dim ReportSales As New SubrptItemSales_Sales
        Dim ReportVoid As New SubrptItemSales_Void
        Dim ReportProduct As New SubrptItemSales_Product
        Dim ItemSales As String
        Dim tblitemSlsQtyAmnt As New DataTable
        Dim tblitemSlsProduct As New DataTable
        Dim tblitemSlsVoid As New DataTable
        Dim ReportDateSales As String = ""
        Try
            ' Built before the branch even when dates are empty; only the date branch uses it.
            ' Both ends compare as yyyymmdd strings, so each day in the range is included whole,
            ' whatever the time of creation.
            ItemSales = " Convert(VARCHAR(8), vwInvoice.CreateDate, 112) >= '" & MyHelper.SQLdate(dteItemSalesFrom.DateTime) & "' AND Convert(VARCHAR(8), vwInvoice.CreateDate, 112) <= '" & MyHelper.SQLdate(dteItemSalesTill.DateTime) & "' "
            ' If a period and both dates are set, the period wins and the dates only narrowed the
            ' period list.
            If Spark.Core.Helper.IsDBNullOrEmptyString(lookupItemSalesWP.EditValue) = False Then
                tblitemSlsQtyAmnt = MyData.GetItemSalesQtyAmount(lookupItemSalesWP.EditValue.ToString, "")
                tblitemSlsProduct = MyData.GetItemSales_Product(lookupItemSalesWP.EditValue.ToString, "")
                tblitemSlsVoid = MyData.GetItemSales_Void(lookupItemSalesWP.EditValue.ToString, "")
                ReportDateSales = lookupItemSalesWP.Text
            ElseIf Spark.Core.Helper.IsDBNullOrEmptyString(dteItemSalesFrom.EditValue) = False And Spark.Core.Helper.IsDBNullOrEmptyString(dteItemSalesTill.EditValue) = False Then
                tblitemSlsQtyAmnt = MyData.GetItemSalesQtyAmount("", ItemSales)
                tblitemSlsProduct = MyData.GetItemSales_Product("", ItemSales)
                tblitemSlsVoid = MyData.GetItemSales_Void("", ItemSales)
                ReportDateSales = "Between " & dteItemSalesFrom.DateTime.ToShortDateString & " AND " & dteItemSalesTill.DateTime.ToShortDateString
            Else
                ' Neither a period nor both dates are set, so the handler leaves before touching
                ' the report, and the viewer keeps its previous document.
                Helper.MsgBox.Display("Please Select Dates Or Work Period ", frmMsg.ImagesType.Forbidden)
                Helper.MsgBox.ShowDialog()
                Exit Sub
            End If
            ' One quantity/amount table goes to both the quantity and sales subreports; each
            ' renders its own view of the same rows.
            ReportQty.DataSource = tblitemSlsQtyAmnt
            ReportSales.DataSource = tblitemSlsQtyAmnt
            ReportVoid.DataSource = tblitemSlsVoid
            ReportProduct.DataSource = tblitemSlsProduct
            With XtraItemSales
                ' An empty setting means no saved layout, so LoadLayout is skipped and the report
                ' keeps its current layout.
                StrCustomReportItemSales = GetSetting("SparkPOS", "Custom Reports", "ItemSalesReport", "")
                If StrCustomReportItemSales = "" Then
                Else
                    .LoadLayout(StrCustomReportItemSales)
                End If
                ' Set after LoadLayout so the loaded layout does not replace the sources, and so
                ' the caption set below appears on the loaded layout.
                .XrSubreport1.ReportSource = ReportSales
                .XrSubreport2.ReportSource = ReportQty
                .XrSubreport3.ReportSource = ReportProduct
                .XrSubreport4.ReportSource = ReportVoid
                .XrDates.Text = ReportDateSales
                ' Pages are generated here, before the viewer receives the report.
                .CreateDocument()
            End With
            DocumentViewerItemSales.DocumentSource = XtraItemSales
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Private Sub btnPrintItemSales_Click(sender As Object, e As EventArgs) Handles btnPrintItemSales.Click
        ' Prints with printToolItemSales and does not refresh the data first.
        printToolItemSales.Print()
    End Sub

    Private Sub btnCloseItemSales_Click(sender As Object, e As EventArgs) Handles btnCloseItemSales.Click
        ' Only removes the tab page; the report and its data stay in their fields.
        Me.XtraTabPage.TabPages.Remove(pgItemSalesRpt)
    End Sub


#End Region

#Region "ItemSalesReportLogic"

    ''' <summary>
    ''' Leaving either date editor reloads through LoadDataItemSales, so the choices can follow the
    ''' new range.
    ''' </summary>
    Private Sub dteItemSalesFrom_Leave(sender As Object, e As EventArgs) Handles dteItemSalesFrom.Leave
        LoadDataItemSales()
    End Sub

    Private Sub dteItemSalesTill_Leave(sender As Object, e As EventArgs) Handles dteItemSalesTill.Leave
        LoadDataItemSales()
    End Sub

    ''' <summary>
    ''' Skipped while blnLoading is set and until both dates have values. The lookup lists only work
    ''' periods whose start and end days both fall inside the range, newest first; a period starting
    ''' on the From day but ending after the Till day is left out.
    ''' </summary>
    Private Sub ItemSalesDates()
        If blnLoading Then Exit Sub
        If Spark.Core.Helper.IsDBNullOrEmptyString(dteItemSalesFrom.EditValue) = False AndAlso Spark.Core.Helper.IsDBNullOrEmptyString(dteItemSalesTill.EditValue) = False Then
            tblWPItemSales = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", " Convert(VARCHAR(8), StartDate, 112) >= '" & MyHelper.SQLdate(dteItemSalesFrom.DateTime) & "' AND Convert(VARCHAR(8), EndDate, 112) <= '" & MyHelper.SQLdate(dteItemSalesTill.DateTime) & "' ", " StartDate DESC")
            lookupItemSalesWP.Properties.DataSource = tblWPItemSales
        End If
    End Sub

    ''' <summary>
    ''' The Delete button clears the selected period, so the next Refresh uses the date range
    ''' instead.
    ''' </summary>
    Private Sub lookupItemSalesWP_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles lookupItemSalesWP.ButtonClick
        If e.Button.Kind = ButtonPredefines.Delete Then
            lookupItemSalesWP.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Opens the designer on the saved layout string and the live report, then stores the string as
    ''' it stands after the designer returns, and that becomes the layout loaded on every later
    ''' refresh. The wait dialog is sent back so the designer shows in front of it.
    ''' </summary>
    Private Sub TsmItemSalesReportDesigner_Click(sender As Object, e As EventArgs) Handles tsmItemSalesReportDesigner.Click
        Dim WaitMssg As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            StrCustomReportItemSales = GetSetting("SparkPOS", "Custom Reports", "ItemSalesReport", "")
            WaitMssg.SendToBack()
            MyHelper.OpenDesigner(StrCustomReportItemSales, XtraItemSales)
            SaveSetting("SparkPOS", "Custom Reports", "ItemSalesReport", StrCustomReportItemSales)
            WaitMssg.BringToFront()
            WaitMssg.Close()
            Helper.MsgBox.Display("New Item Sales Report Designer Saved as Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
        Catch ex As Exception
            WaitMssg.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Storing an empty string makes Refresh skip LoadLayout from then on.
    ''' </summary>
    Private Sub TsmItemSalesRestoreDesigner_Click(sender As Object, e As EventArgs) Handles tsmItemSalesRestoreDesigner.Click
        Dim WaitMssg As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            SaveSetting("SparkPOS", "Custom Reports", "ItemSalesReport", "")
            WaitMssg.Close()
            Helper.MsgBox.Display("Item Sales Report Designer Restored to Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
        Catch ex As Exception
            WaitMssg.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Opens the menu holding the designer and restore items at the cursor.
    ''' </summary>
    Private Sub BtnReportDesigner_Click(sender As Object, e As EventArgs) Handles btnReportDesignerItemSales.Click
        cmsItemSalesReport.Show(MousePosition)
    End Sub

#End Region

#Region "ListOfAccounts"
    ''' <summary>
    ''' Passes an empty filter to MyData.GetAcountList and binds the whole table straight to the
    ''' report, with no saved-layout step.
    ''' </summary>
    Private Sub btnRefreshAccountList_Click(sender As Object, e As EventArgs) Handles btnRefreshAccountList.Click
        Try
            tblAccountList = MyData.GetAcountList("")
            With XtraAccountList
                .DataSource = tblAccountList
                .CreateDocument()
            End With
            DocumentViewerAccountList.DocumentSource = XtraAccountList
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub btnPrintAccountList_Click(sender As Object, e As EventArgs) Handles btnPrintAccountList.Click
        printToolAccountList.Print()
    End Sub

    Private Sub btnCloseAccountList_Click(sender As Object, e As EventArgs) Handles btnCloseAccountList.Click
        Me.XtraTabPage.TabPages.Remove(pgListOfAccountsRpt)
    End Sub
#End Region

#Region "Cost Report"
    Private Sub BtnPrintCostReport_Click(sender As Object, e As EventArgs) Handles btnPrintCostReport.Click
        printToolCostReport.Print()
    End Sub

    Private Sub BtnCloseCostReport_Click(sender As Object, e As EventArgs) Handles btnCloseCostReport.Click
        Me.XtraTabPage.TabPages.Remove(pgCostReport)
    End Sub


    ''' <summary>
    ''' Combines an optional category condition with a service condition from the radio group: 1
    ''' adds nothing, 2 keeps services only, 3 keeps non-services. An empty filter is passed as is.
    ''' </summary>
    Private Sub BtnRefreshCostReport_Click(sender As Object, e As EventArgs) Handles btnRefreshCostReport.Click
        Dim Sqlfilter As String = ""
        Try
            If Spark.Core.Helper.IsDBNullOrEmptyString(LookUpCategory.EditValue) = False Then
                ' Single quotes are doubled so the id stays inside its SQL string literal.
                Sqlfilter = " Cat_id = '" & LookUpCategory.EditValue.ToString.Replace("'", "''") & "' "
            End If
            ' CInt throws if the radio group holds no number; the exception reaches the Catch and
            ' is thrown again.
            Select Case CInt(rgIsServiceCostRpt.EditValue)
                Case 2
                    ' "AND" is added only when a category condition is already there; for example,
                    ' category C with choice 2 gives " Cat_id = 'C'  AND IsService = 1 ".
                    If Sqlfilter <> "" Then
                        Sqlfilter &= " AND IsService = 1 "
                    Else
                        Sqlfilter = " IsService = 1 "
                    End If
                Case 3
                    If Sqlfilter <> "" Then
                        Sqlfilter &= " AND IsService = 0 "
                    Else
                        Sqlfilter = " IsService = 0 "
                    End If
                Case 1
            End Select
            tblCostReport = MyData.GetCostListReport(Sqlfilter)
            With XtraCostReport
                .DataSource = tblCostReport
                .CreateDocument()
            End With
            DocumentViewerCostReport.DocumentSource = XtraCostReport
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Clearing the category removes the Cat_id condition on the next refresh.
    ''' </summary>
    Private Sub LookUpCategory_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookUpCategory.ButtonClick
        If e.Button.Kind = ButtonPredefines.Delete Then
            LookUpCategory.EditValue = Nothing
        End If
    End Sub

#End Region

#Region "Item Statistics"
    Private Sub BtnCloseItemStatistics_Click(sender As Object, e As EventArgs) Handles btnCloseItemStatistics.Click
        Me.XtraTabPage.TabPages.Remove(pgItemStatistics)
    End Sub

    Private Sub BtnPrintItemStatistics_Click(sender As Object, e As EventArgs) Handles btnPrintItemStatistics.Click
        printToolItemStatistics.Print()
    End Sub

    ''' <summary>
    ''' The date range is always applied, so later conditions can start with "And" without checking
    ''' for an empty filter. BETWEEN on yyyymmdd strings includes both end days.
    ''' </summary>
    Private Sub BtnRefreshItemStatistics_Click(sender As Object, e As EventArgs) Handles btnRefreshItemStatistics.Click
        ' Shown while the filter is built and the data loads; it is closed before rendering and
        ' again on failure.
        Dim WaitMssg As New DevExpress.Utils.WaitDialogForm("Loading Data Please Wait")
        Dim Sqlfilter As String = ""
        Sqlfilter = "(CONVERT(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromItemStatistics.DateTime) & "' And '" & MyHelper.SQLdate(dteTillItemStatistics.DateTime) & "')"
        If cboItemsItemStatistics.Properties.GetCheckedItems().ToString() <> "" Then
            ' GetCheckedItems returns the checked values joined by ", "; after quotes are doubled,
            ' that separator becomes "','", so "A, B" gives In('A','B').
            Sqlfilter &= String.Format(" And StockDetail_id In('{0}')", cboItemsItemStatistics.Properties.GetCheckedItems().ToString().Replace("'", "''")).Replace(", ", "','")
        End If
        If cboCategoryItemStatistics.Properties.GetCheckedItems().ToString() <> "" Then
            Sqlfilter &= String.Format(" And Cat_id In('{0}')", cboCategoryItemStatistics.Properties.GetCheckedItems().ToString().Replace("'", "''")).Replace(", ", "','")
        End If
        If cboPOSstationItemStatistics.Properties.GetCheckedItems().ToString() <> "" Then
            Sqlfilter &= String.Format(" And POSStation In('{0}')", cboPOSstationItemStatistics.Properties.GetCheckedItems().ToString().Replace("'", "''")).Replace(", ", "','")
        End If
        If cboTransTypeItemStatistics.Properties.GetCheckedItems().ToString() <> "" Then
            Sqlfilter &= String.Format(" And TransactionType In('{0}')", cboTransTypeItemStatistics.Properties.GetCheckedItems().ToString().Replace("'", "''")).Replace(", ", "','")
        End If
        If cboUsersItemStatistics.Properties.GetCheckedItems().ToString <> "" Then
            Sqlfilter &= String.Format(" And CreateBy In('{0}')", cboUsersItemStatistics.Properties.GetCheckedItems().ToString().Replace("'", "''")).Replace(", ", "','")
        End If
        Try
            ' 2 keeps services only, 3 keeps non-services, and 1 adds no condition.
            Select Case CInt(rgIsServiceItemStatistics.EditValue)
                Case 2
                    Sqlfilter &= " AND IsService = 1 "
                Case 3
                    Sqlfilter &= " AND IsService = 0 "
                Case 1
            End Select
            tblItemStatistics = MyData.GetItemStatistics(Sqlfilter)
            ' Closed before the layout load and CreateDocument, so those run with no dialog
            ' showing.
            WaitMssg.Close()
            With XtraItemStatistics
                ' Same saved-layout rule as item sales, stored under the ItemStatistics name.
                StrCustomReportItemStatistics = GetSetting("SparkPOS", "Custom Reports", "ItemStatistics", "")
                If StrCustomReportItemStatistics = "" Then
                Else
                    .LoadLayout(StrCustomReportItemStatistics)
                End If
                .DataSource = tblItemStatistics
                .CreateDocument()
            End With
            DocumentViewerItemStatistics.DocumentSource = XtraItemStatistics
        Catch ex As Exception
            WaitMssg.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the item sales designer, reading and writing the ItemStatistics setting.
    ''' </summary>
    Private Sub tsmItemStatisticsReportDesigner_Click(sender As Object, e As EventArgs) Handles tsmItemStatisticsReportDesigner.Click
        Dim WaitMssg As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            StrCustomReportItemStatistics = GetSetting("SparkPOS", "Custom Reports", "ItemStatistics", "")
            WaitMssg.SendToBack()
            MyHelper.OpenDesigner(StrCustomReportItemStatistics, XtraItemStatistics)
            SaveSetting("SparkPOS", "Custom Reports", "ItemStatistics", StrCustomReportItemStatistics)
            WaitMssg.BringToFront()
            WaitMssg.Close()
            Helper.MsgBox.Display("New Item Statistics Report Designer Saved as Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
        Catch ex As Exception
            WaitMssg.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the ItemStatistics setting, so later refreshes skip LoadLayout.
    ''' </summary>
    Private Sub tsmItemStatisticsRestorDesigner_Click(sender As Object, e As EventArgs) Handles tsmItemStatisticsRestorDesigner.Click
        Dim WaitMssg As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            SaveSetting("SparkPOS", "Custom Reports", "ItemStatistics", "")
            WaitMssg.Close()
            Helper.MsgBox.Display("Item Statistics Designer Restored to Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
        Catch ex As Exception
            WaitMssg.Close()
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Shows this tab's designer and restore menu at the cursor.
    ''' </summary>
    Private Sub BtnDesingerItemStatistics_Click(sender As Object, e As EventArgs) Handles btnDesingerItemStatistics.Click
        cmsItemStatisticsReport.Show(MousePosition)
    End Sub

#End Region

End Class
