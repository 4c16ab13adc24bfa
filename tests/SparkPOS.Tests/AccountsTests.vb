Imports System.Data.SqlClient
Imports SparkPOSUI

''' <summary>
''' The accounts screen (UCAccounts) opened from its tile in the main window, driven through its
''' controls, with the results checked in the database.
''' </summary>
Public Class AccountsTests
    Implements IDisposable

    Private Const CashAndBanks As String = "00000000-0000-0000-0000-000000000141"
    Private Const USD As String = "00000000-0000-0000-0000-000000000131"
    Private Const CashAccount As String = "00000000-0000-0000-0000-000000000151"
    Private Main As MainApp
    Private uc As UCAccounts

    ''' <summary>
    ''' Signs in on a fresh database, opens the Accounts tile and opens the accordion's item.
    ''' </summary>
    Private Function Open(Optional ByVal Item As String = "") As UCAccounts
        TestDb.SignedIn()
        TestDb.Messages.Clear()
        TestDb.QuestionAnswer = DialogResult.Yes
        Main = New MainApp
        Main.Show()
        WinView.Controller.Activate(Main.btnAccounts)
        uc = Controls(Of UCAccounts)(Main).Single
        If Item <> "" Then Accordion(Item)
        Return uc
    End Function

    Private Sub Accordion(ByVal Item As String)
        Controls(Of Button)(uc.AccordionControl1).Single(Function(b) b.Text = Item).PerformClick()
    End Sub

    Private Shared Function Controls(Of T As Control)(ByVal Parent As Control) As IEnumerable(Of T)
        Return Parent.Controls.Cast(Of Control).SelectMany(Function(c) If(TypeOf c Is T, {CType(c, T)}, {}).Concat(Controls(Of T)(c)))
    End Function

    ''' <summary>
    ''' Runs Action on the dialog of type T as soon as it is shown (modal dialogs block the test).
    ''' </summary>
    Private Shared Sub WhenShown(Of T As Form)(ByVal Action As Action(Of T))
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
                                 If f Is Nothing Then Return
                                 tmr.Stop()
                                 tmr.Dispose()
                                 Action(f)
                             End Sub
        tmr.Start()
    End Sub

    ''' <summary>
    ''' Types a value into an editor: the editor takes the focus, and the next control focused takes the value to its binding.
    ''' </summary>
    Private Shared Sub Enter(ByVal Editor As DevExpress.XtraEditors.BaseEdit, ByVal Value As Object)
        Editor.Focus()
        Editor.EditValue = Value
    End Sub

    ''' <summary>
    ''' Clicks a button as the mouse does: it takes the focus first.
    ''' </summary>
    Private Shared Sub Click(ByVal Button As DevExpress.XtraEditors.SimpleButton)
        Button.Focus()
        Button.PerformClick()
    End Sub

    Private Shared Sub DoubleClick(ByVal Grid As DevExpress.XtraGrid.GridControl)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Controls(Of DataGridView)(Grid).Single, {EventArgs.Empty})
    End Sub

    Private Shared Sub FocusRow(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Field As String, ByVal Value As Object)
        For i As Integer = 0 To View.RowCount - 1
            If Equals(View.GetRowCellValue(i, Field), Value) Then View.FocusedRowHandle = i : Return
        Next
        Throw New Exception(Value.ToString & " is not in the grid")
    End Sub

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Parameters() As SqlParameter) As Object
        Dim dt As DataTable = Spark.Core.DL.Settings.LoadDatatable(Sql, Parameters)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Private Shared Function NewTaxCategory(ByVal Name As String) As Guid
        Dim id As Guid = Guid.NewGuid
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblTaxCategory (TaxCategory_id, TaxCategoryName, Rate) VALUES (@id, @n, 11)", New SqlParameter("@id", id), New SqlParameter("@n", Name))
        Return id
    End Function

    ''' <summary>
    ''' A voucher (tblJV) on ValueDate with one line (tblJVDetail) of the account.
    ''' </summary>
    Private Shared Sub JournalLine(ByVal Account_id As String, ByVal ValueDate As Date, ByVal DC As String, ByVal Amount As Decimal, ByVal Description As String)
        Dim Jv_id As Guid = Guid.NewGuid
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblJV (Jv_id, JvType_id, SysRef, ValueDate, Description) VALUES (@jv, '00000000-0000-0000-0000-000000000171', 1, @d, @desc)",
                                          New SqlParameter("@jv", Jv_id), New SqlParameter("@d", ValueDate), New SqlParameter("@desc", Description))
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblJVDetail (Jv_id, Account_id, DC, Amount, AmountFirstBase) VALUES (@jv, @acc, @dc, @a, @a)",
                                          New SqlParameter("@jv", Jv_id), New SqlParameter("@acc", New Guid(Account_id)), New SqlParameter("@dc", DC), New SqlParameter("@a", Amount))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Main IsNot Nothing Then Main.Dispose()
    End Sub

    <Fact>
    Public Sub Accordion_opens_each_tab_and_a_closed_tab_comes_back()
        Open("Account List")
        For Each Item In {"Account Type", "Contact List", "Tax Category", "Account Balances"}
            Accordion(Item)
        Next
        Assert.Equal({"Account List", "Account Type", "Contact List", "Tax Category", "Account Balances"}, uc.XtraTabPage.TabPages.Select(Function(p) p.Text).ToArray)
        Assert.Same(uc.XtraAccountBalances, uc.XtraTabPage.SelectedTabPage)
        uc.XtraTabPage.SelectedTabPage = uc.XtraContactList
        uc.XtraTabPage.Controls.OfType(Of Button).Single(Function(b) b.Text = "x").PerformClick()
        Assert.False(uc.XtraTabPage.TabPages.Contains(uc.XtraContactList))
        Accordion("Contact List")
        Assert.Same(uc.XtraContactList, uc.XtraTabPage.SelectedTabPage)
        Assert.Equal(5, uc.XtraTabPage.TabPages.Count)
    End Sub

    <Fact>
    Public Sub Account_list_adds_an_account_with_the_next_number_and_an_address_then_searches_and_edits_it()
        Open()
        Dim Tax As Guid = NewTaxCategory("VAT 11")
        Accordion("Account List")
        Click(uc.btnAddAccount)
        Enter(uc.LookupAccountType, New Guid(CashAndBanks))
        Enter(uc.txtAccountName, "Acme Trading")
        Assert.Equal("3", uc.txtacnbr.Text)
        Enter(uc.cboAccountTitle, "Mr.")
        Enter(uc.LookUpAccountCurr, New Guid(USD))
        Enter(uc.LookUpTaxCategory, Tax)
        Enter(uc.spnAccountOpeningDB, 250D)
        uc.XtraTabControl1.SelectedTabPage = uc.XtraTabAccountAddress
        WhenShown(Of frmAddress)(Sub(f)
                                     f.txtStreet.EditValue = "Main St"
                                     f.txtCity.EditValue = "Beirut"
                                     f.btnSave.PerformClick()
                                 End Sub)
        Click(uc.btnAddAddressAccount)
        Assert.Equal(1, uc.grdViewAccountAddress.RowCount)
        Click(uc.btnSaveAccount)
        Dim id As Object = Scalar("SELECT Account_id FROM tblAccount WHERE AccountName = 'Acme Trading' AND acnbr = 3 AND Title = 'Mr.' AND OpeningDB = 250 AND AccountType_id = @t AND TaxCategory_id = @x AND Curr_id = @c",
                                  New SqlParameter("@t", New Guid(CashAndBanks)), New SqlParameter("@x", Tax), New SqlParameter("@c", New Guid(USD)))
        Assert.NotNull(id)
        Assert.Equal("Beirut", Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", id)))
        Assert.Same(uc.pgAccountList, uc.NavigationFrameAccountList.SelectedPage)

        uc.txtSearchAccount.Text = "Acme"
        Assert.Equal(1, uc.grdViewAccountList.RowCount)
        DoubleClick(uc.grdAccountList)
        Assert.Same(uc.pgAccountDetail, uc.NavigationFrameAccountList.SelectedPage)
        Assert.Equal("Acme Trading", uc.txtAccountName.Text)
        Assert.Equal(1, uc.grdViewAccountAddress.RowCount)
        Click(uc.btnDeleteAddressAccount)
        Assert.Equal(0, uc.grdViewAccountAddress.RowCount)
        Assert.Null(Scalar("SELECT City FROM tblAddress WHERE ID = @id", New SqlParameter("@id", id)))
        Enter(uc.txtAccountPhone1, "555")
        Click(uc.btnSaveAccount)
        Assert.Equal("555", Scalar("SELECT Phone1 FROM tblAccount WHERE Account_id = @id", New SqlParameter("@id", id)))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblAccount WHERE AccountName = 'Acme Trading'")))
    End Sub

End Class
