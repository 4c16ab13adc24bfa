''' <summary>
''' The till's item menu (system administrators): changes the item's price (the user's default POS
''' price), its name on the menu, or the menu it is on, as ScreenName ("Price", "Name", "Menu") says.
''' </summary>
Public Class frmRadiolPOS

    ''' <summary>
    ''' A value other than the three cases leaves the lookup hidden, and OK then closes without
    ''' writing anything.
    ''' </summary>
    Public ScreenName As String
    Private Item As ScreenMenuItem

    Public Sub New(ByVal Item As ScreenMenuItem)
        InitializeComponent()
        Me.Item = Item
    End Sub

    Private Sub frmRadiolPOS_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        lkpMenu.Visible = (ScreenName = "Menu")
        txtValue.Visible = Not lkpMenu.Visible
        Text = "Change " & ScreenName
        lblTitle.Text = Item.Name
        Select Case ScreenName
            ' The property is read by late binding under the name held in
            ' Helper.Permission.DefaultPOSPrice, so the price shown follows that setting.
            Case "Price" : txtValue.EditValue = CallByName(Item, Helper.Permission.DefaultPOSPrice, CallType.Get)
            Case "Name" : txtValue.EditValue = Item.Name
            Case "Menu"
                lkpMenu.Properties.DataSource = ListRespond.ScreenMenuList(2)
                lkpMenu.EditValue = Item.ScreenMenuCategoryId
        End Select
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        Select Case ScreenName
            Case "Price"
                ' A non-numeric price keeps the form open. The same setting names the
                ' tblStockDetail column written, so the price read and the price written are the
                ' same field.
                If Not IsNumeric(txtValue.Text) Then Exit Sub
                Fuctions.Update(New Hashtable From {{Helper.Permission.DefaultPOSPrice, CDec(txtValue.Text)}}, "tblStockDetail", "StockDetail_id", Item.StockDetail_id.ToString)
            Case "Name"
                If txtValue.Text.Trim = "" Then Exit Sub
                Fuctions.Update(New Hashtable From {{"Name", txtValue.Text.Trim}}, "tblScreenMenuItems", "ScreenMenuItemId", Item.ScreenMenuItemId.ToString)
            Case "Menu"
                ' An empty menu choice keeps the form open without saving.
                If Helper.IsDBNullOrEmptyString(lkpMenu.EditValue) Then Exit Sub
                Fuctions.Update(New Hashtable From {{"ScreenMenuCategoryId", lkpMenu.EditValue}}, "tblScreenMenuItems", "ScreenMenuItemId", Item.ScreenMenuItemId.ToString)
        End Select
        ' OK is reached only after a write, or when ScreenName matched no case.
        DialogResult = DialogResult.OK
    End Sub

End Class
