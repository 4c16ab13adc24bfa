' Lists purchase invoice headers in a DevExpress grid, filtered by sysref number, POS station and
' creation date range. Load resets the filters to the last seven days, fetches headers for that
' range, fills the station lookup, restores any saved grid layout and reads a cost list. Filter
' builds a SQL condition from whichever filter controls hold values, re-queries, and binds the
' result through a BindingSource. Double-clicking a row reads that source's current item to fetch
' the invoice's detail lines.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.DataAccess
Imports DevExpress.XtraReports.UI

Public Class UCPurchaseV1
    Private MyHelper As New GeneralHelp
    Private MyData As New Data
    Private vwInvoiceDetail As New List(Of vwInvoice)
    Private vwInvoiceParentList As New List(Of vwInvoiceParent)
    Private bsvwInvoiceParent As New BindingSource
    Dim dtCostList As New DataTable
    ''' <summary>
    ''' Stays True until the end of Load, so FilterData exits early and no query runs before the
    ''' controls and lists are ready.
    ''' </summary>
    Dim blnLoading As Boolean = True
    ''' <summary>
    ''' Set once in Load; the save-layout button writes to the same file that Load restores from.
    ''' </summary>
    Private Path As String
    Private Sub UCInvoiceList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ClearFilter()
        ' Style 112 turns CreateDate into eight-character yyyymmdd text, so the between test
        ' compares strings and relies on SQLdate producing text in that form.
        vwInvoiceParentList = ListRespond.vwInvoiceParent("(Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') ")
        lookupPOSStation.Properties.DataSource = ListRespond.POSStation()
        grdviewPurchase.FocusedRowHandle = 0
        grdviewPurchase.BestFitColumns()
        Path = Application.StartupPath & "\PurchaseList.xml"
        If IO.File.Exists(Path) Then grdviewPurchase.RestoreLayoutFromXml(Path)
        dtCostList = MyData.GetDispayCostList("")
        blnLoading = False
    End Sub
    Private Sub ClearFilter()
        txtSysref.Text = ""
        lookupPOSStation.EditValue = Nothing
        ' Dates only, with no time part, so the default window covers the seven days before today
        ' plus today.
        dteFromDate.DateTime = Now.Date.AddDays(-7)
        dteTillDate.DateTime = Now.Date
    End Sub
    Private Sub btnClearFilter_Click(sender As Object, e As EventArgs) Handles btnClearFilter.Click
        ClearFilter()
    End Sub
    Private Sub FilterData()
        If blnLoading Then Exit Sub
        Dim strFilter As String = ""
        Dim intSysref As Integer
        ' Non-numeric text is ignored rather than rejected; a trimmed entry of 42 gives the
        ' condition inv_sysref = 42.
        If txtSysref.Text <> "" AndAlso IsNumeric(txtSysref.Text.Trim) Then
            intSysref = CInt(txtSysref.Text.Trim)
            strFilter = "inv_sysref = " & intSysref & " "
        End If
        ' Each clause after the first is joined with AND, so sysref 42 with station 3 gives
        ' inv_sysref = 42 AND POSStation = 3.
        If Not Spark.Core.Helper.IsDBNullOrEmptyString(lookupPOSStation.EditValue) Then
            If strFilter <> "" Then
                strFilter += " AND POSStation = " & lookupPOSStation.EditValue.ToString & " "
            Else
                strFilter = " POSStation = " & lookupPOSStation.EditValue.ToString & " "
            End If
        End If
        ' Both dates must be set; clearing either with its delete button drops the date clause
        ' entirely.
        If Not Spark.Core.Helper.IsDBNullOrEmptyString(dteFromDate.EditValue) AndAlso Not Spark.Core.Helper.IsDBNullOrEmptyString(dteTillDate.EditValue) Then
            If strFilter <> "" Then
                strFilter += " AND (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
            Else
                strFilter = " (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
            End If
        End If
        Dim loadForm As DevExpress.Utils.WaitDialogForm
        loadForm = New DevExpress.Utils.WaitDialogForm("Loading Data Please Wait")
        Try
            ' With no clause at all, the previous list is rebound as it is instead of being
            ' queried again.
            If strFilter <> "" Then
                vwInvoiceParentList = ListRespond.vwInvoiceParent(strFilter)
            End If
            bsvwInvoiceParent.DataSource = vwInvoiceParentList
            grdPurchase.DataSource = bsvwInvoiceParent
            grdPurchase.Update()
            loadForm.Close()
        Catch ex As Exception
            loadForm.Close()
            Throw ex
        End Try
    End Sub
    Private Sub GridView1_DoubleClick(sender As Object, e As EventArgs) Handles grdviewPurchase.DoubleClick
        If grdviewPurchase.IsValidRowHandle(grdviewPurchase.FocusedRowHandle) Then
            ' The grid is bound to bsvwInvoiceParent, so its Current follows the focused row.
            Dim Inv_row As vwInvoiceParent = CType(bsvwInvoiceParent.Current, vwInvoiceParent)
            vwInvoiceDetail = ListRespond.vwInvoice(Inv_row.Inv_id.ToString)
        End If
    End Sub
    Private Sub btnFilter_Click(sender As Object, e As EventArgs) Handles btnFilter.Click
        FilterData()
    End Sub
    Private Sub dteFromDate_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles dteFromDate.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            dteFromDate.EditValue = Nothing
        End If
    End Sub
    Private Sub dteTillDate_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles dteTillDate.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            dteTillDate.EditValue = Nothing
        End If
    End Sub
    Private Sub BtnSaveLayout_Click(sender As Object, e As EventArgs) Handles btnSaveLayout.Click
        ' Overwrites the file that the next Load restores.
        grdviewPurchase.SaveLayoutToXml(Path)
    End Sub
End Class
