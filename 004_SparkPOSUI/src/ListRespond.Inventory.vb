Imports System.Data.SqlClient

''' <summary>
''' Lists of the inventory: units of measure, categories, products and their units, menus and menu items.
''' </summary>
Partial Public Module ListRespond

    Public Function UOMList() As List(Of UOM)
        Return Spark.Core.Helper.DataTableToList(Of UOM)(Fuctions.GetAllWithoutDeleted("tblUOM", "", "uom_Symbol"))
    End Function

    Public Function CategoryList() As List(Of Category)
        Return Spark.Core.Helper.DataTableToList(Of Category)(Fuctions.GetAllWithoutDeleted("tblCategory", "", "Cat_name"))
    End Function

    Public Function ProductList() As List(Of Stock)
        Return Spark.Core.Helper.DataTableToList(Of Stock)(Fuctions.GetAllWithoutDeleted("tblStock", "", "StockName"))
    End Function

    ''' <summary>
    ''' The units of the product Stock_id; all units for "", none with a Stock_id for "IS NULL".
    ''' </summary>
    Public Function ProductDetailList(ByVal Stock_id As String) As List(Of StockDetail)
        Dim StrFilter As String = If(Stock_id = "", "", If(Stock_id = "IS NULL", "Stock_id IS NULL", "Stock_id = @id"))
        Return Spark.Core.Helper.DataTableToList(Of StockDetail)(Fuctions.GetAllWithoutDeleted("tblStockDetail", StrFilter, "Barcode", New SqlParameter("@id", Stock_id)))
    End Function

    Public Function ScreenMenuList() As List(Of ScreenMenu)
        Return Spark.Core.Helper.DataTableToList(Of ScreenMenu)(Fuctions.GetAllWithoutDeleted("tblScreenMenuCategories", "", "SortOrder, Name"))
    End Function

    ''' <summary>
    ''' The items of the menu ScreenMenuCategoryId, in their order.
    ''' </summary>
    Public Function ScreenMenuItem(ByVal ScreenMenuCategoryId As String) As List(Of ScreenMenuItem)
        Return Spark.Core.Helper.DataTableToList(Of ScreenMenuItem)(Fuctions.GetAllWithoutDeleted("vwScreenMenuItems", "ScreenMenuCategoryId = @id", "SortOrder", New SqlParameter("@id", ScreenMenuCategoryId)))
    End Function

    Public Function vwStockList(ByVal StrFilter As String) As List(Of vwStock)
        Return Spark.Core.Helper.DataTableToList(Of vwStock)(Fuctions.GetAllWithoutDeleted("vwStock", StrFilter, "StockName"))
    End Function

End Module
