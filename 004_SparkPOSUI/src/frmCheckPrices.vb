Imports System.Data.SqlClient

''' <summary>
''' Shows the name and the price (the user's default POS price) of the item whose barcode is typed
''' or scanned; Enter looks it up.
''' </summary>
Public Class frmCheckPrices

    Private Sub txtBarcode_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtBarcode.KeyDown
        If e.KeyCode <> Keys.Enter OrElse txtBarcode.Text.Trim = "" Then Exit Sub
        Dim Item As ScreenMenuItem = ListRespond.ScreenMenuItemFilter("Barcode = @Barcode", New SqlParameter("@Barcode", txtBarcode.Text.Trim))
        If Item.Barcode Is Nothing Then
            lblName.Text = "Not Found"
            lblPrice.Text = ""
        Else
            lblName.Text = Item.StockName
            lblPrice.Text = CDec(CallByName(Item, Helper.Permission.DefaultPOSPrice, CallType.Get)).ToString("n" & Helper.User.DecDigitCurr1) & " " & Helper.clsSetting.FirstBaseSymbol
        End If
        txtBarcode.SelectAll()
    End Sub

End Class
