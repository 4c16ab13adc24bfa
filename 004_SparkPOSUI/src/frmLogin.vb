''' <summary>
''' Signs a user in by PIN code or by user name and password, and closes with OK once Helper.SignIn
''' has the user id. A failed attempt clears the secret fields, shows a message and keeps the dialog
''' open.
''' </summary>
Public Class frmLogin

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtUserName.Text = "" : txtPassword.Text = "" : txtPINCode.Text = ""
        If Not IsNothing(Helper.Resource) Then lblPINCode.Text = Helper.Resource.GetString("EnterYourPINCode")
        txtUserName.Focus()
    End Sub

    ''' <summary>
    ''' Signs in by PIN code when one is typed, else by user name and password.
    ''' </summary>
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim User_id As String
        ' A typed PIN takes precedence, and the name and password boxes are then ignored.
        If txtPINCode.Text.Trim <> "" Then
            User_id = Spark.Core.DL.User.CheckUserPinCode(txtPINCode.Text.Trim)
            If Not String.IsNullOrEmpty(User_id) Then txtUserName.Text = Spark.Core.DL.User.GetUserNameByPinCode(txtPINCode.Text.Trim)
        Else
            User_id = Spark.Core.DL.User.CheckUserLogin(txtUserName.Text.Trim, txtPassword.Text)
        End If
        ' Either check failing, by returning null or an empty id, ends up here.
        If String.IsNullOrEmpty(User_id) Then
            txtPassword.Text = "" : txtPINCode.Text = ""
            Helper.MsgBox.Display("Wrong user name, password or PIN code", frmMsg.ImagesType.Forbidden)
            Helper.MsgBox.ShowDialog()
            Exit Sub
        End If
        Helper.SignIn(User_id)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

End Class
