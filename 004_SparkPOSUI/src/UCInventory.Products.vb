' Manages products in the inventory control: listing, searching, adding, editing and deleting
' stock items and their per-unit detail rows, plus the product picture and Excel import. Products
' come from ListRespond into ProductList and bsProduct; the list grid and the detail page both
' work from bsProduct.Current, which the edit and delete paths copy into the shared Product field.
' ScreenModeProduct decides whether saving calls Save or Update and whether the product code can
' be typed, and RefreshDataProduct sets it back to Edit at its end. Detail rows go to
' Fuctions.UpdateInsert for tblStockDetail as each grid row is committed, and they take
' Product.Stock_id, so the detail grid stays disabled until a new product has been saved once.
' Both delete paths check tblInvoiceDetail before anything is removed.
Imports Spark.Core
Imports Spark.Core.BL
Imports DevExpress.Utils
Imports System.ComponentModel

Partial Public Class UCInventory : Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Lets the user pick a picture for the product whose ID is in txtProductID. It is stored only
    ''' if the file passes the image, size and extension checks; any exception is shown as a message
    ''' instead of being raised.
    ''' </summary>
    Private Sub ProductPic_Click(sender As Object, e As EventArgs) Handles ProductPic.Click
        Dim dlg As New OpenFileDialog
        Try
            dlg.Filter = "Images (*.jpg) |*.jpg;*.bmp|(*.gif) |*.gif"
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                m_PhotoPath = dlg.FileName
                ' Image.FromFile throws on a file that is not a readable image, so loading and
                ' disposing at once checks the format without holding the file open.
                Dim Image As Image = image.FromFile(m_PhotoPath)
                Image.Dispose()
                Dim fi As New System.IO.FileInfo(m_PhotoPath)
                ' The limit is in bytes: a 150000-byte file passes, and a 250000-byte file is
                ' rejected before anything is written.
                If fi.Length > 200000 Then
                    MsgBox.Display("File Size must me less than 2 MB", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog() : Return
                End If
                If fi.Extension.ToLower <> ".jpg" Then
                    MsgBox.Display("Only Jpg files are allowed", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog() : Return
                End If
                ' Single quotes in the product ID are doubled so the ID can sit inside the quoted
                ' literal of the where clause passed as the last argument.
                Fuctions.UpdateImage(m_PhotoPath, "[tblStock]", "StockImage", "Stock_id ='" & txtProductID.Text.ToString().Replace("'", "''") & "'")
                ' The picture box loads the file again only after the update call returns without
                ' an exception.
                ProductPic.Image = image.FromFile(m_PhotoPath)
            End If
        Catch ex As Exception
            MsgBox.Display("Picture was not saved: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog() : Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Asks for confirmation, then blanks the picture on the bound Product, in the editor and in
    ''' the StockImage column in one pass; the wait dialog is closed on both the success and the
    ''' failure path.
    ''' </summary>
    Private Sub btnClearProductPic_Click(sender As Object, e As EventArgs) Handles btnClearProductPic.Click
        MsgBoxQ.Display("Are you sure you want to Clear the selected Picture? It will be directly removed from the database", frmMsgQ.ImagesType.Forbidden) : If MsgBoxQ.ShowDialog() <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Dim mdlWait As New WaitDialogForm("Deleting Data ..please wait")
        Try

            Dim h As New Hashtable
            ' A Nothing value in the hashtable is how the column is cleared through
            ' Fuctions.Update.
            h.Add("StockImage", Nothing)
            Product.StockImage = Nothing
            ProductPic.EditValue = Nothing
            Fuctions.Update(h, "[tblStock]", "Stock_id", txtProductID.Text.Trim.ToString)
            MsgBox.Display("Picture removed done", frmMsg.ImagesType.Info) : MsgBox.ShowDialog()
            mdlWait.Close()
        Catch ex As Exception
            mdlWait.Close()
            MsgBox.Display("Picture was not removed from the database: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Exit Sub
        End Try
    End Sub

    ''' <summary>
    ''' Double-clicking a valid row reuses the edit button's path, so both open the detail page the
    ''' same way.
    ''' </summary>
    Private Sub grdViewProductList_DoubleClick(sender As Object, e As EventArgs) Handles grdViewProductList.DoubleClick
        If Not (grdViewProductList.IsValidRowHandle(grdViewProductList.FocusedRowHandle)) Then Exit Sub
        btnEditProduct.PerformClick()
    End Sub
    ''' <summary>
    ''' Validates the product, then saves a new one or updates an existing one according to
    ''' ScreenModeProduct. On failure the wait dialog is closed and the exception is raised again to
    ''' the caller.
    ''' </summary>
    Private Sub btnSaveProduct_Click(sender As Object, e As EventArgs) Handles btnSaveProduct.Click
        Dim wait As New WaitDialogForm("Saving Data Please Wait")
        Dim fieldsh As New Hashtable
        Dim whereh As New Hashtable
        Dim likeh As New ArrayList
        Try
            ' The wait dialog is already open here, so it has to be closed before returning on
            ' invalid input.
            If Not IsValidProduct() Then wait.Close() : Exit Sub
            If ScreenModeProduct = ScreenType.AddNew Then
                Product.Save()
            Else
                Product.Update()
            End If
            wait.Close() : MsgBox.Display("Update done", frmMsg.ImagesType.Info) : MsgBox.ShowDialog()
            bsProduct.EndEdit()
            ' A product saved for the first time stays on the detail page and switches to Edit, so
            ' its detail rows can now be entered; an edited product goes back to the reloaded
            ' list.
            If ScreenModeProduct = ScreenType.AddNew Then
                grdProductDetail.Enabled = True
                ScreenModeProduct = ScreenType.Edit
            Else
                NavigationFrameProductList.SelectedPage = pgProductList : RefreshDataProduct()
            End If
        Catch ex As Exception
            wait.Close() : Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Throws away pending edits on the current product and reloads everything from the data
    ''' source, which also leaves the screen in Edit mode.
    ''' </summary>
    Private Sub btnCancelProduct_Click(sender As Object, e As EventArgs) Handles btnCancelProduct.Click
        NavigationFrameProductList.SelectedPage = pgProductList
        bsProduct.CancelEdit()
        ScreenModeProduct = ScreenType.Edit
        RefreshDataProduct()
    End Sub
    ''' <summary>
    ''' The result is built up in the function name, so all three checks run and every failing field
    ''' shows its error at once instead of stopping at the first.
    ''' </summary>
    Private Function IsValidProduct() As Boolean
        IsValidProduct = True
        ' The code is checked only when adding, because edit mode disables the code box and the
        ' stored code cannot change.
        If ScreenModeProduct = ScreenType.AddNew Then
            If txtProductCode.Text.Trim = "" Then
                DxErrorProviderProduct.SetError(txtProductCode, "Required Field") : IsValidProduct = False
            ElseIf Fuctions.IsExistWithinTable("tblStock", "StockCode", txtProductCode.Text.Trim, "") Then
                DxErrorProviderProduct.SetError(txtProductCode, "Product Code already exist") : IsValidProduct = False
            Else
                DxErrorProviderProduct.SetError(txtProductCode, "")
            End If
        End If
        
        If txtProductName.Text.Trim = "" Then
            DxErrorProviderProduct.SetError(txtProductName, "Required Field") : IsValidProduct = False
        Else
            DxErrorProviderProduct.SetError(txtProductName, "")
        End If


        ' A missing value and this Guid string both count as no category chosen.
        If Spark.Core.Helper.IsDBNullOrEmptyString(LookupProductCategory.EditValue) OrElse LookupProductCategory.EditValue.ToString = "00000000-0000-0000-0000-000000000000" Then
            DxErrorProviderProduct.SetError(LookupProductCategory, "Required Field") : IsValidProduct = False
        Else
            DxErrorProviderProduct.SetError(LookupProductCategory, "")
        End If

    End Function
    ''' <summary>
    ''' Clears the error marks left from a previous product before the detail page is reused.
    ''' </summary>
    Private Sub ResetErrorsProduct()
        With DxErrorProviderProduct
            .SetError(txtProductCode, "")
            .SetError(txtProductName, "")
            .SetError(LookupProductCategory, "")
        End With
    End Sub
    ''' <summary>
    ''' Starts a new product: bsProduct.AddNew creates the row, and the detail list is replaced by
    ''' an empty one so the previous product's units do not show.
    ''' </summary>
    Private Sub btnAddProduct_Click(sender As Object, e As EventArgs) Handles btnAddProduct.Click
        ScreenModeProduct = ScreenType.AddNew
        NavigationFrameProductList.SelectedPage = pgProductDetail
        bsProduct.AddNew()
        ProductDetailList = ListRespond.ProductDetailList("IS NULL") 'Just to reset data list
        bsProductDetail.DataSource = ProductDetailList
        ' A blank detail row is added at once, although the grid stays disabled until the product
        ' has been saved.
        grdProductDetail.DataSource = bsProductDetail : bsProductDetail.AddNew()

        ResetErrorsProduct()
        txtProductCode.Enabled = True
        grdProductDetail.Enabled = False
        txtProductCode.Focus()
    End Sub
    ''' <summary>
    ''' Opens the focused product for editing and loads its units by its Stock_id; an invalid
    ''' focused row does nothing.
    ''' </summary>
    Private Sub btnEditProduct_Click(sender As Object, e As EventArgs) Handles btnEditProduct.Click
        If Not (grdViewProductList.IsValidRowHandle(grdViewProductList.FocusedRowHandle)) Then Exit Sub
        Product = bsProduct.Current
        ProductDetailList = ListRespond.ProductDetailList(Product.Stock_id.ToString)
        bsProductDetail.DataSource = ProductDetailList
        grdProductDetail.DataSource = bsProductDetail
        ResetErrorsProduct()
        txtProductCode.Enabled = False
        grdProductDetail.Enabled = True
        NavigationFrameProductList.SelectedPage = pgProductDetail
    End Sub
    ''' <summary>
    ''' Deletes the focused product after confirmation, unless any invoice line refers to its
    ''' Stock_id.
    ''' </summary>
    Private Sub btnDeleteProduct_Click(sender As Object, e As EventArgs) Handles btnDeleteProduct.Click
        If Not (grdViewProductList.IsValidRowHandle(grdViewProductList.FocusedRowHandle)) Then Exit Sub
        Product = New Stock
        Product = bsProduct.Current
        MsgBoxQ.Display("Are You sure you want to delete the selected Product?", frmMsgQ.ImagesType.Forbidden)
        If MsgBoxQ.ShowDialog() <> Windows.Forms.DialogResult.Yes Then Exit Sub

        If Fuctions.IsExistWithinTable("tblInvoiceDetail", "Stock_id", Product.Stock_id.ToString, "") Then
            MsgBox.Display("Can't delete because exists within invoice", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog() : Exit Sub
        End If

        Dim wait As New WaitDialogForm("Deleting Data ..please wait")
        Try
            ' The detail rows go first and the stock row after them, so no tblStockDetail row is
            ' left pointing to a removed product.
            Fuctions.Delete(Product.Stock_id.ToString, "[tblStockDetail]", "Stock_id")
            Fuctions.Delete(Product.Stock_id.ToString, "[tblStock]", "Stock_id")
            bsProduct.RemoveCurrent()
            RefreshDataProduct()
            wait.Close()
            MsgBox.Display("Deleted done", frmMsg.ImagesType.Info) : MsgBox.ShowDialog()
        Catch ex As Exception
            wait.Close()
            MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Matches the AddingNew event signature: the object put in e.NewObject becomes the added row,
    ''' and it is also kept in Product.
    ''' </summary>
    Private Sub SetDefaultsProduct(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs)
        Product = Stock.NewStock
        e.NewObject = Product
    End Sub
    ''' <summary>
    ''' The new unit takes Product.Stock_id, so Product must already hold the product being edited
    ''' when a detail row is added.
    ''' </summary>
    Private Sub SetDefaultsProductDetail(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs)
        ProductDetail = StockDetail.NewStockDetail
        ProductDetail.Stock_id = Product.Stock_id
        e.NewObject = ProductDetail
    End Sub
    ''' <summary>
    ''' Reloads products, the current product's units and the unit-of-measure list. The search
    ''' filter is applied again because ProductList has just been replaced, and the focused row is
    ''' scrolled into view.
    ''' </summary>
    Private Sub RefreshDataProduct()
        ProductList = ListRespond.ProductList()
        bsProduct.DataSource = ProductList
        ProductDetailList = ListRespond.ProductDetailList(txtProductID.EditValue.ToString)
        bsProductDetail.DataSource = ProductDetailList
        UOMList = ListRespond.UOMList()
        bsUOM.DataSource = UOMList
        FilterDataProduct()
        If grdViewProductList.IsValidRowHandle(grdViewProductList.FocusedRowHandle) Then
            grdViewProductList.MakeRowVisible(grdViewProductList.FocusedRowHandle, True)
            grdViewProductList.SelectRow(grdViewProductList.FocusedRowHandle)
        End If
        ScreenModeProduct = ScreenType.Edit
    End Sub
    Private Sub RefreshDataProductDetail()
        ProductDetailList = ListRespond.ProductDetailList(txtProductID.EditValue.ToString)
        bsProductDetail.DataSource = ProductDetailList
    End Sub
    ''' <summary>
    ''' The Close-kind button loads the autocomplete items from the Brand column of tblStock; the
    ''' Right-kind button empties the list.
    ''' </summary>
    Private Sub cboProductBrand_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles cboProductBrand.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Close Then
            GeneralHelp.LoadAutoComplete("Brand", cboProductBrand, "tblStock")
        End If
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Right Then
            cboProductBrand.Properties.Items.Clear()
        End If
    End Sub
    Private Sub cboProductBrand_KeyDown(sender As Object, e As KeyEventArgs) Handles cboProductBrand.KeyDown
        ' Modifiers must equal Keys.Control exactly, so Ctrl+Shift+D does not load the brands.
        If e.KeyCode = Keys.D AndAlso e.Modifiers = Keys.Control Then
            GeneralHelp.LoadAutoComplete("Brand", cboProductBrand, "tblStock")
        End If
    End Sub
    ''' <summary>
    ''' Delete removes the focused unit after confirmation, unless an invoice line refers to its
    ''' StockDetail_id; the grid is refreshed whether or not anything was deleted.
    ''' </summary>
    Private Sub grdViewProductDetail_KeyDown(sender As Object, e As KeyEventArgs) Handles grdViewProductDetail.KeyDown
        If Not (grdViewProductDetail.IsValidRowHandle(grdViewProductDetail.FocusedRowHandle)) Then Exit Sub
        If e.KeyCode = Keys.Delete Then
            Dim d As New StockDetail
            d = bsProductDetail.Current
            MsgBoxQ.Display("Are You sure you want to delete the selected Product Detail?", frmMsgQ.ImagesType.Forbidden)
            If MsgBoxQ.ShowDialog = Windows.Forms.DialogResult.Yes Then
                If Fuctions.IsExistWithinTable("tblInvoiceDetail", "StockDetail_id", d.StockDetail_id.ToString, "") Then
                    MsgBox.Display("Can't delete because exists within invoice", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
                Else
                    Dim mdlWait As New WaitDialogForm("Deleting Data ..please wait")
                    Try
                        Fuctions.Delete(d.StockDetail_id.ToString, "[tblStockDetail]", "StockDetail_id")
                        RefreshDataProductDetail()
                        mdlWait.Close()
                        MsgBox.Display("Deleted done", frmMsg.ImagesType.Info) : MsgBox.ShowDialog()
                    Catch ex As Exception
                        mdlWait.Close()
                        MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
                    End Try
                End If
            End If
            grdViewProductDetail.RefreshData()

        End If
    End Sub
    ''' <summary>
    ''' Enter pressed with no modifiers, in the column at visible index 1 of the last row, commits
    ''' the open editor, moves focus on and appends a new detail row, so units can be keyed in one
    ''' after another.
    ''' </summary>
    Private Sub grdProductDetail_ProcessGridKey(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles grdProductDetail.ProcessGridKey
 
        If e.KeyCode = Keys.Enter Then
            Dim grid As DevExpress.XtraGrid.GridControl = TryCast(sender, DevExpress.XtraGrid.GridControl)
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = TryCast(grid.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
            If e.Modifiers = (CType(0, System.Windows.Forms.Keys)) AndAlso view.IsLastRow AndAlso view.FocusedColumn.VisibleIndex = 1 Then
                If view.IsEditing Then
                    view.CloseEditor()
                End If
                ' The forward argument is True here, since modifiers were already checked to be
                ' none, and the last True lets the focus search wrap around.
                grid.SelectNextControl(grid, e.Modifiers = Keys.None, False, False, True)
                e.Handled = True
                bsProductDetail.AddNew()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Validates each committed unit row and writes it to tblStockDetail with audit fields; an
    ''' invalid row only shows a message and is not written.
    ''' </summary>
    Private Sub grdViewProductDetail_RowUpdated(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles grdViewProductDetail.RowUpdated
        Dim fieldsh As New Hashtable

        Dim isValid As Boolean = False
        ProductDetail = New StockDetail
        ProductDetail = bsProductDetail.Current
        ' A unit needs a barcode, a UOM and a Price1 other than 0; a row priced 0 is rejected with
        ' the required-fields message.
        If ProductDetail.Barcode.ToString <> "" AndAlso ProductDetail.uom_id.ToString <> "" AndAlso ProductDetail.Price1 <> 0 Then

            ' The row's own ID is excluded, so saving a row again with its own barcode passes,
            ' while the same barcode on any other unit row is rejected.
            If Fuctions.IsExistWithinTable("tblStockDetail", "Barcode", ProductDetail.Barcode.ToString.Trim, "StockDetail_id <> '" & ProductDetail.StockDetail_id.ToString & "' ") Then
                MsgBox.Display("Barcode already exist", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            Else
                isValid = True
            End If
        Else
            MsgBox.Display("UOM, Barcode and Price are required", frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
        End If
        If isValid Then

            bsProductDetail.EndEdit()
            grdViewProductDetail.BeginUpdate()
            With fieldsh
                .Add("StockDetail_id", ProductDetail.StockDetail_id.ToString)
                ' The product ID comes from Product and not from the row.
                .Add("Stock_id", Product.Stock_id.ToString)
                .Add("Barcode", ProductDetail.Barcode.ToString)
                .Add("uom_id", ProductDetail.uom_id.ToString)
                .Add("ReorderPoint", ProductDetail.ReorderPoint)
                .Add("Price1", ProductDetail.Price1)
                .Add("Cost", ProductDetail.Cost)
                .Add("IsBalance", ProductDetail.IsBalance)
                .Add("Deleted", 0)
            End With
            ' A new unit starts with 0 for QtyOnHand, Price2, Price3 and ZPrice; an existing
            ' unit keeps what the row held.
            If Not Fuctions.IsExistWithinTable("tblStockDetail", "StockDetail_id", ProductDetail.StockDetail_id.ToString, "") Then
                fieldsh.Add("QtyOnHand", 0)
                fieldsh.Add("Price2", 0)
                fieldsh.Add("Price3", 0)
                fieldsh.Add("ZPrice", 0)
            End If
            ' The new-item row gets CreateBy and CreateDate; a row already in the grid gets
            ' EditedBy and EditedDate instead.
            If grdViewProductDetail.IsNewItemRow(e.RowHandle) Then
                fieldsh.Add("CreateBy", Helper.User.UserName.ToLower)
                fieldsh.Add("CreateDate", Spark.Core.Helper.SQLdateTime(Now))
                Fuctions.UpdateInsert(fieldsh, "tblStockDetail", "StockDetail_id", ProductDetail.StockDetail_id.ToString)
            Else
                fieldsh.Add("EditedBy", Helper.User.UserName.ToLower)
                fieldsh.Add("EditedDate", Spark.Core.Helper.SQLdateTime(Now))
                Fuctions.UpdateInsert(fieldsh, "tblStockDetail", "StockDetail_id", ProductDetail.StockDetail_id.ToString)
            End If

            grdViewProductDetail.EndUpdate()

        End If
    End Sub
    Private Sub txtSearchProduct_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles txtSearchProduct.EditValueChanged
        FilterDataProduct()
    End Sub
    ''' <summary>
    ''' Shows the products whose name or code contains the trimmed search text, using
    ''' String.Contains, which is case-sensitive; an empty box shows the whole ProductList.
    ''' </summary>
    Private Sub FilterDataProduct()
        If txtSearchProduct.Text <> "" Then
            ' A search of only spaces is not empty, so it takes this branch with an empty trimmed
            ' term, which every name contains, and all products are shown.
            bsProduct.DataSource = (From x As Stock In ProductList
                                    Where x.StockName.Contains(txtSearchProduct.Text.Trim) _
           Or x.StockCode.Contains(txtSearchProduct.Text.Trim)
                                    Select x).ToList


            grdProductList.DataSource = bsProduct
            grdProductList.Update()
        Else
            bsProduct.DataSource = ProductList
            grdProductList.DataSource = bsProduct
            grdProductList.Update()
        End If
    End Sub
    ''' <summary>
    ''' Expanding and collapsing act only on the grouping set up in the product list grid.
    ''' </summary>
    Private Sub btnExpandProductList_Click(sender As System.Object, e As System.EventArgs) Handles btnExpandProductList.Click
        grdViewProductList.ExpandAllGroups()
    End Sub
    Private Sub btnCollapseProductList_Click(sender As System.Object, e As System.EventArgs) Handles btnCollapseProductList.Click
        grdViewProductList.CollapseAllGroups()
    End Sub
    ''' <summary>
    ''' Reads the chosen workbook into a DataTable through GeneralHelp.GetExcelTable and passes it
    ''' to ImportFromExcel; any failure in either step is shown as a message.
    ''' </summary>
    Private Sub BtnImportFromExcel_Click(sender As Object, e As EventArgs) Handles btnImportFromExcel.Click
        Try
            Dim ds As DataTable
            Dim dlg As New OpenFileDialog()
            dlg.Filter = "Excel files (*.xlsx)|*.xlsx|XLS Files (*.xls)|*xls"

            If dlg.ShowDialog = DialogResult.OK Then
                ds = GeneralHelp.GetExcelTable(dlg.FileName)
                ImportFromExcel(ds)
            End If
        Catch ex As Exception
            MsgBox.Display("Import failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog() : Exit Sub
        End Try
    End Sub
End Class
