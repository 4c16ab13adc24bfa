''' <summary>
''' Sign-in and the signed-in state (Helper) that the screens read.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Each refused attempt is answered by TestDb's message handler and adds one entry to Messages,
    ''' so two wrong passwords must leave exactly two entries.
    ''' </summary>
    <Fact>
    Public Sub Sign_in_accepts_the_administrator_and_refuses_a_wrong_password()
        ' NewDatabase points the data layer at a new database, so the seeded administrator with
        ' password "admin" is the only account the form can match.
        TestDb.NewDatabase()
        Using frm As New SparkPOSUI.frmLogin
            frm.Show()
            frm.txtUserName.Text = "admin"
            frm.txtPassword.Text = "wrong"
            ' Messages is cleared only after the form is shown, so the count covers just the two
            ' refusals.
            TestDb.Messages.Clear()
            frm.btnLogin.PerformClick()
            frm.txtPassword.Text = "wrong again"
            frm.btnLogin.PerformClick()
            ' The form stays at DialogResult.None after refusals, so it would stay open; only a
            ' correct password sets OK.
            Assert.Equal(DialogResult.None, frm.DialogResult)
            Assert.Equal(2, TestDb.Messages.Count)
            frm.txtPassword.Text = "admin"
            frm.btnLogin.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
            Assert.Equal("admin", SparkPOSUI.Helper.User.UserName)
        End Using
    End Sub

    <Fact>
    Public Sub Sign_in_by_PIN_code_loads_permissions_settings_and_the_open_work_period()
        TestDb.NewDatabase()
        ' The open period is inserted before sign-in so the login can find it for the PIN user at
        ' station 1 and set WorkPeriod_Id and EnablePOS.
        Dim User_id As String = Spark.Core.DL.User.CheckUserPinCode("1234")
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblWorkPeriods (User_Id, POSStation, StartDate) VALUES ('" & User_id & "', 1, GETDATE())")
        Using frm As New SparkPOSUI.frmLogin
            frm.Show()
            frm.txtPINCode.Text = "1234"
            frm.btnLogin.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        ' The assertions come after the form is disposed, so they show that Helper holds the
        ' signed-in state on its own.
        Assert.True(SparkPOSUI.Helper.User.IsSysAdmin)
        Assert.True(SparkPOSUI.Helper.Permission.Cash)
        Assert.Equal(1, SparkPOSUI.Helper.clsPOSStation.ID)
        Assert.NotEmpty(SparkPOSUI.Helper.clsInvoiceType)
        Assert.Equal(1, SparkPOSUI.Helper.dtSetting.Rows.Count)
        Assert.NotEqual("", SparkPOSUI.Helper.WorkPeriod_Id)
        Assert.True(SparkPOSUI.Helper.EnablePOS)
    End Sub

    <Fact>
    Public Sub A_tile_shows_its_screen_and_Back_returns_to_the_tiles()
        TestDb.SignedIn()
        Using frm As New SparkPOSUI.MainApp
            frm.Show()
            ' Activate with the tile button does what a click on it does; Back then leaves no
            ' active document.
            SparkPOSUI.WinView.Controller.Activate(frm.btnInventory)
            Assert.IsType(Of SparkPOSUI.UCInventory)(SparkPOSUI.WinView.ActiveDocument.Control)
            Assert.True(SparkPOSUI.WinView.ActiveDocument.Control.Visible)
            SparkPOSUI.WinView.Controller.Back()
            Assert.Null(SparkPOSUI.WinView.ActiveDocument)
        End Using
    End Sub

End Class
