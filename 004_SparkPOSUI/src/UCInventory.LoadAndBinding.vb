' Sets up the inventory control: it hides five work tabs on load, fills and binds their grids and
' editors from ListRespond lists, and shows each tab again when its button is clicked.
' SetDataBinding creates the shared BindingSources once, and the LoadData methods later only swap
' their DataSource. Because of this, editor bindings made at load time keep following whatever
' list a later load assigns. The price editor is the exception and gets a new BindingSource on
' each load. The BasePrice, CalcPrice and Operators lookups are built from enum members, with
' captions taken from settings or Description attributes.
Imports SparkPOSUI.DBContext
Imports DevExpress.Xpo
Imports Spark.Core
Imports SparkPOSUI.ReceiptPrinter
Imports System.ComponentModel
Imports System.Reflection

Partial Public Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Private Functions"
    ''' <summary>
    ''' The pages are removed rather than hidden, so the tab strip starts empty and each button adds
    ''' its page back. The page objects stay alive, so a page can be re-added after being removed.
    ''' </summary>
    Private Sub UCInventory_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Hiding the Label Tabs
        XtraTabPage.TabPages.Remove(XtraProductList)
        XtraTabPage.TabPages.Remove(XtraMenuList)
        XtraTabPage.TabPages.Remove(XtraPriceEditor)
        XtraTabPage.TabPages.Remove(XtraProductCategory)
        XtraTabPage.TabPages.Remove(XtraUOM)
        'Load Data and Bind Controls
        SetDataBinding()
        'Add Event Handler for Adding New
        AddHandler bsProduct.AddingNew, AddressOf SetDefaultsProduct
        AddHandler bsCategory.AddingNew, AddressOf SetDefaultsCategory
        AddHandler bsUOM.AddingNew, AddressOf SetDefaultsUOM
        AddHandler bsProductDetail.AddingNew, AddressOf SetDefaultsProductDetail
        ' The loading flag is cleared only after the bindings and handlers are in place.
        blnLoading = False
    End Sub

    Private Sub btnProductList_Click(sender As System.Object, e As System.EventArgs) Handles btnProductList.Click
        'Rename Column according to settings
        If clsSetting.Price1Name.Trim <> "" Then GridColumnPrice1.Caption = clsSetting.Price1Name
        GridColumn2.BestFit()
        'Select Product List Page
        NavigationFrameProductList.SelectedPage = pgProductList
        ' Before the list is shown, the screen is put into Edit mode and leftover validation
        ' errors are cleared.
        ScreenModeProduct = ScreenType.Edit
        ResetErrorsProduct()
        'Load Data
        LoadDataProduct()
        'Add Product List Tab
        XtraTabPage.TabPages.Add(XtraProductList)
        XtraTabPage.SelectedTabPage = XtraProductList
        grdViewProductList.BestFitColumns()
    End Sub
    Private Sub btnMenuList_Click(sender As System.Object, e As System.EventArgs) Handles btnMenuList.Click
        XtraTabPage.TabPages.Add(XtraMenuList)
        XtraTabPage.SelectedTabPage = XtraMenuList
        NavigationFrameMenuList.SelectedPage = pgMenuList
        LoadDataScreenMenu()
    End Sub
    Private Sub btnPriceEditor_Click(sender As System.Object, e As System.EventArgs) Handles btnPriceEditor.Click
        'Rename Column according to settings
        If clsSetting.Price1Name.Trim <> "" Then colPrice1.Caption = clsSetting.Price1Name
        If clsSetting.Price2Name.Trim <> "" Then colPrice2.Caption = clsSetting.Price2Name
        If clsSetting.Price3Name.Trim <> "" Then colPrice3.Caption = clsSetting.Price3Name
        'Load Data
        LoadDataPriceEditor()
        'Add Price Editor List Tab
        XtraTabPage.TabPages.Add(XtraPriceEditor)
        XtraTabPage.SelectedTabPage = XtraPriceEditor
    End Sub
    Private Sub btnProductCategory_Click(sender As System.Object, e As System.EventArgs) Handles btnProductCategory.Click
        'Select Category List Page
        NavigationFrameCategory.SelectedPage = pgCategoryList
        ScreenModeCategory = ScreenType.Edit
        ResetErrorsCategory()
        'Load Data
        LoadDataProductCategory()
        'Add Category List Tab
        XtraTabPage.TabPages.Add(XtraProductCategory)
        XtraTabPage.SelectedTabPage = XtraProductCategory
    End Sub
    Private Sub btnUOM_Click(sender As System.Object, e As System.EventArgs) Handles btnUOM.Click
        'Select UOM List Page
        NavigationFrameUOM.SelectedPage = pgUOMList
        ScreenModeUOM = ScreenType.Edit
        ResetErrorsUOM()
        'Load Data
        LoadDataUOM()
        'Add UOM List Tab
        XtraTabPage.TabPages.Add(XtraUOM)
        XtraTabPage.SelectedTabPage = XtraUOM
    End Sub

    ''' <summary>
    ''' Removes only the page whose close button was pressed. The page object survives, so its
    ''' button can add it again later.
    ''' </summary>
    Private Sub XtraTabPage_CloseButtonClick(sender As Object, e As EventArgs) Handles XtraTabPage.CloseButtonClick
        Dim xtraTabControl As DevExpress.XtraTab.XtraTabControl = CType(sender, DevExpress.XtraTab.XtraTabControl)
        Dim closePageButtonEventArgs As DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs = TryCast(e, DevExpress.XtraTab.ViewInfo.ClosePageButtonEventArgs)
        xtraTabControl.TabPages.Remove(TryCast(closePageButtonEventArgs.Page, DevExpress.XtraTab.XtraTabPage))
    End Sub

    ''' <summary>
    ''' Rebinding the existing bsUOM keeps the UOM text box bindings from SetDataBinding attached,
    ''' and the grid shows the same current row as those editors.
    ''' </summary>
    Private Sub LoadDataUOM()
        UOMList = ListRespond.UOMList
        bsUOM.DataSource = UOMList
        grdUOM.DataSource = bsUOM
    End Sub
    Private Sub LoadDataProductCategory()
        CategoryList = ListRespond.CategoryList
        bsCategory.DataSource = CategoryList
        grdCategory.DataSource = bsCategory
    End Sub
    ''' <summary>
    ''' Unlike the other loaders, this one builds a new BindingSource on every call. No editor
    ''' bindings point at bsPriceEditorList, so replacing it affects only the grid.
    ''' </summary>
    Private Sub LoadDataPriceEditor()
        'Filling Data - Price Editor
        StockDetails = ListRespond.ProductDetailList("")
        bsPriceEditorList = New BindingSource
        bsPriceEditorList.DataSource = StockDetails
        grdPriceEditor.DataSource = bsPriceEditorList
        'Setting Repo Items
        LookUpStockName.DataSource = ListRespond.ProductList
        LookUpUOM.DataSource = ListRespond.UOMList
        LoadEnums()
        ' The Zprice column appears only for system administrators, matching the filtering in
        ' LoadEnums.
        colZPrice.Visible = User.IsSysAdmin
    End Sub
    ''' <summary>
    ''' Enum members are matched by name through ToString comparisons. A member is picked up by the
    ''' case whose name it shares, not by its numeric value.
    ''' </summary>
    Private Sub LoadEnums()
        'BasePrice
        Dim ddBasePrice As New Dictionary(Of BasePrice, String)
        ' BasePrice captions get a trailing " =", so Price1 with Price1Name "Retail" shows "Retail
        ' =". Zprice is added only for system administrators. Any other member outside the named
        ' cases is left out of the dropdown.
        For Each item As System.Enum In System.Enum.GetValues(GetType(BasePrice))
            Select Case item.ToString
                Case BasePrice.Price1.ToString
                    ddBasePrice.Add(item, clsSetting.Price1Name.ToString & " =")
                Case BasePrice.Price2.ToString
                    ddBasePrice.Add(item, clsSetting.Price2Name.ToString & " =")
                Case BasePrice.Price3.ToString
                    ddBasePrice.Add(item, clsSetting.Price3Name.ToString & " =")
                Case Else
                    If User.IsSysAdmin And item.ToString = BasePrice.Zprice.ToString Then
                        ddBasePrice.Add(item, item.ToString & " =")
                    End If
            End Select
        Next
        'CalcPrice
        Dim ddCalcPrice As New Dictionary(Of CalcPrice, String)
        ' CalcPrice keeps every member. The three price members show their configured names, and
        ' all others show the enum member name.
        For Each item As System.Enum In System.Enum.GetValues(GetType(CalcPrice))
            Select Case item.ToString
                Case CalcPrice.Price1.ToString
                    ddCalcPrice.Add(item, clsSetting.Price1Name.ToString)
                Case CalcPrice.Price2.ToString
                    ddCalcPrice.Add(item, clsSetting.Price2Name.ToString)
                Case CalcPrice.Price3.ToString
                    ddCalcPrice.Add(item, clsSetting.Price3Name.ToString)
                Case Else
                    ddCalcPrice.Add(item, item.ToString)
            End Select
        Next
        'Operator
        Dim ddOperator As New Dictionary(Of Operators, String)
        ' Operators captions come from each field's Description attribute, found by looking up the
        ' field that has the member's name.
        For Each item As System.Enum In System.Enum.GetValues(GetType(Operators))
            Dim field As FieldInfo = item.GetType.GetRuntimeField(item.ToString)
            ddOperator.Add(item, GetDescription(field).ToString)
        Next

        cboBasePrice.Properties.DataSource = ddBasePrice
        cboCalcPrice.Properties.DataSource = ddCalcPrice
        cboOperator.Properties.DataSource = ddOperator

    End Sub
    ''' <summary>
    ''' Falls back to the field name when no Description attribute is present, so every operator
    ''' gets a caption. The result is returned untyped, so callers call ToString on it.
    ''' </summary>
    Private Function GetDescription(fieldInfo As FieldInfo)
        Dim attributes As DescriptionAttribute = DirectCast(
            Attribute.GetCustomAttribute(fieldInfo, GetType(DescriptionAttribute)), DescriptionAttribute)

        If attributes IsNot Nothing Then
            Return attributes.Description
        End If
        Return fieldInfo.Name
    End Function
    Private Sub LoadDataProduct()
        'Product
        ProductList = ListRespond.ProductList
        bsProduct.DataSource = ProductList
        grdProductList.DataSource = bsProduct
        'ProductDetails
        grdProductDetail.DataSource = bsProductDetail
        'Repo
        RepositoryItemLookUpProductUOM.DataSource = ListRespond.UOMList
        LookupProductCategory.Properties.DataSource = ListRespond.CategoryList
        RepositoryItemLookUpEditCat.DataSource = ListRespond.CategoryList
    End Sub
    Private Sub LoadDataScreenMenu()
        'Filling Data - ScreenMenus

        ScreenMenuList = ListRespond.ScreenMenuList
        bsScreenMenulist.DataSource = ScreenMenuList
        ' ResumeBinding re-enables change notification on the source, in case binding was
        ' suspended elsewhere.
        bsScreenMenulist.ResumeBinding()
        grdMenuList.DataSource = bsScreenMenulist
        ' The second grid is bound to the raw list rather than the BindingSource, so it does not
        ' share the first grid's current row or position.
        grdMenuListAll.DataSource = ScreenMenuList

    End Sub
#End Region
#Region "Binding"
    ''' <summary>
    ''' This must run once, before any LoadData method. The controls bind to the BindingSource
    ''' objects by property name, not to the lists, so later DataSource swaps carry through. Calling
    ''' this a second time would add duplicate bindings to the same editor properties, which raises
    ''' an error.
    ''' </summary>
    Private Sub SetDataBinding()
        'Set Data Bindings - Product
        bsProduct = New BindingSource
        bsProduct.DataSource = ProductList
        txtProductID.DataBindings.Add("EditValue", bsProduct, "Stock_id")
        txtProductCode.DataBindings.Add("EditValue", bsProduct, "StockCode")
        txtProductName.DataBindings.Add("EditValue", bsProduct, "StockName")
        ' Check boxes bind their Checked property, while the other editors bind EditValue. The
        ' mapped Stock fields must therefore be Boolean-compatible.
        chkIsServiceProduct.DataBindings.Add("Checked", bsProduct, "IsService")
        chkIsActiveProduct.DataBindings.Add("Checked", bsProduct, "IsActive")
        chkIsVATProduct.DataBindings.Add("Checked", bsProduct, "VAT")
        cboProductBrand.DataBindings.Add("EditValue", bsProduct, "Brand")
        LookupProductCategory.DataBindings.Add("EditValue", bsProduct, "Cat_id")
        ProductPic.DataBindings.Add("EditValue", bsProduct, "StockImage")

        'Set Data Bindings - Category
        bsCategory = New BindingSource
        bsCategory.DataSource = CategoryList
        txtCategoryID.DataBindings.Add("EditValue", bsCategory, "Cat_id")
        txtCategoryName.DataBindings.Add("EditValue", bsCategory, "Cat_name")
        txtCategoryDescription.DataBindings.Add("EditValue", bsCategory, "Cat_description")
        'Set Data Bindings - ScreenMenus
        bsScreenMenulist = New BindingSource
        ' No editors are bound to the screen menu source; it only feeds grdMenuList once
        ' LoadDataScreenMenu assigns its list.
        bsScreenMenulist.DataSource = ScreenMenuList

        'Set Data Bindings - UOM
        bsUOM = New BindingSource
        bsUOM.DataSource = UOMList
        txtUOMID.DataBindings.Add("EditValue", bsUOM, "uom_id")
        txtUOMName.DataBindings.Add("EditValue", bsUOM, "uom_Symbol")
        txtUOMDescription.DataBindings.Add("EditValue", bsUOM, "uom_Description")
        'Set Data Bindings - Product Details
        bsProductDetail = New BindingSource
        bsProductDetail.DataSource = ProductDetailList
        ' Only the detail ID is bound to an editor here. The rest of the detail fields are shown
        ' through grdProductDetail.
        txtProductDetailID.DataBindings.Add("EditValue", bsProductDetail, "StockDetail_id")

    End Sub
#End Region
End Class
