Partial Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnAccountList = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnAccountType = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnTaxCategory = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement2 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnContactList = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.AccordionControlElement3 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnAccountBalances = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.XtraTabPage = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraAccountList = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameAccountList = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgAccountList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnCollapseAccountList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExpandAccountList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSearchAccount = New DevExpress.XtraEditors.TextEdit()
        Me.btnDeleteAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAccountList = New DevExpress.XtraGrid.GridControl()
        Me.grdViewAccountList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditAccountType = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEditGroup = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.pgAccountDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.spnAccountOpeningCR = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.spnAccountOpeningDB = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.spnDiscount = New DevExpress.XtraEditors.SpinEdit()
        Me.cboPaymentMethod = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabAccountContact = New DevExpress.XtraTab.XtraTabPage()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountFax = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountMobile2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountMobile1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountPhone2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountPhone1 = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabAccountAddress = New DevExpress.XtraTab.XtraTabPage()
        Me.grdAccountAddress = New DevExpress.XtraGrid.GridControl()
        Me.grdViewAccountAddress = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.btnDeleteAddressAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditAddressAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddAddressAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabAccountNote = New DevExpress.XtraTab.XtraTabPage()
        Me.txtAccountNote = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.cboNationality = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LookUpTaxCategory = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVATID = New DevExpress.XtraEditors.TextEdit()
        Me.LookUpAccountCurr = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboAccountTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCancelAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.LookupAccountType = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtacnbr = New DevExpress.XtraEditors.TextEdit()
        Me.spnCreditLimit = New DevExpress.XtraEditors.SpinEdit()
        Me.XtraAccountType = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameAccountType = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgAccountTypeList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnBulkUpdateAccounType = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteAccounType = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditAccounType = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddAccounType = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAccountType = New DevExpress.XtraGrid.GridControl()
        Me.grdViewAccountType = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditAccType = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.pgAccountTypeDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl28 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAccountTypePrefix = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancelAccountType = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveAccountType = New DevExpress.XtraEditors.SimpleButton()
        Me.rgAccType = New DevExpress.XtraEditors.RadioGroup()
        Me.XtraContactList = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameContactList = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgContactList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSearchContact = New DevExpress.XtraEditors.TextEdit()
        Me.btnDeleteContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddContact = New DevExpress.XtraEditors.SimpleButton()
        Me.grdContactList = New DevExpress.XtraGrid.GridControl()
        Me.grdViewContactList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.pgContactDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactDocument = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactFax = New DevExpress.XtraEditors.TextEdit()
        Me.txtFullName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtLastName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDeleteAddressContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditAddressContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddAddressContact = New DevExpress.XtraEditors.SimpleButton()
        Me.grdContactAddress = New DevExpress.XtraGrid.GridControl()
        Me.grdViewContactAddress = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.txtContactNote = New DevExpress.XtraEditors.MemoEdit()
        Me.txtContactMobile2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl24 = New DevExpress.XtraEditors.LabelControl()
        Me.cboContactTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtContactMobile1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMiddleName = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactPhone2 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl26 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFirstName = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactPhone1 = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancelContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveContact = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTaxCategory = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameTaxCategory = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgTaxCategoryList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnDeleteTaxCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditTaxCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddTaxCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.grdTaxCategory = New DevExpress.XtraGrid.GridControl()
        Me.grdViewTaxCategory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.pgTaxCategoryDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancelTaxCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveTaxCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTaxCategoryName = New DevExpress.XtraEditors.TextEdit()
        Me.spnTaxCategoryRate = New DevExpress.XtraEditors.SpinEdit()
        Me.XtraAccountBalances = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameAccountBalances = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgAccountBalances = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSearchAccountBalance = New DevExpress.XtraEditors.TextEdit()
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccountDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.grdAccountBalances = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAccountBalances = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit9 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemLookUpEdit8 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.pgAccountBalancesDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnCloseBalanceDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAccountBalance = New DevExpress.XtraEditors.LabelControl()
        Me.lblAccountName = New DevExpress.XtraEditors.LabelControl()
        Me.grdAccountDetails = New DevExpress.XtraGrid.GridControl()
        Me.grdviewAccountDetails = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBalanceDetails = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnPrintAccountBalancesDetail = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefreshAccountBalances = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.dteTillAccountDetails = New DevExpress.XtraEditors.DateEdit()
        Me.dteFromBalanceDetails = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.DxErrorProviderAccountType = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.DxErrorProviderAccount = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.DxErrorProviderContact = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.DxErrorProviderTaxCategory = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabPage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage.SuspendLayout()
        Me.XtraAccountList.SuspendLayout()
        CType(Me.NavigationFrameAccountList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameAccountList.SuspendLayout()
        Me.pgAccountList.SuspendLayout()
        CType(Me.txtSearchAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAccountList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewAccountList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditAccountType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgAccountDetail.SuspendLayout()
        CType(Me.spnAccountOpeningCR.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnAccountOpeningDB.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnDiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabAccountContact.SuspendLayout()
        CType(Me.txtAccountFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountMobile2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountMobile1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountPhone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountPhone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabAccountAddress.SuspendLayout()
        CType(Me.grdAccountAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewAccountAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabAccountNote.SuspendLayout()
        CType(Me.txtAccountNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboNationality.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpTaxCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVATID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpAccountCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAccountTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupAccountType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAccountName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtacnbr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnCreditLimit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraAccountType.SuspendLayout()
        CType(Me.NavigationFrameAccountType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameAccountType.SuspendLayout()
        Me.pgAccountTypeList.SuspendLayout()
        CType(Me.grdAccountType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewAccountType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditAccType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgAccountTypeDetail.SuspendLayout()
        CType(Me.txtAccountTypePrefix.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgAccType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraContactList.SuspendLayout()
        CType(Me.NavigationFrameContactList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameContactList.SuspendLayout()
        Me.pgContactList.SuspendLayout()
        CType(Me.txtSearchContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdContactList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewContactList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgContactDetail.SuspendLayout()
        CType(Me.txtContactDocument.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactFax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFullName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLastName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl2.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.grdContactAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewContactAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.txtContactNote.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactMobile2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboContactTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactMobile1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMiddleName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPhone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactPhone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTaxCategory.SuspendLayout()
        CType(Me.NavigationFrameTaxCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameTaxCategory.SuspendLayout()
        Me.pgTaxCategoryList.SuspendLayout()
        CType(Me.grdTaxCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewTaxCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgTaxCategoryDetail.SuspendLayout()
        CType(Me.txtTaxCategoryName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnTaxCategoryRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraAccountBalances.SuspendLayout()
        CType(Me.NavigationFrameAccountBalances, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameAccountBalances.SuspendLayout()
        Me.pgAccountBalances.SuspendLayout()
        CType(Me.txtSearchAccountBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdAccountBalances, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAccountBalances, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgAccountBalancesDetail.SuspendLayout()
        CType(Me.grdAccountDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewAccountDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillAccountDetails.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillAccountDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromBalanceDetails.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromBalanceDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderAccountType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderTaxCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Appearance.AccordionControl.BackColor = System.Drawing.SystemColors.Control
        Me.AccordionControl1.Appearance.AccordionControl.BackColor2 = System.Drawing.SystemColors.Control
        Me.AccordionControl1.Appearance.AccordionControl.BorderColor = System.Drawing.SystemColors.Control
        Me.AccordionControl1.Appearance.AccordionControl.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseBackColor = True
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseBorderColor = True
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseFont = True
        Me.AccordionControl1.Appearance.Group.Hovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Hovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Hovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Hovered.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControl1.Appearance.Group.Hovered.ForeColor = System.Drawing.Color.White
        Me.AccordionControl1.Appearance.Group.Hovered.Options.UseBackColor = True
        Me.AccordionControl1.Appearance.Group.Hovered.Options.UseBorderColor = True
        Me.AccordionControl1.Appearance.Group.Hovered.Options.UseFont = True
        Me.AccordionControl1.Appearance.Group.Hovered.Options.UseForeColor = True
        Me.AccordionControl1.Appearance.Group.Normal.BackColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Normal.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Normal.BorderColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Normal.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.AccordionControl1.Appearance.Group.Normal.ForeColor = System.Drawing.Color.White
        Me.AccordionControl1.Appearance.Group.Normal.Options.UseBackColor = True
        Me.AccordionControl1.Appearance.Group.Normal.Options.UseBorderColor = True
        Me.AccordionControl1.Appearance.Group.Normal.Options.UseFont = True
        Me.AccordionControl1.Appearance.Group.Normal.Options.UseForeColor = True
        Me.AccordionControl1.Appearance.Group.Pressed.BackColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Pressed.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Pressed.BorderColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Pressed.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.AccordionControl1.Appearance.Group.Pressed.ForeColor = System.Drawing.Color.White
        Me.AccordionControl1.Appearance.Group.Pressed.Options.UseBackColor = True
        Me.AccordionControl1.Appearance.Group.Pressed.Options.UseBorderColor = True
        Me.AccordionControl1.Appearance.Group.Pressed.Options.UseFont = True
        Me.AccordionControl1.Appearance.Group.Pressed.Options.UseForeColor = True
        Me.AccordionControl1.Appearance.Item.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AccordionControl1.Appearance.Item.Hovered.ForeColor = System.Drawing.Color.Red
        Me.AccordionControl1.Appearance.Item.Hovered.Options.UseFont = True
        Me.AccordionControl1.Appearance.Item.Hovered.Options.UseForeColor = True
        Me.AccordionControl1.Appearance.Item.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AccordionControl1.Appearance.Item.Normal.ForeColor = System.Drawing.Color.DarkBlue
        Me.AccordionControl1.Appearance.Item.Normal.Options.UseFont = True
        Me.AccordionControl1.Appearance.Item.Normal.Options.UseForeColor = True
        Me.AccordionControl1.Appearance.Item.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.AccordionControl1.Appearance.Item.Pressed.ForeColor = System.Drawing.Color.Red
        Me.AccordionControl1.Appearance.Item.Pressed.Options.UseFont = True
        Me.AccordionControl1.Appearance.Item.Pressed.Options.UseForeColor = True
        Me.AccordionControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1, Me.AccordionControlElement2, Me.AccordionControlElement3})
        Me.AccordionControl1.ExpandGroupOnHeaderClick = False
        Me.AccordionControl1.ExpandItemOnHeaderClick = False
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.LookAndFeel.SkinName = "VS2010"
        Me.AccordionControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.[Auto]
        Me.AccordionControl1.ShowGroupExpandButtons = False
        Me.AccordionControl1.ShowItemExpandButtons = False
        Me.AccordionControl1.Size = New System.Drawing.Size(160, 591)
        Me.AccordionControl1.TabIndex = 8
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btnAccountList, Me.btnAccountType, Me.btnTaxCategory})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons)})
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Accounts"
        '
        'btnAccountList
        '
        Me.btnAccountList.Name = "btnAccountList"
        Me.btnAccountList.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnAccountList.Text = "Account List"
        '
        'btnAccountType
        '
        Me.btnAccountType.Name = "btnAccountType"
        Me.btnAccountType.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnAccountType.Text = "Account Type"
        '
        'btnTaxCategory
        '
        Me.btnTaxCategory.Name = "btnTaxCategory"
        Me.btnTaxCategory.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnTaxCategory.Text = "Tax Category"
        '
        'AccordionControlElement2
        '
        Me.AccordionControlElement2.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btnContactList})
        Me.AccordionControlElement2.Expanded = True
        Me.AccordionControlElement2.Name = "AccordionControlElement2"
        Me.AccordionControlElement2.Text = "Contacts"
        '
        'btnContactList
        '
        Me.btnContactList.Name = "btnContactList"
        Me.btnContactList.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnContactList.Text = "Contact List"
        '
        'AccordionControlElement3
        '
        Me.AccordionControlElement3.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btnAccountBalances})
        Me.AccordionControlElement3.Expanded = True
        Me.AccordionControlElement3.Name = "AccordionControlElement3"
        Me.AccordionControlElement3.Text = "Reports"
        '
        'btnAccountBalances
        '
        Me.btnAccountBalances.Name = "btnAccountBalances"
        Me.btnAccountBalances.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnAccountBalances.Text = "Account Balances"
        '
        'XtraTabPage
        '
        Me.XtraTabPage.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.XtraTabPage.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.XtraTabPage.Appearance.Options.UseBackColor = True
        Me.XtraTabPage.Appearance.Options.UseBorderColor = True
        Me.XtraTabPage.Appearance.Options.UseFont = True
        Me.XtraTabPage.AppearancePage.Header.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!)
        Me.XtraTabPage.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabPage.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InAllTabPagesAndTabControlHeader
        Me.XtraTabPage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabPage.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Always
        Me.XtraTabPage.Location = New System.Drawing.Point(160, 0)
        Me.XtraTabPage.Name = "XtraTabPage"
        Me.XtraTabPage.SelectedTabPage = Me.XtraAccountList
        Me.XtraTabPage.Size = New System.Drawing.Size(714, 591)
        Me.XtraTabPage.TabIndex = 9
        Me.XtraTabPage.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraAccountList, Me.XtraAccountType, Me.XtraContactList, Me.XtraTaxCategory, Me.XtraAccountBalances})
        '
        'XtraAccountList
        '
        Me.XtraAccountList.Controls.Add(Me.NavigationFrameAccountList)
        Me.XtraAccountList.Name = "XtraAccountList"
        Me.XtraAccountList.Size = New System.Drawing.Size(708, 560)
        Me.XtraAccountList.Text = "Account List"
        '
        'NavigationFrameAccountList
        '
        Me.NavigationFrameAccountList.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameAccountList.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.NavigationFrameAccountList.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameAccountList.Appearance.Options.UseBackColor = True
        Me.NavigationFrameAccountList.Appearance.Options.UseBorderColor = True
        Me.NavigationFrameAccountList.Controls.Add(Me.pgAccountList)
        Me.NavigationFrameAccountList.Controls.Add(Me.pgAccountDetail)
        Me.NavigationFrameAccountList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameAccountList.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameAccountList.Name = "NavigationFrameAccountList"
        Me.NavigationFrameAccountList.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgAccountList, Me.pgAccountDetail})
        Me.NavigationFrameAccountList.SelectedPage = Me.pgAccountList
        Me.NavigationFrameAccountList.Size = New System.Drawing.Size(708, 560)
        Me.NavigationFrameAccountList.TabIndex = 0
        Me.NavigationFrameAccountList.Text = "NavigationFrame1"
        Me.NavigationFrameAccountList.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgAccountList
        '
        Me.pgAccountList.Caption = "pgAccountList"
        Me.pgAccountList.Controls.Add(Me.btnCollapseAccountList)
        Me.pgAccountList.Controls.Add(Me.btnExpandAccountList)
        Me.pgAccountList.Controls.Add(Me.LabelControl6)
        Me.pgAccountList.Controls.Add(Me.txtSearchAccount)
        Me.pgAccountList.Controls.Add(Me.btnDeleteAccount)
        Me.pgAccountList.Controls.Add(Me.btnEditAccount)
        Me.pgAccountList.Controls.Add(Me.btnAddAccount)
        Me.pgAccountList.Controls.Add(Me.grdAccountList)
        Me.pgAccountList.Name = "pgAccountList"
        Me.pgAccountList.Size = New System.Drawing.Size(708, 560)
        '
        'btnCollapseAccountList
        '
        Me.btnCollapseAccountList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCollapseAccountList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnCollapseAccountList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnCollapseAccountList.Appearance.Options.UseFont = True
        Me.btnCollapseAccountList.Appearance.Options.UseForeColor = True
        Me.btnCollapseAccountList.Appearance.Options.UseTextOptions = True
        Me.btnCollapseAccountList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCollapseAccountList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnCollapseAccountList.AppearanceHovered.Options.UseForeColor = True
        Me.btnCollapseAccountList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnCollapseAccountList.AppearancePressed.Options.UseForeColor = True
        Me.btnCollapseAccountList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCollapseAccountList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCollapseAccountList.Location = New System.Drawing.Point(504, 267)
        Me.btnCollapseAccountList.Name = "btnCollapseAccountList"
        Me.btnCollapseAccountList.Size = New System.Drawing.Size(106, 23)
        Me.btnCollapseAccountList.TabIndex = 23
        Me.btnCollapseAccountList.Text = "Collapse All"
        '
        'btnExpandAccountList
        '
        Me.btnExpandAccountList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExpandAccountList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnExpandAccountList.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnExpandAccountList.Appearance.Options.UseFont = True
        Me.btnExpandAccountList.Appearance.Options.UseForeColor = True
        Me.btnExpandAccountList.Appearance.Options.UseTextOptions = True
        Me.btnExpandAccountList.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnExpandAccountList.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnExpandAccountList.AppearanceHovered.Options.UseForeColor = True
        Me.btnExpandAccountList.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnExpandAccountList.AppearancePressed.Options.UseForeColor = True
        Me.btnExpandAccountList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnExpandAccountList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExpandAccountList.Location = New System.Drawing.Point(504, 238)
        Me.btnExpandAccountList.Name = "btnExpandAccountList"
        Me.btnExpandAccountList.Size = New System.Drawing.Size(106, 23)
        Me.btnExpandAccountList.TabIndex = 22
        Me.btnExpandAccountList.Text = "Expand All"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(504, 9)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl6.TabIndex = 19
        Me.LabelControl6.Text = "Search:"
        '
        'txtSearchAccount
        '
        Me.txtSearchAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSearchAccount.Location = New System.Drawing.Point(504, 33)
        Me.txtSearchAccount.Name = "txtSearchAccount"
        Me.txtSearchAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearchAccount.Properties.Appearance.Options.UseFont = True
        Me.txtSearchAccount.Size = New System.Drawing.Size(195, 24)
        Me.txtSearchAccount.TabIndex = 18
        '
        'btnDeleteAccount
        '
        Me.btnDeleteAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteAccount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteAccount.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnDeleteAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAccount.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteAccount.Appearance.Options.UseBackColor = True
        Me.btnDeleteAccount.Appearance.Options.UseFont = True
        Me.btnDeleteAccount.Appearance.Options.UseForeColor = True
        Me.btnDeleteAccount.Appearance.Options.UseTextOptions = True
        Me.btnDeleteAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteAccount.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAccount.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteAccount.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteAccount.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteAccount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteAccount.Location = New System.Drawing.Point(504, 121)
        Me.btnDeleteAccount.Name = "btnDeleteAccount"
        Me.btnDeleteAccount.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteAccount.TabIndex = 9
        Me.btnDeleteAccount.Text = "Delete"
        '
        'btnEditAccount
        '
        Me.btnEditAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditAccount.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEditAccount.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnEditAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditAccount.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditAccount.Appearance.Options.UseBackColor = True
        Me.btnEditAccount.Appearance.Options.UseFont = True
        Me.btnEditAccount.Appearance.Options.UseForeColor = True
        Me.btnEditAccount.Appearance.Options.UseTextOptions = True
        Me.btnEditAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditAccount.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditAccount.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditAccount.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditAccount.AppearancePressed.Options.UseForeColor = True
        Me.btnEditAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditAccount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditAccount.Location = New System.Drawing.Point(504, 92)
        Me.btnEditAccount.Name = "btnEditAccount"
        Me.btnEditAccount.Size = New System.Drawing.Size(81, 23)
        Me.btnEditAccount.TabIndex = 8
        Me.btnEditAccount.Text = "Edit"
        '
        'btnAddAccount
        '
        Me.btnAddAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddAccount.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddAccount.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddAccount.Appearance.Options.UseFont = True
        Me.btnAddAccount.Appearance.Options.UseForeColor = True
        Me.btnAddAccount.Appearance.Options.UseTextOptions = True
        Me.btnAddAccount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddAccount.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddAccount.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddAccount.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddAccount.AppearancePressed.Options.UseForeColor = True
        Me.btnAddAccount.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddAccount.CausesValidation = False
        Me.btnAddAccount.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddAccount.Location = New System.Drawing.Point(504, 63)
        Me.btnAddAccount.Name = "btnAddAccount"
        Me.btnAddAccount.Size = New System.Drawing.Size(81, 23)
        Me.btnAddAccount.TabIndex = 7
        Me.btnAddAccount.Text = "Add"
        '
        'grdAccountList
        '
        Me.grdAccountList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdAccountList.Location = New System.Drawing.Point(2, 2)
        Me.grdAccountList.MainView = Me.grdViewAccountList
        Me.grdAccountList.Name = "grdAccountList"
        Me.grdAccountList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemLookUpEditGroup, Me.RepositoryItemLookUpEditAccountType})
        Me.grdAccountList.Size = New System.Drawing.Size(496, 557)
        Me.grdAccountList.TabIndex = 1
        Me.grdAccountList.UseEmbeddedNavigator = True
        Me.grdAccountList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewAccountList})
        '
        'grdViewAccountList
        '
        Me.grdViewAccountList.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountList.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountList.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewAccountList.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewAccountList.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewAccountList.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountList.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewAccountList.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewAccountList.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewAccountList.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewAccountList.Appearance.GroupRow.BackColor = System.Drawing.SystemColors.Control
        Me.grdViewAccountList.Appearance.GroupRow.BackColor2 = System.Drawing.SystemColors.Control
        Me.grdViewAccountList.Appearance.GroupRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewAccountList.Appearance.GroupRow.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grdViewAccountList.Appearance.GroupRow.Options.UseBackColor = True
        Me.grdViewAccountList.Appearance.GroupRow.Options.UseFont = True
        Me.grdViewAccountList.Appearance.GroupRow.Options.UseForeColor = True
        Me.grdViewAccountList.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewAccountList.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
