' Lets the user pick a date range, a POS station and optional category, user, computer and
' item-type filters, shows the sales totals for that selection, and can mark the matching invoices
' as deleted. LoadTotals builds two SQL filter strings. The first, with all filters, feeds the
' totals. The second, without category or item type, loads the invoice list into InvoiceParentList
' and sets blnIsDeletingInvoices. BtnDeleteInvoices_Click works only from that stored list and
' flag, so Calculate must run before a delete. After marking invoices, it calls MyData's delete,
' reorder and work-period update for the station, in that order.
Imports Spark.Core.BL
Imports DevExpress.Utils
Imports Spark.Core
Imports DevExpress.XtraReports.UI
Imports SparkPOSUI.Data
Imports SparkPOSUI.DataViews


Public Class frmReduction


    ''' <summary>
    ''' My Forms Variables
    ''' </summary>
    ''' <remarks></remarks>
    Private MyData As New Data
    Private MyHelper As New GeneralHelp
    ''' <summary>
    ''' Holds the result of GetTotalForReductions; only its first row is ever read.
    ''' </summary>
    Private tblDailyTotals As New DataTable
    Private InvoiceParent As New vwInvoiceParent
    ''' <summary>
    ''' Invoices matched by the last calculation. LoadTotals fills it and the delete handler
    ''' consumes it. It is cleared when no station is chosen, so the delete then reports that there
    ''' is nothing to delete.
    ''' </summary>
    Private InvoiceParentList As New List(Of vwInvoiceParent)
    ''' <summary>
    ''' True only when the last calculation used no category and an item type other than 2 or 3. It
    ''' starts True, but the list starts empty, so deletion is still blocked until Calculate runs.
    ''' </summary>
    Private blnIsDeletingInvoices As Boolean = True

    Public Sub New()

        InitializeComponent()

    End Sub

    'On Form Load 
    Private Sub frmReduction_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Day and month are both 01, so the string parses as January 1 of the current year
        ' whichever order the culture reads.
        dteFromDate.EditValue = CDate("01-01-" & CStr(Now.Year))

        ' Starts from the first of the current month. Adding one month and subtracting one day
        ' gives the month's last day: in a leap-year February, March 1 minus one day is February
        ' 29.
        Dim dtmToDate As New Date(DateTime.Today.Year, DateTime.Today.Month, 1)
        Dim todaySql As String = dtmToDate.ToString("yyyy-MM-01")
        dteTillDate.EditValue = dtmToDate.AddMonths(1).AddDays(-1)

        LoadData()
    End Sub

    'For LookUp & CheckEdit
    Private Sub LoadData()
        ' Categories are bound by id, users and computers by name, and stations by ID. These value
        ' members are what GetCheckedItems returns for the IN lists built in LoadTotals.
        cboCategory.Properties.DataSource = ListRespond.CategoryList
        cboCategory.Properties.DisplayMember = "Cat_name"
        cboCategory.Properties.ValueMember = "Cat_id"

        cboUsers.Properties.DataSource = ListRespond.UserList
        cboUsers.Properties.DisplayMember = "UserName"
        cboUsers.Properties.ValueMember = "UserName"

        ' Computer choices are the distinct ComputerName values found in the invoice table.
        cboComputerName.Properties.DataSource = MyData.GetDistinctFromTable("ComputerName", "tblInvoice")
        cboComputerName.Properties.DisplayMember = "ComputerName"
        cboComputerName.Properties.ValueMember = "ComputerName"

        LookupPOSStation.Properties.DataSource = ListRespond.POSStation
        LookupPOSStation.Properties.DisplayMember = "POSName"
        LookupPOSStation.Properties.ValueMember = "ID"
    End Sub

    Private Sub btnReduce_Click(sender As Object, e As EventArgs) Handles btnReduce.Click
        Try

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub BtnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        LoadTotals()
    End Sub

    ''' <summary>
    ''' For Load the Totals
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadTotals()
        Dim SqlQuery As String = ""
        Dim SqlQuery2 As String = ""
        ' Style 112 turns CreateDate into eight-digit yyyymmdd text, so BETWEEN compares strings.
        ' That follows date order only if SQLdate produces the same form.
        SqlQuery = "(CONVERT(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "')"
        ' SqlQuery2 gets only the date, station, user and computer filters, so the invoice list used
        ' for deletion is not narrowed by category or item type, while the totals in SqlQuery are.
        SqlQuery2 = "(CONVERT(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "')"
        ' A station is required. Without one, the stored invoice list is emptied so an older
        ' calculation cannot be deleted.
        If Not Helper.IsDBNullOrEmptyString(LookupPOSStation.EditValue) Then
            SqlQuery &= " And POSStation = " & CInt(LookupPOSStation.EditValue) & " "
            SqlQuery2 &= " And POSStation = " & CInt(LookupPOSStation.EditValue) & " "
        Else
            Helper.MsgBox.Display("Please Select a POS Station !", frmMsg.ImagesType.Forbidden)
            Helper.MsgBox.ShowDialog()
            InvoiceParentList.Clear()
            Exit Sub
        End If

        ' GetCheckedItems gives the checked values joined by ", ". Quotes are doubled, then every
        ' ", " becomes "','", so checked 3 and 7 yield Cat_id In('3','7').
        If cboCategory.Properties.GetCheckedItems.ToString <> "" Then
            SqlQuery += String.Format(" AND Cat_id In('{0}')", cboCategory.Properties.GetCheckedItems.ToString.Replace("'", "''")).Replace(", ", "','")
            ' A category filter covers only part of each invoice, so deleting whole invoices is
            ' disallowed.
            blnIsDeletingInvoices = False
        Else
            blnIsDeletingInvoices = True
        End If

        If cboUsers.Properties.GetCheckedItems.ToString <> "" Then
            SqlQuery += String.Format(" AND CreateBy In('{0}')", cboUsers.Properties.GetCheckedItems.ToString.Replace("'", "''")).Replace(", ", "','")
            SqlQuery2 += String.Format(" AND CreateBy In('{0}')", cboUsers.Properties.GetCheckedItems.ToString.Replace("'", "''")).Replace(", ", "','")
        End If

        If cboComputerName.Properties.GetCheckedItems.ToString <> "" Then
            SqlQuery += String.Format(" AND ComputerName In('{0}')", cboComputerName.Properties.GetCheckedItems.ToString.Replace("'", "''")).Replace(", ", "','")
            SqlQuery2 += String.Format(" AND ComputerName In('{0}')", cboComputerName.Properties.GetCheckedItems.ToString.Replace("'", "''")).Replace(", ", "','")
        End If

        ' Choice 2 keeps service items and 3 keeps non-service items, and either one disallows
        ' deletion. Any other value adds no filter and keeps the flag from the category check.
        Select Case CInt(rgIsService.EditValue)
            Case 2
                SqlQuery += " AND IsService = 1 "
                blnIsDeletingInvoices = False
            Case 3
                SqlQuery += " AND IsService = 0 "
                blnIsDeletingInvoices = False
        End Select

        Dim wt As New WaitDialogForm("Loading Data Please Wait")

        ' The wait dialog is closed on both the success and the failure path before the method
        ' exits.
        Try
            tblDailyTotals = MyData.GetTotalForReductions(SqlQuery)
            InvoiceParentList.Clear()
            ' The list is replaced by the query result for SqlQuery2, not appended to.
            InvoiceParentList = ListRespond.vwInvoiceParent(SqlQuery2)

            ' An empty result sets all three totals to zero instead of leaving the previous
            ' calculation's values.
            If tblDailyTotals.Rows.Count > 0 Then
                spnTaxableSales.EditValue = tblDailyTotals.Rows(0)("Taxable")
                spnNonTaxableSales.EditValue = tblDailyTotals.Rows(0)("NonTaxable")
                spnTotalSales.EditValue = tblDailyTotals.Rows(0)("TotalSales")
            Else
                spnTaxableSales.EditValue = 0
                spnNonTaxableSales.EditValue = 0
                spnTotalSales.EditValue = 0
            End If

            wt.Close()
        Catch ex As Exception
            wt.Close()
            Throw ex
        End Try
    End Sub


    Private Sub BtnDeleteInvoices_Click(sender As Object, e As EventArgs) Handles btnDeleteInvoices.Click

        ' Checks run in order: stored invoices exist, the last filters allow deletion, a station
        ' is chosen, then the user confirms.
        If InvoiceParentList.Count > 0 Then
            If blnIsDeletingInvoices Then
                If Not Helper.IsDBNullOrEmptyString(LookupPOSStation.EditValue) Then


                    Helper.MsgBoxQ.Display("Are you sure you want to DELETE INVOICES under this options ?", frmMsgQ.ImagesType.Forbidden)
                    If Helper.MsgBoxQ.ShowDialog = Windows.Forms.DialogResult.Yes Then

                        Dim otr As DevExpress.Utils.WaitDialogForm
                        otr = New DevExpress.Utils.WaitDialogForm("Deleting Sales Invoices Please Wait")
                        Try
                            Dim hs_Console_Update As New Hashtable
                            Dim al_Console_Update As New ArrayList
                            ' Each invoice gets its own update that sets Deleted to 1, keyed by
                            ' Inv_id. The queries are collected and run together afterwards.
                            For Each INV As vwInvoiceParent In InvoiceParentList
                                hs_Console_Update = New Hashtable
                                With hs_Console_Update
                                    .Add("Inv_id", INV.Inv_id.ToString)
                                    .Add("Deleted", 1)
                                End With
                                al_Console_Update.Add(Fuctions.UpdateInsertQuery(hs_Console_Update, "tblInvoice", "Inv_id", INV.Inv_id.ToString))
                            Next

                            Fuctions.ExecuteUpdateInsertQuery(al_Console_Update)

                            '===============================================================================================
                            'Delete all the invoices. 
                            MyData.DeleteInvoices()
                            ' The station is read from the lookup at click time, not from the last
                            ' calculation, so changing it after Calculate changes which station is
                            ' reordered and updated.
                            MyData.ReorderInvoice(CInt(LookupPOSStation.EditValue))

                            'Update the work period
                            MyData.WorkPeriod_UpdateReduction(CInt(LookupPOSStation.EditValue))
                            ' The wait dialog closes before the completion message so it does not
                            ' stay over the message box.
                            otr.Close()

                            Helper.MsgBox.Display("Deleting Sales Invoices Done", frmMsg.ImagesType.Info)
                            Helper.MsgBox.ShowDialog()
                        Catch ex As Exception
                            ' On failure the wait dialog closes, the error is shown and the
                            ' invoice list is kept.
                            otr.Close()
                            Helper.MsgBox.Display("Deleting Sales Invoices failed: " & ex.Message, frmMsg.ImagesType.Forbidden)
                            Helper.MsgBox.ShowDialog()
                        End Try


                    End If

                Else
                    Helper.MsgBox.Display("Please Select a POS Station !", frmMsg.ImagesType.Forbidden)
                    Helper.MsgBox.ShowDialog()
                End If

            Else
                Helper.MsgBox.Display("This Options Is Invalid (Category | Item Type) !", frmMsg.ImagesType.Forbidden)
                Helper.MsgBox.ShowDialog()
            End If
        Else
            Helper.MsgBox.Display("There are no invoices to delete !", frmMsg.ImagesType.Forbidden)
            Helper.MsgBox.ShowDialog()
        End If
    End Sub
    Private Sub BtnImportData_Click(sender As Object, e As EventArgs) Handles btnImportData.Click


    End Sub

    Private Sub BtnExportData_Click(sender As Object, e As EventArgs) Handles btnExportData.Click

    End Sub
End Class
