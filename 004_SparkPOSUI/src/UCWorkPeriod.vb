' Lets the signed-in user start and end a work period, lists that user's work periods, and lets a
' system admin on the main installation post end-of-day journal vouchers. The open period's id
' lives in the shared Helper.WorkPeriod_Id, and EnableButtons reads it to decide which of the
' start and end buttons is enabled. Ending a period closes it in the data layer, prints a Z report
' built from the still-set id, and only then clears the id. Posting walks closed periods in a date
' range and, for each period and sales invoice type, saves one voucher from the unposted invoices
' and marks those invoices as posted.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text
Imports Spark.Common.Enumerations
Imports Spark.Core
Imports Spark.Core.BL
Imports DevExpress.XtraReports
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Spark.Common.ResourcesDictionary
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports Spark.Core.AppEnumarations

Public Class UCWorkPeriod

#Region "Declarations"
    Dim MyHelper As New GeneralHelp
    Dim MyData As New Data
    ''' <summary>
    ''' Filled by LoadDataTable with the current user's non-deleted periods, newest number first,
    ''' and read by the Load handler to find the latest period.
    ''' </summary>
    Private tblWorkPeriod As DataTable
    Private tblUsers As DataTable
    ''' <summary>
    ''' Holds whatever the "ZReport" entry under "Custom Reports" returned; an empty value means the
    ''' report keeps its designed layout.
    ''' </summary>
    Dim StrCustomReportZ As String
#End Region

#Region "Buttons Events"
    Private Sub btnStartWorkPeriod_Click(sender As Object, e As EventArgs) Handles btnStartWorkPeriod.Click
        Dim wait As WaitDialogForm = New WaitDialogForm("Starting Work Period Please Wait")
        Try
            ' The returned id becomes the shared open-period marker that EnableButtons, PrintZrpt
            ' and the Load handler all read.
            Helper.WorkPeriod_Id = MyData.StartWorkPeriod
            Helper.MsgBox.Display("Work Period Started", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            Helper.EnablePOS = True
            EnableButtons()
            ' Reloading refreshes the grid so the new period appears at the top, since rows are
            ' sorted by WorkPeriodNumber descending.
            LoadDataTable()

            wait.Close()
        Catch ex As Exception
            wait.Close()
            ' The wait dialog is closed on both paths before the exception leaves the handler, so
            ' it never stays on screen after a failure.
            Throw ex
        End Try
    End Sub

    Private Sub btnEndWorkPeriod_Click(sender As Object, e As EventArgs) Handles btnEndWorkPeriod.Click

        Dim wait As WaitDialogForm = New WaitDialogForm("Ending Work Period Please Wait")
        Try
            MyData.EndWorkPeriod()

            ' Must run before WorkPeriod_Id is cleared below, because every query behind the Z
            ' report filters on that id.
            PrintZrpt()

            'Close WorkPeriod
            Helper.EnablePOS = False
            ' An empty id is what EnableButtons and the Load handler take to mean no period is
            ' open.
            Helper.WorkPeriod_Id = ""
            EnableButtons()
            LoadDataTable()

            wait.Close()
        Catch ex As Exception
            wait.Close()
            Throw ex
        End Try
    End Sub

#End Region

#Region "Methods"

    Private Sub SetTexts()
        ' With no resource dictionary loaded, the designer texts and captions stay as they are.
        If Not IsNothing(Helper.Resource) Then
            Me.LabelControl1.Text = Helper.Resource.GetString(Resx.StartWorkPeriodToEnableSales)
            Me.btnStartWorkPeriod.Text = Helper.Resource.GetString(Resx.StartWorkPeriod)
            Me.btnEndWorkPeriod.Text = Helper.Resource.GetString(Resx.EndWorkPeriod)
            Me.colUserName.Caption = Helper.Resource.GetString(Resx.UserName)
            Me.colStartDate.Caption = Helper.Resource.GetString(Resx.StartDate)
            Me.colEndDate.Caption = Helper.Resource.GetString(Resx.EndDate)
            Me.colInvoiceCount.Caption = Helper.Resource.GetString(Resx.InvoiceCount)
        End If
    End Sub

    Private Sub UCWorkPeriod_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetTexts()
        LoadDataTable()

        ' With no rows the labels keep their designer values; otherwise row 0 is the newest period
        ' because of the descending sort.
        If tblWorkPeriod.Rows.Count > 0 Then

            ' A null EndDate on the newest period marks it as still open, so its start date, start
            ' time and elapsed time are shown.
            If IsDBNull(tblWorkPeriod.Rows(0).Item("EndDate")) Then
                Dim dtStartTime As DateTime = CDate(tblWorkPeriod.Rows(0).Item("StartDate"))
                Me.lblDate.Text = dtStartTime.ToShortDateString
                Me.lblTime.Text = dtStartTime.ToLongTimeString

                Dim curr As DateTime = DateTime.Now
                Dim ts As New TimeSpan()
                ' The start lies in the past, so ts is negative and every component below is
                ' negated to become positive.
                ts = dtStartTime.Subtract(curr) ' ts: A time interval that represents a specified time, where the specification is in units of ticks.

                ' Worked example: for a start 26.5 hours ago, TotalDays is about -1.10, whose ceiling
                ' negated gives 1. Hours are 26 Mod 24 = 2 and minutes are 1590 Mod 60 = 30, so the label
                ' reads "1 Days 2 Hours 30 Minuts".
                Me.lblTotalWork.Text = CInt(-Math.Ceiling(ts.TotalDays)) & " Days " & CInt(-Math.Ceiling(ts.TotalHours) Mod 24) & " " & _
                    "Hours " & CInt(-Math.Ceiling(ts.TotalMinutes) Mod 60) & " Minuts"
            Else
                ' The newest period is already closed, so nothing about a running period is shown.
                Me.lblDate.Text = ""
                Me.lblTime.Text = ""
                Me.lblTotalWork.Text = ""
                Me.lblWarning.Text = ""
            End If
        End If

        ' Hold invoices are counted only while a period is open; otherwise the count stays 0 and
        ' the buttons follow EnableButtons.
        Dim intHoldCount As Integer = 0
        If Helper.WorkPeriod_Id <> "" Then
            intHoldCount = Data.CheckIfExistHoldInvoices(Helper.WorkPeriod_Id.ToString)
        End If
        ' Any hold invoice disables both buttons, overriding the state EnableButtons set during
        ' LoadDataTable above.
        If intHoldCount > 0 Then
            Me.lblWarning.Text = "There are " & intHoldCount & " Hold Invoice(s). " & vbNewLine _
                              & "Can't end Work Period while exist Hold Invoice(s)"
            Me.btnStartWorkPeriod.Enabled = False
            Me.btnEndWorkPeriod.Enabled = False
        Else
            Me.lblWarning.Text = ""
            EnableButtons()
        End If
        ' Both ends of the posting range default to today, so a plain click posts only periods
        ' that started today.
        Me.dteFromDate.DateTime = Now.Date
        Me.dteTillDate.DateTime = Now.Date
        ' The reduce-data button is hidden unless both conditions hold; nothing here hides it
        ' again once shown.
        If Helper.User.IsSysAdmin AndAlso My.Settings.IsMain Then
            Me.btnReduceData.Visible = True
        End If
    End Sub

    Private Sub LoadDataTable()
        ' Only periods owned by the signed-in user are loaded, so the grid and the Load checks
        ' never see other users' periods.
        tblWorkPeriod = Fuctions.GetAllWithoutDeleted("tblWorkPeriods", "User_Id='" & Helper.User.User_id.ToString & "'", "WorkPeriodNumber Desc")
        grdWorkPeriod.DataSource = tblWorkPeriod
        ' The users combo shows UserName but yields User_id as its selected value.
        tblUsers = Fuctions.GetAll("tblUsers", "", "UserName")
        Me.cboUsers.DataSource = tblUsers
        Me.cboUsers.DisplayMember = "UserName"
        Me.cboUsers.ValueMember = "User_id"
        ' Re-applies the button state after every reload, so callers that reload do not need to
        ' set the buttons themselves.
        EnableButtons()

    End Sub

    Private Sub EnableButtons()
        ' Exactly one of the two buttons is enabled at a time: end while an id is set, start while
        ' it is empty.
        If Helper.WorkPeriod_Id <> "" Then
            Me.btnStartWorkPeriod.Enabled = False
            Me.btnEndWorkPeriod.Enabled = True
        Else
            Me.btnStartWorkPeriod.Enabled = True
            Me.btnEndWorkPeriod.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Collects the four result sets for the Z report, all keyed by the current WorkPeriod_Id, and
    ''' passes them to PrintClosingRpt.
    ''' </summary>
    Private Sub PrintZrpt()
        Dim dtItemByCat As New DataTable
        Dim dtPayment As New DataTable
        Dim dtDailyTotals As New DataTable
        Dim dtWPInfo As New DataTable

        dtItemByCat = MyData.GetItemByCategory(Helper.WorkPeriod_Id.ToString, "")
        dtPayment = MyData.GetPaymentInfo(Helper.WorkPeriod_Id.ToString)
        dtDailyTotals = MyData.GetDailyTotals(Helper.WorkPeriod_Id.ToString)
        dtWPInfo = Fuctions.GetAllWithoutDeleted("vwWorkPeriod", " WorkPeriod_Id = '" + Helper.WorkPeriod_Id.ToString + "' ", "")

        PrintClosingRpt(dtItemByCat, dtPayment, dtDailyTotals, dtWPInfo)
    End Sub

    ''' <summary>
    ''' Binds the item-by-category table to the main report and the payment, daily-total and
    ''' period-info tables to its three subreports, then prints.
    ''' </summary>
    Private Sub PrintClosingRpt(ByVal ItemByCat As DataTable, ByVal PaymentInfo As DataTable, ByVal DailyTotals As DataTable, ByVal WPInfo As DataTable)
        Dim MainRpt As New rptZReport
        Dim subrptPayment As New SubrptZReport_Payment
        Dim subrptDailyTotals As New SubrptZReport_DailyTotals
        Dim subrptFooter As New SubrptZReport_Footer
        Dim printTool As New ReportPrintTool(MainRpt)

        subrptPayment.DataSource = PaymentInfo
        subrptDailyTotals.DataSource = DailyTotals
        subrptFooter.DataSource = WPInfo

        With MainRpt
            ' GetSetting reads the stored value for this application, section and key and returns
            ' the given default "" when none is stored.
            StrCustomReportZ = GetSetting("SparkPOS", "Custom Reports", "ZReport", "")
            ' The custom layout is loaded before data sources and subreports are assigned, so
            ' those assignments apply to the loaded layout.
            If StrCustomReportZ <> "" Then .LoadLayout(StrCustomReportZ)
            ' With this permission the header, detail and footer bands are hidden; the data is
            ' still bound to the report.
            If Helper.Permission.RemoveTotalsZrpt Then
                .PageHeader.Visible = False
                .Detail.Visible = False
                .ReportFooter.Visible = False
            End If
            .DataSource = ItemByCat
            .XrSubreport1.ReportSource = subrptPayment
            .XrSubreport2.ReportSource = subrptDailyTotals
            .XrSubreport3.ReportSource = subrptFooter

            ' Built from the first settings row, so dtSetting must hold at least one row or this
            ' throws.
            .XrTitle.Text = Helper.dtSetting.Rows(0)("CompanyName").ToString & vbNewLine & _
                            Helper.dtSetting.Rows(0)("Address").ToString & vbNewLine & _
                            "Phone: " & Helper.dtSetting.Rows(0)("Phone").ToString & vbNewLine & _
                            "Mobile: " & Helper.dtSetting.Rows(0)("Mobile").ToString & vbNewLine & _
                            "RegNumber: " & Helper.dtSetting.Rows(0)("VATRegNum").ToString

            ' Pages are generated here from the bound data; Print then sends them to the default
            ' printer without showing a dialog.
            .CreateDocument()
        End With
        printTool.Print()

    End Sub

    Private Sub BtnPostingED_Click(sender As Object, e As EventArgs) Handles btnPostingED.Click
        ' Or evaluates both conditions; failing either one shows the message and stops before any
        ' posting.
        If Not My.Settings.IsMain Or Not Helper.User.IsSysAdmin Then
            Helper.MsgBox.Display("Only Main Branch and System Admin Can Post End of Day.", frmMsg.ImagesType.Forbidden)
            Helper.MsgBox.ShowDialog()
            Exit Sub
        Else
            PostingED()
        End If

    End Sub

    Private Sub PostingED()
        Dim jv As New vwJV
        Dim jvd As New List(Of JVDetail)
        Dim vwInvoices As New List(Of vwInvoiceParent)
        Dim vwInvoices2 As New List(Of vwInvoiceParent)
        Dim WorkPeriods As New List(Of WorkPeriod)
        Dim InvTypeList As New List(Of InvoiceType)
        Dim criteria As String = ""
        Dim Count As Integer = 0
        Dim JvTypeED As New JvType
        JvTypeED = ListRespond.JvType("ED")

        ' Style 112 turns StartDate into yyyymmdd text, compared with SQLdate's output as strings;
        ' BETWEEN includes both end days, so periods are chosen by start date only.
        criteria = " (Convert(VARCHAR(8), StartDate, 112) between '" & MyHelper.SQLdate(Me.dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(Me.dteTillDate.DateTime) & "') "

        ' Only periods with both dates set, that is closed periods, are posted.
        WorkPeriods = ListRespond.WorkPeriodList(" StartDate IS NOT NULL And EndDate IS NOT NULL AND " & criteria)

        InvTypeList = ListRespond.InvoiceType(" TransactionType = 1")

        ' If any sales invoice type fails the account check, IsValid has already shown why and
        ' nothing is posted.
        If IsValid(InvTypeList) Then
            Dim Wait As WaitDialogForm = New WaitDialogForm("Posting Data Please Wait")
            Try

                For Each wp As WorkPeriod In WorkPeriods
                    For Each itp As InvoiceType In InvTypeList

                        ' Unposted invoices with status 1 are summed as cash, and those with
                        ' status 2 below are summed as card (Visa).
                        vwInvoices = ListRespond.vwInvoiceParent(" WorkPeriod_Id ='" & wp.WorkPeriod_Id.ToString & "' " _
                                                                   & "AND Invoicetype_id = '" & itp.Invoicetype_id.ToString & "' AND inv_status = 1 AND IsPosted = 0")

                        vwInvoices2 = ListRespond.vwInvoiceParent(" WorkPeriod_Id ='" & wp.WorkPeriod_Id.ToString & "' " _
                                                                   & "AND Invoicetype_id = '" & itp.Invoicetype_id.ToString & "' AND inv_status = 2 AND IsPosted = 0")

                        ' Example: cash invoices of 115 (VAT 15) and Visa invoices of 230 (VAT 30)
                        ' give TotalCash 115, TotalVisa 230, TotalVat 45 and InvSales 300; credits
                        ' 300 + 45 equal debits 115 + 230.
                        Dim TotalCash As Decimal = vwInvoices.Select(Function(c) c.inv_gtotal).Sum
                        Dim TotalVisa As Decimal = vwInvoices2.Select(Function(c) c.inv_gtotal).Sum
                        Dim TotalVat As Decimal = vwInvoices.Select(Function(c) c.inv_vat).Sum + vwInvoices2.Select(Function(c) c.inv_vat).Sum
                        Dim TotalRCT_GTotal As Decimal = TotalCash + TotalVisa
                        Dim InvSales As Decimal = TotalRCT_GTotal - vwInvoices.Select(Function(c) c.inv_vat).Sum - vwInvoices2.Select(Function(c) c.inv_vat).Sum
                        ' With no net sales no voucher is saved, the invoices stay unposted and
                        ' Count is not increased.
                        If InvSales > 0 Then

                            jv = vwJV.NewJV
                            jvd = New List(Of JVDetail)
                            jv.AutoGenerated = True
                            jv.JvType_id = JvTypeED.JvType_id
                            jv.Description = "End of Day for Sales " & itp.InvoiceTypeCode & ", POS Station: " & wp.POSName & ", User: " & wp.UserName & ", Work Period: " & wp.WorkPeriodNumber & "."
                            ' The reference pairs the invoice type code with the period number,
                            ' giving one recognisable voucher per type and period.
                            jv.ManualRef = itp.InvoiceTypeCode & "-" & wp.WorkPeriodNumber


                            ' Each pass builds at most one line: pass 0 always credits net sales,
                            ' and passes 1 to 3 add cash, Visa and VAT lines only when their
                            ' totals are positive.
                            For i = 0 To 3
                                If i = 0 Then
                                    Dim jvdChild = New JVDetail()
                                    jvdChild.Curr_id = Helper.clsSetting.FirstBase
                                    jvdChild.Rate = Helper.clsSetting.ExchangeRate
                                    jvdChild.IsCheck = False
                                    jvdChild.IsThirdParty = False
                                    ' Every line takes the id of the voucher created above, which
                                    ' ties the details to the voucher that Save writes.
                                    jvdChild.Jv_id = jv.Jv_id
                                    jvdChild.DC = "C"
                                    jvdChild.Account_id = itp.TargetAccountCredit
                                    jvdChild.Amount = InvSales
                                    jvdChild.AmountFirstBase = InvSales
                                    ' The second-base amount is the first-base amount divided by
                                    ' the exchange rate, e.g. 300 at rate 1.5 gives 200; a zero
                                    ' rate makes this Decimal division throw.
                                    jvdChild.AmountSecondBase = InvSales / Helper.clsSetting.ExchangeRate
                                    jvd.Add(jvdChild)


                                ElseIf i = 1 Then

                                    If TotalCash > 0 Then
                                        Dim jvdChild = New JVDetail()
                                        jvdChild.Curr_id = Helper.clsSetting.FirstBase
                                        jvdChild.Rate = Helper.clsSetting.ExchangeRate
                                        jvdChild.IsCheck = False
                                        jvdChild.IsThirdParty = False
                                        jvdChild.Jv_id = jv.Jv_id
                                        jvdChild.DC = "D"
                                        jvdChild.Account_id = itp.CashAccount
                                        jvdChild.Amount = TotalCash
                                        jvdChild.AmountFirstBase = TotalCash
                                        jvdChild.AmountSecondBase = TotalCash / Helper.clsSetting.ExchangeRate
                                        jvd.Add(jvdChild)
                                    End If

                                ElseIf i = 2 Then
                                    If TotalVisa > 0 Then
                                        Dim jvdChild = New JVDetail()
                                        jvdChild.Curr_id = Helper.clsSetting.FirstBase
                                        jvdChild.Rate = Helper.clsSetting.ExchangeRate
                                        jvdChild.IsCheck = False
                                        jvdChild.IsThirdParty = False
                                        jvdChild.Jv_id = jv.Jv_id
                                        jvdChild.DC = "D"
                                        jvdChild.Account_id = itp.VisaAccount
                                        jvdChild.Amount = TotalVisa
                                        jvdChild.AmountFirstBase = TotalVisa
                                        jvdChild.AmountSecondBase = TotalVisa / Helper.clsSetting.ExchangeRate
                                        jvd.Add(jvdChild)
                                    End If

                                ElseIf i = 3 Then
                                    If TotalVat > 0 Then
                                        Dim jvdChild = New JVDetail()
                                        jvdChild.Curr_id = Helper.clsSetting.FirstBase
                                        jvdChild.Rate = Helper.clsSetting.ExchangeRate
                                        jvdChild.IsCheck = False
                                        jvdChild.IsThirdParty = False
                                        jvdChild.Jv_id = jv.Jv_id
                                        jvdChild.DC = "C"
                                        jvdChild.Account_id = itp.TaxAccount
                                        jvdChild.Amount = TotalVat
                                        jvdChild.AmountFirstBase = TotalVat
                                        jvdChild.AmountSecondBase = TotalVat / Helper.clsSetting.ExchangeRate
                                        jvd.Add(jvdChild)
                                    End If

                                End If
                            Next

                            ' SysRef comes from GetMaxJVSysref for the end-of-day voucher type and
                            ' is set before the voucher is saved.
                            Dim intMax As Integer = Data.GetMaxJVSysref(JvTypeED.JvType_id.ToString, "")
                            jv.SysRef = intMax
                            ' The voucher and its detail lines are saved together in one call.
                            jv.Save(True, jvd)

                            Dim _sql As String
                            'Update Invoice
                            _sql = "Update tblInvoice Set IsPosted = 1 Where WorkPeriod_Id = '" & wp.WorkPeriod_Id.ToString & "' 
                                                AND Invoicetype_id = '" & itp.Invoicetype_id.ToString & "' "
                            ' Marking every invoice of this period and type as posted keeps them
                            ' out of the IsPosted = 0 queries on later runs.
                            Spark.Core.DL.Settings.RunCommand(_sql)
                            ' Counts saved vouchers, not invoices, for the message below.
                            Count += 1
                        End If
                    Next
                Next
                Wait.Close()

                ' The wait dialog is closed first so that the modal message is not hidden behind
                ' it.
                Helper.MsgBox.Display("(" & Count & ") End of Day Posted has been Posted", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
            Catch ex As Exception
                Wait.Close()
                Throw ex
            End Try
        Else
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Checks the cash, Visa, target credit and tax accounts of each invoice type in that order,
    ''' showing a message for the first one that fails and returning False; an empty list returns
    ''' True.
    ''' </summary>
    Private Function IsValid(ByVal InvType As List(Of InvoiceType)) As Boolean
        For Each itp In InvType
            If Helper.IsDBNullOrEmptyString(itp.CashAccount) Or itp.CashAccount.ToString = "00000000-0000-0000-0000-000000000000" Then
                Helper.MsgBox.Display("Please Fill Cash Account at Invoice Type for Sales Invoice Transaction.", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
                Return False
            End If

            If Helper.IsDBNullOrEmptyString(itp.VisaAccount) Or itp.VisaAccount.ToString = "00000000-0000-0000-0000-000000000000" Then
                Helper.MsgBox.Display("Please Fill Visa Account at Invoice Type for Sales Invoice Transaction.", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
                Return False
            End If

            If Helper.IsDBNullOrEmptyString(itp.TargetAccountCredit) Or itp.TargetAccountCredit.ToString = "00000000-0000-0000-0000-000000000000" Then
                Helper.MsgBox.Display("Please Fill Target Credit Account at Invoice Type for Sales Invoice Transaction.", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
                Return False

            End If
            If Helper.IsDBNullOrEmptyString(itp.TaxAccount) Or itp.TaxAccount.ToString = "00000000-0000-0000-0000-000000000000" Then

                Helper.MsgBox.Display("Please Fill Tax Account at Invoice Type for Sales Invoice Transaction.", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
                Return False

            End If

        Next
        Return True

    End Function

    Private Sub BtnReduceData_Click(sender As Object, e As EventArgs) Handles btnReduceData.Click
        Dim frm As New frmReduction
        ' The reduction form opens maximized and modally, so this control waits until it is
        ' closed.
        frm.WindowState = FormWindowState.Maximized
        frm.ShowDialog()

    End Sub


#End Region

End Class
