' Loads the point-of-sale screen in one of two modes and keeps its totals in step with the invoice
' lines. In view-only mode the load handler pulls one existing invoice and its lines, computes
' totals, and disables or hides the controls for holding, deleting, paying and entering items.
' Otherwise it requires an open work period, loads the menu, a blank invoice and the held
' invoices, binds them and readies the barcode box. Clicking a category card loads that category's
' items, and clicking an item adds one unit. CalculateTotals sums the non-deleted lines under the
' configured VAT mode, applies rounding through calculateRounding and writes the results to the
' labels, while blnLoading keeps the card styling handlers idle until loading ends.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports System.Text
Imports DevExpress.XtraGrid.Columns
Imports Spark.Common.DBConn
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI



Partial Public Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Both branches clear blnLoading only as their last step, so an exception raised earlier is
    ''' rethrown and leaves the flag as it was.
    ''' </summary>
    Private Sub UCPOS_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If blnInvoiceOnlyView Then
                SetTexts()
                RepositoryItemLookUpEditUOM.DataSource = ListRespond.UOMList
                InvoiceDetailList = New List(Of InvoiceDetail)
                ' The view-only branch reads the first row of vwInvoiceListOnlyView, so that list
                ' must hold at least one row before the control loads.
                InvoiceDetailList = ListRespond.InvoiceDetailList(vwInvoiceListOnlyView(0).Inv_id.ToString)
                bsInvoiceDetail = New BindingSource
                bsInvoiceDetail.DataSource = InvoiceDetailList
                grdPOS.DataSource = bsInvoiceDetail
                grdPOS.RefreshDataSource()
                ' Invoice has to be set before CalculateTotals runs, because the second-base
                ' subtotal divides by Invoice.inv_rate.
                Invoice = ListRespond.Invoice(vwInvoiceListOnlyView(0).Inv_id.ToString)
                CalculateTotals()
                btnHold.Enabled = False
                btnDelete.Enabled = False
                btnNote.Enabled = False
                btnDrawer.Enabled = False
                btnPrintLastInvoice.Enabled = True
                ' Print is the one action left active here; its text is set after SetTexts so this
                ' label replaces the localized one.
                btnPrintLastInvoice.Text = "Print Bill"
                btnCheckPrice.Enabled = False
                btnPlusQty.Enabled = False
                btnMinusQty.Enabled = False
                btnContact.Enabled = False
                btnCash.Visible = False
                btnVisa.Visible = False
                btnClose.Visible = False
                grpBarcode.Visible = False
                grdCategory.Visible = False
                grdItems.Visible = False
                lblHeader.Text = "VIEW POS INVOICE"
                lblSubTotalSecondBaseTitle.Visible = Permission.ShowTotalsInSecondBase
                lblSubTotalSecondBase.Visible = Permission.ShowTotalsInSecondBase
                GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                GridColumn2.DisplayFormat.FormatString = "n" & User.TotalDecDigitCurr1
                ' The total and subtotal titles carry the first or second base currency symbol,
                ' and the tax title falls back to English text when no resource set is loaded.
                lblSubTotalFirstBaseTitle.Text = "Sub Total (" & clsSetting.FirstBaseSymbol.ToString & "):"
                lblSubTotalSecondBaseTitle.Text = "Sub Total (" & clsSetting.SecondBaseSymbol.ToString & "):"
                LabelControl6.Text = "Total (" & clsSetting.FirstBaseSymbol.ToString & "):"
                If Not IsNothing(Resource) Then
                    LabelControl8.Text = Resource.GetString(Resx.TaxTotal) + "(" & clsSetting.FirstBaseSymbol.ToString & "):"
                Else
                    LabelControl8.Text = "Total Tax (" & clsSetting.FirstBaseSymbol.ToString & "):"
                End If

                ColUOM.Visible = Permission.ShowUOMinPOS
                ' Display formats come from the user's decimal settings; a setting of 2 gives
                ' "n2", showing 1234.5 as 1,234.50, while zero or a negative setting gives "n0".
                If User.DecDigitCurr1 > 0 Then
                    colPrice1.DisplayFormat.FormatString = "n" & User.DecDigitCurr1
                Else
                    colPrice1.DisplayFormat.FormatString = "n0"
                End If

                If User.TotalDecDigitCurr1 > 0 Then
                    collineTotal.DisplayFormat.FormatString = "n" & User.TotalDecDigitCurr1
                Else
                    collineTotal.DisplayFormat.FormatString = "n0"
                End If

                If User.QtyDecDigit > 0 Then
                    colqty.DisplayFormat.FormatString = "n" & User.QtyDecDigit
                Else
                    colqty.DisplayFormat.FormatString = "n0"
                End If
                'Check if custom report printing available
                StrCustomReport = GetSetting("SparkPOS", "Custom Reports", "SalesReport", "")
                PanelHold.Visible = False
                PanelQty.Visible = False
                grpReturnAmount.Visible = False
                If Not IsNothing(Resource) Then
                    txtBarcode.Text = Resource.GetString(Resx.EnterBarcode)
                Else
                    txtBarcode.Text = "Enter a Barcode ..."
                End If

                ' Clearing blnLoading lets the category and item card styling handlers start
                ' applying colours and fonts.
                blnLoading = False
            Else

                ' Without an open work period the control navigates back and exits before any data
                ' is loaded, so blnLoading stays set.
                If WorkPeriod_Id = "" Then

                    WinView.Controller.Back()
                    Exit Sub
                End If
                SetTexts()
                ' Picks the first invoice type with transaction type 1 that belongs to this POS
                ' station; Find returns Nothing when none matches.
                InvoiceType = clsInvoiceType.Find(Function(x) x.TransactionType = 1 And x.POSStation = clsPOSStation.ID)
                ' LoadDataTable must run before SetDataBinding, because the binding sources wrap
                ' the Invoice it loads; the line grid is then bound directly to a new empty list.
                LoadDataTable()
                SetDataBinding()
                InvoiceDetailList = New List(Of InvoiceDetail)
                grdCategory.DataSource = ScreenMenu
                grdPOS.DataSource = InvoiceDetailList
                grdHold.DataSource = InvoiceHoldList
                ApplySettings()
                SetDefaultsPOS()
                'Check if custom report printing available
                StrCustomReport = GetSetting("SparkPOS", "Custom Reports", "SalesReport", "")
                PanelHold.Visible = False
                ' Here the hold and quantity panels are pushed behind the other controls, and the
                ' quantity panel is disabled rather than hidden as in view-only mode.
                PanelHold.SendToBack()
                PanelQty.Enabled = False
                PanelQty.SendToBack()
                If Not IsNothing(Resource) Then
                    txtBarcode.Text = Resource.GetString(Resx.EnterBarcode)
                Else
                    txtBarcode.Text = "Enter a Barcode ..."
                End If
                txtBarcode.Focus()

                blnLoading = False
            End If

        Catch ex As Exception
            Throw (ex)
        End Try


    End Sub
    ''' <summary>
    ''' Fills the menu, current invoice, held invoice list and unit-of-measure lookup that
    ''' SetDataBinding and the grids read.
    ''' </summary>
    Private Sub LoadDataTable()
        ScreenMenu = ListRespond.ScreenMenuList(2)
        Invoice = ListRespond.Invoice("")
        InvoiceHoldList = ListRespond.InvoiceHoldList
        RepositoryItemLookUpEditUOM.DataSource = ListRespond.UOMList
    End Sub
    ''' <summary>
    ''' Only the remark box is bound, to the inv_remark field of Invoice; the hold binding source
    ''' also wraps Invoice, and the detail source is created empty.
    ''' </summary>
    Private Sub SetDataBinding()
        bsInvoiceDetail = New BindingSource
        bsInvoice = New BindingSource
        bsInvoice.DataSource = Invoice
        txtInvoiceRemark.DataBindings.Add("EditValue", bsInvoice, "inv_remark")
        bsInvoiceHold = New BindingSource
        bsInvoiceHold.DataSource = Invoice
    End Sub
    ''' <summary>
    ''' Uses the id of the focused category card to fetch its items, binds them through a fresh
    ''' binding source, and points the price column at the field named by DefaultPOSPrice so the
    ''' shown price follows that setting.
    ''' </summary>
    Private Sub grdViewCategory_CardClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Layout.Events.CardClickEventArgs) Handles grdViewCategory.CardClick
        grpReturnAmount.SendToBack()
        Dim strId As String = grdViewCategory.GetFocusedRowCellValue(colId).ToString
        ScreenMenuItem = ListRespond.ScreenMenuItem(strId)
        bsStockDetail = New BindingSource
        bsStockDetail.DataSource = ScreenMenuItem
        grdItems.DataSource = bsStockDetail
        colPrice.FieldName = Permission.DefaultPOSPrice

        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Replaces designer captions only when a resource set is loaded, appending the function key
    ''' each button answers to; without resources the designer texts remain.
    ''' </summary>
    Private Sub SetTexts()
        If Not IsNothing(Resource) Then
            btnHold.Text = Resource.GetString(Resx.Hold) & vbNewLine & "(F3)"
            btnDelete.Text = Resource.GetString(Resx.Delete) & vbNewLine & "(F4)"
            btnNote.Text = Resource.GetString(Resx.Note) & vbNewLine & "(F5)"
            btnDrawer.Text = Resource.GetString(Resx.OpenDrawer) & vbNewLine & "(F6)"
            btnPrintLastInvoice.Text = Resource.GetString(Resx.PrintLastInvoice) & vbNewLine & "(F7)"
            btnCheckPrice.Text = Resource.GetString(Resx.CheckPrice) & vbNewLine & "(F8)"
            btnCash.Text = Resource.GetString(Resx.Cash) & "(F1)"
            btnVisa.Text = Resource.GetString(Resx.Visa) & "(F2)"
            btnClose.Text = Resource.GetString(Resx.Close)
            btnContact.Text = Resource.GetString(Resx.Contact) & "(F9)"
            LabelControl4.Text = Resource.GetString(Resx.TotalItems)
            LabelControl8.Text = Resource.GetString(Resx.TaxTotal)
            lblRound.Text = Resource.GetString(Resx.Round)
        End If

    End Sub
    ''' <summary>
    ''' Styles each category card from its row's MainButtonColor, an HTML colour string, and
    ''' MainFontSize, with a size of zero or less falling back to 14.25 points. blnStopMemuItemGrid
    ''' is cleared so the direct call to the item-card handler below can restyle the item grid, then
    ''' set again so the item grid's own draw events skip that work.
    ''' </summary>
    Private Sub LayoutViewShortcut_CustomFieldValueStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Layout.Events.LayoutViewFieldValueStyleEventArgs) Handles grdViewCategory.CustomFieldValueStyle
        If blnLoading Then Exit Sub
        blnStopMemuItemGrid = False

        Try
            ' A row with no MainButtonColor keeps the default card look and does not restyle the
            ' item grid.
            If Spark.Core.Helper.IsDBNullOrEmptyString(grdViewCategory.GetRowCellValue(e.RowHandle, "MainButtonColor").ToString()) = False Then
                Dim clrButton As Color = ColorTranslator.FromHtml(grdViewCategory.GetRowCellValue(e.RowHandle, "MainButtonColor").ToString())
                Dim MainFontSize As Decimal = CDec(grdViewCategory.GetRowCellValue(e.RowHandle, "MainFontSize"))
                e.Appearance.BackColor = clrButton
                e.Appearance.BackColor2 = clrButton
                e.Appearance.BorderColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                e.Appearance.Font = New Font("Times New Roman", CSng(IIf(MainFontSize > 0, MainFontSize, 14.25)), FontStyle.Bold)
                e.Appearance.Options.UseFont = True
                grdViewItems_CustomDrawCardFieldValue(grdItems, Nothing)
            End If
            blnStopMemuItemGrid = True
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub
    ''' <summary>
    ''' Colours every item card at once from the focused category's MenuItemButtonColor rather than
    ''' per card; the event arguments are not read, which is why the category handler can call it
    ''' with Nothing.
    ''' </summary>
    Private Sub grdViewItems_CustomDrawCardFieldValue(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grdViewItems.CustomDrawCardFieldValue
        If blnLoading Then Exit Sub
        If blnStopMemuItemGrid Then Exit Sub
        Try
            If Spark.Core.Helper.IsDBNullOrEmptyString(Convert.ToString(grdViewCategory.GetRowCellValue(grdViewCategory.FocusedRowHandle, "MenuItemButtonColor"))) = False Then
                Dim clrButton As Color = ColorTranslator.FromHtml(grdViewCategory.GetRowCellValue(grdViewCategory.FocusedRowHandle, "MenuItemButtonColor").ToString())
                Dim MenuItemFontSize As Decimal = CDec(grdViewCategory.GetRowCellValue(grdViewCategory.FocusedRowHandle, "MenuItemFontSize"))
                grdViewItems.Appearance.Card.BackColor = clrButton
                grdViewItems.Appearance.Card.BackColor2 = clrButton
                grdViewItems.Appearance.Card.BorderColor = clrButton
                grdViewItems.Appearance.Card.Options.UseBackColor = True
                blnLoading = False
            End If
        Catch ex As Exception
            Throw (ex)
        End Try
    End Sub
    ''' <summary>
    ''' A right-click on a valid item opens RadialMenu1 at the cursor, while any other button adds
    ''' one unit through AddStock(1); focus then returns to the barcode box so scanning can
    ''' continue.
    ''' </summary>
    Private Sub grdViewItems_CardClick(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Layout.Events.CardClickEventArgs) Handles grdViewItems.CardClick
        grpReturnAmount.SendToBack()
        If grdViewItems.IsValidRowHandle(grdViewItems.FocusedRowHandle) Then
            If e.Button = MouseButtons.Right Then
                If RadialMenu1 Is Nothing Then
                    Exit Sub
                End If
                RadialMenu1.ShowPopup(New Point(Cursor.Position.X, Cursor.Position.Y))
            Else
                AddStock(1)
            End If
            txtBarcode.Focus()
        End If
    End Sub
    ''' <summary>
    ''' TotalItems counts non-deleted lines, not their quantities, and FilteredList keeps only the
    ''' non-deleted lines whose VAT is non-zero.
    ''' </summary>
    Private Sub CalculateTotals()
        TotalItems = (From x In InvoiceDetailList
                      Where x.Deleted = False
                      Select x).LongCount
        Dim filtList = From x In InvoiceDetailList Where x.VAT <> 0 AndAlso x.Deleted = False Select x
        Dim FilteredList = filtList.ToList
        Select Case clsSetting.VATType
            ' VAT type 1 adds tax on top of prices. With a taxable line of 100, an untaxed line of
            ' 50 and VAT 11, TotalFirstBase is 150, TotalVAT is 11, rounding is taken on 161 and
            ' the subtotal is 161 plus Round.
            Case 1
                TotalFirstBase = Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal))
                If FilteredList.Count > 0 Then
                    TotalVAT = Convert.ToDouble(FilteredList.Sum(Function(x) x.lineTotal) * CDec(clsSetting.VAT) / 100)
                Else
                    TotalVAT = 0

                End If
                ' Rounding type "3" turns rounding off; any other type goes through
                ' calculateRounding.
                If clsSetting.RoundingType = "3" Then
                    Round = 0.0
                Else
                    Round = calculateRounding(TotalFirstBase + TotalVAT)
                End If
                SubTotalFirstBase = Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal)) + Round + TotalVAT
                ' The second-base subtotal is the first-base subtotal divided by the invoice rate;
                ' 300 at a rate of 1.5 gives 200.
                SubTotalSecondBase = (Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal)) + Round + TotalVAT) / Invoice.inv_rate
            ' VAT type 2 treats prices as tax-inclusive and extracts the tax as lineTotal times (1
            ' - 1/(1 + VAT/100)); with VAT 10, a taxable 110 yields 10. The tax is not added to
            ' the subtotal, and rounding uses TotalFirstBase alone.
            Case 2
                TotalFirstBase = Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal))
                If FilteredList.Count > 0 Then
                    TotalVAT = Convert.ToDouble(FilteredList.Sum(Function(x) x.lineTotal) * (1 - (1 / (CDec(clsSetting.VAT) / 100 + 1))))
                Else
                    TotalVAT = 0

                End If
                If clsSetting.RoundingType = "3" Then
                    Round = 0.0
                Else
                    Round = calculateRounding(TotalFirstBase)
                End If
                SubTotalFirstBase = Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal)) + Round
                SubTotalSecondBase = (Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal)) + Round) / Invoice.inv_rate
            ' VAT type 3 applies no tax; any other VAT type leaves the previous totals in place.
            Case 3
                TotalFirstBase = Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal))
                TotalVAT = 0
                If clsSetting.RoundingType = "3" Then
                    Round = 0.0
                Else
                    Round = calculateRounding(TotalFirstBase)
                End If
                SubTotalFirstBase = Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal)) + Round
                SubTotalSecondBase = (Convert.ToDouble(InvoiceDetailList.Where(Function(x) x.Deleted = False).Sum(Function(x) x.lineTotal)) + Round) / Invoice.inv_rate

        End Select

        lblTotalFirstBase.Text = TotalFirstBase.ToString("n" & User.TotalDecDigitCurr1)
        lblTotalItems.Text = TotalItems.ToString

        lblTotalTAX.Text = TotalVAT.ToString("n" & User.TotalDecDigitCurr1)
        ' The rounding label and value are shown only when rounding changed the total.
        If Round = 0.0 Then
            lblRound.Visible = False
            lblRoundValue.Visible = False
            lblRoundValue.Text = 0.ToString
        Else
            lblRound.Visible = True
            lblRoundValue.Visible = True
            lblRoundValue.Text = Round.ToString("n" & User.TotalDecDigitCurr1)
        End If


        lblRoundValue.Text = Round.ToString("n" & User.TotalDecDigitCurr1)
        lblSubTotalFirstBase.Text = SubTotalFirstBase.ToString("n" & User.TotalDecDigitCurr1)
        ' The second-base subtotal is formatted with the second currency's decimal setting.
        lblSubTotalSecondBase.Text = SubTotalSecondBase.ToString("n" & User.TotalDecDigitCurr2)
        txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Takes the remainder of the total by RoundindValue. Type "1" rounds up: a total of 161 with a
    ''' value of 5 leaves 1, so 4 is returned and the total becomes 165. Any other type rounds down
    ''' by returning the negated remainder, -1, giving 160. Mod works on fractions too, so 12.3 with
    ''' a value of 0.5 leaves 0.3 and rounds up by 0.2.
    ''' </summary>
    Private Function calculateRounding(ByVal dbTotalFirstBase As Double) As Double
        Dim dRound As Double
        Dim dbRemainder As Double = dbTotalFirstBase Mod clsSetting.RoundindValue
        If clsSetting.RoundingType = "1" Then
            If dbRemainder = 0 Then
                dRound = 0
            Else
                dRound = clsSetting.RoundindValue - dbRemainder
            End If

        Else
            dRound = dbRemainder * -1
        End If

        Return dRound
    End Function

End Class
