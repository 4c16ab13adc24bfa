''' <summary>
''' Item sales by amount (GetItemSalesQtyAmount).
''' </summary>
Public Class SubrptItemSales_Sales

End Class
