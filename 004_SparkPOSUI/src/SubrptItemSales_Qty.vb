''' <summary>
''' Item sales by quantity (GetItemSalesQtyAmount): the sales by amount layout showing Qty.
''' </summary>
Public Class SubrptItemSales_Qty
    Inherits SubrptItemSales_Sales

    Public Sub New()
        MyBase.New()
        Me.XrTitle.Text = "Sales by Quantity"
        Me.XrLabel2.Text = "Qty"
        Me.XrLabel4.Text = "[Qty]"
    End Sub

End Class
