Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI

Public Class MainApp

    Private Sub MainApp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WinView = WindowsUIView1
        ShowUser()
    End Sub

    ''' <summary>
    ''' Creates the screen of the tile being activated.
    ''' </summary>
    Private Sub WindowsUIView1_QueryControl(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Docking2010.Views.QueryControlEventArgs) Handles WindowsUIView1.QueryControl
        e.Control = CType(Activator.CreateInstance(Type.GetType("SparkPOSUI." & e.Document.ControlName)), Control)
    End Sub

    Private Sub ShowUser()
        lblUser.Text = Helper.User.UserName & "   " & Now.ToString("dd/MM/yyyy HH:mm")
    End Sub

    ''' <summary>
    ''' Signs out to the sign-in window; a new sign-in comes back to the tiles.
    ''' </summary>
    Private Sub btnSignOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSignOut.Click
        WinView.Controller.Back()
        Me.Hide()
        If New frmLogin().ShowDialog() = DialogResult.OK Then
            ShowUser()
            Me.Show()
        Else
            Me.Close()
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
