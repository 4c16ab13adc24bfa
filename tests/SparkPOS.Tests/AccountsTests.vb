Imports System.Data.SqlClient
Imports SparkPOSUI

''' <summary>
''' The accounts screen (UCAccounts) opened from its tile in the main window, driven through its
''' controls, with the results checked in the database.
''' </summary>
Public Class AccountsTests
    Implements IDisposable

    ''' <summary>
    ''' Ids of rows already in the seeded database; the tests turn them into Guids for SQL
    ''' parameters and for matching grid cells.
    ''' </summary>
    Private Const CashAndBanks As String = "00000000-0000-0000-0000-000000000141"
    Private Const USD As String = "00000000-0000-0000-0000-000000000131"
    Private Const CashAccount As String = "00000000-0000-0000-0000-000000000151"
    ''' <summary>
    ''' Open creates Main and Dispose releases it; uc is the one accounts screen Open finds inside
    ''' it, and every test drives that instance.
    ''' </summary>
    Private Main As MainApp
    Private uc As UCAccounts

    ''' <summary>
    ''' Signs in on a fresh database, opens the Accounts tile and opens the accordion's item.
    ''' </summary>
    Private Sub Open(Optional ByVal Item As String = "")
        ' xUnit builds a new instance for each test, so all of this runs afresh each time.
        ' Messages is cleared so asserts see only this test's messages, and questions are answered
        ' Yes unless a test says otherwise.
        TestDb.SignedIn()
        TestDb.Messages.Clear()
        TestDb.QuestionAnswer = DialogResult.Yes
        Main = New MainApp
        Main.Show()
        WinView.Controller.Activate(Main.btnAccounts)
        ' Single fails at once if activating the tile put no accounts screen, or more than one,
        ' into the window.
        uc = Controls(Of UCAccounts)(Main).Single
        If Item <> "" Then Accordion(Item)
    End Sub

    Private Sub Accordion(ByVal Item As String)
        ' Accordion items are found as plain Buttons by their text at any depth; Single throws
        ' when none or several match.
        Controls(Of Button)(uc.AccordionControl1).Single(Function(b) b.Text = Item).PerformClick()
    End Sub

    Private Shared Function Controls(Of T As Control)(ByVal Parent As Control) As IEnumerable(Of T)
        ' Walks depth first: each child is yielded when it is a T, then the matches below it, so
        ' parents come before their children.
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(c) If(TypeOf c Is T, {CType(c, T)}, {}).Concat(Controls(Of T)(c)))
    End Function

    ''' <summary>
    ''' Runs Action on the next window that Match accepts as soon as it is shown (modal dialogs block the test).
    ''' </summary>
    Private Shared Sub WhenShown(ByVal Match As Func(Of Form, Boolean), ByVal Action As Action(Of Form))
        ' A WinForms timer keeps ticking while a modal dialog's own message loop runs, so it can
        ' reach a window that the test's click is blocked on; arm it before that click.
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso Match(x))
                                 If f Is Nothing Then Return
                                 ' The timer is stopped and disposed before Action runs, so Action
                                 ' runs once even if it shows another window.
                                 tmr.Stop()
                                 tmr.Dispose()
                                 Action(f)
                             End Sub
        tmr.Start()
    End Sub

    Private Shared Sub WhenShown(Of T As Form)(ByVal Action As Action(Of T))
        ' The first visible window of type T, or of a type derived from it, is taken.
        WhenShown(Function(f) TypeOf f Is T, Sub(f) Action(CType(f, T)))
    End Sub

    ''' <summary>
    ''' Types a value into an editor: the editor takes the focus, and the next control focused takes the value to its binding.
    ''' </summary>
    Private Shared Sub Enter(ByVal Editor As DevExpress.XtraEditors.BaseEdit, ByVal Value As Object)
        Editor.Focus()
        ' The value stays in the editor until the focus moves on, so the last Enter must be
        ' followed by a Click or another Enter before a save.
        Editor.EditValue = Value
    End Sub

    ''' <summary>
    ''' Clicks a button as the mouse does: it takes the focus first.
    ''' </summary>
    Private Shared Sub Click(ByVal Button As DevExpress.XtraEditors.SimpleButton)
        ' Taking the focus ends editing in the editor that Enter last filled, so its value reaches
        ' the binding before the button's handler runs.
        Button.Focus()
        Button.PerformClick()
    End Sub

    Private Shared Sub DoubleClick(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView)
        ' Raises DoubleClick on the first DataGridView inside the view's control through the
        ' protected OnDoubleClick. Tests set the row first, with FocusRow or with a search that
        ' leaves one row.
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(View.ViewControl.Controls.OfType(Of DataGridView).First, {EventArgs.Empty})
    End Sub

    Private Shared Sub FocusRow(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Field As String, ByVal Value As Object)
        ' Only visible row handles 0 to RowCount - 1 are scanned, so rows hidden by a search are
        ' not found; the first match wins.
        For i As Integer = 0 To View.RowCount - 1
            ' Shared Equals compares boxed values, so a Guid matches an equal Guid but never a
            ' String.
            If Equals(View.GetRowCellValue(i, Field), Value) Then View.FocusedRowHandle = i : Return
        Next
        ' A missing row fails the test here instead of leaving the old row focused for the next
        ' click.
        Throw New Exception(Value.ToString & " is not in the grid")
    End Sub

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Parameters() As SqlParameter) As Object
        Dim dt As DataTable = Spark.Core.DL.Settings.LoadDatatable(Sql, Parameters)
        ' No rows gives Nothing, which Assert.Null uses to check that a row is gone; a NULL column
        ' comes back as DBNull.Value instead.
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Private Shared Function NewTaxCategory(ByVal Name As String) As Guid
        Dim id As Guid = Guid.NewGuid
        ' The rate is fixed at 11; callers only need the returned id.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblTaxCategory (TaxCategory_id, TaxCategoryName, Rate) VALUES (@id, @n, 11)", New SqlParameter("@id", id), New SqlParameter("@n", Name))
        Return id
    End Function

    ''' <summary>
    ''' A voucher (tblJV) on ValueDate with one line (tblJVDetail) of the account.
    ''' </summary>
    Private Shared Sub JournalLine(ByVal Account_id As String, ByVal ValueDate As Date, ByVal DC As String, ByVal Amount As Decimal, ByVal Description As String)
        Dim Jv_id As Guid = Guid.NewGuid
        ' The description goes on the voucher, and the statement grid shows it for each line.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblJV (Jv_id, JvType_id, SysRef, ValueDate, Description) VALUES (@jv, '00000000-0000-0000-0000-000000000171', 1, @d, @desc)",
                                          New SqlParameter("@jv", Jv_id), New SqlParameter("@d", ValueDate), New SqlParameter("@desc", Description))
        ' Amount fills both Amount and AmountFirstBase; in the balance test D adds to the balance
        ' and C takes from it. New Guid throws on a malformed id.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblJVDetail (Jv_id, Account_id, DC, Amount, AmountFirstBase) VALUES (@jv, @acc, @dc, @a, @a)",
                                          New SqlParameter("@jv", Jv_id), New SqlParameter("@acc", New Guid(Account_id)), New SqlParameter("@dc", DC), New SqlParameter("@a", Amount))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Main is Nothing when Open did not get as far as creating it.
        If Main IsNot Nothing Then Main.Dispose()
    End Sub

    <Fact>
    Public Sub Accordion_opens_each_tab_and_a_closed_tab_comes_back()
        Open("Account List")
        ' Each click adds a page in click order, and the last page opened is the selected one.
        For Each Item In {"Account Type", "Contact List", "Tax Category", "Account Balances"}
            Accordion(Item)
        Next
        Assert.Equal({"Account List", "Account Type", "Contact List", "Tax Category", "Account Balances"}, uc.XtraTabPage.TabPages.Select(Function(p) p.Text).ToArray)
        Assert.Same(uc.XtraAccountBalances, uc.XtraTabPage.SelectedTabPage)
        uc.XtraTabPage.SelectedTabPage = uc.XtraContactList
        ' The close button is a plain Button with the text x among the tab control's children; it
        ' closes the selected page, here Contact List.
        uc.XtraTabPage.Controls.OfType(Of Button).Single(Function(b) b.Text = "x").PerformClick()
        Assert.False(uc.XtraTabPage.TabPages.Contains(uc.XtraContactList))
        ' The closed page comes back selected, and the count of 5 shows it is not added twice.
        Accordion("Contact List")
        Assert.Same(uc.XtraContactList, uc.XtraTabPage.SelectedTabPage)
        Assert.Equal(5, uc.XtraTabPage.TabPages.Count)
    End Sub

    <Fact>
    Public Sub Account_list_adds_an_account_with_the_next_number_and_an_address_then_searches_and_edits_it()
        Open()
        ' Inserted before the Account List item is opened, so the category exists when that page
        ' is first shown.
        Dim Tax As Guid = NewTaxCategory("VAT 11")
        Accordion("Account List")
        Click(uc.btnAddAccount)
        Enter(uc.LookupAccountType, New Guid(CashAndBanks))
        Enter(uc.txtAccountName, "Acme Trading")
        ' With the seeded data, the test expects the next number shown for this type to be 3.
        Assert.Equal("3", uc.txtacnbr.Text)
        Enter(uc.cboAccountTitle, "Mr.")
        Enter(uc.LookUpAccountCurr, New Guid(USD))
        Enter(uc.LookUpTaxCategory, Tax)
        Enter(uc.spnAccountOpeningDB, 250D)
        uc.XtraTabControl1.SelectedTabPage = uc.XtraTabAccountAddress
        ' Armed before the add-address click, which blocks until the dialog closes.
        WhenShown(Of frmAddress)(Sub(f)
                                     f.txtStreet.EditValue = "Main St"
                                     f.txtCity.EditValue = "Beirut"
                                     f.btnSave.PerformClick()
                                 End Sub)
        Click(uc.btnAddAddressAccount)
        ' The address is held in the grid until the save, which stores it in tblAddress under the
        ' account's id.
        Assert.Equal(1, uc.grdViewAccountAddress.RowCount)
        Click(uc.btnSaveAccount)
        ' Every entered field is in the WHERE clause, so one wrong column makes id Nothing.
        Dim id As Object = Scalar("SELECT Account_id FROM tblAccount WHERE AccountName = 'Acme Trading' AND acnbr = 3 AND Title = 'Mr.' AND OpeningDB = 250 AND AccountType_id = @t AND TaxCategory_id = @x AND Curr_id = @c",
                                  New SqlParameter("@t", New Guid(CashAndBanks)), New SqlParameter("@x", Tax), New SqlParameter("@c", New Guid(USD)))
        Assert.NotNull(id)
        Assert.Equal("Beirut", Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", id)))
        Assert.Same(uc.pgAccountList, uc.NavigationFrameAccountList.SelectedPage)

        ' The search filters at once, leaving the one row that DoubleClick opens.
        uc.txtSearchAccount.Text = "Acme"
        Assert.Equal(1, uc.grdViewAccountList.RowCount)
        DoubleClick(uc.grdViewAccountList)
        Assert.Same(uc.pgAccountDetail, uc.NavigationFrameAccountList.SelectedPage)
        Assert.Equal("Acme Trading", uc.txtAccountName.Text)
        Assert.Equal(1, uc.grdViewAccountAddress.RowCount)
        Click(uc.btnDeleteAddressAccount)
        Assert.Equal(0, uc.grdViewAccountAddress.RowCount)
        ' Deleting an address removes its row at once, before the account is saved again.
        Assert.Null(Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", id)))
        uc.XtraTabControl1.SelectedTabPage = uc.XtraTabAccountContact
        Enter(uc.txtAccountPhone1, "555")
        Click(uc.btnSaveAccount)
        Assert.Equal("555", Scalar("SELECT Phone1 FROM tblAccount WHERE Account_id = @id", New SqlParameter("@id", id)))
        ' The second save updated the row, and no second Acme Trading was inserted.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblAccount WHERE AccountName = 'Acme Trading'")))
    End Sub

    <Fact>
    Public Sub Account_list_deletes_only_unused_accounts_with_their_addresses_and_collapses_the_groups()
        Open()
        For Each City In {"Tyre", "Jbeil"}
            ' Both addresses use the Cash account's id as their ID.
            Spark.Core.DL.Settings.RunCommand("INSERT INTO tblAddress (ID, City) VALUES (@id, @c)", New SqlParameter("@id", New Guid(CashAccount)), New SqlParameter("@c", City))
        Next
        ' An invoice that refers to a seeded account makes that account undeletable.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblInvoice (Account_id, inv_sysref) VALUES ('00000000-0000-0000-0000-000000000152', 1)")
        Accordion("Account List")
        FocusRow(uc.grdViewAccountList, "AccountName", "Cash")
        DoubleClick(uc.grdViewAccountList)
        uc.XtraTabControl1.SelectedTabPage = uc.XtraTabAccountAddress
        Assert.Equal(2, uc.grdViewAccountAddress.RowCount)
        Click(uc.btnDeleteAddressAccount)
        Assert.Equal(1, uc.grdViewAccountAddress.RowCount)
        Click(uc.btnCancelAccount)

        TestDb.Messages.Clear()
        FocusRow(uc.grdViewAccountList, "AccountName", "Visa")
        Click(uc.btnDeleteAccount)
        ' The question comes first and the refusal second, so usage is checked only after the user
        ' confirms.
        Assert.Equal({"Are You sure you want to delete the selected Account?", "Can't delete because related to Invoice"}, TestDb.Messages)
        Assert.False(CBool(Scalar("SELECT Deleted FROM tblAccount WHERE AccountName = 'Visa'")))

        ' Answering No leaves the row untouched; the focus stays on Cash, so the Yes click below
        ' deletes it.
        TestDb.QuestionAnswer = DialogResult.No
        FocusRow(uc.grdViewAccountList, "AccountName", "Cash")
        Click(uc.btnDeleteAccount)
        Assert.False(CBool(Scalar("SELECT Deleted FROM tblAccount WHERE AccountName = 'Cash'")))
        TestDb.QuestionAnswer = DialogResult.Yes
        Click(uc.btnDeleteAccount)
        ' Delete sets the Deleted flag and also removes the account's remaining address.
        Assert.True(CBool(Scalar("SELECT Deleted FROM tblAccount WHERE AccountName = 'Cash'")))
        Assert.Null(Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", New Guid(CashAccount))))
        ' The five seeded accounts less Cash leave 4 rows.
        Assert.Equal(4, uc.grdViewAccountList.RowCount)

        Click(uc.btnCollapseAccountList)
        ' Row handle -1 is the first group row, so this checks that collapse and expand act on the
        ' groups.
        Assert.False(uc.grdViewAccountList.GetRowExpanded(-1))
        Click(uc.btnExpandAccountList)
        Assert.True(uc.grdViewAccountList.GetRowExpanded(-1))
    End Sub

    <Fact>
    Public Sub Account_detail_requires_number_name_currency_type_and_tax_category_and_CtrlD_offers_the_nationalities_in_use()
        Open()
        ' This gives Ctrl+D exactly one nationality in use to offer.
        Spark.Core.DL.Settings.RunCommand("UPDATE tblAccount SET Nationality = N'Lebanese' WHERE Account_id = @id", New SqlParameter("@id", New Guid(CashAccount)))
        Accordion("Account List")
        Click(uc.btnAddAccount)
        ' Clears the prefilled number, so all five required fields are empty.
        Enter(uc.txtacnbr, "")
        Click(uc.btnSaveAccount)
        For Each Editor As Control In {uc.txtacnbr, uc.txtAccountName, uc.LookUpAccountCurr, uc.LookupAccountType, uc.LookUpTaxCategory}
            Assert.Equal("Required Field", uc.DxErrorProviderAccount.GetError(Editor))
        Next
        Assert.Same(uc.pgAccountDetail, uc.NavigationFrameAccountList.SelectedPage)
        ' The screen is still on the detail page and only the five seeded accounts exist, so
        ' nothing was saved.
        Assert.Equal(5, CInt(Scalar("SELECT COUNT(*) FROM tblAccount")))

        uc.cboNationality.Focus()
        ' Raises KeyDown with Ctrl+D through the protected OnKeyDown, as a key press in the
        ' focused combo would.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(uc.cboNationality, {New KeyEventArgs(Keys.Control Or Keys.D)})
        Assert.Equal({"Lebanese"}, uc.cboNationality.Properties.Items.Cast(Of Object).Select(Function(x) x.ToString))
        Click(uc.btnCancelAccount)
        Assert.Same(uc.pgAccountList, uc.NavigationFrameAccountList.SelectedPage)
        Assert.Equal(5, uc.grdViewAccountList.RowCount)
    End Sub

    <Fact>
    Public Sub Account_types_add_edit_delete_unused_ones_and_bulk_add()
        Open("Account Type")
        Click(uc.btnAddAccounType)
        ' A new type with no prefix is refused, with an error on the prefix editor.
        Click(uc.btnSaveAccountType)
        Assert.Equal("Required Field", uc.DxErrorProviderAccountType.GetError(uc.txtAccountTypePrefix))
        Enter(uc.txtAccountTypePrefix, "7")
        Enter(uc.rgAccType, 8)
        Click(uc.btnSaveAccountType)
        Dim id As Object = Scalar("SELECT AccountType_id FROM tblAccountType WHERE AccountTypePrefix = '7' AND AccType = 8")
        Assert.NotNull(id)

        FocusRow(uc.grdViewAccountType, "AccountType_id", id)
        Click(uc.btnEditAccounType)
        Enter(uc.txtAccountTypePrefix, "8")
        Click(uc.btnSaveAccountType)
        Assert.Equal("8", Scalar("SELECT AccountTypePrefix FROM tblAccountType WHERE AccountType_id = @id", New SqlParameter("@id", id)))
        Click(uc.btnEditAccounType)
        Enter(uc.txtAccountTypePrefix, "9")
        ' Cancel drops the edit, so the stored prefix stays 8.
        Click(uc.btnCancelAccountType)
        Assert.Equal("8", Scalar("SELECT AccountTypePrefix FROM tblAccountType WHERE AccountType_id = @id", New SqlParameter("@id", id)))

        FocusRow(uc.grdViewAccountType, "AccountType_id", New Guid(CashAndBanks))
        ' The seeded Cash and Banks type is used by accounts, so only the refusal message follows.
        Click(uc.btnDeleteAccounType)
        Assert.Contains("Can't delete because related to Account", TestDb.Messages)
        Assert.False(CBool(Scalar("SELECT Deleted FROM tblAccountType WHERE AccountType_id = @id", New SqlParameter("@id", New Guid(CashAndBanks)))))
        FocusRow(uc.grdViewAccountType, "AccountType_id", id)
        Click(uc.btnDeleteAccounType)
        Assert.True(CBool(Scalar("SELECT Deleted FROM tblAccountType WHERE AccountType_id = @id", New SqlParameter("@id", id))))

        WhenShown(Of frmBulkUpdate)(Sub(f)
                                        ' Each memo line is expected to become one type with
                                        ' AccType 1.
                                        f.memoBulkUpdate.Text = "Banks" & Environment.NewLine & "Loans"
                                        f.btnSave.PerformClick()
                                    End Sub)
        Click(uc.btnBulkUpdateAccounType)
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM tblAccountType WHERE AccountTypeName IN ('Banks', 'Loans') AND AccType = 1")))
        Assert.Equal(6, uc.grdViewAccountType.RowCount)
    End Sub

    <Fact>
    Public Sub Tax_categories_add_edit_and_delete_unused_ones_with_a_name_and_a_rate_not_below_zero()
        Dim Used As Guid
        Open()
        Used = NewTaxCategory("VAT 11")
        ' Linking the category to Cash is what makes it undeletable later in the test.
        Spark.Core.DL.Settings.RunCommand("UPDATE tblAccount SET TaxCategory_id = @t WHERE Account_id = @id", New SqlParameter("@t", Used), New SqlParameter("@id", New Guid(CashAccount)))
        Accordion("Tax Category")
        Click(uc.btnAddTaxCategory)
        Enter(uc.spnTaxCategoryRate, -1D)
        ' One save reports both the missing name and the negative rate.
        Click(uc.btnSaveTaxCategory)
        Assert.Equal("Required Field", uc.DxErrorProviderTaxCategory.GetError(uc.txtTaxCategoryName))
        Assert.Equal("Rate can't be less than zero", uc.DxErrorProviderTaxCategory.GetError(uc.spnTaxCategoryRate))
        Enter(uc.txtTaxCategoryName, "Exempt")
        ' Zero is accepted; only rates below zero are refused.
        Enter(uc.spnTaxCategoryRate, 0D)
        Click(uc.btnSaveTaxCategory)
        Dim id As Object = Scalar("SELECT TaxCategory_id FROM tblTaxCategory WHERE TaxCategoryName = 'Exempt' AND Rate = 0")
        Assert.NotNull(id)

        FocusRow(uc.grdViewTaxCategory, "TaxCategory_id", id)
        DoubleClick(uc.grdViewTaxCategory)
        Enter(uc.spnTaxCategoryRate, 5D)
        Click(uc.btnSaveTaxCategory)
        Assert.Equal(5D, CDec(Scalar("SELECT Rate FROM tblTaxCategory WHERE TaxCategory_id = @id", New SqlParameter("@id", id))))

        FocusRow(uc.grdViewTaxCategory, "TaxCategory_id", Used)
        Click(uc.btnDeleteTaxCategory)
        Assert.Contains("Can't delete because related to Account", TestDb.Messages)
        FocusRow(uc.grdViewTaxCategory, "TaxCategory_id", id)
        Click(uc.btnDeleteTaxCategory)
        ' Only VAT 11 is left in the grid, and it is the one live category in the table.
        Assert.Equal({"VAT 11"}, Enumerable.Range(0, uc.grdViewTaxCategory.RowCount).Select(Function(h) uc.grdViewTaxCategory.GetRowCellValue(h, "TaxCategoryName")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblTaxCategory WHERE Deleted = 0")))
    End Sub

    <Fact>
    Public Sub Contacts_add_with_an_address_search_edit_and_delete_those_no_invoice_uses()
        Open()
        Dim Mona As Guid = Guid.NewGuid
        ' The contact and its address share one id, as the later checks on tblAddress.ID expect.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblContacts (Contact_id, FirstName, LastName, FullName) VALUES (@id, N'Mona', N'Saad', N'Mona Saad')", New SqlParameter("@id", Mona))
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblAddress (ID, City) VALUES (@id, N'Zahle')", New SqlParameter("@id", Mona))
        Accordion("Contact List")
        ' No row is focused first, so the row focused on load is opened; the checks below expect
        ' it to be Mona's.
        DoubleClick(uc.grdViewContactList)
        uc.XtraTabControl2.SelectedTabPage = uc.XtraTabPage2
        Click(uc.btnDeleteAddressContact)
        Assert.Equal(0, uc.grdViewContactAddress.RowCount)
        Assert.Null(Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", Mona)))
        Click(uc.btnCancelContact)

        Click(uc.btnAddContact)
        Enter(uc.txtFirstName, "Rami")
        Enter(uc.txtLastName, "Haddad")
        Enter(uc.txtContactDocument, "P-123")
        uc.XtraTabControl2.SelectedTabPage = uc.XtraTabPage2
        WhenShown(Of frmAddress)(Sub(f)
                                     f.txtCity.EditValue = "Sidon"
                                     f.spnFloor.EditValue = 3D
                                     f.btnSave.PerformClick()
                                 End Sub)
        Click(uc.btnAddAddressContact)
        Click(uc.btnSaveContact)
        ' FullName is expected to be the first and last names joined by a space.
        Dim id As Object = Scalar("SELECT Contact_id FROM tblContacts WHERE FullName = 'Rami Haddad' AND DocumentNumber = 'P-123'")
        Assert.NotNull(id)
        Assert.Equal(3, CInt(Scalar("SELECT Floor FROM tblAddress WHERE ID = @id AND City = 'Sidon'", New SqlParameter("@id", id))))

        uc.txtSearchContact.Text = "Rami"
        Assert.Equal(1, uc.grdViewContactList.RowCount)
        DoubleClick(uc.grdViewContactList)
        Assert.Equal("Rami Haddad", uc.txtFullName.Text)
        ' Armed before the edit click. Only Street changes, and City must still be Sidon for the
        ' check below to find the row.
        WhenShown(Of frmAddress)(Sub(f)
                                     f.txtStreet.EditValue = "Port St"
                                     f.btnSave.PerformClick()
                                 End Sub)
        uc.XtraTabControl2.SelectedTabPage = uc.XtraTabPage2
        Click(uc.btnEditAddressContact)
        uc.XtraTabControl2.SelectedTabPage = uc.XtraTabPage3
        Enter(uc.txtContactNote, "VIP")
        Click(uc.btnSaveContact)
        Assert.Equal("VIP", Scalar("SELECT Note FROM tblContacts WHERE Contact_id = @id", New SqlParameter("@id", id)))
        Assert.Equal("Port St", Scalar("SELECT Street FROM tblAddress WHERE ID = @id AND City = 'Sidon'", New SqlParameter("@id", id)))

        ' One invoice for the contact blocks its delete; clearing tblInvoice lets the next delete
        ' go ahead.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblInvoice (Contact_id, inv_sysref) VALUES (@id, 1)", New SqlParameter("@id", id))
        Click(uc.btnDeleteContact)
        Assert.Contains("Can't delete because related to Invoice", TestDb.Messages)
        Spark.Core.DL.Settings.RunCommand("DELETE FROM tblInvoice")
        Click(uc.btnDeleteContact)
        ' The contact is flagged Deleted while its address row is removed.
        Assert.True(CBool(Scalar("SELECT Deleted FROM tblContacts WHERE Contact_id = @id", New SqlParameter("@id", id))))
        Assert.Null(Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", id)))
    End Sub

    <Fact>
    Public Sub Account_balances_add_the_journal_to_the_opening_and_the_statement_brings_the_balance_forward()
        Open()
        ' An opening of 100 plus debits of 50 and 30, against a credit of 200, gives Cash a Debit
        ' of 180, a Credit of 200 and a Balance of -20.
        Spark.Core.DL.Settings.RunCommand("UPDATE tblAccount SET OpeningDB = 100 WHERE Account_id = @id", New SqlParameter("@id", New Guid(CashAccount)))
        JournalLine(CashAccount, #1/10/2026#, "D", 50, "January sales")
        JournalLine(CashAccount, #2/5/2026#, "D", 30, "February sales")
        JournalLine(CashAccount, #2/20/2026#, "C", 200, "Bank deposit")
        ' A credit of 12.5 on another account, which the VA search isolates at -12.5.
        JournalLine("00000000-0000-0000-0000-000000000153", #2/20/2026#, "C", 12.5D, "VAT")
        Accordion("Account Balances")
        Dim v As DevExpress.XtraGrid.Views.Grid.GridView = uc.grdviewAccountBalances
        FocusRow(v, "AccountName", "Cash")
        Assert.Equal({180D, 200D, -20D}, {"Debit", "Credit", "Balance"}.Select(Function(f) CDec(v.GetFocusedRowCellValue(f))))
        uc.txtSearchAccountBalance.Text = "VA"
        Assert.Equal(1, v.RowCount)
        Assert.Equal(-12.5D, CDec(v.GetRowCellValue(0, "Balance")))
        uc.txtSearchAccountBalance.Text = ""
        Assert.Equal(5, v.RowCount)

        Dim Preview As String = Nothing
        ' The preview is the modal window with exactly one TextBox; closing it lets the print
        ' click return.
        WhenShown(Function(f) f.Modal AndAlso f.Controls.OfType(Of TextBox).Count = 1, Sub(f)
                                                  Preview = f.Controls.OfType(Of TextBox).Single.Text
                                                  f.Close()
                                              End Sub)
        Click(uc.btnPrint)
        Assert.Contains("Cash", Preview)

        FocusRow(v, "AccountName", "Cash")
        DoubleClick(v)
        Assert.Same(uc.pgAccountBalancesDetail, uc.NavigationFrameAccountBalances.SelectedPage)
        Assert.Equal("Cash", uc.lblAccountName.Text)
        ' For February, January's debit joins the brought-forward row: 100 + 50 = 150, then 150 +
        ' 30 = 180 and 180 - 200 = -20.
        uc.dteFromBalanceDetails.EditValue = #2/1/2026#
        uc.dteTillAccountDetails.EditValue = #2/28/2026#
        Click(uc.btnRefreshAccountBalances)
        Dim d As DevExpress.XtraGrid.Views.Grid.GridView = uc.grdviewAccountDetails
        Assert.Equal({"Balance Brought Forward", "February sales", "Bank deposit"}, Enumerable.Range(0, d.RowCount).Select(Function(h) d.GetRowCellValue(h, "Description")))
        Assert.Equal({150D, 180D, -20D}, Enumerable.Range(0, d.RowCount).Select(Function(h) CDec(d.GetRowCellValue(h, "Balance"))))
        Assert.Equal("-20.00", uc.lblAccountBalance.Text)
        uc.dteFromBalanceDetails.EditValue = #1/1/2026#
        Click(uc.btnRefreshAccountBalances)
        ' From 1 January, the brought-forward row holds only the opening 100.
        Assert.Equal({100D, 150D, 180D, -20D}, Enumerable.Range(0, d.RowCount).Select(Function(h) CDec(d.GetRowCellValue(h, "Balance"))))
        ' A negative balance is brought forward with its sign.
        JournalLine(CashAccount, #3/5/2026#, "D", 5, "Refund")
        uc.dteFromBalanceDetails.EditValue = #3/1/2026#
        uc.dteTillAccountDetails.EditValue = #3/31/2026#
        Click(uc.btnRefreshAccountBalances)
        ' March starts from -20, and the refund debit of 5 gives -15.
        Assert.Equal({-20D, -15D}, Enumerable.Range(0, d.RowCount).Select(Function(h) CDec(d.GetRowCellValue(h, "Balance"))))
        Click(uc.btnCloseBalanceDetails)
        Assert.Same(uc.pgAccountBalances, uc.NavigationFrameAccountBalances.SelectedPage)
    End Sub

End Class
