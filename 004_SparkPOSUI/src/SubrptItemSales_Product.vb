''' <summary>
''' Sales per product, all its units together (GetItemSales_Product).
''' </summary>
Public Class SubrptItemSales_Product

End Class
