''' <summary>
''' Void lines: items deleted from sales invoices (GetItemSales_Void), in the sales by product layout.
''' </summary>
Public Class SubrptItemSales_Void
    Inherits SubrptItemSales_Product

    Public Sub New()
        MyBase.New()
        Me.XrTitle.Text = "Void Items"
        Me.XrLabel1.Text = "Item"
        Me.XrLabel4.Text = "[NameUOM]"
    End Sub

End Class
