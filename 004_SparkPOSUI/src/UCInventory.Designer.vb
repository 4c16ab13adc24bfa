Partial Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it
    'using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.AccordionControl1 = New DevExpress.XtraBars.Navigation.AccordionControl()
        Me.AccordionControlElement1 = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnProductList = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnMenuList = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnPriceEditor = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnProductCategory = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.btnUOM = New DevExpress.XtraBars.Navigation.AccordionControlElement()
        Me.grdMeuListAll = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DxErrorProviderProduct = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.DxErrorProviderCategory = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.DxErrorProviderUOM = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.XtraUOM = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameUOM = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgUOMList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnBulkUpdateUOM = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteUOM = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditUOM = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddUOM = New DevExpress.XtraEditors.SimpleButton()
        Me.grdUOM = New DevExpress.XtraGrid.GridControl()
        Me.grdViewUOM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pgUOMDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnCancelUOM = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveUOM = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUOMName = New DevExpress.XtraEditors.TextEdit()
        Me.txtUOMDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.txtUOMID = New DevExpress.XtraEditors.TextEdit()
        Me.XtraProductCategory = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameCategory = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgCategoryList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnBulkUpdateCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.grdCategory = New DevExpress.XtraGrid.GridControl()
        Me.grdViewCategory = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn27 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn28 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn29 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn30 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn31 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn32 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn33 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn34 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pgCategoryDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnCancelCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCategoryName = New DevExpress.XtraEditors.TextEdit()
        Me.txtCategoryDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.txtCategoryID = New DevExpress.XtraEditors.TextEdit()
        Me.XtraPriceEditor = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.cboOperator = New DevExpress.XtraEditors.LookUpEdit()
        Me.cboCalcPrice = New DevExpress.XtraEditors.LookUpEdit()
        Me.spnPercentage = New DevExpress.XtraEditors.SpinEdit()
        Me.cboBasePrice = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnUpdatePrice = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPriceEditorSearch = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancelPriceEditor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSavePriceEditor = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPriceEditor = New DevExpress.XtraGrid.GridControl()
        Me.grdViewPriceEditor = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colStockDetail_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStock_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpStockName = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.coluom_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LookUpUOM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCost_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyOnHand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReorderPoint = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrice3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraMenuList = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameMenuList = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgMenuList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnEditProductCategory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditAllMenuList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMenuListSearch = New DevExpress.XtraEditors.TextEdit()
        Me.btnDeleteMenuList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditMenuList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddMenuList = New DevExpress.XtraEditors.SimpleButton()
        Me.grdMenuList = New DevExpress.XtraGrid.GridControl()
        Me.grdViewMenuList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSortOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colColumnCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMenuItemButtonHeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMenuItemButtonColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMenuItemFontSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPageCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMainButtonHeight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMainButtonColor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMainFontSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit4 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pgEditAllMenuList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grdMenuListAll = New DevExpress.XtraGrid.GridControl()
        Me.grdViewMeuListAll = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn35 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn36 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn37 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn38 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn39 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn40 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemColorEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.GridColumn41 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn42 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn43 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn44 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemColorEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.GridColumn45 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit6 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit5 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCancelMenuList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveMenuList = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraProductList = New DevExpress.XtraTab.XtraTabPage()
        Me.NavigationFrameProductList = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgProductList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.btnImportFromExcel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCollapseProductList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExpandProductList = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSearchProduct = New DevExpress.XtraEditors.TextEdit()
        Me.btnDeleteProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.grdProductList = New DevExpress.XtraGrid.GridControl()
        Me.grdViewProductList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCat_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditCat = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEditGroup = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pgProductDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.grdProductDetail = New DevExpress.XtraGrid.GridControl()
        Me.grdViewProductDetail = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpProductUOM = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumnPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn46 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn47 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit7 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.RepositoryItemLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.btnCancelProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClearProductPic = New DevExpress.XtraEditors.SimpleButton()
        Me.ProductPic = New DevExpress.XtraEditors.PictureEdit()
        Me.chkIsServiceProduct = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIsVATProduct = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.chkIsActiveProduct = New DevExpress.XtraEditors.CheckEdit()
        Me.LookupProductCategory = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProductName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtProductCode = New DevExpress.XtraEditors.TextEdit()
        Me.cboProductBrand = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtProductDetailID = New DevExpress.XtraEditors.TextEdit()
        Me.txtProductID = New DevExpress.XtraEditors.TextEdit()
        Me.XtraTabPage = New DevExpress.XtraTab.XtraTabControl()
        CType(Me.AccordionControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMeuListAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProviderUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraUOM.SuspendLayout()
        CType(Me.NavigationFrameUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameUOM.SuspendLayout()
        Me.pgUOMList.SuspendLayout()
        CType(Me.grdUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgUOMDetail.SuspendLayout()
        CType(Me.txtUOMName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUOMDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUOMID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraProductCategory.SuspendLayout()
        CType(Me.NavigationFrameCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameCategory.SuspendLayout()
        Me.pgCategoryList.SuspendLayout()
        CType(Me.grdCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgCategoryDetail.SuspendLayout()
        CType(Me.txtCategoryName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoryDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoryID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraPriceEditor.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboOperator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCalcPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnPercentage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBasePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPriceEditorSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPriceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewPriceEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpStockName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraMenuList.SuspendLayout()
        CType(Me.NavigationFrameMenuList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameMenuList.SuspendLayout()
        Me.pgMenuList.SuspendLayout()
        CType(Me.txtMenuListSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMenuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewMenuList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgEditAllMenuList.SuspendLayout()
        CType(Me.grdMenuListAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewMeuListAll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemColorEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraProductList.SuspendLayout()
        CType(Me.NavigationFrameProductList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrameProductList.SuspendLayout()
        Me.pgProductList.SuspendLayout()
        CType(Me.txtSearchProduct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdProductList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewProductList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditCat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pgProductDetail.SuspendLayout()
        CType(Me.grdProductDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewProductDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpProductUOM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProductPic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsServiceProduct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsVATProduct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsActiveProduct.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupProductCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductCode.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProductBrand.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductDetailID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProductID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabPage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'AccordionControl1
        '
        Me.AccordionControl1.Appearance.AccordionControl.BackColor = System.Drawing.SystemColors.Control
        Me.AccordionControl1.Appearance.AccordionControl.BackColor2 = System.Drawing.SystemColors.Control
        Me.AccordionControl1.Appearance.AccordionControl.BorderColor = System.Drawing.SystemColors.Control
        Me.AccordionControl1.Appearance.AccordionControl.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseBackColor = True
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseBorderColor = True
        Me.AccordionControl1.Appearance.AccordionControl.Options.UseFont = True
        Me.AccordionControl1.Appearance.Group.Hovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Hovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Hovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.AccordionControl1.Appearance.Group.Hovered.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold)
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
        Me.AccordionControl1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.AccordionControlElement1})
        Me.AccordionControl1.ExpandGroupOnHeaderClick = False
        Me.AccordionControl1.ExpandItemOnHeaderClick = False
        Me.AccordionControl1.Location = New System.Drawing.Point(0, 0)
        Me.AccordionControl1.LookAndFeel.SkinName = "VS2010"
        Me.AccordionControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.AccordionControl1.Name = "AccordionControl1"
        Me.AccordionControl1.ScrollBarMode = DevExpress.XtraBars.Navigation.ScrollBarMode.Standard
        Me.AccordionControl1.ShowGroupExpandButtons = False
        Me.AccordionControl1.ShowItemExpandButtons = False
        Me.AccordionControl1.Size = New System.Drawing.Size(160, 591)
        Me.AccordionControl1.TabIndex = 8
        Me.AccordionControl1.Text = "AccordionControl1"
        '
        'AccordionControlElement1
        '
        Me.AccordionControlElement1.Elements.AddRange(New DevExpress.XtraBars.Navigation.AccordionControlElement() {Me.btnProductList, Me.btnMenuList, Me.btnPriceEditor, Me.btnProductCategory, Me.btnUOM})
        Me.AccordionControlElement1.Expanded = True
        Me.AccordionControlElement1.HeaderTemplate.AddRange(New DevExpress.XtraBars.Navigation.HeaderElementInfo() {New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.ContextButtons), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.HeaderControl), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Text), New DevExpress.XtraBars.Navigation.HeaderElementInfo(DevExpress.XtraBars.Navigation.HeaderElementType.Image)})
        Me.AccordionControlElement1.Name = "AccordionControlElement1"
        Me.AccordionControlElement1.Text = "Inventory"
        '
        'btnProductList
        '
        Me.btnProductList.Name = "btnProductList"
        Me.btnProductList.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnProductList.Text = "Product List"
        '
        'btnMenuList
        '
        Me.btnMenuList.Name = "btnMenuList"
        Me.btnMenuList.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnMenuList.Text = "Menu List"
        '
        'btnPriceEditor
        '
        Me.btnPriceEditor.Name = "btnPriceEditor"
        Me.btnPriceEditor.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnPriceEditor.Text = "Price Editor"
        '
        'btnProductCategory
        '
        Me.btnProductCategory.Name = "btnProductCategory"
        Me.btnProductCategory.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnProductCategory.Text = "Product Category"
        '
        'btnUOM
        '
        Me.btnUOM.Name = "btnUOM"
        Me.btnUOM.Style = DevExpress.XtraBars.Navigation.ElementStyle.Item
        Me.btnUOM.Text = "UOM"
        '
        'grdMeuListAll
        '
        Me.grdMeuListAll.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMeuListAll.Location = New System.Drawing.Point(5, 0)
        Me.grdMeuListAll.MainView = Me.GridView1
        Me.grdMeuListAll.Name = "grdMeuListAll"
        Me.grdMeuListAll.Size = New System.Drawing.Size(704, 513)
        Me.grdMeuListAll.TabIndex = 3
        Me.grdMeuListAll.UseEmbeddedNavigator = True
        Me.grdMeuListAll.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.grdMeuListAll
        Me.GridView1.Name = "GridView1"
        '
        'DxErrorProviderProduct
        '
        Me.DxErrorProviderProduct.ContainerControl = Me
        '
        'DxErrorProviderCategory
        '
        Me.DxErrorProviderCategory.ContainerControl = Me
        '
        'DxErrorProviderUOM
        '
        Me.DxErrorProviderUOM.ContainerControl = Me
        '
        'XtraUOM
        '
        Me.XtraUOM.Controls.Add(Me.NavigationFrameUOM)
        Me.XtraUOM.Name = "XtraUOM"
        Me.XtraUOM.Size = New System.Drawing.Size(814, 560)
        Me.XtraUOM.Text = "UOM"
        '
        'NavigationFrameUOM
        '
        Me.NavigationFrameUOM.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameUOM.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.NavigationFrameUOM.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.NavigationFrameUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.NavigationFrameUOM.Appearance.ForeColor = System.Drawing.Color.White
        Me.NavigationFrameUOM.Appearance.Options.UseBackColor = True
        Me.NavigationFrameUOM.Appearance.Options.UseBorderColor = True
        Me.NavigationFrameUOM.Appearance.Options.UseFont = True
        Me.NavigationFrameUOM.Appearance.Options.UseForeColor = True
        Me.NavigationFrameUOM.Controls.Add(Me.pgUOMList)
        Me.NavigationFrameUOM.Controls.Add(Me.pgUOMDetail)
        Me.NavigationFrameUOM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrameUOM.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrameUOM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.NavigationFrameUOM.Name = "NavigationFrameUOM"
        Me.NavigationFrameUOM.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgUOMList, Me.pgUOMDetail})
        Me.NavigationFrameUOM.SelectedPage = Me.pgUOMList
        Me.NavigationFrameUOM.Size = New System.Drawing.Size(814, 560)
        Me.NavigationFrameUOM.TabIndex = 1
        Me.NavigationFrameUOM.Text = "NavigationFrame1"
        Me.NavigationFrameUOM.TransitionAnimationProperties.FrameInterval = 5000
        '
        'pgUOMList
        '
        Me.pgUOMList.Caption = "pgUOMList"
        Me.pgUOMList.Controls.Add(Me.btnBulkUpdateUOM)
        Me.pgUOMList.Controls.Add(Me.btnDeleteUOM)
        Me.pgUOMList.Controls.Add(Me.btnEditUOM)
        Me.pgUOMList.Controls.Add(Me.btnAddUOM)
        Me.pgUOMList.Controls.Add(Me.grdUOM)
        Me.pgUOMList.Name = "pgUOMList"
        Me.pgUOMList.Size = New System.Drawing.Size(814, 560)
        '
        'btnBulkUpdateUOM
        '
        Me.btnBulkUpdateUOM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBulkUpdateUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnBulkUpdateUOM.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnBulkUpdateUOM.Appearance.Options.UseFont = True
        Me.btnBulkUpdateUOM.Appearance.Options.UseForeColor = True
        Me.btnBulkUpdateUOM.Appearance.Options.UseTextOptions = True
        Me.btnBulkUpdateUOM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnBulkUpdateUOM.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnBulkUpdateUOM.AppearanceHovered.Options.UseForeColor = True
        Me.btnBulkUpdateUOM.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnBulkUpdateUOM.AppearancePressed.Options.UseForeColor = True
        Me.btnBulkUpdateUOM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnBulkUpdateUOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBulkUpdateUOM.Location = New System.Drawing.Point(610, 90)
        Me.btnBulkUpdateUOM.Name = "btnBulkUpdateUOM"
        Me.btnBulkUpdateUOM.Size = New System.Drawing.Size(111, 23)
        Me.btnBulkUpdateUOM.TabIndex = 16
        Me.btnBulkUpdateUOM.Text = "Bulk Update"
        '
        'btnDeleteUOM
        '
        Me.btnDeleteUOM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnDeleteUOM.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDeleteUOM.Appearance.Options.UseFont = True
        Me.btnDeleteUOM.Appearance.Options.UseForeColor = True
        Me.btnDeleteUOM.Appearance.Options.UseTextOptions = True
        Me.btnDeleteUOM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDeleteUOM.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteUOM.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteUOM.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDeleteUOM.AppearancePressed.Options.UseForeColor = True
        Me.btnDeleteUOM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDeleteUOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteUOM.Location = New System.Drawing.Point(610, 61)
        Me.btnDeleteUOM.Name = "btnDeleteUOM"
        Me.btnDeleteUOM.Size = New System.Drawing.Size(81, 23)
        Me.btnDeleteUOM.TabIndex = 15
        Me.btnDeleteUOM.Text = "Delete"
        '
        'btnEditUOM
        '
        Me.btnEditUOM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEditUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEditUOM.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEditUOM.Appearance.Options.UseFont = True
        Me.btnEditUOM.Appearance.Options.UseForeColor = True
        Me.btnEditUOM.Appearance.Options.UseTextOptions = True
        Me.btnEditUOM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEditUOM.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEditUOM.AppearanceHovered.Options.UseForeColor = True
        Me.btnEditUOM.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEditUOM.AppearancePressed.Options.UseForeColor = True
        Me.btnEditUOM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEditUOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditUOM.Location = New System.Drawing.Point(610, 32)
        Me.btnEditUOM.Name = "btnEditUOM"
        Me.btnEditUOM.Size = New System.Drawing.Size(81, 23)
        Me.btnEditUOM.TabIndex = 14
        Me.btnEditUOM.Text = "Edit"
        '
        'btnAddUOM
        '
        Me.btnAddUOM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnAddUOM.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnAddUOM.Appearance.Options.UseFont = True
        Me.btnAddUOM.Appearance.Options.UseForeColor = True
        Me.btnAddUOM.Appearance.Options.UseTextOptions = True
        Me.btnAddUOM.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnAddUOM.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnAddUOM.AppearanceHovered.Options.UseForeColor = True
        Me.btnAddUOM.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnAddUOM.AppearancePressed.Options.UseForeColor = True
        Me.btnAddUOM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnAddUOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddUOM.Location = New System.Drawing.Point(610, 3)
        Me.btnAddUOM.Name = "btnAddUOM"
        Me.btnAddUOM.Size = New System.Drawing.Size(81, 23)
        Me.btnAddUOM.TabIndex = 13
        Me.btnAddUOM.Text = "Add"
        '
        'grdUOM
        '
        Me.grdUOM.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdUOM.Location = New System.Drawing.Point(2, 2)
        Me.grdUOM.MainView = Me.grdViewUOM
        Me.grdUOM.Name = "grdUOM"
        Me.grdUOM.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemLookUpEdit2})
        Me.grdUOM.Size = New System.Drawing.Size(602, 561)
        Me.grdUOM.TabIndex = 3
        Me.grdUOM.UseEmbeddedNavigator = True
        Me.grdUOM.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewUOM, Me.GridView2})
        '
        'grdViewUOM
        '
        Me.grdViewUOM.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewUOM.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewUOM.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewUOM.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewUOM.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewUOM.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewUOM.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewUOM.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewUOM.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewUOM.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewUOM.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewUOM.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewUOM.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewUOM.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewUOM.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewUOM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn19, Me.GridColumn20, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.GridColumn26})
        Me.grdViewUOM.GridControl = Me.grdUOM
        Me.grdViewUOM.Name = "grdViewUOM"
        Me.grdViewUOM.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewUOM.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewUOM.OptionsBehavior.Editable = False
        Me.grdViewUOM.OptionsBehavior.ReadOnly = True
        Me.grdViewUOM.OptionsView.ShowColumnHeaders = False
        Me.grdViewUOM.OptionsView.ShowGroupPanel = False
        Me.grdViewUOM.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewUOM.OptionsView.ShowIndicator = False
        Me.grdViewUOM.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "uom_id"
        Me.GridColumn19.FieldName = "uom_id"
        Me.GridColumn19.Name = "GridColumn19"
        '
        'GridColumn20
        '
        Me.GridColumn20.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn20.AppearanceCell.Options.UseFont = True
        Me.GridColumn20.Caption = "Symbol"
        Me.GridColumn20.FieldName = "uom_Symbol"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 0
        Me.GridColumn20.Width = 83
        '
        'GridColumn21
        '
        Me.GridColumn21.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridColumn21.AppearanceCell.Options.UseFont = True
        Me.GridColumn21.Caption = "Description"
        Me.GridColumn21.FieldName = "uom_Description"
        Me.GridColumn21.Name = "GridColumn21"
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Create By"
        Me.GridColumn22.FieldName = "CreateBy"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Width = 70
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Create Date"
        Me.GridColumn23.FieldName = "CreateDate"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Width = 79
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Edited By"
        Me.GridColumn24.FieldName = "EditedBy"
        Me.GridColumn24.Name = "GridColumn24"
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Edited Date"
        Me.GridColumn25.FieldName = "EditedDate"
        Me.GridColumn25.Name = "GridColumn25"
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Deleted"
        Me.GridColumn26.FieldName = "Deleted"
        Me.GridColumn26.Name = "GridColumn26"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemLookUpEdit2
        '
        Me.RepositoryItemLookUpEdit2.AutoHeight = False
        Me.RepositoryItemLookUpEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit2.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit2.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit2.Name = "RepositoryItemLookUpEdit2"
        Me.RepositoryItemLookUpEdit2.ValueMember = "Usergroup_id"
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.grdUOM
        Me.GridView2.Name = "GridView2"
        '
        'pgUOMDetail
        '
        Me.pgUOMDetail.Caption = "pgUOMDetail"
        Me.pgUOMDetail.Controls.Add(Me.btnCancelUOM)
        Me.pgUOMDetail.Controls.Add(Me.btnSaveUOM)
        Me.pgUOMDetail.Controls.Add(Me.LabelControl8)
        Me.pgUOMDetail.Controls.Add(Me.LabelControl9)
        Me.pgUOMDetail.Controls.Add(Me.txtUOMName)
        Me.pgUOMDetail.Controls.Add(Me.txtUOMDescription)
        Me.pgUOMDetail.Controls.Add(Me.txtUOMID)
        Me.pgUOMDetail.Name = "pgUOMDetail"
        Me.pgUOMDetail.Size = New System.Drawing.Size(814, 560)
        '
        'btnCancelUOM
        '
        Me.btnCancelUOM.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelUOM.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelUOM.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelUOM.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelUOM.Appearance.Options.UseBackColor = True
        Me.btnCancelUOM.Appearance.Options.UseBorderColor = True
        Me.btnCancelUOM.Appearance.Options.UseFont = True
        Me.btnCancelUOM.Appearance.Options.UseForeColor = True
        Me.btnCancelUOM.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelUOM.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelUOM.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelUOM.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelUOM.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelUOM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelUOM.Location = New System.Drawing.Point(196, 225)
        Me.btnCancelUOM.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelUOM.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelUOM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancelUOM.Name = "btnCancelUOM"
        Me.btnCancelUOM.Size = New System.Drawing.Size(121, 36)
        Me.btnCancelUOM.TabIndex = 32
        Me.btnCancelUOM.Text = "Cancel"
        '
        'btnSaveUOM
        '
        Me.btnSaveUOM.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveUOM.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveUOM.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveUOM.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSaveUOM.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveUOM.Appearance.Options.UseBackColor = True
        Me.btnSaveUOM.Appearance.Options.UseBorderColor = True
        Me.btnSaveUOM.Appearance.Options.UseFont = True
        Me.btnSaveUOM.Appearance.Options.UseForeColor = True
        Me.btnSaveUOM.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveUOM.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveUOM.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveUOM.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveUOM.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveUOM.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSaveUOM.Location = New System.Drawing.Point(15, 225)
        Me.btnSaveUOM.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSaveUOM.Name = "btnSaveUOM"
        Me.btnSaveUOM.Size = New System.Drawing.Size(121, 36)
        Me.btnSaveUOM.TabIndex = 31
        Me.btnSaveUOM.Text = "Save"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(15, 79)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(75, 18)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Description:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
