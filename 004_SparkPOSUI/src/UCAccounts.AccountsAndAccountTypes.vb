' Runs the account screens of this user control: listing, searching, adding, editing and deleting
' accounts with their addresses, adding and editing account types, and opening tabs for tax
' categories and account balances. SetDataBinding creates one BindingSource per entity and ties
' each detail editor's EditValue to a property of its current item. The load and refresh methods
' later only change what those sources point at, and the grids use the same sources, so picking a
' grid row changes what the editors show. Buttons switch a navigation frame between a list page
' and a detail page and set a screen-mode field to AddNew or Edit. The save handlers read that
' mode to choose the flag passed to Save.
Imports Spark.Core.BL
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid

Partial Public Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "(XtraUserControl) Accounts"

#Region "Tax Category"
    ''' <summary>
    ''' Opens the tax category tab in Edit mode. It clears old validation marks, reloads the list
    ''' and shows the list page before adding the tab page and bringing it to the front.
    ''' </summary>
    Private Sub btnTaxCategory_Click(sender As Object, e As EventArgs) Handles btnTaxCategory.Click
        ScreenModeTaxCategory = ScreenType.Edit
        ResetErrorsTaxCategory()
        LoadDataTaxCategory()
        Me.NavigationFrameTaxCategory.SelectedPage = pgTaxCategoryList
        XtraTabPage.TabPages.Add(XtraTaxCategory)
        XtraTabPage.SelectedTabPage = XtraTaxCategory
    End Sub

#End Region

#Region "Account Balances"

    ''' <summary>
    ''' Fetches the balances again on every click, before the tab is added and selected, so each
    ''' opening shows current figures.
    ''' </summary>
    Private Sub btnAccountBalances_Click(sender As Object, e As EventArgs) Handles btnAccountBalances.Click
        LoadDataAccountBalances()
        Me.NavigationFrameAccountBalances.SelectedPage = pgAccountBalances
        XtraTabPage.TabPages.Add(XtraAccountBalances)
        XtraTabPage.SelectedTabPage = XtraAccountBalances
    End Sub

#End Region

#Region "Event-General"

    ''' <summary>
    ''' The sender is cast to the tab control and the event args to ClosePageButtonEventArgs to find
    ''' which page's close button was pressed. Tabs added by the two buttons above are removed here.
    ''' </summary>
    Private Sub XtraTabPage_CloseButtonClick(sender As Object, e As EventArgs) Handles XtraTabPage.CloseButtonClick
        Dim tc As DevExpress.XtraTab.XtraTabControl = DirectCast(sender, DevExpress.XtraTab.XtraTabControl)
        Dim tep As DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs = TryCast(e, DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs)
        tc.TabPages.Remove(TryCast(tep.Page, DevExpress.XtraTab.XtraTabPage))
    End Sub

#End Region

#Region "Methods - General"

    ''' <summary>
    ''' Binds the account type list to its source and grid. vwAccountTypes is read a second time to
    ''' feed the in-grid repository lookup.
    ''' </summary>
    Private Sub LoadDataAccountType()
        AccountTypeList = ListRespond.vwAccountTypes
        bsAccountType.DataSource = AccountTypeList
        grdAccountType.DataSource = bsAccountType
        RepositoryItemLookUpEditAccType.DataSource = ListRespond.vwAccountTypes()
    End Sub

    ''' <summary>
    ''' Because the tax category editors are bound to bsTaxCategory in SetDataBinding, replacing its
    ''' DataSource here also repoints those editors.
    ''' </summary>
    Private Sub LoadDataTaxCategory()
        TaxCategoryList = ListRespond.TaxCategoryList()
        bsTaxCategory.DataSource = TaxCategoryList
        grdTaxCategory.DataSource = bsTaxCategory
    End Sub

    ''' <summary>
    ''' Same pattern for contacts: the grid and the contact editors share bsContact, so they move
    ''' together.
    ''' </summary>
    Private Sub LoadDataContact()
        ContactList = ListRespond.ContactList
        bsContact.DataSource = ContactList
        grdContactList.DataSource = bsContact
    End Sub

    ''' <summary>
    ''' Besides the account grid, this fills the data sources of the type, currency and tax category
    ''' lookups on the detail page and the grid's account type column lookup. Those lookups bind to
    ''' id properties, so their sources decide which row each id shows.
    ''' </summary>
    Private Sub LoadDataAccount()
        AccountList = ListRespond.AccountList()
        bsAccount.DataSource = AccountList
        grdAccountList.DataSource = bsAccount
        LookupAccountType.Properties.DataSource = ListRespond.vwAccountTypes
        LookUpAccountCurr.Properties.DataSource = ListRespond.CurrencyList
        LookUpTaxCategory.Properties.DataSource = ListRespond.TaxCategoryList
        RepositoryItemLookUpEditAccountType.DataSource = ListRespond.vwAccountTypes
    End Sub

    ''' <summary>
    ''' Balances come from MyData and go straight to the grid without a BindingSource, so no editor
    ''' follows the current row.
    ''' </summary>
    Private Sub LoadDataAccountBalances()
        dtSOA = MyData.GetAccountBalances
        grdAccountBalances.DataSource = dtSOA
    End Sub

    ''' <summary>
    ''' Each Add call creates a new binding. WinForms raises an exception when a second binding is
    ''' added for the same property of a control, so calling this twice on the same controls fails.
    ''' The quoted names must match members of the bound items, and a mismatch shows up only at run
    ''' time.
    ''' </summary>
    Private Sub SetDataBinding()
#Region "Account"
        'Account
        bsAccount = New BindingSource()
        bsAccount.DataSource = AccountList
        txtacnbr.DataBindings.Add("EditValue", bsAccount, "acnbr")
        cboAccountTitle.DataBindings.Add("EditValue", bsAccount, "Title")
        txtAccountName.DataBindings.Add("EditValue", bsAccount, "AccountName")
        ' The lookups bind to Curr_id, AccountType_id and TaxCategory_id. These ids are what
        ' IsValidAccount later checks through each lookup's EditValue.
        LookUpAccountCurr.DataBindings.Add("EditValue", bsAccount, "Curr_id")
        LookupAccountType.DataBindings.Add("EditValue", bsAccount, "AccountType_id")
        cboNationality.DataBindings.Add("EditValue", bsAccount, "Nationality")
        txtVATID.DataBindings.Add("EditValue", bsAccount, "VATID")
        LookUpTaxCategory.DataBindings.Add("EditValue", bsAccount, "TaxCategory_id")
        spnCreditLimit.DataBindings.Add("EditValue", bsAccount, "CreditLimit")
        cboPaymentMethod.DataBindings.Add("EditValue", bsAccount, "PaymentMethod")
        spnDiscount.DataBindings.Add("EditValue", bsAccount, "Discount")
        txtAccountPhone1.DataBindings.Add("EditValue", bsAccount, "Phone1")
        txtAccountPhone2.DataBindings.Add("EditValue", bsAccount, "Phone2")
        txtAccountMobile1.DataBindings.Add("EditValue", bsAccount, "Mobile1")
        txtAccountMobile2.DataBindings.Add("EditValue", bsAccount, "Mobile2")
        txtAccountEmail.DataBindings.Add("EditValue", bsAccount, "Email")
        txtAccountFax.DataBindings.Add("EditValue", bsAccount, "Fax")
        txtAccountNote.DataBindings.Add("EditValue", bsAccount, "Note")
        spnAccountOpeningDB.DataBindings.Add("EditValue", bsAccount, "OpeningDB")
        spnAccountOpeningCR.DataBindings.Add("EditValue", bsAccount, "OpeningCR")
#End Region
#Region "Account Type"
        'Account Type
        bsAccountType = New BindingSource()
        bsAccountType.DataSource = AccountTypeList
        txtAccountTypePrefix.DataBindings.Add("EditValue", bsAccountType, "AccountTypePrefix")
        rgAccType.DataBindings.Add("EditValue", bsAccountType, "AccType")
#End Region

        ' Tax category name and rate editors follow the current item of bsTaxCategory.
        bsTaxCategory = New BindingSource()
        bsTaxCategory.DataSource = TaxCategoryList
        txtTaxCategoryName.DataBindings.Add("EditValue", bsTaxCategory, "TaxCategoryName")
        spnTaxCategoryRate.DataBindings.Add("EditValue", bsTaxCategory, "Rate")
#Region "Contact"
        'Contact
        bsContact = New BindingSource()
        ' Contact editors follow bsContact. LoadDataContact later gives the grid this same source.
        bsContact.DataSource = ContactList
        txtFirstName.DataBindings.Add("EditValue", bsContact, "FirstName")
        txtMiddleName.DataBindings.Add("EditValue", bsContact, "MiddleName")
        txtLastName.DataBindings.Add("EditValue", bsContact, "LastName")
        txtFullName.DataBindings.Add("EditValue", bsContact, "FullName")
        cboContactTitle.DataBindings.Add("EditValue", bsContact, "Title")
        txtContactPhone1.DataBindings.Add("EditValue", bsContact, "Phone1")
        txtContactPhone2.DataBindings.Add("EditValue", bsContact, "Phone2")
        txtContactMobile1.DataBindings.Add("EditValue", bsContact, "Mobile1")
        txtContactMobile2.DataBindings.Add("EditValue", bsContact, "Mobile2")
        txtContactEmail.DataBindings.Add("EditValue", bsContact, "Email")
        txtContactFax.DataBindings.Add("EditValue", bsContact, "Fax")
        txtContactNote.DataBindings.Add("EditValue", bsContact, "Note")
        txtContactDocument.DataBindings.Add("EditValue", bsContact, "DocumentNumber")
#End Region

    End Sub

#End Region

#Region "Account List"

    Private Sub grdViewAccountList_DoubleClick(sender As Object, e As EventArgs) Handles grdViewAccountList.DoubleClick
        ' Does nothing when no valid row is focused, for example in an empty grid. Otherwise it
        ' reuses the Edit button's handler.
        If Not grdViewAccountList.IsValidRowHandle(grdViewAccountList.FocusedRowHandle) Then Return
        btnEditAccount.PerformClick()
    End Sub

    ''' <summary>
    ''' Validates first. It then inserts or updates through Account.Save, saves the address list if
    ''' it has entries, and only after that commits the binding source edit and returns to the list
    ''' in Edit mode. On invalid input the wait dialog closes and the user stays on the detail page
    ''' with the marks set by IsValidAccount. Any exception closes the wait dialog and is rethrown.
    ''' </summary>
    Private Sub btnSaveAccount_Click(sender As Object, e As EventArgs) Handles btnSaveAccount.Click
        Dim dxWaitprog As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            If IsValidAccount() Then
                ' The flag follows the screen mode: True in AddNew, False in Edit.
                If ScreenModeAccountList = UCAccounts.ScreenType.AddNew Then
                    Account.Save(True)
                Else
                    Account.Save(False)
                End If
                ' An empty address list skips SaveList entirely.
                If AccountAddressList.Count > 0 Then
                    Address.SaveList(AccountAddressList)
                End If
                dxWaitprog.Close()
                MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
                ' EndEdit comes after the save, so the grid row is committed only once Save has
                ' returned. bsAccountAddress is created only by the address handlers and may still
                ' be Nothing, hence the check.
                bsAccount.EndEdit()
                If bsAccountAddress IsNot Nothing Then bsAccountAddress.EndEdit()
                ScreenModeAccountList = UCAccounts.ScreenType.Edit
                NavigationFrameAccountList.SelectedPage = pgAccountList
            Else
                dxWaitprog.Close()
            End If

        Catch ex As Exception
            dxWaitprog.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Every required field is checked instead of stopping at the first failure, so all offending
    ''' editors are marked at once. A passing field has its mark cleared. The result starts True,
    ''' and any failed check sets it False.
    ''' </summary>
    Private Function IsValidAccount() As Boolean
        IsValidAccount = True
        ' Trim makes whitespace-only text count as blank, so a value of three spaces fails.
        If txtacnbr.Text.Trim = "" Then
            DxErrorProviderAccount.SetError(txtacnbr, "Required Field")
            IsValidAccount = False

        Else
            DxErrorProviderAccount.SetError(txtacnbr, "")
        End If
        If txtAccountName.Text.Trim = "" Then
            DxErrorProviderAccount.SetError(txtAccountName, "Required Field")
            IsValidAccount = False

        Else
            DxErrorProviderAccount.SetError(txtAccountName, "")
        End If

        ' The three lookups are compared, as text, against one fixed GUID string. A match is
        ' reported as a missing required field.
        If LookUpAccountCurr.EditValue.ToString = "00000000-0000-0000-0000-000000000000" Then
            DxErrorProviderAccount.SetError(LookUpAccountCurr, "Required Field")
            IsValidAccount = False

        Else
            DxErrorProviderAccount.SetError(LookUpAccountCurr, "")
        End If

        If LookupAccountType.EditValue.ToString = "00000000-0000-0000-0000-000000000000" Then
            DxErrorProviderAccount.SetError(LookupAccountType, "Required Field")
            IsValidAccount = False

        Else
            DxErrorProviderAccount.SetError(LookupAccountType, "")
        End If

        If LookUpTaxCategory.EditValue.ToString = "00000000-0000-0000-0000-000000000000" Then
            DxErrorProviderAccount.SetError(LookUpTaxCategory, "Required Field")
            IsValidAccount = False

        Else
            DxErrorProviderAccount.SetError(LookUpTaxCategory, "")
        End If

    End Function

    ''' <summary>
    ''' Clears the same five editors IsValidAccount can flag, so a new add or edit starts without
    ''' marks left from the previous record.
    ''' </summary>
    Private Sub ResetErrorsAccount()
        With DxErrorProviderAccount
            .SetError(txtacnbr, "")
            .SetError(txtAccountName, "")
            .SetError(LookupAccountType, "")
            .SetError(LookUpAccountCurr, "")
            .SetError(LookUpTaxCategory, "")

        End With
    End Sub

#Region "Account Buttons"
    ''' <summary>
    ''' Enables the account type lookup, which the edit handler locks, then appends a new item
    ''' through bsAccount.AddNew. The editors bound in SetDataBinding then fill that item.
    ''' </summary>
    Private Sub btnAddAccount_Click(sender As Object, e As EventArgs) Handles btnAddAccount.Click
        ScreenModeAccountList = UCAccounts.ScreenType.AddNew
        LookupAccountType.Enabled = True
        NavigationFrameAccountList.SelectedPage = pgAccountDetail
        bsAccount.AddNew()
        ResetErrorsAccount()
        ' Fetches an address list with this filter text and binds it directly to the address grid,
        ' without bsAccountAddress.
        AccountAddressList = ListRespond.AddressList("Address_id Is NULL")
        grdAccountAddress.DataSource = AccountAddressList
        txtacnbr.Focus()
    End Sub

    Private Sub btnEditAccount_Click(sender As Object, e As EventArgs) Handles btnEditAccount.Click
        ' Takes the grid's current item as the working Account. It loads the addresses whose ID
        ' equals the account id and locks the type lookup, so only AddNew lets the type, and with
        ' it the number set in LookupAccountType_Validated, change.
        If Not grdViewAccountList.IsValidRowHandle(grdViewAccountList.FocusedRowHandle) Then Return

        Account = New Account
        Account = bsAccount.Current
        AccountAddressList = ListRespond.AddressList("ID ='" & Account.Account_id.ToString & "'")
        grdAccountAddress.DataSource = AccountAddressList
        LookupAccountType.Enabled = False
        ResetErrorsAccount()
        ' Scrolls the row into view and selects it, so the grid shows the edited record when the
        ' user returns to the list.
        If grdViewAccountList.IsValidRowHandle(grdViewAccountList.FocusedRowHandle) Then
            grdViewAccountList.MakeRowVisible(grdViewAccountList.FocusedRowHandle, True)
            grdViewAccountList.SelectRow(grdViewAccountList.FocusedRowHandle)
        End If
        NavigationFrameAccountList.SelectedPage = pgAccountDetail
    End Sub

    Private Sub btnDeleteAccount_Click(sender As Object, e As EventArgs) Handles btnDeleteAccount.Click
        ' After confirmation, deletion is refused when the account id appears in tblInvoice's
        ' Account_id column, as checked through Fuctions.IsExistWithinTable. Unlike the save
        ' handler, errors here are shown in a message box rather than rethrown.
        If Not grdViewAccountList.IsValidRowHandle(grdViewAccountList.FocusedRowHandle) Then Return
        Account = New Account
        Account = bsAccount.Current
        MsgBoxQ.Display("Are You sure you want to delete the selected Account?", frmMsgQ.ImagesType.Forbidden)
        If MsgBoxQ.ShowDialog() = DialogResult.Yes Then
            If Fuctions.IsExistWithinTable("tblInvoice", "Account_id", Account.Account_id.ToString, "") = True Then
                MsgBox.Display("Can't delete because related to Invoice", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Else
                Dim dxWaitprog As New DevExpress.Utils.WaitDialogForm("Deleting Data ..please wait")

                Try
                    ' The account row goes first, then every address whose ID is this account. A
                    ' failure in either step closes the wait dialog and shows the error, and a
                    ' failed address delete leaves the account already gone.
                    Fuctions.Delete(Account.Account_id.ToString, "[tblAccount]", "Account_id")
                    Fuctions.DeletePermanently(Account.Account_id.ToString, "[tblAddress]", "ID")
                    ' After the local removal, the list is reloaded through ListRespond and the
                    ' mode reset to Edit by RefreshDataAccount.
                    bsAccount.RemoveCurrent()
                    RefreshDataAccount()
                    dxWaitprog.Close()
                    MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                    MsgBox.ShowDialog()
                Catch ex As Exception
                    dxWaitprog.Close()
                    MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns to the list and drops uncommitted changes in the current item's editors through
    ''' CancelEdit. It then reloads the accounts and resets the mode.
    ''' </summary>
    Private Sub btnCancelAccount_Click(sender As Object, e As EventArgs) Handles btnCancelAccount.Click
        NavigationFrameAccountList.SelectedPage = pgAccountList
        bsAccount.CancelEdit()
        RefreshDataAccount()
        ScreenModeAccountList = UCAccounts.ScreenType.Edit
    End Sub

    ''' <summary>
    ''' Its signature matches BindingSource.AddingNew. It builds the item with Account.NewAccount
    ''' and also stores it in Account, so the item handed to the binding source and the one the save
    ''' handler uses are the same object.
    ''' </summary>
    Private Sub SetDefaultsAccount(sender As Object, e As System.ComponentModel.AddingNewEventArgs)
        Account = Account.NewAccount()
        e.NewObject = Account
    End Sub

    ''' <summary>
    ''' Replaces bsAccount's list while the grid keeps bsAccount as its source, so the grid and
    ''' editors follow the reloaded data. Any search text is not reapplied here.
    ''' </summary>
    Private Sub RefreshDataAccount()
        AccountList = ListRespond.AccountList
        bsAccount.DataSource = AccountList
        ScreenModeAccountList = UCAccounts.ScreenType.Edit
    End Sub

#End Region

#Region "Account Address"

    ''' <summary>
    ''' Hands the shared AccountAddressList and the current account id to the address dialog in
    ''' AddNew mode. On OK the grid gets a new BindingSource over that list so it shows the list's
    ''' current contents.
    ''' </summary>
    Private Sub btnAddAddressAccount_Click(sender As Object, e As EventArgs) Handles btnAddAddressAccount.Click
        Dim frm As New frmAddress(AccountAddressList, Account.Account_id.ToString)
        With frm
            .ScreenName = "Account"
            .AddressScreenMode = frmAddress.AddressScreenType.AddNew
            .ShowDialog()

            If .DialogResult = DialogResult.OK Then
                bsAccountAddress = New BindingSource()
                bsAccountAddress.DataSource = AccountAddressList
                grdAccountAddress.DataSource = bsAccountAddress
            End If
        End With

    End Sub

    Private Sub btnEditAddressAccount_Click(sender As Object, e As EventArgs) Handles btnEditAddressAccount.Click
        If Not grdViewAccountAddress.IsValidRowHandle(grdViewAccountAddress.FocusedRowHandle) Then Return

        Dim frm As New frmAddress(AccountAddressList, Account.Account_id.ToString)
        With frm
            .ScreenName = "Account"
            .AddressScreenMode = frmAddress.AddressScreenType.Edit
            ' GetDataSourceRowIndex turns the visual row handle into the list index, so the dialog
            ' gets the right item even when the grid is sorted or grouped.
            .Index = grdViewAccountAddress.GetDataSourceRowIndex(grdViewAccountAddress.FocusedRowHandle)
            .ShowDialog()

            If .DialogResult = DialogResult.OK Then
                bsAccountAddress = New BindingSource()
                bsAccountAddress.DataSource = AccountAddressList
                grdAccountAddress.DataSource = bsAccountAddress
            End If
        End With
    End Sub

    ''' <summary>
    ''' Deletes at once by the focused row's Address_id, without waiting for Save Account, then
    ''' reloads the addresses of the current Account.
    ''' </summary>
    Private Sub btnDeleteAddressAccount_Click(sender As Object, e As EventArgs) Handles btnDeleteAddressAccount.Click
        If Not grdViewAccountAddress.IsValidRowHandle(grdViewAccountAddress.FocusedRowHandle) Then Return
        MsgBoxQ.Display("Are You sure you want to delete the selected Address?", frmMsgQ.ImagesType.Forbidden)
        If MsgBoxQ.ShowDialog() = DialogResult.Yes Then
            Dim dxWaitprog As New DevExpress.Utils.WaitDialogForm("Deleting Data ..please wait")

            Try
                Fuctions.DeletePermanently(grdViewAccountAddress.GetFocusedRowCellValue("Address_id").ToString, "[tblAddress]", "Address_id")
                RefreshDataAccountAddress()
                dxWaitprog.Close()
                MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
            Catch ex As Exception
                dxWaitprog.Close()
                MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Uses the same ID filter as the edit handler and replaces bsAccountAddress with a new source
    ''' over the reloaded list.
    ''' </summary>
    Private Sub RefreshDataAccountAddress()
        AccountAddressList = ListRespond.AddressList("ID ='" & Account.Account_id.ToString & "'")
        bsAccountAddress = New BindingSource With {.DataSource = AccountAddressList}
        grdAccountAddress.DataSource = bsAccountAddress
    End Sub

#End Region

    ''' <summary>
    ''' Runs on every change of the search text, so the list narrows as the user types.
    ''' </summary>
    Private Sub txtSearchAccount_EditValueChanged(sender As Object, e As EventArgs) Handles txtSearchAccount.EditValueChanged
        FilterDataAccount()
    End Sub

    ''' <summary>
    ''' Non-empty text binds bsAccount to a new list of accounts whose AccountName contains the
    ''' text. String.Contains is case-sensitive, so "Ali" matches "Alice Ltd" but not "alice". Empty
    ''' text restores the full AccountList. The detail editors share bsAccount, so they follow the
    ''' filtered list too.
    ''' </summary>
    Private Sub FilterDataAccount()
        If txtSearchAccount.Text <> "" Then
            bsAccount.DataSource = (From x In AccountList
                                    Where x.AccountName.Contains(txtSearchAccount.Text)
                                    Select x).ToList()
            grdAccountList.DataSource = bsAccount
            grdAccountList.Update()
        Else
            bsAccount.DataSource = AccountList
            grdAccountList.DataSource = bsAccount
            grdAccountList.Update()
        End If
    End Sub

#Region "Account Address Behaviour"
    ''' <summary>
    ''' The Edit handler checks for a valid focused row itself, so a double-click on empty grid
    ''' space does nothing.
    ''' </summary>
    Private Sub grdAccountAddress_DoubleClick(sender As Object, e As EventArgs) Handles grdAccountAddress.DoubleClick
        btnEditAddressAccount.PerformClick()
    End Sub
#End Region

#Region "Account CBO"
    ''' <summary>
    ''' The Close-kind button loads auto-complete entries for the Nationality column of tblAccount
    ''' through GeneralHelp. The Right-kind button empties both the item list and the value. A
    ''' button has one Kind, so at most one branch runs.
    ''' </summary>
    Private Sub cboNationality_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cboNationality.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Close Then
            GeneralHelp.LoadAutoComplete("Nationality", cboNationality, "tblAccount")
        End If
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Right Then
            cboNationality.Properties.Items.Clear() : cboNationality.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+D loads the same entries as the Close button. Modifiers must equal Control exactly, so
    ''' Ctrl+Shift+D does nothing.
    ''' </summary>
    Private Sub cboNationality_KeyDown(sender As Object, e As KeyEventArgs) Handles cboNationality.KeyDown
        If e.KeyCode = Keys.D AndAlso e.Modifiers = Keys.Control Then
            GeneralHelp.LoadAutoComplete("Nationality", cboNationality, "tblAccount")
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as cboNationality, for the PaymentMethod column of tblAccount.
    ''' </summary>
    Private Sub cboPaymentMethod_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cboPaymentMethod.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Close Then
            GeneralHelp.LoadAutoComplete("PaymentMethod", cboPaymentMethod, "tblAccount")
        End If
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Right Then
            cboPaymentMethod.Properties.Items.Clear() : cboPaymentMethod.EditValue = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Ctrl+D shortcut for the PaymentMethod entries, with the same exact-modifier rule.
    ''' </summary>
    Private Sub cboPaymentMethod_KeyDown(sender As Object, e As KeyEventArgs) Handles cboPaymentMethod.KeyDown
        If e.KeyCode = Keys.D AndAlso e.Modifiers = Keys.Control Then
            GeneralHelp.LoadAutoComplete("PaymentMethod", cboPaymentMethod, "tblAccount")
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Only in AddNew mode, and only when the lookup's text differs from the fixed GUID string, it
    ''' asks Data.GetMaxAcnbrByAccountType for a number. That number is written both to
    ''' Account.acnbr and to the text box. MaxAcnbr's starting value of 1 is never used, because the
    ''' call replaces it before any use.
    ''' </summary>
    Private Sub LookupAccountType_Validated(sender As Object, e As EventArgs) Handles LookupAccountType.Validated
        Dim MaxAcnbr As Integer = 1
        If LookupAccountType.EditValue.ToString <> "00000000-0000-0000-0000-000000000000" Then
            If ScreenModeAccountList = UCAccounts.ScreenType.AddNew Then
                MaxAcnbr = Data.GetMaxAcnbrByAccountType(LookupAccountType.EditValue.ToString)
                Account.acnbr = MaxAcnbr
                txtacnbr.Text = MaxAcnbr.ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' Expands every group row of the account grid; this has a visible effect only when the view is
    ''' grouped.
    ''' </summary>
    Private Sub btnExpandProductList_Click(sender As Object, e As EventArgs) Handles btnExpandAccountList.Click
        grdViewAccountList.ExpandAllGroups()
    End Sub

    ''' <summary>
    ''' Collapses every group row of the account grid.
    ''' </summary>
    Private Sub btnCollapseProductList_Click(sender As Object, e As EventArgs) Handles btnCollapseAccountList.Click
        grdViewAccountList.CollapseAllGroups()
    End Sub

#End Region

#End Region

#Region "(AccountType) Accounts"

#Region "Events - Account Type"

    ''' <summary>
    ''' Same guard as the account grid: no valid focused row, no edit.
    ''' </summary>
    Private Sub grdViewAccountType_DoubleClick(sender As Object, e As EventArgs) Handles grdViewAccountType.DoubleClick
        If Not grdViewAccountType.IsValidRowHandle(grdViewAccountType.FocusedRowHandle) Then Return
        btnEditAccounType.PerformClick()
    End Sub

    ''' <summary>
    ''' Same flow as the account save, without addresses. It validates, calls Save(True) in AddNew
    ''' or Save(False) otherwise, commits bsAccountType and returns to the list in Edit mode.
    ''' Exceptions close the wait dialog and are rethrown.
    ''' </summary>
    Private Sub btnSaveAccountType_Click(sender As Object, e As EventArgs) Handles btnSaveAccountType.Click
        Dim dxWaitprog As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            If IsValidAccountType() Then
                If ScreenModeAccountType = UCAccounts.ScreenType.AddNew Then
                    AccountType.Save(True)
                Else
                    AccountType.Save(False)

                End If
                dxWaitprog.Close()
                MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
                bsAccountType.EndEdit()
                ScreenModeAccountType = UCAccounts.ScreenType.Edit
                NavigationFrameAccountType.SelectedPage = pgAccountTypeList
            Else
                dxWaitprog.Close()
            End If

        Catch ex As Exception
            dxWaitprog.Close()
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the account cancel: back to the list, drop pending editor changes, reload, then set
    ''' the mode to Edit.
    ''' </summary>
    Private Sub btnCancelAccountType_Click(sender As Object, e As EventArgs) Handles btnCancelAccountType.Click
        NavigationFrameAccountType.SelectedPage = pgAccountTypeList
        bsAccountType.CancelEdit()
        RefreshDataAccountType()
        ScreenModeAccountType = UCAccounts.ScreenType.Edit
    End Sub
#End Region

#Region "Methods - Account Type"
    ''' <summary>
    ''' Only the prefix is required. Trim makes whitespace-only text count as blank.
    ''' </summary>
    Private Function IsValidAccountType() As Boolean
        IsValidAccountType = True

        If txtAccountTypePrefix.Text.Trim = "" Then
            DxErrorProviderAccountType.SetError(txtAccountTypePrefix, "Required Field")
            IsValidAccountType = False
        Else
            DxErrorProviderAccountType.SetError(txtAccountTypePrefix, "")
        End If

    End Function


    ''' <summary>
    ''' Clears the single mark that IsValidAccountType can set.
    ''' </summary>
    Private Sub ResetErrorsAccountType()
        With DxErrorProviderAccountType
            .SetError(txtAccountTypePrefix, "")
        End With
    End Sub

    ''' <summary>
    ''' The new item comes from bsAccountType.AddNew and is filled through the prefix and type
    ''' editors bound in SetDataBinding.
    ''' </summary>
    Private Sub btnAddAccounType_Click(sender As Object, e As EventArgs) Handles btnAddAccounType.Click
        ScreenModeAccountType = UCAccounts.ScreenType.AddNew
        NavigationFrameAccountType.SelectedPage = pgAccountTypeDetail
        bsAccountType.AddNew()
        ResetErrorsAccountType()

    End Sub

    ''' <summary>
    ''' Captures the grid's current item as AccountType for the save handler. It then scrolls that
    ''' row into view and selects it before switching to the detail page.
    ''' </summary>
    Private Sub btnEditAccounType_Click(sender As Object, e As EventArgs) Handles btnEditAccounType.Click
        If Not grdViewAccountType.IsValidRowHandle(grdViewAccountType.FocusedRowHandle) Then Return
        AccountType = New AccountType
        AccountType = bsAccountType.Current
        ResetErrorsAccountType()
        If grdViewAccountType.IsValidRowHandle(grdViewAccountType.FocusedRowHandle) Then
            grdViewAccountType.MakeRowVisible(grdViewAccountType.FocusedRowHandle, True)
            grdViewAccountType.SelectRow(grdViewAccountType.FocusedRowHandle)
        End If
        NavigationFrameAccountType.SelectedPage = pgAccountTypeDetail
    End Sub

#End Region

#End Region

End Class
