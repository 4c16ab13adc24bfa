' Handles the point-of-sale screen's buttons, grids and pop-up panels used to build, hold, pay for
' and print an invoice. Line items live in InvoiceDetailList, which reaches grdPOS through
' bsInvoiceDetail; handlers change the current InvoiceDetail, refresh the grid and call
' CalculateTotals so the total labels stay in step. The cash, card and hold buttons all lead to
' SAVE, which writes the shared Invoice with its details, prints when allowed, updates the hold
' list and resets the screen. The flag blnIsFocusedgrdPOS is set by clicking an invoice row and
' cleared by clicking the surrounding labels; it decides whether the plus/minus buttons change a
' quantity or page through the item grid. Most handlers end by returning focus to txtBarcode so
' scanning can carry on.
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports Spark_BL
Imports Spark_BL.ListRespond
Imports Spark_BL.Data
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl
#Region "Add InvoiceDetail To Grid"
    ''' <summary>
    ''' Copies every field of the given detail into the cells of whichever row is focused in
    ''' grdViewPOS, matched by column field name, so the caller must focus the target row first and
    ''' each name here must match a grid column.
    ''' </summary>
    Private Sub AddItemToGrid(ByVal InvoiceDetail As InvoiceDetail)

        With grdViewPOS
            .SetFocusedRowCellValue("InvDetail_id", InvoiceDetail.InvDetail_id)
            .SetFocusedRowCellValue("Inv_id", InvoiceDetail.Inv_id)
            .SetFocusedRowCellValue("InvDetail_Desc", InvoiceDetail.InvDetail_Desc)
            .SetFocusedRowCellValue("Barcode", InvoiceDetail.Barcode)
            .SetFocusedRowCellValue("IsFree", InvoiceDetail.IsFree)
            .SetFocusedRowCellValue("InvDetailOrder", InvoiceDetail.InvDetailOrder)
            .SetFocusedRowCellValue("StockDetail_id", InvoiceDetail.StockDetail_id)
            .SetFocusedRowCellValue("Stock_id", InvoiceDetail.Stock_id)
            .SetFocusedRowCellValue("uom_id", InvoiceDetail.uom_id)
            .SetFocusedRowCellValue("Cost", InvoiceDetail.Cost)
            .SetFocusedRowCellValue("Disc", InvoiceDetail.Disc)
            .SetFocusedRowCellValue("DiscPercent", InvoiceDetail.DiscPercent)
            .SetFocusedRowCellValue("VAT", InvoiceDetail.VAT)
            .SetFocusedRowCellValue("Price", InvoiceDetail.Price)
            .SetFocusedRowCellValue("qty", InvoiceDetail.qty)
            .SetFocusedRowCellValue("lineTotal", InvoiceDetail.lineTotal)
            .SetFocusedRowCellValue("Status", InvoiceDetail.Status)
            .SetFocusedRowCellValue("CreateBy", InvoiceDetail.CreateBy)
            .SetFocusedRowCellValue("CreateDate", InvoiceDetail.CreateDate)
            .SetFocusedRowCellValue("EditedBy", InvoiceDetail.EditedBy)
            .SetFocusedRowCellValue("EditedDate", InvoiceDetail.EditedDate)
            .SetFocusedRowCellValue("Deleted", InvoiceDetail.Deleted)
        End With
    End Sub
#End Region
#Region "Invoice Remark"
    ''' <summary>
    ''' The remark panel opens only when the invoice has at least one line.
    ''' </summary>
    Private Sub btnNote_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNote.Click
        If grdViewPOS.RowCount <= 0 Then Exit Sub
        grpInvoiceRemark.Visible = True
        grpInvoiceRemark.BringToFront()

        txtInvoiceRemark.Focus()
    End Sub
    ''' <summary>
    ''' The trimmed remark is stored only on the in-memory Invoice; it reaches the database when
    ''' SAVE later calls Invoice.Save.
    ''' </summary>
    Private Sub btnHide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHide.Click
        InvoiceDetail = bsInvoiceDetail.Current
        With Invoice
            .inv_remark = txtInvoiceRemark.Text.Trim
        End With
        grpInvoiceRemark.SendToBack()
        grpInvoiceRemark.Visible = False
        txtBarcode.Focus()
    End Sub
#End Region
#Region "Print"

    ''' <summary>
    ''' Open Drawer Cash
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDrawer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDrawer.Click
        ' Writes a printer control sequence to open.txt in the application folder, then hands that
        ' file to the print command once for LPT1 and once for COM1, so a drawer on either port
        ' receives it.
        Try
            Dim nFile As Integer
            nFile = FreeFile()
            FileOpen(1, System.AppDomain.CurrentDomain.BaseDirectory & "open.txt", OpenMode.Output)
            PrintLine(1, Chr(27) & "p" & Chr(0) & Chr(25) & Chr(250))
            FileClose(1)

            ' Shell is called with Wait set to False, so neither print command is waited on and
            ' the handler returns at once.
            Shell("print /d:lpt1 """ & System.AppDomain.CurrentDomain.BaseDirectory & "open.txt""", vbNormalFocus, False)
            Shell("print /d:com1 """ & System.AppDomain.CurrentDomain.BaseDirectory & "open.txt""", vbHide, False)
            txtBarcode.Focus()
        Catch ex As Exception
            ' Any failure writing the file or starting the commands is passed on to the caller.
            Throw ex
        End Try
    End Sub
    Private Sub btnPrintLastInvoice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPrintLastInvoice.Click
        ' In view-only mode the invoice already shown is reprinted and nothing is looked up.
        If blnInvoiceOnlyView Then  'if This Form from view list
            PrintInvoice(vwInvoiceListOnlyView)
        Else
            Dim Inv_id As Integer
            Dim invoiceList As New List(Of vwInvoice)
            ' The last invoice id is chosen for this invoice type, station and seed, limited by
            ' the filter text to the current work period and to rows whose inv_status is not 3.
            Inv_id = Data.GetLastInvoice(InvoiceType.Invoicetype_id.ToString, clsPOSStation.ID, InvoiceType.Seed, " WorkPeriod_Id = '" & WorkPeriod_Id.ToString & "' And inv_status <> " & 3)
            invoiceList = ListRespond.vwInvoiceBySysref(Inv_id)
            ' A Nothing list means no invoice matched, so the user sees a message and focus is not
            ' moved.
            If invoiceList IsNot Nothing Then
                PrintInvoice(invoiceList)
            Else
                MsgBox.Display("There is no invoice on your work period !", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
                Exit Sub
            End If
            txtBarcode.Focus()
        End If

    End Sub

#End Region
#Region "Row/ BTN: Delete, contact, cancel..."
    ''' <summary>
    ''' Set detail 'deleted' = true  -> will not saved in Detail table
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        ' Deleting is soft: the row stays in InvoiceDetailList with Deleted set, and the +/- and
        ' row-click handlers skip such rows.
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then Exit Sub
        ' The paired Begin/End calls stop the grid from repainting while the three fields change,
        ' so it redraws once afterwards.
        grdViewPOS.BeginUpdate()
        grdViewPOS.BeginDataUpdate()
        InvoiceDetail = bsInvoiceDetail.Current
        With InvoiceDetail
            .Deleted = True
            ' Zeroing lineTotal means CalculateTotals leaves the line out of the sums; status 4 is
            ' the same value SAVE gives an invoice whose total is zero.
            .lineTotal = 0
            .Status = 4
        End With
        grdViewPOS.EndDataUpdate()
        grdViewPOS.EndUpdate()
        ' The quantity panel is closed and the item grids unlocked, because it may still be open
        ' for the row just deleted.
        PanelQty.Enabled = False
        PanelQty.SendToBack()
        grdCategory.Enabled = True
        grdItems.Enabled = True
        CalculateTotals()
        txtBarcode.Focus()
    End Sub
    Private Sub btnCheckPrice_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCheckPrice.Click
        Dim frm As New frmCheckPrices
        frm.ShowDialog()
        txtBarcode.Focus()
    End Sub

    Private Sub btnClose_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        ' Nothing happens in view-only mode; otherwise the screen goes back only when it was
        ' opened from POS, and stays put in every other case.
        If blnInvoiceOnlyView Then Exit Sub
        If blnReturnFromPOS Then
            WinView.Controller.Back()
        Else
            txtBarcode.Focus()
        End If

    End Sub

#End Region
#Region "Save Invoice & Save Hold Invoice"
    ''' <summary>
    ''' An empty invoice is not saved; focus just returns to the barcode box.
    ''' </summary>
    Private Sub btnCash_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCash.Click
        If grdViewPOS.RowCount <= 0 Then
            txtBarcode.Focus() : Exit Sub
        End If
        ' The change dialog appears only with the CashAndReturn permission and a positive total;
        ' otherwise the invoice is saved as cash at once.
        If Permission.CashAndReturn Then
            If TotalFirstBase > 0 Then
                Dim frm As New frmCashAndReturnPOS
                frm.dbAmountfb = CDbl(lblSubTotalFirstBase.Text)
                frm.dbAmountsb = CDbl(lblSubTotalSecondBase.Text)
                ' The third and fourth currency amounts are the second-base subtotal times their
                ' exchange rates, e.g. 20 at rate 1.5 gives 30.
                frm.dbAmounttb = CDbl(lblSubTotalSecondBase.Text) * CDbl(clsSetting.ExchangeRateThird)
                frm.dbAmountfob = CDbl(lblSubTotalSecondBase.Text) * CDbl(clsSetting.ExchangeRateFourth)
                frm.ShowDialog()
                ' Cancelling the change dialog stops the whole payment, so nothing is saved.
                If frm.DialogResult = DialogResult.Cancel Then Exit Sub
                'Assign value of return(change) amoutn
                spnReturnAmountfb.EditValue = frm.spnReturnfb.Value
                spnReturnAmountsb.EditValue = frm.spnReturnsb.Value
                ' The change panel is brought forward only when some change is due in either
                ' currency.
                If spnReturnAmountfb.Value <> 0 Or spnReturnAmountsb.Value <> 0 Then
                    grpReturnAmount.BringToFront()
                End If
            End If
        End If
        SAVE(Helper.InvStatus.Cash)
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Card payment opens no dialog and goes straight to SAVE with the Visa status.
    ''' </summary>
    Private Sub btnVisa_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVisa.Click
        If grdViewPOS.RowCount <= 0 Then
            txtBarcode.Focus() : Exit Sub
        End If
        SAVE(Helper.InvStatus.Visa)
        txtBarcode.Focus()
    End Sub
    Private Sub btnHold_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHold.Click

        ' With lines present the button parks the invoice as held; with an empty grid it opens the
        ' list of held invoices instead.
        If grdViewPOS.RowCount > 0 Then
            SAVE(Helper.InvStatus.Hold)
        Else
            'View Last invoice hold 
            TotalInvoiceHold = CDbl(InvoiceHoldList.Sum(Function(x) x.inv_gtotal))
            ' The held total is formatted with the user's currency decimals, e.g. totals 10 and
            ' 5.5 with 2 digits show "15.50" plus the first-base symbol.
            lblTotalInvoiceHold.Text = TotalInvoiceHold.ToString("n" & User.TotalDecDigitCurr1) & "  " & clsSetting.FirstBaseSymbol
            'Load to grid, and calculate Total
            grdHold.DataSource = InvoiceHoldList
            grdHold.RefreshDataSource()
            PanelHold.Visible = True
            PanelHold.BringToFront()
        End If
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Save POS Invoice. in add mode, insert new row, and Edit Mode Update exist row.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SAVE(ByVal Inv_Status As Helper.InvStatus)
        ' The caller's status is stored unless the total is zero, in which case the invoice gets
        ' status 4 whatever was asked for.
        If grdViewPOS.RowCount <= 0 Then Exit Sub
        ' The wait dialog is closed on both the success path and the error path, so it never stays
        ' on screen after an exception.
        Dim frm As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            ' Save Invoice Table
            With Invoice
                .Invoicetype_id = InvoiceType.Invoicetype_id
                .Account_id = InvoiceType.CashAccount
                .POSStation = clsPOSStation.ID
                ' A new sysref is fetched only in add mode; an edited invoice, such as a recalled
                ' held one, keeps the number it already has.
                If ScreenModeInvoice = ScreenType.AddNew Then
                    Dim Max_Inv_sysref As Integer = Data.GetMaxInvoiceSysref(InvoiceType.Invoicetype_id.ToString, clsPOSStation.ID, InvoiceType.Seed, "")
                    .inv_sysref = Max_Inv_sysref
                End If
                If TotalFirstBase = 0 Then
                    .inv_status = 4
                Else
                    .inv_status = Inv_Status
                End If
                ' inv_total takes the first-base total and inv_gtotal takes the first-base
                ' subtotal, with VAT and rounding stored alongside.
                .inv_total = TotalFirstBase : .inv_vat = TotalVAT : .Round = Round : .inv_gtotal = SubTotalFirstBase
                .Contact_id = ContactId
            End With
            Invoice.Save(InvoiceDetailList, 2)
            'Load Last Invoice Hold on invoiceList --> Add, or refresh InvoiceHoldList
            If Inv_Status = Helper.InvStatus.Hold And ScreenModeInvoice = ScreenType.AddNew Then
                Dim dt = Invoice.Clone
                InvoiceHoldList.Add(dt)
            Else
                InvoiceHoldList = ListRespond.InvoiceHoldList()
            End If

            'Then Print and clear The row
            If Permission.PrintInvoiceAfterSave Then
                ' Held invoices and zero-total invoices are never printed, even with the
                ' print-after-save permission.
                If Inv_Status <> Helper.InvStatus.Hold AndAlso TotalFirstBase > 0 Then PrintInvoice(ListRespond.vwInvoice(Invoice.Inv_id.ToString))
            End If
            frm.Close()
            ' Clearing the detail list and calling SetDefaultsPOS empties the screen for the next
            ' sale.
            InvoiceDetailList.Clear()
            grdPOS.RefreshDataSource()
            SetDefaultsPOS()
            For i As Integer = 0 To grdViewPOS.RowCount - 1
                grdViewPOS.RefreshRow(i)
            Next
            txtBarcode.Focus()
        Catch ex As Exception
            frm.Close()
            Throw ex
        End Try
    End Sub
#End Region
#Region "Qty +/-"
    ''' <summary>
    ''' Add Qty If IsFocused GrdPOS = false then move to previues item on grdItems, else Add One to Qty on Invoice Detail row
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnPlusQty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPlusQty.Click
        ' When the invoice grid is not the active area, or no valid row is focused, this button
        ' pages the item grid up instead of changing a quantity.
        If Not blnIsFocusedgrdPOS Then
            grdViewItems.MovePrevPage()
        Else
            If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
                grdViewItems.MovePrevPage()
            Else
                InvoiceDetail = bsInvoiceDetail.Current
                ' Lines already marked Deleted are left unchanged.
                If InvoiceDetail.Deleted Then Exit Sub
                With InvoiceDetail
                    .qty += 1
                    ' The line total is rebuilt from quantity times price, e.g. qty 2 at 3.5
                    ' becomes qty 3 and total 10.5.
                    .lineTotal = .qty * .Price
                End With
                grdPOS.RefreshDataSource()
                CalculateTotals()
                txtBarcode.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Minus Qty If IsFocused GrdPOS = false then move to next item on grdItems, else Minus One to Qty on Invoice Detail row 
    ''' any clicking on down arow will Minus qty in row by one
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnMinusQty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnMinusQty.Click
        ' Mirrors the plus button: it pages the item grid down unless an invoice row has focus.
        If Not blnIsFocusedgrdPOS Then
            grdViewItems.MoveNextPage()
        Else
            If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
                grdViewItems.MoveNextPage()
            Else
                InvoiceDetail = bsInvoiceDetail.Current
                If InvoiceDetail.Deleted Then Exit Sub
                With InvoiceDetail
                    ' Quantity never drops below 1 here; at qty 1 the line is left unchanged, and
                    ' removing it takes the delete button.
                    If .qty > 1 Then
                        .qty -= 1
                        .lineTotal = .qty * .Price
                    End If
                End With
                grdPOS.RefreshDataSource()
                CalculateTotals()
                txtBarcode.Focus()
            End If
        End If
    End Sub

    Private Sub SearchBarcode()
        ' An empty barcode box does nothing; otherwise AddStock handles the lookup and the box is
        ' cleared for the next scan.
        If txtBarcode.Text = "" Then
            txtBarcode.Focus() : Exit Sub
        End If
        AddStock(2)
        txtBarcode.Text = ""
        txtBarcode.Focus()
    End Sub

#End Region
#Region "Invoice Hold"
    Private Sub btnCloseHold_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCloseHold.Click
        PanelHold.Visible = False
        PanelHold.SendToBack()
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Reuses the double-click handler, which reads only the focused row and ignores its arguments,
    ''' so passing Nothing is enough.
    ''' </summary>
    Private Sub btnSelectInvoiceHold_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSelectInvoiceHold.Click
        LayoutView1_DoubleClick(Nothing, Nothing)
        txtBarcode.Focus()
    End Sub

    Private Sub LayoutView1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles LayoutViewHold.DoubleClick
        If Not LayoutViewHold.IsValidRowHandle(LayoutViewHold.FocusedRowHandle) Then
            Exit Sub
        Else
            ' The held invoice's id comes from GridColumn4 of the focused card and is used to load
            ' both the header and its lines.
            Dim InvHoldId As String = LayoutViewHold.GetFocusedRowCellValue(GridColumn4).ToString
            Invoice = ListRespond.Invoice(InvHoldId)
            ' SAVE writes ContactId to the invoice, so it takes the held invoice's contact.
            ContactId = Invoice.Contact_id.GetValueOrDefault

            InvoiceDetailList = New List(Of InvoiceDetail)
            InvoiceDetailList = ListRespond.InvoiceDetailList(InvHoldId)
            'Load to grid, and calculate Total
            bsInvoiceDetail.DataSource = InvoiceDetailList
            grdPOS.DataSource = bsInvoiceDetail
            CalculateTotals()
            grdViewPOS.MoveLast()
            lblHeader.Text = "Status: Hold, Inv#: " & LayoutViewHold.GetFocusedRowCellValue(ColInvHoldSysref).ToString

            blnReturnFromPOS = False
            ' Edit mode makes SAVE keep the existing sysref and reload the hold list rather than
            ' add a duplicate entry.
            ScreenModeInvoice = ScreenType.Edit
            grdPOS.RefreshDataSource()
            ' Hide Hold panel
            PanelHold.SendToBack()
            PanelHold.Visible = False
            txtBarcode.Focus()
        End If

    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUp.Click
        ' When the card view has no valid focused row it is focused first so the paging call has a
        ' row to move from.
        If Not LayoutViewHold.IsValidRowHandle(LayoutViewHold.FocusedRowHandle) Then LayoutViewHold.Focus()
        LayoutViewHold.MovePrevPage()
        txtBarcode.Focus()
    End Sub

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDown.Click
        If Not LayoutViewHold.IsValidRowHandle(LayoutViewHold.FocusedRowHandle) Then LayoutViewHold.Focus()
        LayoutViewHold.MoveNextPage()
        txtBarcode.Focus()
    End Sub
#End Region
#Region "Txt Barcode & ContactId"
    ''' <summary>
    ''' Select All When click on barcode
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtBarcode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles txtBarcode.Click
        txtBarcode.SelectAll()
    End Sub

    ''' <summary>
    ''' Get Default or List of All Contact
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnContact_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnContact.Click
        Dim contactForm As New frmContact
        contactForm.ShowDialog()
        ' ContactId changes only when the dialog returns OK; SAVE later copies it onto the
        ' invoice.
        If contactForm.DialogResult = DialogResult.OK Then
            ContactId = contactForm.ContactId
        End If
    End Sub
#End Region
#Region "Data Qty"
    Private Sub btnSetQty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSetQty.Click
        ' With no valid focused row the panel stays as it is and only focus moves.
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
            txtBarcode.Focus()
            Exit Sub
        End If
        InvoiceDetail = bsInvoiceDetail.Current
        ' Only a positive number is applied, e.g. "2.5" at price 4 gives lineTotal 10; empty, zero
        ' or non-numeric text leaves the line alone but the panel still closes.
        If IsNumeric(txtQty.Text.ToString) AndAlso CDbl(txtQty.Text.ToString) > 0 Then
            With InvoiceDetail
                .qty = CDbl(txtQty.Text.ToString)
                .lineTotal = .qty * .Price
            End With
        End If
        grdPOS.RefreshDataSource()
        CalculateTotals()
        PanelQty.Enabled = False
        PanelQty.SendToBack()
        grdCategory.Enabled = True
        grdItems.Enabled = True
        txtBarcode.Focus()
    End Sub
    Private Sub btnCancelQty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelQty.Click
        PanelQty.Enabled = False
        PanelQty.SendToBack()
        grdCategory.Enabled = True
        grdItems.Enabled = True
        txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Every keypad button shares this handler and sends its Tag text, so each button's Tag must
    ''' hold the character it types.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn0.Click, btnPoint.Click, btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, btn1.Click
        Add(sender.Tag)
        txtBarcode.Focus()
    End Sub
    Private Sub Add(ByVal StrNumber As String)
        Dim finalValue As String = ""
        finalValue = txtQty.Text.ToString
        finalValue &= StrNumber

        ' A decimal point is added only if none is present yet, e.g. "12" becomes "12." and a
        ' second "." is ignored.
        If StrNumber = "." Then
            If Not txtQty.Text.Contains(".") Then txtQty.Text = finalValue
        Else
            txtQty.Text = finalValue
        End If
        txtBarcode.Focus()
    End Sub
    Private Sub btnDeleteQty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDeleteQty.Click
        ' With one character or none left, the whole box is cleared through the clear button;
        ' otherwise the last character is removed, e.g. "12.5" becomes "12.".
        If txtQty.Text.Length <= 1 Then
            btnClearQty.PerformClick()
        Else
            txtQty.Text = Strings.Left(txtQty.Text, txtQty.Text.Length - 1)
        End If
        txtBarcode.Focus()
    End Sub
    Private Sub btnClearQty_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearQty.Click
        txtQty.Text = ""
        txtBarcode.Focus()
    End Sub

#End Region
#Region "Grid POS Rows"
    Private Sub grdViewPOS_RowCellClick(ByVal sender As Object, ByVal e As RowCellClickEventArgs) Handles grdViewPOS.RowCellClick
        ' Clicks that land on no valid row only send focus back to the barcode box.
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
            txtBarcode.Focus()
            Exit Sub
        End If
        grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = True
        ' This flag switches the plus/minus buttons from paging the item grid to changing this
        ' row's quantity.
        blnIsFocusedgrdPOS = True 'At this time focus on Grid POS 
        InvoiceDetail = bsInvoiceDetail.Current

        ' A deleted line cannot be edited, so the quantity panel is closed instead of opened.
        If InvoiceDetail.Deleted Then
            btnCancelQty.PerformClick()
        Else
            'Set Qty to Invoice Detail 
            PanelQty.Enabled = True
            grdCategory.Enabled = False
            grdItems.Enabled = False
            PanelQty.BringToFront()
            txtQty.Text = ""
            txtQty.Focus()
        End If
        txtBarcode.Focus()
    End Sub
    Private Sub txtQty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtQty.KeyDown
        ' Pressing Enter in the quantity box applies it, the same as the set button.
        If e.KeyCode = Keys.Return Then
            btnSetQty.PerformClick()
        End If
        txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' A click on any of these labels or group panels clears the row focus, so the plus/minus
    ''' buttons page the item grid again, and closes the quantity panel.
    ''' </summary>
    Private Sub LabelControl4_Click(sender As Object, e As EventArgs) Handles gpActions.Click, gpPOS.Click, LabelControl4.Click, lblSubTotalSecondBaseTitle.Click, lblSubTotalFirstBaseTitle.Click, lblSubTotalSecondBase.Click, lblTotalItems.Click, lblTotalTAX.Click, LabelControl8.Click, lblTotalFirstBase.Click, LabelControl6.Click, lblRoundValue.Click, lblRound.Click, GroupControlTotals.Click
        grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = False
        blnIsFocusedgrdPOS = False
        PanelQty.Enabled = False
        PanelQty.SendToBack()
        grdCategory.Enabled = True
        grdItems.Enabled = True
        txtBarcode.Focus()
    End Sub
#End Region
#Region "Popmenu Price, Menu & Name"
    Private Sub BarButtonItemChangePrice_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BarButtonItemChangePrice.ItemClick
        ' Changing an item's price, name or menu is limited to system administrators; everyone
        ' else gets an access-denied message.
        If Not User.IsSysAdmin Then
            MsgBox.Display("Access Denied !", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
        Else
            Dim StockDetail As New ScreenMenuItem
            ' The pop-up menu acts on the item card that is current in bsStockDetail.
            StockDetail = bsStockDetail.Current 'Convert Current GridRow To StockDetail
            With New frmRadiolPOS(StockDetail)
                .ScreenName = "Price"
                ' After an OK the category click handler runs with Nothing arguments to reload its
                ' items, so the change shows in grdItems.
                .ShowDialog() : If .DialogResult = Windows.Forms.DialogResult.OK Then grdViewCategory_CardClick(Nothing, Nothing) : grdItems.RefreshDataSource()
            End With

            txtBarcode.Focus()
        End If
    End Sub
    Private Sub BarButtonItemChangeName_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BarButtonItemChangeName.ItemClick
        If Not User.IsSysAdmin Then
            MsgBox.Display("Access Denied !", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
        Else
            Dim StockDetail As New ScreenMenuItem
            StockDetail = bsStockDetail.Current 'Convert Current GridRow To StockDetail
            With New frmRadiolPOS(StockDetail)
                ' Same flow as the price handler; only ScreenName differs, which tells
                ' frmRadiolPOS what to edit.
                .ScreenName = "Name"
                .ShowDialog() : If .DialogResult = Windows.Forms.DialogResult.OK Then grdViewCategory_CardClick(Nothing, Nothing) : grdItems.RefreshDataSource()
            End With

            txtBarcode.Focus()
        End If
    End Sub
    Private Sub BarButtonItemChangeMenu_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BarButtonItemChangeMenu.ItemClick
        If Not User.IsSysAdmin Then
            MsgBox.Display("Access Denied !", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
        Else
            Dim StockDetail As New ScreenMenuItem 'Convert Current GridRow To StockDetail
            StockDetail = bsStockDetail.Current
            With New frmRadiolPOS(StockDetail)
                ' Same flow again, with ScreenName set to "Menu".
                .ScreenName = "Menu"
                .ShowDialog() : If .DialogResult = Windows.Forms.DialogResult.OK Then grdViewCategory_CardClick(Nothing, Nothing) : grdItems.RefreshDataSource()
            End With
            txtBarcode.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Closing the pop-up menu only returns focus to the barcode box.
    ''' </summary>
    Private Sub BarButtonItemClose_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles BarButtonItemClose.ItemClick
        txtBarcode.Focus()
    End Sub
#End Region

End Class
