Imports System.Reflection
Imports DevExpress.XtraEditors
Imports SparkPOSUI

''' <summary>
''' The sales till (UCPOS) as the main window opens it, its cash dialog, and the tables screen.
''' </summary>
Public Class SalesTests

    Private Shared Sub Run(ByVal Sql As String)
        ' Runs SQL with no parameters. Values are written into the text itself, so fixed GUIDs are
        ' used for rows the tests refer to later.
        Spark.Core.DL.Settings.RunCommand(Sql)
    End Sub

    Private Shared Function Rows(ByVal Sql As String) As DataRowCollection
        ' An empty parameter array is passed, so Sql must contain no parameter names.
        Return Spark.Core.DL.Settings.LoadDatatable(Sql, New SqlClient.SqlParameter() {}).Rows
    End Function

    ''' <summary>
    ''' A signed-in shop: Cola (barcode 1001, 2.50, taxed) on the sales menu Drinks, Chips (1002, 1.25)
    ''' on Snacks (sales and purchase), a purchase menu, Cheese (scale item 12345, 10.00), and an open
    ''' work period.
    ''' </summary>
    Private Shared Sub NewShop()
        TestDb.SignedIn()
        ' Literal GUIDs let later tests name these rows directly: D…2 is the Snacks menu used by
        ' Change Menu, and C…1 is Cola's unit.
        Run("INSERT INTO tblStock (Stock_id, StockName, VAT) VALUES ('B0000000-0000-0000-0000-000000000001', N'Cola', 1);" &
            "INSERT INTO tblStock (Stock_id, StockName, VAT) VALUES ('B0000000-0000-0000-0000-000000000002', N'Chips', 0);" &
            "INSERT INTO tblStock (Stock_id, StockName, VAT) VALUES ('B0000000-0000-0000-0000-000000000003', N'Cheese', 0);" &
            "INSERT INTO tblStockDetail (StockDetail_id, Stock_id, Barcode, Price1, Price2, Cost, IsBalance) VALUES ('C0000000-0000-0000-0000-000000000001', 'B0000000-0000-0000-0000-000000000001', N'1001', 2.5, 3, 1, 0);" &
            "INSERT INTO tblStockDetail (StockDetail_id, Stock_id, Barcode, Price1, Price2, Cost, IsBalance) VALUES ('C0000000-0000-0000-0000-000000000002', 'B0000000-0000-0000-0000-000000000002', N'1002', 1.25, 1.5, 0.5, 0);" &
            "INSERT INTO tblStockDetail (StockDetail_id, Stock_id, Barcode, Price1, Price2, Cost, IsBalance) VALUES ('C0000000-0000-0000-0000-000000000003', 'B0000000-0000-0000-0000-000000000003', N'12345', 10, 10, 5, 1);" &
            "INSERT INTO tblScreenMenuCategories (Id, Name, SortOrder, MenuScreen) VALUES ('D0000000-0000-0000-0000-000000000001', N'Drinks', 1, 1);" &
            "INSERT INTO tblScreenMenuCategories (Id, Name, SortOrder, MenuScreen) VALUES ('D0000000-0000-0000-0000-000000000002', N'Snacks', 2, 3);" &
            "INSERT INTO tblScreenMenuCategories (Id, Name, SortOrder, MenuScreen) VALUES ('D0000000-0000-0000-0000-000000000003', N'Stock room', 3, 2);" &
            "INSERT INTO tblScreenMenuItems (ScreenMenuItemId, ScreenMenuCategoryId, Name, SortOrder, StockDetail_id) VALUES ('E0000000-0000-0000-0000-000000000001', 'D0000000-0000-0000-0000-000000000001', N'Cola', 1, 'C0000000-0000-0000-0000-000000000001');" &
            "INSERT INTO tblScreenMenuItems (ScreenMenuItemId, ScreenMenuCategoryId, Name, SortOrder, StockDetail_id) VALUES ('E0000000-0000-0000-0000-000000000002', 'D0000000-0000-0000-0000-000000000002', N'Chips', 1, 'C0000000-0000-0000-0000-000000000002')")
        Dim WorkPeriod As Guid = Guid.NewGuid
        ' The period is opened by the signed-in user and no EndDate is written.
        ' Helper.WorkPeriod_Id must hold the same id, because the cash test checks that saved
        ' invoices carry it.
        Run("INSERT INTO tblWorkPeriods (WorkPeriod_Id, User_Id, POSStation, StartDate) VALUES ('" & WorkPeriod.ToString & "', '" & Helper.User.User_id.ToString & "', 1, GETDATE())")
        Helper.WorkPeriod_Id = WorkPeriod.ToString
        ' The till opens only with EnablePOS set. The Load test turns it off to see the tile
        ' refuse.
        Helper.EnablePOS = True
        TestDb.Messages.Clear()
    End Sub

    ''' <summary>
    ''' Shows the main window and activates the POS tile, as a click on it does.
    ''' </summary>
    Private Shared Function OpenTill() As UCPOS
        ' The My.Forms default instance is one MainApp that the tests of this class share. Back
        ' first makes Activate start from the tiles even when an earlier test left a document
        ' open.
        Dim Main As MainApp = SparkPOSUI.My.MyProject.Forms.MainApp
        Main.Show()
        WinView.Controller.Back()
        WinView.Controller.Activate(Main.btnPOS)
        ' TryCast yields Nothing if the POS document holds some other control.
        Return TryCast(Main.docPOS.Control, UCPOS)
    End Function

    Private Shared Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        ' Unlike the Reports version, this lookup is made on the runtime type and also matches the
        ' type of Args. It therefore picks the right overload, such as OnKeyDown(KeyEventArgs) or
        ' OnMouseUp(MouseEventArgs).
        Target.GetType.GetMethod(Method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {Args.GetType}, Nothing).Invoke(Target, {Args})
    End Sub

    ''' <summary>
    ''' A key pressed in an editor.
    ''' </summary>
    Private Shared Function Press(ByVal Edit As Control, ByVal Key As Keys) As KeyEventArgs
        Press = New KeyEventArgs(Key)
        ' The key goes to Controls(0), the editor's inner text box. The same args are returned, so
        ' a caller can read SuppressKeyPress after the handlers have run.
        Raise(Edit.Controls(0), "OnKeyDown", Press)
    End Function

    Private Shared Sub Scan(ByVal Till As UCPOS, ByVal Barcode As String)
        Till.txtBarcode.Text = Barcode
        Press(Till.txtBarcode, Keys.Enter)
    End Sub

    ''' <summary>
    ''' A click on the card of row Handle of a card view.
    ''' </summary>
    Private Shared Sub ClickCard(ByVal View As DevExpress.XtraGrid.Views.Base.ColumnView, ByVal Handle As Integer, Optional ByVal Button As MouseButtons = MouseButtons.Left)
        ' Each card is a Button whose Tag holds its row handle. The mouse button is a parameter so
        ' that a right click can be checked, and in the test below that click adds no line.
        Dim Card As Button = View.ViewControl.Controls.OfType(Of Button).First(Function(b) CInt(b.Tag) = Handle)
        Raise(Card, "OnMouseUp", New MouseEventArgs(Button, 1, 0, 0, 0))
    End Sub

    ''' <summary>
    ''' A click on line Row of the till's invoice grid.
    ''' </summary>
    Private Shared Sub ClickLine(ByVal Till As UCPOS, ByVal Row As Integer)
        Dim Grid As DataGridView = Till.grdViewPOS.ViewControl.Controls.OfType(Of DataGridView).First
        ' The current cell is set before the click is raised, so the till reads the clicked row as
        ' the current one.
        Grid.CurrentCell = Grid.Rows(Row).Cells(0)
        Raise(Grid, "OnCellMouseClick", New DataGridViewCellMouseEventArgs(0, Row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    ''' <summary>
    ''' Runs Act on the dialog T once it shows (it is modal: a timer of the window's thread reaches it).
    ''' </summary>
    Private Shared Sub WhenShown(Of T As Form)(ByVal Act As Action(Of T))
        ' The dialogs are modal and block the call that shows them, so WhenShown must be called
        ' before that call. The timer ticks inside the dialog's loop. It stops before Act, so Act
        ' runs once even if the dialog stays open while Act works.
        Dim Timer As New Timer With {.Interval = 50}
        AddHandler Timer.Tick, Sub()
                                   Dim Dialog As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(f) f.Visible)
                                   If Dialog Is Nothing Then Return
                                   Timer.Stop()
                                   Act(Dialog)
                               End Sub
        Timer.Start()
    End Sub

    Private Shared Function Invoices() As DataRowCollection
        ' Ordering by inv_sysref makes index 0 the first invoice saved.
        Return Rows("SELECT * FROM tblInvoice ORDER BY inv_sysref")
    End Function

    Private Shared Function PrintFolder() As String
        ' A new folder per call means Printed counts only the files of the current test.
        DevExpress.XtraReports.UI.ReportPrintTool.PrintFolder = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)
        Return DevExpress.XtraReports.UI.ReportPrintTool.PrintFolder
    End Function

    Private Shared Function Printed(ByVal Folder As String) As String()
        ' Before anything prints, the folder does not exist, so an empty array is returned.
        Return If(IO.Directory.Exists(Folder), IO.Directory.GetFiles(Folder), {})
    End Function

    <Fact>
    Public Sub Load_goes_back_without_a_work_period_else_shows_menus_held_invoices_and_permitted_buttons()
        NewShop()
        ' A status 3 invoice is one the till lists as held, as the Hold test shows with F3. It is
        ' expected in LayoutViewHold.
        Run("INSERT INTO tblInvoice (Invoicetype_id, POSStation, inv_sysref, inv_status, inv_gtotal) VALUES ('00000000-0000-0000-0000-000000000161', 1, 7, 3, 4)")
        Helper.Permission.Hold = False
        Dim Till As UCPOS = OpenTill()
        ' Two of the three menus are shown as categories (Drinks and Snacks), and one invoice is
        ' held. With the Hold permission off, Hold is disabled while Cash stays enabled.
        Assert.Equal({2, 1}, {Till.grdViewCategory.RowCount, Till.LayoutViewHold.RowCount})
        Assert.Equal({False, True}, {Till.btnHold.Enabled, Till.btnCash.Enabled})
        Till.btnClose.PerformClick()
        Helper.EnablePOS = False
        ' With EnablePOS off, Activate on the POS tile returns False.
        Assert.False(WinView.Controller.Activate(SparkPOSUI.My.MyProject.Forms.MainApp.btnPOS))
        Helper.WorkPeriod_Id = ""
        ' Without a work period, opening the POS document leaves no active document.
        WinView.Controller.Activate(SparkPOSUI.My.MyProject.Forms.MainApp.docPOS)
        Assert.Null(WinView.ActiveDocument)
    End Sub

    <Fact>
    Public Sub A_category_shows_its_items_a_card_adds_one_unit_and_the_radial_menu_changes_price_name_and_menu()
        NewShop()
        ' With Price2 as the default price, the Cola card adds the line at 3 rather than 2.50.
        ' Change Price then writes the Price2 column.
        Helper.Permission.DefaultPOSPrice = "Price2"
        Dim Till As UCPOS = OpenTill()
        ClickCard(Till.grdViewCategory, 0)
        Assert.Equal("Cola", Till.grdViewItems.GetRowCellValue(0, "Name"))
        ClickCard(Till.grdViewItems, 0)
        Assert.Equal(3D, CDec(Till.grdViewPOS.GetRowCellValue(0, "Price")))
        ' A right click on the card adds no line, so the grid still holds one row.
        ClickCard(Till.grdViewItems, 0, MouseButtons.Right)
        Assert.Equal(1, Till.grdViewPOS.RowCount)
        WhenShown(Of frmRadiolPOS)(Sub(f)
                                       f.txtValue.Text = "4"
                                       f.btnOK.PerformClick()
                                   End Sub)
        Till.BarButtonItemChangePrice.PerformClick()
        Assert.Equal(4D, CDec(Till.grdViewItems.GetRowCellValue(0, "Price2")))
        WhenShown(Of frmRadiolPOS)(Sub(f)
                                       f.txtValue.Text = "Cola Zero"
                                       f.btnOK.PerformClick()
                                   End Sub)
        Till.BarButtonItemChangeName.PerformClick()
        Assert.Equal("Cola Zero", Till.grdViewItems.GetRowCellValue(0, "Name"))
        WhenShown(Of frmRadiolPOS)(Sub(f)
                                       f.lkpMenu.EditValue = New Guid("D0000000-0000-0000-0000-000000000002")
                                       f.btnOK.PerformClick()
                                   End Sub)
        ' Moving Cola to Snacks empties the Drinks item view and leaves Snacks with two menu
        ' items.
        Till.BarButtonItemChangeMenu.PerformClick()
        Assert.Equal(0, Till.grdViewItems.RowCount)
        Assert.Equal(2, Rows("SELECT * FROM tblScreenMenuItems WHERE ScreenMenuCategoryId = 'D0000000-0000-0000-0000-000000000002'").Count)
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Barcodes_add_items_scale_barcodes_carry_a_price_or_a_quantity_and_unknown_ones_are_not_found()
        NewShop()
        ' Scale barcodes are read only with UsePOSBalance on. In the default Price mode the
        ' assertions expect item 12345 at 250 qty 1, and in Qty mode at its own price 10 with qty
        ' 3.
        Helper.clsSetting.UsePOSBalance = True
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1002")
        Scan(Till, "2112345002500")
        Helper.clsSetting.BalanceBarcodePriceQty = "Qty"
        Scan(Till, "2112345000030")
        Scan(Till, "999")
        Assert.Equal({"1002:1.25:1", "12345:250:1", "12345:10:3"},
                     Enumerable.Range(0, Till.grdViewPOS.RowCount).Select(Function(i) Till.grdViewPOS.GetRowCellValue(i, "Barcode") & ":" & CDec(Till.grdViewPOS.GetRowCellValue(i, "Price")).ToString("0.##") & ":" & CDec(Till.grdViewPOS.GetRowCellValue(i, "qty")).ToString("0.##")))
        Assert.Equal({"Not Found"}, TestDb.Messages)
        ' 1.25 + 250 + 10 × 3 = 281.25. The unknown 999 adds no line and shows only "Not Found".
        Assert.Equal("281.25", Till.lblSubTotalFirstBase.Text)
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Keys_of_the_barcode_box_check_a_price_pick_a_contact_and_change_the_quantity()
        NewShop()
        Run("INSERT INTO tblContacts (Contact_id, FullName) VALUES ('F0000000-0000-0000-0000-000000000001', N'Ann Lee')")
        Dim Till As UCPOS = OpenTill()
        Dim Shown As String = ""
        WhenShown(Of frmCheckPrices)(Sub(f)
                                         f.txtBarcode.Text = "1001"
                                         Press(f.txtBarcode, Keys.Enter)
                                         Shown = f.lblName.Text & " " & f.lblPrice.Text
                                         f.btnClose.PerformClick()
                                     End Sub)
        ' F8 opens price checking. The dialog's values are copied into Shown before it closes,
        ' because the dialog is gone by the time the assertion runs.
        Press(Till.txtBarcode, Keys.F8)
        Assert.Equal("Cola 2.50 USD", Shown)
        WhenShown(Of frmContact)(Sub(f)
                                     f.lkpContact.EditValue = New Guid("F0000000-0000-0000-0000-000000000001")
                                     f.btnOK.PerformClick()
                                 End Sub)
        Press(Till.txtBarcode, Keys.F9)
        Scan(Till, "1001")
        ' Add, Add, Subtract leaves Cola at qty 2, so 2 × 2.50 = 5.00. SuppressKeyPress keeps the
        ' sign out of the barcode box.
        Press(Till.txtBarcode, Keys.Add)
        Assert.True(Press(Till.txtBarcode, Keys.Add).SuppressKeyPress) ' the sign stays out of the box
        Assert.True(Press(Till.txtBarcode, Keys.Subtract).SuppressKeyPress)
        ' F2 saves the invoice with status 2, the chosen contact and a total of 5.00.
        Press(Till.txtBarcode, Keys.F2)
        Assert.Equal({"2:5.00:F0000000-0000-0000-0000-000000000001"}, Invoices.Cast(Of DataRow).Select(Function(r) r("inv_status") & ":" & CDec(r("inv_gtotal")).ToString("0.00") & ":" & r("Contact_id").ToString.ToUpper))
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub A_line_click_opens_the_keypad_and_plus_and_minus_never_take_the_quantity_below_one()
        NewShop()
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        ClickLine(Till, 0)
        Assert.True(Till.PanelQty.Enabled)
        ' The second point is ignored, so 1, 2, ., ., 5 gives 12.5.
        For Each Key As SimpleButton In {Till.btn1, Till.btn2, Till.btnPoint, Till.btnPoint, Till.btn5}
            Key.PerformClick()
        Next
        Assert.Equal("12.5", Till.txtQty.Text)
        ' Three deletes take 12.5 back to 1, and 3 makes 13. Set gives 13 × 2.50 = 32.50 and
        ' disables the keypad.
        For Each Key As SimpleButton In {Till.btnDeleteQty, Till.btnDeleteQty, Till.btnDeleteQty, Till.btn3, Till.btnSetQty}
            Key.PerformClick()
        Next
        Assert.False(Till.PanelQty.Enabled)
        Assert.Equal("32.50", Till.lblSubTotalFirstBase.Text)
        ClickLine(Till, 0)
        ' Digits typed and then cancelled leave the line unchanged at 32.50.
        For Each Key As SimpleButton In {Till.btn4, Till.btnClearQty, Till.btn5, Till.btnCancelQty}
            Key.PerformClick()
        Next
        Assert.Equal("32.50", Till.lblSubTotalFirstBase.Text)
        ' Fourteen Minus clicks from 13 stop at 1. One Plus then gives 2 × 2.50 = 5.00.
        For i As Integer = 1 To 14
            Till.btnMinusQty.PerformClick()
        Next
        Assert.Equal(1D, CDec(Till.grdViewPOS.GetRowCellValue(0, "qty")))
        Till.btnPlusQty.PerformClick()
        Assert.Equal("5.00", Till.lblSubTotalFirstBase.Text)
        WinView.Controller.Back()
    End Sub

    <Theory>
    <InlineData(1, 1, "0.3", "0.25", "0.20", "4.20", "2.10")>
    <InlineData(2, 2, "0.5", "0.23", "-0.25", "3.50", "1.75")>
    <InlineData(3, 3, "0.5", "0.00", "0.00", "3.75", "1.88")>
    <InlineData(3, 2, "1", "0.00", "-0.75", "3.00", "1.50")>
    <InlineData(3, 3, "0", "0.00", "0.00", "3.75", "1.88")>
    <InlineData(1, 3, "0", "0.75", "0.00", "4.50", "2.25", 30)>
    Public Sub Totals_follow_the_VAT_type_the_rounding_and_the_second_currency_rate(ByVal VATType As Integer, ByVal RoundingType As Integer, ByVal RoundingValue As String,
                                                                                    ByVal VAT As String, ByVal Round As String, ByVal SubTotal As String, ByVal SubTotalSecond As String,
                                                                                    Optional ByVal VATRate As Integer = 10)
        ' Cola 2.50 is taxed and Chips 1.25 is not, so the total is always 3.75. In row 1, 10% of
        ' 2.50 = 0.25 VAT, and 4.00 rounded by 0.3 gives +0.20 = 4.20. At a 30% rate the VAT is
        ' 0.75 and the sum 4.50. In row 2, VAT 0.23 is taken out of 2.50 and 3.75 rounds down to
        ' 3.50.
        NewShop()
        With Helper.clsSetting
            ' ExchangeRate 2 makes the second-currency subtotal half the first: 4.20 gives 2.10,
            ' and 3.75 gives 1.875, shown as 1.88.
            .VAT = VATRate : .VATType = VATType : .RoundingType = RoundingType : .RoundindValue = CDec(RoundingValue) : .ExchangeRate = 2
        End With
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        Scan(Till, "1002")
        Assert.Equal({"2", "3.75", VAT, Round, SubTotal, SubTotalSecond},
                     {Till.lblTotalItems.Text, Till.lblTotalFirstBase.Text, Till.lblTotalTAX.Text, Till.lblRoundValue.Text, Till.lblSubTotalFirstBase.Text, Till.lblSubTotalSecondBase.Text})
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Cash_takes_the_notes_shows_the_change_and_saves_numbered_printed_invoices_visa_and_zero_totals_too()
        NewShop()
        Dim Folder As String = PrintFolder()
        ' With two copies, the three saved invoices below produce the four printed files counted
        ' later.
        Helper.Permission.NumberOfCopy = 2
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        Scan(Till, "1001")
        WhenShown(Of frmCashAndReturnPOS)(Sub(f)
                                              ' The second note button (10, as the cash dialog
                                              ' test shows) pays the 5.00 Cola sale, leaving 5 in
                                              ' change.
                                              f.btnfb2.PerformClick()
                                              f.btnCash.PerformClick()
                                          End Sub)
        Press(Till.txtBarcode, Keys.F1)
        Assert.Equal(5D, Till.spnReturnAmountfb.Value)
        Assert.Equal(0, Till.grdViewPOS.RowCount)
        Scan(Till, "1002")
        Till.btnVisa.PerformClick()
        Scan(Till, "1002")
        ' The only line is deleted before Cash, so the third invoice is saved with status 4, a
        ' 0.00 total and no detail rows.
        Till.btnDelete.PerformClick()
        Till.btnCash.PerformClick()
        ' Each entry reads sysref:status:gtotal:detail rows:InOut.
        Assert.Equal({"1:1:5.00:2:2", "2:2:1.25:1:2", "3:4:0.00:0:2"},
                     Invoices.Cast(Of DataRow).Select(Function(r) r("inv_sysref") & ":" & r("inv_status") & ":" & CDec(r("inv_gtotal")).ToString("0.00") & ":" &
                                                                  Rows("SELECT * FROM tblInvoiceDetail WHERE Inv_id = '" & r("Inv_id").ToString & "'").Count & ":" & r("InOut")))
        Assert.Equal(Helper.WorkPeriod_Id.ToUpper, Invoices()(0)("WorkPeriod_Id").ToString.ToUpper)
        Assert.Equal(4, Printed(Folder).Length)
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Hold_keeps_the_invoice_an_empty_hold_lists_the_held_ones_and_select_recalls_one_to_finish()
        NewShop()
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        Scan(Till, "1002")
        Press(Till.txtBarcode, Keys.F3)
        Assert.Equal(3, CInt(Invoices()(0)("inv_status")))
        Assert.Equal(0, Till.grdViewPOS.RowCount)
        Press(Till.txtBarcode, Keys.F3)
        Assert.True(Till.PanelHold.Visible)
        Assert.Equal(1, Till.LayoutViewHold.RowCount)
        Till.btnDown.PerformClick()
        Till.btnUp.PerformClick()
        ' The contact is set only in the database, to check that recalling the held invoice brings
        ' the contact along to the final save.
        Run("UPDATE tblInvoice SET Contact_id = 'F0000000-0000-0000-0000-000000000001'")
        Till.btnSelectInvoiceHold.PerformClick()
        Assert.False(Till.PanelHold.Visible)
        Assert.Equal(2, Till.grdViewPOS.RowCount)
        Till.grdViewPOS.FocusedRowHandle = 0
        Till.btnDelete.PerformClick()
        ' Saving the recalled invoice updates it, so there is still one invoice, sysref 1 with
        ' status 2. It keeps only Chips at 1.25 and has one detail row.
        Press(Till.txtBarcode, Keys.F2)
        Assert.Equal({"1:2:1.25:F0000000-0000-0000-0000-000000000001"}, Invoices.Cast(Of DataRow).Select(Function(r) r("inv_sysref") & ":" & r("inv_status") & ":" & CDec(r("inv_gtotal")).ToString("0.00") & ":" & r("Contact_id").ToString.ToUpper))
        Assert.Equal(1, Rows("SELECT * FROM tblInvoiceDetail").Count)
        Press(Till.txtBarcode, Keys.F3)
        ' Once the held invoice is finished, the hold list is empty.
        Assert.Equal(0, Till.LayoutViewHold.RowCount)
        Till.btnCloseHold.PerformClick()
        Assert.False(Till.PanelHold.Visible)
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Delete_strikes_a_line_out_of_the_totals_and_the_note_is_stored_on_the_invoice()
        NewShop()
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        Scan(Till, "1002")
        Till.grdViewPOS.FocusedRowHandle = 0
        Dim Grid As DataGridView = Till.grdViewPOS.ViewControl.Controls.OfType(Of DataGridView).First, Painted As New List(Of String)
        Grid.Update()
        ' The handler is added after the first Update, so it records only the repaint that follows
        ' F4. It captures row 0's lineTotal text and background colour.
        AddHandler Grid.CellFormatting, Sub(s, e) If e.RowIndex = 0 AndAlso Grid.Columns(e.ColumnIndex).DataPropertyName = "lineTotal" Then Painted.Add(e.Value & " " & e.CellStyle.BackColor.Name)
        Press(Till.txtBarcode, Keys.F4)
        Grid.Update()
        ' F4 marks the focused Cola line deleted: it shows 0.00 on LightCoral and leaves one
        ' counted item.
        Assert.Equal("0.00 LightCoral", Painted.LastOrDefault)
        Assert.Equal({True, 0D}, {Till.grdViewPOS.GetRowCellValue(0, "Deleted"), Till.grdViewPOS.GetRowCellValue(0, "lineTotal")})
        Assert.Equal("1", Till.lblTotalItems.Text)
        Press(Till.txtBarcode, Keys.F5)
        Assert.True(Till.grpInvoiceRemark.Visible)
        Till.txtInvoiceRemark.Text = "no ice"
        Till.btnHide.PerformClick()
        Till.btnVisa.PerformClick()
        Assert.Equal("no ice", Invoices()(0)("inv_remark"))
        ' The deleted line is not saved, so only the Chips detail row remains.
        Assert.Equal({"1002"}, Rows("SELECT Barcode FROM tblInvoiceDetail").Cast(Of DataRow).Select(Function(r) r(0).ToString))
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Print_last_invoice_prints_the_work_periods_last_sale_or_says_there_is_none()
        NewShop()
        Dim Folder As String = PrintFolder()
        Helper.Permission.PrintInvoiceAfterSave = False
        Dim Till As UCPOS = OpenTill()
        Press(Till.txtBarcode, Keys.F7)
        Assert.Equal({"There is no invoice on your work period !"}, TestDb.Messages)
        Scan(Till, "1001")
        Till.btnVisa.PerformClick()
        Scan(Till, "1002")
        ' With PrintInvoiceAfterSave off, neither the Visa save nor the hold prints anything.
        Till.btnHold.PerformClick()
        Assert.Empty(Printed(Folder))
        Press(Till.txtBarcode, Keys.F7)
        ' F7 prints the last sale of the work period, the Visa invoice with Cola, not the held
        ' Chips one.
        Assert.Contains("Cola", IO.File.ReadAllText(Printed(Folder).Single))
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub Open_drawer_hands_the_drawers_escape_sequence_to_the_print_command()
        NewShop()
        Dim Ports As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString)
        Dim Stub As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../../stubs/print"))
        Environment.SetEnvironmentVariable("SPARK_PRINT_DIR", Ports)
        ' The stub folder is put ahead of PATH, so the print command the till runs is the stub.
        ' The port files it writes are read from the Ports folder.
        Environment.SetEnvironmentVariable("PATH", Stub & IO.Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Dim Till As UCPOS = OpenTill()
        Press(Till.txtBarcode, Keys.F6)
        Dim Sent = Function(Port As String) If(IO.File.Exists(IO.Path.Combine(Ports, Port)), IO.File.ReadAllText(IO.Path.Combine(Ports, Port)), "")
        ' Polls up to 100 × 50 ms, about five seconds, because the port files appear only after
        ' the separate command finishes.
        For i As Integer = 1 To 100
            If Sent("lpt1.txt") <> "" AndAlso Sent("com1.txt") <> "" Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Assert.StartsWith(Chr(27) & "p" & Chr(0) & Chr(25), Sent("lpt1.txt"))
        Assert.StartsWith(Chr(27) & "p" & Chr(0) & Chr(25), Sent("com1.txt"))
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub View_only_shows_a_saved_invoice_with_only_print_active()
        NewShop()
        Dim Folder As String = PrintFolder()
        Helper.Permission.PrintInvoiceAfterSave = False
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        Scan(Till, "1002")
        Till.btnVisa.PerformClick()
        ' The till is left before a separate view-only UCPOS is built, which loads the saved
        ' invoice by its Inv_id.
        WinView.Controller.Back()
        Using View As New UCPOS With {.blnInvoiceOnlyView = True, .vwInvoiceListOnlyView = ListRespond.vwInvoice(Invoices()(0)("Inv_id").ToString)}, Form As New Form
            Form.Controls.Add(View)
            Form.Show()
            Assert.Equal(2, View.grdViewPOS.RowCount)
            Assert.Equal("3.75", View.lblSubTotalFirstBase.Text)
            ' Only Print Last Invoice stays active. Hold and Delete are disabled, and Cash and the
            ' item grid are hidden.
            Assert.Equal({True, False, False, False, False}, {View.btnPrintLastInvoice.Enabled, View.btnHold.Enabled, View.btnDelete.Enabled, View.btnCash.Visible, View.grdItems.Visible})
            View.btnPrintLastInvoice.PerformClick()
            ' The Visa save printed nothing, so the single file comes from this click.
            Assert.Single(Printed(Folder))
        End Using
    End Sub

    <Fact>
    Public Sub Close_goes_back_to_the_tiles_only_when_no_lines_are_pending()
        NewShop()
        Dim Till As UCPOS = OpenTill()
        Scan(Till, "1001")
        Till.btnClose.PerformClick()
        ' With a line pending, Close keeps the till as the active document. After the Visa save,
        ' the same click leaves it.
        Assert.Same(Till, WinView.ActiveDocument.Control)
        Till.btnVisa.PerformClick()
        Till.btnClose.PerformClick()
        Assert.Null(WinView.ActiveDocument)
    End Sub

    <Fact>
    Public Sub The_tables_screen_shows_a_button_per_table_that_opens_the_till()
        NewShop()
        Dim Main As MainApp = SparkPOSUI.My.MyProject.Forms.MainApp
        Main.Show()
        WinView.Controller.Back()
        WinView.Controller.Activate(Main.btnTables)
        ' The tables screen holds one flow panel with a SimpleButton per table. Clicking any of
        ' them, Table 2 here, opens the till.
        Dim Buttons = Main.docTables.Control.Controls.OfType(Of FlowLayoutPanel).Single.Controls.OfType(Of SimpleButton).ToList
        Assert.Equal({"Table 1", "Table 2", "Table 3", "Table 4"}, Buttons.Select(Function(b) b.Text))
        Buttons(1).PerformClick()
        Assert.IsType(Of UCPOS)(WinView.ActiveDocument.Control)
        WinView.Controller.Back()
    End Sub

    <Fact>
    Public Sub The_cash_dialog_gives_the_change_in_each_currency()
        NewShop()
        With Helper.clsSetting
            .ExchangeRate = 1500 : .ExchangeRateThird = 0.9D : .ExchangeRateFourth = 3 : .UsePOSMultiCurrency = True
        End With
        ' 15000 in the first currency equals 10 in the second at rate 1500, 9 in the third (10 ×
        ' 0.9) and 30 in the fourth (10 × 3).
        Using Cash As New frmCashAndReturnPOS With {.dbAmountfb = 15000, .dbAmountsb = 10, .dbAmounttb = 9, .dbAmountfob = 30}
            Cash.Show()
            Assert.Equal({"5", "10", "20", "50", "100"}, {Cash.btnfb1.Text, Cash.btnfb2.Text, Cash.btnfb3.Text, Cash.btnfb4.Text, Cash.btnfb5.Text})
            Dim Change = Function() CDec(Cash.spnReturnfb.EditValue).ToString("0.##") & "/" & CDec(Cash.spnReturnsb.EditValue).ToString("0.##")
            Cash.btnfb5.PerformClick()
            Cash.btnfb5.PerformClick()
            ' Two clicks of the 100 note pay 200, so the change is 200 − 15000 = −14800. In the
            ' second currency it is 200 / 1500 − 10 ≈ −9.87.
            Assert.Equal("-14800/-9.87", Change())
            Cash.btnsb3.PerformClick()
            Assert.Equal("15000/10", Change())
            Cash.btnsb1.PerformClick()
            Assert.Equal("22500/15", Change())
            Cash.btntb3.PerformClick()
            Assert.Equal("1666.67/1", Change())
            Cash.btnfob4.PerformClick()
            Assert.Equal("-5000/-10", Change())
            Cash.btnfb5.PerformClick()
            ' After another first-currency note, the foreign label shows the second currency's
            ' symbol with its amount of 10.
            Assert.Equal(New Object() {Helper.clsSetting.SecondBaseSymbol, 10D}, New Object() {Cash.lblForeign.Text, CDec(Cash.spnAmountsb.EditValue)})
            Cash.btnClear1.PerformClick()
            ' Clear resets every payment, so the change returns to 0 in both currencies.
            Assert.Equal("0/0", Change())
        End Using
    End Sub

End Class
