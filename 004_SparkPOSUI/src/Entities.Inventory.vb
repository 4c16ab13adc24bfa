Imports System.Data.SqlTypes

''' <summary>
''' A row of tblStock: a product (its units and prices are StockDetail rows).
''' </summary>
Public Class Stock
    Public Property Stock_id As Guid
    Public Property StockCode As String
    Public Property StockName As String
    Public Property Cat_id As Guid
    Public Property Brand As String
    Public Property IsService As Boolean
    Public Property IsActive As Boolean
    Public Property VAT As Boolean
    Public Property StockImage As Byte()
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    ''' <summary>
    ''' The code an Excel import matches its StockCode column against.
    ''' </summary>
    Public ReadOnly Property Actualy_code As String
        Get
            ' Returns StockCode unchanged, so the import compares against the same value as
            ' StockCode.
            Return StockCode
        End Get
    End Property

    ''' <summary>
    ''' Each other member keeps its .NET default: Cat_id is Guid.Empty, the flags other than
    ''' IsActive are False and the strings are Nothing.
    ''' </summary>
    Public Shared Function NewStock() As Stock
        Return New Stock With {.Stock_id = Guid.NewGuid, .IsActive = True}
    End Function

    ''' <summary>
    ''' Builds the columns that both Save and Update write. Save then adds the create columns and
    ''' Update adds the edit columns. ComputerName is sent although Stock has no such property.
    ''' </summary>
    Private Function Values() As Hashtable
        ' A cleared picture is written as a typed NULL (image takes no nvarchar).
        Return New Hashtable From {{"StockCode", StockCode}, {"StockName", StockName}, {"Cat_id", Cat_id}, {"Brand", Brand},
                                   {"IsService", IsService}, {"IsActive", IsActive}, {"VAT", VAT},
                                   {"StockImage", If(StockImage Is Nothing, SqlBinary.Null, StockImage)}, {"ComputerName", Helper.ComputerName}}
    End Function

    ''' <summary>
    ''' Goes through UpdateInsert, so it also works for a row that already exists. In that case
    ''' CreateBy, CreateDate and Deleted are overwritten with the current user, Now and False.
    ''' Helper.User must already be set by SignIn, or the UserName call fails.
    ''' </summary>
    Public Sub Save()
        Dim h As Hashtable = Values()
        h.Add("CreateBy", Helper.User.UserName.ToLower) : h.Add("CreateDate", Now) : h.Add("Deleted", False)
        ' The key is sent as the Guid's string form. UpdateInsert adds Stock_id to the insert only
        ' because it is missing from the Hashtable.
        Fuctions.UpdateInsert(h, "tblStock", "Stock_id", Stock_id.ToString)
    End Sub

    ''' <summary>
    ''' Runs only an UPDATE. When no row has this Stock_id, nothing is written and no error is
    ''' raised.
    ''' </summary>
    Public Sub Update()
        Dim h As Hashtable = Values()
        h.Add("EditedBy", Helper.User.UserName.ToLower) : h.Add("EditedDate", Now)
        ' CreateBy, CreateDate and Deleted are left out of the Hashtable, so an edit never touches
        ' them.
        Fuctions.Update(h, "tblStock", "Stock_id", Stock_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblStockDetail: a unit of a product with its barcode, prices and cost.
''' </summary>
Public Class StockDetail
    Public Property StockDetail_id As Guid
    Public Property Stock_id As Guid
    Public Property Barcode As String
    Public Property uom_id As Guid?
    Public Property QtyOnHand As Decimal
    Public Property ReorderPoint As Decimal
    Public Property Price1 As Decimal
    Public Property Price2 As Decimal
    Public Property Price3 As Decimal
    Public Property ZPrice As Decimal
    Public Property Cost As Decimal
    Public Property IsBalance As Boolean
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    Public Shared Function NewStockDetail() As StockDetail
        ' Barcode starts as "" rather than Nothing. The other fields keep their defaults: Stock_id
        ' is Guid.Empty and every price is 0.
        Return New StockDetail With {.StockDetail_id = Guid.NewGuid, .Barcode = ""}
    End Function

    ''' <summary>
    ''' Writes the prices of each unit (the price editor's columns).
    ''' </summary>
    Public Shared Sub SaveList(ByVal List As List(Of StockDetail))
        ' Runs one UPDATE per unit, each on its own with no transaction. If one fails part way,
        ' the earlier units stay written. Only the four prices and the edit columns change;
        ' QtyOnHand, Cost and Barcode are left as they are.
        For Each d As StockDetail In List
            Fuctions.Update(New Hashtable From {{"Price1", d.Price1}, {"Price2", d.Price2}, {"Price3", d.Price3}, {"ZPrice", d.ZPrice},
                                                {"EditedBy", Helper.User.UserName.ToLower}, {"EditedDate", Now}, {"ComputerName", Helper.ComputerName}},
                            "tblStockDetail", "StockDetail_id", d.StockDetail_id.ToString)
        Next
    End Sub
End Class

''' <summary>
''' A row of tblUOM: a unit of measure.
''' </summary>
Public Class UOM
    Public Property uom_id As Guid
    Public Property uom_Symbol As String
    Public Property uom_Description As String
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    ''' <summary>
    ''' Only the key is set. uom_Symbol and uom_Description stay Nothing until the caller fills
    ''' them.
    ''' </summary>
    Public Shared Function NewUOM() As UOM
        Return New UOM With {.uom_id = Guid.NewGuid}
    End Function

    ''' <summary>
    ''' As with Stock.Save, an existing uom_id is updated, and its CreateBy, CreateDate and Deleted
    ''' are reset.
    ''' </summary>
    Public Sub Save()
        Fuctions.UpdateInsert(New Hashtable From {{"uom_Symbol", uom_Symbol}, {"uom_Description", uom_Description}, {"CreateBy", Helper.User.UserName.ToLower},
                                                  {"CreateDate", Now}, {"ComputerName", Helper.ComputerName}, {"Deleted", False}}, "tblUOM", "uom_id", uom_id.ToString)
    End Sub

    ''' <summary>
    ''' An UPDATE only, so an id with no row writes nothing.
    ''' </summary>
    Public Sub Update()
        Fuctions.Update(New Hashtable From {{"uom_Symbol", uom_Symbol}, {"uom_Description", uom_Description}, {"EditedBy", Helper.User.UserName.ToLower},
                                            {"EditedDate", Now}, {"ComputerName", Helper.ComputerName}}, "tblUOM", "uom_id", uom_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblCategory: a product category.
''' </summary>
Public Class Category
    Public Property Cat_id As Guid
    Public Property Cat_name As String
    Public Property Cat_description As String
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    ''' <summary>
    ''' Only Cat_id is set; the name and description start as Nothing.
    ''' </summary>
    Public Shared Function NewCategory() As Category
        Return New Category With {.Cat_id = Guid.NewGuid}
    End Function

    ''' <summary>
    ''' Writes through UpdateInsert, which inserts Cat_id as the key when no row has it yet.
    ''' </summary>
    Public Sub Save()
        Fuctions.UpdateInsert(New Hashtable From {{"Cat_name", Cat_name}, {"Cat_description", Cat_description}, {"CreateBy", Helper.User.UserName.ToLower},
                                                  {"CreateDate", Now}, {"ComputerName", Helper.ComputerName}, {"Deleted", False}}, "tblCategory", "Cat_id", Cat_id.ToString)
    End Sub

    ''' <summary>
    ''' Leaves CreateBy, CreateDate and Deleted as stored.
    ''' </summary>
    Public Sub Update()
        Fuctions.Update(New Hashtable From {{"Cat_name", Cat_name}, {"Cat_description", Cat_description}, {"EditedBy", Helper.User.UserName.ToLower},
                                            {"EditedDate", Now}, {"ComputerName", Helper.ComputerName}}, "tblCategory", "Cat_id", Cat_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblScreenMenuCategories: a menu of the sales and purchase screens (MenuScreen 1 sales,
''' 2 purchase, 3 both) with its buttons' looks; colours are ARGB integers.
''' </summary>
Public Class ScreenMenu
    Public Property Id As Guid
    Public Property Name As String
    Public Property SortOrder As Integer
    Public Property ColumnCount As Integer
    Public Property MenuItemButtonHeight As Integer
    Public Property MenuItemButtonColor As Integer
    Public Property MenuItemFontSize As Decimal
    Public Property PageCount As Integer
    Public Property MenuScreen As Integer
    Public Property MainButtonHeight As Integer
    Public Property MainButtonColor As Integer
    Public Property MainFontSize As Decimal
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    Public Shared Function NewScreenMenu() As ScreenMenu
        ' A new menu starts for the sales screen (MenuScreen 1) with an empty name. Its counts,
        ' heights, colours and font sizes are 0 until set.
        Return New ScreenMenu With {.Id = Guid.NewGuid, .Name = "", .MenuScreen = 1}
    End Function

    ''' <summary>
    ''' Writes every menu of the list (the Edit All grid).
    ''' </summary>
    Public Shared Sub SaveList(ByVal List As List(Of ScreenMenu))
        ' Uses UpdateInsert so that new rows of the grid are added and existing ones are changed,
        ' one statement per menu. The Hashtable carries only edit columns, so an inserted menu
        ' gets no CreateBy, CreateDate or Deleted values from here.
        For Each m As ScreenMenu In List
            ' The colours go in as the ARGB integers held in the properties.
            Fuctions.UpdateInsert(New Hashtable From {{"Name", m.Name}, {"SortOrder", m.SortOrder}, {"ColumnCount", m.ColumnCount}, {"MenuItemButtonHeight", m.MenuItemButtonHeight},
                                                      {"MenuItemButtonColor", m.MenuItemButtonColor}, {"MenuItemFontSize", m.MenuItemFontSize}, {"PageCount", m.PageCount},
                                                      {"MenuScreen", m.MenuScreen}, {"MainButtonHeight", m.MainButtonHeight}, {"MainButtonColor", m.MainButtonColor},
                                                      {"MainFontSize", m.MainFontSize}, {"EditedBy", Helper.User.UserName.ToLower}, {"EditedDate", Now},
                                                      {"ComputerName", Helper.ComputerName}}, "tblScreenMenuCategories", "Id", m.Id.ToString)
        Next
    End Sub
End Class

''' <summary>
''' A row of tblScreenMenuItems (a product unit placed in a menu) as vwScreenMenuItems gives it,
''' with the unit's barcode, prices and cost and the product's name and VAT flag.
''' </summary>
Public Class ScreenMenuItem
    Public Property ScreenMenuItemId As Guid
    Public Property ScreenMenuCategoryId As Guid
    Public Property Name As String
    Public Property SortOrder As Integer
    Public Property StockDetail_id As Guid
    Public Property Stock_id As Guid
    Public Property StockName As String
    Public Property Barcode As String
    Public Property uom_id As Guid?
    Public Property Cost As Decimal
    Public Property Price1 As Decimal
    Public Property Price2 As Decimal
    Public Property Price3 As Decimal
    Public Property VAT As Boolean

    Public Shared Sub SaveList(ByVal List As List(Of ScreenMenuItem))
        ' Only the columns of tblScreenMenuItems are written. StockName, Barcode, uom_id, Cost,
        ' prices and VAT come from vwScreenMenuItems and are never stored here. Because CreateBy,
        ' CreateDate and Deleted are in the Hashtable, saving an existing item resets them.
        For Each i As ScreenMenuItem In List
            Fuctions.UpdateInsert(New Hashtable From {{"ScreenMenuCategoryId", i.ScreenMenuCategoryId}, {"Name", i.Name}, {"SortOrder", i.SortOrder},
                                                      {"StockDetail_id", i.StockDetail_id}, {"CreateBy", Helper.User.UserName.ToLower}, {"CreateDate", Now},
                                                      {"ComputerName", Helper.ComputerName}, {"Deleted", False}}, "tblScreenMenuItems", "ScreenMenuItemId", i.ScreenMenuItemId.ToString)
        Next
    End Sub
End Class

''' <summary>
''' A row of vwStock: a product unit with its product's name (NameUOM = name - unit).
''' </summary>
Public Class vwStock
    ''' <summary>
    ''' Read-only shape of the view: no class member writes it.
    ''' </summary>
    Public Property StockDetail_id As Guid
    Public Property Stock_id As Guid
    Public Property Barcode As String
    Public Property StockName As String
    Public Property NameUOM As String
End Class

Partial Public Module Helper

    ''' <summary>
    ''' Passes the date straight to the Spark.Core helper of the same name.
    ''' </summary>
    Public Function SQLdateTime(ByVal dDate As Date) As String
        Return Spark.Core.Helper.SQLdateTime(dDate)
    End Function

End Module
