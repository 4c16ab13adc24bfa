''' <summary>
''' Toggles a navigation frame between list and detail pages: loading and Back show the list, and
''' double-clicking the grid opens the detail page.
''' </summary>
Public Class UC_Temp
    Private Sub GridView1_DoubleClick(sender As System.Object, e As System.EventArgs) Handles GridView1.DoubleClick
        NavigationFrame.SelectedPage = pgDetail
    End Sub

    Private Sub UC_Temp_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        NavigationFrame.SelectedPage = pgList
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        ' Leaves this control through the shared controller, whereas Back only returns to the list
        ' page.
        MainModule.WinView.Controller.Back()
    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        NavigationFrame.SelectedPage = pgList
    End Sub
End Class
