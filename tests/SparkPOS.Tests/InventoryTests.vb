Imports System.Data.SqlClient
Imports SparkPOSUI

''' <summary>
''' The Inventory screen (UCInventory with frmMenuEditor, frmMenuItemEditor and frmBulkUpdate), opened
''' from its tile as the main window does and driven through its controls; results are read from the database.
''' </summary>
Public Class InventoryTests
    Implements IDisposable

    ''' <summary>
    ''' MainApp instance created by Open and disposed by Dispose; each call to Open replaces it with
    ''' a fresh window.
    ''' </summary>
    Private Main As MainApp
    ''' <summary>
    ''' The Inventory user control hosted in Main's inventory document, taken from it after the tile
    ''' is activated, so it is only valid after Open.
    ''' </summary>
    Private Inv As UCInventory

#Region "Helpers"
    ''' <summary>
    ''' Shows the main window, activates the Inventory tile and opens the page named in the screen's menu.
    ''' </summary>
    Private Sub Open(ByVal Page As String)
        ' Clears the messages recorded by TestDb and sets question boxes to answer Yes, so each
        ' opened screen starts with an empty message list and confirming prompts go through unless
        ' a test changes the answer later.
        TestDb.Messages.Clear() : TestDb.QuestionAnswer = DialogResult.Yes
        Main = New MainApp : Main.Show()
        ' The inventory document's control exists to be cast only once the tile has been activated
        ' the way a click on it would.
        WinView.Controller.Activate(Main.btnInventory)
        Inv = CType(Main.docInventory.Control, UCInventory)
        ' Picks the requested page through the same menu buttons a user clicks, so page switching
        ' runs the screen's own handlers.
        Menu(Page)
    End Sub

    Private Sub Menu(ByVal Page As String)
        ' Only direct Button children of the accordion's first child are searched; every button
        ' whose text matches is clicked, and if none matches nothing happens and the page stays as
        ' it was.
        For Each b As Button In Inv.AccordionControl1.Controls(0).Controls
            If b.Text = Page Then b.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls this after each test; the null check covers tests that fail before Open
        ' runs, and a test can call it mid-way and then Open again to get a new window.
        Main?.Dispose()
    End Sub

    ''' <summary>
    ''' Puts a value in an editor and leaves it, so its bindings write the value to the bound row.
    ''' </summary>
    Private Shared Sub Enter(ByVal Edit As DevExpress.XtraEditors.BaseEdit, ByVal Value As Object)
        ' Setting EditValue alone would reach the bound row only when the editor is left, so the
        ' next line pushes it at once.
        Edit.EditValue = Value
        ' WriteValue on every binding of the editor copies its current value to the data source,
        ' which is what the save and search handlers then read.
        For Each b As Binding In Edit.DataBindings : b.WriteValue() : Next
    End Sub

    ''' <summary>
    ''' Types into a text box (its inner text box, as the keyboard does).
    ''' </summary>
    Private Shared Sub TypeIn(ByVal Edit As Control, ByVal Text As String)
        ' Controls(0) is the inner text box; setting its Text raises the text-changed path that a
        ' keystroke would, which the search assertions rely on to filter at once.
        Edit.Controls(0).Text = Text
    End Sub

    ''' <summary>
    ''' Raises a control's protected event method (OnClick, OnDoubleClick, OnKeyDown) as the mouse or keyboard does.
    ''' </summary>
    Private Shared Sub Raise(ByVal Target As Control, ByVal Method As String, ByVal Args As EventArgs)
        ' The method is looked up on Control, but Invoke dispatches virtually, so the target's own
        ' override runs; the name must match exactly one non-public instance method with a single
        ' EventArgs-typed parameter.
        GetType(Control).GetMethod(Method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, {Args})
    End Sub

    ''' <summary>
    ''' The rows of a grid view as shown.
    ''' </summary>
    Private Shared Function Rows(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView) As DataGridView
        ' The first DataGridView inside the view's control holds the listed rows; NewRow takes the
        ' last one for the new item row.
        Return View.ViewControl.Controls.OfType(Of DataGridView).First
    End Function

    ''' <summary>
    ''' Focuses the row of a grid view whose Field is Value.
    ''' </summary>
    Private Shared Sub Focus(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Field As String, ByVal Value As Object)
        ' Scans row handles 0 to RowCount - 1 and focuses the first whose Field cell equals Value;
        ' Value must not be Nothing and must have the same type as the cell value (a String "A1"
        ' does not equal a Guid), and First throws if no row matches.
        View.FocusedRowHandle = Enumerable.Range(0, View.RowCount).First(Function(h) Value.Equals(View.GetRowCellValue(h, Field)))
    End Sub

    ''' <summary>
    ''' Types a row into the new item row of a grid view and leaves it.
    ''' </summary>
    Private Shared Sub NewRow(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ParamArray Cells() As Object)
        ' Focusing the new item row handle is what makes the grid show the separate row that
        ' accepts a new record.
        View.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle
        ' Row 0 of the last DataGridView is the new item row; the first one holds the listed rows,
        ' as Rows returns.
        Dim Row As DataGridViewRow = View.ViewControl.Controls.OfType(Of DataGridView).Last.Rows(0)
        ' Cells is read in Field, Value pairs, so it must have an even length; for example
        ' ("Barcode", "5001", "Price1", "2") sets two cells.
        For i As Integer = 0 To Cells.Length - 1 Step 2
            ' The cell is found by its column's DataPropertyName, so Field is the bound column
            ' name, not its caption; First throws if the column is absent.
            Row.Cells.Cast(Of DataGridViewCell).First(Function(c) c.OwningColumn.DataPropertyName = CStr(Cells(i))).Value = Cells(i + 1)
        Next
        ' Committing the row is what runs the screen's checks and save for a new unit, so the
        ' messages and database rows the tests read appear only after this call.
        View.UpdateCurrentRow()
    End Sub

    ''' <summary>
    ''' Types Text into a row's cell of Field, as the keyboard does in the cell's editor.
    ''' </summary>
    Private Shared Sub Type(ByVal Grid As DataGridView, ByVal Row As Integer, ByVal Field As String, ByVal Text As String)
        ' Making the cell current is needed before BeginEdit, which always edits the current cell.
        Grid.CurrentCell = Grid.Rows(Row).Cells.Cast(Of DataGridViewCell).First(Function(c) c.OwningColumn.DataPropertyName = Field)
        ' BeginEdit(True) selects the cell's text, so the assignment below replaces it rather than
        ' appending.
        Grid.BeginEdit(True)
        ' The typed text stays in the editing control until the cell is left or the row is saved;
        ' callers move the current cell or click Save to commit it.
        Grid.EditingControl.Text = Text
    End Sub

    ''' <summary>
    ''' Acts on the next window of type T (a dialog the screen opens modally) once it is shown.
    ''' </summary>
    Private Shared Sub OnForm(Of T As Form)(ByVal Act As Action(Of T))
        ' Wraps the general overload with a type test and cast, so the action receives the dialog
        ' already typed as T.
        OnForm(Function(f) TypeOf f Is T, Sub(f) Act(CType(f, T)))
    End Sub

    ''' <summary>
    ''' Must be called before the click that opens the dialog: ShowDialog blocks the test until the
    ''' dialog closes, and this timer runs inside the dialog's message loop to find and drive it.
    ''' </summary>
    Private Shared Sub OnForm(ByVal Match As Func(Of Form, Boolean), ByVal Act As Action(Of Form))
        ' A Windows Forms timer ticks on the UI thread, so the action can touch the dialog's
        ' controls directly.
        Dim Tick As New Timer With {.Interval = 100}
        AddHandler Tick.Tick, Sub()
                                  ' Only visible forms count, so a matching form that is still
                                  ' loading is skipped until a later tick.
                                  Dim f As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso Match(x))
                                  If f Is Nothing Then Return
                                  ' The timer is stopped and disposed before Act runs, so a dialog
                                  ' or message box opened by Act cannot re-trigger this handler
                                  ' and the action runs at most once.
                                  Tick.Stop() : Tick.Dispose()
                                  Act(f)
                              End Sub
        ' If no matching form ever shows, the timer keeps polling every 100 ms for the rest of the
        ' run.
        Tick.Start()
    End Sub

    ''' <summary>
    ''' Answers the next file dialog with Path.
    ''' </summary>
    Private Shared Sub PickFile(ByVal Path As String)
        ' The file dialog appears as a form whose type name ends with this suffix; matching on the
        ' suffix finds it whatever namespace it comes from.
        OnForm(Function(f) f.GetType.FullName.EndsWith("CommonDialog+DialogForm"),
               Sub(f)
                   Dim All As List(Of Control) = Descendants(f)
                   ' The last combo box with an editable drop-down style is taken as the file name
                   ' box; setting its Text is the same as typing the path.
                   All.OfType(Of ComboBox).Last(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Path
                   ' Clicking Open returns the typed path to the code that showed the dialog,
                   ' which then reads the file.
                   All.OfType(Of Button).First(Function(b) b.Text = "Open").PerformClick()
               End Sub)
    End Sub

    Private Shared Function Descendants(ByVal c As Control) As List(Of Control)
        ' Depth-first and recursive: each child is listed before its own descendants, and the top
        ' control itself is left out.
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Descendants(x))).ToList
    End Function

    Private Shared Function Query(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        ' Parameters are named by position, so the first value is @p0, the second @p1 and so on,
        ' matching the names used in the SQL text.
        Return Spark.Core.DL.Settings.LoadDatatable(Sql, Values.Select(Function(v, i) New SqlParameter("@p" & i, v)).ToArray)
    End Function

    Private Shared Function Count(ByVal Sql As String) As Integer
        ' Reads the first column of the first row as an Integer; it throws if the query returns no
        ' rows.
        Return CInt(Query(Sql).Rows(0)(0))
    End Function

    Private Shared Function Column(ByVal Sql As String) As String()
        ' One string per row from the first column, in the order the query returns them.
        Return Query(Sql).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray
    End Function

    Private Shared Function NewCategory(ByVal Name As String) As Category
        ' The category is saved right away, so its Cat_id exists in the database before any
        ' product refers to it.
        Dim c As Category = Category.NewCategory() : c.Cat_name = Name : c.Save() : Return c
    End Function

    Private Shared Function NewUOM(ByVal Symbol As String) As UOM
        ' Saved right away so its uom_id can be used by units inserted afterwards.
        Dim u As UOM = UOM.NewUOM() : u.uom_Symbol = Symbol : u.Save() : Return u
    End Function

    ''' <summary>
    ''' A product with one unit (Price1 10).
    ''' </summary>
    Private Shared Function NewProduct(ByVal Code As String, ByVal Name As String, ByVal Cat As Category, ByVal Barcode As String, ByVal Unit As UOM, Optional ByVal Cost As Decimal = 0) As Stock
        ' The product is saved first so that its Stock_id exists for the unit row inserted next.
        Dim s As Stock = Stock.NewStock() : s.StockCode = Code : s.StockName = Name : s.Cat_id = Cat.Cat_id : s.Save()
        ' The unit goes straight into the table with a new Guid id and Price1 10; Cost defaults to
        ' 0, and the price-formula tests pass 50 or 20 so their expected results can be worked
        ' out.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblStockDetail (StockDetail_id, Stock_id, Barcode, uom_id, Price1, Cost) VALUES (@d, @s, @b, @u, 10, @c)",
                                          New SqlParameter("@d", Guid.NewGuid), New SqlParameter("@s", s.Stock_id), New SqlParameter("@b", Barcode),
                                          New SqlParameter("@u", Unit.uom_id), New SqlParameter("@c", Cost))
        Return s
    End Function

    Private Shared Function UnitId(ByVal Barcode As String) As Guid
        ' Looks up the unit id by barcode, reading the first matching row; it throws if no unit
        ' has that barcode.
        Return CType(Query("SELECT StockDetail_id FROM tblStockDetail WHERE Barcode = @p0", Barcode).Rows(0)(0), Guid)
    End Function
#End Region

#Region "Jobs"
    <Fact>
    Public Sub Product_list_searches_deletes_a_product_with_its_units_and_folds_the_categories()
        ' Signs in before anything is created, so rows written by the screen carry the signed-in
        ' user.
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks"), Pcs As UOM = NewUOM("Pcs")
        Dim Tea As Stock = NewProduct("T1", "Tea", Drinks, "111", Pcs), Coffee As Stock = NewProduct("C1", "Coffee", Drinks, "222", Pcs)
        Open("Product List")
        ' Both products are listed; they share the Drinks category.
        Assert.Equal(2, Inv.grdViewProductList.RowCount)
        Inv.btnCollapseProductList.PerformClick()
        ' Row handle -1 is the first group row, here the Drinks category, so collapse and expand
        ' act on the category grouping.
        Assert.False(Inv.grdViewProductList.GetRowExpanded(-1))
        Inv.btnExpandProductList.PerformClick()
        Assert.True(Inv.grdViewProductList.GetRowExpanded(-1))

        ' The search box is bound, so writing through its binding filters the list at once; "Tea"
        ' leaves one row.
        Enter(Inv.txtSearchProduct, "Tea")
        Assert.Equal(1, Inv.grdViewProductList.RowCount)
        ' Delete acts on the one row left by the search, so only Tea is affected.
        Inv.btnDeleteProduct.PerformClick()
        Assert.Contains("Deleted done", TestDb.Messages)
        ' Deleting marks rows with the Deleted flag instead of removing them, and the product's
        ' units are marked along with it.
        Assert.True(CBool(Query("SELECT Deleted FROM tblStock WHERE Stock_id = @p0", Tea.Stock_id).Rows(0)(0)))
        Assert.True(CBool(Query("SELECT Deleted FROM tblStockDetail WHERE Barcode = '111'").Rows(0)(0)))
        Assert.False(CBool(Query("SELECT Deleted FROM tblStock WHERE Stock_id = @p0", Coffee.Stock_id).Rows(0)(0)))
        ' Clearing the search lists every product that is not deleted, so Tea stays out and only
        ' Coffee remains.
        Enter(Inv.txtSearchProduct, "")
        Assert.Equal("Coffee", Inv.grdViewProductList.GetRowCellValue(0, "StockName"))
        Assert.Equal(1, Inv.grdViewProductList.RowCount)
    End Sub

    <Fact>
    Public Sub Product_detail_adds_a_product_stays_on_it_after_the_first_save_then_edits_and_cancels()
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks")
        Dim Pcs As UOM = NewUOM("Pcs"), Apple As Stock = NewProduct("A1", "Apple", Drinks, "111", Pcs)
        Apple.Brand = "Acme" : Apple.Update()
        Open("Product List")
        ' Add starts a blank product on the detail page; the editors below write straight into its
        ' bound row.
        Inv.btnAddProduct.PerformClick()
        Enter(Inv.txtProductCode, "J1") : Enter(Inv.txtProductName, "Juice") : Enter(Inv.LookupProductCategory, Drinks.Cat_id) : Enter(Inv.chkIsVATProduct, True)
        ' Ctrl+D on the brand box fills its list from brands already in use, here only Acme, set
        ' on Apple above.
        Raise(Inv.cboProductBrand, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.D))
        Assert.Equal(New Object() {"Acme"}, Inv.cboProductBrand.Properties.Items.ToArray)
        Enter(Inv.cboProductBrand, "Acme")
        ' The first save of a new product keeps the detail page open with the units grid enabled,
        ' so units can be added to the product just saved.
        Inv.btnSaveProduct.PerformClick()
        Assert.Same(Inv.pgProductDetail, Inv.NavigationFrameProductList.SelectedPage)
        Assert.True(Inv.grdProductDetail.Enabled)
        Dim Juice As DataRow = Query("SELECT * FROM tblStock WHERE StockCode = 'J1'").Rows(0)
        ' CreateBy is written with the signed-in user's name, admin.
        Assert.Equal(New Object() {"Juice", "Acme", "admin"}, New Object() {Juice("StockName"), Juice("Brand"), Juice("CreateBy")})
        Assert.Equal(Drinks.Cat_id, Juice("Cat_id"))
        ' IsActive is set and IsService is not, though neither was touched on the screen.
        Assert.True(CBool(Juice("VAT")) AndAlso CBool(Juice("IsActive")) AndAlso Not CBool(Juice("IsService")))

        ' After the save's message a click on the unit's UOM cell takes the keys: Tab after a lookup choice moves on to the barcode.
        Dim Grid As DataGridView = Rows(Inv.grdViewProductDetail), Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(0, 0, False)
        ' The click point is 5 pixels inside the cell at column 0, row 0, so the mouse-down lands
        ' on that cell and not on its border.
        Raise(Grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Cell.X + 5, Cell.Y + 5, 0))
        Type(Grid, 0, "uom_id", "Pcs")
        ' Exactly one control on the form has the focus here; Single would throw if none or
        ' several did.
        Dim Focused As Control = Descendants(Grid.FindForm).Single(Function(c) c.Focused)
        ' ProcessDialogKey is found on the focused control's own type, so Tab is handled as that
        ' editor would handle the key.
        Focused.GetType.GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Focused, {Keys.Tab})
        ' The current cell has moved on from the UOM cell, and the barcode is typed into whichever
        ' cell Tab made current; the assertion on 5001 below shows it is the barcode.
        Grid.BeginEdit(True) : Grid.EditingControl.Text = "5001"
        Type(Grid, 0, "Price1", "2")

        Enter(Inv.txtProductName, "Orange juice")
        ' Focusing Save first makes the grid's editor lose focus, so the typed unit cell values
        ' are committed before the save runs.
        Inv.btnSaveProduct.Focus() : Inv.btnSaveProduct.PerformClick()
        ' A save on a product that already exists goes back to the list page, unlike the first
        ' save of a new product.
        Assert.Same(Inv.pgProductList, Inv.NavigationFrameProductList.SelectedPage)
        Assert.Equal(1, Count("SELECT COUNT(*) FROM tblStock WHERE StockCode = 'J1' AND StockName = 'Orange juice'"))
        ' The unit typed through the grid was saved with the UOM chosen by its symbol and the
        ' barcode typed after Tab.
        Assert.Equal(Pcs.uom_id, Query("SELECT uom_id FROM tblStockDetail WHERE Barcode = '5001'").Rows(0)(0))

        Focus(Inv.grdViewProductList, "StockCode", "A1")
        ' A double-click on the list opens the focused product, Apple, on the detail page.
        Raise(Rows(Inv.grdViewProductList), "OnDoubleClick", EventArgs.Empty)
        Assert.Same(Inv.pgProductDetail, Inv.NavigationFrameProductList.SelectedPage)
        Assert.Equal("Apple", Inv.txtProductName.Text)
        Enter(Inv.txtProductName, "Pear")
        ' Cancel drops the unsaved rename: neither the database nor the list row shows Pear
        ' afterwards.
        Inv.btnCancelProduct.PerformClick()
        Assert.Same(Inv.pgProductList, Inv.NavigationFrameProductList.SelectedPage)
        Assert.Equal("Apple", Query("SELECT StockName FROM tblStock WHERE StockCode = 'A1'").Rows(0)(0))
        Focus(Inv.grdViewProductList, "StockCode", "A1")
        ' The list row is read again after refocusing, showing the grid also holds the old name,
        ' not the cancelled edit.
        Assert.Equal("Apple", Inv.grdViewProductList.GetFocusedRowCellValue("StockName"))
    End Sub

    <Fact>
    Public Sub Product_picture_is_stored_when_picked_kept_by_save_and_removed_by_clear()
        TestDb.SignedIn()
        Dim Apple As Stock = NewProduct("A1", "Apple", NewCategory("Drinks"), "111", NewUOM("Pcs"))
        ' A unique temporary file name, so parallel or repeated runs never share a picture file.
        Dim Jpg As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".jpg")
        ' An 8 by 8 blank bitmap saved as JPEG is enough for a real image file the picture box can
        ' load.
        Using Bmp As New Drawing.Bitmap(8, 8) : Bmp.Save(Jpg, Drawing.Imaging.ImageFormat.Jpeg) : End Using
        Open("Product List")
        Inv.btnEditProduct.PerformClick()
        ' Registered before the click below, because the click opens the file dialog modally.
        PickFile(Jpg)
        Raise(Inv.ProductPic, "OnClick", EventArgs.Empty)
        Dim Picture As Func(Of Object) = Function() Query("SELECT StockImage FROM tblStock WHERE Stock_id = @p0", Apple.Stock_id).Rows(0)(0)
        ' The file's bytes are written to StockImage as soon as the picture is picked, before any
        ' save.
        Assert.Equal(IO.File.ReadAllBytes(Jpg), CType(Picture(), Byte()))
        Inv.btnSaveProduct.PerformClick()
        ' Saving the product does not drop the stored picture.
        Assert.IsType(Of Byte())(Picture())

        Inv.btnEditProduct.PerformClick()
        ' Clearing the picture sets StockImage to NULL in the database and reports a message.
        Inv.btnClearProductPic.PerformClick()
        Assert.Equal(DBNull.Value, Picture())
        Assert.Contains("Picture removed done", TestDb.Messages)
    End Sub

    <Fact>
    Public Sub Units_grid_adds_a_unit_from_its_new_row_and_the_delete_key_removes_one()
        TestDb.SignedIn()
        Dim Pcs As UOM = NewUOM("Pcs"), Box As UOM = NewUOM("Box")
        Dim Tea As Stock = NewProduct("T1", "Tea", NewCategory("Drinks"), "111", Pcs)
        Open("Product List")
        Inv.btnEditProduct.PerformClick()
        ' A new unit typed into the new item row is inserted when the row is committed; uom_id
        ' gets the id, and the other values go in as text.
        NewRow(Inv.grdViewProductDetail, "Barcode", "5001", "uom_id", Box.uom_id, "Price1", "2.5", "ReorderPoint", "3", "IsBalance", True)
        Dim Unit As DataRow = Query("SELECT * FROM tblStockDetail WHERE Barcode = '5001'").Rows(0)
        ' The unit is linked to the product open on the detail page and to the chosen UOM.
        Assert.Equal(New Object() {Tea.Stock_id, Box.uom_id}, New Object() {Unit("Stock_id"), Unit("uom_id")})
        Assert.Equal({2.5D, 3D}, {CDec(Unit("Price1")), CDec(Unit("ReorderPoint"))})
        Assert.True(CBool(Unit("IsBalance")))
        ' CreateBy on a new unit is the signed-in user.
        Assert.Equal("admin", Unit("CreateBy"))

        ' A listed unit edited in its cells (its UOM chosen in the lookup cell) is saved when another row takes the focus,
        ' and keeps its stock and other prices.
        Spark.Core.DL.Settings.RunCommand("UPDATE tblStockDetail SET QtyOnHand = 7, Price2 = 3 WHERE Barcode = '111'")
        Dim Grid As DataGridView = Rows(Inv.grdViewProductDetail)
        Focus(Inv.grdViewProductDetail, "Barcode", "111")
        ' Index of the focused row among the grid's listed rows; with two listed units it is 0 or
        ' 1.
        Dim Row As Integer = Grid.CurrentRow.Index
        Type(Grid, Row, "uom_id", "Box") : Type(Grid, Row, "Price1", "4.5")
        ' 1 - Row is the other of the two rows (0 becomes 1, 1 becomes 0); moving the current cell
        ' there is what commits the edited unit.
        Grid.CurrentCell = Grid.Rows(1 - Row).Cells(0)
        Unit = Query("SELECT * FROM tblStockDetail WHERE Barcode = '111'").Rows(0)
        Assert.Equal(New Object() {Box.uom_id, 4.5D, "admin"}, New Object() {Unit("uom_id"), CDec(Unit("Price1")), Unit("EditedBy")})
        ' Only the edited columns change: the stock on hand and Price2 set directly above stay as
        ' they were.
        Assert.Equal({7D, 3D}, {CDec(Unit("QtyOnHand")), CDec(Unit("Price2"))})

        Focus(Inv.grdViewProductDetail, "Barcode", "111")
        ' The Delete key on the listed rows grid marks the focused unit as deleted and drops it
        ' from the grid.
        Raise(Rows(Inv.grdViewProductDetail), "OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.True(CBool(Query("SELECT Deleted FROM tblStockDetail WHERE Barcode = '111'").Rows(0)(0)))
        Assert.Equal(1, Inv.grdViewProductDetail.RowCount)

        ' After a message from the new row, a click on a cell gives the grid the keys.
        NewRow(Inv.grdViewProductDetail, "Barcode", "5001", "uom_id", Pcs.uom_id, "Price1", "1")
        ' 5001 already belongs to the unit added above, so the new row is refused with this
        ' message.
        Assert.Equal("Barcode already exist", TestDb.Messages.Last)
        Dim Cell As Drawing.Rectangle = Grid.GetCellDisplayRectangle(2, 0, False)
        Raise(Grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, Cell.X + 5, Cell.Y + 5, 0))
        ' After the message closes, the mouse-down on a cell gives the grid the focus again.
        Assert.True(Grid.ContainsFocus)
    End Sub

    <Fact>
    Public Sub Excel_import_creates_what_is_missing_and_counts_imported_failed_and_existing_rows()
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks"), Pcs As UOM = NewUOM("Pcs")
        Dim Tea As Stock = NewProduct("T1", "Tea", Drinks, "111", Pcs)
        ' Header row then six data rows: one unit that already exists, four units to import, and
        ' one row with no barcode that must fail.
        Dim Sheet As String = Workbook({"StockCode", "StockName", "Barcode", "Category", "Unit", "VAT", "Price", "IsBalance", "IsService"},
                                       {"T1", "Tea", "111", "Drinks", "Pcs", 1, 10, 0, 0},
                                       {"T1", "Tea", "112", "Drinks", "Box", 1, 50, 0, 0},
                                       {"F1", "Fries", "300", "Food", "Pcs", 0, 5, 1, 0},
                                       {"F1", "Fries", "301", "Food", "Box", 0, 7, 0, 0},
                                       {"C1", "Cake", "400", "Food", "Box", 0, 3, 0, 0},
                                       {"X1", "Bad", Nothing, "Food", "Pcs", 0, 5, 0, 0})
        Open("Product List")
        ' Registered before the import click, which opens the file dialog modally.
        PickFile(Sheet)
        Inv.btnImportFromExcel.PerformClick()
        ' The counts work out as follows: 111 already exists (1 Exists); 112, 300, 301 and 400 are
        ' imported (4 Imported); X1 has no barcode cell (1 Failed).
        Assert.Contains(TestDb.Messages, Function(m) m.Contains("4 Imported") AndAlso m.Contains("1 Failed") AndAlso m.Contains("1 Exists"))
        Dim Shown As DevExpress.XtraEditors.LabelControl = Helper.MsgBox.lblMessage
        ' The message label is at least as tall as its text when wrapped to the label's width, so
        ' the whole summary is visible.
        Assert.True(Shown.Height >= TextRenderer.MeasureText(Shown.Text, Shown.Font, New Drawing.Size(Shown.Width, 0), TextFormatFlags.WordBreak).Height)
        Dim Box As DataRow = Query("SELECT * FROM tblStockDetail d JOIN tblUOM u ON u.uom_id = d.uom_id WHERE d.Barcode = '112'").Rows(0)
        ' Barcode 112 becomes a second unit of the existing Tea, with the Box UOM created for it
        ' and its price in Price1.
        Assert.Equal({Tea.Stock_id, "Box", 50D}, {Box("Stock_id"), Box("uom_Symbol"), CDec(Box("Price1"))})
        Dim Fries As DataRow = Query("SELECT s.StockName, c.Cat_name, d.Price1, d.IsBalance, d.uom_id FROM tblStock s JOIN tblCategory c ON c.Cat_id = s.Cat_id JOIN tblStockDetail d ON d.Stock_id = s.Stock_id WHERE d.Barcode = '300'").Rows(0)
        ' The Fries row creates both the product and the Food category, and uses the Pcs UOM that
        ' already existed.
        Assert.Equal({"Fries", "Food", 5D, Pcs.uom_id}, {Fries("StockName"), Fries("Cat_name"), CDec(Fries("Price1")), Fries("uom_id")})
        Assert.True(CBool(Fries("IsBalance")))
        ' The row without a barcode creates nothing, not even its product.
        Assert.Equal(0, Count("SELECT COUNT(*) FROM tblStock WHERE StockCode = 'X1'"))
        ' T1 appears in two sheet rows but is still one product.
        Assert.Equal(1, Count("SELECT COUNT(*) FROM tblStock WHERE StockCode = 'T1'"))
        ' What a row creates, a later row of the sheet uses: one F1 with two units, one Food, one Box.
        Assert.Equal({1, 2, 1, 1}, {Count("SELECT COUNT(*) FROM tblStock WHERE StockCode = 'F1'"), Count("SELECT COUNT(*) FROM tblStockDetail d JOIN tblStock s ON s.Stock_id = d.Stock_id WHERE s.StockCode = 'F1'"),
                                    Count("SELECT COUNT(*) FROM tblCategory WHERE Cat_name = 'Food'"), Count("SELECT COUNT(*) FROM tblUOM WHERE uom_Symbol = 'Box'")})
        ' The list is refreshed after the import: Tea, Fries and Cake.
        Assert.Equal(3, Inv.grdViewProductList.RowCount)
    End Sub

    ''' <summary>
    ''' An xlsx file with Sheet1 holding the rows (strings as text cells, numbers as numbers, Nothing as no cell).
    ''' </summary>
    Private Shared Function Workbook(ByVal ParamArray Data()() As Object) As String
        ' A fresh folder under the temp path holds the package parts; the zip is written next to
        ' it with an .xlsx suffix.
        Dim Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N"))
        Dim Main As String = "http://schemas.openxmlformats.org/spreadsheetml/2006/main", Rel As String = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
        ' Row i becomes row number i + 1 and column j becomes letter 65 + j, so the header is row
        ' 1 and the columns run from A; for example the value at j 2 in the first data row is cell
        ' C2. Strings become inline text cells and other values become number cells; Nothing
        ' writes no cell.
        Dim Cells = Data.Select(Function(r, i) "<row r=""" & i + 1 & """>" & String.Concat(r.Select(Function(v, j) If(v Is Nothing, "",
            "<c r=""" & ChrW(65 + j) & i + 1 & """" & If(TypeOf v Is String, " t=""inlineStr""><is><t>" & CStr(v) & "</t></is></c>", "><v>" & CStr(v) & "</v></c>")))) & "</row>")
        ' These five parts are what a minimal package needs: content types, the package
        ' relationship to the workbook, the workbook with one sheet, the workbook's relationship
        ' to that sheet, and the sheet data.
        Dim Parts As New Dictionary(Of String, String) From {
            {"[Content_Types].xml", "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
            {"_rels/.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Rel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
            {"xl/workbook.xml", "<workbook xmlns=""" & Main & """ xmlns:r=""" & Rel & """><sheets><sheet name=""Sheet1"" sheetId=""1"" r:id=""rId1""/></sheets></workbook>"},
            {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships""><Relationship Id=""rId1"" Type=""" & Rel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
            {"xl/worksheets/sheet1.xml", "<worksheet xmlns=""" & Main & """><sheetData>" & String.Concat(Cells) & "</sheetData></worksheet>"}}
        For Each Part In Parts
            ' Part keys contain folders such as _rels and xl/worksheets, which must exist before
            ' the file is written.
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(Dir, Part.Key)))
            IO.File.WriteAllText(IO.Path.Combine(Dir, Part.Key), Part.Value)
        Next
        ' The zip entries are named relative to Dir, so they match the part names listed in the
        ' content types.
        IO.Compression.ZipFile.CreateFromDirectory(Dir, Dir & ".xlsx")
        Return Dir & ".xlsx"
    End Function

    <Fact>
    Public Sub Menu_list_adds_and_edits_through_the_editor_searches_deletes_and_edits_all()
        TestDb.SignedIn()
        Open("Menu List")
        ' Registered before the Add click below, which shows the editor modally; the handler fills
        ' every setting and saves.
        OnForm(Of frmMenuEditor)(Sub(f)
                                     f.txtName.Text = "Drinks" : f.spnColumnCount.EditValue = 4 : f.spnbtnHeight.EditValue = 60 : f.spnbtnFontSize.EditValue = 14.5D
                                     f.ColorMainBtn.EditValue = Drawing.Color.Red : f.rgMenuScreen.EditValue = "2" : f.btnSave.PerformClick()
                                 End Sub)
        ' Add opens the editor with the action registered above; the dialog is handled while the
        ' click is still running.
        Inv.btnAddMenuList.PerformClick()
        ' A second registration for the next Add; this one sets only the name, so the other
        ' settings keep the editor's defaults.
        OnForm(Of frmMenuEditor)(Sub(f)
                                     f.txtName.Text = "Food"
                                     f.btnSave.PerformClick()
                                 End Sub)
        Inv.btnAddMenuList.PerformClick()
        Dim Drinks As DataRow = Query("SELECT * FROM tblScreenMenuCategories WHERE Name = 'Drinks'").Rows(0)
        ' The color is stored as its ARGB integer and the screen choice "2" as the number 2.
        Assert.Equal(New Object() {4, 60, Drawing.Color.Red.ToArgb, 2}, New Object() {Drinks("ColumnCount"), Drinks("MainButtonHeight"), Drinks("MainButtonColor"), Drinks("MenuScreen")})
        Assert.Equal(14.5D, CDec(Drinks("MainFontSize")))
        Assert.Equal(2, Inv.grdViewMenuList.RowCount)

        ' The search filters on each keystroke; "Foo" leaves only Food.
        TypeIn(Inv.txtMenuListSearch, "Foo")
        Assert.Equal(1, Inv.grdViewMenuList.RowCount)
        Dim Edited As String = Nothing
        ' Captures the name the editor opens with, showing that Edit loads the focused row into
        ' it.
        OnForm(Of frmMenuEditor)(Sub(f)
                                     Edited = f.txtName.Text
                                     f.txtName.Text = "Meals"
                                     f.btnSave.PerformClick()
                                 End Sub)
        ' Edit works on the focused row, which after the search is Food; saving renames it to
        ' Meals.
        Inv.btnEditMenuList.PerformClick()
        Assert.Equal("Food", Edited)
        Assert.Equal(1, Count("SELECT COUNT(*) FROM tblScreenMenuCategories WHERE Name = 'Meals'"))

        Inv.btnEditAllMenuList.PerformClick()
        Assert.Same(Inv.pgEditAllMenuList, Inv.NavigationFrameMenuList.SelectedPage)
        Focus(Inv.grdViewMeuListAll, "Name", "Drinks")
        ' The value goes straight into the editable grid's cell; it reaches the database only when
        ' Save is clicked.
        Inv.grdViewMeuListAll.SetFocusedRowCellValue("SortOrder", 7)
        Inv.btnSaveMenuList.PerformClick()
        ' Count is used here only to read the single SortOrder value as an Integer.
        Assert.Equal(7, Count("SELECT SortOrder FROM tblScreenMenuCategories WHERE Name = 'Drinks'"))

        Focus(Inv.grdViewMenuList, "Name", "Meals")
        ' Deleting marks the menu with the Deleted flag and takes it off the list, leaving Drinks.
        Inv.btnDeleteMenuList.PerformClick()
        Assert.True(CBool(Query("SELECT Deleted FROM tblScreenMenuCategories WHERE Name = 'Meals'").Rows(0)(0)))
        Assert.Equal(1, Inv.grdViewMenuList.RowCount)
    End Sub

    <Fact>
    Public Sub Menu_item_editor_moves_products_into_and_out_of_a_menu_and_saves_them()
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks"), Pcs As UOM = NewUOM("Pcs")
        NewProduct("T1", "Tea", Drinks, "111", Pcs) : NewProduct("C1", "Coffee", Drinks, "222", Pcs) : NewProduct("C2", "Cola", Drinks, "333", Pcs)
        ' The menu is saved through the list save before the screen opens, so it is listed and
        ' focused as the only menu.
        Dim Hot As ScreenMenu = ScreenMenu.NewScreenMenu() : Hot.Name = "Hot"
        ScreenMenu.SaveList(New List(Of ScreenMenu) From {Hot})
        Open("Menu List")
        Dim Shown As New List(Of Integer)
        OnForm(Of frmMenuItemEditor)(Sub(f)
                                         ' The products list is filtered by the search text; "Co"
                                         ' matches Coffee and Cola, the first count of 2.
                                         f.txtSearch.Text = "Co"
                                         Shown.Add(f.lstProducts.ItemCount)
                                         ' Adding moves the selected product, Coffee, out of the
                                         ' products list and into the menu.
                                         f.lstProducts.SelectedIndex = 0 : f.btnSetMenuItem.PerformClick()
                                         f.txtSearch.Text = ""
                                         ' With the search cleared only Tea and Cola remain,
                                         ' because Coffee now sits in the menu: 2 again.
                                         Shown.Add(f.lstProducts.ItemCount)
                                         f.lstProducts.SelectedIndex = f.lstProducts.ItemCount - 1 : f.btnSetMenuItem.PerformClick()
                                         Shown.Add(f.lstMenuItems.ItemCount)
                                         ' Removing the menu item at index 1 sends that product
                                         ' back, leaving 2 products; the saved result shows Coffee
                                         ' stays in the menu.
                                         f.lstMenuItems.SelectedIndex = 1 : f.btnRemoveMenuItem.PerformClick()
                                         Shown.Add(f.lstProducts.ItemCount)
                                         ' Save writes the menu's items to the database and closes
                                         ' the editor.
                                         f.btnSaveProduct.PerformClick()
                                     End Sub)
        ' Opens the item editor for the focused menu, Hot; the registered action runs while the
        ' editor is shown.
        Inv.btnEditProductCategory.PerformClick()
        Assert.Equal({2, 2, 2, 2}, Shown)
        Dim Items As DataTable = Query("SELECT Name, SortOrder, StockDetail_id FROM tblScreenMenuItems WHERE ScreenMenuCategoryId = @p0", Hot.Id)
        Assert.Single(Items.Rows)
        ' A saved item is named product name, a dash, then the unit symbol; SortOrder starts at 1
        ' and StockDetail_id points to that unit.
        Assert.Equal({"Coffee - Pcs", 1, UnitId("222")}, Items.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub Price_editor_searches_edits_updates_by_formula_saves_and_cancels()
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks"), Pcs As UOM = NewUOM("Pcs")
        NewProduct("T1", "Tea", Drinks, "111", Pcs, 50) : NewProduct("C1", "Coffee", Drinks, "222", Pcs, 20)
        ' Reads one price column of a unit by barcode; the field name is placed in the SQL text
        ' and the barcode is passed as @p0.
        Dim Price As Func(Of String, String, Decimal) = Function(Barcode, Field) CDec(Query("SELECT " & Field & " FROM tblStockDetail WHERE Barcode = @p0", Barcode).Rows(0)(0))
        Open("Price Editor")
        ' The ZPrice column is shown to the signed-in administrator.
        Assert.True(Inv.colZPrice.Visible)
        ' The search also matches barcodes: "22" finds only Coffee, 222.
        TypeIn(Inv.txtPriceEditorSearch, "22")
        Assert.Equal(1, Inv.grdViewPriceEditor.RowCount)
        ' Grid edits stay in memory until Save; only the edited row's Price2 changes.
        Inv.grdViewPriceEditor.SetFocusedRowCellValue("Price2", 7D)
        Inv.btnSavePriceEditor.PerformClick()
        Assert.Equal(7D, Price("222", "Price2"))
        Assert.Equal(0D, Price("111", "Price2"))

        TypeIn(Inv.txtPriceEditorSearch, "")
        Inv.cboBasePrice.EditValue = UCInventory.BasePrice.Price1
        Inv.cboOperator.EditValue = UCInventory.Operators.Plus
        Inv.cboCalcPrice.EditValue = UCInventory.CalcPrice.Cost
        Inv.spnPercentage.EditValue = 0.2D
        ' The formula asks for confirmation first, and the Yes answer set by Open lets it run.
        Inv.btnUpdatePrice.PerformClick()
        Assert.Contains("Update Price Will Overrides Old Price Are You Sure you Want To Continue?", TestDb.Messages)
        Inv.btnSavePriceEditor.PerformClick()
        ' Price1 is set from Cost plus 20 percent: Tea costs 50, so 50 + 10 = 60; Coffee costs 20,
        ' so 20 + 4 = 24.
        Assert.Equal({60D, 24D}, {Price("111", "Price1"), Price("222", "Price1")})
        Assert.Equal(2, Inv.grdViewPriceEditor.RowCount)

        Focus(Inv.grdViewPriceEditor, "Barcode", "111")
        Inv.grdViewPriceEditor.SetFocusedRowCellValue("Price3", 99D)
        ' Cancel drops unsaved grid edits, so Price3 of 111 goes back to 0 both on screen and in
        ' the database.
        Inv.btnCancelPriceEditor.PerformClick()
        Focus(Inv.grdViewPriceEditor, "Barcode", "111")
        Assert.Equal(0D, CDec(Inv.grdViewPriceEditor.GetFocusedRowCellValue("Price3")))
        Assert.Equal(0D, Price("111", "Price3"))
        Focus(Inv.grdViewPriceEditor, "Barcode", "222")
        Inv.grdViewPriceEditor.SetFocusedRowCellValue("Price3", 5D)
        Inv.btnSavePriceEditor.PerformClick()
        ' A later save writes only the new edit to 222; the cancelled 99 on 111 is not written.
        Assert.Equal({0D, 5D}, {Price("111", "Price3"), Price("222", "Price3")})
    End Sub

    <Fact>
    Public Sub Categories_are_added_edited_cancelled_deleted_and_bulk_added()
        TestDb.SignedIn()
        Open("Product Category")
        Inv.btnAddCategory.PerformClick()
        ' Bound editor values are written through Enter before Save, so the category is saved as
        ' Drinks.
        Enter(Inv.txtCategoryName, "Drinks") : Inv.btnSaveCategory.PerformClick()
        Focus(Inv.grdViewCategory, "Cat_name", "Drinks")
        ' Double-clicking the focused row opens it for editing, so the save below renames it
        ' instead of adding a second row.
        Raise(Rows(Inv.grdViewCategory), "OnDoubleClick", EventArgs.Empty)
        Enter(Inv.txtCategoryName, "Beverages") : Inv.btnSaveCategory.PerformClick()
        Focus(Inv.grdViewCategory, "Cat_name", "Beverages")
        Inv.btnEditCategory.PerformClick()
        ' Cancel after an edit leaves the saved name unchanged.
        Enter(Inv.txtCategoryName, "Other") : Inv.btnCancelCategory.PerformClick()
        ' Only one category row exists, so the double-click save updated Drinks in place.
        Assert.Equal({"Beverages"}, Column("SELECT Cat_name FROM tblCategory"))

        OnForm(Of frmBulkUpdate)(Sub(f)
                                     ' One name per line; the line holding only a space adds
                                     ' nothing, so two categories are added.
                                     f.memoBulkUpdate.Text = "Food" & Environment.NewLine & " " & Environment.NewLine & "Snacks"
                                     f.btnSave.PerformClick()
                                 End Sub)
        Inv.btnBulkUpdateCategory.PerformClick()
        ' The grid refreshes after the bulk add: Beverages, Food and Snacks.
        Assert.Equal(3, Inv.grdViewCategory.RowCount)
        Focus(Inv.grdViewCategory, "Cat_name", "Snacks")
        Inv.btnDeleteCategory.PerformClick()
        ' The deleted category keeps its row with Deleted set, so only the active ones are listed
        ' here.
        Assert.Equal({"Beverages", "Food"}, Column("SELECT Cat_name FROM tblCategory WHERE Deleted = 0 ORDER BY Cat_name"))
        Assert.Equal(2, Inv.grdViewCategory.RowCount)
    End Sub

    <Fact>
    Public Sub Units_of_measure_are_added_edited_deleted_and_bulk_added()
        TestDb.SignedIn()
        Open("UOM")
        Inv.btnAddUOM.PerformClick()
        Enter(Inv.txtUOMName, "Pcs") : Enter(Inv.txtUOMDescription, "Piece") : Inv.btnSaveUOM.PerformClick()
        Focus(Inv.grdViewUOM, "uom_Symbol", "Pcs")
        Raise(Rows(Inv.grdViewUOM), "OnDoubleClick", EventArgs.Empty)
        ' Editing only the name keeps the description written earlier, as checked below.
        Enter(Inv.txtUOMName, "Pc") : Inv.btnSaveUOM.PerformClick()
        OnForm(Of frmBulkUpdate)(Sub(f)
                                     f.memoBulkUpdate.Text = "Box" & Environment.NewLine & "Kg"
                                     f.btnSave.PerformClick()
                                 End Sub)
        ' The bulk add splits the memo by line, adding Box and Kg.
        Inv.btnBulkUpdateUOM.PerformClick()
        Focus(Inv.grdViewUOM, "uom_Symbol", "Box")
        Inv.btnDeleteUOM.PerformClick()
        ' Box is marked deleted, leaving the renamed Pc and Kg active.
        Assert.Equal({"Kg", "Pc"}, Column("SELECT uom_Symbol FROM tblUOM WHERE Deleted = 0 ORDER BY uom_Symbol"))
        Assert.Equal("Piece", Query("SELECT uom_Description FROM tblUOM WHERE uom_Symbol = 'Pc'").Rows(0)(0))
        Assert.Equal(2, Inv.grdViewUOM.RowCount)
    End Sub
#End Region

#Region "Rules"
    <Fact>
    Public Sub Product_codes_and_barcodes_are_unique_and_a_unit_needs_barcode_unit_and_price()
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks"), Pcs As UOM = NewUOM("Pcs")
        NewProduct("T1", "Tea", Drinks, "111", Pcs)
        Open("Product List")
        Inv.btnAddProduct.PerformClick()
        Enter(Inv.txtProductName, "Green tea") : Enter(Inv.LookupProductCategory, Drinks.Cat_id)
        ' A save with an empty product code is refused, with the reason set on the code editor
        ' rather than shown as a message.
        Inv.btnSaveProduct.PerformClick()
        Assert.Equal("Required Field", Inv.DxErrorProviderProduct.GetError(Inv.txtProductCode))
        ' A code that already belongs to another product is refused the same way; nothing is
        ' written.
        Enter(Inv.txtProductCode, "T1") : Inv.btnSaveProduct.PerformClick()
        Assert.Equal("Product Code already exist", Inv.DxErrorProviderProduct.GetError(Inv.txtProductCode))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM tblStock"))
        ' With a new code the save goes through, and the detail page stays on the new product for
        ' the unit rows below.
        Enter(Inv.txtProductCode, "T2") : Inv.btnSaveProduct.PerformClick()
        Assert.Equal(2, Count("SELECT COUNT(*) FROM tblStock"))

        ' Cleared so the list below holds only the messages from the three new rows, in order.
        TestDb.Messages.Clear()
        ' Barcode 111 already belongs to Tea, so this unit is refused even though it is complete.
        NewRow(Inv.grdViewProductDetail, "Barcode", "111", "uom_id", Pcs.uom_id, "Price1", "3")
        ' No price, so it is refused.
        NewRow(Inv.grdViewProductDetail, "Barcode", "222", "uom_id", Pcs.uom_id)
        ' No UOM, so it is refused.
        NewRow(Inv.grdViewProductDetail, "Barcode", "333", "Price1", "3")
        Assert.Equal({"Barcode already exist", "UOM, Barcode and Price are required", "UOM, Barcode and Price are required"}, TestDb.Messages)
        ' None of the three rows was saved; only Tea's unit exists.
        Assert.Equal(1, Count("SELECT COUNT(*) FROM tblStockDetail"))
    End Sub

    <Fact>
    Public Sub Deletes_are_refused_with_a_message_for_what_is_in_use()
        TestDb.SignedIn()
        Dim Drinks As Category = NewCategory("Drinks"), Pcs As UOM = NewUOM("Pcs")
        Dim Tea As Stock = NewProduct("T1", "Tea", Drinks, "111", Pcs)
        ' An invoice line that points to Tea and its unit makes the product, the unit, and through
        ' them the category and UOM count as in use.
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblInvoiceDetail (InvDetail_id, Stock_id, StockDetail_id) VALUES (@p0, @p1, @p2)",
                                          New SqlParameter("@p0", Guid.NewGuid), New SqlParameter("@p1", Tea.Stock_id), New SqlParameter("@p2", UnitId("111")))
        Open("Product List")
        ' Tea is the only product, so it is the focused row for Delete and Edit.
        Inv.btnDeleteProduct.PerformClick()
        Inv.btnEditProduct.PerformClick()
        Focus(Inv.grdViewProductDetail, "Barcode", "111")
        Raise(Rows(Inv.grdViewProductDetail), "OnKeyDown", New KeyEventArgs(Keys.Delete))
        ' Drinks and Pcs are the only rows on their pages, so each delete acts on the one Tea
        ' uses.
        Menu("Product Category") : Inv.btnDeleteCategory.PerformClick()
        Menu("UOM") : Inv.btnDeleteUOM.PerformClick()
        ' Product and unit deletes are refused because of the invoice line, the category and UOM
        ' deletes because a product uses them.
        Assert.Equal(2, TestDb.Messages.Where(Function(m) m = "Can't delete because exists within invoice").Count)
        Assert.Equal(2, TestDb.Messages.Where(Function(m) m = "Can't delete because related to product").Count)
        For Each Table In {"tblStock", "tblStockDetail", "tblCategory", "tblUOM"}
            ' No refused delete marked anything: no row in any of the four tables has Deleted set.
            Assert.Equal(0, Count("SELECT COUNT(*) FROM " & Table & " WHERE Deleted = 1"))
        Next
    End Sub

    <Fact>
    Public Sub Price_formula_sets_a_tier_from_cost_or_another_tier_and_ZPrice_is_for_administrators_only()
        TestDb.SignedIn()
        NewProduct("T1", "Tea", NewCategory("Drinks"), "111", NewUOM("Pcs"), 50)
        Open("Price Editor")
        ' Sets the target tier, operator, source and share, runs the formula, and reads the target
        ' from row 0 of the grid before any save; Tea has Price1 10 and Cost 50.
        Dim Update = Function(Target As UCInventory.BasePrice, Op As UCInventory.Operators, Source As UCInventory.CalcPrice, Share As Decimal, Field As String) As Decimal
                         Inv.cboBasePrice.EditValue = Target : Inv.cboOperator.EditValue = Op : Inv.cboCalcPrice.EditValue = Source : Inv.spnPercentage.EditValue = Share
                         Inv.btnUpdatePrice.PerformClick()
                         Return CDec(Inv.grdViewPriceEditor.GetRowCellValue(0, Field))
                     End Function
        ' Price2 = Price1 minus 10 percent: 10 - 1 = 9.
        Assert.Equal(9D, Update(UCInventory.BasePrice.Price2, UCInventory.Operators.Minus, UCInventory.CalcPrice.Price1, 0.1D, "Price2"))
        ' Price3 = Cost minus 20 percent: 50 - 10 = 40.
        Assert.Equal(40D, Update(UCInventory.BasePrice.Price3, UCInventory.Operators.Minus, UCInventory.CalcPrice.Cost, 0.2D, "Price3"))
        ' ZPrice = Price3 plus 50 percent, using the 40 just computed: 40 + 20 = 60.
        Assert.Equal(60D, Update(UCInventory.BasePrice.Zprice, UCInventory.Operators.Plus, UCInventory.CalcPrice.Price3, 0.5D, "ZPrice"))
        ' A tier computed from itself is left as it was: Price1 stays 10, not 15.
        Assert.Equal(10D, Update(UCInventory.BasePrice.Price1, UCInventory.Operators.Plus, UCInventory.CalcPrice.Price1, 0.5D, "Price1"))
        TestDb.QuestionAnswer = DialogResult.No
        ' With the confirmation answered No nothing changes: Price2 stays 9 instead of Cost plus
        ' 100 percent, 100.
        Assert.Equal(9D, Update(UCInventory.BasePrice.Price2, UCInventory.Operators.Plus, UCInventory.CalcPrice.Cost, 1D, "Price2"))
        ' Closes this window so the next Open builds a new one under the changed user rights.
        Dispose()

        Helper.User.IsSysAdmin = False
        Open("Price Editor")
        Assert.False(Inv.colZPrice.Visible)
        ' For a user who is not an administrator, ZPrice is also missing from the target tier
        ' choices, not just hidden as a column.
        Assert.DoesNotContain(UCInventory.BasePrice.Zprice, CType(Inv.cboBasePrice.Properties.DataSource, Dictionary(Of UCInventory.BasePrice, String)).Keys)
    End Sub
#End Region

End Class
