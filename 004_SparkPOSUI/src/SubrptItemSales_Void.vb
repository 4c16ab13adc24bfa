''' <summary>
''' Void lines: items deleted from sales invoices (GetItemSales_Void).
''' </summary>
Public Class SubrptItemSales_Void

End Class
