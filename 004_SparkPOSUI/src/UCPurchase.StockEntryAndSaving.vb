' Runs the purchase entry screen. A scanned barcode or the selected stock row becomes an
' InvoiceDetail that is appended to InvoiceDetailList, which is bound through bsInvoiceDetail to
' the POS grid. Every change to a line's quantity, cost or deleted flag is followed by
' CalculateTotals. Clicking a grid row opens a keypad panel that edits the focused line, and
' blnIsFocusedgrdPOS decides whether plus and minus change that line or page the category grid.
' Cash runs SAVE, which stores the Invoice, may print it, posts a journal voucher through
' SaveVoucher and then resets the screen with SetDefaultsPOS.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI.ReportPrintTool
Imports Spark.Core
Imports Spark.Core.BL

Partial Public Class UCPurchase
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Locks the item grids and every action button together, so no lines can be added or changed
    ''' while it is in effect.
    ''' </summary>
    Private Sub DisablePOS()
        Me.grdCategory.Enabled = False
        Me.grdItems.Enabled = False
        Me.btnCash.Enabled = False
        Me.btnNote.Enabled = False
        Me.btnDelete.Enabled = False
        Me.btnPlusQty.Enabled = False
        Me.btnMinusQty.Enabled = False
    End Sub
    ''' <summary>
    ''' Resets the screen for a new purchase. ScreenModeInvoice goes back to AddNew so the next SAVE
    ''' draws a fresh sysref. The total labels are set to zero before CalculateTotals runs.
    ''' </summary>
    Private Sub SetDefaultsPOS()
        ScreenModeInvoice = ScreenType.AddNew
        Me.Invoice.SetDefaults()

        Me.lblRound.Visible = False
        Me.lblRoundValue.Visible = False
        Me.lblRoundValue.Text = 0.ToString
        Me.grpInvoiceRemark.Visible = False
        Me.lblTotalFirstBase.Text = 0.ToString
        Me.lblTotalItems.Text = 0.ToString
        Me.lblTotalTAX.Text = 0.ToString
        Me.lblSubTotalFirstBase.Text = 0.ToString
        Me.lblSubTotalSecondBase.Text = 0.ToString
        ' Setting this to True makes btnClose navigate back. AddStock clears it again once a line
        ' is added.
        blnReturnFromPOS = True
        If Not IsNothing(Resource) Then
            Me.lblHeader.Text = Resource.GetString(Resx.NewPurchase)
        Else
            Me.lblHeader.Text = "New Purchase"
        End If
        ' Clears the supplier. SaveVoucher reads this control, so it has to run before this reset.
        Me.LookUpSupplier.EditValue = Nothing
        Me.txtInvoiceRemark.Text = ""
        Me.grpBarcode.SendToBack()
        Me.PanelQty.Enabled = False
        Me.PanelQty.SendToBack()
        Me.grdCategory.Enabled = True
        Me.grdItems.Enabled = True

        CalculateTotals()
        Me.grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.blnIsFocusedgrdPOS = False
        ' A new BindingSource detaches the grid from the previous invoice's lines. AddStock
        ' rebinds it on the next scan.
        Me.bsInvoiceDetail = New BindingSource
        Me.txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Maps function keys to the action buttons, each gated by its own permission flag. A key
    ''' without permission returns early.
    ''' </summary>
    Private Sub txtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBarcode.KeyDown
        Select Case e.KeyCode
            Case Keys.F1
                If Helper.Permission.Cash Then btnCash.PerformClick() Else Return
            Case Keys.F4
                If Helper.Permission.DeleteItem Then btnDelete.PerformClick() Else Return
            Case Keys.F5
                If Helper.Permission.Note Then btnNote.PerformClick() Else Return
            Case Keys.Add
                ' The single-line If only runs SuppressKeyPress when permission is granted, so the
                ' '+' typed on the numpad does not end up in the barcode box.
                If Helper.Permission.Plus Then btnPlusQty.PerformClick() : e.SuppressKeyPress = True Else Return
            Case Keys.Subtract
                If Helper.Permission.Minus Then btnMinusQty.PerformClick() : e.SuppressKeyPress = True Else Return
            Case Keys.Enter
                If Helper.Permission.EnableBarcode Then SearchBarcode() Else Return
        End Select
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' I = 1 takes the item from the selected stock row. Any other value looks the item up by the
    ''' barcode typed in txtBarcode. An item whose Barcode is Nothing counts as not found.
    ''' </summary>
    Private Sub AddStock(I As Integer)
        Dim SItem As New ScreenMenuItem
        If I = 1 Then
            SItem = bsStockDetail.Current
        Else
            ' Single quotes in the scanned text are doubled so it can be embedded in the quoted
            ' filter expression.
            SItem = ListRespond.ScreenMenuItemFilter("Barcode = '" & Me.txtBarcode.Text.Trim.ToString.Replace("'", "''") & "' ")
        End If
        If SItem.Barcode IsNot Nothing Then
            Me.InvoiceDetail = New InvoiceDetail
            With Me.InvoiceDetail
                .InvDetail_id = Guid.NewGuid
                .Inv_id = Me.Invoice.Inv_id
                .InvDetail_Desc = SItem.StockName & vbCrLf & " ItemCode:" & SItem.Barcode
                .Barcode = SItem.Barcode
                .IsFree = False
                ' Deleted lines stay in the list, so they are counted too. With three lines, one
                ' of them deleted, the new line gets order 4.
                .InvDetailOrder = InvoiceDetailList.Count + 1
                .StockDetail_id = SItem.StockDetail_id
                .Stock_id = SItem.Stock_id
                ' A DBNull unit of measure is stored as an empty string.
                .uom_id = IIf(IsDBNull(SItem.uom_id), "", SItem.uom_id)
                .Cost = SItem.Cost
                .Disc = 0
                .DiscPercent = 0
                ' Items flagged for VAT take the global VAT setting. All other items get 0.
                .VAT = CDbl(IIf(SItem.VAT, Helper.clsSetting.VAT, 0))
                .qty = Helper.User.DefaultPOSQty
                ' Starting quantity comes from the user's default POS quantity. With cost 2.5 and
                ' a default of 4, the line total is 10.
                .lineTotal = .Cost * .qty
                .Status = 1
                .CreateBy = Helper.User.UserName
                .CreateDate = Now
                .EditedBy = Helper.User.UserName
                .EditedDate = Now
                .Deleted = False
            End With
            stopwatch.Start()
            Me.grdViewPOS.BeginUpdate()
            Me.grdViewPOS.BeginDataUpdate()
            ' Adding to the list and rebinding happen inside Begin/EndDataUpdate, so the grid
            ' redraws once instead of once per step.
            InvoiceDetailList.Add(Me.InvoiceDetail)
            bsInvoiceDetail.DataSource = InvoiceDetailList
            grdPOS.DataSource = bsInvoiceDetail
            Me.grdViewPOS.EndDataUpdate()
            stopwatch.Stop()
            Dim ts As Long = stopwatch.ElapsedMilliseconds
            CalculateTotals()
            ' Moves to the new last row so the line just scanned is scrolled into view.
            Me.grdViewPOS.MoveLast()
            Me.grdViewPOS.EndUpdate()
            blnReturnFromPOS = False
            ' The row handle -1 leaves no line focused. Combined with the flag set at the end of
            ' this method, it keeps plus and minus from acting on a line the user has not chosen.
            Me.grdViewPOS.FocusedRowHandle = -1
            Me.grdViewPOS.MoveNextPage()

            Me.txtBarcode.Text = ""
            Me.txtBarcode.Focus()
            If Helper.Permission.AllowSound Then My.Computer.Audio.Play(My.Resources.beep_07, AudioPlayMode.Background)
        Else
            If Helper.Permission.AllowSound Then
                My.Computer.Audio.Play(My.Resources.ff_strike3, AudioPlayMode.Background)
            End If
            If Helper.Permission.NotFoundItemNotification Then
                Helper.MsgBox.Display("Not Found", frmMsg.ImagesType.Forbidden)
                Helper.MsgBox.ShowDialog()
            End If
            Me.txtBarcode.Text = ""
            Me.txtBarcode.Focus()
        End If
        Me.grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = True
        Me.blnIsFocusedgrdPOS = True
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Loads the custom layout when StrCustomReport is non-empty. It then renders and prints the
    ''' document once per configured copy. A copy count of zero or less prints nothing, but both
    ''' objects are still disposed.
    ''' </summary>
    Private Sub PrintInvoice(ByVal vwInvoice As List(Of vwInvoice))
        Dim InvReport As New rptOutInvoice
        Dim PT As New DevExpress.XtraReports.UI.ReportPrintTool(InvReport)

        If StrCustomReport <> "" Then
            InvReport.LoadLayout(StrCustomReport)
        End If
        InvReport.DataSource = vwInvoice
        If Helper.Permission.NumberOfCopy > 0 Then
            For i = 0 To Helper.Permission.NumberOfCopy - 1
                ' The document is rebuilt before each Print call, so every copy comes from a fresh
                ' render of the same data source.
                InvReport.CreateDocument()
                PT.Print()
            Next
        End If
        PT.Dispose()
        InvReport.Dispose()
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Applies localised captions and appends each button's shortcut key to its text. With no
    ''' resource set loaded, the existing captions are kept.
    ''' </summary>
    Private Sub SetTexts()
        If Not IsNothing(Resource) Then
            Me.btnDelete.Text = Resource.GetString(Resx.Delete) & vbCrLf & "(F4)"
            Me.btnNote.Text = Resource.GetString(Resx.Note) & vbCrLf & "(F5)"
            Me.btnCash.Text = Resource.GetString(Resx.Cash) & "(F1)"
            Me.btnClose.Text = Resource.GetString(Resx.Close)
            Me.LabelControl4.Text = Resource.GetString(Resx.TotalItems)
            Me.LabelControl8.Text = Resource.GetString(Resx.TaxTotal)
            Me.lblRound.Text = Resource.GetString(Resx.Round)

        End If
    End Sub

    Private Sub txtBarcode_Click(sender As Object, e As EventArgs) Handles txtBarcode.Click
        Me.txtBarcode.SelectAll()
    End Sub

    ''' <summary>
    ''' Posts the saved purchase as a journal voucher of type "PU". Take an invoice with gtotal 115
    ''' and vat 15: 100 is debited to SourceAccountDebit, 15 is debited to TaxAccount and 115 is
    ''' credited to the supplier, so the voucher balances. Nothing is posted, and the invoice is not
    ''' marked as posted, when the net amount is zero or less.
    ''' </summary>
    Private Sub SaveVoucher(Inv As Invoice)
        Dim JV As New vwJV
        Dim JVDetailList As New List(Of JVDetail)
        Dim JVType As New JvType
        JVType = ListRespond.JvType("PU")
        Dim DW As New DevExpress.Utils.WaitDialogForm("Posting Data Please Wait")
        Try

            Dim TotalAmount As Decimal = Inv.inv_gtotal
            Dim VatAmount As Decimal = Inv.inv_vat
            ' The net amount is the grand total minus VAT, and it is the debit to the source
            ' account.
            Dim SubTotal As Decimal = Inv.inv_gtotal - Inv.inv_vat
            If SubTotal > 0 Then
                JV = vwJV.NewJV

                JV.AutoGenerated = True
                JV.JvType_id = JVType.JvType_id
                JV.Description = "Purchase: " & Inv.inv_sysref & ", POS Station: " & Helper.clsPOSStation.POSName & ", User: " & Helper.User.UserName & ", Supplier: " & Me.LookUpSupplier.Text.ToString & "."
                JV.ManualRef = ""

                ' Each pass of the loop builds at most one line. The net debit is always added,
                ' while the supplier credit and the tax debit are only added when their amounts
                ' are positive.
                For i = 0 To 2
                    Dim JVDSub As JVDetail
                    Dim JVDTotal As JVDetail
                    Dim JVDTax As JVDetail
                    If i = 0 Then
                        JVDSub = New JVDetail
                        JVDSub.Curr_id = Helper.clsSetting.FirstBase
                        JVDSub.Rate = Helper.clsSetting.ExchangeRate
                        JVDSub.IsCheck = False
                        JVDSub.Jv_id = JV.Jv_id
                        JVDSub.DC = "D"
                        JVDSub.Account_id = InvoiceTypePU.SourceAccountDebit
                        JVDSub.Amount = SubTotal
                        JVDSub.AmountFirstBase = SubTotal
                        ' The second-base amount divides by the exchange rate. With a net of 100
                        ' and a rate of 4, it is 25.
                        JVDSub.AmountSecondBase = SubTotal / Helper.clsSetting.ExchangeRate
                        JVDSub.IsThirdParty = False
                        JVDetailList.Add(JVDSub)
                    ElseIf i = 1 Then
                        If TotalAmount > 0 Then
                            JVDTotal = New JVDetail
                            JVDTotal.Curr_id = Helper.clsSetting.FirstBase
                            JVDTotal.Rate = Helper.clsSetting.ExchangeRate
                            JVDTotal.IsCheck = False
                            JVDTotal.Jv_id = JV.Jv_id
                            JVDTotal.DC = "C"
                            ' The supplier chosen in the lookup is itself the account that gets
                            ' credited.
                            JVDTotal.Account_id = Me.LookUpSupplier.EditValue
                            JVDTotal.Amount = TotalAmount
                            JVDTotal.AmountFirstBase = TotalAmount
                            JVDTotal.AmountSecondBase = TotalAmount / Helper.clsSetting.ExchangeRate
                            JVDTotal.IsThirdParty = False
                            JVDetailList.Add(JVDTotal)
                        End If
                    ElseIf i = 2 Then
                        If VatAmount > 0 Then
                            JVDTax = New JVDetail
                            JVDTax.Curr_id = Helper.clsSetting.FirstBase
                            JVDTax.Rate = Helper.clsSetting.ExchangeRate
                            JVDTax.IsCheck = False
                            JVDTax.Jv_id = JV.Jv_id
                            JVDTax.DC = "D"
                            JVDTax.Account_id = InvoiceTypePU.TaxAccount
                            JVDTax.Amount = VatAmount
                            JVDTax.AmountFirstBase = VatAmount
                            JVDTax.AmountSecondBase = VatAmount / Helper.clsSetting.ExchangeRate
                            JVDTax.IsThirdParty = False
                            JVDetailList.Add(JVDTax)
                        End If
                    End If
                Next
                ' The voucher's sysref is fetched just before saving, and the lines are saved
                ' together with the header.
                Dim SysRef As Integer = Data.GetMaxJVSysref(JVType.JvType_id.ToString, "")
                JV.SysRef = SysRef
                JV.Save(True, JVDetailList)
                ' Flags the invoice as posted, but only after JV.Save returns, so a failed post
                ' leaves the flag unset.
                Dim Query As String = "Update tblInvoice Set IsPosted = 1 Where Inv_id = '" & Inv.Inv_id.ToString & "' "
                Spark.Core.DL.Settings.RunCommand(Query)
            End If
            DW.Close()
        Catch ex As Exception
            DW.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Checks the three account settings in order: cash, source debit, then tax. It shows a message
    ''' and returns False at the first one that is empty, DBNull or equal to the zero GUID string.
    ''' </summary>
    Private Function IsValid(InvType As InvoiceType) As Boolean
        If IsDBNullOrEmptyString(InvType.CashAccount) Or InvType.CashAccount.ToString = "00000000-0000-0000-0000-000000000000" Then
            Helper.MsgBox.Display("Please Fill Cash Account at Invoice Type for Purchase Invoice Transaction.", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            Return False
        End If
        If IsDBNullOrEmptyString(InvType.SourceAccountDebit) Or InvType.SourceAccountDebit.ToString = "00000000-0000-0000-0000-000000000000" Then
            Helper.MsgBox.Display("Please Fill Target Credit Account at Invoice Type for Purchase Invoice Transaction.", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            Return False
        End If
        If IsDBNullOrEmptyString(InvType.TaxAccount) Or InvType.TaxAccount.ToString = "00000000-0000-0000-0000-000000000000" Then
            Helper.MsgBox.Display("Please Fill Tax Account at Invoice Type for Purchase Invoice Transaction.", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' The remark panel only opens when the invoice has at least one line.
    ''' </summary>
    Private Sub btnNote_Click(sender As Object, e As EventArgs) Handles btnNote.Click
        If Me.grdViewPOS.RowCount > 0 Then
            Me.grpInvoiceRemark.Visible = True
            Me.grpInvoiceRemark.BringToFront()
            Me.txtInvoiceRemark.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copies the trimmed remark into the invoice header, where SAVE stores it along with the rest
    ''' of the invoice.
    ''' </summary>
    Private Sub btnHide_Click(sender As Object, e As EventArgs) Handles btnHide.Click
        Me.InvoiceDetail = bsInvoiceDetail.Current
        With Me.Invoice
            .inv_remark = Me.txtInvoiceRemark.Text.Trim
        End With
        Me.grpInvoiceRemark.SendToBack()
        Me.grpInvoiceRemark.Visible = False
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Soft delete. The focused line stays in InvoiceDetailList marked Deleted, with a zero total
    ''' and status 4, so it is still passed to Invoice.Save. Plus, minus and the keypad refuse to
    ''' edit it afterwards.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        If Me.grdViewPOS.IsValidRowHandle(Me.grdViewPOS.FocusedRowHandle) Then
            Me.grdViewPOS.BeginUpdate()
            Me.grdViewPOS.BeginDataUpdate()
            InvoiceDetail = bsInvoiceDetail.Current
            With InvoiceDetail
                .Deleted = True
                .lineTotal = 0
                .Status = 4
            End With
            Me.grdViewPOS.EndDataUpdate()
            Me.grdViewPOS.EndUpdate()
            ' Any open keypad panel is closed, because its line no longer accepts edits.
            Me.PanelQty.Enabled = False
            Me.PanelQty.SendToBack()
            Me.grdCategory.Enabled = True
            Me.grdItems.Enabled = True
            CalculateTotals()
            Me.txtBarcode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Only leaves the screen when no line has been added since the last reset. Otherwise it just
    ''' returns focus to the barcode box.
    ''' </summary>
    Private Sub btnClose_Click_1(sender As Object, e As EventArgs) Handles btnClose.Click
        If Not blnReturnFromPOS Then
            Me.txtBarcode.Focus()
        Else
            WinView.Controller.Back()
        End If
    End Sub

    ''' <summary>
    ''' Requires at least one grid row and a chosen supplier before saving as cash.
    ''' </summary>
    Private Sub btnCash_Click(sender As Object, e As EventArgs) Handles btnCash.Click
        If Me.grdViewPOS.RowCount > 0 Then
            If IsDBNullOrEmptyString(Me.LookUpSupplier.EditValue) Then
                Helper.MsgBox.Display("Please select an Supplier.", frmMsg.ImagesType.Forbidden)
                Helper.MsgBox.ShowDialog()
            Else
                SAVE(InvStatus.Cash)
                Me.txtBarcode.Focus()
            End If
        Else
            Me.txtBarcode.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Fills the invoice header from the screen and saves it with its lines. Then it prints if
    ''' allowed, posts the voucher and resets for the next invoice. The voucher is posted before
    ''' SetDefaultsPOS because it reads the supplier lookup, which the reset clears.
    ''' </summary>
    Private Sub SAVE(Inv_Status As InvStatus)
        If Me.grdViewPOS.RowCount <= 0 Then
            Return
        End If

        Dim DW As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            With Invoice
                .Invoicetype_id = InvoiceTypePU.Invoicetype_id
                .Account_id = Me.LookUpSupplier.EditValue
                .POSStation = clsPOSStation.ID
                ' A new sysref is only drawn for new invoices. Edits keep their existing
                ' reference.
                If ScreenModeInvoice = ScreenType.AddNew Then
                    .inv_sysref = Data.GetMaxInvoiceSysref(InvoiceTypePU.Invoicetype_id.ToString, clsPOSStation.ID, InvoiceTypePU.Seed, "")
                End If
                ' A zero total stores status 4, the same code btnDelete gives deleted lines,
                ' instead of the requested payment status.
                If TotalFirstBase = 0 Then
                    .inv_status = 4
                Else
                    .inv_status = Inv_Status
                End If
                .inv_total = TotalFirstBase
                .inv_vat = TotalVAT
                .Round = Round
                .inv_gtotal = SubTotalFirstBase
            End With

            Invoice.Save(InvoiceDetailList, 1)

            If Helper.Permission.PrintInvoiceAfterSave Then
                ' Called after Invoice.Save and given the saved invoice's id.
                PrintInvoice(ListRespond.vwInvoice(Invoice.Inv_id.ToString))
            End If
            SaveVoucher(Me.Invoice)
            DW.Close()
            ' Clears the list the grid was bound to before the reset builds a new binding source.
            Me.InvoiceDetailList.Clear()
            Me.grdPOS.RefreshDataSource()
            Me.SetDefaultsPOS()
            For i = 0 To Me.grdViewPOS.RowCount - 1
                Me.grdViewPOS.RefreshRow(i)
            Next
            Me.txtBarcode.Focus()
        Catch ex As Exception
            DW.Close()
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' With no focused POS line, the plus button pages the category grid backwards instead. On a
    ''' live line it raises the quantity by one and recomputes the line total from cost.
    ''' </summary>
    Private Sub btnPlusQty_Click(sender As Object, e As EventArgs) Handles btnPlusQty.Click
        If Not blnIsFocusedgrdPOS Then
            grdViewCategory.MovePrevPage()
            Return
        End If
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
            grdViewCategory.MovePrevPage()
            Return
        End If

        InvoiceDetail = bsInvoiceDetail.Current
        ' Deleted lines keep their zero total and cannot be changed.
        If InvoiceDetail.Deleted Then Return

        With Me.InvoiceDetail
            .qty += 1
            .lineTotal = .qty * .Cost
        End With

        grdPOS.RefreshDataSource()
        CalculateTotals()
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Mirror of the plus button. Without a focused line it pages categories forwards, and on a
    ''' live line it lowers the quantity by one.
    ''' </summary>
    Private Sub btnMinusQty_Click(sender As Object, e As EventArgs) Handles btnMinusQty.Click
        If Not blnIsFocusedgrdPOS Then
            grdViewCategory.MoveNextPage()
            Return
        End If
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
            grdViewCategory.MoveNextPage()
            Return
        End If

        InvoiceDetail = bsInvoiceDetail.Current
        If InvoiceDetail.Deleted Then Return

        With Me.InvoiceDetail
            ' The quantity never drops below 1 here. A line at 1 stays at 1, and removing it is
            ' left to btnDelete.
            If .qty > 1 Then
                .qty -= 1
                .lineTotal = .qty * .Cost
            End If
        End With

        grdPOS.RefreshDataSource()
        CalculateTotals()
        Me.txtBarcode.Focus()

    End Sub

    ''' <summary>
    ''' An empty box just keeps focus. Otherwise the text is looked up as a barcode through
    ''' AddStock(2).
    ''' </summary>
    Private Sub SearchBarcode()
        If Me.txtBarcode.Text = "" Then
            Me.txtBarcode.Focus()
        Else
            AddStock(2)
            Me.txtBarcode.Text = ""
            Me.txtBarcode.Focus()
        End If
    End Sub

    Private Sub btnSetQty_Click(sender As Object, e As EventArgs) Handles btnSetQty.Click
        SetQtyCost(True)
    End Sub
    Private Sub btnSetCot_Click(sender As Object, e As EventArgs) Handles btnSetCot.Click
        SetQtyCost(False)
    End Sub

    ''' <summary>
    ''' Shared by the quantity and cost buttons. The keypad value must be numeric and greater than
    ''' zero. For example, "2.5" applied as cost to a line of quantity 4 gives a total of 10.
    ''' Invalid input leaves the line as it was, but the panel still closes and totals are
    ''' recomputed.
    ''' </summary>
    Private Sub SetQtyCost(ByVal blnIsQty As Boolean)
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
            Me.txtBarcode.Focus()
            Return
        End If
        Me.InvoiceDetail = bsInvoiceDetail.Current
        If IsNumeric(Me.txtQty.Text.ToString) AndAlso CDbl(Me.txtQty.Text.ToString) > 0 Then
            With Me.InvoiceDetail
                If blnIsQty Then
                    .qty = CDbl(Me.txtQty.Text.ToString)
                Else
                    .Cost = CDbl(Me.txtQty.Text.ToString)
                End If

                .lineTotal = .qty * .Cost
            End With
        End If
        grdPOS.RefreshDataSource()
        CalculateTotals()

        Me.PanelQty.Enabled = False
        Me.PanelQty.SendToBack()
        Me.grdCategory.Enabled = True
        Me.grdItems.Enabled = True
        Me.txtBarcode.Focus()

    End Sub

    ''' <summary>
    ''' Closes the keypad panel without touching the line and re-enables the item grids.
    ''' </summary>
    Private Sub btnCancelQty_Click(sender As Object, e As EventArgs) Handles btnCancelQty.Click

        Me.PanelQty.Enabled = False
        Me.PanelQty.SendToBack()
        Me.grdCategory.Enabled = True
        Me.grdItems.Enabled = True
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Every digit button and the point button share this handler. Each button's Tag holds the
    ''' character it appends.
    ''' </summary>
    Private Sub btn1_Click(sender As Object, e As EventArgs) Handles btn0.Click, btnPoint.Click, btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click, btn1.Click
        Add(sender.Tag)
        Me.txtBarcode.Focus()
    End Sub


    ''' <summary>
    ''' Appends a digit to the keypad text. A point is only accepted while none is present, so "12"
    ''' then "." gives "12.", and a second "." is ignored.
    ''' </summary>
    Private Sub Add(StrNumber As String)
        Dim StrQty As String = ""
        StrQty = Me.txtQty.Text.ToString
        StrQty = StrQty & StrNumber
        If StrNumber = "." Then
            If Not Me.txtQty.Text.Contains(".") Then
                Me.txtQty.Text = StrQty
            End If
        Else
            Me.txtQty.Text = StrQty
        End If
        Me.txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Removes the last character. At one character or fewer it clears the box through the clear
    ''' button instead.
    ''' </summary>
    Private Sub btnDeleteQty_Click(sender As Object, e As EventArgs) Handles btnDeleteQty.Click
        If Me.txtQty.Text.Length > 1 Then
            txtQty.Text = Microsoft.VisualBasic.Left(txtQty.Text, (txtQty.Text.Length - 1))
        Else
            btnClearQty.PerformClick()
        End If
        Me.txtBarcode.Focus()
    End Sub

    Private Sub btnClearQty_Click(sender As Object, e As EventArgs) Handles btnClearQty.Click

        Me.txtQty.Text = ""
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Selecting a row marks the POS grid as focused, so plus and minus now act on that line. A
    ''' live line opens the keypad with empty input and locks the item grids. A deleted line just
    ''' closes the keypad.
    ''' </summary>
    Private Sub grdViewPOS_RowCellClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellClickEventArgs) Handles grdViewPOS.RowCellClick
        If Not grdViewPOS.IsValidRowHandle(grdViewPOS.FocusedRowHandle) Then
            Me.txtBarcode.Focus()
            Return
        End If
        grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = True
        Me.blnIsFocusedgrdPOS = True
        InvoiceDetail = bsInvoiceDetail.Current
        If InvoiceDetail.Deleted Then
            btnCancelQty.PerformClick()
        Else
            Me.PanelQty.Enabled = True
            Me.grdCategory.Enabled = False
            Me.grdItems.Enabled = False
            Me.PanelQty.BringToFront()
            Me.txtQty.Text = ""
            Me.txtQty.Focus()
        End If
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Enter in the keypad box applies the value as a quantity, not a cost.
    ''' </summary>
    Private Sub txtQty_KeyDown(sender As Object, e As KeyEventArgs) Handles txtQty.KeyDown
        If e.KeyCode = Keys.Enter Then
            btnSetQty.PerformClick()
        End If
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Clicking the totals area or the group panels drops the POS row focus. Plus and minus then go
    ''' back to paging the category grid, and any open keypad closes.
    ''' </summary>
    Private Sub LabelControl4_Click(sender As Object, e As EventArgs) Handles gpActions.Click, gpPOS.Click, LabelControl4.Click, lblSubTotalSecondBaseTitle.Click, lblSubTotalFirstBaseTitle.Click, lblSubTotalSecondBase.Click, lblTotalItems.Click, lblTotalTAX.Click, LabelControl8.Click, lblTotalFirstBase.Click, LabelControl6.Click, lblRoundValue.Click, lblRound.Click, GroupControlTotals.Click
        Me.grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.blnIsFocusedgrdPOS = False
        Me.PanelQty.Enabled = False
        Me.PanelQty.SendToBack()
        Me.grdCategory.Enabled = True
        Me.grdItems.Enabled = True
        Me.txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' AddNew makes SAVE draw a new invoice sysref. Edit keeps the existing one.
    ''' </summary>
    Public Enum ScreenType As Integer
        AddNew = 0
        Edit = 1
    End Enum
End Class
