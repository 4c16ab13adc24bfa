' The form lets a user choose which stock products appear in one screen menu category. Load fills
' a product list with stock not yet used by any menu item and a menu list with the category's
' stored items. Moving entries between the lists changes only the in-memory MenuItemList and
' ProductList. Save then clears the category's rows in tblScreenMenuItems and writes the current
' list back. The constructor must receive the category first, because Load and every handler read
' _obj.
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.BindingSource

Public Class frmMenuItemEditor
    Dim bsProducts As BindingSource
    Private MenuItemList As New List(Of ScreenMenuItem)
    Private MenuItem As ScreenMenuItem
    Private ProductList As New List(Of vwStock)
    ''' <summary>
    ''' Holds every stock row, including ones already on a menu, so a removed menu item can be
    ''' matched back to its product.
    ''' </summary>
    Private TempProductList As New List(Of vwStock)
    Private Product As vwStock


    Private _obj As ScreenMenu
    Private bsMenuItem As BindingSource
    Private dtProducttemp As DataTable

    Sub New(obj As ScreenMenu)
        InitializeComponent()
        _obj = obj
    End Sub

    Private Sub frmMenuItemEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblSelectedMenuCategory.Text += _obj.Name.ToString()
        LoadData()
    End Sub
    Private Sub LoadData()
        ' The subquery leaves out any stock detail referenced by a menu item in any category, not
        ' only this one.
        ProductList = ListRespond.vwStockList(" StockDetail_id not in( Select StockDetail_id from tblScreenMenuItems where StockDetail_id is not NULL)")
        TempProductList = ListRespond.vwStockList("")

        Me.bsProducts = New BindingSource()
        Me.bsProducts.DataSource = Me.ProductList
        Me.lstProducts.DataSource = Me.bsProducts
        Me.lstProducts.DisplayMember = "NameUOM"
        Me.lstProducts.ValueMember = "StockDetail_id"

        'Menu Items
        bsMenuItem = New BindingSource
        MenuItemList = ListRespond.ScreenMenuItem(_obj.Id.ToString())
        bsMenuItem.DataSource = Me.MenuItemList
        lstMenuItems.DataSource = bsMenuItem
        Me.lstMenuItems.DisplayMember = "Name"
        Me.lstMenuItems.ValueMember = "ScreenMenuItemId"
    End Sub

    Private Sub btnSetMenuItem_Click(sender As Object, e As EventArgs) Handles btnSetMenuItem.Click
        If lstProducts.SelectedIndex < 0 Then
            Return
        End If
        MenuItem = New ScreenMenuItem
        With MenuItem
            .Name = lstProducts.GetItemText(lstProducts.SelectedIndex)
            .ScreenMenuItemId = Guid.NewGuid()
            .ScreenMenuCategoryId = _obj.Id
            ' New items go after the current count, so with three items the next gets 4; removing
            ' items does not renumber.
            .SortOrder = lstMenuItems.ItemCount + 1
            .StockDetail_id = CType(lstProducts.SelectedValue, Guid?).Value
        End With
        MenuItemList.Add(MenuItem)
        ' Current is read before RemoveCurrent. When the source is ProductList, RemoveCurrent
        ' already drops it and Remove finds nothing. When a search result is bound, Remove still
        ' takes it out of the master list.
        Dim Current As vwStock = bsProducts.Current
        bsProducts.RemoveCurrent()
        ProductList.Remove(Current)
        ' List(Of T) raises no change events, so both lists must be rebound to show the edits.
        bsProducts.ResetBindings(True)
        bsMenuItem.ResetBindings(True)
    End Sub

    Private Sub btnCancelProduct_Click(sender As Object, e As EventArgs) Handles btnCancelProduct.Click
        Me.Close()
    End Sub

    Private Sub btnSaveProduct_Click(sender As Object, e As EventArgs) Handles btnSaveProduct.Click
        Dim waitform As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")

        Dim ht As New Hashtable ' Filter Parameters
        Dim param As New ArrayList ' Procedure parameters

        Try
            'Delete old mneu items first before resetting
            Fuctions.DeletePermanently(_obj.Id.ToString, "tblScreenMenuItems", "ScreenMenuCategoryId")
            ' With an empty list nothing is written after the delete, so the category is left with
            ' no items.
            If MenuItemList.Count > 0 Then
                ScreenMenuItem.SaveList(MenuItemList)
            End If
            waitform.Close()
            Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            Me.Close()
        Catch ex As Exception
            ' The wait dialog must be closed before the error propagates, or it stays on screen.
            waitform.Close()
            Throw ex
        End Try
    End Sub

    Private Sub btnRemoveMenuItem_Click(sender As Object, e As EventArgs) Handles btnRemoveMenuItem.Click
        If lstMenuItems.ItemCount = 0 Then
            Return
        End If
        Product = New vwStock()
        MenuItem = bsMenuItem.Current
        ' ProductList excludes used stock, so the full TempProductList is searched, comparing ids
        ' as strings.
        Product = TempProductList.Find(Function(x) x.StockDetail_id.ToString() = MenuItem.StockDetail_id.ToString())
        ProductList.Add(Product)
        bsProducts.ResetBindings(True)
        ' bsMenuItem wraps MenuItemList, so this also removes the item from what Save writes.
        bsMenuItem.RemoveCurrent()
        bsMenuItem.ResetBindings(True)
    End Sub

    Private Sub txtSearch_EditValueChanged(sender As Object, e As EventArgs) Handles txtSearch.EditValueChanged
        If txtSearch.Text.Trim <> "" Then
            ' Matches a barcode prefix or a substring of the name, case-sensitively. It binds a
            ' new copied list, so ProductList itself is not filtered.
            Me.bsProducts.DataSource = ProductList.Where(Function(x) x.Barcode.StartsWith(txtSearch.Text) Or x.StockName.Contains(txtSearch.Text)) _
                                                .Select(Function(x) x).ToList()
            Me.lstProducts.DataSource = Me.bsProducts
        Else
            Me.bsProducts.DataSource = ProductList
            Me.lstProducts.DataSource = Me.bsProducts
        End If

    End Sub

    Private Sub lstProducts_DoubleClick(sender As Object, e As EventArgs) Handles lstProducts.DoubleClick
        ' Double-clicking reuses the add logic, including its empty-selection check.
        btnSetMenuItem.PerformClick()
    End Sub
End Class
