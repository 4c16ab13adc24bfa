' Imports stock items from a spreadsheet table, and handles the screen-menu list and the bulk
' price editor of the inventory control. The import reads the UOM, category, stock and
' stock-detail lists once, then walks the rows. For each row it looks up or creates a unit, a
' category, a stock record and a barcode detail, writing each through Fuctions.UpdateInsert, and
' finally shows counts and calls RefreshDataProduct. The menu handlers share ScreenMenu,
' ScreenMenuList, bsScreenMenulist and the NavigationFrameMenuList pages. The price editor binds
' StockDetails to bsPriceEditorList and collects edited items in PriceEditorList, which Save
' writes and then empties.
Imports DevExpress.Utils
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports Spark.Core
Imports Spark.Core.BL
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data
Partial Public Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Declarations"

#End Region
#Region "Fundtions"

#Region "Import From Excel"

    ''' <summary>
    ''' Each row of tblImport must carry the columns StockCode, StockName, Barcode, Category, Unit,
    ''' VAT, Price, IsBalance and IsService, or reading dr(...) throws. Each row ends in exactly one
    ''' counter. For example, three rows give 1 Imported, 1 Failed and 1 Exists when one row is new,
    ''' one has an empty VAT and one has a known stock code and a known barcode.
    ''' </summary>
    Private Sub ImportFromExcel(tblImport As DataTable)
        ' The wait dialog is closed both after the loop and in the Catch, so it does not stay open
        ' when a row throws.
        Dim wf As New WaitDialogForm("Importing Data Please Wait")
        ' These four tables are reused for every row and cleared before each fill, so no column
        ' from an earlier row is carried into the next insert.
        Dim ht As New Hashtable
        Dim htSDetail As New Hashtable
        Dim htcat As New Hashtable
        Dim htUOM As New Hashtable
        Dim SuccessCount As Integer = 0
        Dim ErrorCount As Integer = 0
        Dim ExistsCount As Integer = 0
        Dim msg As String
        Dim UOMList As New List(Of UOM)
        Dim CategoryList As New List(Of Category)
        Dim ProductList As New List(Of Stock)
        Dim ProductDetailList As New List(Of StockDetail)
        ' All four lists are read once before the loop, and each record the loop inserts is added
        ' to its list, so a later row finds what an earlier row created.
        UOMList = ListRespond.UOMList()
        CategoryList = ListRespond.CategoryList()
        ProductList = ListRespond.ProductList()
        ProductDetailList = ListRespond.ProductDetailList("")
        Dim Stock As Stock
        Dim Product As StockDetail
        Dim UOM As UOM
        Dim Category As Category
        Try
            For Each dr As DataRow In tblImport.Rows
                ' A row missing any one of the nine values is counted as failed and written
                ' nowhere, not even as a partial record.
                If (Helper.IsDBNullOrEmptyString(dr("StockCode"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("StockName"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("Barcode"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("Category"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("Unit"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("VAT"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("Price"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("IsBalance"))) = True _
                            Or (Helper.IsDBNullOrEmptyString(dr("IsService"))) = True Then
                    ErrorCount += 1
                    ' Jumps to the label just before Next, skipping every lookup and insert for
                    ' this row.
                    GoTo NextRow
                End If
                ' The stock match uses Actualy_code against the trimmed cell text, and the detail
                ' match uses the barcode alone, whatever stock owns it.
                Stock = ProductList.Find(Function(x) x.Actualy_code = dr("StockCode").ToString.Trim)
                Product = ProductDetailList.Find(Function(x) x.Barcode = dr("Barcode").ToString.Trim)

                ' Known stock code: only a detail for a new barcode is added; a known barcode
                ' counts as Exists and nothing is written.
                If Stock IsNot Nothing Then
                    If Product Is Nothing Then
                        '/Insert new product
                        Dim SDetailId As String = Guid.NewGuid.ToString
                        With htSDetail
                            ' Emptied first because the same table held the previous row's detail.
                            htSDetail.Clear()
                            '================
                            .Add("StockDetail_id", SDetailId.ToString)
                            .Add("Stock_id", Stock.Stock_id.ToString)
                            .Add("Barcode", dr("Barcode").ToString.Trim)
                            ' A unit is matched by symbol; when none matches, a tblUOM row is
                            ' created with the cell text as both symbol and description, and added
                            ' to UOMList so later rows reuse it.
                            UOM = UOMList.Find(Function(x) x.uom_Symbol = dr("Unit").ToString.Trim)
                            If UOM IsNot Nothing Then
                                .Add("uom_id", UOM.uom_id.ToString)
                            Else
                                Dim uom_id As String = Guid.NewGuid.ToString
                                With htUOM
                                    htUOM.Clear()
                                    .Add("uom_id", uom_id.ToString)
                                    .Add("CreateBy", Helper.User.UserName.ToLower)
                                    .Add("CreateDate", Helper.SQLdateTime(Now))

                                    .Add("uom_Symbol", dr("Unit").ToString.Trim)
                                    .Add("uom_Description", dr("Unit").ToString.Trim)
                                    .Add("Deleted", 0)
                                    .Add("ComputerName", Helper.ComputerName.ToString)
                                End With
                                Fuctions.UpdateInsert(htUOM, "tblUOM", "uom_id", uom_id.ToString)
                                UOMList.Add(New UOM With {.uom_id = New Guid(uom_id), .uom_Symbol = dr("Unit").ToString.Trim})
                                .Add("uom_id", uom_id.ToString)
                            End If
                            .Add("QtyOnHand", 0)
                            .Add("ReorderPoint", 0)
                            .Add("Price1", dr("Price"))
                            .Add("Price2", 0)
                            .Add("Price3", 0)
                            .Add("ZPrice", 0)
                            .Add("Cost", 0)
                            ' The fallback 0 is never taken here, because rows with an empty
                            ' IsBalance were already skipped above; the same holds for IsService
                            ' and VAT below.
                            .Add("IsBalance", IIf(Helper.IsDBNullOrEmptyString(dr("IsBalance")) = False, dr("IsBalance"), 0))
                            .Add("CreateBy", Helper.User.UserName.ToLower)
                            .Add("CreateDate", Helper.SQLdateTime(Now))
                            .Add("EditedBy", Helper.User.UserName.ToLower)
                            .Add("EditedDate", Helper.SQLdateTime(Now))
                            .Add("Deleted", 0)
                        End With
                        ' The detail is written with zero stock, reorder point, cost and other
                        ' prices; only Price1 comes from the sheet.
                        Fuctions.UpdateInsert(htSDetail, "tblStockDetail", "StockDetail_id", SDetailId.ToString)
                        ' Recording the barcode lets a later row with the same barcode fall into
                        ' the Exists count instead of inserting a duplicate detail.
                        ProductDetailList.Add(New StockDetail With {.StockDetail_id = New Guid(SDetailId), .Barcode = dr("Barcode").ToString.Trim})
                        SuccessCount += 1

                    Else
                        'Product exists
                        ExistsCount += 1

                    End If

                Else
                    '/Insert new product
                    Dim StockId As String = Guid.NewGuid.ToString
                    ' Both ids are made before any insert so the detail written below can point at
                    ' this new stock record.
                    Dim SDetailId As String = Guid.NewGuid.ToString
                    Dim uom_id As String = Guid.NewGuid.ToString
                    With ht
                        ' Cleared because the table still holds the stock columns of the previous
                        ' new row.
                        ht.Clear()
                        .Add("Stock_id", StockId.ToString)
                        .Add("CreateBy", Helper.User.UserName.ToLower)
                        .Add("CreateDate", Helper.SQLdateTime(Now))

                        .Add("StockCode", dr("StockCode").ToString.Trim)
                        .Add("StockName", dr("StockName").ToString.Trim)
                        .Add("IsActive", 1)
                        .Add("IsService", IIf(Helper.IsDBNullOrEmptyString(dr("IsService")) = False, dr("IsService"), 0))
                        .Add("VAT", IIf(Helper.IsDBNullOrEmptyString(dr("VAT")) = False, dr("VAT"), 0))

                        .Add("Deleted", False)
                        .Add("ComputerName", Helper.ComputerName.ToString)
                        ' A category is matched by exact trimmed name; a missing one is inserted
                        ' into tblCategory first, so its id exists before the stock row refers to
                        ' it.
                        Category = CategoryList.Find(Function(x) x.Cat_name = dr("Category").ToString.Trim)
                        If Category IsNot Nothing Then
                            .Add("Cat_id", Category.Cat_id.ToString)
                        Else
                            Dim Cat_id As String = Guid.NewGuid.ToString
                            With htcat
                                htcat.Clear()
                                .Add("Cat_id", Cat_id.ToString)
                                .Add("CreateBy", Helper.User.UserName.ToLower)
                                .Add("CreateDate", Helper.SQLdateTime(Now))
                                .Add("Cat_name", dr("Category").ToString.Trim)
                                .Add("Cat_description", dr("Category").ToString.Trim)
                                .Add("Deleted", 0)
                                .Add("ComputerName", Helper.ComputerName.ToString)
                            End With
                            Fuctions.UpdateInsert(htcat, "tblCategory", "Cat_id", Cat_id.ToString)
                            CategoryList.Add(New Category With {.Cat_id = New Guid(Cat_id), .Cat_name = dr("Category").ToString.Trim})
                            .Add("Cat_id", Cat_id.ToString)
                        End If

                    End With
                    ' The stock row is written before its detail, because the detail row carries
                    ' this Stock_id.
                    Fuctions.UpdateInsert(ht, "tblStock", "Stock_id", StockId.ToString)
                    ProductList.Add(New Stock With {.Stock_id = New Guid(StockId), .StockCode = dr("StockCode").ToString.Trim})

                    ' When the barcode already belongs to another detail, the new stock row is
                    ' kept without any detail of its own, and the row still counts as imported
                    ' below.
                    If Product Is Nothing Then
                        With htSDetail
                            htSDetail.Clear()
                            .Add("StockDetail_id", SDetailId.ToString)
                            .Add("Stock_id", StockId.ToString)
                            .Add("Barcode", dr("Barcode").ToString.Trim)
                            ' Same unit lookup or creation as in the branch for a known stock
                            ' code.
                            UOM = UOMList.Find(Function(x) x.uom_Symbol = dr("Unit").ToString.Trim)
                            If UOM IsNot Nothing Then
                                .Add("uom_id", UOM.uom_id.ToString)
                            Else
                                Dim uomid As String = Guid.NewGuid.ToString
                                With htUOM
                                    htUOM.Clear()
                                    .Add("uom_id", uomid.ToString)
                                    .Add("CreateBy", Helper.User.UserName.ToLower)
                                    .Add("CreateDate", Helper.SQLdateTime(Now))

                                    .Add("uom_Symbol", dr("Unit").ToString.Trim)
                                    .Add("uom_Description", dr("Unit").ToString.Trim)
                                    .Add("Deleted", 0)
                                    .Add("ComputerName", Helper.ComputerName.ToString)
                                End With
                                Fuctions.UpdateInsert(htUOM, "tblUOM", "uom_id", uomid.ToString)
                                UOMList.Add(New UOM With {.uom_id = New Guid(uomid), .uom_Symbol = dr("Unit").ToString.Trim})
                                .Add("uom_id", uomid.ToString)
                            End If
                            .Add("QtyOnHand", 0)
                            .Add("ReorderPoint", 0)
                            .Add("Price1", dr("Price").ToString)
                            .Add("Price2", 0)
                            .Add("Price3", 0)
                            .Add("ZPrice", 0)
                            .Add("Cost", 0)
                            .Add("IsBalance", IIf(Helper.IsDBNullOrEmptyString(dr("IsBalance")) = False, dr("IsBalance"), 0))
                            .Add("CreateBy", Helper.User.UserName.ToLower)
                            .Add("CreateDate", Helper.SQLdateTime(Now))
                            .Add("EditedBy", Helper.User.UserName.ToLower)
                            .Add("EditedDate", Helper.SQLdateTime(Now))
                            .Add("Deleted", 0)
                        End With
                        Fuctions.UpdateInsert(htSDetail, "tblStockDetail", "StockDetail_id", SDetailId.ToString)
                        ProductDetailList.Add(New StockDetail With {.StockDetail_id = New Guid(SDetailId), .Barcode = dr("Barcode").ToString.Trim})

                    End If
                    ' Counted once per new stock record, whether or not a detail was added for it.
                    SuccessCount += 1

                End If

' Target of the GoTo for rows that fail validation.
NextRow:
            Next
            wf.Close()
            msg = ""
            msg = "Import Item Successfully" & vbNewLine
            msg = msg & SuccessCount & " Imported " & vbNewLine
            msg = msg & ErrorCount & " Failed " & vbNewLine
            msg = msg & ExistsCount & " Exists " & vbNewLine
            ' The counts only appear once every row has been handled; an exception stops the loop
            ' and the message is never shown.
            Helper.MsgBox.Display(msg, frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            ' The inventory view is reloaded only after a complete import.
            RefreshDataProduct()

        Catch ex As Exception
            ' Rows written before the failure stay in the database, since each insert is its own
            ' call.
            wf.Close()
            Throw ex
        End Try
    End Sub

#End Region

#End Region
#Region "Menu List"

    ''' <summary>
    ''' Writes the whole ScreenMenuList through ScreenMenu.SaveList, then returns to the list page;
    ''' on failure the wait dialog is closed and the exception passed on.
    ''' </summary>
    Private Sub btnSaveMenuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveMenuList.Click
        Dim wd As New WaitDialogForm("Saving Data Please Wait")
        Try
            ScreenMenu.SaveList(ScreenMenuList)
            wd.Close()

            Helper.MsgBox.Display("Update Done", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()
            ' Switches back from the edit-all page once the save has finished.
            NavigationFrameMenuList.SelectedPage = pgMenuList
        Catch ex As Exception
            wd.Close()
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Only changes the page; edits already made to items in ScreenMenuList stay in memory and are
    ''' not reloaded.
    ''' </summary>
    Private Sub btnCancelMenuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelMenuList.Click
        NavigationFrameMenuList.SelectedPage = pgMenuList
    End Sub

    ''' <summary>
    ''' Opens the page where the whole menu list is edited and then saved with btnSaveMenuList.
    ''' </summary>
    Private Sub btnEditAllMenuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditAllMenuList.Click
        NavigationFrameMenuList.SelectedPage = pgEditAllMenuList
    End Sub

    ''' <summary>
    ''' Works on the focused grid row; with no valid focused row nothing happens.
    ''' </summary>
    Private Sub btnEditMenuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditMenuList.Click
        If Not grdViewMenuList.IsValidRowHandle(grdViewMenuList.FocusedRowHandle) Then Exit Sub
        ' The binding source's current item is passed to the editor, so the editor works on the
        ' list's own object.
        ScreenMenu = bsScreenMenulist.Current
        Dim frm As New frmMenuEditor(ScreenMenu)
        frm.ShowDialog()
        ' Only an OK result reloads the menu list from the store and rebinds the grid; a cancel
        ' keeps the in-memory list.
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            ScreenMenuList = ListRespond.ScreenMenuList()
            bsScreenMenulist.DataSource = ScreenMenuList
            grdMenuListAll.RefreshDataSource()
        End If
        ' Runs whatever the dialog result; afterwards the focused row is scrolled into view and
        ' selected again when still valid.
        LoadDataScreenMenu()
        If grdViewMenuList.IsValidRowHandle(grdViewMenuList.FocusedRowHandle) Then
            grdViewMenuList.MakeRowVisible(grdViewMenuList.FocusedRowHandle, True)
            grdViewMenuList.SelectRow(grdViewMenuList.FocusedRowHandle)
        End If
    End Sub

    ''' <summary>
    ''' Filters by a substring of the menu name, case-sensitive; an empty box rebinds the full list.
    ''' </summary>
    Private Sub txtMenuListSearch_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtMenuListSearch.EditValueChanging
        If txtMenuListSearch.Text <> "" Then
            ' The filtered result is a new list, so removing items from it leaves ScreenMenuList
            ' unchanged.
            bsScreenMenulist.DataSource = ScreenMenuList.Where(Function(x) x.Name.Contains(txtMenuListSearch.Text)).Select(Function(x) x).ToList
        Else
            bsScreenMenulist.DataSource = ScreenMenuList
        End If
    End Sub

    ''' <summary>
    ''' Goes through the Edit button so the same row check and reload run.
    ''' </summary>
    Private Sub grdViewMenuList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdViewMenuList.DoubleClick
        btnEditMenuList.PerformClick()
    End Sub

    ''' <summary>
    ''' Opens the item editor for the focused menu; nothing is reloaded afterwards.
    ''' </summary>
    Private Sub btnEditProductCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditProductCategory.Click
        If Not grdViewMenuList.IsValidRowHandle(grdViewMenuList.FocusedRowHandle) Then Exit Sub
        ScreenMenu = bsScreenMenulist.Current
        Dim frm As New frmMenuItemEditor(ScreenMenu)
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Asks for confirmation, deletes the focused menu's row from tblScreenMenuCategories by Id,
    ''' then drops it from the binding source and reloads.
    ''' </summary>
    Private Sub btnDeleteMenuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteMenuList.Click
        If Not grdViewMenuList.IsValidRowHandle(grdViewMenuList.FocusedRowHandle) Then Exit Sub
        ScreenMenu = New ScreenMenu
        ScreenMenu = bsScreenMenulist.Current
        Helper.MsgBoxQ.Display("Are You sure you want To delete the selected Screen Menu?", frmMsgQ.ImagesType.Forbidden)
        ' Any answer other than Yes leaves the menu untouched.
        If Helper.MsgBoxQ.ShowDialog() = Windows.Forms.DialogResult.Yes Then
            Dim wf As New WaitDialogForm("Deleting Data ..please wait")
            Try
                ' The database row is removed before the list entry, so a failing delete leaves
                ' the grid as it was.
                Fuctions.Delete(ScreenMenu.Id.ToString, "[tblScreenMenuCategories]", "Id")
                bsScreenMenulist.RemoveCurrent()
                LoadDataScreenMenu()
                wf.Close()

                Helper.MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
            Catch ex As Exception
                wf.Close()
                ' Unlike the save handlers, a failed delete is reported in a message and not
                ' thrown on.
                MsgBox.Display("Delete failed: " & ex.Message, frmMsg.ImagesType.Forbidden) : MsgBox.ShowDialog()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Creates a fresh menu through NewScreenMenu and opens the editor on it; the list is reloaded
    ''' whatever the dialog result.
    ''' </summary>
    Private Sub btnAddMenuList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMenuList.Click
        ScreenMenu = ScreenMenu.NewScreenMenu
        Dim frm As New frmMenuEditor(ScreenMenu)
        frm.ShowDialog()
        LoadDataScreenMenu()

    End Sub
#End Region
#Region "Price Editor"

    Private Sub btnSavePriceEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavePriceEditor.Click
        ' With no edited rows there is nothing to save, so no wait dialog or message is shown.
        If PriceEditorList.Count = 0 Then Exit Sub
        Dim wd As New WaitDialogForm("Saving Data Please Wait")
        Try
            ' Only items edited in the grid or recalculated by Update Price are saved, not the
            ' whole StockDetails list.
            StockDetail.SaveList(PriceEditorList)
            ' Emptied only after a successful save, so a failed save keeps the edits for another
            ' try.
            PriceEditorList.Clear()
            wd.Close()
            Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info)
            Helper.MsgBox.ShowDialog()

        Catch ex As Exception
            wd.Close()
            Throw ex
        End Try
    End Sub

    Private Sub btnCancelPriceEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelPriceEditor.Click
        ' Reloads every detail from the store, dropping unsaved edits shown in the grid and those kept for Save.
        PriceEditorList.Clear()
        StockDetails = ListRespond.ProductDetailList("")
        bsPriceEditorList.DataSource = StockDetails
    End Sub

    ''' <summary>
    ''' Filters the details by a substring of the barcode, case-sensitive; an empty box shows all of
    ''' StockDetails.
    ''' </summary>
    Private Sub txtPriceEditorSearch_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles txtPriceEditorSearch.EditValueChanging
        If txtPriceEditorSearch.Text <> "" Then
            bsPriceEditorList.DataSource = StockDetails.Where(Function(x) x.Barcode.Contains(txtPriceEditorSearch.Text)).Select(Function(x) x).ToList
        Else
            bsPriceEditorList.DataSource = StockDetails
        End If
    End Sub

    ''' <summary>
    ''' Tracks each edited detail once, so Save writes each changed item a single time however many
    ''' cells changed.
    ''' </summary>
    Private Sub grdViewPriceEditor_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles grdViewPriceEditor.CellValueChanged
        If Not grdViewPriceEditor.IsValidRowHandle(grdViewPriceEditor.FocusedRowHandle) Then Exit Sub
        PriceEditor = bsPriceEditorList.Current
        ' The current item of the binding source is used, so an edit in a filtered view still
        ' records the shared detail object.
        If Not PriceEditorList.Contains(PriceEditor) Then PriceEditorList.Add(PriceEditor)
    End Sub

    ''' <summary>
    ''' After confirmation, recomputes prices with CalculatePriceFormula for every item in
    ''' StockDetails, including those hidden by a search filter, and marks all of them for saving.
    ''' </summary>
    Private Sub btnUpdatePrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdatePrice.Click

        ' Any exception during the loop ends it without a message; items already recalculated keep
        ' their new values, and PriceEditorList is left as it was.
        Try
            Helper.MsgBoxQ.Display("Update Price Will Overrides Old Price Are You Sure you Want To Continue?", frmMsgQ.ImagesType.Warning)
            If Helper.MsgBoxQ.ShowDialog = Windows.Forms.DialogResult.Yes Then

                For Each StockDetail As StockDetail In StockDetails
                    CalculatePriceFormula(StockDetail)
                Next
                ' Replacing the list with every detail means the next Save writes them all.
                PriceEditorList = StockDetails.ToList
                grdPriceEditor.RefreshDataSource()
            End If

        Catch

        End Try
    End Sub

#End Region
End Class
