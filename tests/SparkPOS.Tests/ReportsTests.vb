Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports SparkPOSUI

''' <summary>
''' The Reports screen (UCReports) opened from its tile in the main window: each report shown
''' from data stored for the run, printing, the designer's layouts, the tabs and the side panel.
''' </summary>
Public Class ReportsTests
    Implements IDisposable

    ''' <summary>
    ''' The user GUID written into every work period that WorkPeriod inserts. Sales and Purchases
    ''' below are the Invoicetype_id values that Invoice stores; each report groups or filters rows
    ''' by these.
    ''' </summary>
    Private Const Admin As String = "00000000-0000-0000-0000-000000000111"
    Private Const Sales As String = "00000000-0000-0000-0000-000000000161"
    Private Const Purchases As String = "00000000-0000-0000-0000-000000000162"
    ''' <summary>
    ''' Open sets both fields. Main is disposed in Dispose, which xUnit calls after each test on
    ''' that test's own class instance, so no main window outlives its test.
    ''' </summary>
    Private Main As MainApp
    Private uc As UCReports

    ''' <summary>
    ''' Each test calls this before inserting its rows. TestDb.Messages is cleared here so message
    ''' assertions see only what the Reports screen shows.
    ''' </summary>
    Private Function Open() As UCReports
        TestDb.SignedIn()
        TestDb.Messages.Clear()
        Main = New MainApp
        Main.Show()
        WinView.Controller.Activate(Main.btnReports)
        ' The screen is read back from the document only after the tile is activated, because that
        ' activation is what fills docReports.
        uc = CType(Main.docReports.Control, UCReports)
        Return uc
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing Then Main.Dispose()
    End Sub

    Private Shared Sub Run(ByVal Sql As String, ByVal ParamArray Values() As Object)
        ' Values are numbered by position and Nothing becomes DBNull.Value, so a missing EndDate
        ' or WorkPeriod_Id is stored as SQL NULL. For example, Run(sql, id, Nothing) binds @p0 =
        ' id and @p1 = DBNull.
        Spark.Core.DL.Settings.RunCommand(Sql, Values.Select(Function(v, i) New SqlParameter("@p" & i, If(v, DBNull.Value))).ToArray)
    End Sub

    ''' <summary>
    ''' Every period gets POSStation 1 and the Admin user. A Nothing EndDate leaves the period
    ''' without an end. The returned id is what Invoice links invoices to and what the work-period
    ''' lookups are set to.
    ''' </summary>
    Private Shared Function WorkPeriod(ByVal StartDate As Date, ByVal EndDate As Date?) As Guid
        Dim id As Guid = Guid.NewGuid
        Run("INSERT INTO tblWorkPeriods (WorkPeriod_Id, User_Id, POSStation, StartDate, EndDate) VALUES (@p0, @p1, 1, @p2, @p3)", id, New Guid(Admin), StartDate, EndDate)
        Return id
    End Function

    ''' <summary>
    ''' Returns the first matching Cat_id, or Nothing when no category has that name. Item relies on
    ''' that Nothing to decide whether to create the category.
    ''' </summary>
    Private Shared Function CategoryId(ByVal Name As String) As Object
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT Cat_id FROM tblCategory WHERE Cat_name = @n", {New SqlParameter("@n", Name)}).AsEnumerable.Select(Function(r) r(0)).FirstOrDefault
    End Function

    ''' <summary>
    ''' A product with one unit (pcs) in a category, as the inventory stores it; gives the unit's StockDetail_id.
    ''' </summary>
    Private Shared Function Item(ByVal Name As String, ByVal Category As String, ByVal IsService As Boolean, ByVal Cost As Decimal) As Guid
        ' An existing category is reused, so Tea and Delivery both land under one "Drinks" Cat_id.
        ' The category filters in the Cost and Item Statistics tests depend on that.
        Dim Cat_id As Object = CategoryId(Category)
        If Cat_id Is Nothing Then Cat_id = Guid.NewGuid : Run("INSERT INTO tblCategory (Cat_id, Cat_name) VALUES (@p0, @p1)", Cat_id, Category)
        Dim Stock_id As Guid = Guid.NewGuid, StockDetail_id As Guid = Guid.NewGuid, uom_id As Guid = Guid.NewGuid
        ' Each item gets its own unit row, always with the symbol pcs, which is why the reports
        ' name lines as "Tea - pcs".
        Run("INSERT INTO tblUOM (uom_id, uom_Symbol) VALUES (@p0, N'pcs')", uom_id)
        Run("INSERT INTO tblStock (Stock_id, StockName, Cat_id, IsService) VALUES (@p0, @p1, @p2, @p3)", Stock_id, Name, Cat_id, IsService)
        ' Price1 is stored as twice the cost, so Cost 1.25 gives Price1 2.5. The reports in this
        ' file assert the cost and the invoice prices, not Price1.
        Run("INSERT INTO tblStockDetail (StockDetail_id, Stock_id, uom_id, Cost, Price1) VALUES (@p0, @p1, @p2, @p3, @p4)", StockDetail_id, Stock_id, uom_id, Cost, Cost * 2)
        Return StockDetail_id
    End Function

    ''' <summary>
    ''' An invoice of the type with lines of (StockDetail_id, qty, price, line status); status 4 is a void line.
    ''' </summary>
    Private Shared Sub Invoice(ByVal InvoiceType As String, ByVal SysRef As Integer, ByVal WorkPeriod_Id As Guid?, ByVal CreateDate As Date, ByVal inv_status As Integer, ByVal ParamArray Lines()() As Object)
        Dim Inv_id As Guid = Guid.NewGuid
        ' Void lines (status 4) are left out of the header total. Example: Line(Tea, 2, 3),
        ' Line(Cake, 1, 5), Line(Cake, 4, 5, 4) give 2×3 + 1×5 = 11; the voided 4×5 = 20 is not
        ' counted.
        Dim Total As Decimal = Lines.Where(Function(l) CInt(l(3)) <> 4).Sum(Function(l) CDec(l(1)) * CDec(l(2)))
        ' The invoice is stored at rate 1 with no VAT, so inv_total and inv_gtotal are both the
        ' same @p3 sum. Station, creator (admin) and currency are fixed for every invoice.
        Run("INSERT INTO tblInvoice (Inv_id, Invoicetype_id, POSStation, inv_sysref, inv_rate, inv_total, inv_vat, inv_gtotal, inv_status, WorkPeriod_Id, CreateBy, CreateDate, inv_curr) " &
            "VALUES (@p0, @p1, 1, @p2, 1, @p3, 0, @p3, @p4, @p5, N'admin', @p6, '00000000-0000-0000-0000-000000000131')", Inv_id, New Guid(InvoiceType), SysRef, Total, inv_status, WorkPeriod_Id, CreateDate)
        For Each l In Lines
            ' A void line keeps its qty and price but is stored with lineTotal 0 and Deleted true.
            ' The Void Items assertion still expects 20 for Cake 4 × 5 while the stored lineTotal
            ' is 0.
            Run("INSERT INTO tblInvoiceDetail (Inv_id, StockDetail_id, qty, Price, lineTotal, Status, Deleted, CreateDate) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                Inv_id, l(0), l(1), l(2), If(CInt(l(3)) = 4, 0D, CDec(l(1)) * CDec(l(2))), l(3), CInt(l(3)) = 4, CreateDate)
        Next
    End Sub

    ''' <summary>
    ''' The array order is the one Invoice indexes: 0 StockDetail_id, 1 qty, 2 price, 3 status.
    ''' Status defaults to 1, a normal line.
    ''' </summary>
    Private Shared Function Line(ByVal StockDetail_id As Guid, ByVal Qty As Decimal, ByVal Price As Decimal, Optional ByVal Status As Integer = 1) As Object()
        Return {StockDetail_id, Qty, Price, Status}
    End Function

    ''' <summary>
    ''' The pages a viewer shows, as text.
    ''' </summary>
    Private Shared Function Shown(ByVal Viewer As DevExpress.XtraPrinting.Preview.DocumentViewer) As String
        ' Each page is turned into text with its ToString and the pages are joined by line feeds.
        ' The viewer's DocumentSource must be an XtraReport, or the cast throws.
        Return String.Join(vbLf, CType(Viewer.DocumentSource, XtraReport).Pages)
    End Function

    Private Shared Sub Clear(ByVal Editor As DevExpress.XtraEditors.ButtonEdit)
        ' Presses the editor's one Delete-kind button, which is how these tests empty a filter.
        ' Single throws if the editor has no such button or more than one.
        Editor.PerformButtonClick(Editor.Properties.Buttons.Single(Function(b) b.Kind = ButtonPredefines.Delete))
    End Sub

    Private Shared Function Controls(Of T As Control)(ByVal Parent As Control) As IEnumerable(Of T)
        ' Searches depth-first through all descendants, not only direct children, with each parent
        ' before its own children. That is how a grid's inner DataGridView or a dialog's nested
        ' buttons are reached.
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(c) If(TypeOf c Is T, {CType(c, T)}, {}).Concat(Controls(Of T)(c)))
    End Function

    ''' <summary>
    ''' Raises a control's event as Windows does (for a grid click, or a button the screen keeps hidden).
    ''' </summary>
    Private Shared Sub Raise(ByVal Target As Control, ByVal Method As String)
        ' The method is looked up on Control by name only, so Method must name a non-overloaded
        ' method that takes one EventArgs, such as OnClick.
        GetType(Control).GetMethod(Method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Clicks a Print button; gives the text of the file the print made.
    ''' </summary>
    Private Shared Function Printed(ByVal Button As DevExpress.XtraEditors.SimpleButton) As String
        ' The folder is fixed and deleted before the click, so it can hold only the file this
        ' click writes. Single then throws if the print wrote no file or several.
        ReportPrintTool.PrintFolder = IO.Path.Combine(IO.Path.GetTempPath(), "SparkReportsTests")
        If IO.Directory.Exists(ReportPrintTool.PrintFolder) Then IO.Directory.Delete(ReportPrintTool.PrintFolder, True)
        Button.PerformClick()
        Return IO.File.ReadAllText(IO.Directory.GetFiles(ReportPrintTool.PrintFolder).Single)
    End Function

    <Fact>
    Public Sub Work_period_report_lists_the_invoices_of_the_chosen_work_period_and_prints_them()
        Open()
        Dim Tea = Item("Tea", "Drinks", False, 1D)
        ' wp runs from 08:00 to 20:00 today, so its header reads today's date twice. Other ran
        ' yesterday and exists only so that its invoice must stay out of the report.
        Dim wp = WorkPeriod(Today.AddHours(8), Today.AddHours(20)), Other = WorkPeriod(Today.AddHours(-20), Today.AddHours(-10))
        ' 2 × 3.25 makes the 6.5 that the receipt row RCT-7 must show.
        Invoice(Sales, 7, wp, Now, 1, Line(Tea, 2, 3.25D))
        Invoice(Sales, 8, Other, Now, 1, Line(Tea, 1, 99))
        ' Raised rather than clicked: PerformClick does nothing on a control that is not visible,
        ' and Raise calls OnClick directly.
        Raise(uc.btnWorkPeriodRpt, "OnClick")
        uc.lookupWorkPeriod.EditValue = wp
        uc.btnRefreshWorkPeriod.PerformClick()
        Dim Page As String = Shown(uc.DocumentViewerWorkPeriod)
        Assert.Contains("Work period : " & Today.ToString("yyyyMMdd") & " - " & Today.ToString("yyyyMMdd"), Page)
        Assert.Matches("RCT-7 .* Cash +USD +6\.5", Page)
        Assert.DoesNotContain("RCT-8", Page)
        Assert.Matches("RCT-7 .* 6\.5", Printed(uc.btnPrintWP))
    End Sub

    <Fact>
    Public Sub Item_sales_report_by_work_period_or_by_dates_fills_its_four_subreports()
        Open()
        Dim Tea = Item("Tea", "Drinks", False, 1D), Cake = Item("Cake", "Food", False, 2D)
        ' Both periods are today, so only the chosen period, not the date, separates invoice 1
        ' from invoices 2 and 3.
        Dim wp = WorkPeriod(Today.AddHours(1), Today.AddHours(2)), Other = WorkPeriod(Today.AddHours(3), Today.AddHours(4))
        Invoice(Sales, 1, wp, Now, 1, Line(Tea, 2, 3), Line(Cake, 1, 5), Line(Cake, 4, 5, 4))
        Invoice(Sales, 2, Other, Now, 2, Line(Tea, 3, 3))
        Invoice(Sales, 3, Other, Now, 3, Line(Tea, 50, 3))
        Invoice(Purchases, 4, Other, Now, 1, Line(Tea, 70, 1))
        Invoice(Sales, 5, Nothing, Now.AddDays(-3), 1, Line(Tea, 80, 3))
        uc.btnItemSalesRpt.PerformClick()
        uc.lookupItemSalesWP.EditValue = wp
        uc.btnRefreshItemSales.PerformClick()
        Dim Page As String = Shown(uc.DocumentViewerItemSales)
        Assert.Contains(Today.ToString("yyyyMMdd") & " - " & Today.ToString("yyyyMMdd"), Page)
        ' With wp chosen, only invoice 1 counts: Cake 1 × 5 = 5 and Tea 2 × 3 = 6. The voided Cake
        ' line appears only under Void Items, as 4 × 5 = 20.
        Assert.Matches("Sales by Amount\s+Item +Amount\s+Cake - pcs +5\s+Tea - pcs +6\s", Page)
        Assert.Matches("Sales by Quantity\s+Item +Qty\s+Cake - pcs +1\s+Tea - pcs +2\s", Page)
        Assert.Matches("Sales by Product\s+Product +Qty +Amount\s+Cake +1 +5\s+Tea +2 +6\s", Page)
        Assert.Matches("Void Items\s+Item +Qty +Amount\s+Cake - pcs +4 +20\s", Page)
        ' With the period cleared, Refresh falls back to the date range, which the assertions show
        ' as today to today.
        Clear(uc.lookupItemSalesWP)
        uc.btnRefreshItemSales.PerformClick()
        Page = Shown(uc.DocumentViewerItemSales)
        Assert.Contains("Between " & Today.ToShortDateString & " AND " & Today.ToShortDateString, Page)
        ' Tea 5 = 2 from invoice 1 + 3 from invoice 2 (status 2). Invoice 3 (status 3, qty 50),
        ' the purchase (qty 70) and the three-day-old sale (qty 80) are all left out.
        Assert.Matches("Sales by Quantity\s+Item +Qty\s+Cake - pcs +1\s+Tea - pcs +5\s", Page)
        Assert.Contains("Tea - pcs    5", Printed(uc.btnPrintItemSales))
    End Sub

    <Fact>
    Public Sub List_of_invoices_filters_by_dates_and_transaction_type()
        Open()
        Dim Tea = Item("Tea", "Drinks", False, 1D)
        Invoice(Sales, 11, Nothing, Now, 1, Line(Tea, 1, 3))
        Invoice(Purchases, 12, Nothing, Now, 1, Line(Tea, 4, 1))
        Invoice(Sales, 13, Nothing, Now.AddDays(-10), 1, Line(Tea, 1, 3))
        uc.btnListOfInvoicesRpt.PerformClick()
        ' Per the assertions, type 2 lists the purchase PU-12 and no RCT- rows. Invoice 13 is ten
        ' days old, which keeps it outside the default date range used here.
        uc.LookupTransactionType.EditValue = 2
        uc.btnRefreshInvoiceList.PerformClick()
        Dim Page As String = Shown(uc.DocumentViewerInvoiceList)
        Assert.Contains("Dates Between " & Today.ToShortDateString, Page)
        Assert.Matches("PU-12 .* 4\.", Page)
        Assert.DoesNotContain("RCT-", Page)
        ' With no type chosen, both of today's invoices are listed in the printout. RCT-13 still
        ' stays out on its date.
        Clear(uc.LookupTransactionType)
        uc.btnRefreshInvoiceList.PerformClick()
        Page = Printed(uc.btnPrintInvoiceList)
        Assert.Contains("RCT-11", Page)
        Assert.Contains("PU-12", Page)
        Assert.DoesNotContain("RCT-13", Page)
    End Sub

    <Fact>
    Public Sub List_of_accounts_shows_every_account()
        Open()
        Run("INSERT INTO tblAccount (acnbr, AccountName, AccountType_id, Phone1) VALUES (7, N'Client A', '00000000-0000-0000-0000-000000000143', N'555-0101')")
        uc.btnListOfAccountsRpt.PerformClick()
        uc.btnRefreshAccountList.PerformClick()
        Dim Page As String = Shown(uc.DocumentViewerAccountList)
        Assert.Matches("47 +Client A +Sales Accounts +555-0101", Page)
        ' The account "11 Cash" is not inserted by this test, yet the printed list must contain it
        ' along with Client A.
        Assert.Matches("11 +Cash +Payment Accounts", Printed(uc.btnPrintAccountList))
    End Sub

    <Fact>
    Public Sub Z_report_of_the_work_period_picked_in_the_grid_and_its_search_by_date()
        Open()
        Dim Tea = Item("Tea", "Drinks", False, 1D), Cake = Item("Cake", "Food", False, 2D)
        Dim Old = WorkPeriod(Today.AddDays(-5), Today.AddDays(-5).AddHours(9)), wp = WorkPeriod(Today.AddHours(1), Today.AddHours(2))
        Invoice(Sales, 1, wp, Now, 1, Line(Tea, 2, 3))
        Invoice(Sales, 2, wp, Now, 2, Line(Cake, 1, 5), Line(Tea, 1, 3))
        Invoice(Sales, 3, Old, Now.AddDays(-5), 1, Line(Tea, 9, 3))
        uc.btnZReport.PerformClick()
        ' Both work periods are listed at first. The date search narrows the list to Old, and
        ' clearing the search brings both back.
        Assert.Equal(2, uc.grdViewWorkPeriodZrpt.RowCount)
        uc.dteSearchZrpt.EditValue = Today.AddDays(-5)
        Assert.Equal(1, uc.grdViewWorkPeriodZrpt.RowCount)
        Clear(uc.dteSearchZrpt)
        Assert.Equal(2, uc.grdViewWorkPeriodZrpt.RowCount)
        ' The grid click is raised on the inner DataGridView, and the report shows the focused
        ' row. The page then shows today's invoices, so row 0 here is wp.
        uc.grdViewWorkPeriodZrpt.FocusedRowHandle = 0
        Raise(Controls(Of DataGridView)(uc.grdWorkPeriodZrpt).First, "OnClick")
        Dim Page As String = Shown(uc.DocumentViewerZrpt)
        Assert.StartsWith("My Company", Page)
        ' Invoices 1 and 2 both belong to wp: Tea 2 + 1 = 3 for 6 + 3 = 9, and Cake 1 for 5. Old's
        ' Tea 9 × 3 stays out.
        Assert.Matches("Drinks +Tea - pcs +3 +9\s+Food +Cake - pcs +1 +5\s", Page)
        ' Per the assertions, invoice 1 (status 1) counts under Cash for 6 and invoice 2 (status
        ' 2) under Visa for 5 + 3 = 8. The daily total is 2 invoices for 14.
        Assert.Matches("Payments\s+Payment +Count +Amount\s+Cash +1 +6\s+Visa +1 +8\s", Page)
        Assert.Matches("Daily Totals\s+Day +Count +Total\s+" & Today.ToString("yyyyMMdd") & " +2 +14\s", Page)
        Assert.Matches("Z#: 2\s+User: admin\s+Station: POS 1", Page)
        Assert.Contains("Visa         1         8", Printed(uc.btnPrintZrpt))
    End Sub

    <Fact>
    Public Sub Cost_report_filters_by_category_and_service()
        Open()
        Item("Tea", "Drinks", False, 1.25D)
        Item("Delivery", "Drinks", True, 4D)
        Item("Cake", "Food", False, 2D)
        uc.btnCostRpt.PerformClick()
        ' Choosing Drinks with service option "3" leaves only the non-service Tea at cost 1.25.
        ' Option "2" with no category later leaves only the service Delivery.
        uc.LookUpCategory.EditValue = CategoryId("Drinks")
        uc.rgIsServiceCostRpt.EditValue = "3"
        uc.btnRefreshCostReport.PerformClick()
        Dim Page As String = Shown(uc.DocumentViewerCostReport)
        Assert.Matches("Tea - pcs +Drinks +1\.25", Page)
        Assert.DoesNotContain("Delivery", Page)
        Assert.DoesNotContain("Cake", Page)
        Clear(uc.LookUpCategory)
        uc.rgIsServiceCostRpt.EditValue = "2"
        uc.btnRefreshCostReport.PerformClick()
        Page = Printed(uc.btnPrintCostReport)
        Assert.Matches("Delivery - pcs +Drinks +4", Page)
        Assert.DoesNotContain("Tea", Page)
    End Sub

    <Fact>
    Public Sub Item_statistics_filters_by_items_categories_types_stations_and_users()
        Open()
        Dim Tea = Item("Tea", "Drinks", False, 1D), Cake = Item("Cake", "Food", False, 2D), Delivery = Item("Delivery", "Food", True, 4D)
        Invoice(Sales, 1, Nothing, Now, 1, Line(Tea, 2, 3), Line(Cake, 1, 5), Line(Delivery, 1, 4))
        Invoice(Purchases, 2, Nothing, Now, 1, Line(Tea, 10, 1), Line(Cake, 3, 2))
        Invoice(Sales, 3, Nothing, Now.AddDays(-9), 1, Line(Tea, 40, 3))
        ' clerk creates no invoices, because Invoice always stores CreateBy admin. Filtering by
        ' clerk must therefore empty the report.
        Run("INSERT INTO tblUsers (UserName) VALUES (N'clerk')")
        uc.btnItemStatistics.PerformClick()
        uc.btnRefreshItemStatistics.PerformClick()
        Dim Page As String = Shown(uc.DocumentViewerItemStatistics)
        ' With no filters, today's purchases come first (Tea 10 × 1 = 10, Cake 3 × 2 = 6), then
        ' the sales. The nine-day-old sale of 40 Tea is outside the default dates.
        Assert.Matches("Tea - pcs +Drinks +Purchases +10 +10\s+Cake - pcs +Food +Purchases +3 +6\s+Tea - pcs +Drinks +Sales +2 +6\s+Cake - pcs +Food +Sales +1 +5\s+Delivery - pcs +Food +Sales +1 +4\s", Page)
        ' The item filter takes a comma-separated list of StockDetail_id values. Delivery is not
        ' in it, so Delivery drops out.
        uc.cboItemsItemStatistics.EditValue = Tea.ToString & ", " & Cake.ToString
        uc.cboTransTypeItemStatistics.EditValue = "1"
        uc.cboPOSstationItemStatistics.EditValue = "1"
        uc.cboUsersItemStatistics.EditValue = "admin"
        uc.btnRefreshItemStatistics.PerformClick()
        ' The trailing \s*$ anchors the match so no other row may follow. Type "1", station 1 and
        ' user admin leave only the two sales lines of Tea and Cake.
        Assert.Matches("Item Statistics\s+Item +Category +Type +Qty +Amount\s+Tea - pcs +Drinks +Sales +2 +6\s+Cake - pcs +Food +Sales +1 +5\s*$", Shown(uc.DocumentViewerItemStatistics))
        uc.cboCategoryItemStatistics.EditValue = CategoryId("Drinks").ToString
        uc.rgIsServiceItemStatistics.EditValue = "3"
        uc.btnRefreshItemStatistics.PerformClick()
        Assert.Matches("Amount\s+Tea - pcs +Drinks +Sales +2 +6\s*$", Printed(uc.btnPrintItemStatistics))
        uc.cboUsersItemStatistics.EditValue = "clerk"
        uc.btnRefreshItemStatistics.PerformClick()
        Assert.DoesNotContain("Tea", Shown(uc.DocumentViewerItemStatistics))
    End Sub

    ''' <summary>
    ''' Answers the designer that GeneralHelp.OpenDesigner shows (the label gets Text, Save and close)
    ''' and then its save dialog (the layout file File).
    ''' </summary>
    Private Shared Sub DesignAndSave(ByVal Label As String, ByVal Text As String, ByVal File As String)
        ' The designer is modal and blocks the click that opens it, so a 50 ms UI-thread timer
        ' answers it instead. The timer must be started before that click. On the designer it
        ' edits the label and closes, then it types the file into the Save As dialog and stops.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 ' The last visible modal form is the one currently blocking,
                                 ' either the designer or, after Save and close, its save dialog.
                                 Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Visible AndAlso x.Modal)
                                 If TypeOf f Is DevExpress.XtraReports.UserDesigner.XRDesignFormEx Then
                                     Controls(Of DataGridView)(f).Single.Rows.Cast(Of DataGridViewRow).Single(Function(r) r.Cells(0).Value = Label).Cells(1).Value = Text
                                     Controls(Of Button)(f).Single(Function(b) b.Text = "Save and close").PerformClick()
                                 ElseIf f IsNot Nothing AndAlso f.Text = "Save As" Then
                                     tmr.Stop()
                                     ' The file name goes into the first empty combo box of the
                                     ' save dialog.
                                     Controls(Of ComboBox)(f).First(Function(c) c.Text = "").Text = File
                                     Controls(Of Button)(f).Single(Function(b) b.Text = "Save").PerformClick()
                                 End If
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>
    ''' Runs Action, closing the program's message whenever it shows (Mono raises Shown only the
    ''' first time a form shows, so TestDb closes only the first message of a run).
    ''' </summary>
    Private Shared Sub MessagesClosed(ByVal Action As Action)
        Dim tmr As New Timer With {.Interval = 50}
        ' The timer keeps closing Helper.MsgBox for as long as Action runs, and it is disposed in
        ' Finally so it stops even if Action throws.
        AddHandler tmr.Tick, Sub() If Helper.MsgBox.Visible Then Helper.MsgBox.Close()
        tmr.Start()
        Try
            Action()
        Finally
            tmr.Dispose()
        End Try
    End Sub

    Private Sub NextVisit()
        ' The screen is left and entered again, and uc is read anew from docReports, so the steps
        ' that follow act on whatever control the document now holds.
        WinView.Controller.Back()
        WinView.Controller.Activate(Main.btnReports)
        uc = CType(Main.docReports.Control, UCReports)
    End Sub

    <Fact>
    Public Sub Designer_layout_is_used_the_next_time_and_restore_goes_back_to_the_built_in_one()
        Open()
        ' A new GUID in the file name keeps each run from reusing a layout file saved by an
        ' earlier run.
        Dim File As String = IO.Path.Combine(IO.Path.GetTempPath(), "ItemStatistics" & Guid.NewGuid.ToString("N") & ".repx")
        uc.btnItemStatistics.PerformClick()
        DesignAndSave("XrTitle", "Weekly Statistics", File)
        ' Item 0 of the designer button's menu opens the designer that DesignAndSave answers. The
        ' saved path must then be stored under "Custom Reports".
        MessagesClosed(Sub() uc.btnDesingerItemStatistics.ContextMenuStrip.Items(0).PerformClick())
        Assert.Equal(File, GetSetting("SparkPOS", "Custom Reports", "ItemStatistics", ""))
        NextVisit()
        uc.btnItemStatistics.PerformClick()
        uc.btnRefreshItemStatistics.PerformClick()
        ' On the next visit the saved layout is used, so the page starts with the edited title.
        ' After item 1 (restore) empties the setting, the built-in "Item Statistics" title
        ' returns.
        Assert.StartsWith("Weekly Statistics", Shown(uc.DocumentViewerItemStatistics))
        MessagesClosed(Sub() uc.btnDesingerItemStatistics.ContextMenuStrip.Items(1).PerformClick())
        Assert.Equal("", GetSetting("SparkPOS", "Custom Reports", "ItemStatistics", ""))
        NextVisit()
        uc.btnItemStatistics.PerformClick()
        uc.btnRefreshItemStatistics.PerformClick()
        Assert.StartsWith("Item Statistics", Shown(uc.DocumentViewerItemStatistics))
    End Sub

    <Fact>
    Public Sub Tabs_close_by_their_buttons_and_the_side_panel_hides_and_shows()
        Open()
        uc.btnItemSalesRpt.PerformClick()
        uc.ActiveControl = uc.dteItemSalesFrom
        ' With the From date empty and no work period chosen, Refresh shows only this message,
        ' including its trailing space.
        uc.dteItemSalesFrom.EditValue = Nothing
        uc.btnRefreshItemSales.PerformClick()
        Assert.Equal({"Please Select Dates Or Work Period "}, TestDb.Messages)
        uc.btnCloseItemSales.PerformClick()
        Assert.Equal(0, uc.XtraTabPage.TabPages.Count)
        uc.btnItemSalesRpt.PerformClick()
        uc.btnListOfInvoicesRpt.PerformClick()
        uc.btnCloseInvoiceList.Focus()
        uc.btnCloseInvoiceList.PerformClick()
        ' Closing the Invoice List tab leaves the earlier Item Sales page selected.
        Assert.Same(uc.pgItemSalesRpt, uc.XtraTabPage.SelectedTabPage)
        uc.btnCloseItemSales.PerformClick()
        uc.btnListOfAccountsRpt.PerformClick()
        uc.btnCostRpt.PerformClick()
        Assert.Equal(2, uc.XtraTabPage.TabPages.Count)
        ' The one Button inside the tab control closes the selected page (Cost Report) and leaves
        ' only List of Accounts.
        Raise(uc.XtraTabPage.Controls.OfType(Of Button).Single, "OnClick")
        Assert.Same(uc.pgListOfAccountsRpt, uc.XtraTabPage.TabPages.Single)
        uc.btnCloseAccountList.PerformClick()
        Assert.Equal(0, uc.XtraTabPage.TabPages.Count)
        uc.btnCostRpt.PerformClick()
        Assert.Same(uc.pgCostReport, uc.XtraTabPage.SelectedTabPage)
        ' Hide and Show swap the two group controls, so exactly one of them is visible after
        ' either click.
        uc.btnHide.PerformClick()
        Assert.False(uc.GroupControl1.Visible)
        Assert.True(uc.GroupControl2.Visible)
        uc.btnShow.PerformClick()
        Assert.True(uc.GroupControl1.Visible)
        Assert.False(uc.GroupControl2.Visible)
    End Sub

End Class
