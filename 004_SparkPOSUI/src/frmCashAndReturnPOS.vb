' Runs a cash-tender dialog: the cashier taps denomination buttons in one of up to four
' currencies, and the form keeps a paid amount and a return amount in the first currency beside
' the same pair in whichever other currency is active. Load copies the caller's due amounts and
' the CashReturn denominations onto the controls. Each button handler then either adds its Tag to
' the running payment or, when the currency changes, restarts the payment from that Tag. CurrType
' is the shared state that decides between adding and restarting, and the second, third and fourth
' currencies all share spnPaysb, spnReturnsb and spnAmountsb, with lblForeign naming the one in
' use. btnCash ends the dialog with DialogResult.OK.
Imports Spark.Core.BL

Public Class frmCashAndReturnPOS
    Public TotalInvoice As Double = 0
    ''' <summary>
    ''' Due amount in the first currency; it must be set before the form loads, since Load copies it
    ''' into spnAmountfb, and the sb, tb and fob handlers subtract this field directly to get
    ''' spnReturnfb.
    ''' </summary>
    Public dbAmountfb As Double = 0
    ''' <summary>
    ''' Due amount in the second currency, copied into spnAmountsb at load and again by every fb and
    ''' sb click, and subtracted from spnPaysb while the active currency is fb or sb.
    ''' </summary>
    Public dbAmountsb As Double = 0
    ''' <summary>
    ''' Due amount for the third currency; the tb handlers show it in spnAmountsb and measure
    ''' spnPaysb against it.
    ''' </summary>
    Public dbAmounttb As Double = 0
    ''' <summary>
    ''' Due amount for the fourth currency, used by the fob handlers the same way the tb handlers
    ''' use dbAmounttb.
    ''' </summary>
    Public dbAmountfob As Double = 0

    ''' <summary>
    ''' Taken from ListRespond.CashReturn during Load; its fb1 to fob5 members supply the five
    ''' button values for each currency, so it must be assigned before SetNumbers runs.
    ''' </summary>
    Private CashReturn As CashReturn
    ''' <summary>
    ''' Currency whose buttons were clicked last; a click in the same currency adds to the running
    ''' payment, and a click in another currency restarts it.
    ''' </summary>
    Private CurrType As CurrencyType

    ''' <summary>
    ''' Tags the four button groups. Load sets CurrType to fb, so the very first fb click takes the
    ''' adding branch on spnPayfb's existing value, while the first click in any other group takes
    ''' the restarting branch.
    ''' </summary>
    Private Enum CurrencyType
        fb = 1
        sb = 2
        tb = 3
        fob = 4
    End Enum
    ''' <summary>
    ''' Order matters here: the display formats, due amounts and symbols go on first, CashReturn is
    ''' fetched before SetNumbers reads it, and the third and fourth flags are only loaded when
    ''' multi-currency is on.
    ''' </summary>
    Private Sub frmCashAndReturnPOS_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Builds a standard .NET numeric format, so a setting of 2 gives "n2" and 1234.5 shows as
        ' 1,234.50; first-currency spin edits use TotalDecDigitCurr1 and second-currency ones use
        ' TotalDecDigitCurr2.
        Me.spnAmountfb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr1
        Me.spnAmountsb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr2
        Me.spnReturnfb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr1
        Me.spnReturnsb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr2
        Me.spnPayfb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr1
        Me.spnPaysb.Properties.DisplayFormat.FormatString = "n" & Helper.User.TotalDecDigitCurr2

        spnAmountfb.EditValue = dbAmountfb
        spnAmountsb.EditValue = dbAmountsb

        ' lblFirstBase and lblFirst both carry the first symbol; lblForeign is not set here and
        ' keeps its text until a denomination button is clicked.
        Me.lblFirstBase.Text = Helper.clsSetting.FirstBaseSymbol.ToString
        Me.lblFirst.Text = Helper.clsSetting.FirstBaseSymbol.ToString
        Me.lblSecondBase.Text = Helper.clsSetting.SecondBaseSymbol.ToString
        Me.lblThirdBase.Text = Helper.clsSetting.ThirdBaseSymbol.ToString
        Me.lblFourthBase.Text = Helper.clsSetting.FourthBaseSymbol.ToString
        ' Must precede the SetNumbers call below, which reads every denomination from this object.
        Me.CashReturn = ListRespond.CashReturn

        ''' Set Numbers ,Texts and Flags
        SetNumbers()
        SetTexts()
        ' ReadSqlImage takes a table, a column and a WHERE condition; flags 1 and 2 are loaded
        ' every time, flags 3 and 4 only inside the multi-currency block.
        Flag1.Image = ReadSqlImage("[tblCurrency]", "CurrFlag", "CurrCode ='01' ")
        Flag2.Image = ReadSqlImage("[tblCurrency]", "CurrFlag", "CurrCode ='02' ")

        ''' Set CurrType
        CurrType = CurrencyType.fb

        ''''''  Multi Currency
        If Helper.clsSetting.UsePOSMultiCurrency Then
            ' This block only turns the third and fourth currency controls on; nothing in this
            ' form hides them, and SetNumbers has already filled their denominations whether or
            ' not they are shown.
            Me.btntb1.Visible = True
            Me.btntb2.Visible = True
            Me.btntb3.Visible = True
            Me.btntb4.Visible = True
            Me.btntb5.Visible = True
            Me.lblThirdBase.Visible = True
            Me.Flag3.Visible = True
            Me.btnfob1.Visible = True
            Me.btnfob2.Visible = True
            Me.btnfob3.Visible = True
            Me.btnfob4.Visible = True
            Me.btnfob5.Visible = True
            Me.lblFourthBase.Visible = True
            Me.Flag4.Visible = True
            Flag3.Image = ReadSqlImage("[tblCurrency]", "CurrFlag", "CurrCode ='03' ")
            Flag4.Image = ReadSqlImage("[tblCurrency]", "CurrFlag", "CurrCode ='04' ")

        End If
    End Sub
    ''' <summary>
    ''' Replaces captions with localized strings; when Helper.Resource is Nothing the controls keep
    ''' the text they already have.
    ''' </summary>
    Private Sub SetTexts()
        If Not IsNothing(Helper.Resource) Then
            Me.btnCash.Text = Helper.Resource.GetString(Resx.Cash)
            Me.btnClose.Text = Helper.Resource.GetString(Resx.Close)
            Me.btnClear1.Text = Helper.Resource.GetString(Resx.Clear)
            Me.lblDueAmount.Text = Helper.Resource.GetString(Resx.DueAmount)
            Me.lblTotalAmount.Text = Helper.Resource.GetString(Resx.Amount)
            Me.lblPayAmount.Text = Helper.Resource.GetString(Resx.AmountPay)
        End If
    End Sub
    ''' <summary>
    ''' Fills each currency's five buttons with Convert.ToInt32 of the matching CashReturn member.
    ''' For fractional number values Convert.ToInt32 rounds to the nearest integer rather than
    ''' truncating, so 2.6 becomes 3.
    ''' </summary>
    Private Sub SetNumbers()

        btnfb1.Text = Convert.ToInt32(CashReturn.fb1)
        btnfb2.Text = Convert.ToInt32(CashReturn.fb2)
        btnfb3.Text = Convert.ToInt32(CashReturn.fb3)
        btnfb4.Text = Convert.ToInt32(CashReturn.fb4)
        btnfb5.Text = Convert.ToInt32(CashReturn.fb5)

        ' Tag repeats the Text value as an Integer, and the click handlers add that Tag, so a
        ' changed CashReturn value moves both the caption and the amount paid.
        btnfb1.Tag = Convert.ToInt32(CashReturn.fb1)
        btnfb2.Tag = Convert.ToInt32(CashReturn.fb2)
        btnfb3.Tag = Convert.ToInt32(CashReturn.fb3)
        btnfb4.Tag = Convert.ToInt32(CashReturn.fb4)
        btnfb5.Tag = Convert.ToInt32(CashReturn.fb5)

        btnsb1.Text = Convert.ToInt32(Me.CashReturn.sb1)
        btnsb2.Text = Convert.ToInt32(Me.CashReturn.sb2)
        btnsb3.Text = Convert.ToInt32(Me.CashReturn.sb3)
        btnsb4.Text = Convert.ToInt32(Me.CashReturn.sb4)
        btnsb5.Text = Convert.ToInt32(Me.CashReturn.sb5)

        btnsb1.Tag = Convert.ToInt32(CashReturn.sb1)
        btnsb2.Tag = Convert.ToInt32(CashReturn.sb2)
        btnsb3.Tag = Convert.ToInt32(CashReturn.sb3)
        btnsb4.Tag = Convert.ToInt32(CashReturn.sb4)
        btnsb5.Tag = Convert.ToInt32(CashReturn.sb5)
        ''''''  Third Currency
        btntb1.Text = Convert.ToInt32(CashReturn.tb1)
        ' Third and fourth currency buttons are filled here regardless of UsePOSMultiCurrency.
        btntb2.Text = Convert.ToInt32(CashReturn.tb2)
        btntb3.Text = Convert.ToInt32(CashReturn.tb3)
        btntb4.Text = Convert.ToInt32(CashReturn.tb4)
        btntb5.Text = Convert.ToInt32(CashReturn.tb5)

        btntb1.Tag = Convert.ToInt32(CashReturn.tb1)
        btntb2.Tag = Convert.ToInt32 _
        (CashReturn.tb2)
        btntb3.Tag = Convert.ToInt32(CashReturn.tb3)
        btntb4.Tag = Convert.ToInt32(CashReturn.tb4)
        btntb5.Tag = Convert.ToInt32(CashReturn.tb5)
        ''''''  Fourth Currency
        btnfob1.Text = Convert.ToInt32(CashReturn.fob1)
        btnfob2.Text = Convert.ToInt32(CashReturn.fob2)
        btnfob3.Text = Convert.ToInt32(CashReturn.fob3)
        btnfob4.Text = Convert.ToInt32(CashReturn.fob4)
        btnfob5.Text = Convert.ToInt32(CashReturn.fob5)

        btnfob1.Tag = Convert.ToInt32(CashReturn.fob1)
        btnfob2.Tag = Convert.ToInt32 _
        (CashReturn.fob2)
        btnfob3.Tag = Convert.ToInt32(CashReturn.fob3)
        btnfob4.Tag = Convert.ToInt32(CashReturn.fob4)
        btnfob5.Tag = Convert.ToInt32(CashReturn.fob5)


    End Sub

    ''' <summary>
    ''' Setting DialogResult on a form shown with ShowDialog closes it and hands OK back to the
    ''' caller; nothing is stored by this handler.
    ''' </summary>
    Private Sub btnCash_Click(sender As Object, e As EventArgs) Handles btnCash.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Pays in the first currency. Example: with spnAmountfb 75, CurrType already fb and spnPayfb
    ''' 50, a Tag of 20 gives spnPayfb 70 and spnReturnfb -5; a negative return means less has been
    ''' paid than is due.
    ''' </summary>
    Private Sub btnfb1_Click(sender As Object, e As EventArgs) Handles btnfb1.Click
        If CurrType = CurrencyType.fb Then
            spnPayfb.EditValue += btnfb1.Tag
            spnReturnfb.EditValue = (spnPayfb.EditValue - spnAmountfb.Value)
        Else
            CurrType = CurrencyType.fb
            ' Coming from another currency, the earlier payment is dropped rather than converted,
            ' so the payment restarts at this button's value.
            spnPayfb.EditValue = btnfb1.Tag
            spnReturnfb.EditValue = (btnfb1.Tag - spnAmountfb.Value)
        End If

        ' Mirrors the payment into the second currency by dividing by ExchangeRate: with a rate of
        ' 4, spnPayfb 70 gives spnPaysb 17.5, and with dbAmountsb 18.75 spnReturnsb becomes -1.25.
        spnPaysb.EditValue = spnPayfb.EditValue / Helper.clsSetting.ExchangeRate
        spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        ' After a tb or fob click the shared second-currency controls hold that currency's symbol
        ' and due amount, so fb clicks always put the second currency's symbol and due amount
        ' back.
        lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Same steps as btnfb1_Click, using btnfb2's Tag as the amount added or restarted from.
    ''' </summary>
    Private Sub btnfb2_Click(sender As Object, e As EventArgs) Handles btnfb2.Click
        If CurrType = CurrencyType.fb Then
            spnPayfb.EditValue += btnfb2.Tag
            ' Return is measured against the spin edit's Value, whereas the sb, tb and fob
            ' handlers subtract the dbAmountfb field; the two agree while spnAmountfb still shows
            ' the value copied in at load.
            spnReturnfb.EditValue = (spnPayfb.EditValue - spnAmountfb.Value)
        Else
            CurrType = CurrencyType.fb
            spnPayfb.EditValue = btnfb2.Tag
            spnReturnfb.EditValue = (btnfb2.Tag - spnAmountfb.Value)
        End If

        spnPaysb.EditValue = spnPayfb.EditValue / Helper.clsSetting.ExchangeRate
        spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Same flow as btnfb1_Click with btnfb3's Tag; the second-currency mirror below is recomputed
    ''' from the whole spnPayfb total, not just this click.
    ''' </summary>
    Private Sub btnfb3_Click(sender As Object, e As EventArgs) Handles btnfb3.Click
        If CurrType = CurrencyType.fb Then
            spnPayfb.EditValue += btnfb3.Tag
            spnReturnfb.EditValue = (spnPayfb.EditValue - spnAmountfb.Value)
        Else
            CurrType = CurrencyType.fb
            spnPayfb.EditValue = btnfb3.Tag
            spnReturnfb.EditValue = (btnfb3.Tag - spnAmountfb.Value)
        End If

        spnPaysb.EditValue = spnPayfb.EditValue / Helper.clsSetting.ExchangeRate
        spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Same flow as btnfb1_Click with btnfb4's Tag.
    ''' </summary>
    Private Sub btnfb4_Click(sender As Object, e As EventArgs) Handles btnfb4.Click
        If CurrType = CurrencyType.fb Then
            spnPayfb.EditValue += btnfb4.Tag
            spnReturnfb.EditValue = (spnPayfb.EditValue - spnAmountfb.Value)
        Else
            CurrType = CurrencyType.fb
            spnPayfb.EditValue = btnfb4.Tag
            spnReturnfb.EditValue = (btnfb4.Tag - spnAmountfb.Value)
        End If

        spnPaysb.EditValue = spnPayfb.EditValue / Helper.clsSetting.ExchangeRate
        spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Same flow as btnfb1_Click with btnfb5's Tag; afterwards CurrType is fb whichever branch ran.
    ''' </summary>
    Private Sub btnfb5_Click(sender As Object, e As EventArgs) Handles btnfb5.Click
        If CurrType = CurrencyType.fb Then
            spnPayfb.EditValue += btnfb5.Tag
            spnReturnfb.EditValue = (spnPayfb.EditValue - spnAmountfb.Value)
        Else
            CurrType = CurrencyType.fb
            spnPayfb.EditValue = btnfb5.Tag
            spnReturnfb.EditValue = (btnfb5.Tag - spnAmountfb.Value)
        End If

        spnPaysb.EditValue = spnPayfb.EditValue / Helper.clsSetting.ExchangeRate
        spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Pays in the second currency and derives the first-currency side by multiplying by
    ''' ExchangeRate. Example: switching from fb with Tag 10 and a rate of 4 gives spnPaysb 10 and
    ''' spnPayfb 40; with dbAmountfb 75, spnReturnfb is -35.
    ''' </summary>
    Private Sub btnsb1_Click(sender As Object, e As EventArgs) Handles btnsb1.Click
        If CurrType = CurrencyType.sb Then
            spnPaysb.EditValue += btnsb1.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        Else
            ' The symbol is reset only when switching into sb; while staying in sb it keeps what
            ' the previous sb click set.
            lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
            CurrType = CurrencyType.sb
            spnPaysb.EditValue = btnsb1.Tag
            ' The return uses the dbAmountsb field, so it does not depend on what tb or fob clicks
            ' left in spnAmountsb.
            spnReturnsb.EditValue = (btnsb1.Tag - Me.dbAmountsb)
        End If


        spnPayfb.EditValue = (spnPaysb.EditValue * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        ' Restored after the calculation because tb and fob clicks use spnAmountsb for their own
        ' due amounts.
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Same flow as btnsb1_Click with btnsb2's Tag.
    ''' </summary>
    Private Sub btnsb2_Click(sender As Object, e As EventArgs) Handles btnsb2.Click
        If CurrType = CurrencyType.sb Then
            spnPaysb.EditValue += btnsb2.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        Else
            lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
            CurrType = CurrencyType.sb
            spnPaysb.EditValue = btnsb2.Tag
            spnReturnsb.EditValue = (btnsb2.Tag - Me.dbAmountsb)
        End If

        spnPayfb.EditValue = (spnPaysb.EditValue * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountsb


    End Sub

    ''' <summary>
    ''' Same flow as btnsb1_Click with btnsb3's Tag.
    ''' </summary>
    Private Sub btnsb3_Click(sender As Object, e As EventArgs) Handles btnsb3.Click
        If CurrType = CurrencyType.sb Then
            spnPaysb.EditValue += btnsb3.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        Else
            lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
            CurrType = CurrencyType.sb
            spnPaysb.EditValue = btnsb3.Tag
            spnReturnsb.EditValue = (btnsb3.Tag - Me.dbAmountsb)
        End If

        spnPayfb.EditValue = (spnPaysb.EditValue * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountsb


    End Sub

    ''' <summary>
    ''' Same flow as btnsb1_Click with btnsb4's Tag.
    ''' </summary>
    Private Sub btnsb4_Click(sender As Object, e As EventArgs) Handles btnsb4.Click
        If CurrType = CurrencyType.sb Then
            spnPaysb.EditValue += btnsb4.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        Else
            lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
            CurrType = CurrencyType.sb
            spnPaysb.EditValue = btnsb4.Tag
            spnReturnsb.EditValue = (btnsb4.Tag - Me.dbAmountsb)


        End If

        spnPayfb.EditValue = (spnPaysb.EditValue * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' Bound to btnsb5 through the Handles clause, so the method name plays no part in the wiring;
    ''' otherwise this is the same flow as btnsb1_Click with btnsb5's Tag.
    ''' </summary>
    Private Sub bnsb5_Click(sender As Object, e As EventArgs) Handles btnsb5.Click
        If CurrType = CurrencyType.sb Then
            spnPaysb.EditValue += btnsb5.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountsb)
        Else
            lblForeign.Text = Helper.clsSetting.SecondBaseSymbol.ToString
            CurrType = CurrencyType.sb
            spnPaysb.EditValue = btnsb5.Tag
            spnReturnsb.EditValue = (btnsb5.Tag - Me.dbAmountsb)
        End If

        spnPayfb.EditValue = (spnPaysb.EditValue * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountsb

    End Sub

    ''' <summary>
    ''' The third currency reuses the second currency's pay, return and due controls: spnPaysb holds
    ''' the tb amount, spnReturnsb compares it with dbAmounttb, and lblForeign shows
    ''' ThirdBaseSymbol.
    ''' </summary>
    Private Sub Btntb1_Click(sender As Object, e As EventArgs) Handles btntb1.Click
        If CurrType = CurrencyType.tb Then
            spnPaysb.EditValue += btntb1.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmounttb)
        Else
            lblForeign.Text = Helper.clsSetting.ThirdBaseSymbol.ToString
            CurrType = CurrencyType.tb
            spnPaysb.EditValue = btntb1.Tag
            spnReturnsb.EditValue = (btntb1.Tag - Me.dbAmounttb)

        End If

        ' Converts tb to the first currency left to right: divide by ExchangeRateThird, then
        ' multiply by ExchangeRate. Example: 50 with ExchangeRateThird 2 and ExchangeRate 4 gives
        ' 100; against dbAmountfb 75, spnReturnfb is 25.
        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateThird * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        ' Shows the tb due amount in the shared spnAmountsb, replacing whatever an sb or fob click
        ' put there.
        spnAmountsb.EditValue = dbAmounttb

    End Sub

    ''' <summary>
    ''' Same flow as Btntb1_Click with btntb2's Tag; a switch from sb restarts spnPaysb from this
    ''' Tag, since the sb total is in a different currency.
    ''' </summary>
    Private Sub Btntb2_Click(sender As Object, e As EventArgs) Handles btntb2.Click
        If CurrType = CurrencyType.tb Then
            spnPaysb.EditValue += btntb2.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmounttb)
        Else
            lblForeign.Text = Helper.clsSetting.ThirdBaseSymbol.ToString
            CurrType = CurrencyType.tb
            spnPaysb.EditValue = btntb2.Tag
            spnReturnsb.EditValue = (btntb2.Tag - Me.dbAmounttb)

        End If
        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateThird * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmounttb
    End Sub

    ''' <summary>
    ''' Same flow as Btntb1_Click with btntb3's Tag.
    ''' </summary>
    Private Sub Btntb3_Click(sender As Object, e As EventArgs) Handles btntb3.Click
        If CurrType = CurrencyType.tb Then
            spnPaysb.EditValue += btntb3.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmounttb)
        Else
            lblForeign.Text = Helper.clsSetting.ThirdBaseSymbol.ToString
            CurrType = CurrencyType.tb
            spnPaysb.EditValue = btntb3.Tag
            spnReturnsb.EditValue = (btntb3.Tag - Me.dbAmounttb)

        End If

        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateThird * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmounttb
    End Sub

    ''' <summary>
    ''' Same flow as Btntb1_Click with btntb4's Tag.
    ''' </summary>
    Private Sub Btntb4_Click(sender As Object, e As EventArgs) Handles btntb4.Click
        If CurrType = CurrencyType.tb Then
            spnPaysb.EditValue += btntb4.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmounttb)
        Else
            lblForeign.Text = Helper.clsSetting.ThirdBaseSymbol.ToString
            CurrType = CurrencyType.tb
            spnPaysb.EditValue = btntb4.Tag
            spnReturnsb.EditValue = (btntb4.Tag - Me.dbAmounttb)

        End If

        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateThird * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmounttb
    End Sub

    ''' <summary>
    ''' Same flow as Btntb1_Click with btntb5's Tag.
    ''' </summary>
    Private Sub Btntb5_Click(sender As Object, e As EventArgs) Handles btntb5.Click
        If CurrType = CurrencyType.tb Then
            spnPaysb.EditValue += btntb5.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmounttb)
        Else
            lblForeign.Text = Helper.clsSetting.ThirdBaseSymbol.ToString
            CurrType = CurrencyType.tb
            spnPaysb.EditValue = btntb5.Tag
            spnReturnsb.EditValue = (btntb5.Tag - Me.dbAmounttb)

        End If


        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateThird * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmounttb
    End Sub
    '''' Currency Fourth
    Private Sub Btnfob1_Click(sender As Object, e As EventArgs) Handles btnfob1.Click
        ' The fourth currency follows the tb pattern on the same shared controls, using
        ' dbAmountfob, FourthBaseSymbol and ExchangeRateFourth.
        If CurrType = CurrencyType.fob Then
            spnPaysb.EditValue += btnfob1.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountfob)
        Else
            lblForeign.Text = Helper.clsSetting.FourthBaseSymbol.ToString
            CurrType = CurrencyType.fob
            spnPaysb.EditValue = btnfob1.Tag
            spnReturnsb.EditValue = (btnfob1.Tag - Me.dbAmountfob)

        End If

        ' Example: 30 with ExchangeRateFourth 3 and ExchangeRate 4 gives 30 / 3 * 4 = 40 in the
        ' first currency; against dbAmountfb 75, spnReturnfb is -35.
        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateFourth * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountfob
    End Sub

    ''' <summary>
    ''' Same flow as Btnfob1_Click with btnfob2's Tag.
    ''' </summary>
    Private Sub Btnfob2_Click(sender As Object, e As EventArgs) Handles btnfob2.Click
        If CurrType = CurrencyType.fob Then
            spnPaysb.EditValue += btnfob2.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountfob)
        Else
            lblForeign.Text = Helper.clsSetting.FourthBaseSymbol.ToString
            CurrType = CurrencyType.fob
            spnPaysb.EditValue = btnfob2.Tag
            spnReturnsb.EditValue = (btnfob2.Tag - Me.dbAmountfob)

        End If

        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateFourth * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountfob
    End Sub

    ''' <summary>
    ''' Same flow as Btnfob1_Click with btnfob3's Tag.
    ''' </summary>
    Private Sub Btnfob3_Click(sender As Object, e As EventArgs) Handles btnfob3.Click
        If CurrType = CurrencyType.fob Then
            spnPaysb.EditValue += btnfob3.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountfob)
        Else
            lblForeign.Text = Helper.clsSetting.FourthBaseSymbol.ToString
            CurrType = CurrencyType.fob
            spnPaysb.EditValue = btnfob3.Tag
            spnReturnsb.EditValue = (btnfob3.Tag - Me.dbAmountfob)

        End If


        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateFourth * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountfob
    End Sub

    ''' <summary>
    ''' Same flow as Btnfob1_Click with btnfob4's Tag.
    ''' </summary>
    Private Sub Btnfob4_Click(sender As Object, e As EventArgs) Handles btnfob4.Click
        If CurrType = CurrencyType.fob Then
            spnPaysb.EditValue += btnfob4.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountfob)
        Else
            lblForeign.Text = Helper.clsSetting.FourthBaseSymbol.ToString
            CurrType = CurrencyType.fob
            spnPaysb.EditValue = btnfob4.Tag
            spnReturnsb.EditValue = (btnfob4.Tag - Me.dbAmountfob)

        End If

        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateFourth * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountfob
    End Sub

    ''' <summary>
    ''' Same flow as Btnfob1_Click with btnfob5's Tag.
    ''' </summary>
    Private Sub Btnfob5_Click(sender As Object, e As EventArgs) Handles btnfob5.Click
        If CurrType = CurrencyType.fob Then
            spnPaysb.EditValue += btnfob5.Tag
            spnReturnsb.EditValue = (spnPaysb.EditValue - Me.dbAmountfob)
        Else
            lblForeign.Text = Helper.clsSetting.FourthBaseSymbol.ToString
            CurrType = CurrencyType.fob
            spnPaysb.EditValue = btnfob5.Tag
            spnReturnsb.EditValue = (btnfob5.Tag - Me.dbAmountfob)

        End If

        spnPayfb.EditValue = (spnPaysb.EditValue / Helper.clsSetting.ExchangeRateFourth * Helper.clsSetting.ExchangeRate)
        spnReturnfb.EditValue = (spnPayfb.EditValue - dbAmountfb)
        spnAmountsb.EditValue = dbAmountfob
    End Sub

    ''' <summary>
    ''' Closes without setting DialogResult to OK, so a form shown with ShowDialog reports Cancel.
    ''' </summary>
    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Zeroes only the pay and return fields; CurrType, lblForeign and both due-amount spin edits
    ''' stay as they were, so the next click in the current currency adds to 0 and a click in
    ''' another currency restarts from its Tag.
    ''' </summary>
    Private Sub BtnClear1_Click(sender As Object, e As EventArgs) Handles btnClear1.Click
        spnPayfb.EditValue = 0
        spnPaysb.EditValue = 0
        spnReturnfb.EditValue = 0
        spnReturnsb.EditValue = 0
    End Sub
End Class
