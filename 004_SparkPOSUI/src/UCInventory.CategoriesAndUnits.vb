' Recalculates one selling price of a stock item from another price or the cost, and runs two
' list/detail editors, one for categories and one for units of measure. Each editor pairs a
' binding source with a navigation frame that switches between a list page and a detail page. It
' also keeps a screen-mode field that makes Save insert or update. Add sets that mode to AddNew
' and asks the binding source for a new item, while Edit takes the binding source's current item.
' Save validates, persists, commits the binding edit and returns to the list, and Delete first
' checks that no stock rows still reference the record.
Imports Spark.Core.BL
Imports DevExpress.Utils
Partial Public Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl


    ''' <summary>
    ''' The three combos pick the target field (cboBasePrice), the sign (cboOperator) and the source
    ''' field (cboCalcPrice), and the result is source plus or minus source times spnPercentage. The
    ''' spinner value is used as a fraction, not as a whole percent. A pair whose source equals its
    ''' target, such as Price1 from Price1, has no Case, so Obj is left unchanged. Because CInt of
    ''' Nothing is 0, an empty operator combo counts as Plus and an empty source combo as Cost,
    ''' while an empty target combo matches nothing.
    ''' </summary>
    Private Sub CalculatePriceFormula(Obj As StockDetail)
        Select Case CInt(cboBasePrice.EditValue)

            Case BasePrice.Price1
                Select Case CInt(cboOperator.EditValue)
                    Case Operators.Plus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                ' Example: Cost 80 with spnPercentage 0.25 gives 80 + 80 * 0.25 =
                                ' 100 for Price1.
                                Obj.Price1 = Obj.Cost + (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price2
                                Obj.Price1 = Obj.Price2 + (Obj.Price2 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price3
                                Obj.Price1 = Obj.Price3 + (Obj.Price3 * CDec(spnPercentage.EditValue))
                        End Select

                    Case Operators.Minus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                ' Example: Cost 80 with 0.25 gives 80 - 20 = 60; a fraction above
                                ' 1 makes the price negative.
                                Obj.Price1 = Obj.Cost - (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price2
                                Obj.Price1 = Obj.Price2 - (Obj.Price2 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price3
                                Obj.Price1 = Obj.Price3 - (Obj.Price3 * CDec(spnPercentage.EditValue))
                        End Select

                End Select


            Case BasePrice.Price2
                Select Case CInt(cboOperator.EditValue)
                    Case Operators.Plus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                Obj.Price2 = Obj.Cost + (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price1
                                Obj.Price2 = Obj.Price1 + (Obj.Price1 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price3
                                Obj.Price2 = Obj.Price3 + (Obj.Price3 * CDec(spnPercentage.EditValue))
                        End Select

                    Case Operators.Minus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                Obj.Price2 = Obj.Cost - (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price1
                                Obj.Price2 = Obj.Price1 - (Obj.Price1 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price3
                                Obj.Price2 = Obj.Price3 - (Obj.Price3 * CDec(spnPercentage.EditValue))
                        End Select
                End Select

            Case BasePrice.Price3
                Select Case CInt(cboOperator.EditValue)
                    Case Operators.Plus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                Obj.Price3 = Obj.Cost + (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price1
                                Obj.Price3 = Obj.Price1 + (Obj.Price1 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price2
                                Obj.Price3 = Obj.Price2 + (Obj.Price2 * CDec(spnPercentage.EditValue))
                        End Select

                    Case Operators.Minus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                Obj.Price3 = Obj.Cost - (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price1
                                Obj.Price3 = Obj.Price1 - (Obj.Price1 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price2
                                Obj.Price3 = Obj.Price2 - (Obj.Price2 * CDec(spnPercentage.EditValue))
                        End Select
                End Select

            ' ZPrice is the only target that can be derived from all three prices as well as from
            ' cost, because it is never a source itself.
            Case BasePrice.Zprice
                Select Case CInt(cboOperator.EditValue)
                    Case Operators.Plus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                Obj.ZPrice = Obj.Cost + (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price1
                                Obj.ZPrice = Obj.Price1 + (Obj.Price1 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price2
                                Obj.ZPrice = Obj.Price2 + (Obj.Price2 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price3
                                Obj.ZPrice = Obj.Price3 + (Obj.Price3 * CDec(spnPercentage.EditValue))
                        End Select

                    Case Operators.Minus
                        Select Case CInt(cboCalcPrice.EditValue)
                            Case CalcPrice.Cost
                                Obj.ZPrice = Obj.Cost - (Obj.Cost * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price1
                                Obj.ZPrice = Obj.Price1 - (Obj.Price1 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price2
                                Obj.ZPrice = Obj.Price2 - (Obj.Price2 * CDec(spnPercentage.EditValue))
                            Case CalcPrice.Price3
                                Obj.ZPrice = Obj.Price3 - (Obj.Price3 * CDec(spnPercentage.EditValue))
                        End Select
                End Select

        End Select

    End Sub

#Region "Category"
    ''' <summary>
    ''' Double-click goes through the Edit button so both paths share the same row check and page
    ''' switch.
    ''' </summary>
    Private Sub grdViewCategory_DoubleClick(sender As Object, e As EventArgs) Handles grdViewCategory.DoubleClick
        If Not grdViewCategory.IsValidRowHandle(grdViewCategory.FocusedRowHandle) Then
            Exit Sub
        End If
        btnEditCategory.PerformClick()
    End Sub

    Private Sub btnSaveCategory_Click(sender As Object, e As EventArgs) Handles btnSaveCategory.Click
        ' The wait dialog opens before validation and is closed on every branch, including the
        ' failing one, before the exception is rethrown.
        Dim wait As WaitDialogForm = New WaitDialogForm("Saving Data Please Wait")
        Try
            If IsValidCategory() Then
                ' ScreenModeCategory is set to AddNew only by the Add button. RefreshDataCategory
                ' and Cancel put it back to Edit, so any later save of a listed row updates it.
                If Me.ScreenModeCategory = ScreenType.AddNew Then
                    Me.Category.Save()
                Else
                    Me.Category.Update()
                End If
                wait.Close()
                Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()

                ' Commits the pending binding-source row so a newly added category stays in the
                ' list instead of being dropped by a later CancelEdit.
                Me.bsCategory.EndEdit()

                NavigationFrameCategory.SelectedPage = pgCategoryList
                ' Reloading replaces the data source with a fresh list and also resets the screen
                ' mode to Edit.
                RefreshDataCategory()
            Else
                wait.Close()
            End If
        Catch ex As Exception
            wait.Close()
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' CancelEdit discards an uncommitted new row. The reload then also drops unsaved changes made
    ''' to an existing row from what the grid shows.
    ''' </summary>
    Private Sub btnCancelCategory_Click(sender As Object, e As EventArgs) Handles btnCancelCategory.Click
        NavigationFrameCategory.SelectedPage = pgCategoryList
        bsCategory.CancelEdit()
        RefreshDataCategory()
        Me.ScreenModeCategory = ScreenType.Edit
    End Sub
    ''' <summary>
    ''' The function name is the return value, which starts True and turns False only when the
    ''' trimmed name is empty, so a name of spaces alone fails. A valid name clears any earlier
    ''' error mark.
    ''' </summary>
    Private Function IsValidCategory() As Boolean
        IsValidCategory = True
        If txtCategoryName.Text.Trim = "" Then
            DxErrorProviderCategory.SetError(txtCategoryName, "Required Field")
            IsValidCategory = False
        Else
            DxErrorProviderCategory.SetError(txtCategoryName, "")
        End If

    End Function
    Private Sub ResetErrorsCategory()
        With DxErrorProviderCategory
            .SetError(txtCategoryName, "")
        End With
    End Sub
    ''' <summary>
    ''' The mode is set before AddNew so that Save inserts. AddNew raises the binding source's
    ''' AddingNew event, where a handler such as SetDefaultsCategory can supply the new object.
    ''' </summary>
    Private Sub btnAddCategory_Click(sender As Object, e As EventArgs) Handles btnAddCategory.Click
        Me.ScreenModeCategory = ScreenType.AddNew
        NavigationFrameCategory.SelectedPage = pgCategoryDetail
        Me.bsCategory.AddNew()
        ResetErrorsCategory()
        txtCategoryName.Focus()
    End Sub
    Private Sub btnEditCategory_Click(sender As Object, e As EventArgs) Handles btnEditCategory.Click
        If Not grdViewCategory.IsValidRowHandle(grdViewCategory.FocusedRowHandle) Then
            Exit Sub
        End If

        ' The new Category is at once replaced by the binding source's current item. That item
        ' must be a Category, and Save and Delete then act on this same object.
        Me.Category = New Category
        Me.Category = Me.bsCategory.Current

        ResetErrorsCategory()

        ' Scrolls the grid so the focused row is visible and selects it before the detail page is
        ' shown.
        If grdViewCategory.IsValidRowHandle(grdViewCategory.FocusedRowHandle) Then
            grdViewCategory.MakeRowVisible(grdViewCategory.FocusedRowHandle, True)
            grdViewCategory.SelectRow(grdViewCategory.FocusedRowHandle)
        End If
        NavigationFrameCategory.SelectedPage = pgCategoryDetail

    End Sub
    Private Sub btnDeleteCategory_Click(sender As Object, e As EventArgs) Handles btnDeleteCategory.Click

        If Not grdViewCategory.IsValidRowHandle(grdViewCategory.FocusedRowHandle) Then
            Exit Sub
        End If

        Me.Category = New Category
        Me.Category = Me.bsCategory.Current

        Helper.MsgBoxQ.Display("Are You sure you want To delete the selected Category?", frmMsgQ.ImagesType.Forbidden)
        If Helper.MsgBoxQ.ShowDialog() = DialogResult.Yes Then

            ' The reference check runs only after the user confirms. Any row in tblStock with this
            ' Cat_id blocks the delete and leaves both the database and the list unchanged.
            If Fuctions.IsExistWithinTable("tblStock", "Cat_id", Category.Cat_id.ToString, "") Then
                Helper.MsgBox.Display("Can't delete because related to product", frmMsg.ImagesType.Forbidden) : Helper.MsgBox.ShowDialog()
                Exit Sub
            End If

            Dim wait As WaitDialogForm = New WaitDialogForm("Deleting Data ..please wait")
            Try
                ' Deletes the database row by id, then removes it from the binding source and
                ' reloads the list. An exception here only closes the wait dialog, and no message
                ' is shown.
                Fuctions.Delete(Category.Cat_id.ToString, "[tblCategory]", "Cat_id")
                bsCategory.RemoveCurrent()
                RefreshDataCategory()
                wait.Close()
                Helper.MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
            Catch ex As Exception
                wait.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Builds the new item through the factory and also stores it in Category, so Save persists the
    ''' same object the detail page is bound to.
    ''' </summary>
    Private Sub SetDefaultsCategory(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs)
        Me.Category = SparkPOSUI.Category.NewCategory()
        e.NewObject = Me.Category
    End Sub
    ''' <summary>
    ''' Fetches a fresh category list, rebinds the grid to it, and puts the editor back in Edit
    ''' mode.
    ''' </summary>
    Private Sub RefreshDataCategory()
        Me.CategoryList = ListRespond.CategoryList()
        bsCategory.DataSource = Me.CategoryList
        ScreenModeCategory = ScreenType.Edit
    End Sub
    ''' <summary>
    ''' The bulk-update dialog is told which screen it serves through ScreenName. The list is
    ''' reloaded only when the dialog returns OK.
    ''' </summary>
    Private Sub btnBulkUpdateCategory_Click(sender As Object, e As EventArgs) Handles btnBulkUpdateCategory.Click
        Dim oDiag As frmBulkUpdate = New frmBulkUpdate
        With oDiag
            .ScreenName = "Category"
            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                Me.RefreshDataCategory()
            End If
        End With
    End Sub
#End Region

#Region "UOM"
    Private Sub grdViewUOM_DoubleClick(sender As Object, e As EventArgs) Handles grdViewUOM.DoubleClick
        If Not grdViewUOM.IsValidRowHandle(grdViewUOM.FocusedRowHandle) Then
            Exit Sub
        End If
        btnEditUOM.PerformClick()
    End Sub
    ''' <summary>
    ''' Works like the category save, except that after committing it sets the mode and page
    ''' directly and does not reload the list.
    ''' </summary>
    Private Sub btnSaveUOM_Click(sender As Object, e As EventArgs) Handles btnSaveUOM.Click
        Dim wait As WaitDialogForm = New WaitDialogForm("Saving Data Please Wait")
        Try
            If IsValidUOM() Then
                If Me.ScreenModeUOM = ScreenType.AddNew Then
                    Me.UOM.Save()
                Else
                    Me.UOM.Update()
                End If
                wait.Close()
                Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()

                ' Commits the pending row so a new unit stays in the grid, which is not reloaded
                ' after this save.
                Me.bsUOM.EndEdit()
                ScreenModeUOM = ScreenType.Edit
                NavigationFrameUOM.SelectedPage = pgUOMList
            Else
                wait.Close()
            End If
        Catch ex As Exception
            wait.Close()
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Discards an uncommitted new unit and reloads, so unsaved edits to an existing unit disappear
    ''' from the grid.
    ''' </summary>
    Private Sub btnCancelUOM_Click(sender As Object, e As EventArgs) Handles btnCancelUOM.Click
        NavigationFrameUOM.SelectedPage = pgUOMList
        bsUOM.CancelEdit()
        RefreshDataUOM()
        Me.ScreenModeUOM = ScreenType.Edit
    End Sub
    ''' <summary>
    ''' Fails only when the trimmed unit name is empty, and clears the error mark otherwise.
    ''' </summary>
    Private Function IsValidUOM() As Boolean
        IsValidUOM = True
        If txtUOMName.Text.Trim = "" Then
            DxErrorProviderUOM.SetError(txtUOMName, "Required Field")
            IsValidUOM = False
        Else
            DxErrorProviderUOM.SetError(txtUOMName, "")
        End If

    End Function
    Private Sub ResetErrorsUOM()
        With DxErrorProviderUOM
            .SetError(txtUOMName, "")
        End With
    End Sub
    ''' <summary>
    ''' The mode is set before AddNew so that the following Save calls UOM.Save rather than Update.
    ''' </summary>
    Private Sub btnAddUOM_Click(sender As Object, e As EventArgs) Handles btnAddUOM.Click
        Me.ScreenModeUOM = ScreenType.AddNew
        NavigationFrameUOM.SelectedPage = pgUOMDetail
        Me.bsUOM.AddNew()
        ResetErrorsUOM()
        txtUOMName.Focus()
    End Sub
    Private Sub btnEditUOM_Click(sender As Object, e As EventArgs) Handles btnEditUOM.Click
        If Not grdViewUOM.IsValidRowHandle(grdViewUOM.FocusedRowHandle) Then
            Exit Sub
        End If

        ' The freshly built UOM is replaced by the binding source's current item, which Save and
        ' Delete then use.
        Me.UOM = New UOM
        Me.UOM = Me.bsUOM.Current

        ResetErrorsUOM()

        If grdViewUOM.IsValidRowHandle(grdViewUOM.FocusedRowHandle) Then
            grdViewUOM.MakeRowVisible(grdViewUOM.FocusedRowHandle, True)
            grdViewUOM.SelectRow(grdViewUOM.FocusedRowHandle)
        End If
        NavigationFrameUOM.SelectedPage = pgUOMDetail

    End Sub
    Private Sub btnDeleteUOM_Click(sender As Object, e As EventArgs) Handles btnDeleteUOM.Click
        If Not grdViewUOM.IsValidRowHandle(grdViewUOM.FocusedRowHandle) Then
            Exit Sub
        End If

        Me.UOM = New UOM
        Me.UOM = Me.bsUOM.Current

        Helper.MsgBoxQ.Display("Are You sure you want to delete the selected UOM?", frmMsgQ.ImagesType.Forbidden)
        If Helper.MsgBoxQ.ShowDialog() = DialogResult.Yes Then


            ' Units are checked against tblStockDetail by uom_id, not against tblStock, so any
            ' detail row that uses the unit blocks the delete.
            If Fuctions.IsExistWithinTable("tblStockDetail", "uom_id", Me.UOM.uom_id.ToString, "") Then
                Helper.MsgBox.Display("Can't delete because related to product", frmMsg.ImagesType.Forbidden) : Helper.MsgBox.ShowDialog()
                Exit Sub
            End If

            Dim wait As WaitDialogForm = New WaitDialogForm("Deleting Data ..please wait")
            Try
                ' Removes the row from tblUOM, then from the binding source, and reloads. A
                ' failure only closes the wait dialog.
                Fuctions.Delete(UOM.uom_id.ToString, "[tblUOM]", "uom_id")
                bsUOM.RemoveCurrent()
                RefreshDataUOM()
                wait.Close()
                Helper.MsgBox.Display("Deleted done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
            Catch ex As Exception
                wait.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Creates the new unit through the factory and keeps a reference in UOM for the next Save.
    ''' </summary>
    Private Sub SetDefaultsUOM(sender As System.Object, e As System.ComponentModel.AddingNewEventArgs)
        Me.UOM = SparkPOSUI.UOM.NewUOM()
        e.NewObject = Me.UOM
    End Sub
    ''' <summary>
    ''' Rebinds the unit grid to a freshly fetched list and resets the mode to Edit.
    ''' </summary>
    Private Sub RefreshDataUOM()
        Me.UOMList = ListRespond.UOMList()
        bsUOM.DataSource = Me.UOMList
        ScreenModeUOM = ScreenType.Edit
    End Sub
    ''' <summary>
    ''' Opens the shared bulk-update dialog for units and reloads only when it returns OK.
    ''' </summary>
    Private Sub btnBulkUpdateUOM_Click(sender As Object, e As EventArgs) Handles btnBulkUpdateUOM.Click
        Dim oDiag As frmBulkUpdate = New frmBulkUpdate
        With oDiag
            .ScreenName = "UOM"
            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                Me.RefreshDataUOM()
            End If
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Starts at 1, so a target combo value of 0 matches no case in CalculatePriceFormula and
    ''' changes nothing.
    ''' </summary>
    Public Enum BasePrice As Integer
        Price1 = 1
        Price2 = 2
        Price3 = 3
        Zprice = 4
    End Enum

    ''' <summary>
    ''' Cost is 0, so it is also what an empty source combo converts to.
    ''' </summary>
    Public Enum CalcPrice As Integer
        Cost = 0
        Price1 = 1
        Price2 = 2
        Price3 = 3
    End Enum

    ''' <summary>
    ''' The Description attributes carry the "+" and "-" symbols that go with each operator value.
    ''' </summary>
    Public Enum Operators As Integer
        <System.ComponentModel.Description("+")>
        Plus = 0
        <System.ComponentModel.Description("-")>
        Minus = 1
    End Enum

    ''' <summary>
    ''' Chooses between Save (AddNew) and Update (Edit) in both editors' save handlers.
    ''' </summary>
    Public Enum ScreenType As Integer
        AddNew = 0
        Edit = 1
    End Enum

End Class
