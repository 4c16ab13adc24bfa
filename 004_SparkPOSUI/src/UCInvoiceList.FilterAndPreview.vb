' Lists invoice headers in a grid that the user can filter, and renders the focused invoice as a
' printable report in a document viewer. Load sets the date filter to today and fetches headers
' for that range. Non-admin users are further limited to their own work periods at the current POS
' station. FilterData builds a condition string from the filter controls and fetches the list
' again. GridView1_Click picks the Out or Receipt report from the row's InOut value and binds the
' invoice's lines to it. Custom report layouts are kept as stored settings under "Custom Reports",
' which the designer buttons write and the restore buttons empty, while the grid layout lives in
' an XML file next to the executable.
Imports Spark.Core.Helper
Imports DevExpress.XtraReports.UI
Imports System.IO
Imports Spark.Core.BL
Imports SparkConn

Partial Public Class UCInvoiceList
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' ClearFilter runs first so both date editors hold today's date before they are read into the
    ''' initial query, and only invoices created today are fetched. CreateDate is turned into an
    ''' eight-character style-112 string (yyyymmdd) and compared as text with what MyHelper.SQLdate
    ''' returns, so both must share that format for the range to match.
    ''' </summary>
    Private Sub UCInvoiceList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearFilter()
        If Helper.User.IsSysAdmin = True Then
            vwInvoiceParentList = ListRespond.vwInvoiceParent("(Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') ")
            LookupInvoiceType.Properties.DataSource = ListRespond.InvoiceType("")
        Else

            ' Non-admins see only invoices whose work period belongs to the current user and that
            ' were made at this machine's POS station, clsPOSStation.ID.
            vwInvoiceParentList = ListRespond.vwInvoiceParent("(Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') 
                    And WorkPeriod_Id IN (SELECT WorkPeriod_Id FROM tblWorkPeriods WHERE [User_Id] = '" & User.User_id.ToString & "') AND POSStation = " & clsPOSStation.ID & " ")
            LookupInvoiceType.Properties.DataSource = ListRespond.InvoiceType("POSStation = " & clsPOSStation.ID & " ")
            ' The POS station filter is hidden for non-admins because their list is already pinned
            ' to one station.
            EnableControls(False)
        End If
        ' An empty setting means no custom layout was saved, so the report keeps its built-in
        ' layout.
        StrCustomReportReceipt = GetSetting("SparkPOS", "Custom Reports", "SalesReport", "")
        If StrCustomReportReceipt <> "" Then
            ReceiptRpt.LoadLayout(StrCustomReportReceipt)
        End If
        StrCustomReportOut = GetSetting("SparkPOS", "Custom Reports", "OutReport", "")
        If StrCustomReportOut <> "" Then
            OutRpt.LoadLayout(StrCustomReportOut)
        End If
        lookupPOSStation.Properties.DataSource = ListRespond.POSStation()
        VwInvoiceParentBindingSource.DataSource = vwInvoiceParentList
        LoadEnums()
        ' With the RemoveTotalsZrpt permission the grid footer is hidden.
        If Helper.Permission.RemoveTotalsZrpt = True Then
            GridView1.OptionsView.ShowFooter = False
        End If

        ' The first row is focused and the click handler is called directly, so a preview shows
        ' without a click; on an empty list the row handle check in GridView1_Click stops it.
        GridView1.FocusedRowHandle = 0
        GridView1_Click(Nothing, Nothing)
        GridView1.BestFitColumns()
        ' Path is also used by BtnSaveLayout_Click. The saved layout is restored after
        ' BestFitColumns, so stored column widths win over the automatic fit.
        Path = Application.StartupPath & "\" & "InvoiceList.xml"
        If File.Exists(Path) Then
            GridView1.RestoreLayoutFromXml(Path)
        End If
        ' Clearing blnLoading is what lets FilterData run; until then it returns at once.
        blnLoading = False
    End Sub

    Private Sub EnableControls(ByVal blnEnable As Boolean)
        lookupPOSStation.Visible = blnEnable
        lblPOSStation.Visible = blnEnable
    End Sub

    ''' <summary>
    ''' Only resets the editors and dates to today; the grid keeps its current rows until FilterData
    ''' runs again.
    ''' </summary>
    Private Sub ClearFilter()
        txtSysref.Text = ""
        LookupInvoiceType.EditValue = Nothing
        lookupPOSStation.EditValue = Nothing
        cboStatus.EditValue = Nothing
        dteFromDate.DateTime = Now.Date
        dteTillDate.DateTime = Now.Date
    End Sub

    Private Sub btnClearFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearFilter.Click
        ClearFilter()
    End Sub

    ''' <summary>
    ''' Each filled filter control adds one clause, joined with AND, and the result is passed to
    ''' ListRespond.vwInvoiceParent. For example, sysref " 42 " with a status chosen gives
    ''' "inv_sysref = 42  AND inv_status = &lt;status&gt; ". IsFilter stays set while the list is
    ''' swapped, so GridView1_Click does not preview a row from the old list.
    ''' </summary>
    Private Sub FilterData()
        If blnLoading Then Exit Sub
        IsFilter = True
        Dim strFilterData As String = ""
        Dim intInv_sysref As Integer
        ' Text that is not numeric after trimming is ignored rather than rejected, so "abc" adds
        ' no sysref clause.
        If txtSysref.Text <> "" AndAlso IsNumeric(txtSysref.Text.Trim) Then
            intInv_sysref = CInt(txtSysref.Text.Trim)
            strFilterData = "inv_sysref = " & intInv_sysref & " "
        End If
        If IsDBNullOrEmptyString(LookupInvoiceType.EditValue) = False Then
            If strFilterData <> "" Then
                ' The invoice type id is quoted as text, while the POS station and status values
                ' below are written unquoted.
                strFilterData = strFilterData & " AND Invoicetype_id = '" & LookupInvoiceType.EditValue.ToString & "' "
            Else
                strFilterData = " Invoicetype_id = '" & LookupInvoiceType.EditValue.ToString & "' "
            End If
        End If
        If IsDBNullOrEmptyString(lookupPOSStation.EditValue) = False Then
            If strFilterData <> "" Then
                strFilterData = strFilterData & " AND POSStation = " & lookupPOSStation.EditValue.ToString & " "
            Else
                strFilterData = " POSStation = " & lookupPOSStation.EditValue.ToString & " "
            End If
        End If

        If Not cboStatus.EditValue Is Nothing Then
            If strFilterData <> "" Then
                strFilterData = strFilterData & " AND inv_status = " & cboStatus.EditValue & " "
            Else
                strFilterData = " inv_status = " & cboStatus.EditValue & " "
            End If
        End If

        ' Both roles add the date clause only when both date editors hold a value; clearing either
        ' one drops the date limit entirely.
        If Helper.User.IsSysAdmin = True Then
            If IsDBNullOrEmptyString(dteFromDate.EditValue) = False AndAlso IsDBNullOrEmptyString(dteTillDate.EditValue) = False Then
                If strFilterData <> "" Then
                    strFilterData = strFilterData & " AND (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
                Else
                    strFilterData = " (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
                End If
            End If
        Else
            If IsDBNullOrEmptyString(dteFromDate.EditValue) = False AndAlso IsDBNullOrEmptyString(dteTillDate.EditValue) = False Then
                If strFilterData <> "" Then
                    strFilterData = strFilterData & " AND (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
                Else
                    strFilterData = " (Convert(VARCHAR(8), CreateDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
                End If
            End If
            ' The user and station restriction is appended only when some clause exists; when
            ' nothing was entered, the else branch further down applies the same restriction on
            ' its own.
            If strFilterData <> "" Then
                strFilterData = strFilterData & " And WorkPeriod_Id IN (SELECT WorkPeriod_Id FROM tblWorkPeriods WHERE [User_Id] = '" & User.User_id.ToString & "') AND POSStation = " & clsPOSStation.ID & " "
            End If
        End If


        ' The wait dialog is closed on both the normal path and the error path, and the error is
        ' then thrown again to the caller.
        Dim wait As New DevExpress.Utils.WaitDialogForm("Loading Data Please Wait")
        Try
            If strFilterData <> "" Then
                vwInvoiceParentList = ListRespond.vwInvoiceParent(strFilterData)
                VwInvoiceParentBindingSource.DataSource = vwInvoiceParentList
            Else

                If Helper.User.IsSysAdmin = True Then
                    vwInvoiceParentList = ListRespond.vwInvoiceParent("")
                Else
                    vwInvoiceParentList = ListRespond.vwInvoiceParent(" WorkPeriod_Id IN (SELECT WorkPeriod_Id FROM tblWorkPeriods WHERE [User_Id] = '" & User.User_id.ToString & "') AND POSStation = " & clsPOSStation.ID & " ")
                End If
                VwInvoiceParentBindingSource.DataSource = vwInvoiceParentList
            End If
            ' IsFilter is cleared only after the new list is bound; on an exception it stays set.
            IsFilter = False
            grdInvoiceList.DataSource = VwInvoiceParentBindingSource
            grdInvoiceList.Update()
            wait.Close()
        Catch ex As Exception
            wait.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds the status choices as a dictionary from InvStatus value to display text. Only Cash
    ''' and Visa are added, and every other member falls into the empty Case Else and is left out.
    ''' Text comes from Helper.Resource when it exists, otherwise a fixed English word is used.
    ''' </summary>
    Private Sub LoadEnums()
        Dim lstReturn As New Dictionary(Of InvStatus, String)
        For Each item As [Enum] In [Enum].GetValues(GetType(InvStatus))
            Dim desc As String = item.ToString()
            Select Case desc
                Case InvStatus.Cash.ToString
                    If Not IsNothing(Helper.Resource) Then
                        lstReturn.Add(item, Helper.Resource.GetString(Resx.Cash))
                    Else
                        lstReturn.Add(item, "Cash")
                    End If
                Case InvStatus.Visa.ToString
                    If Not IsNothing(Helper.Resource) Then
                        lstReturn.Add(item, Helper.Resource.GetString(Resx.Visa))
                    Else
                        lstReturn.Add(item, "Visa")
                    End If
                Case Else
            End Select
        Next
        Me.cboStatus.Properties.DataSource = lstReturn
    End Sub


    ''' <summary>
    ''' Shows the focused invoice in DocumentViewer1. Its lines come from ListRespond.vwInvoice
    ''' keyed by the header's Inv_id. The current item of the binding source is cast to
    ''' vwInvoiceParent, so the grid must stay bound to VwInvoiceParentBindingSource.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If IsFilter = True Then Exit Sub
        'Check That's A valid data row
        If GridView1.IsValidRowHandle(GridView1.FocusedRowHandle) = False Then
            Exit Sub
        End If

        Dim lvwInvoice As vwInvoiceParent = DirectCast(VwInvoiceParentBindingSource.Current, vwInvoiceParent)
        vwInvoiceList = ListRespond.vwInvoice(lvwInvoice.Inv_id.ToString)

        ' InOut 1 uses OutRpt and InOut 2 uses ReceiptRpt; any other value leaves the viewer
        ' showing the previous document.
        If lvwInvoice.InOut = 1 Then

            With OutRpt
                ' The layout is reread from settings on every click, so a design saved by the
                ' designer buttons shows up on the next preview. The labels are set after
                ' LoadLayout so the loaded layout does not replace them. For example, a VAT
                ' setting of 11 gives "VAT (11%)".
                StrCustomReportOut = GetSetting("SparkPOS", "Custom Reports", "OutReport", "")
                If StrCustomReportOut <> "" Then .LoadLayout(StrCustomReportOut)

                .lblVAT.Text = "VAT (" & clsSetting.VAT & "%)"
                .lblTotalFirst.Text = "Net (" & clsSetting.FirstBaseSymbol & ")"
                .lblTotalSecond.Text = "Net (" & clsSetting.SecondBaseSymbol & ")"

                .DataSource = vwInvoiceList
                ' CreateDocument builds the pages from the new data source before the viewer is
                ' pointed at the report.
                .CreateDocument()
            End With
            DocumentViewer1.DocumentSource = OutRpt
        ElseIf lvwInvoice.InOut = 2 Then

            With ReceiptRpt
                StrCustomReportReceipt = GetSetting("SparkPOS", "Custom Reports", "SalesReport", "")
                If StrCustomReportReceipt <> "" Then .LoadLayout(StrCustomReportReceipt)

                .lblVAT.Text = "VAT (" & clsSetting.VAT & "%)"
                .lblTotalFirst.Text = "Net (" & clsSetting.FirstBaseSymbol & ")"
                .lblTotalSecond.Text = "Net (" & clsSetting.SecondBaseSymbol & ")"

                .DataSource = vwInvoiceList
                .CreateDocument()
            End With
            DocumentViewer1.DocumentSource = ReceiptRpt
        End If

    End Sub

    ''' <summary>
    ''' Opens the focused invoice in a UCPOS hosted in a fixed 600 by 720 modal window, with
    ''' blnInvoiceOnlyView set. Both the control and the form are disposed when the dialog closes.
    ''' </summary>
    Private Sub GridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        'Check That's A valid data row
        If GridView1.IsValidRowHandle(GridView1.FocusedRowHandle) = False Then
            Exit Sub
        End If
        Dim lvwInvoice As vwInvoiceParent = DirectCast(VwInvoiceParentBindingSource.Current, vwInvoiceParent)
        vwInvoiceList = ListRespond.vwInvoice(lvwInvoice.Inv_id.ToString)
        Using ucPOs As New UCPOS
            Using frmPOS As New DevExpress.XtraEditors.XtraForm()
                ucPOs.blnInvoiceOnlyView = True
                ucPOs.vwInvoiceListOnlyView = vwInvoiceList
                frmPOS.Controls.Add(ucPOs)
                frmPOS.StartPosition = FormStartPosition.CenterScreen
                frmPOS.Width = 600
                frmPOS.Height = 720
                frmPOS.FormBorderStyle = FormBorderStyle.FixedToolWindow
                frmPOS.MaximizeBox = False
                frmPOS.MinimizeBox = False
                frmPOS.ShowDialog()
            End Using
        End Using

    End Sub

    ''' <summary>
    ''' Choosing a station narrows the invoice types to that station. The selected type is cleared
    ''' because it may not belong to the new station. When the station becomes empty, the type list
    ''' is left as it is; the delete button reloads all types.
    ''' </summary>
    Private Sub lookupPOSStation_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lookupPOSStation.EditValueChanged
        If IsDBNullOrEmptyString(lookupPOSStation.EditValue) = False Then
            LookupInvoiceType.Properties.DataSource = ListRespond.InvoiceType("POSStation = " & lookupPOSStation.EditValue.ToString & " ")
        End If
        LookupInvoiceType.EditValue = Nothing
    End Sub


    ''' <summary>
    ''' The delete button only empties the editor; the grid changes on the next FilterData.
    ''' </summary>
    Private Sub cboStatus_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cboStatus.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            cboStatus.EditValue = Nothing
        End If
    End Sub

    Private Sub LookupInvoiceType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookupInvoiceType.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            LookupInvoiceType.EditValue = Nothing
        End If
    End Sub

    Private Sub lookupPOSStation_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles lookupPOSStation.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            lookupPOSStation.EditValue = Nothing
            LookupInvoiceType.Properties.DataSource = ListRespond.InvoiceType("")
        End If
    End Sub

    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        FilterData()
    End Sub

    Private Sub dteFromDate_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles dteFromDate.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            dteFromDate.EditValue = Nothing
        End If
    End Sub

    Private Sub dteTillDate_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles dteTillDate.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            dteTillDate.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' The wait dialog is sent behind the designer window while it is open. Whatever strSett holds
    ''' once OpenDesigner returns becomes the stored SalesReport layout, and GridView1_Click reads
    ''' it on the next sales preview.
    ''' </summary>
    Private Sub BarButtonItemOpenSales_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpenSales.ItemClick
        Dim Wait As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Dim strSett As String = ""
        Try
            strSett = GetSetting("SparkPOS", "Custom Reports", "SalesReport", "")

            Wait.SendToBack()
            MyHelper.OpenDesigner(strSett, ReceiptRpt, Nothing)
            SaveSetting("SparkPOS", "Custom Reports", "SalesReport", strSett)

            Wait.BringToFront()
            Wait.Close()
            Helper.MsgBox.Display("New Sales Report Designer Saved as Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()

        Catch ex As Exception
            Wait.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the sales designer, but for OutRpt and the OutReport setting used by InOut 1
    ''' previews.
    ''' </summary>
    Private Sub BarButtonItemOpenPurchase_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemOpenPurchase.ItemClick
        Dim Wait As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Dim strSett As String = ""
        Try
            strSett = GetSetting("SparkPOS", "Custom Reports", "OutReport", "")

            Wait.SendToBack()
            MyHelper.OpenDesigner(strSett, OutRpt, Nothing)
            SaveSetting("SparkPOS", "Custom Reports", "OutReport", strSett)

            Wait.BringToFront()
            Wait.Close()
            Helper.MsgBox.Display("New Purchase Report Designer Saved as Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()

        Catch ex As Exception
            Wait.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Storing an empty string makes Load and GridView1_Click skip LoadLayout for sales reports.
    ''' </summary>
    Private Sub BarButtonItemRestorSales_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRestorSales.ItemClick
        Dim Wait As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            SaveSetting("SparkPOS", "Custom Reports", "SalesReport", "")

            Wait.Close()
            Helper.MsgBox.Display("Sales Report Designer Restored to Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
        Catch ex As Exception
            Wait.Close()
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Empties the OutReport setting, so later Out previews skip LoadLayout.
    ''' </summary>
    Private Sub BarButtonItemRestorPurchase_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItemRestorPurchase.ItemClick

        Dim Wait As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            SaveSetting("SparkPOS", "Custom Reports", "OutReport", "")
            Wait.Close()
            Helper.MsgBox.Display("Purchase Report Designer Restored to Default Report", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
        Catch ex As Exception
            Wait.Close()
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Writes the grid layout to the same file that Load restores from at startup.
    ''' </summary>
    Private Sub BtnSaveLayout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveLayout.Click
        GridView1.SaveLayoutToXml(Path)
    End Sub

End Class
