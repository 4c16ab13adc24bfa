Imports System.IO

''' <summary>
''' The connection wizard (frmSelectServer) and SparkConn.modMain.CheckConnection.
''' </summary>
Public Class ConnectionTests

    <Fact>
    Public Sub The_wizard_maps_to_a_database_and_CheckConnection_reconnects_from_its_file()
        Dim Name As String = TestDb.NewDatabase()
        Dim File As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".xml")
        ' The wizard writes its settings to this module-level path, so the path is set to a fresh
        ' temp file before the form is built.
        SparkConn.modMain.gStrXMLFileName = File
        Dim returned As SqlClient.SqlConnection = Nothing
        Using frm As New SparkConn.frmSelectServer
            AddHandler frm.ReturnSqlConnection, Sub(c) returned = c
            frm.rgbStrategy.EditValue = True
            frm.RadioGroup1.EditValue = True
            frm.cboServer.Text = TestDb.Server
            frm.txtUser.Text = TestDb.UserName
            frm.txtPass.Text = TestDb.Password
            frm.cboDatabase.Text = Name
            frm.WizardControl1.SelectedPage = frm.ServerPage
            ' Moving past the server page is what connects and raises ReturnSqlConnection.
            frm.WizardControl1.Next()
        End Using
        Assert.NotNull(returned)
        ' The saved file must not hold the password as plain text.
        Assert.DoesNotContain(TestDb.Password, IO.File.ReadAllText(File))
        ' CheckConnection rebuilds the connection from the file without opening it; the test opens
        ' it to prove it reaches the new database.
        Dim con = SparkConn.modMain.CheckConnection(File)
        Assert.NotNull(con)
        con.Open()
        Assert.Equal(Name, con.Database)
        con.Close()
        ' A file written before the password was protected still connects.
        IO.File.WriteAllText(File, "<NewDataSet><Server><ConnectionType>SqlAuthentication</ConnectionType><Name>" & TestDb.Server & "</Name><DbName>" & Name &
                             "</DbName><UserName>" & TestDb.UserName & "</UserName><Password>" & TestDb.Password & "</Password></Server></NewDataSet>")
        Assert.NotNull(SparkConn.modMain.CheckConnection(File))
    End Sub

    <Fact>
    Public Sub CheckConnection_without_a_file_gives_nothing()
        ' A missing file gives Nothing rather than an exception.
        Assert.Null(SparkConn.modMain.CheckConnection(Path.Combine(Path.GetTempPath(), Guid.NewGuid.ToString & ".xml")))
    End Sub

    <Fact>
    Public Sub A_created_database_lets_its_administrator_sign_in()
        TestDb.NewDatabase()
        ' A non-empty result means the sign-in matched; a new database accepts admin/admin and the
        ' PIN 1234.
        Assert.False(String.IsNullOrEmpty(Spark.Core.DL.User.CheckUserLogin("admin", "admin")))
        Assert.False(String.IsNullOrEmpty(Spark.Core.DL.User.CheckUserPinCode("1234")))
    End Sub

End Class
