' When the control loads, it hides its five tab pages, binds four grids to their binding sources,
' and hooks handlers that fill in defaults for new rows. Each menu button then puts its area into
' edit mode, clears old errors, and loads data. It then shows the list page and adds its tab back,
' selecting it.
Partial Public Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private Sub UCAccounts_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Removing the pages at load means no tab is visible until a button adds it back.
        XtraTabPage.TabPages.Remove(XtraAccountList)
        XtraTabPage.TabPages.Remove(XtraContactList)
        XtraTabPage.TabPages.Remove(XtraAccountType)
        XtraTabPage.TabPages.Remove(XtraTaxCategory)
        XtraTabPage.TabPages.Remove(XtraAccountBalances)
        SetDataBinding()
        grdAccountType.DataSource = bsAccountType
        grdTaxCategory.DataSource = bsTaxCategory
        grdContactList.DataSource = bsContact
        grdAccountList.DataSource = bsAccount
        ' These handlers run whenever a binding source creates a new row, such as one added
        ' through its grid.
        AddHandler bsAccountType.AddingNew, AddressOf SetDefaultsAccountType
        AddHandler bsTaxCategory.AddingNew, AddressOf SetDefaultsTaxCategory
        AddHandler bsContact.AddingNew, AddressOf SetDefaultsContact
        AddHandler bsAccount.AddingNew, AddressOf SetDefaultsAccount
        ' This flag is cleared last, after all bindings and handlers are in place.
        blnLoading = False

    End Sub

#Region "Button Events"

    Private Sub btnAccountList_Click(sender As Object, e As EventArgs) Handles btnAccountList.Click
        ScreenModeAccountList = ScreenType.Edit
        ResetErrorsAccount()
        ' The mode is set and errors are reset before loading, so the list opens in edit mode with
        ' no stale errors.
        LoadDataAccount()
        NavigationFrameAccountList.SelectedPage = pgAccountList
        ' The tab is added first and then selected, so it is brought to the front.
        XtraTabPage.TabPages.Add(XtraAccountList)
        XtraTabPage.SelectedTabPage = XtraAccountList
    End Sub

    Private Sub btnAccountType_Click(sender As Object, e As EventArgs) Handles btnAccountType.Click
        ScreenModeAccountType = ScreenType.Edit
        ResetErrorsAccountType()
        LoadDataAccountType()
        NavigationFrameAccountType.SelectedPage = pgAccountTypeList
        XtraTabPage.TabPages.Add(XtraAccountType)
        XtraTabPage.SelectedTabPage = XtraAccountType
    End Sub

    Private Sub btnContactList_Click(sender As Object, e As EventArgs) Handles btnContactList.Click
        ScreenModeContact = ScreenType.Edit
        ResetErrorsContact()
        LoadDataContact()
        NavigationFrameContactList.SelectedPage = pgContactList
        XtraTabPage.TabPages.Add(XtraContactList)
        XtraTabPage.SelectedTabPage = XtraContactList
    End Sub

#End Region


End Class
