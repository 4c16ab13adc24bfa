Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports SparkPOSUI

''' <summary>
''' The work period screen (UCWorkPeriod) as the main window opens it: start and end a period with
''' the Z report, post the end of day to the journal, and reduce data through frmReduction.
''' </summary>
Public Class WorkPeriodTests

    ''' <summary>
    ''' The sales invoice type every invoice here is given; the VisaAccount update and the "RCT-"
    ''' voucher references below belong to it.
    ''' </summary>
    Private Const RCT As String = "00000000-0000-0000-0000-000000000161"

    ''' <summary>
    ''' The parameter array is empty, so Sql must be complete text with any values already written
    ''' into it.
    ''' </summary>
    Private Shared Function Rows(ByVal Sql As String) As DataRowCollection
        Return Spark.Core.DL.Settings.LoadDatatable(Sql, New SqlParameter() {}).Rows
    End Function

    ''' <summary>
    ''' A Nothing EndDate is stored as DBNull, which these tests treat as an open period; the id is
    ''' returned as text because Helper.WorkPeriod_Id is a string.
    ''' </summary>
    Private Shared Function AddPeriod(ByVal User_Id As Guid, ByVal StartDate As Date, ByVal EndDate As Date?) As String
        Dim id As Guid = Guid.NewGuid
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblWorkPeriods (WorkPeriod_Id, User_Id, POSStation, StartDate, EndDate) VALUES (@id, @User, 1, @Start, @End)",
                                          New SqlParameter("@id", id), New SqlParameter("@User", User_Id), New SqlParameter("@Start", StartDate),
                                          New SqlParameter("@End", If(EndDate, CObj(DBNull.Value))))
        Return id.ToString
    End Function

    ''' <summary>
    ''' A sales invoice (RCT, station 1) of a work period with one line of lineTotal and VAT of the product Stock_id.
    ''' </summary>
    Private Shared Function AddInvoice(ByVal WorkPeriod_Id As String, ByVal Status As Helper.InvStatus, ByVal GTotal As Decimal, ByVal Vat As Decimal,
                                       Optional ByVal SysRef As Integer = 1, Optional ByVal CreateDate As Date = Nothing, Optional ByVal Stock_id As String = Nothing) As Guid
        ' Both INSERTs run in one batch and share @id. The line total is GTotal - Vat, so 115 with
        ' VAT 15 gives a line of 100. A Nothing CreateDate becomes Now, a Nothing Stock_id becomes
        ' NULL, and IsPosted starts at 0.
        Dim id As Guid = Guid.NewGuid
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblInvoice (Inv_id, Invoicetype_id, POSStation, inv_sysref, inv_status, inv_gtotal, inv_vat, IsPosted, WorkPeriod_Id, CreateBy, CreateDate, ComputerName) " &
                                          "VALUES (@id, @Type, 1, @SysRef, @Status, @GTotal, @Vat, 0, @WP, N'admin', @Date, N'TILL1'); " &
                                          "INSERT INTO tblInvoiceDetail (Inv_id, Stock_id, qty, lineTotal, VAT) VALUES (@id, @Stock, 1, @Line, @Vat)",
                                          New SqlParameter("@id", id), New SqlParameter("@Type", New Guid(RCT)), New SqlParameter("@SysRef", SysRef),
                                          New SqlParameter("@Status", CInt(Status)), New SqlParameter("@GTotal", GTotal), New SqlParameter("@Vat", Vat),
                                          New SqlParameter("@WP", New Guid(WorkPeriod_Id)), New SqlParameter("@Date", If(CreateDate = Nothing, Now, CreateDate)),
                                          New SqlParameter("@Stock", If(Stock_id, CObj(DBNull.Value))), New SqlParameter("@Line", GTotal - Vat))
        Return id
    End Function

    ''' <summary>
    ''' Shows the main window and activates the Work Period tile, as a click on it does.
    ''' </summary>
    Private Shared Function OpenScreen(ByVal Main As MainApp) As UCWorkPeriod
        ' Messages is cleared after activation, so anything shown while the screen loads is not
        ' counted by the tests.
        Main.Show()
        WinView.Controller.Activate(Main.btnWorkPeriod)
        TestDb.Messages.Clear()
        Return CType(WinView.ActiveDocument.Control, UCWorkPeriod)
    End Function

    <Fact>
    Public Sub Load_lists_the_users_periods_and_shows_how_long_the_open_one_has_run()
        TestDb.SignedIn()
        ' A start 26.5 hours back shows as 1 day, 2 hours and 30 minutes, the label text checked
        ' below, spelled as the screen writes it.
        Dim Start As Date = Now.AddHours(-26.5)
        ' The user's closed period and open period are listed, but another user's open period is
        ' not, so the grid has two rows, both "admin".
        AddPeriod(Helper.User.User_id, Now.AddDays(-3), Now.AddDays(-2))
        AddPeriod(Guid.NewGuid, Now.AddDays(-1), Nothing)
        ' Making this period current is what disables Start and enables End.
        Helper.WorkPeriod_Id = AddPeriod(Helper.User.User_id, Start, Nothing)
        Using Main As New MainApp
            Dim uc As UCWorkPeriod = OpenScreen(Main)
            Assert.Equal(2, uc.grdViewWorkPeriod.RowCount)
            Assert.Equal("admin", uc.grdViewWorkPeriod.GetRowCellDisplayText(0, uc.colUserName))
            Assert.Equal(Start.ToShortDateString, uc.lblDate.Text)
            Assert.Equal("1 Days 2 Hours 30 Minuts", uc.lblTotalWork.Text)
            Assert.Equal("", uc.lblWarning.Text)
            Assert.False(uc.btnStartWorkPeriod.Enabled)
            Assert.True(uc.btnEndWorkPeriod.Enabled)
            Assert.True(uc.btnReduceData.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Start_Work_Period_opens_one_and_enables_the_till()
        TestDb.SignedIn()
        Using Main As New MainApp
            Dim uc As UCWorkPeriod = OpenScreen(Main)
            Assert.True(uc.btnStartWorkPeriod.Enabled)
            ' The click inserts the only row in tblWorkPeriods and sets Helper.WorkPeriod_Id from
            ' it; the id comparison ignores case because the two texts may differ in letter case.
            uc.btnStartWorkPeriod.PerformClick()
            Assert.Equal({"Work Period Started"}, TestDb.Messages)
            Dim dr As DataRow = Rows("SELECT * FROM tblWorkPeriods").Cast(Of DataRow).Single
            Assert.Equal(Helper.WorkPeriod_Id, dr("WorkPeriod_Id").ToString, ignoreCase:=True)
            Assert.Equal(Helper.User.User_id, dr("User_Id"))
            Assert.Equal(1, dr("POSStation"))
            Assert.True(IsDBNull(dr("EndDate")))
            Assert.True(Helper.EnablePOS)
            Assert.Equal(1, uc.grdViewWorkPeriod.RowCount)
            Assert.False(uc.btnStartWorkPeriod.Enabled)
            Assert.True(uc.btnEndWorkPeriod.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub End_Work_Period_closes_it_and_prints_the_Z_report()
        TestDb.SignedIn()
        Helper.WorkPeriod_Id = AddPeriod(Helper.User.User_id, Now.AddHours(-2), Nothing)
        ' The period was inserted directly rather than started, so EnablePOS is set by hand to
        ' match the signed-in state after a start.
        Helper.EnablePOS = True
        ' The two invoices total 115 + 230 = 345, the figure the Z report must print; the second
        ' needs sysref 2 to differ from the first.
        AddInvoice(Helper.WorkPeriod_Id, Helper.InvStatus.Cash, 115, 15)
        AddInvoice(Helper.WorkPeriod_Id, Helper.InvStatus.Visa, 230, 30, 2)
        ' Printing goes to a temp folder that is emptied first, so the single file read at the end
        ' is this test's Z report.
        ReportPrintTool.PrintFolder = IO.Path.Combine(IO.Path.GetTempPath(), "SparkWorkPeriodTests")
        If IO.Directory.Exists(ReportPrintTool.PrintFolder) Then IO.Directory.Delete(ReportPrintTool.PrintFolder, True)
        Using Main As New MainApp
            Dim uc As UCWorkPeriod = OpenScreen(Main)
            uc.btnEndWorkPeriod.PerformClick()
            Dim dr As DataRow = Rows("SELECT * FROM tblWorkPeriods").Cast(Of DataRow).Single
            Assert.False(IsDBNull(dr("EndDate")))
            ' InvoiceCount is written on close and equals the two invoices of the period.
            Assert.Equal(2, dr("InvoiceCount"))
            Assert.Equal("", Helper.WorkPeriod_Id)
            Assert.False(Helper.EnablePOS)
            Assert.True(uc.btnStartWorkPeriod.Enabled)
            Assert.False(uc.btnEndWorkPeriod.Enabled)
        End Using
        ' The file is read after the window is disposed, once printing has finished.
        Dim Printed As String = IO.File.ReadAllText(IO.Directory.GetFiles(ReportPrintTool.PrintFolder).Single)
        Assert.Contains("My Company", Printed)
        Assert.Contains("345", Printed)
    End Sub

    ''' <summary>
    ''' Rows of tblJVDetail of the voucher whose ManualRef is given, as "DC account amount".
    ''' </summary>
    Private Shared Function Lines(ByVal ManualRef As String) As String()
        ' Substring(33) keeps the last three characters of the 36-character account GUID text, so
        ' an id ending in 151 shows as "151". Ordering by DC then Amount gives a fixed order, with
        ' credits before debits.
        Return Rows("SELECT d.DC, d.Account_id, d.Amount FROM tblJVDetail d INNER JOIN tblJV j ON j.Jv_id = d.Jv_id WHERE j.ManualRef = N'" & ManualRef & "' ORDER BY d.DC, d.Amount").Cast(Of DataRow) _
            .Select(Function(r) r("DC").ToString & " " & r("Account_id").ToString.Substring(33) & " " & CDec(r("Amount")).ToString("0.00")).ToArray
    End Function

    <Fact>
    Public Sub Posting_End_of_Day_writes_one_voucher_per_closed_period_and_marks_its_invoices_posted()
        TestDb.SignedIn()
        ' First and Second are closed (EndDate set), while Open has no EndDate and belongs to
        ' another user; only the two closed ones get vouchers, hence "(2)" in the message.
        Dim First As String = AddPeriod(Helper.User.User_id, Now, Now)
        Dim Second As String = AddPeriod(Helper.User.User_id, Now, Now)
        Dim Open As String = AddPeriod(Guid.NewGuid, Now, Nothing)
        AddInvoice(First, Helper.InvStatus.Cash, 115, 15)
        AddInvoice(First, Helper.InvStatus.Visa, 230, 30, 2)
        AddInvoice(Second, Helper.InvStatus.Cash, 50, 0, 3)
        AddInvoice(Open, Helper.InvStatus.Cash, 20, 0, 4)
        ' WorkPeriodNumber is read back after the inserts because the database assigns it; each
        ' voucher's ManualRef is "RCT-" plus that number.
        Dim Numbers = Rows("SELECT WorkPeriodNumber FROM tblWorkPeriods ORDER BY WorkPeriodNumber").Cast(Of DataRow).Select(Function(r) r(0).ToString).ToArray
        Using Main As New MainApp
            Dim uc As UCWorkPeriod = OpenScreen(Main)
            uc.btnPostingED.PerformClick()
        End Using
        Assert.Equal({"(2) End of Day Posted has been Posted"}, TestDb.Messages)
        Dim JVs = Rows("SELECT j.ManualRef, j.SysRef, t.JvName, j.AutoGenerated FROM tblJV j INNER JOIN tblJvType t ON t.JvType_id = j.JvType_id ORDER BY j.SysRef").Cast(Of DataRow).ToList
        Assert.Equal({"RCT-" & Numbers(0), "RCT-" & Numbers(1)}, JVs.Select(Function(r) r("ManualRef").ToString))
        Assert.Equal({"1 ED True", "2 ED True"}, JVs.Select(Function(r) r("SysRef").ToString & " " & r("JvName").ToString & " " & r("AutoGenerated").ToString))
        ' Sales 154 and VAT 153 credited, cash 151 and visa 152 debited.
        Assert.Equal({"C 153 45.00", "C 154 300.00", "D 151 115.00", "D 152 230.00"}, Lines("RCT-" & Numbers(0)))
        ' The second period had only a 50 cash sale with no VAT, so it gets one credit to sales
        ' and one debit to cash.
        Assert.Equal({"C 154 50.00", "D 151 50.00"}, Lines("RCT-" & Numbers(1)))
        ' By descending sysref: invoice 4 of the open period stays unposted, and 3, 2 and 1 of the
        ' closed periods are marked posted.
        Assert.Equal({"False", "True", "True", "True"}, Rows("SELECT IsPosted FROM tblInvoice ORDER BY inv_sysref DESC").Cast(Of DataRow).Select(Function(r) r(0).ToString))
    End Sub

    <Fact>
    Public Sub Rules_no_start_while_one_is_open_hold_invoices_block_and_posting_needs_an_admin_and_every_account()
        TestDb.SignedIn()
        ' A second start while a period is open returns the same id instead of opening another.
        Helper.WorkPeriod_Id = Data.StartWorkPeriod()
        Assert.Equal(Helper.WorkPeriod_Id, Data.StartWorkPeriod())
        ' A Hold invoice in the open period shows the warning and disables both Start and End.
        AddInvoice(Helper.WorkPeriod_Id, Helper.InvStatus.Hold, 10, 0)
        Using Main As New MainApp
            Dim uc As UCWorkPeriod = OpenScreen(Main)
            Assert.StartsWith("There are 1 Hold Invoice(s).", uc.lblWarning.Text)
            Assert.False(uc.btnStartWorkPeriod.Enabled)
            Assert.False(uc.btnEndWorkPeriod.Enabled)
            ' A closed period with a cash sale gives posting something to post. With VisaAccount
            ' cleared, the first click is refused even though the sale is cash; the second is
            ' refused for a non-admin. Neither writes a voucher.
            AddInvoice(AddPeriod(Helper.User.User_id, Now, Now), Helper.InvStatus.Cash, 50, 0, 2)
            Spark.Core.DL.Settings.RunCommand("UPDATE tblInvoiceType SET VisaAccount = NULL WHERE Invoicetype_id = '" & RCT & "'")
            uc.btnPostingED.PerformClick()
            Helper.User.IsSysAdmin = False
            uc.btnPostingED.PerformClick()
        End Using
        Assert.Equal({"Please Fill Visa Account at Invoice Type for Sales Invoice Transaction.", "Only Main Branch and System Admin Can Post End of Day."}, TestDb.Messages)
        Assert.Empty(Rows("SELECT * FROM tblJV"))
    End Sub

    ''' <summary>
    ''' Two sales ten days ago (a taxed product of category K1 for 100, a non-taxed service of K2 for
    ''' 40) and one today, all of station 1 in one closed period.
    ''' </summary>
    Private Shared Function AddSalesToReduce() As String
        ' The ids are written in upper case here; the reduction test selects the category with the
        ' lower-case text.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblCategory (Cat_id, Cat_name) VALUES ('A0000000-0000-0000-0000-000000000001', N'K1'); " &
                                          "INSERT INTO tblCategory (Cat_id, Cat_name) VALUES ('A0000000-0000-0000-0000-000000000002', N'K2'); " &
                                          "INSERT INTO tblStock (Stock_id, StockName, Cat_id, IsService) VALUES ('B0000000-0000-0000-0000-000000000001', N'Cola', 'A0000000-0000-0000-0000-000000000001', 0); " &
                                          "INSERT INTO tblStock (Stock_id, StockName, Cat_id, IsService) VALUES ('B0000000-0000-0000-0000-000000000002', N'Delivery', 'A0000000-0000-0000-0000-000000000002', 1)")
        Dim WorkPeriod As String = AddPeriod(Helper.User.User_id, Now.AddDays(-10), Now)
        ' The ten-day-old Cola sale is 115 with VAT 15, a line of 100, and counts as taxable. The
        ' Delivery service is 40 with no VAT. Today's 30 Cola sale falls outside a range ending
        ' five days back.
        AddInvoice(WorkPeriod, Helper.InvStatus.Cash, 115, 15, 1, Now.AddDays(-10), "B0000000-0000-0000-0000-000000000001")
        AddInvoice(WorkPeriod, Helper.InvStatus.Visa, 40, 0, 2, Now.AddDays(-10), "B0000000-0000-0000-0000-000000000002")
        AddInvoice(WorkPeriod, Helper.InvStatus.Cash, 30, 0, 3, Now, "B0000000-0000-0000-0000-000000000001")
        ' InvoiceCount starts at 3 so the recount after deletion can be seen dropping to 1.
        Spark.Core.DL.Settings.RunCommand("UPDATE tblWorkPeriods SET InvoiceCount = 3")
        Return WorkPeriod
    End Function

    <Fact>
    Public Sub Reduce_Data_totals_the_sales_then_deletes_them_renumbers_and_recounts()
        TestDb.SignedIn()
        AddSalesToReduce()
        ' A sale of station 2 in the same days, in its own period, is left alone.
        Dim Other As Guid = AddInvoice(AddPeriod(Helper.User.User_id, Now.AddDays(-10), Now), Helper.InvStatus.Cash, 20, 0, 1, Now.AddDays(-10))
        ' Both updates share @id, moving this invoice and its period to station 2 so the station 1
        ' reduction must skip them.
        Spark.Core.DL.Settings.RunCommand("UPDATE tblWorkPeriods SET POSStation = 2 WHERE WorkPeriod_Id = (SELECT WorkPeriod_Id FROM tblInvoice WHERE Inv_id = @id); " &
                                          "UPDATE tblInvoice SET POSStation = 2 WHERE Inv_id = @id", New SqlParameter("@id", Other))
        Dim Totals As Decimal() = Nothing, Failure As Exception = Nothing
        ' btnReduceData shows frmReduction modally and blocks the test until it closes. The timer
        ' tick runs on the dialog's message loop, fills the form, then closes it. Failures are
        ' captured because an exception in the tick would not reach the test.
        Dim Timer As New Timer With {.Interval = 50}
        AddHandler Timer.Tick, Sub()
                                   ' Stopping first makes the handler run once, even though the
                                   ' work below keeps the message loop busy.
                                   Timer.Stop()
                                   Dim frm As frmReduction = Application.OpenForms.OfType(Of frmReduction).Single
                                   Try
                                       ' From 20 to 5 days back takes in the two sales of ten days
                                       ' ago and leaves out today's.
                                       frm.dteFromDate.EditValue = Now.Date.AddDays(-20)
                                       frm.dteTillDate.EditValue = Now.Date.AddDays(-5)
                                       frm.LookupPOSStation.EditValue = 1
                                       frm.btnCalculate.PerformClick()
                                       Totals = {CDec(frm.spnTaxableSales.EditValue), CDec(frm.spnNonTaxableSales.EditValue), CDec(frm.spnTotalSales.EditValue)}
                                       ' The delete confirmation is a question, answered Yes by
                                       ' TestDb.QuestionAnswer, so the deletion goes ahead.
                                       frm.btnDeleteInvoices.PerformClick()
                                   Catch ex As Exception
                                       Failure = ex
                                   End Try
                                   frm.btnClose.PerformClick()
                               End Sub
        Using Main As New MainApp
            Dim uc As UCWorkPeriod = OpenScreen(Main)
            Timer.Start()
            uc.btnReduceData.PerformClick()
        End Using
        Assert.Null(Failure)
        ' Taxable is the Cola line of 100 (115 - 15), non-taxable is the 40 Delivery, and the
        ' total is 140.
        Assert.Equal({100D, 40D, 140D}, Totals)
        Assert.Equal({"Are you sure you want to DELETE INVOICES under this options ?", "Deleting Sales Invoices Done"}, TestDb.Messages)
        Dim Left As DataRow = Rows("SELECT * FROM tblInvoice WHERE POSStation = 1").Cast(Of DataRow).Single
        ' Today's invoice, the only station 1 sale left, is renumbered from sysref 3 to 1.
        Assert.Equal(1, Left("inv_sysref"))
        Assert.Equal(30D, CDec(Left("inv_gtotal")))
        Assert.Equal(Other, Rows("SELECT Inv_id FROM tblInvoice WHERE POSStation = 2 AND Deleted = 0").Cast(Of DataRow).Single()(0))
        ' Only the details of today's station 1 invoice and the station 2 invoice remain.
        Assert.Equal(2, Rows("SELECT COUNT(*) FROM tblInvoiceDetail")(0)(0))
        Assert.Equal(1, Rows("SELECT InvoiceCount FROM tblWorkPeriods WHERE POSStation = 1")(0)(0))
    End Sub

    <Fact>
    Public Sub Reduction_filters_narrow_the_totals_and_a_category_or_item_type_filter_or_no_station_refuses_deletion()
        TestDb.SignedIn()
        AddSalesToReduce()
        ' The form is opened on its own here, without the main window, so no timer is needed.
        Using frm As New frmReduction
            frm.Show()
            frm.dteFromDate.EditValue = Now.Date.AddDays(-20)
            TestDb.Messages.Clear()
            ' This calculate runs with no station chosen and gives the first expected message.
            frm.btnCalculate.PerformClick()
            frm.LookupPOSStation.EditValue = 1
            ' The lower-case id selects K1. With no till date set, both Cola sales count: 100 + 30
            ' = 130.
            frm.cboCategory.EditValue = "a0000000-0000-0000-0000-000000000001"
            frm.btnCalculate.PerformClick()
            Assert.Equal(130D, CDec(frm.spnTotalSales.EditValue))
            ' Deletion is refused while a category filter is set.
            frm.btnDeleteInvoices.PerformClick()
            frm.cboCategory.EditValue = ""
            ' This item-type value leaves only the Delivery service, so the totals become 0
            ' taxable and 40 non-taxable.
            frm.rgIsService.EditValue = CShort(2)
            frm.btnCalculate.PerformClick()
            Assert.Equal({0D, 40D, 40D}, {CDec(frm.spnTaxableSales.EditValue), CDec(frm.spnNonTaxableSales.EditValue), CDec(frm.spnTotalSales.EditValue)})
            frm.btnDeleteInvoices.PerformClick()
        End Using
        Assert.Equal({"Please Select a POS Station !", "This Options Is Invalid (Category | Item Type) !", "This Options Is Invalid (Category | Item Type) !"}, TestDb.Messages)
        ' Both deletions were refused, so all three station 1 invoices remain.
        Assert.Equal(3, Rows("SELECT COUNT(*) FROM tblInvoice WHERE Deleted = 0")(0)(0))
    End Sub

End Class
