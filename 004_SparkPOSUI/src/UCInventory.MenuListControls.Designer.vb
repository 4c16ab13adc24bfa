Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents chkIsServiceProduct As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIsVATProduct As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkIsActiveProduct As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LookupProductCategory As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProductName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtProductCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboProductBrand As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtProductDetailID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtProductID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraMenuList As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NavigationFrameMenuList As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents pgMenuList As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents btnEditProductCategory As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditAllMenuList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMenuListSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnDeleteMenuList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditMenuList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddMenuList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdMenuList As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdViewMenuList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSortOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colColumnCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMenuItemButtonHeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMenuItemButtonColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMenuItemFontSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPageCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMainButtonHeight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMainButtonColor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMainFontSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents pgEditAllMenuList As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents grdMenuListAll As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdViewMeuListAll As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemColorEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemColorEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemColorEdit
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit6 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnCancelMenuList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveMenuList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraPriceEditor As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboOperator As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents cboCalcPrice As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents spnPercentage As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboBasePrice As DevExpress.XtraEditors.LookUpEdit
End Class
