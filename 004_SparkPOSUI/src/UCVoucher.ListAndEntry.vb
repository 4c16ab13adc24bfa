' Lists journal, payment and receipt vouchers and lets the user enter or edit them. On load it
' fetches a voucher list filtered either by today's value date (for system administrators) or by
' the current work period. It binds that list through one BindingSource shared by the grid and the
' detail editors, and fills the lookup editors. The voucher buttons call AddNew, whose AddingNew
' handler creates the vwJV held in JV; they then set its type and switch to the detail page.
' Saving builds a balanced debit/credit pair of JVDetail lines, passes them to JV.Save and reloads
' the list. ScreenMode and ScreenNameJV carry state from the button handlers into btnSave_Click.
Imports Spark.Core.BL
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

Partial Public Class UCVoucher
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Read by btnSave_Click. AddNew gets a fresh SysRef and is saved as new; Edit saves changes to
    ''' the bound voucher.
    ''' </summary>
    Enum ScreenType
        AddNew = 0
        Edit = 1
    End Enum


    ''' <summary>
    ''' The order matters. ClearFilter first sets both filter dates to today, so the administrator
    ''' query covers only today's value dates, and JVList must be filled before SetDataBinding hands
    ''' it to the binding source.
    ''' </summary>
    Private Sub UCVoucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ClearFilter()
        If Helper.User.IsSysAdmin Then
            ' SQL Server style 112 turns ValueDate into yyyymmdd text, so the between test
            ' compares strings and relies on MyHelper.SQLdate producing the same form.
            JVList = ListRespond.JVList("(Convert(VARCHAR(8), ValueDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') ")
        Else
            ' A non-administrator without a work period gets no query here, so JVList keeps
            ' whatever value it already had when it is bound.
            If Helper.WorkPeriod_Id <> "" Then
                JVList = ListRespond.JVList("WorkPeriod_Id = '" & Helper.WorkPeriod_Id.ToString() & "' ")
            End If

        End If
        SetTexts()
        ' The binding source takes the first list (today's or the work period's) in SetDataBinding.
        LoadDataTable()
        SetDataBinding()
        RepositoryItemLookUpEditAccount.DataSource = ThirdPartyList
        RepositoryItemLookUpEditJVType.DataSource = JVTypeList
        RepositoryItemLookUpEditCurr.DataSource = Helper.clsCurrency
        LookUpAccount.Properties.DataSource = AcccountLists
        LookUpThirdParty.Properties.DataSource = ThirdPartyList
        LookUpCurr.Properties.DataSource = Helper.clsCurrency
        LookupJvType.Properties.DataSource = JVTypeList


        grdJV.DataSource = bsJV
        ' Registered after binding so that every bsJV.AddNew in the voucher buttons routes through
        ' SetDefaults.
        AddHandler bsJV.AddingNew, AddressOf SetDefaults
        ScreenMode = ScreenType.Edit
        NavigationFrame1.SelectedPage = pgList
        ' Cleared last so that btnFilter_Click and chkIsCheck_CheckedChanged ignore events raised
        ' while the controls were being filled.
        blnLoading = False
    End Sub

    ''' <summary>
    ''' Creates the binding source and binds each detail editor to a property of the current list
    ''' item. It is called from load only, since adding a second binding to the same control
    ''' property would throw.
    ''' </summary>
    Private Sub SetDataBinding()
        bsJV = New BindingSource
        bsJV.DataSource = JVList
        txtSysRef.DataBindings.Add("EditValue", bsJV, "SysRef")
        txtManRef.DataBindings.Add("EditValue", bsJV, "ManualRef")
        dteValueDate.DataBindings.Add("EditValue", bsJV, "ValueDate")
        LookUpCurr.DataBindings.Add("EditValue", bsJV, "Curr_id")
        spnRate.DataBindings.Add("EditValue", bsJV, "Rate")
        spnAmount.DataBindings.Add("EditValue", bsJV, "Amount")
        chkIsCheck.DataBindings.Add("Checked", bsJV, "IsCheck")
        txtCheckNumber.DataBindings.Add("EditValue", bsJV, "CheckNumber")
        dteCheckValueDate.DataBindings.Add("EditValue", bsJV, "CheckValueDate")
        txtDescription.DataBindings.Add("EditValue", bsJV, "Description")
        LookUpAccount.DataBindings.Add("EditValue", bsJV, "Account_id")
        LookUpThirdParty.DataBindings.Add("EditValue", bsJV, "ThirdParty_id")
    End Sub
    ''' <summary>
    ''' Supplies the new vwJV to the binding source and keeps it in JV, so the caller can set
    ''' JvType_id right after AddNew returns.
    ''' </summary>
    Private Sub SetDefaults(sender As Object, e As System.ComponentModel.AddingNewEventArgs)
        JV = vwJV.NewJV
        e.NewObject = JV
    End Sub
    Private Sub btnJV_Click(sender As Object, e As EventArgs) Handles btnJV.Click
        Try
            ScreenMode = ScreenType.AddNew
            ' Saved with the receipt's sides, as btnEdit_Click edits every type but "PV".
            ScreenNameJV = Helper.ScreenJVName.Receipt
            ResetErrors()
            bsJV.AddNew()
            ' AddNew raises AddingNew synchronously, so JV here is the object SetDefaults just
            ' created.
            Me.JV.JvType_id = ListRespond.JvType("JV").JvType_id
            If Not IsNothing(Helper.Resource) Then
                lblHeader.Text = Helper.Resource.GetString(Resx.JournalVoucher)
            Else
                lblHeader.Text = "Journal Voucher"
            End If

            NavigationFrame1.SelectedPage = pgDetail
            txtManRef.SelectAll()
            txtManRef.Focus()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub btnPV_Click(sender As Object, e As EventArgs) Handles btnPV.Click
        Try
            ScreenMode = ScreenType.AddNew
            ' Payment sides in btnSave_Click: the third party is debited and the account credited.
            ScreenNameJV = Helper.ScreenJVName.Payment
            ResetErrors()
            bsJV.AddNew()
            Me.JV.JvType_id = ListRespond.JvType("PV").JvType_id
            If Not IsNothing(Helper.Resource) Then
                lblHeader.Text = Helper.Resource.GetString(Resx.PaymentVoucher)
            Else
                lblHeader.Text = "Payment"
            End If

            NavigationFrame1.SelectedPage = pgDetail
            ' Unlike the journal voucher, which starts at the manual reference, payment entry
            ' starts at the value date.
            dteValueDate.Focus()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub btnRV_Click(sender As Object, e As EventArgs) Handles btnRV.Click
        Try
            ScreenMode = ScreenType.AddNew
            ' Receipt sides in btnSave_Click: the third party is credited and the account debited.
            ScreenNameJV = Helper.ScreenJVName.Receipt
            ResetErrors()
            bsJV.AddNew()
            Me.JV.JvType_id = ListRespond.JvType("RV").JvType_id
            If Not IsNothing(Helper.Resource) Then
                lblHeader.Text = Helper.Resource.GetString(Resx.ReceiptVoucher)
            Else
                lblHeader.Text = "Receipt"
            End If

            NavigationFrame1.SelectedPage = pgDetail
            dteValueDate.Focus()

        Catch ex As Exception
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Runs only when a resource set is loaded; otherwise the designer captions stay.
    ''' </summary>
    Private Sub SetTexts()
        If Not IsNothing(Helper.Resource) Then
            btnJV.Text = Helper.Resource.GetString(Resx.JournalVoucher)
            btnPV.Text = Helper.Resource.GetString(Resx.PaymentVoucher)
            btnRV.Text = Helper.Resource.GetString(Resx.ReceiptVoucher)
            btnFilter.Text = Helper.Resource.GetString(Resx.Filter)
            btnClearFilter.Text = Helper.Resource.GetString(Resx.Clear)
            btnSave.Text = Helper.Resource.GetString(Resx.Save)
            btnCancel.Text = Helper.Resource.GetString(Resx.Cancel)
            LabelControl8.Text = Helper.Resource.GetString(Resx.Description)
            LabelControl2.Text = Helper.Resource.GetString(Resx.Accounts)
            LabelControl9.Text = Helper.Resource.GetString(Resx.ThirdParty)
            LabelControl10.Text = Helper.Resource.GetString(Resx.Amount)
        End If
    End Sub

    Private Sub LoadDataTable()
        JVTypeList = ListRespond.JvTypeList
        AcccountLists = ListRespond.vwAccountLists
        ThirdPartyList = ListRespond.ThirdPartyList
    End Sub

    ''' <summary>
    ''' Builds a SQL WHERE fragment piece by piece and joins the parts with AND. For example, SysRef
    ''' "15", a chosen type and an administrator with both dates give "sysref = 15  AND JvType_id =
    ''' '...'  AND (Convert(...) between ...)".
    ''' </summary>
    Private Sub btnFilter_Click(sender As Object, e As EventArgs) Handles btnFilter.Click
        If blnLoading Then Return
        Dim strFilter As String = ""

        If txtFilterSysref.Text <> "" Then
            If IsNumeric(txtFilterSysref.Text.Trim) Then
                ' Non-numeric SysRef text is skipped silently. A numeric string with decimals is
                ' converted to Integer by rounding, so "12.7" becomes 13.
                Dim I As Integer = txtFilterSysref.Text.Trim
                strFilter = "sysref = " & I & " "
            End If
        End If
        If Not Spark.Core.Helper.IsDBNullOrEmptyString(LookupJvType.EditValue) Then
            If strFilter <> "" Then strFilter = strFilter & " AND JvType_id = '" & LookupJvType.EditValue.ToString & "' "
            If strFilter = "" Then strFilter = " JvType_id = '" & LookupJvType.EditValue.ToString & "' "
        End If
        ' Administrators get a date range only when both dates are set. Non-administrators always
        ' get the work-period clause, and the dates are ignored.
        If Helper.User.IsSysAdmin Then

            If (Not Spark.Core.Helper.IsDBNullOrEmptyString(dteFromDate.EditValue) AndAlso Not Spark.Core.Helper.IsDBNullOrEmptyString(dteTillDate.EditValue)) Then
                'date filter
                If strFilter <> "" Then
                    strFilter = strFilter & " AND (Convert(VARCHAR(8), ValueDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
                Else
                    strFilter = " (Convert(VARCHAR(8), ValueDate, 112) between '" & MyHelper.SQLdate(dteFromDate.DateTime) & "' And '" & MyHelper.SQLdate(dteTillDate.DateTime) & "') "
                End If
            End If
        Else
            If strFilter <> "" Then
                strFilter = strFilter & " AND WorkPeriod_Id = '" & Helper.WorkPeriod_Id.ToString() & "' "
            Else
                strFilter = " WorkPeriod_Id = '" & Helper.WorkPeriod_Id.ToString() & "' "
            End If

        End If
        ' strFilter can be empty only for an administrator with no SysRef, no type and a cleared
        ' date. The else branch then loads the list unfiltered; for anyone else it just rebinds
        ' the current list.
        If strFilter <> "" Then
            JVList = ListRespond.JVList(strFilter)
            bsJV.DataSource = JVList

        Else
            If (Helper.User.IsSysAdmin) Then JVList = ListRespond.JVList("")
            bsJV.DataSource = JVList

        End If
        grdJV.Update()

    End Sub

    Private Sub btnClearFilter_Click(sender As Object, e As EventArgs) Handles btnClearFilter.Click
        ClearFilter()
    End Sub

    ''' <summary>
    ''' Resets the filter editors and sets both dates to today, the default range used on load. It
    ''' does not reload the list; the grid changes only when Filter is clicked.
    ''' </summary>
    Private Sub ClearFilter()
        txtFilterSysref.Text = ""
        LookupJvType.EditValue = Nothing
        lookupPOSStation.EditValue = Nothing
        dteFromDate.DateTime = Now.Date
        dteTillDate.DateTime = Now.Date
    End Sub

    Private Sub dteFromDate_ButtonClick_1(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles dteFromDate.ButtonClick
        ' The delete button empties the date. An empty date turns the date filter off in
        ' btnFilter_Click.
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            dteFromDate.EditValue = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Same as the from-date delete button. With either date empty, the administrator date clause
    ''' is dropped.
    ''' </summary>
    Private Sub dteTillDate_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles dteTillDate.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            dteTillDate.EditValue = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Clearing the type removes the JvType_id clause from the next filter.
    ''' </summary>
    Private Sub LookupJvType_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles LookupJvType.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            LookupJvType.EditValue = Nothing

        End If
    End Sub

    ''' <summary>
    ''' Points JV at the current bound row, so edits made in the bound editors land on the object
    ''' btnSave_Click saves. ScreenMode is left as load or RefreshData set it, which is Edit.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If Not grdViewJV.IsValidRowHandle(grdViewJV.FocusedRowHandle) Then Return
        JV = New vwJV
        JV = bsJV.Current
        If JV.AutoGenerated Then
            Helper.MsgBox.Display("Can't Edit because it's Auto Generated From POS.", frmMsg.ImagesType.Forbidden)
            Helper.MsgBox.ShowDialog()
            Return
        End If

        ' Uses the grid's display text for the type column, not the id. Only the text "PV" selects
        ' payment sides; anything else saves with receipt sides.
        Dim str As String = grdViewJV.GetFocusedRowCellDisplayText(colJvType_id)
        If str = "PV" Then
            ScreenNameJV = Helper.ScreenJVName.Payment
        Else
            ScreenNameJV = Helper.ScreenJVName.Receipt
        End If


        ResetErrors()
        If grdViewJV.IsValidRowHandle(grdViewJV.FocusedRowHandle) Then
            grdViewJV.MakeRowVisible(grdViewJV.FocusedRowHandle, True)
            grdViewJV.SelectRow(grdViewJV.FocusedRowHandle)
        End If
        NavigationFrame1.SelectedPage = pgDetail
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        If Not grdViewJV.IsValidRowHandle(grdViewJV.FocusedRowHandle) Then Return
        JV = New vwJV
        JV = bsJV.Current
        If JV.AutoGenerated Then
            Helper.MsgBox.Display("Can't delete because it's Auto Generated From POS.", frmMsg.ImagesType.Forbidden)
            Helper.MsgBox.ShowDialog()
            Return
        End If

        Helper.MsgBoxQ.Display("Are You sure you want to delete the selected JV?", frmMsgQ.ImagesType.Forbidden)
        If Helper.MsgBoxQ.ShowDialog = Windows.Forms.DialogResult.Yes Then
            Dim wait As New DevExpress.Utils.WaitDialogForm("Deleting Data ..please wait")
            Try

                ' Removes the row from tblJV by Jv_id, then drops it from the binding source.
                ' RefreshData reloads with an empty filter string, so filters applied through
                ' btnFilter_Click are discarded.
                Fuctions.Delete(JV.Jv_id.ToString(), "tblJV", "Jv_id")
                bsJV.RemoveCurrent()
                RefreshData()
                wait.Close()
                Helper.MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
            Catch ex As Exception
                wait.Close()
                Helper.MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden)
                Helper.MsgBox.ShowDialog()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' CancelEdit discards pending edits on the current item, including a row added with AddNew.
    ''' The reload then replaces the list with fresh data.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        NavigationFrame1.SelectedPage = pgList
        bsJV.CancelEdit()
        RefreshData()
    End Sub

    ''' <summary>
    ''' Resets ScreenMode to Edit, so after any save, cancel or delete the next save updates the
    ''' bound voucher unless a voucher button is pressed first.
    ''' </summary>
    Private Sub RefreshData()

        JVList = ListRespond.JVList("")
        bsJV.DataSource = JVList
        ScreenMode = ScreenType.Edit

    End Sub
    Private Sub grdViewJV_DoubleClick(sender As Object, e As EventArgs) Handles grdViewJV.DoubleClick
        If Not grdViewJV.IsValidRowHandle(grdViewJV.FocusedRowHandle) Then Return
        btnEdit.PerformClick()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Every path closes the wait dialog: invalid input, success and exception each close it.
        Dim wait As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            If IsValid() Then
                Dim JVDetaillst As New List(Of JVDetail)

                ' Builds exactly two lines with the same amount, so debit always equals credit.
                ' Index 0 is the third-party side and index 1 the account side.
                For I = 0 To 1
                    Dim objDetail As New JVDetail
                    objDetail.Amount = spnAmount.Value
                    ' The amount entered is in the chosen currency and is converted to the other
                    ' base using the rate. For example, amount 150 at rate 1.5 gives first base
                    ' 150 and second base 100 when the currency is FirstBase; otherwise it gives
                    ' first base 225 and second base 150.
                    If CType(LookUpCurr.EditValue, Guid) = Helper.clsSetting.FirstBase Then
                        objDetail.AmountFirstBase = spnAmount.EditValue
                        objDetail.AmountSecondBase = (spnAmount.EditValue / spnRate.EditValue)
                    Else
                        objDetail.AmountFirstBase = (spnAmount.EditValue * spnRate.EditValue)
                        objDetail.AmountSecondBase = spnAmount.EditValue
                    End If
                    objDetail.Curr_id = CType(LookUpCurr.EditValue, Guid)
                    objDetail.Rate = spnRate.Value
                    ' If ScreenNameJV matches neither value, the line keeps the default DC and
                    ' account of a new JVDetail.
                    If ScreenNameJV = Helper.ScreenJVName.Receipt Then
                        If I = 0 Then
                            objDetail.DC = "C"
                            objDetail.Account_id = CType(LookUpThirdParty.EditValue, Guid)
                            objDetail.IsThirdParty = True
                        Else
                            objDetail.DC = "D"
                            objDetail.Account_id = CType(LookUpAccount.EditValue, Guid)
                            objDetail.IsThirdParty = False
                        End If
                    ElseIf ScreenNameJV = Helper.ScreenJVName.Payment Then
                        If I = 0 Then
                            objDetail.DC = "D"
                            objDetail.Account_id = CType(LookUpThirdParty.EditValue, Guid)
                            objDetail.IsThirdParty = True
                        Else
                            objDetail.DC = "C"
                            objDetail.Account_id = CType(LookUpAccount.EditValue, Guid)
                            objDetail.IsThirdParty = False
                        End If
                    End If

                    objDetail.IsCheck = chkIsCheck.Checked
                    ' Check number and check date are copied only when the check box is ticked.
                    If chkIsCheck.Checked Then
                        objDetail.CheckNumber = txtCheckNumber.Text.Trim().ToString()
                        objDetail.CheckValueDate = dteCheckValueDate.EditValue
                    End If

                    JVDetaillst.Add(objDetail)
                Next
                If ScreenMode = ScreenType.AddNew Then

                    ' A new voucher gets its SysRef from Data.GetMaxJVSysref for its own type,
                    ' assigned just before the insert.
                    Dim I = Data.GetMaxJVSysref(JV.JvType_id.ToString, "")
                    Me.JV.SysRef = I

                    Me.JV.Save(True, JVDetaillst)


                Else
                    Me.JV.Save(False, JVDetaillst)

                End If
                wait.Close()
                Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
                ' Commits the binding source's pending edit after the save. RefreshData then
                ' replaces the list with freshly loaded data.
                bsJV.EndEdit()
                RefreshData()
                NavigationFrame1.SelectedPage = pgList

            Else
                wait.Close()
            End If
        Catch ex As Exception
            wait.Close()
            Throw ex
        End Try


    End Sub


    ''' <summary>
    ''' Checks every field instead of stopping at the first failure, setting or clearing each error
    ''' icon, so the user sees all missing fields at once.
    ''' </summary>
    Private Function IsValid() As Boolean
        Dim valid As Boolean = True
        If Spark.Core.Helper.IsDBNullOrEmptyString(LookUpAccount.EditValue) Then
            DxErrorProvider1.SetError(LookUpAccount, "Required Field")
            valid = False
        Else
            DxErrorProvider1.SetError(LookUpAccount, "")

        End If

        If Spark.Core.Helper.IsDBNullOrEmptyString(LookUpThirdParty.EditValue) Then
            DxErrorProvider1.SetError(LookUpThirdParty, "Required Field")
            valid = False
        Else
            DxErrorProvider1.SetError(LookUpThirdParty, "")

        End If

        ' An empty Guid is treated as no currency chosen, because the save casts EditValue to
        ' Guid.
        If Spark.Core.Helper.IsDBNullOrEmptyString(LookUpCurr.EditValue) OrElse LookUpCurr.EditValue.ToString = "00000000-0000-0000-0000-000000000000" Then
            DxErrorProvider1.SetError(LookUpCurr, "Required Field")
            valid = False
        Else
            DxErrorProvider1.SetError(LookUpCurr, "")

        End If
        If spnAmount.Value <= 0 Then
            DxErrorProvider1.SetError(spnAmount, "Required Field")
            valid = False
        Else
            DxErrorProvider1.SetError(spnAmount, "")

        End If
        ' Requiring a rate above zero also keeps the division by the rate in btnSave_Click
        ' defined.
        If spnRate.Value <= 0 Then
            DxErrorProvider1.SetError(spnRate, "Required Field")
            valid = False
        Else
            DxErrorProvider1.SetError(spnRate, "")

        End If

        Return valid
    End Function

    ''' <summary>
    ''' Clears the error icons left by a previous validation before a new or edited voucher is
    ''' shown.
    ''' </summary>
    Private Sub ResetErrors()
        With DxErrorProvider1
            .SetError(LookUpAccount, "")
            .SetError(LookUpThirdParty, "")
            .SetError(LookUpCurr, "")
            .SetError(spnAmount, "")
            .SetError(spnRate, "")

        End With
    End Sub


    ''' <summary>
    ''' Shows the check fields only when the box is ticked. Unticking also empties them, so no stale
    ''' check number or date remains in the editors.
    ''' </summary>
    Private Sub chkIsCheck_CheckedChanged(sender As Object, e As EventArgs) Handles chkIsCheck.CheckedChanged
        If blnLoading Then Return
        If chkIsCheck.Checked Then
            lblCheckNb.Visible = True
            lblCheckValueDate.Visible = True
            txtCheckNumber.Visible = True
            dteCheckValueDate.Visible = True
        Else
            lblCheckNb.Visible = False
            lblCheckValueDate.Visible = False
            txtCheckNumber.Visible = False
            dteCheckValueDate.Visible = False
            txtCheckNumber.Text = ""
            dteCheckValueDate.EditValue = Nothing
        End If
    End Sub
End Class
