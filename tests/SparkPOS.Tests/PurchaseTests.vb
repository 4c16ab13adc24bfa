Imports System.Reflection
Imports SparkPOSUI

''' <summary>
''' The purchase screen (UCPurchase) and the purchase list (UCPurchaseV1) as the main window opens them.
''' </summary>
Public Class PurchaseTests
    Implements IDisposable

    ''' <summary>
    ''' The supplier's id is inserted by NewShop. The voucher assertions identify it by the last
    ''' three characters of its text, "002".
    ''' </summary>
    Private Const Supplier As String = "A0000000-0000-0000-0000-000000000002"
    ''' <summary>
    ''' Main is created at most once per test by MainWindow and closed by Dispose.
    ''' </summary>
    Private Main As MainApp

    Public Sub Dispose() Implements IDisposable.Dispose
        Main?.Dispose()
    End Sub

    Private Shared Sub Run(ByVal Sql As String)
        ' Run takes no parameters, and its SQL is built from fixed ids.
        Spark.Core.DL.Settings.RunCommand(Sql)
    End Sub

    Private Shared Function Rows(ByVal Sql As String) As DataRowCollection
        Return Spark.Core.DL.Settings.LoadDatatable(Sql, New SqlClient.SqlParameter() {}).Rows
    End Function

    ''' <summary>
    ''' A signed-in shop with an open work period: Nails (barcode 2001, cost 4, taxed) and Glue (2002,
    ''' cost 2.5) on the purchase menu Hardware (red item cards), Glue on Paint (blue, a menu of
    ''' both screens), a sales menu Drinks, and the supplier Acme.
    ''' </summary>
    Private Shared Sub NewShop()
        TestDb.SignedIn()
        ' MenuScreen 2 (Hardware) and 3 (Paint) appear on the purchase screen, and 1 (Drinks) does
        ' not. Only Nails has VAT set to 1.
        Run("INSERT INTO tblStock (Stock_id, StockName, VAT) VALUES ('B0000000-0000-0000-0000-000000000001', N'Nails', 1);" &
            "INSERT INTO tblStock (Stock_id, StockName, VAT) VALUES ('B0000000-0000-0000-0000-000000000002', N'Glue', 0);" &
            "INSERT INTO tblStockDetail (StockDetail_id, Stock_id, Barcode, Price1, Cost) VALUES ('C0000000-0000-0000-0000-000000000001', 'B0000000-0000-0000-0000-000000000001', N'2001', 6, 4);" &
            "INSERT INTO tblStockDetail (StockDetail_id, Stock_id, Barcode, Price1, Cost) VALUES ('C0000000-0000-0000-0000-000000000002', 'B0000000-0000-0000-0000-000000000002', N'2002', 4, 2.5);" &
            "INSERT INTO tblScreenMenuCategories (Id, Name, SortOrder, MenuScreen, MenuItemButtonColor) VALUES ('D0000000-0000-0000-0000-000000000001', N'Hardware', 1, 2, -65536);" &
            "INSERT INTO tblScreenMenuCategories (Id, Name, SortOrder, MenuScreen, MenuItemButtonColor) VALUES ('D0000000-0000-0000-0000-000000000002', N'Paint', 2, 3, -16776961);" &
            "INSERT INTO tblScreenMenuCategories (Id, Name, SortOrder, MenuScreen) VALUES ('D0000000-0000-0000-0000-000000000003', N'Drinks', 3, 1);" &
            "INSERT INTO tblScreenMenuItems (ScreenMenuItemId, ScreenMenuCategoryId, Name, SortOrder, StockDetail_id) VALUES ('E0000000-0000-0000-0000-000000000001', 'D0000000-0000-0000-0000-000000000001', N'Nails', 1, 'C0000000-0000-0000-0000-000000000001');" &
            "INSERT INTO tblScreenMenuItems (ScreenMenuItemId, ScreenMenuCategoryId, Name, SortOrder, StockDetail_id) VALUES ('E0000000-0000-0000-0000-000000000002', 'D0000000-0000-0000-0000-000000000001', N'Glue', 2, 'C0000000-0000-0000-0000-000000000002');" &
            "INSERT INTO tblScreenMenuItems (ScreenMenuItemId, ScreenMenuCategoryId, Name, SortOrder, StockDetail_id) VALUES ('E0000000-0000-0000-0000-000000000003', 'D0000000-0000-0000-0000-000000000002', N'Glue', 1, 'C0000000-0000-0000-0000-000000000002');" &
            "INSERT INTO tblAccountType (AccountType_id, AccountTypeName, AccountTypePrefix, AccType) VALUES ('A0000000-0000-0000-0000-000000000001', N'Suppliers', N'5', 8);" &
            "INSERT INTO tblAccount (Account_id, acnbr, AccountName, AccountType_id) VALUES ('" & Supplier & "', 1, N'Acme', 'A0000000-0000-0000-0000-000000000001')")
        Dim WorkPeriod As Guid = Guid.NewGuid
        ' The work period belongs to the signed-in user at station 1. Storing its id in
        ' Helper.WorkPeriod_Id is what lets the purchase screen open.
        Run("INSERT INTO tblWorkPeriods (WorkPeriod_Id, User_Id, POSStation, StartDate) VALUES ('" & WorkPeriod.ToString & "', '" & Helper.User.User_id.ToString & "', 1, GETDATE())")
        Helper.WorkPeriod_Id = WorkPeriod.ToString
        ' Messages from setting up are dropped so each test's message assertions start empty.
        TestDb.Messages.Clear()
    End Sub

    ''' <summary>
    ''' Shows the main window (its tiles) once per test.
    ''' </summary>
    Private Function MainWindow() As MainApp
        ' Every call after the first reuses the same window. Back returns it to the tiles so the
        ' next activation starts from there.
        If Main Is Nothing Then
            Main = New MainApp
            Main.Show()
        End If
        WinView.Controller.Back()
        Return Main
    End Function

    ''' <summary>
    ''' Activates the Purchase tile, as a click on it does.
    ''' </summary>
    Private Function OpenPurchase() As UCPurchase
        Dim Tile = MainWindow().btnPurchase
        WinView.Controller.Activate(Tile)
        ' TryCast returns Nothing when the document holds no UCPurchase, which is what the first
        ' test checks after the screen refuses to load.
        Return TryCast(Main.docPurchase.Control, UCPurchase)
    End Function

    Private Shared Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        ' The protected On* method is looked up by the exact runtime type of Args. The args must
        ' therefore match the declared parameter type, such as KeyEventArgs for OnKeyDown, or
        ' GetMethod finds nothing and Invoke fails.
        Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {Args.GetType}, Nothing).Invoke(Target, {Args})
    End Sub

    Private Shared Function Press(ByVal Screen As UCPurchase, ByVal Key As Keys) As KeyEventArgs
        Press = New KeyEventArgs(Key)
        ' The key goes to the barcode editor's first child control. The args are returned so the
        ' caller can read SuppressKeyPress after the handlers have run.
        Raise(Screen.txtBarcode.Controls(0), "OnKeyDown", Press)
    End Function

    Private Shared Sub Scan(ByVal Screen As UCPurchase, ByVal Barcode As String)
        Screen.txtBarcode.Text = Barcode
        Press(Screen, Keys.Enter)
    End Sub

    Private Shared Sub ClickCard(ByVal View As DevExpress.XtraGrid.Views.Base.ColumnView, ByVal Handle As Integer)
        ' Each card is a Button whose Tag holds its row handle. A left mouse-up raised on it
        ' stands for a click.
        Raise(View.ViewControl.Controls.OfType(Of Button).First(Function(b) CInt(b.Tag) = Handle), "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
    End Sub

    Private Shared Sub ClickLine(ByVal Screen As UCPurchase, ByVal Row As Integer)
        ' The first visible DataGridView is used. Its current cell is set before the click so the
        ' handler sees the clicked row as current.
        Dim Grid As DataGridView = Screen.grdViewPOS.ViewControl.Controls.OfType(Of DataGridView).First(Function(g) g.Visible)
        Grid.CurrentCell = Grid.Rows(Row).Cells(0)
        Raise(Grid, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(0, Row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    Private Shared Function Line(ByVal Screen As UCPurchase, ByVal Row As Integer, ByVal Field As String) As Decimal
        Return CDec(Screen.grdViewPOS.GetRowCellValue(Row, Field))
    End Function

    ''' <summary>
    ''' Clicks the line Row, types Typed on its keypad, then presses Button.
    ''' </summary>
    Private Shared Sub Keypad(ByVal Screen As UCPurchase, ByVal Row As Integer, ByVal Typed As String, ByVal Button As DevExpress.XtraEditors.SimpleButton)
        ClickLine(Screen, Row)
        For Each c As Char In Typed
            ' Each typed character presses the keypad button whose Tag is that character. For
            ' example, "12..5" presses 1, 2, ., . and 5.
            Screen.PanelQty.Controls.OfType(Of DevExpress.XtraEditors.SimpleButton).First(Function(b) CStr(b.Tag) = c).PerformClick()
        Next
        Button.PerformClick()
    End Sub

    <Fact>
    Public Sub Load_goes_back_without_a_work_period_or_a_purchase_account_else_shows_purchase_menus_and_suppliers()
        NewShop()
        ' With no open work period, the screen goes back and no document stays active.
        Helper.WorkPeriod_Id = ""
        Assert.Null(OpenPurchase())
        Assert.Null(WinView.ActiveDocument)
        NewShop()
        ' Removing the tax account of the PU invoice type also stops the screen from loading, and
        ' a message is shown.
        Helper.clsInvoiceType.Find(Function(x) x.InvoiceTypeCode = "PU").TaxAccount = Nothing
        Assert.Null(OpenPurchase())
        Assert.Equal({"Please Fill Tax Account at Invoice Type for Purchase Invoice Transaction."}, TestDb.Messages)
        NewShop()
        Dim Screen As UCPurchase = OpenPurchase()
        Assert.Same(Screen, WinView.ActiveDocument.Control)
        ' Only the two purchase menus are listed, and the sales menu Drinks is left out.
        Assert.Equal({"Hardware", "Paint"}, {Screen.grdViewCategory.GetRowCellValue(0, "Name"), Screen.grdViewCategory.GetRowCellValue(1, "Name")})
        Assert.Equal(2, Screen.grdViewCategory.RowCount)
        Assert.Equal("New Purchase", Screen.lblHeader.Text)
        Assert.Equal({"Acme"}, CType(Screen.LookUpSupplier.Properties.DataSource, List(Of Account)).Select(Function(a) a.AccountName))
        Assert.Equal(0, Screen.grdViewPOS.RowCount)
    End Sub

    <Fact>
    Public Sub A_category_card_shows_its_items_an_item_card_or_a_barcode_adds_a_line()
        NewShop()
        ' DefaultPOSQty 3 becomes the quantity of each new line.
        Helper.User.DefaultPOSQty = 3
        Helper.clsSetting.VAT = 10
        Dim Screen As UCPurchase = OpenPurchase()
        ClickCard(Screen.grdViewCategory, 0)
        Assert.Equal({"Nails", "Glue"}, {Screen.grdViewItems.GetRowCellValue(0, "Name"), Screen.grdViewItems.GetRowCellValue(1, "Name")})
        ClickCard(Screen.grdViewItems, 0)
        ' Nails: 3 x cost 4 gives lineTotal 12. Its VAT column holds the VAT setting, 10, because
        ' the item is taxed.
        Assert.Equal({3D, 4D, 10D, 12D}, {Line(Screen, 0, "qty"), Line(Screen, 0, "Cost"), Line(Screen, 0, "VAT"), Line(Screen, 0, "lineTotal")})
        Scan(Screen, "2002")
        ' Glue is untaxed, so its line VAT is 0.
        Assert.Equal({3D, 2.5D, 0D}, {Line(Screen, 1, "qty"), Line(Screen, 1, "Cost"), Line(Screen, 1, "VAT")})
        Scan(Screen, "9999")
        ' An unknown barcode shows "Not Found" and adds no line.
        Assert.Equal({"Not Found"}, TestDb.Messages)
        Assert.Equal(2, Screen.grdViewPOS.RowCount)
        ' The categories, painted again after a click, colour the item cards from the clicked one.
        ClickCard(Screen.grdViewCategory, 1)
        Assert.Equal(1, Screen.grdViewItems.RowCount)
        Assert.Equal(-16776961, Screen.grdViewItems.Appearance.Card.BackColor.ToArgb())
    End Sub

    <Fact>
    Public Sub Keys_delete_note_plus_and_minus_act_on_the_clicked_line_as_permitted()
        NewShop()
        Helper.Permission.Minus = False
        Dim Screen As UCPurchase = OpenPurchase()
        Scan(Screen, "2001")
        Scan(Screen, "2002")
        ' Without the Minus permission the minus button is disabled.
        Assert.False(Screen.btnMinusQty.Enabled)
        ClickLine(Screen, 0)
        Press(Screen, Keys.Add)
        Assert.True(Press(Screen, Keys.Add).SuppressKeyPress) ' the sign stays out of the box
        Press(Screen, Keys.Subtract)
        ' The two presses of + raise the quantity from 1 to 3. The - press does nothing without
        ' the permission, and 3 x 4 gives lineTotal 12.
        Assert.Equal({3D, 12D}, {Line(Screen, 0, "qty"), Line(Screen, 0, "lineTotal")})
        Press(Screen, Keys.F5)
        Assert.True(Screen.grpInvoiceRemark.Visible)
        Screen.txtInvoiceRemark.Text = " urgent "
        Screen.btnHide.PerformClick()
        Assert.False(Screen.grpInvoiceRemark.Visible)
        ClickLine(Screen, 1)
        ' F4 on the Glue line sets its total to 0 and its Status to 4. The totals then count one
        ' item worth 12.00.
        Press(Screen, Keys.F4)
        Assert.Equal({0D, 4D}, {Line(Screen, 1, "lineTotal"), Line(Screen, 1, "Status")})
        Assert.Equal({"1", "12.00"}, {Screen.lblTotalItems.Text, Screen.lblTotalFirstBase.Text})
        Screen.LookUpSupplier.EditValue = New Guid(Supplier)
        Press(Screen, Keys.F1)
        ' The saved remark is trimmed to "urgent", and the saved total leaves out the zeroed line.
        Assert.Equal({"urgent 12"}, Rows("SELECT inv_remark, inv_total FROM tblInvoice").Cast(Of DataRow).Select(Function(r) r(0) & " " & CDec(r(1)).ToString("0")))
    End Sub

    <Fact>
    Public Sub A_line_click_opens_the_keypad_that_sets_quantity_or_cost_and_ignores_zero_or_text()
        NewShop()
        Dim Screen As UCPurchase = OpenPurchase()
        Scan(Screen, "2002")
        ClickLine(Screen, 0)
        ' While a line's keypad is open, the item cards are disabled. Cancel closes the keypad.
        Assert.True(Screen.PanelQty.Enabled)
        Assert.False(Screen.grdItems.Enabled)
        Screen.btnCancelQty.PerformClick()
        Keypad(Screen, 0, "12..5", Screen.btnSetQty)
        ' Only 12.5 is taken from "12..5", and 12.5 x cost 2.5 = 31.25.
        Assert.Equal({12.5D, 31.25D}, {Line(Screen, 0, "qty"), Line(Screen, 0, "lineTotal")})
        Assert.False(Screen.PanelQty.Enabled)
        Assert.True(Screen.grdItems.Enabled)
        Keypad(Screen, 0, "3", Screen.btnSetCot)
        ' The new cost 3 gives 12.5 x 3 = 37.5.
        Assert.Equal({3D, 37.5D}, {Line(Screen, 0, "Cost"), Line(Screen, 0, "lineTotal")})
        ' A cost of 0 is ignored, and so is the text "x" as a quantity.
        Keypad(Screen, 0, "0", Screen.btnSetCot)
        ClickLine(Screen, 0)
        Screen.txtQty.Text = "x"
        Screen.btnSetQty.PerformClick()
        ' Typing 78 and pressing delete removes the last digit and leaves "7" unset. The quantity
        ' and cost stay 12.5 and 3.
        Keypad(Screen, 0, "78", Screen.btnDeleteQty)
        Assert.Equal("7", Screen.txtQty.Text)
        Assert.Equal({12.5D, 3D}, {Line(Screen, 0, "qty"), Line(Screen, 0, "Cost")})
    End Sub

    <Fact>
    Public Sub Totals_add_VAT_and_rounding_and_show_the_second_currency()
        NewShop()
        Helper.clsSetting.VATType = 1
        Helper.clsSetting.VAT = 10
        Helper.clsSetting.RoundingType = 1
        Helper.clsSetting.RoundindValue = 5
        Helper.clsSetting.ExchangeRate = 2
        Helper.User.DefaultPOSQty = 3
        Dim Screen As UCPurchase = OpenPurchase()
        Scan(Screen, "2001")
        Scan(Screen, "2002")
        ' The net total is 12 + 7.5 = 19.50, and VAT is 10% of the taxed 12 = 1.20. Rounding 20.70
        ' up to 25.00 adds 4.30, and the second currency is 25 / ExchangeRate 2 = 12.50.
        Assert.Equal({"2", "19.50", "1.20", "4.30", "25.00", "12.50"},
                     {Screen.lblTotalItems.Text, Screen.lblTotalFirstBase.Text, Screen.lblTotalTAX.Text, Screen.lblRoundValue.Text, Screen.lblSubTotalFirstBase.Text, Screen.lblSubTotalSecondBase.Text})
        Assert.True(Screen.lblRoundValue.Visible)
        ' The VAT setting is a percentage of the taxed lines (12.00 of Nails).
        Helper.clsSetting.VAT = 20
        Helper.clsSetting.RoundingType = 3
        Keypad(Screen, 1, "3", Screen.btnSetQty)
        ' At 20%, VAT is 2.40 and the total is 19.50 + 2.40 = 21.90 with RoundingType 3. Setting
        ' Glue's quantity to 3 again leaves the lines unchanged.
        Assert.Equal({"2.40", "21.90"}, {Screen.lblTotalTAX.Text, Screen.lblSubTotalFirstBase.Text})
    End Sub

    <Fact>
    Public Sub Cash_needs_lines_and_a_supplier_then_saves_numbers_prints_and_posts_a_balanced_PU_voucher()
        NewShop()
        Helper.clsSetting.VATType = 1
        Helper.clsSetting.VAT = 10
        Helper.clsSetting.ExchangeRate = 2
        Helper.Permission.PrintInvoiceAfterSave = True
        ' A new print folder makes the printed purchase invoice the single file in it.
        DevExpress.XtraReports.UI.ReportPrintTool.PrintFolder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)
        Dim Screen As UCPurchase = OpenPurchase()
        ' Cash with no lines saves nothing and shows no message. Only the missing supplier is
        ' reported once there is a line.
        Press(Screen, Keys.F1)
        Scan(Screen, "2001")
        Press(Screen, Keys.F1)
        Assert.Equal({"Please select an Supplier."}, TestDb.Messages)
        Assert.Empty(Rows("SELECT * FROM tblInvoice"))
        Screen.LookUpSupplier.EditValue = New Guid(Supplier)
        Press(Screen, Keys.F1)
        Dim Inv As DataRow = Rows("SELECT * FROM tblInvoice").Cast(Of DataRow).Single
        ' One Nails line at cost 4 gives total 4, VAT 10% = 0.4 and gross 4.4. The invoice is
        ' number 1, InOut 1 and status 1.
        Assert.Equal({1D, 1D, 1D, 4D, 0.4D, 4.4D}, {Inv("inv_sysref"), Inv("InOut"), Inv("inv_status"), Inv("inv_total"), Inv("inv_vat"), Inv("inv_gtotal")}.Select(Function(v) CDec(v)))
        Assert.True(CBool(Inv("IsPosted")))
        Assert.Equal({New Guid("00000000-0000-0000-0000-000000000162"), New Guid(Supplier)}, {Inv("Invoicetype_id"), Inv("Account_id")})
        Dim Lines As DataRow() = Rows("SELECT * FROM tblInvoiceDetail").Cast(Of DataRow).ToArray
        Assert.Equal({1D, 4D, 10D}, {CDec(Lines.Single()("qty")), CDec(Lines(0)("Cost")), CDec(Lines(0)("VAT"))})
        Dim Receipt As String = IO.File.ReadAllText(IO.Directory.GetFiles(DevExpress.XtraReports.UI.ReportPrintTool.PrintFolder).Single)
        Assert.Contains("PU-1", Receipt)
        Assert.Matches("1.0000 +4.0000 +4.0000", Receipt) ' quantity, cost, total
        Dim JV As DataRow = Rows("SELECT * FROM tblJV").Cast(Of DataRow).Single
        Assert.Equal({New Guid("00000000-0000-0000-0000-000000000174"), 1}, {JV("JvType_id"), JV("SysRef")})
        ' Credit the supplier the gross, debit the purchase account the net and the tax account the VAT.
        Assert.Equal({"C 002 4.4 2.2", "D 153 0.4 0.2", "D 155 4 2"},
                     Rows("SELECT DC, Account_id, Amount, AmountSecondBase FROM tblJVDetail WHERE Jv_id = '" & JV("Jv_id").ToString & "'").Cast(Of DataRow).
                         Select(Function(r) r("DC") & " " & r("Account_id").ToString.Substring(33) & " " & CDec(r("Amount")).ToString("0.##") & " " & CDec(r("AmountSecondBase")).ToString("0.##")).OrderBy(Function(x) x))
        ' After the save the screen is empty again, with the header reset and no supplier chosen.
        Assert.Equal({0, "New Purchase"}, {Screen.grdViewPOS.RowCount, Screen.lblHeader.Text})
        Assert.Null(Screen.LookUpSupplier.EditValue)
        ' An untaxed invoice takes the next number and posts no VAT line; each voucher balances.
        Scan(Screen, "2002")
        Screen.LookUpSupplier.EditValue = New Guid(Supplier)
        Press(Screen, Keys.F1)
        Assert.Equal({1, 2}, Rows("SELECT inv_sysref FROM tblInvoice ORDER BY inv_sysref").Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        ' Debits minus credits sum to 0 in each voucher. The taxed voucher has three lines and the
        ' untaxed one has two.
        Assert.Equal({"1 3 0", "2 2 0"}, Rows("SELECT tblJV.SysRef, COUNT(*), SUM(CASE WHEN DC = 'D' THEN tblJVDetail.Amount ELSE -tblJVDetail.Amount END) FROM tblJV INNER JOIN tblJVDetail ON tblJVDetail.Jv_id = tblJV.Jv_id GROUP BY tblJV.SysRef ORDER BY tblJV.SysRef").Cast(Of DataRow).
                         Select(Function(r) r(0) & " " & r(1) & " " & CDec(r(2)).ToString("0")))
    End Sub

    <Fact>
    Public Sub Close_returns_to_the_tiles_only_when_nothing_was_added_since_the_last_save()
        NewShop()
        ' Close on an untouched screen goes back to the tiles.
        OpenPurchase().btnClose.PerformClick()
        Assert.Null(WinView.ActiveDocument)
        Dim Screen As UCPurchase = OpenPurchase()
        Scan(Screen, "2001")
        ' After an unsaved line is added, Close keeps the screen. After the save it closes.
        Screen.btnClose.PerformClick()
        Assert.Same(Screen, WinView.ActiveDocument.Control)
        Screen.LookUpSupplier.EditValue = New Guid(Supplier)
        Press(Screen, Keys.F1)
        Screen.btnClose.PerformClick()
        Assert.Null(WinView.ActiveDocument)
    End Sub

    <Fact>
    Public Sub The_purchase_list_filters_by_number_station_and_dates_clears_and_saves_its_layout()
        NewShop()
        ' Two invoices are from today at stations 1 and 2, and one is from 30 days ago at station
        ' 1.
        Run("INSERT INTO tblPOSStation (ID, POSName) VALUES (2, N'POS 2');" &
            "INSERT INTO tblInvoice (Invoicetype_id, POSStation, inv_sysref, inv_gtotal, CreateDate) VALUES ('00000000-0000-0000-0000-000000000162', 1, 1, 10, GETDATE());" &
            "INSERT INTO tblInvoice (Invoicetype_id, POSStation, inv_sysref, inv_gtotal, CreateDate) VALUES ('00000000-0000-0000-0000-000000000162', 2, 2, 20, GETDATE());" &
            "INSERT INTO tblInvoice (Invoicetype_id, POSStation, inv_sysref, inv_gtotal, CreateDate) VALUES ('00000000-0000-0000-0000-000000000162', 1, 3, 40, DATEADD(day, -30, GETDATE()))")
        MainWindow()
        WinView.Controller.Activate(Main.btnPurchaseList)
        Dim List As UCPurchaseV1 = CType(Main.docPurchaseList.Control, UCPurchaseV1)
        Dim Shown = Function() String.Join(",", Enumerable.Range(0, List.grdviewPurchase.RowCount).Select(Function(i) CInt(List.grdviewPurchase.GetRowCellValue(i, "inv_sysref"))).OrderBy(Function(n) n)) & " " &
                              List.grdviewPurchase.ViewControl.Controls.OfType(Of Label).Single.Text
        List.btnFilter.PerformClick()
        ' The default range leaves out the old invoice, and the label sums the shown totals: 10 +
        ' 20 = 30.00.
        Assert.Equal("1,2 30.00", Shown())
        List.txtSysref.Text = "2"
        List.btnFilter.PerformClick()
        Assert.Equal("2 20.00", Shown())
        List.btnClearFilter.PerformClick()
        ' Clear empties the number and sets the range from seven days ago to today.
        Assert.Equal({"", Now.Date.AddDays(-7).ToString, Now.Date.ToString}, {List.txtSysref.Text, List.dteFromDate.DateTime.ToString, List.dteTillDate.DateTime.ToString})
        List.lookupPOSStation.EditValue = 1
        List.dteFromDate.PerformButtonClick(List.dteFromDate.Properties.Buttons(1))
        List.btnFilter.PerformClick()
        ' Station 1 with no from-date gives invoices 1 and 3, with 10 + 40 = 50.00.
        Assert.Equal("1,3 50.00", Shown())
        List.dteTillDate.PerformButtonClick(List.dteTillDate.Properties.Buttons(1))
        Assert.Null(List.dteTillDate.EditValue)
        ' The saved layout is deleted in Finally so later visits use the designer's columns.
        Dim Layout As String = IO.Path.Combine(Application.StartupPath, "PurchaseList.xml")
        Try
            List.colinv_vat.Visible = False
            List.btnSaveLayout.PerformClick()
            WinView.Controller.Back()
            WinView.Controller.Activate(Main.btnPurchaseList)
            Assert.False(CType(Main.docPurchaseList.Control, UCPurchaseV1).colinv_vat.Visible)
        Finally
            IO.File.Delete(Layout)
        End Try
    End Sub

End Class
