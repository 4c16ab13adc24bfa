''' <summary>
''' Item sales by quantity (GetItemSalesQtyAmount).
''' </summary>
Public Class SubrptItemSales_Qty

End Class
