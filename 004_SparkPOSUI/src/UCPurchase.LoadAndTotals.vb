' Sets up and runs the purchase screen. On load it leaves at once unless there is a work period
' and a purchase invoice type for this POS station. Otherwise it fetches menus, the invoice, units
' and suppliers, binds them, and applies permission and number-format settings. Clicking a
' category card loads that category's items into the item grid, and clicking an item card adds one
' unit through AddStock. The category styling and item coloring handlers coordinate through the
' shared blnLoading and blnStopMemuItemGrid flags. CalculateTotals rebuilds every total from
' InvoiceDetailList, and most handlers return focus to txtBarcode.
Imports Spark.Core.Enumerations
Imports SparkPOSUI.Classes
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports Spark.Reports
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Layout.Events
Imports Spark.Core
Imports Spark.Core.BL
Imports Spark.Core.Model
Imports DevExpress.XtraPrinting

Partial Public Class UCPurchase
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Order matters here: LoadDataTable fills Invoice, ScreenMenu and SupplierList before
    ''' SetDataBinding and the grid and lookup assignments read them.
    ''' </summary>
    Private Sub UCPOS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try


            ' An empty work period id sends the user back before anything is loaded.
            If WorkPeriod_Id = "" Then
                WinView.Controller.Back()
                Exit Sub
            End If

            'Validate Setup data 
            InvoiceTypePU = clsInvoiceType.Find(Function(x) x.TransactionType = TransactionType.Purchases And x.POSStation = clsPOSStation.ID)
            ' With no purchase invoice type for this station, the screen also goes back without
            ' loading data.
            If Not IsValid(InvoiceTypePU) Then
                WinView.Controller.Back()
                Exit Sub
            End If

            SetTexts()

            LoadDataTable()

            SetDataBinding()

            ' The screen starts with an empty detail list. grdPOS shows it, and CalculateTotals
            ' sums this same list.
            InvoiceDetailList = New List(Of InvoiceDetail)()

            'LoadCombos Edit
            With grdCategory
                .DataSource = ScreenMenu
            End With

            grdPOS.DataSource = InvoiceDetailList

            'LoadPOSLookups
            LookUpSupplier.Properties.DataSource = SupplierList


            ApplySettings()

            SetDefaultsPOS()
            ' Uses the VB per-user settings store and gives an empty string when no custom report
            ' is set.
            StrCustomReport = GetSetting("SparkPOS", "Custom Reports", "OutReport", "")

            PanelQty.Enabled = False
            PanelQty.SendToBack()


            ' Uses the English placeholder text when no resource set is available.
            If Not IsNothing(Resource) Then
                txtBarcode.Text = Resource.GetString(Resx.EnterBarcode)
            Else
                txtBarcode.Text = "Enter a Barcode ..."
            End If

            txtBarcode.Focus()

            ' Cleared last because both style handlers exit while blnLoading is set, so they only
            ' act after loading finishes.
            blnLoading = False
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Must run before SetDataBinding, which binds the Invoice fetched here.
    ''' </summary>
    Private Sub LoadDataTable()
        ScreenMenu = ListRespond.ScreenMenuList(MenuScreenType.POS)
        Invoice = ListRespond.Invoice("")
        RepositoryItemLookUpEditUOM.DataSource = ListRespond.UOMList()

        SupplierList = ListRespond.SupplierList()
    End Sub


    ''' <summary>
    ''' Only the invoice remark is bound to a header control; the remark edits flow into Invoice
    ''' through bsInvoice.
    ''' </summary>
    Private Sub SetDataBinding()
        'Setup Binding Source
        bsInvoiceDetail = New BindingSource
        bsInvoice = New BindingSource

        bsInvoice.DataSource = Invoice

        'Bind Header text box
        txtInvoiceRemark.DataBindings.Add("EditValue", bsInvoice, "inv_remark")


    End Sub

    ''' <summary>
    ''' The focused card's colId value, as a string, selects the menu items. Each click builds a new
    ''' BindingSource, which replaces the item grid's source.
    ''' </summary>
    Private Sub grdViewCategory_CardClick(sender As Object, e As CardClickEventArgs) Handles grdViewCategory.CardClick
        Dim row As Object
        Dim RowID As String
        row = grdViewCategory.GetFocusedRowCellValue(colId)
        RowID = row.ToString

        ScreenMenuItem = ListRespond.ScreenMenuItem(RowID)


        bsStockDetail = New BindingSource
        bsStockDetail.DataSource = ScreenMenuItem
        grdItems.DataSource = bsStockDetail
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' Runs for each category card field. It colors the card from the row's MainButtonColor HTML
    ''' string and bolds the text at MainFontSize. Rows with an empty color keep their default look.
    ''' </summary>
    Private Sub LayoutViewShortcut_CustomFieldValueStyle(sender As Object, e As DevExpress.XtraGrid.Views.Layout.Events.LayoutViewFieldValueStyleEventArgs) Handles grdViewCategory.CustomFieldValueStyle

        If blnLoading Then Exit Sub

        ' The flag is lowered only around the direct call below. At all other times, the item
        ' grid's own draw events exit immediately.
        blnStopMemuItemGrid = False

        Try
            Dim strcolor As String
            If Not IsDBNullOrEmptyString(grdViewCategory.GetRowCellValue(e.RowHandle, "MainButtonColor").ToString) Then
                strcolor = grdViewCategory.GetRowCellValue(e.RowHandle, "MainButtonColor").ToString()

                Dim FontSize As Decimal = CDec(grdViewCategory.GetRowCellValue(e.RowHandle, "MainFontSize"))

                Dim myColor As System.Drawing.Color = System.Drawing.ColorTranslator.FromHtml(strcolor)

                e.Appearance.BackColor = myColor
                e.Appearance.BackColor2 = myColor
                e.Appearance.BorderColor = Color.Black
                e.Appearance.Options.UseBackColor = True
                ' A MainFontSize of 0 or less falls back to 14.25; for example, 0 gives 14.25pt
                ' and 12 gives 12pt.
                e.Appearance.Font = New System.Drawing.Font("Times New Roman", CType(IIf(FontSize > 0, FontSize, 14.25), Single), System.Drawing.FontStyle.Bold)
                e.Appearance.Options.UseFont = True

                ' Passes Nothing as the event args, which the item handler never reads. This makes
                ' the item grid's card color follow the focused category.
                grdViewItems_CustomDrawCardFieldValue(grdItems, Nothing)
            End If
            blnStopMemuItemGrid = True
            txtBarcode.Focus()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    ''' <summary>
    ''' Sets the whole item view's card appearance from the focused category's MenuItemButtonColor,
    ''' not per cell. It acts only when called from the category styling with blnStopMemuItemGrid
    ''' lowered.
    ''' </summary>
    Private Sub grdViewItems_CustomDrawCardFieldValue(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles grdViewItems.CustomDrawCardFieldValue
        If blnLoading Then Exit Sub
        If blnStopMemuItemGrid Then Exit Sub
        If Not grdViewCategory.IsValidRowHandle(grdViewCategory.FocusedRowHandle) Then Exit Sub

        Try
            Dim strcolor As String
            If Not IsDBNullOrEmptyString(grdViewCategory.GetRowCellValue(grdViewCategory.FocusedRowHandle, "MenuItemButtonColor").ToString) Then
                strcolor = grdViewCategory.GetRowCellValue(grdViewCategory.FocusedRowHandle, "MenuItemButtonColor").ToString()

                Dim FontSize As Decimal = CDec(grdViewCategory.GetRowCellValue(grdViewCategory.FocusedRowHandle, "MenuItemFontSize"))

                Dim myColor As System.Drawing.Color = System.Drawing.ColorTranslator.FromHtml(strcolor)

                grdViewItems.Appearance.Card.BackColor = myColor
                grdViewItems.Appearance.Card.BackColor2 = myColor
                grdViewItems.Appearance.Card.BorderColor = myColor
                grdViewItems.Appearance.Card.Options.UseBackColor = True
                blnLoading = False
            End If

            txtBarcode.Focus()
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    ''' <summary>
    ''' Ignores clicks without a valid focused item. Otherwise it adds one unit of the focused item.
    ''' </summary>
    Private Sub grdViewItems_CardClick(sender As Object, e As CardClickEventArgs) Handles grdViewItems.CardClick
        If Not grdViewItems.IsValidRowHandle(grdViewItems.FocusedRowHandle) Then
            Exit Sub
        End If
        AddStock(1)
        txtBarcode.Focus()
    End Sub


    ''' <summary>
    ''' Recomputes totals from scratch on each call and rewrites the labels. VATType "1" adds VAT on
    ''' top, "2" treats line totals as VAT-inclusive, and "3" has no VAT. Any other VATType
    ''' refreshes only TotalItems and leaves the earlier totals in place.
    ''' </summary>
    Private Sub CalculateTotals()
        ' The item count and the sums below leave out deleted lines.
        TotalItems = InvoiceDetailList.LongCount(Function(x) Not x.Deleted)

        ' Only non-deleted lines whose VAT is nonzero are taxed. The line's VAT value acts only as
        ' a flag, and the rate always comes from clsSetting.VAT.
        Dim listVatInvoiceItems As List(Of InvoiceDetail) = InvoiceDetailList.Where(Function(x) x.VAT <> 0 AndAlso x.Deleted = False).Select(Function(x) x).ToList
        Dim base As String = clsSetting.VATType

        Select Case base
            ' VAT is added on top of the lines. The VAT setting is a percentage, so VAT lines
            ' totalling 1000 with a setting of 11 give 110. Rounding is then worked on the total
            ' including VAT.
            Case "1" 'VAT 1
                TotalFirstBase = InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal)
                If listVatInvoiceItems.Count > 0 Then
                    TotalVAT = listVatInvoiceItems.Sum(Function(x) x.lineTotal) * CDec(clsSetting.VAT) / 100
                Else
                    TotalVAT = 0
                End If

                ' RoundingType "3" means no rounding; any other type goes to calculateRounding.
                If clsSetting.RoundingType = "3" Then
                    Round = 0
                Else : Round = calculateRounding(TotalFirstBase + TotalVAT)
                End If

                SubTotalFirstBase = InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal) + Round + TotalVAT

                'Calculate Second Total Base
                SubTotalSecondBase = (InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal) + Round + TotalVAT) / Invoice.inv_rate
            ' VAT is already inside the line totals, so it is extracted rather than added. With a
            ' setting of 11, VAT lines of 1110 give 1110 × (1 − 1/1.11) = 110. That amount is
            ' displayed but not added to the subtotal, and rounding uses the line sum alone.
            Case "2" 'VAT 2
                TotalFirstBase = InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal)
                If listVatInvoiceItems.Count > 0 Then
                    TotalVAT = listVatInvoiceItems.Sum(Function(x) x.lineTotal) * (1 - (1 / ((CDec(clsSetting.VAT) / 100) + 1)))
                Else
                    TotalVAT = 0
                End If
                If clsSetting.RoundingType = "3" Then
                    Round = 0
                Else : Round = calculateRounding(TotalFirstBase)
                End If
                SubTotalFirstBase = InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal) + Round
                'Calculate Second Total Base
                SubTotalSecondBase = (InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal) + Round) / Invoice.inv_rate

            ' With no VAT, the subtotal is the line sum plus rounding.
            Case "3" 'VAT 3
                TotalFirstBase = InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal)
                TotalVAT = 0
                ' With no VAT, rounding type 3 also turns rounding off.
                If clsSetting.RoundingType = "3" Then
                    Round = 0
                Else : Round = calculateRounding(TotalFirstBase)
                End If
                SubTotalFirstBase = InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal) + Round
                'Calculate Second Total Base   
                SubTotalSecondBase = (InvoiceDetailList.Where(Function(x) Not x.Deleted).Sum(Function(x) x.lineTotal) + Round) / Invoice.inv_rate

        End Select

        'Set Values
        lblTotalFirstBase.Text = TotalFirstBase.ToString("n" & User.TotalDecDigitCurr1)
        lblTotalItems.Text = TotalItems.ToString
        lblTotalTAX.Text = (TotalVAT).ToString("n" & User.TotalDecDigitCurr1)

        ' The rounding labels are hidden when no rounding applies, and shown with the formatted
        ' amount otherwise.
        If Round = 0 Then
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
        ' The second-currency subtotal uses its own decimal count, TotalDecDigitCurr2.
        lblSubTotalSecondBase.Text = SubTotalSecondBase.ToString("n" & User.TotalDecDigitCurr2)
        txtBarcode.Focus()
    End Sub

    ''' <summary>
    ''' The adjustment moves the total to a multiple of RoundindValue. RoundingType "1" rounds up;
    ''' any other type reaching here rounds down. For example, with a step of 250 and a total of
    ''' 1110, the remainder is 110: type "1" gives +140 (1250), and the other types give −110
    ''' (1000). A total already on a multiple gives 0.
    ''' </summary>
    Private Function calculateRounding(dbTotalFirstBase As Double) As Double
        Dim reminderValue As Double = dbTotalFirstBase Mod clsSetting.RoundindValue
        Dim dbRound As Double
        If clsSetting.RoundingType = "1" Then
            If reminderValue = 0 Then
                dbRound = 0
            Else : dbRound = clsSetting.RoundindValue - reminderValue
            End If
        Else
            dbRound = -reminderValue
        End If
        calculateRounding = dbRound
    End Function

    ''' <summary>
    ''' Enables buttons and the barcode group from Permission. It also builds the total titles from
    ''' the currency symbols and sets grid number formats from the user's decimal counts.
    ''' </summary>
    Private Sub ApplySettings()

        btnDelete.Enabled = Permission.DeleteItem
        btnNote.Enabled = Permission.Note
        btnCash.Enabled = Permission.Cash
        btnPlusQty.Enabled = Permission.Plus
        btnMinusQty.Enabled = Permission.Minus
        grpBarcode.Enabled = Permission.EnableBarcode

        lblSubTotalSecondBaseTitle.Visible = Permission.ShowTotalsInSecondBase
        lblSubTotalSecondBase.Visible = Permission.ShowTotalsInSecondBase

        lblSubTotalFirstBaseTitle.Text = "Sub Total (" & clsSetting.FirstBaseSymbol.ToString & "):"
        lblSubTotalSecondBaseTitle.Text = "Sub Total (" & clsSetting.SecondBaseSymbol.ToString & "):"

        LabelControl6.Text = "Total (" & clsSetting.FirstBaseSymbol.ToString & "):"

        ' Uses the localized tax title when a resource set exists; otherwise it falls back to
        ' English.
        If Not IsNothing(Resource) Then
            LabelControl8.Text = Resource.GetString(Resx.TaxTotal) & "(" & clsSetting.FirstBaseSymbol.ToString & "):"
        Else
            LabelControl8.Text = "Total Tax (" & clsSetting.FirstBaseSymbol.ToString & "):"
        End If

        ColUOM.Visible = Permission.ShowUOMinPOS

        ' A decimal count of 0 or less becomes "n0", so cost, line total and quantity show whole
        ' numbers.
        If User.DecDigitCurr1 > 0 Then
            colCost.DisplayFormat.FormatString = "n" & User.DecDigitCurr1
        Else
            colCost.DisplayFormat.FormatString = "n" & 0
        End If

        If User.TotalDecDigitCurr1 > 0 Then
            collineTotal.DisplayFormat.FormatString = "n" & User.TotalDecDigitCurr1
        Else
            collineTotal.DisplayFormat.FormatString = "n" & 0
        End If

        If User.QtyDecDigit > 0 Then
            colqty.DisplayFormat.FormatString = "n" & User.QtyDecDigit
        Else
            colqty.DisplayFormat.FormatString = "n" & 0
        End If

    End Sub

End Class
