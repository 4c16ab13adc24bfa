Imports System.Data.SqlClient
Imports System.Reflection
Imports DevExpress.XtraReports.UI
Imports SparkPOSUI

''' <summary>
''' The invoice list (UCInvoiceList) opened from its tile in the main window: the rows each filter
''' shows, the preview of the focused invoice, the invoice read-only in the till, the receipt
''' layouts and the preview's items on the ribbon, the saved grid layout, and what a user who is
''' not an administrator sees.
''' </summary>
Public Class InvoiceListTests
    Implements IDisposable

    ''' <summary>
    ''' Admin is the user id that Helper.SignIn and WorkPeriod receive, and Sales and Purchases are
    ''' stored as Invoicetype_id. Invoice gives InOut 1 only when its Type string equals Purchases
    ''' exactly, and 2 to any other type.
    ''' </summary>
    Private Const Admin As String = "00000000-0000-0000-0000-000000000111"
    Private Const Sales As String = "00000000-0000-0000-0000-000000000161"
    Private Const Purchases As String = "00000000-0000-0000-0000-000000000162"
    ''' <summary>
    ''' Main is kept so that Dispose can close the window a test opened. Open and NextVisit refresh
    ''' uc, and Rows, ClickRow, Preview, Ribbon and the tests all read it, so it must be read again
    ''' after each new visit.
    ''' </summary>
    Private Main As MainApp
    Private uc As UCInvoiceList

    Private Function Open() As UCInvoiceList
        ' Messages are cleared first so a test's message assertions only see what this visit
        ' produced.
        TestDb.Messages.Clear()
        Main = New MainApp
        Main.Show()
        ' The tile is activated through the view controller, as a click on it would be, before its
        ' document control exists to be read.
        WinView.Controller.Activate(Main.btnInvoiceList)
        uc = CType(Main.docInvoiceList.Control, UCInvoiceList)
        Return uc
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test on that test's own instance. Main stays Nothing in a
        ' test that never opened the window.
        If Main IsNot Nothing Then Main.Dispose()
    End Sub

    Private Shared Sub Run(ByVal Sql As String, ByVal ParamArray Values() As Object)
        ' Each value is bound by position as @p0, @p1 and so on, and Nothing becomes DBNull.Value.
        ' For example, Run(sql, id, Nothing) binds @p0 to id and stores NULL for @p1, which is how
        ' Invoice writes a missing WorkPeriod_Id.
        Spark.Core.DL.Settings.RunCommand(Sql, Values.Select(Function(v, i) New SqlParameter("@p" & i, If(v, DBNull.Value))).ToArray)
    End Sub

    ''' <summary>
    ''' A sale (InOut 2) or a purchase (InOut 1) of Type with one line Item (2 x 5), as the till and
    ''' the purchases store them.
    ''' </summary>
    Private Shared Function Invoice(ByVal Type As String, ByVal Sysref As Integer, ByVal Status As InvStatus, ByVal CreateDate As Date,
                                    Optional ByVal Item As String = "Tea", Optional ByVal Station As Integer = 1, Optional ByVal WorkPeriod As Object = Nothing) As Guid
        Dim id As Guid = Guid.NewGuid
        ' The header totals are fixed at 10, 1.1 and 11.1 whatever the item, and inv_total 10
        ' matches the single line below (2 x 5 = 10). Status is stored as the enum's integer
        ' value.
        Run("INSERT INTO tblInvoice (Inv_id, Invoicetype_id, POSStation, inv_sysref, inv_curr, inv_total, inv_vat, inv_gtotal, inv_status, InOut, WorkPeriod_Id, CreateDate) " &
            "VALUES (@p0, @p1, @p2, @p3, '00000000-0000-0000-0000-000000000131', 10, 1.1, 11.1, @p4, @p5, @p6, @p7)",
            id, New Guid(Type), Station, Sysref, CInt(Status), If(Type = Purchases, 1, 2), WorkPeriod, CreateDate)
        ' Every invoice gets exactly one detail line (InvDetailOrder 1), and its description is
        ' the only field that differs between invoices.
        Run("INSERT INTO tblInvoiceDetail (Inv_id, InvDetail_Desc, InvDetailOrder, qty, Price, lineTotal) VALUES (@p0, @p1, 1, 2, 5, 10)", id, Item)
        Return id
    End Function

    Private Shared Function WorkPeriod(ByVal User_id As String) As Guid
        Dim id As Guid = Guid.NewGuid
        ' The work period belongs to User_id at station 1 and starts at the server's current time.
        ' Its id is returned so it can be passed to Invoice's WorkPeriod argument.
        Run("INSERT INTO tblWorkPeriods (WorkPeriod_Id, User_Id, POSStation, StartDate) VALUES (@p0, @p1, 1, GETDATE())", id, New Guid(User_id))
        Return id
    End Function

    ''' <summary>
    ''' The numbers (SysRef) of the rows the grid shows.
    ''' </summary>
    Private Function Rows() As String()
        ' Rows reads the cells in the grid's visible row order, which is not fixed, so the tests
        ' sort the result unless only one row is expected. The grid shows a number such as "RCT-1"
        ' for a Sales invoice stored with inv_sysref 1.
        Return Enumerable.Range(0, uc.GridView1.RowCount).Select(Function(i) CStr(uc.GridView1.GetRowCellValue(i, "SysRef"))).ToArray
    End Function

    Private Function Filtered() As String()
        ' Filtered presses Filter and then reads the rows, so every filter field must be set
        ' before it is called.
        uc.btnFilter.PerformClick()
        Return Rows()
    End Function

    Private Shared Function Controls(Of T As Control)(ByVal Parent As Control) As IEnumerable(Of T)
        ' The search is recursive: first the direct children of type T, then every descendant of
        ' each child in turn. Parent itself is never included.
        Return Parent.Controls.OfType(Of T).Concat(Parent.Controls.Cast(Of Control).SelectMany(Function(c) Controls(Of T)(c)))
    End Function

    ''' <summary>
    ''' Clicks (or double-clicks) the grid's row Handle, as the mouse does.
    ''' </summary>
    Private Sub ClickRow(ByVal Handle As Integer, Optional ByVal Method As String = "OnClick")
        ' The row is focused first because the grid's click handlers act on the focused row.
        uc.GridView1.FocusedRowHandle = Handle
        Dim Grid As DataGridView = Controls(Of DataGridView)(uc.grdInvoiceList).First
        ' OnClick and OnDoubleClick are protected on Control, so they are called through
        ' reflection on the inner DataGridView. Method must name a non-public instance method of
        ' Control that takes EventArgs.
        GetType(Control).GetMethod(Method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Grid, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The text the preview shows.
    ''' </summary>
    Private Function Preview() As String
        ' Single throws unless the viewer holds exactly one TextBox, and that box carries the
        ' whole preview text.
        Return Controls(Of TextBox)(uc.DocumentViewer1).Single.Text
    End Function

    ''' <summary>
    ''' The ribbon's button Caption, or an item of its drop-down Menu.
    ''' </summary>
    Private Function Ribbon(ByVal Caption As String, Optional ByVal Menu As String = Nothing) As ToolStripItem
        ' Only the top-level items of the ribbon's single ToolStrip are searched. Each caption
        ' must match exactly one item.
        Dim Items = Controls(Of ToolStrip)(uc.RibbonControl1).Single.Items.Cast(Of ToolStripItem)
        If Menu Is Nothing Then Return Items.Single(Function(i) i.Text = Caption)
        ' With Menu, the named item must be a ToolStripDropDownButton, or CType throws. Its
        ' drop-down items are then searched for Caption.
        Return CType(Items.Single(Function(i) i.Text = Menu), ToolStripDropDownButton).DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = Caption)
    End Function

    ''' <summary>
    ''' Runs Action while a timer hands the modal window it opens to Answer.
    ''' </summary>
    Private Shared Sub WithModal(ByVal Answer As Action(Of Form), ByVal Action As Action)
        ' The timer fires every 50 ms on the UI thread while the modal window's own message loop
        ' runs, so Answer runs inside that loop. Answer is called again on every tick while the
        ' newest visible modal stays open, so it must close it or be harmless when repeated.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
                                 If f IsNot Nothing Then Answer(f)
                             End Sub
        tmr.Start()
        Try
            Action()
        Finally
            ' Disposing in Finally stops any further ticks once Action returns, even when it
            ' throws.
            tmr.Dispose()
        End Try
    End Sub

    Private Sub NextVisit()
        ' Going back to the tiles and activating the tile again loads the list anew. This is how
        ' the layout and designer tests see what was saved.
        WinView.Controller.Back()
        WinView.Controller.Activate(Main.btnInvoiceList)
        uc = CType(Main.docInvoiceList.Control, UCInvoiceList)
    End Sub

    <Fact>
    Public Sub Load_lists_todays_invoices_of_every_station_and_previews_the_first()
        TestDb.SignedIn()
        ' Station 2's invoice and the purchase are both listed, but RCT-3 from yesterday is not.
        ' So the default range is today, and this sign-in sees every station.
        Invoice(Sales, 1, InvStatus.Cash, Now, "Tea")
        Invoice(Sales, 2, InvStatus.Visa, Now, "Coffee", Station:=2)
        Invoice(Purchases, 1, InvStatus.Cash, Now, "Flour")
        Invoice(Sales, 3, InvStatus.Cash, Now.AddDays(-1))
        Open()
        Assert.Equal({"PU-1", "RCT-1", "RCT-2"}, Rows.OrderBy(Function(r) r))
        Assert.True(uc.lookupPOSStation.Visible)
        Assert.Equal({"PU", "RCT"}, CType(uc.LookupInvoiceType.Properties.DataSource, List(Of InvoiceType)).Select(Function(t) t.InvoiceTypeCode).OrderBy(Function(c) c))
        Assert.Equal("POS 1", uc.lookupPOSStation.Properties.GetDisplayText(1))
        Assert.Equal({"Cash", "Visa"}, CType(uc.cboStatus.Properties.DataSource, Dictionary(Of InvStatus, String)).Values)
        ' Row order is not fixed, so the dictionary maps whichever invoice is first to its item,
        ' and the preview must contain that item.
        Assert.Contains(New Dictionary(Of String, String) From {{"RCT-1", "Tea"}, {"RCT-2", "Coffee"}, {"PU-1", "Flour"}}(Rows(0)), Preview())
    End Sub

    <Fact>
    Public Sub Filters_by_number_type_station_status_and_dates_and_Clear_goes_back_to_today()
        TestDb.SignedIn()
        Invoice(Sales, 1, InvStatus.Cash, Now)
        Invoice(Sales, 2, InvStatus.Visa, Now, Station:=2)
        Invoice(Purchases, 2, InvStatus.Cash, Now)
        Invoice(Sales, 3, InvStatus.Cash, Now.AddDays(-3))
        Open()
        uc.txtSysref.Text = "2"
        ' A number alone matches across types, so 2 finds both the purchase PU-2 and the sale
        ' RCT-2.
        Assert.Equal({"PU-2", "RCT-2"}, Filtered.OrderBy(Function(r) r))
        uc.LookupInvoiceType.EditValue = New Guid(Sales)
        Assert.Equal({"RCT-2"}, Filtered)
        uc.txtSysref.Text = ""
        ' With the number cleared, station 1 and Sales leave RCT-1, because RCT-2 was sold at
        ' station 2.
        uc.lookupPOSStation.EditValue = 1
        uc.LookupInvoiceType.EditValue = New Guid(Sales)
        Assert.Equal({"RCT-1"}, Filtered)
        ' Clear is pressed between cases so the earlier filters do not combine with the next one.
        uc.btnClearFilter.PerformClick()
        uc.cboStatus.EditValue = InvStatus.Visa
        Assert.Equal({"RCT-2"}, Filtered)
        uc.btnClearFilter.PerformClick()
        ' From three days ago until yesterday catches only RCT-3, so today's invoices drop out and
        ' the until-date is inclusive of its day.
        uc.dteFromDate.DateTime = Now.Date.AddDays(-3)
        uc.dteTillDate.DateTime = Now.Date.AddDays(-1)
        Assert.Equal({"RCT-3"}, Filtered)
        uc.btnClearFilter.PerformClick()
        Assert.Equal(Now.Date, uc.dteFromDate.DateTime)
        ' After Clear the from-date is today again, and the three invoices of today return.
        Assert.Equal(3, Filtered.Length)
    End Sub

    <Fact>
    Public Sub After_Filter_a_click_on_a_date_field_gives_it_the_keys()
        TestDb.SignedIn()
        Open()
        Controls(Of DateTimePicker)(uc.dteFromDate).Single.Focus()
        uc.btnFilter.PerformClick()
        ' The wait dialog had the focus; a click reaches the picker as Mono's button messages.
        Dim Till As DateTimePicker = Controls(Of DateTimePicker)(uc.dteTillDate).Single
        For Each Msg As Integer In {&H201, &H202}
            ' &H201 and &H202 are the Win32 left-button down and up messages. The lParam packs y
            ' 10 into the high word and x 30 into the low word (10 << 16 Or 30 = 655390).
            GetType(Control).GetMethod("WndProc", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Till, {Message.Create(Till.Handle, Msg, New IntPtr(1), New IntPtr(10 << 16 Or 30))})
        Next
        Assert.True(Till.Focused)
    End Sub

    <Fact>
    Public Sub Clear_buttons_empty_their_field_and_a_station_narrows_the_invoice_types()
        TestDb.SignedIn()
        Run("INSERT INTO tblPOSStation (ID, POSName) VALUES (2, N'POS 2')")
        ' The new type belongs to station 2 only, so choosing that station must narrow the type
        ' list to it.
        Run("INSERT INTO tblInvoiceType (Invoicetype_id, InvoiceTypeCode, TransactionType, POSStation, Seed) VALUES (NEWID(), N'RCT2', 1, 2, 0)")
        Invoice(Sales, 1, InvStatus.Cash, Now.AddDays(-5))
        Open()
        uc.lookupPOSStation.EditValue = 2
        Assert.Equal({"RCT2"}, CType(uc.LookupInvoiceType.Properties.DataSource, List(Of InvoiceType)).Select(Function(t) t.InvoiceTypeCode))
        uc.LookupInvoiceType.EditValue = uc.LookupInvoiceType.Properties.GetEntries.Single.Value
        ' Clearing the station also clears the chosen type and restores all three types: PU, RCT
        ' and RCT2.
        uc.lookupPOSStation.PerformButtonClick(uc.lookupPOSStation.Properties.Buttons(1))
        Assert.Null(uc.lookupPOSStation.EditValue)
        Assert.Null(uc.LookupInvoiceType.EditValue)
        Assert.Equal(3, CType(uc.LookupInvoiceType.Properties.DataSource, List(Of InvoiceType)).Count)
        uc.LookupInvoiceType.EditValue = New Guid(Sales)
        uc.LookupInvoiceType.PerformButtonClick(uc.LookupInvoiceType.Properties.Buttons(1))
        uc.cboStatus.EditValue = InvStatus.Cash
        uc.cboStatus.PerformButtonClick(uc.cboStatus.Properties.Buttons(1))
        Assert.Null(uc.LookupInvoiceType.EditValue)
        Assert.Null(uc.cboStatus.EditValue)
        uc.dteFromDate.PerformButtonClick(uc.dteFromDate.Properties.Buttons(1))
        uc.dteTillDate.PerformButtonClick(uc.dteTillDate.Properties.Buttons(1))
        Assert.Null(uc.dteFromDate.EditValue)
        ' With both dates cleared there is no date bound, so RCT-1 from five days ago is listed.
        Assert.Equal({"RCT-1"}, Filtered)
    End Sub

    <Fact>
    Public Sub Clicking_a_row_previews_the_sale_as_a_receipt_and_the_purchase_as_an_out_invoice()
        TestDb.NewDatabase()
        ' The VAT setting is changed in the fresh database before signing in, and the receipt
        ' shows it as 11.0000%.
        Run("UPDATE tblSetting SET VAT = 11")
        Helper.SignIn(Admin)
        Invoice(Sales, 1, InvStatus.Cash, Now, "Tea")
        Invoice(Purchases, 1, InvStatus.Cash, Now, "Flour")
        Open()
        ' With two rows in either order, the purchase is at 1 - Sale.
        Dim Sale As Integer = Array.IndexOf(Rows, "RCT-1")
        ClickRow(Sale)
        Dim Receipt = Assert.IsType(Of rptReceiptInvoice)(uc.DocumentViewer1.DocumentSource)
        Assert.Equal("VAT (11.0000%)", Receipt.lblVAT.Text)
        Assert.Equal("Net (USD)", Receipt.lblTotalFirst.Text)
        Assert.Equal("Net (EUR)", Receipt.lblTotalSecond.Text)
        Assert.Contains("Tea", Preview())
        ClickRow(1 - Sale)
        Assert.IsType(Of rptOutInvoice)(uc.DocumentViewer1.DocumentSource)
        Assert.Contains("Flour", Preview())
        Assert.DoesNotContain("Tea", Preview())
    End Sub

    <Fact>
    Public Sub Double_clicking_a_row_opens_the_invoice_read_only_in_the_till_where_Print_Bill_prints_it()
        TestDb.SignedIn()
        Invoice(Sales, 1, InvStatus.Cash, Now, "Tea")
        Open()
        ' A fresh print folder makes the printed receipt the single file in it.
        ReportPrintTool.PrintFolder = IO.Path.Combine(IO.Path.GetTempPath(), "InvoiceList" & Guid.NewGuid.ToString("N"))
        Dim Lines As New List(Of String), Header As String = Nothing
        WithModal(Sub(f)
                      Dim POS As UCPOS = f.Controls.OfType(Of UCPOS).SingleOrDefault
                      ' Other modal windows are ignored. The till's header and lines are read,
                      ' Print Bill is pressed, and the window is closed so the double click
                      ' returns.
                      If POS Is Nothing Then Exit Sub
                      Header = POS.lblHeader.Text
                      For i As Integer = 0 To POS.grdViewPOS.RowCount - 1
                          Lines.Add(CStr(POS.grdViewPOS.GetRowCellValue(i, "InvDetail_Desc")))
                      Next
                      POS.btnPrintLastInvoice.PerformClick()
                      f.Close()
                  End Sub, Sub() ClickRow(0, "OnDoubleClick"))
        Assert.Equal("VIEW POS INVOICE", Header)
        Assert.Equal({"Tea"}, Lines)
        Assert.Contains("Tea", IO.File.ReadAllText(IO.Directory.GetFiles(ReportPrintTool.PrintFolder).Single))
    End Sub

    <Fact>
    Public Sub Designer_layout_saved_as_default_is_previewed_and_Restore_goes_back_to_the_built_in_one()
        TestDb.SignedIn()
        Invoice(Sales, 1, InvStatus.Cash, Now)
        ' The layout gets a unique temp path. Finally clears the registry value so later tests
        ' preview the built-in receipt.
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "Receipt" & Guid.NewGuid.ToString("N") & ".repx")
        Try
            Open()
            WithModal(Sub(f)
                          If TypeOf f Is DevExpress.XtraReports.UserDesigner.XRDesignFormEx Then
                              ' In the designer, the XrTitle row's value becomes "Thank you" and
                              ' the form's single button is pressed. The Save As window then
                              ' receives the path in its empty combo box.
                              Controls(Of DataGridView)(f).Single.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = "XrTitle").Cells(1).Value = "Thank you"
                              Controls(Of Button)(f).Single.PerformClick()
                          ElseIf f.Text = "Save As" Then
                              Controls(Of ComboBox)(f).First(Function(c) c.Text = "").Text = File
                              Controls(Of Button)(f).Single(Function(b) b.Text = "Save").PerformClick()
                          End If
                      End Sub, Sub() Ribbon("Sales Receipt", "Open Designer").PerformClick())
            ' GetSetting reads the VB registry section that records the saved layout's path for
            ' sales receipts.
            Assert.Equal(File, GetSetting("SparkPOS", "Custom Reports", "SalesReport", ""))
            NextVisit()
            Assert.StartsWith("Thank you", Preview())
            Ribbon("Sales Receipt", "Restore Designer").PerformClick()
            ' Restore clears that path, and the next visit previews the built-in receipt again.
            Assert.Equal("", GetSetting("SparkPOS", "Custom Reports", "SalesReport", ""))
            NextVisit()
            Assert.StartsWith("Receipt", Preview())
        Finally
            SaveSetting("SparkPOS", "Custom Reports", "SalesReport", "")
        End Try
    End Sub

    <Fact>
    Public Sub Preview_items_on_the_ribbon_print_export_and_zoom_the_preview()
        TestDb.SignedIn()
        Invoice(Sales, 1, InvStatus.Cash, Now, "Tea")
        Open()
        ReportPrintTool.PrintFolder = IO.Path.Combine(IO.Path.GetTempPath(), "InvoiceList" & Guid.NewGuid.ToString("N"))
        Ribbon("Print").PerformClick()
        Ribbon("Export To").PerformClick()
        ' Print and Export To each write one file into the folder, and sorting by extension puts
        ' .pdf before .txt.
        Dim Files As String() = IO.Directory.GetFiles(ReportPrintTool.PrintFolder).OrderBy(Function(f) IO.Path.GetExtension(f)).ToArray
        Assert.Equal({".pdf", ".txt"}, Files.Select(Function(f) IO.Path.GetExtension(f)))
        Assert.All(Files, Sub(f) Assert.Contains("Tea", IO.File.ReadAllText(f)))
        Ribbon("Zoom In").PerformClick()
        ' The third argument compares the zoom to 3 decimal places.
        Assert.Equal(1.1F, uc.DocumentViewer1.Zoom, 3)
    End Sub

    <Fact>
    Public Sub Save_Layout_keeps_the_columns_for_the_next_visit()
        TestDb.SignedIn()
        ' The layout is saved next to the application. It is deleted in Finally so later tests
        ' start with the designer's columns.
        Dim File As String = Application.StartupPath & "\" & "InvoiceList.xml"
        Try
            Open()
            uc.colinv_vat.Visible = False
            uc.colinv_remark.Visible = True
            uc.btnSaveLayout.PerformClick()
            NextVisit()
            Assert.False(uc.colinv_vat.Visible)
            Assert.True(uc.colinv_remark.Visible)
        Finally
            IO.File.Delete(File)
        End Try
    End Sub

    <Fact>
    Public Sub A_user_who_is_not_an_administrator_sees_only_his_work_periods_at_this_station_whatever_the_filter()
        TestDb.NewDatabase()
        Dim Clerk As String = Guid.NewGuid.ToString
        ' IsSysAdmin 0 makes the clerk an ordinary user.
        Run("INSERT INTO tblUsers (User_id, UserName, Password, IsSysAdmin) VALUES (@p0, N'clerk', N'clerk', 0)", New Guid(Clerk))
        Dim Mine As Guid = WorkPeriod(Clerk)
        Invoice(Sales, 1, InvStatus.Cash, Now, WorkPeriod:=Mine)
        ' RCT-2 is in Admin's work period, RCT-3 is at station 2, and RCT-4 is two days old. Only
        ' RCT-1 and RCT-4 belong to the clerk at this station.
        Invoice(Sales, 2, InvStatus.Cash, Now, WorkPeriod:=WorkPeriod(Admin))
        Invoice(Sales, 3, InvStatus.Cash, Now, Station:=2, WorkPeriod:=Mine)
        Invoice(Sales, 4, InvStatus.Cash, Now.AddDays(-2), WorkPeriod:=Mine)
        Helper.SignIn(Clerk)
        Open()
        Assert.Equal({"RCT-1"}, Rows)
        ' For this user the station filter is hidden.
        Assert.False(uc.lookupPOSStation.Visible)
        uc.dteFromDate.PerformButtonClick(uc.dteFromDate.Properties.Buttons(1))
        uc.cboStatus.EditValue = InvStatus.Cash
        ' Removing the from-date brings in RCT-4, but RCT-2 and RCT-3 never appear whatever the
        ' filter.
        Assert.Equal({"RCT-1", "RCT-4"}, Filtered.OrderBy(Function(r) r))
        uc.btnClearFilter.PerformClick()
        uc.dteFromDate.EditValue = Nothing
        uc.dteTillDate.EditValue = Nothing
        Assert.Equal({"RCT-1", "RCT-4"}, Filtered.OrderBy(Function(r) r))
    End Sub

End Class
