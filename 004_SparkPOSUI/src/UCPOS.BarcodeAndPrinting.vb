' Sets up the point-of-sale screen, turns scanned barcodes into invoice lines and prints receipts
' and service tickets. ApplySettings and SetDefaultsPOS set up controls from Permission, User and
' clsSetting values and reset the invoice. txtBarcode_KeyDown sends function keys to the matching
' buttons and sends Enter to SearchBarcode. AddStock builds an InvoiceDetail from a looked-up
' ScreenMenuItem, appends it to InvoiceDetailList and rebinds the grid through bsInvoiceDetail
' before CalculateTotals runs. These methods share class fields such as Invoice,
' InvoiceDetailList, bsInvoiceDetail, blnReturnFromPOS and blnIsFocusedgrdPOS.
Imports Spark_POS.Spark_Core
Imports Spark_POS.Spark_Core.Spark_BL
Imports System.Management
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports System.Runtime.InteropServices
Imports System.ComponentModel.Design
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraReports.UI
Imports SparkPOSReports
Imports SparkPOSUI.ListRespond
Imports SparkPOSUI.Helper
Imports Spark.Helper
Imports Spark.Library
Imports DevExpress.XtraGrid.Columns

Partial Public Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Applies the user's permissions to the buttons and the barcode group, then sets currency
    ''' symbols and numeric display precision on labels, grid columns and return-amount editors.
    ''' </summary>
    Private Sub ApplySettings()
        btnHold.Enabled = Permission.Hold
        btnDelete.Enabled = Permission.DeleteItem
        btnNote.Enabled = Permission.Note
        btnDrawer.Enabled = Permission.OpenDrawer
        btnPrintLastInvoice.Enabled = Permission.PrintLastInvoice
        btnCheckPrice.Enabled = Permission.CheckPrice
        btnCash.Enabled = Permission.Cash
        btnVisa.Enabled = Permission.Visa
        btnPlusQty.Enabled = Permission.Plus
        btnMinusQty.Enabled = Permission.Minus
        grpBarcode.Enabled = Permission.EnableBarcode
        'Hide\Show  SubTotalSecondBaseTitle\SubTotalSecondBase According to the setting
        lblSubTotalSecondBaseTitle.Visible = Permission.ShowTotalsInSecondBase
        lblSubTotalSecondBase.Visible = Permission.ShowTotalsInSecondBase
        'Set Precision of GridColumn2 totals
        GridColumn2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' The format string is "n" plus the digit count, so TotalDecDigitCurr1 = 2 gives "n2" and
        ' 1234.5 shows as 1,234.50.
        GridColumn2.DisplayFormat.FormatString = "n" & User.TotalDecDigitCurr1
        'Set Symble on Subtotal for both base and make decimal following the first base decimla + change vat label
        lblSubTotalFirstBaseTitle.Text = "Sub Total (" & clsSetting.FirstBaseSymbol.ToString & "):"
        lblSubTotalSecondBaseTitle.Text = "Sub Total (" & clsSetting.SecondBaseSymbol.ToString & "):"
        LabelControl6.Text = "Total (" & clsSetting.FirstBaseSymbol.ToString & "):"
        ' The resource manager may be Nothing, and then the English literal is used instead of the
        ' localized text.
        If Not IsNothing(Helper.Resource) Then
            LabelControl8.Text = Helper.Resource.GetString(Resx.TaxTotal) & "(" & clsSetting.FirstBaseSymbol.ToString & "):"
        Else
            LabelControl8.Text = "Total Tax (" & clsSetting.FirstBaseSymbol.ToString & "):"
        End If
        'Hide UOM From POS if setting is not true
        ColUOM.Visible = Permission.ShowUOMinPOS
        'Set Precision of Cost , LineTotal, Qty, ReturnAmountSec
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

        lblReturnFirst.Text = clsSetting.FirstBaseSymbol.ToString
        lblReturnSecond.Text = clsSetting.SecondBaseSymbol.ToString
        spnReturnAmountfb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr1
        spnReturnAmountsb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr2

        ' The return-amount group is pushed behind the other controls so it does not cover the
        ' grid after setup.
        grpReturnAmount.SendToBack()
    End Sub

    ''' <summary>
    ''' Locks item entry and payment buttons. The drawer, print-last-invoice, check-price and
    ''' barcode controls are not touched here, and SetDefaultsPOS re-enables only the two grids.
    ''' </summary>
    Private Sub DisablePOS()
        grdCategory.Enabled = False
        grdItems.Enabled = False
        btnCash.Enabled = False
        btnVisa.Enabled = False
        btnHold.Enabled = False
        btnNote.Enabled = False
        btnDelete.Enabled = False
        btnPlusQty.Enabled = False
        btnMinusQty.Enabled = False
    End Sub

    ''' <summary>
    ''' Puts the screen back into new-invoice mode: resets the invoice object, zeroes every total
    ''' label, hides rounding and remark controls and re-enables item selection.
    ''' </summary>
    Private Sub SetDefaultsPOS()

        ScreenModeInvoice = ScreenType.AddNew
        Invoice.SetDefaults()

        lblRound.Visible = False
        lblRoundValue.Visible = False
        lblRoundValue.Text = CDec(0).ToString
        grpInvoiceRemark.Visible = False
        lblTotalFirstBase.Text = CDec(0).ToString
        lblTotalItems.Text = CDec(0).ToString
        lblTotalTAX.Text = CDec(0).ToString
        lblSubTotalFirstBase.Text = CDec(0).ToString
        lblSubTotalSecondBase.Text = CDec(0).ToString
        ' Stays True until AddStock adds a line, which sets it back to False.
        Helper.blnReturnFromPOS = True

        If Not IsNothing(Helper.Resource) Then
            lblHeader.Text = Helper.Resource.GetString(Resx.NewOrder)
        Else
            lblHeader.Text = "New Order"
        End If

        txtInvoiceRemark.Text = ""
        PanelQty.Enabled = False
        PanelQty.SendToBack()
        PanelHold.SendToBack()
        grdCategory.Enabled = True
        grdItems.Enabled = True
        ' Runs after the labels are zeroed, so the totals are recalculated against the freshly
        ' reset invoice.
        CalculateTotals()
        ' Focused-row highlighting stays off until AddStock adds a line and turns it back on.
        grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = False
        blnIsFocusedgrdPOS = False
        ' A new BindingSource replaces the old one, and AddStock binds InvoiceDetailList to it on
        ' the next added item.
        bsInvoiceDetail = New BindingSource
        txtBarcode.Focus()

    End Sub
    ''' <summary>
    ''' When the invoice is only being viewed, every key is ignored and focus is not reset.
    ''' Otherwise F1–F9 and the numeric-pad keys click the matching button only if the permission
    ''' allows it.
    ''' </summary>
    Private Sub txtBarcode_KeyDown(sender As Object, e As KeyEventArgs) Handles txtBarcode.KeyDown
        If blnInvoiceOnlyView = True Then
            Exit Sub
        Else
            Select Case e.KeyCode
                Case Keys.F1
                    If Not Permission.Cash Then Exit Sub
                    btnCash.PerformClick()
                Case Keys.F2
                    If Not Permission.Visa Then Exit Sub
                    btnVisa.PerformClick()
                Case Keys.F3
                    If Not Permission.Hold Then Exit Sub
                    btnHold.PerformClick()
                Case Keys.F4
                    If Not Permission.DeleteItem Then Exit Sub
                    btnDelete.PerformClick()
                Case Keys.F5
                    If Not Permission.Note Then Exit Sub
                    btnNote.PerformClick()
                Case Keys.F6
                    If Not Permission.OpenDrawer Then Exit Sub
                    btnDrawer.PerformClick()
                Case Keys.F7
                    If Not Permission.PrintLastInvoice Then Exit Sub
                    btnPrintLastInvoice.PerformClick()
                Case Keys.F8
                    If Not Permission.CheckPrice Then Exit Sub
                    btnCheckPrice.PerformClick()
                Case Keys.F9
                    ' F9 opens the contact button but checks the CheckPrice permission.
                    If Not Permission.CheckPrice Then Exit Sub
                    btnContact.PerformClick()
                Case Keys.Add ' Plus
                    If Not Permission.Plus Then Exit Sub
                    ' SuppressKeyPress stops "+" from being typed into the barcode text after the
                    ' quantity is changed.
                    btnPlusQty.PerformClick() : e.SuppressKeyPress = True
                Case Keys.Subtract ' Minus
                    If Not Permission.Minus Then Exit Sub
                    btnMinusQty.PerformClick() : e.SuppressKeyPress = True
                Case Keys.Enter
                    If Not Permission.EnableBarcode Then Exit Sub
                    grpReturnAmount.SendToBack()
                    SearchBarcode()
                ' These three keys match empty cases, so they do nothing here and still reach the
                ' text box.
                Case Keys.Separator
                Case Keys.Decimal
                Case Keys.Divide
            End Select
        End If

        ' Skipped when a permission check leaves early through Exit Sub.
        txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' When I = 1, the item is the current row of bsStockDetail. Any other value looks the item up
    ''' by the text in txtBarcode, treating it as a scale (balance) barcode when the settings match.
    ''' </summary>
    Private Sub AddStock(ByVal I As Integer)
        PanelHold.Visible = False
        PanelHold.SendToBack()
        grpReturnAmount.SendToBack()
        Dim c As ScreenMenuItem = New ScreenMenuItem
        Dim isBalanceBarcode As Boolean = False
        If I = 1 Then
            c = bsStockDetail.Current
        Else
            ' Scale-barcode example: with prefix 21, BalanceBarcodeLength 12, item length 5 and
            ' price/qty length 5, the code "211234500250" passes. Its item code is "12345", taken
            ' from offset 2, and "00250" at offset 7 becomes 250. The prefix test always reads two
            ' characters, while the offsets use the prefix's digit count.
            If clsSetting.UsePOSBalance AndAlso txtBarcode.Text.Trim.Length = clsSetting.BalanceBarcodeLength AndAlso IsNumeric(txtBarcode.Text.Substring(0, 2)) AndAlso CInt(txtBarcode.Text.Substring(0, 2).ToString) = clsSetting.BalanceBarcodePrefix Then
                Dim newbarcode As String = txtBarcode.Text.Substring(clsSetting.BalanceBarcodePrefix.ToString.Length, clsSetting.BalanceBarcodeItemLength).ToString
                ' If the embedded item code is not registered as a scale item, the whole scanned
                ' text is looked up as an ordinary barcode.
                If Data.CheckIfBarcodeBalance(newbarcode) Then
                    isBalanceBarcode = True
                    ' Single quotes are doubled so the value stays one literal inside the filter
                    ' expression.
                    c = ScreenMenuItemFilter("Barcode = '" & newbarcode.Replace("'", "''") & "' ")
                Else
                    c = ScreenMenuItemFilter("Barcode = '" & txtBarcode.Text.Trim.ToString.Replace("'", "''") & "' ")
                End If
            Else
                c = ScreenMenuItemFilter("Barcode = '" & txtBarcode.Text.Trim.ToString.Replace("'", "''") & "' ")
            End If
        End If
        ' A ScreenMenuItem whose Barcode is Nothing means no match was found.
        If Not c.Barcode Is Nothing Then
            With Me
                .InvoiceDetail = New InvoiceDetail
                With .InvoiceDetail
                    .InvDetail_id = Guid.NewGuid
                    .Inv_id = Me.Invoice.Inv_id
                    .InvDetail_Desc = c.StockName & vbNewLine & " ItemCode:" & c.Barcode
                    .Barcode = c.Barcode
                    .IsFree = False
                    ' Line order is 1-based, so it is the list count before this line is added,
                    ' plus one.
                    .InvDetailOrder = InvoiceDetailList.Count + 1
                    .StockDetail_id = c.StockDetail_id
                    .Stock_id = c.Stock_id
                    .uom_id = IIf(IsDBNull(c.uom_id), "", c.uom_id)
                    .Cost = c.Cost
                    .Disc = 0
                    .DiscPercent = 0
                    ' The item's VAT flag selects the global VAT rate; unflagged items get 0.
                    .VAT = CDbl(IIf(c.VAT = True, clsSetting.VAT, 0))
                    If isBalanceBarcode Then
                        ' In "Price" mode the scale value is the price and the quantity is 1. In
                        ' any other mode it is the quantity, and the price comes from the default
                        ' price level.
                        If clsSetting.BalanceBarcodePriceQty = "Price" Then
                            .Price = CDbl(txtBarcode.Text.Substring(clsSetting.BalanceBarcodePrefix.ToString.Length + clsSetting.BalanceBarcodeItemLength, clsSetting.BalanceBarcodePriceQtyLength))
                            .qty = 1
                        Else
                            .qty = CDbl(txtBarcode.Text.Substring(clsSetting.BalanceBarcodePrefix.ToString.Length + clsSetting.BalanceBarcodeItemLength, clsSetting.BalanceBarcodePriceQtyLength))
                            ' If DefaultPOSPrice matches none of the three levels, Price keeps the
                            ' value the new InvoiceDetail starts with.
                            Select Case Permission.DefaultPOSPrice
                                Case "Price1" : .Price = c.Price1
                                Case "Price2" : .Price = c.Price2
                                Case "Price3" : .Price = c.Price3
                            End Select
                        End If
                    Else
                        Select Case Permission.DefaultPOSPrice
                            Case "Price1" : .Price = c.Price1
                            Case "Price2" : .Price = c.Price2
                            Case "Price3" : .Price = c.Price3
                        End Select
                        .qty = User.DefaultPOSQty
                    End If
                    ' For example, price 2.5 and quantity 4 give a line total of 10.
                    .lineTotal = .Price * .qty
                    .Status = 1
                    ' Zero and negative prices are both rejected unless allowed. The method then
                    ' returns before the line reaches InvoiceDetailList, so the grid, totals and
                    ' focus highlighting stay unchanged.
                    If Not Permission.CanAddLineTotalZero AndAlso Not .Price > 0 Then
                        Helper.MsgBox.Display("Price Can't be zero", frmMsg.ImagesType.Forbidden)
                        Helper.MsgBox.ShowDialog()
                        Exit Sub
                    End If
                    .CreateBy = User.UserName
                    .CreateDate = Now
                    .EditedBy = User.UserName
                    .EditedDate = Now
                    .Deleted = False
                End With
                stopwatch.Start()
                ' These begin-update calls pair with EndDataUpdate and EndUpdate below, so the
                ' grid redraws once after the list is rebound.
                grdViewPOS.BeginUpdate()
                grdViewPOS.BeginDataUpdate()

                InvoiceDetailList.Add(.InvoiceDetail)
                ' The whole list is rebound on every add rather than appended through the binding
                ' source.
                bsInvoiceDetail.DataSource = InvoiceDetailList
                grdPOS.DataSource = bsInvoiceDetail

                grdViewPOS.EndDataUpdate()
                stopwatch.Stop()
                CalculateTotals()
                grdViewPOS.MoveLast()
                grdViewPOS.EndUpdate()
                ' An invoice with status 3 keeps its existing header text.
                If Not .Invoice.inv_status = 3 Then
                    If Not IsNothing(Helper.Resource) Then
                        lblHeader.Text = Helper.Resource.GetString(Resx.StatusNewOrder)
                    Else
                        lblHeader.Text = "Status: New Order"
                    End If
                End If
                blnReturnFromPOS = False
                'Select Last Row Correctly
                grdViewPOS.FocusedRowHandle = -1
                grdViewPOS.MoveNextPage()
                txtBarcode.Text = ""
                txtBarcode.Focus()
                If Permission.AllowSound Then My.Computer.Audio.Play(My.Resources.beep_07, AudioPlayMode.Background)
            End With
        Else 'open not Found msg
            ' Not-found path: plays the error sound, shows a message only if notification is
            ' enabled, and clears the input for the next scan.
            If Permission.AllowSound Then My.Computer.Audio.Play(My.Resources.ff_strike3, AudioPlayMode.Background)
            If Permission.NotFoundItemNotification Then
                Helper.MsgBox.Display("Not Found", frmMsg.ImagesType.Forbidden)
                Helper.MsgBox.ShowDialog()
            End If
            txtBarcode.Text = ""
            txtBarcode.Focus()
        End If
        grdViewPOS.OptionsSelection.EnableAppearanceFocusedRow = True
        blnIsFocusedgrdPOS = True
        txtBarcode.Focus()
    End Sub
    ''' <summary>
    ''' Uses the custom layout when StrCustomReport is set. It prints NumberOfCopy copies,
    ''' rebuilding the document before each one; a zero or negative count prints nothing.
    ''' </summary>
    Private Sub PrintInvoice(ByVal vwInvoice As List(Of vwInvoice))
        Dim rpt As New rptReceiptInvoice
        Dim PrintTool = New ReportPrintTool(rpt)
        If Not StrCustomReport = "" Then
            rpt.LoadLayout(StrCustomReport)
        End If
        rpt.DataSource = vwInvoice
        If Permission.NumberOfCopy > 0 Then
            For i As Integer = 0 To (Permission.NumberOfCopy) - 1
                rpt.CreateDocument()
                PrintTool.Print()
            Next
        End If
        PrintTool.Dispose()
        rpt.Dispose()
        txtBarcode.Focus()

    End Sub
    ''' <summary>
    ''' Generates barcodes for the invoice, reads them back by InvID, and prints one ticket per
    ''' barcode. The ticket carries the invoice code, the total service quantity and a colour chosen
    ''' by the current quarter hour.
    ''' </summary>
    Private Sub PrintIBarCode(ByVal vwInvoice As List(Of vwInvoice), ByVal InvID As Guid)
        If vwInvoice.Count = 0 Then Exit Sub
        Dim rptBarCode As New rptBarcode
        Dim PrintTool = New ReportPrintTool(rptBarCode)
        ' Only lines flagged IsService count toward the quantity printed on the ticket.
        Dim ServiceCount As Decimal = vwInvoice.Where(Function(x) x.IsService = True).Sum(Function(x) x.qty)
        Dim brcd As New Barcode
        ' The invoice code joins the station ID, the current year and the WPNumber and InvNb of
        ' the last row.
        Dim Code As String = clsPOSStation.ID.ToString & "-" & DateTime.Now.Year.ToString & "-" & vwInvoice.Last.WPNumber & "-" & vwInvoice.Last.InvNb
        brcd.GenerateBracode(1, InvID)
        For Each obj As Barcode In ListRespond.BarcodeList("InvID='" & InvID.ToString & "'")
            rptBarCode.XrBarCode1.Text = obj.BarcodeValue.ToString
            rptBarCode.xrlblInvoiceCode.Text = Code
            ' Convert.ToInt32 rounds a fractional total to the nearest whole number, with halves
            ' going to the even neighbour.
            rptBarCode.XrlblQty.Text = Convert.ToInt32(ServiceCount).ToString

            'Color Part
            Dim col As IEnumerable(Of TimeColor)
            Dim tmco As TimeColor
            Dim ColList As List(Of TimeColor) = TimeColorList()
            ' Minutes 0–15 map to 15, 16–30 to 30, 31–45 to 45 and 46–59 to 60; for example,
            ' minute 37 picks the entry with Time 45.
            Select Case DateTime.Now.Minute
                Case Is < 16
                    col = ColList.Where(Function(aoj) aoj.Time = 15).Select(Function(aoj) aoj)
                Case Is < 31
                    col = ColList.Where(Function(aoj) aoj.Time = 30).Select(Function(aoj) aoj)
                Case Is < 46
                    col = ColList.Where(Function(aoj) aoj.Time = 45).Select(Function(aoj) aoj)
                Case Is < 60
                    col = ColList.Where(Function(aoj) aoj.Time = 60).Select(Function(aoj) aoj)
            End Select
            ' TimeColorList must contain an entry for the chosen slot, because Last throws
            ' InvalidOperationException on an empty sequence.
            tmco = col.Last
            ' The stored OLE colour value becomes a Color, whose Name is either a known colour
            ' name or a hex string.
            rptBarCode.XrlblColor.Text = ColorTranslator.FromOle(tmco.Color).Name
            rptBarCode.CreateDocument()
            PrintTool.Print()
        Next

    End Sub
    ''' <summary>
    ''' A full POS row is added only when exactly one row is selected and the focused row already
    ''' has an InvDetailOrder. Otherwise the grid's plain new-row mechanism is used.
    ''' </summary>
    Private Sub InsertNewRow()
        If grdViewPOS.SelectedRowsCount = 1 Then
            If Not grdViewPOS.GetFocusedRowCellValue("InvDetailOrder") Is Nothing Then
                With grdViewPOS
                    AddNewPOS_Row()
                    .RefreshData()
                    .Focus()
                    .SelectRow(.FocusedRowHandle)
                End With
            Else
                grdViewPOS.AddNewRow()
            End If
        Else
            grdViewPOS.AddNewRow()
        End If

    End Sub
    ''' <summary>
    ''' Adds a row, focuses and selects it, then commits it with UpdateCurrentRow so the new row is
    ''' stored in the data source.
    ''' </summary>
    Private Sub AddNewPOS_Row()
        With grdViewPOS
            .AddNewRow()

            .Focus()
            .SelectRow(.FocusedRowHandle)
            .UpdateCurrentRow()
        End With
    End Sub

End Class
