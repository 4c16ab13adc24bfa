' Drives four areas of the accounts control: account types, tax categories, contacts with their
' addresses, and account balances with a statement for one account. Each list area follows the
' same cycle. A binding source over a list from ListRespond feeds a grid, and Add or Edit switches
' a navigation frame to a detail page and sets a ScreenType mode. Save validates with an error
' provider and calls the entity's Save with True in AddNew mode, and Save or Cancel returns to the
' list page. Deletes ask for confirmation, refuse when Fuctions.IsExistWithinTable finds
' referencing rows, and reload the list afterwards. Shared fields such as TaxCategory, Contact and
' AccountId carry the row being worked on between handlers, so the edit or detail handler must set
' them before save, address or statement code runs.
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports System.ComponentModel.DataAnnotations
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports Spark.Core.BL
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraReports.UI

Partial Public Class UCAccounts
    Inherits XtraUserControl

    ''' <summary>
    ''' Mode flag for each area's detail page. The save handlers call Save(True) only when the mode
    ''' is AddNew, and every refresh, cancel and successful save sets it back to Edit.
    ''' </summary>
    Public Enum ScreenType
        AddNew = 0
        Edit = 1
    End Enum

    ''' <summary>
    ''' Removes the focused account type after confirmation, but only when no tblAccount row holds
    ''' its AccountType_id. The check runs before any delete, so a referenced type is never passed
    ''' to Fuctions.Delete.
    ''' </summary>
    Private Sub btnDeleteAccounType_Click(sender As Object, e As EventArgs) Handles btnDeleteAccounType.Click
        If grdViewAccountType.IsValidRowHandle(grdViewAccountType.FocusedRowHandle) = False Then Exit Sub

        AccountType = New AccountType
        ' AccountType now refers to the binding source's current item, which is the row under the
        ' grid's focus, so the id read below is that row's.
        AccountType = bsAccountType.Current

        MsgBoxQ.Display("Are You sure you want to delete the selected Account Type?", frmMsgQ.ImagesType.Forbidden)

        If (MsgBoxQ.ShowDialog() = DialogResult.Yes) Then
            ' Example: if any account has an AccountType_id equal to the focused type's id, the
            ' user gets the refusal message and nothing is deleted.
            If Fuctions.IsExistWithinTable("tblAccount", "AccountType_id", AccountType.AccountType_id.ToString, "") Then
                MsgBox.Display("Can't delete because related to Account", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Else
                Dim wait As New WaitDialogForm("Deleting Data ..please wait")
                Try
                    ' If Delete throws, RemoveCurrent is skipped, so the row stays in the grid and
                    ' the error is shown.
                    Fuctions.Delete(AccountType.AccountType_id.ToString, "[tblAccountType]", "AccountType_id")

                    ' The row is removed from the binding source first and the list is then
                    ' reloaded from ListRespond, so the grid ends up matching what is stored.
                    bsAccountType.RemoveCurrent()
                    RefreshDataAccountType()
                    wait.Close()
                    MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                    MsgBox.ShowDialog()
                Catch ex As Exception
                    wait.Close()
                    MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' AddingNew handler: builds the item with AccountType.NewAccountType and returns it through
    ''' e.NewObject, so the binding source inserts that exact instance and the AccountType field
    ''' refers to the same row the user edits.
    ''' </summary>
    Private Sub SetDefaultsAccountType(sender As Object, _
                              e As System.ComponentModel.AddingNewEventArgs)
        AccountType = AccountType.NewAccountType
        e.NewObject = AccountType
    End Sub
    ''' <summary>
    ''' Replaces AccountTypeList with a fresh list and rebinds it, then puts the area back in Edit
    ''' mode so a later save is not treated as new.
    ''' </summary>
    Private Sub RefreshDataAccountType()
        AccountTypeList = ListRespond.AccountTypeList()
        bsAccountType.DataSource = AccountTypeList
        ScreenModeAccountType = ScreenType.Edit
    End Sub


    ''' <summary>
    ''' Opens the bulk update dialog for account types. The list is reloaded only when the dialog
    ''' closes with OK, so a cancelled dialog leaves the grid as it was.
    ''' </summary>
    Private Sub btnBulkUpdateUOM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBulkUpdateAccounType.Click
        Dim f As New frmBulkUpdate()
        With f
            .ScreenName = "AccountType"
            .ShowDialog()
            If f.DialogResult = Windows.Forms.DialogResult.OK Then
                RefreshDataAccountType()
            End If
        End With

    End Sub


    ''' <summary>
    ''' A double-click on a valid row acts like the Edit button. The handle check keeps clicks on
    ''' headers or empty space from opening the detail page.
    ''' </summary>
    Private Sub grdViewTaxCategory_DoubleClick(sender As Object, e As EventArgs) Handles grdViewTaxCategory.DoubleClick
        If grdViewTaxCategory.IsValidRowHandle(grdViewTaxCategory.FocusedRowHandle) = False Then Exit Sub

        btnEditTaxCategory.PerformClick()
    End Sub
    ''' <summary>
    ''' Validates first, then saves TaxCategory as new or existing according to
    ''' ScreenModeTaxCategory. When validation fails, only the wait dialog is closed and the detail
    ''' page stays open with the error marks shown.
    ''' </summary>
    Private Sub btnSaveTaxCategory_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveTaxCategory.Click
        Dim wait As New WaitDialogForm("Saving Data Please Wait")
        Dim _hash As New Hashtable

        Try
            If IsValidTaxCategory() Then


                If ScreenModeTaxCategory = ScreenType.AddNew Then
                    TaxCategory.Save(True)
                Else
                    TaxCategory.Save(False)
                End If
                wait.Close()
                MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
                ' EndEdit commits the binding source's pending edit after the save, and the mode
                ' switches to Edit so pressing Save again saves the same record as existing.
                bsTaxCategory.EndEdit()
                ScreenModeTaxCategory = ScreenType.Edit
                NavigationFrameTaxCategory.SelectedPage = pgTaxCategoryList
            Else
                wait.Close()
            End If

        Catch ex As Exception
            wait.Close()

            ' The wait dialog is closed before the exception is passed on, so a failed save does
            ' not leave it on screen.
            Throw ex

        End Try

    End Sub
    ''' <summary>
    ''' On the way back to the list, CancelEdit drops the uncommitted edit, including a row just
    ''' added by AddNew, and the reload replaces any in-memory changes with the stored list.
    ''' </summary>
    Private Sub btnCancelTaxCategory_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelTaxCategory.Click
        NavigationFrameTaxCategory.SelectedPage = pgTaxCategoryList

        bsTaxCategory.CancelEdit()
        RefreshDataTaxCategory()
        ScreenModeTaxCategory = ScreenType.Edit
    End Sub
    ''' <summary>
    ''' Checks every rule instead of stopping at the first, so all offending fields are marked at
    ''' once, and a passing field has its mark cleared with empty text. Example: a blank name with a
    ''' rate of -1 marks both controls and returns False.
    ''' </summary>
    Private Function IsValidTaxCategory() As Boolean
        Dim _result As Boolean = True

        If txtTaxCategoryName.Text.Trim = "" Then
            DxErrorProviderTaxCategory.SetError(txtTaxCategoryName, "Required Field")
            _result = False
        Else
            DxErrorProviderTaxCategory.SetError(txtTaxCategoryName, "")
        End If

        ' Zero is accepted; only negative rates fail.
        If spnTaxCategoryRate.Value < 0 Then
            DxErrorProviderTaxCategory.SetError(spnTaxCategoryRate, "Rate can't be less than zero")
            _result = False
        Else
            DxErrorProviderTaxCategory.SetError(spnTaxCategoryRate, "")
        End If

        Return _result
    End Function
    ''' <summary>
    ''' Clears marks left by an earlier validation, so a new or newly chosen record opens without
    ''' stale errors.
    ''' </summary>
    Private Sub ResetErrorsTaxCategory()

        With DxErrorProviderTaxCategory
            .SetError(txtTaxCategoryName, "")
            .SetError(spnTaxCategoryRate, "")
        End With
    End Sub
    ''' <summary>
    ''' The mode is set to AddNew before bsTaxCategory.AddNew, which adds a row and makes it
    ''' current, so the detail page shows the blank record.
    ''' </summary>
    Private Sub btnAddTaxCategory_Click(sender As Object, e As EventArgs) Handles btnAddTaxCategory.Click
        ScreenModeTaxCategory = ScreenType.AddNew
        NavigationFrameTaxCategory.SelectedPage = pgTaxCategoryDetail
        bsTaxCategory.AddNew()

        ResetErrorsTaxCategory()
        txtTaxCategoryName.Focus()

    End Sub


    ''' <summary>
    ''' Points TaxCategory at the focused row and clears old errors. It then scrolls the grid to
    ''' keep that row in view and selects it before showing the detail page.
    ''' </summary>
    Private Sub btnEditTaxCategory_Click(sender As Object, e As EventArgs) Handles btnEditTaxCategory.Click
        If grdViewTaxCategory.IsValidRowHandle(grdViewTaxCategory.FocusedRowHandle) = False Then Exit Sub

        TaxCategory = New TaxCategory
        TaxCategory = bsTaxCategory.Current


        ResetErrorsTaxCategory()

        If grdViewTaxCategory.IsValidRowHandle(grdViewTaxCategory.FocusedRowHandle) Then
            grdViewTaxCategory.MakeRowVisible(grdViewTaxCategory.FocusedRowHandle, True)
            grdViewTaxCategory.SelectRow(grdViewTaxCategory.FocusedRowHandle)
        End If
        NavigationFrameTaxCategory.SelectedPage = pgTaxCategoryDetail
    End Sub


    ''' <summary>
    ''' Same flow as the account type delete, with the reference check made against
    ''' tblAccount.TaxCategory_id.
    ''' </summary>
    Private Sub btnDeleteTaxCategory_Click(sender As Object, e As EventArgs) Handles btnDeleteTaxCategory.Click
        If grdViewTaxCategory.IsValidRowHandle(grdViewTaxCategory.FocusedRowHandle) = False Then Exit Sub

        TaxCategory = New TaxCategory
        TaxCategory = bsTaxCategory.Current

        MsgBoxQ.Display("Are You sure you want to delete the selected Tax Category?", frmMsgQ.ImagesType.Forbidden)

        If (MsgBoxQ.ShowDialog() = DialogResult.Yes) Then
            If Fuctions.IsExistWithinTable("tblAccount", "TaxCategory_id", TaxCategory.TaxCategory_id.ToString, "") Then
                MsgBox.Display("Can't delete because related to Account", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Else
                Dim wait As New WaitDialogForm("Deleting Data ..please wait")
                Try
                    Fuctions.Delete(TaxCategory.TaxCategory_id.ToString, "[tblTaxCategory]", "TaxCategory_id")

                    bsTaxCategory.RemoveCurrent()
                    RefreshDataTaxCategory()
                    wait.Close()
                    MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                    MsgBox.ShowDialog()
                Catch ex As Exception
                    wait.Close()
                    MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
                End Try
            End If
        End If
    End Sub
    ''' <summary>
    ''' AddingNew handler for tax categories. The object from NewTaxCategory is both handed to the
    ''' binding source and kept in TaxCategory, which is the object btnSaveTaxCategory_Click saves.
    ''' </summary>
    Private Sub SetDefaultsTaxCategory(sender As Object, _
                       e As System.ComponentModel.AddingNewEventArgs)
        TaxCategory = TaxCategory.NewTaxCategory
        e.NewObject = TaxCategory

    End Sub
    ''' <summary>
    ''' Reloads and rebinds the tax categories and resets the mode to Edit.
    ''' </summary>
    Private Sub RefreshDataTaxCategory()
        TaxCategoryList = ListRespond.TaxCategoryList()
        bsTaxCategory.DataSource = TaxCategoryList
        ScreenModeTaxCategory = ScreenType.Edit
    End Sub

    ''''Contact
    Private Sub grdViewContactList_DoubleClick(sender As Object, e As EventArgs) Handles grdViewContactList.DoubleClick
        ' Only a valid focused row triggers the Edit button's handler.
        If grdViewContactList.IsValidRowHandle(grdViewContactList.FocusedRowHandle) = False Then Exit Sub

        btnEditContact.PerformClick()
    End Sub
    ''' <summary>
    ''' Saves the contact as new or existing according to ScreenModeContact, then passes the whole
    ''' ContactAddressList to Address.SaveList, so the dialog's address changes are stored along
    ''' with the contact.
    ''' </summary>
    Private Sub btnSaveContact_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveContact.Click
        Dim wait As New WaitDialogForm("Saving Data Please Wait")
        Dim _hash As New Hashtable
        Dim _ArrIDs As New ArrayList
        Try
            If IsValidContact() Then


                If ScreenModeContact = ScreenType.AddNew Then
                    Contact.Save(True)
                Else
                    Contact.Save(False)
                End If
                ' SaveList runs after the contact save, so if the contact save throws, no
                ' addresses are written.
                Address.SaveList(ContactAddressList)

                wait.Close()
                MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
                bsContact.EndEdit()
                ScreenModeContact = ScreenType.Edit
                NavigationFrameContactList.SelectedPage = pgContactList
            Else
                wait.Close()
            End If
        Catch ex As Exception
            wait.Close()
            Throw ex

        End Try

    End Sub

    ''' <summary>
    ''' Both names are required, and each is checked and marked separately so both errors can show
    ''' together.
    ''' </summary>
    Private Function IsValidContact() As Boolean
        Dim _result As Boolean = True

        If txtFirstName.Text.Trim = "" Then
            DxErrorProviderContact.SetError(txtFirstName, "Required Field")
            _result = False
        Else
            DxErrorProviderContact.SetError(txtFirstName, "")
        End If

        If txtLastName.Text.Trim = "" Then
            DxErrorProviderContact.SetError(txtLastName, "Required Field")
            _result = False
        Else
            DxErrorProviderContact.SetError(txtLastName, "")
        End If

        Return _result
    End Function
    Private Sub ResetErrorsContact()

        With DxErrorProviderContact
            .SetError(txtFirstName, "")
            .SetError(txtLastName, "")
        End With
    End Sub
    ''' <summary>
    ''' Starts a new contact: AddNew adds a row to bsContact. The address grid gets a list queried
    ''' with Address_id IS NULL instead of a contact id, since the new contact has no stored
    ''' addresses to match.
    ''' </summary>
    Private Sub btnAddContact_Click(sender As Object, e As EventArgs) Handles btnAddContact.Click
        ScreenModeContact = ScreenType.AddNew
        NavigationFrameContactList.SelectedPage = pgContactDetail
        bsContact.AddNew()

        ResetErrorsContact()
        ContactAddressList = ListRespond.AddressList("Address_id IS NULL")
        grdContactAddress.DataSource = ContactAddressList

        txtFirstName.Focus()

    End Sub
    ''' <summary>
    ''' Loads the focused contact's addresses by matching tblAddress ID to the contact's id before
    ''' showing the detail page. ContactAddressList must be filled here, because the address buttons
    ''' and the save handler all read it.
    ''' </summary>
    Private Sub btnEditContact_Click(sender As Object, e As EventArgs) Handles btnEditContact.Click
        If grdViewContactList.IsValidRowHandle(grdViewContactList.FocusedRowHandle) = False Then Exit Sub

        Contact = New Contact
        Contact = bsContact.Current

        ' The criterion is built as text, so for a contact id of 42 it reads ID ='42'.
        ContactAddressList = ListRespond.AddressList("ID ='" & Contact.Contact_id.ToString & "'")
        grdContactAddress.DataSource = ContactAddressList

        ResetErrorsContact()

        If grdViewContactList.IsValidRowHandle(grdViewContactList.FocusedRowHandle) Then
            grdViewContactList.MakeRowVisible(grdViewContactList.FocusedRowHandle, True)
            grdViewContactList.SelectRow(grdViewContactList.FocusedRowHandle)
        End If
        NavigationFrameContactList.SelectedPage = pgContactDetail
    End Sub


    ''' <summary>
    ''' Refuses when any tblInvoice row has this Contact_id. Otherwise it deletes the contact with
    ''' Fuctions.Delete, removes its tblAddress rows with Fuctions.DeletePermanently, and reloads
    ''' the list.
    ''' </summary>
    Private Sub btnDeleteContact_Click(sender As Object, e As EventArgs) Handles btnDeleteContact.Click
        If grdViewContactList.IsValidRowHandle(grdViewContactList.FocusedRowHandle) = False Then Exit Sub

        Contact = New Contact
        Contact = bsContact.Current

        MsgBoxQ.Display("Are You sure you want to delete the selected Contact?", frmMsgQ.ImagesType.Forbidden)

        If (MsgBoxQ.ShowDialog() = DialogResult.Yes) Then
            If Fuctions.IsExistWithinTable("tblInvoice", "Contact_id", Contact.Contact_id.ToString, "") Then
                MsgBox.Display("Can't delete because related to Invoice", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Else
                Dim wait As New WaitDialogForm("Deleting Data ..please wait")
                Try
                    Fuctions.Delete(Contact.Contact_id.ToString, "[tblContacts]", "Contact_id")
                    ' Address rows are linked to the contact through their ID column, which is why
                    ' they are removed by the contact id and not by Address_id.
                    Fuctions.DeletePermanently(Contact.Contact_id.ToString, "[tblAddress]", "ID")
                    bsContact.RemoveCurrent()
                    RefreshDataContact()
                    wait.Close()
                    MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                    MsgBox.ShowDialog()
                Catch ex As Exception
                    wait.Close()
                    MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Like the tax category cancel: leaves the detail page, drops the uncommitted edit and reloads
    ''' contacts from ListRespond.
    ''' </summary>
    Private Sub btnCancelContact_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancelContact.Click
        NavigationFrameContactList.SelectedPage = pgContactList

        bsContact.CancelEdit()
        RefreshDataContact()
        ScreenModeContact = ScreenType.Edit
    End Sub

    ''' <summary>
    ''' AddingNew handler: the object from NewContact becomes both the binding source's new row and
    ''' the Contact field used by the save handler and the address dialogs.
    ''' </summary>
    Private Sub SetDefaultsContact(sender As Object, _
                       e As System.ComponentModel.AddingNewEventArgs)
        Contact = Contact.NewContact
        e.NewObject = Contact

    End Sub
    ''' <summary>
    ''' Reloading ContactList also resets the list that FilterDataContact filters.
    ''' </summary>
    Private Sub RefreshDataContact()
        ContactList = ListRespond.ContactList()
        bsContact.DataSource = ContactList
        ScreenModeContact = ScreenType.Edit
    End Sub

    ''' <summary>
    ''' Opens the address dialog in AddNew mode with the shared ContactAddressList and the contact
    ''' id. On OK, the grid is bound to a new BindingSource over the same list so it shows what the
    ''' dialog put there.
    ''' </summary>
    Private Sub btnAddAddressContact_Click(sender As Object, e As EventArgs) Handles btnAddAddressContact.Click

        Dim f As New frmAddress(ContactAddressList, Contact.Contact_id.ToString)
        With f
            .ScreenName = "Contact"
            .AddressScreenMode = frmAddress.AddressScreenType.AddNew
            .ShowDialog()
            If f.DialogResult = Windows.Forms.DialogResult.OK Then
                bsContactAddress = New BindingSource
                bsContactAddress.DataSource = ContactAddressList
                grdContactAddress.DataSource = bsContactAddress
            End If
        End With
    End Sub
    ''' <summary>
    ''' Edit mode passes the focused row's data source index, so the dialog works on that entry of
    ''' ContactAddressList. On OK, the grid is rebound as for an add.
    ''' </summary>
    Private Sub btnEditAddressContact_Click(sender As Object, e As EventArgs) Handles btnEditAddressContact.Click
        If grdViewContactAddress.IsValidRowHandle(grdViewContactAddress.FocusedRowHandle) = False Then Exit Sub

        Dim f As New frmAddress(ContactAddressList, Contact.Contact_id.ToString)
        With f
            .ScreenName = "Contact"
            .AddressScreenMode = frmAddress.AddressScreenType.Edit
            ' The focused row's position in ContactAddressList is passed, whatever the grid's sort.
            .Index = grdViewContactAddress.GetDataSourceRowIndex(grdViewContactAddress.FocusedRowHandle)
            .ShowDialog()
            If f.DialogResult = Windows.Forms.DialogResult.OK Then
                bsContactAddress = New BindingSource
                bsContactAddress.DataSource = ContactAddressList
                grdContactAddress.DataSource = bsContactAddress
            End If
        End With
    End Sub
    ''' <summary>
    ''' Deletes the focused address from tblAddress at once, by its Address_id and before any
    ''' contact save, then reloads the address list.
    ''' </summary>
    Private Sub btnDeleteAddressContact_Click(sender As Object, e As EventArgs) Handles btnDeleteAddressContact.Click
        If grdViewContactAddress.IsValidRowHandle(grdViewContactAddress.FocusedRowHandle) = False Then Exit Sub

        MsgBoxQ.Display("Are You sure you want to delete the selected Address?", frmMsgQ.ImagesType.Forbidden)

        If (MsgBoxQ.ShowDialog() = DialogResult.Yes) Then
            Dim wait As New WaitDialogForm("Deleting Data ..please wait")
            Try
                ' GetFocusedRowCellValue reads the Address_id column of the focused grid row.
                Fuctions.DeletePermanently(grdViewContactAddress.GetFocusedRowCellValue("Address_id").ToString, "[tblAddress]", "Address_id")
                RefreshDataContactAddress()
                wait.Close()
                MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                MsgBox.ShowDialog()
            Catch ex As Exception
                wait.Close()
                MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            End Try

        End If
    End Sub


    ''' <summary>
    ''' Queries the addresses whose ID equals the current contact's id and rebinds the grid. The
    ''' reload replaces ContactAddressList, so entries held only in the old list are not kept.
    ''' </summary>
    Private Sub RefreshDataContactAddress()
        ContactAddressList = ListRespond.AddressList("ID ='" & Contact.Contact_id.ToString & "'")
        bsContactAddress = New BindingSource With {.DataSource = ContactAddressList}
        grdContactAddress.DataSource = bsContactAddress
    End Sub

    Private Sub txtSearchContact_EditValueChanged(sender As Object, e As EventArgs) Handles txtSearchContact.EditValueChanged
        FilterDataContact()
    End Sub
    ''' <summary>
    ''' A non-empty search box binds a LINQ subset of ContactList whose FullName contains the typed
    ''' text, and an empty box rebinds the full list. String.Contains is case-sensitive, so "ann"
    ''' does not match "Ann Lee".
    ''' </summary>
    Private Sub FilterDataContact()

        If txtSearchContact.Text <> "" Then

            bsContact.DataSource = (From x In ContactList
              Where x.FullName.Contains(txtSearchContact.Text)
              Select x).ToList

            grdContactList.DataSource = bsContact
            grdContactList.Update()
        Else
            bsContact.DataSource = ContactList
            grdContactList.DataSource = bsContact
            grdContactList.Update()
        End If
    End Sub

    ''' <summary>
    ''' No row check is made here, because btnEditAddressContact_Click checks the focused row
    ''' itself.
    ''' </summary>
    Private Sub grdContactAddress_DoubleClick(sender As Object, e As EventArgs) Handles grdContactAddress.DoubleClick
        btnEditAddressContact.PerformClick()
    End Sub

    ''' <summary>
    ''' Stores the focused account's id in AccountId, sets the statement range to the whole current
    ''' month, and loads the statement by calling the refresh handler directly. Example: in February
    ''' of a leap year the range runs from the 1st to the 29th.
    ''' </summary>
    Private Sub btnAccountDetail_Click(sender As Object, e As EventArgs) Handles btnAccountDetails.Click
        If grdviewAccountBalances.IsValidRowHandle(grdviewAccountBalances.FocusedRowHandle) = False Then Exit Sub

        AccountId = grdviewAccountBalances.GetFocusedRowCellValue("Account_id").ToString
        dteFromBalanceDetails.EditValue = New Date(Now.Year, Now.Month, 1)
        Dim dteFirstDateInThisMonth As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Dim strDateFrom As String = dteFirstDateInThisMonth.ToString("yyyy-MM-01")

        ' The last day of the month is the first day plus one month minus one day.
        dteTillAccountDetails.EditValue = dteFirstDateInThisMonth.AddMonths(1).AddDays(-1)

        btnRefreshAccountBalances_Click(Nothing, Nothing)
        lblAccountName.Text = grdviewAccountBalances.GetFocusedRowCellValue("AccountName").ToString
        NavigationFrameAccountBalances.SelectedPage = pgAccountBalancesDetail
    End Sub

    Private Sub grdviewAccountBalances_DoubleClick(sender As Object, e As EventArgs) Handles grdviewAccountBalances.DoubleClick
        If grdviewAccountBalances.IsValidRowHandle(grdviewAccountBalances.FocusedRowHandle) = False Then Exit Sub

        btnAccountDetails.PerformClick()

    End Sub

    ''' <summary>
    ''' Builds a statement for AccountId: a "Balance Brought Forward" row first, then the account's
    ''' transactions in the chosen range, each with a running balance.
    ''' </summary>
    Private Sub btnRefreshAccountBalances_Click(sender As Object, e As EventArgs) Handles btnRefreshAccountBalances.Click
        Dim dtSOA As DataTable
        Dim lstAccount As List(Of Account)

        Dim strCriteria As String
        Dim strCriteria2 As String
        Dim dtBBF As DataTable

        Dim balance As Decimal = 0
        strCriteria = " tblAccount.Account_id = '" & AccountId & "' "
        ' SQL Server style 112 turns ValueDate into eight-character yyyymmdd text, so these
        ' filters compare that text and ignore the time of day. The brought-forward criterion
        ' covers everything dated before the from date.
        strCriteria2 = strCriteria & " AND Convert(VARCHAR(8),ValueDate , 112) < '" & GeneralHelp.SQLdate(dteFromBalanceDetails.DateTime) & "' "

        dtBBF = MyData.GetSOABroughtForward(strCriteria2)
        ' Unless both date editors hold a value, the statement criterion stays as the account
        ' filter alone.
        If dteFromBalanceDetails.EditValue IsNot Nothing AndAlso dteTillAccountDetails.EditValue IsNot Nothing Then
            Dim strAddition As String = " AND Convert(VARCHAR(8),ValueDate , 112) >= '" & GeneralHelp.SQLdate(dteFromBalanceDetails.DateTime) & "' AND Convert(VARCHAR(8), ValueDate, 112) <= '" & GeneralHelp.SQLdate(dteTillAccountDetails.DateTime) & "' "
            strCriteria = strCriteria & strAddition
        End If

        dtSOA = MyData.GetSOA(strCriteria)

        ' A non-empty brought-forward result supplies the opening row. Otherwise the opening debit
        ' and credit stored on the account itself are used.
        If dtBBF.Rows.Count > 0 Then
            AddRowBBF(dtSOA, dtBBF)
        Else
            lstAccount = ListRespond.AccountByAccountID(AccountId)
            AddRowBBFOpening(dtSOA, lstAccount)
        End If

        'calculate
        For i As Integer = 1 To dtSOA.Rows.Count - 1
            ' Row 0 is the brought-forward row inserted above, so the running balance starts from
            ' its Balance, and each later row adds its debit and subtracts its credit. Example:
            ' opening -200, then a debit of 100 gives -100, then a credit of 50 gives -150.
            balance = dtSOA.Rows(i - 1)("Balance") + dtSOA.Rows(i)("Debit") - dtSOA.Rows(i)("Credit")
            dtSOA.Rows(i)("Balance") = balance
            ' AcceptChanges marks the table's rows as unchanged after each update.
            dtSOA.AcceptChanges()

        Next
        grdAccountDetails.DataSource = dtSOA

        ' The last row's Balance is the closing balance for the label, shown with two decimals and
        ' group separators.
        Dim d As Double = dtSOA.Rows(dtSOA.Rows.Count - 1)("Balance")
        If dtSOA.Rows.Count > 0 Then
            lblAccountBalance.Text = d.ToString("n2")

        Else
            lblAccountBalance.Text = 0.ToString("n2")

        End If
    End Sub

    ''' <summary>
    ''' Opens a print preview of the statement grid as currently shown.
    ''' </summary>
    Private Sub btnPrintAccountBalancesDetail_Click(sender As Object, e As EventArgs) Handles btnPrintAccountBalancesDetail.Click
        grdviewAccountDetails.ShowPrintPreview()

    End Sub

    ''' <summary>
    ''' Reloads the balances list before going back, so the list page shows current data.
    ''' </summary>
    Private Sub btnCloseBalanceDetails_Click(sender As Object, e As EventArgs) Handles btnCloseBalanceDetails.Click
        LoadDataAccountBalances()
        NavigationFrameAccountBalances.SelectedPage = pgAccountBalances
    End Sub

    Private Sub btnPrint_Click(sender As Object, e As EventArgs) Handles btnPrint.Click
        grdviewAccountBalances.ShowPrintPreview()

    End Sub

    Private Sub txtSearchAccountBalance_EditValueChanged(sender As Object, e As EventArgs) Handles txtSearchAccountBalance.EditValueChanged
        FilterDataAccountBalances()
    End Sub
    ''' <summary>
    ''' Filters the control's dtSOA table by AccountName; it is not the local of the same name in
    ''' the refresh handler. Single quotes in the search text are doubled so the DataTable.Select
    ''' expression stays well formed, and an empty box reloads the full balances list.
    ''' </summary>
    Private Sub FilterDataAccountBalances()

        If txtSearchAccountBalance.Text <> "" Then

            Dim rows As DataRow() = dtSOA.Select("AccountName LIKE '%" & txtSearchAccountBalance.Text.Trim.Replace("'", "''") & "%' ")
            ' CopyToDataTable throws when there are no rows, so an empty Clone with the same
            ' columns is bound instead.
            grdAccountBalances.DataSource = If(rows.Length > 0, rows.CopyToDataTable(), dtSOA.Clone())
            grdAccountBalances.Update()
        Else
            LoadDataAccountBalances()
        End If
    End Sub

    ''' <summary>
    ''' Only the first row of dtBBF is used. Debit and credit are stored without sign; the balance
    ''' keeps its sign.
    ''' </summary>
    Private Sub AddRowBBF(dt As DataTable, dtBBF As DataTable)
        Dim dtRow As DataRow = dt.NewRow
        dtRow("Description") = "Balance Brought Forward"
        ' Example: a stored debit of -150 becomes 150 here.
        dtRow("Debit") = Math.Abs(dtBBF.Rows(0)("Debit"))
        dtRow("Credit") = Math.Abs(dtBBF.Rows(0)("Credit"))
        dtRow("Balance") = dtBBF.Rows(0)("Balance")

        ' Inserted at index 0 so the running balance loop in the refresh handler starts from it,
        ' and AcceptChanges then marks the new row unchanged.
        dt.Rows.InsertAt(dtRow, 0)
        dt.AcceptChanges()

    End Sub

    ''' <summary>
    ''' As in AddRowBBF, the balance keeps its sign. Example: OpeningDB 300 and OpeningCR 500
    ''' give -200. Only the first account in the list is read.
    ''' </summary>
    Private Sub AddRowBBFOpening(dt As DataTable, OpAccount As List(Of Account))
        ' The opening row is built from the account's stored opening debit and credit.
        Dim dtRow As DataRow = dt.NewRow
        dtRow("Description") = "Balance Brought Forward"
        dtRow("Debit") = OpAccount(0).OpeningDB
        dtRow("Credit") = OpAccount(0).OpeningCR
        dtRow("Balance") = OpAccount(0).OpeningDB - OpAccount(0).OpeningCR

        ' The same position rule as in AddRowBBF applies, so the running balance starts from this
        ' opening row.
        dt.Rows.InsertAt(dtRow, 0)
        dt.AcceptChanges()

    End Sub

End Class
