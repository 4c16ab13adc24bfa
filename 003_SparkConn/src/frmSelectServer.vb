''' <summary>
''' Wizard form that either points the application at an existing SQL Server database or creates a
''' new one, then saves the chosen server, database and credentials to an XML settings file. The
''' rgbStrategy choice decides which controls are read: cboServer and cboDatabase for an existing
''' database, or the cboNew and txtNew controls for a new one. Each connection attempt goes through
''' OpenConnection and the shared conSql. The WInAW flag, set by either authentication radio group,
''' chooses between SQL and Windows authentication. Leaving the server page checks the connection,
''' writes the XML and raises ReturnSqlConnection.
''' </summary>
Public Class frmSelectServer
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Held at class level so the Finally block in FillDataBaseCombo can close it on both success
    ''' and failure.
    ''' </summary>
    Private drdGetMasterData As SqlClient.SqlDataReader
    ''' <summary>
    ''' Created in WriteXML and used by the two Write...AuthenticationXML helpers, so those helpers
    ''' only work between its creation and Close.
    ''' </summary>
    Private XMLobj As System.Xml.XmlTextWriter
    ''' <summary>
    ''' True means SQL authentication with user name and password; the default False writes Windows
    ''' authentication entries and passes True as OpenConnection's first argument.
    ''' </summary>
    Dim WInAW As Boolean = False
    Public Sub FillDataBaseCombo()
        Try
            ' Connects to master whatever database is selected, because sysdatabases there lists
            ' every database on the server.
            OpenConnection(Not WInAW, cboServer.Text, "Master", txtUser.Text, txtPass.Text)
            Dim sqlDbCmd As New SqlClient.SqlCommand("select name from sysdatabases", conSql)
            drdGetMasterData = sqlDbCmd.ExecuteReader
            ' Cleared on each fill so that repeated popups do not duplicate names.
            cboDatabase.Properties.Items.Clear()
            Do While drdGetMasterData.Read
                cboDatabase.Properties.Items.Add(drdGetMasterData.GetSqlString(0))
            Loop

        Catch ex As SqlClient.SqlException
            MsgBox("Error Number 1. SqlServer.server.cboDbName_Enter." & vbCrLf & _
                   "Connection Open . SQL Server doesnot exit or access denied.")
            MsgBox("Login Failed . Data couldnot be retrieved .")
        Catch ex As Exception
            MsgBox("Error Number 2. Unknown error please call BrineVel." & vbCrLf & " Please take Note and call BrineVel")
        Finally
            ' Runs whether or not the query failed; the reader is closed before its connection.
            If drdGetMasterData IsNot Nothing Then drdGetMasterData.Close()
            If conSql IsNot Nothing Then conSql.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when OpenConnection raised nothing and conSql ended up Open, so despite
    ''' its name blnError True means success. Any exception shows a message and gives False. All
    ''' inputs are trimmed first.
    ''' </summary>
    Function CheckConnection() As Boolean
        Dim blnError As Boolean = True
        Try
            OpenConnection(Not WInAW, Trim(cboServer.Text), Trim(cboDatabase.Text), Trim(txtUser.Text), Trim(txtPass.Text))
            If conSql.State <> ConnectionState.Open Then
                blnError = False
            End If
        Catch ex As SqlClient.SqlException
            blnError = False
            MsgBox("Error Number 1 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
        Catch ex As OleDb.OleDbException
            blnError = False
            MsgBox("Error Number 2 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
        Catch ex As Exception
            MsgBox("Error Number 3 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
            blnError = False
        End Try
        Return blnError
    End Function
    ''' <summary>
    ''' Writes child elements of the Server element that WriteXML has already opened.
    ''' </summary>
    Private Sub WriteSqlAuthenticationXML(ByVal servername As String, ByVal DatabaseName As String, ByVal UserName As String, ByVal Password As String)
        XMLobj.WriteElementString("ConnectionType", "SqlAuthentication")
        XMLobj.WriteElementString("Name", servername)
        XMLobj.WriteElementString("DbName", DatabaseName)
        XMLobj.WriteElementString("UserName", UserName)
        ' The password is stored protected for the current Windows user; CheckConnection reads it back.
        XMLobj.WriteElementString("Password", Convert.ToBase64String(System.Security.Cryptography.ProtectedData.Protect(System.Text.Encoding.Unicode.GetBytes(Password), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser)))
    End Sub
    Private Sub WriteWindowAuthenticationXML(ByVal servername As String, ByVal DatabaseName As String)
        XMLobj.WriteElementString("ConnectionType", "WinAuthentication")
        XMLobj.WriteElementString("Name", servername)
        XMLobj.WriteElementString("DbName", DatabaseName)
    End Sub

    ''' <summary>
    ''' Builds the settings file as NewDataSet &gt; Server &gt; connection elements, and takes its
    ''' values from the existing-database or new-database controls according to rgbStrategy.
    ''' </summary>
    Private Sub WriteXML()
        Dim enc As New System.Text.UnicodeEncoding
        ' UnicodeEncoding makes the file UTF-16, and an existing file at that path is overwritten.
        XMLobj = New System.Xml.XmlTextWriter(gStrXMLFileName, enc)
        XMLobj.Formatting = System.Xml.Formatting.Indented
        XMLobj.Indentation = 3
        XMLobj.WriteStartDocument()
        XMLobj.WriteStartElement("NewDataSet")
        XMLobj.WriteStartElement("Server")
        ' A true value reads the existing-database controls; otherwise the new-database controls
        ' are used. WInAW then picks which element set is written.
        If rgbStrategy.EditValue Then
            If WInAW = True Then
                WriteSqlAuthenticationXML(cboServer.Text, cboDatabase.Text, txtUser.Text, txtPass.Text)
            Else
                WriteWindowAuthenticationXML(cboServer.Text, cboDatabase.Text)
            End If
        Else
            If WInAW = True Then
                WriteSqlAuthenticationXML(cboNewServer.Text, txtNewDatabase.Text, txtNewUsername.Text, txtNewPassword.Text)
            Else
                WriteWindowAuthenticationXML(cboNewServer.Text, txtNewDatabase.Text)
            End If
        End If
        ' The first call closes Server and the second closes NewDataSet, so the order matches the
        ' two WriteStartElement calls.
        XMLobj.WriteEndElement()
        XMLobj.WriteEndElement()
        XMLobj.Close()
    End Sub
    ''' <summary>
    ''' Raised from WizardControl1_NextClick after conSql has been closed, so handlers receive a
    ''' closed connection object.
    ''' </summary>
    Public Event ReturnSqlConnection(ByVal Value As SqlClient.SqlConnection)
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        If CheckConnection() = False Then
            MsgBox("connection Failed")
        Else
            MsgBox("Test connection sucsseful")
        End If
        ' Closes the shared connection after a test, so a successful test leaves nothing open.
        conSql.Close()
    End Sub


    ''' <summary>
    ''' On the server page, the connection must succeed before the XML is written and the event is
    ''' raised. A failed check writes nothing and raises nothing. On the welcome page it only picks
    ''' which tab the next page shows.
    ''' </summary>
    Private Sub WizardControl1_NextClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs) Handles WizardControl1.NextClick
        If e.Page.Name = ServerPage.Name Then
            If rgbStrategy.EditValue Then
                If CheckConnection() = True Then
                    WriteXML()
                    conSql.Close()
                    RaiseEvent ReturnSqlConnection(conSql)
                End If
            Else
                ' New-database mode checks the connection against txtNewDatabase, so the database
                ' must already exist, for example created with btnCreateDatabase.
                If Connection() = True Then
                    WriteXML()
                    conSql.Close()
                    RaiseEvent ReturnSqlConnection(conSql)
                End If
            End If
        End If

        If e.Page.Name = WelcomePage.Name Then
            ' Tab headers are hidden so the user cannot switch between the map and new layouts by
            ' hand; the strategy choice alone selects the tab.
            TabbedControlGroup1.ShowTabHeader = DevExpress.Utils.DefaultBoolean.[False]
            If rgbStrategy.EditValue Then
                TabbedControlGroup1.SelectedTabPage = lcgMap
            Else
                TabbedControlGroup1.SelectedTabPage = lcgNew
            End If
        End If

    End Sub

    Private Sub cboServer_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboServer.QueryPopUp
        Dim sqlServers As DataTable = Nothing
        Try
            ' Server enumeration only runs while the list is empty, because GetDataSources can be
            ' slow, which is also why the wait cursor is shown.
            If cboServer.Properties.Items.Count = 0 Then
                Cursor.Current = Cursors.WaitCursor
                sqlServers = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources()
                For Each row As DataRow In sqlServers.Rows
                    ' An empty InstanceName gives just the server name. For example ServerName
                    ' HOST with InstanceName SQLEXPRESS becomes HOST\SQLEXPRESS.
                    If row("InstanceName").ToString = "" Then cboServer.Properties.Items.Add(row("ServerName")) Else cboServer.Properties.Items.Add(row("ServerName").ToString & "\" & row("InstanceName").ToString)
                Next
            End If
        Catch
        Finally
            ' Runs after success or after the empty Catch has swallowed an error. After an error
            ' the list stays empty, so the next popup tries the enumeration again.
            Cursor.Current = Cursors.Default
            If sqlServers IsNot Nothing Then sqlServers.Dispose()
        End Try
    End Sub

    Private Sub cboDatabase_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboDatabase.QueryPopUp
        ' Without a server name there is nothing to connect to, so the list is left as it is.
        ' Otherwise it is refilled on every popup.
        If cboServer.Text.Length > 0 Then FillDataBaseCombo()
    End Sub

    Private Sub RadioGroup1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioGroup1.SelectedIndexChanged
        ' The credentials group is enabled only for SQL authentication. Both radio groups write
        ' the same WInAW, so the group changed last decides the mode for both strategies.
        GroupControl4.Enabled = RadioGroup1.EditValue
        WInAW = RadioGroup1.EditValue
    End Sub

    ''' <summary>
    ''' Same enumeration as cboServer_QueryPopUp, but it fills the server list used for creating a
    ''' new database.
    ''' </summary>
    Private Sub cboNewServer_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cboNewServer.QueryPopUp
        Dim sqlServers As DataTable = Nothing
        Try
            If cboNewServer.Properties.Items.Count = 0 Then
                Cursor.Current = Cursors.WaitCursor
                sqlServers = System.Data.Sql.SqlDataSourceEnumerator.Instance.GetDataSources()
                For Each row As DataRow In sqlServers.Rows
                    If row("InstanceName").ToString = "" Then cboNewServer.Properties.Items.Add(row("ServerName")) Else cboNewServer.Properties.Items.Add(row("ServerName").ToString & "\" & row("InstanceName").ToString)
                Next
            End If
        Catch
        Finally
            Cursor.Current = Cursors.Default
            If sqlServers IsNot Nothing Then sqlServers.Dispose()
        End Try
    End Sub

    Public Function CheckNewConnection() As Boolean
        Dim blnError As Boolean = True
        Try
            ' Connects to master because the target database may not exist yet, and CreateDatabase
            ' runs its procedure on this connection.
            OpenConnection(Not WInAW, Trim(cboNewServer.Text), Trim("master"), Trim(txtNewUsername.Text), Trim(txtNewPassword.Text))
            If conSql.State <> ConnectionState.Open Then
                blnError = False
            End If
        Catch ex As SqlClient.SqlException
            blnError = False
            MsgBox("Error Number 1 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
        Catch ex As OleDb.OleDbException
            blnError = False
            MsgBox("Error Number 2 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
        Catch ex As Exception
            MsgBox("Error Number 3 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
            blnError = False
        End Try
        Return blnError
    End Function


    ''' <summary>
    ''' CreateDatabase runs only after a successful connection to master, and the connection is
    ''' closed either way.
    ''' </summary>
    Private Sub btnCreateDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateDatabase.Click
        If CheckNewConnection() = False Then
            MsgBox("connection Failed")
        Else
            CreateDatabase()
        End If
        conSql.Close()
    End Sub
    ''' <summary>
    ''' Same outcome rules as CheckConnection, but for the new-database controls. NextClick uses it
    ''' to confirm that the named database is reachable.
    ''' </summary>
    Function Connection() As Boolean
        Dim blnError As Boolean = True
        Try
            OpenConnection(Not WInAW, Trim(cboNewServer.Text), Trim(txtNewDatabase.Text.Trim), Trim(txtNewUsername.Text), Trim(txtNewPassword.Text))
            If conSql.State <> ConnectionState.Open Then
                blnError = False
            End If
        Catch ex As SqlClient.SqlException
            blnError = False
            MsgBox("Error Number 1 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
        Catch ex As OleDb.OleDbException
            blnError = False
            MsgBox("Error Number 2 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
        Catch ex As Exception
            MsgBox("Error Number 3 . SqlServer.Server.CheckConnnection " & vbNewLine & ex.Message & " Please take Note and call Spark.")
            blnError = False
        End Try
        Return blnError
    End Function
    Private Sub CreateDatabase()
        ' Using disposes the shared conSql when the block ends, so later callers depend on
        ' OpenConnection to give a usable connection again.
        Using conSql
            Dim cmdSql As New SqlClient.SqlCommand
            With cmdSql
                .Connection = conSql
                .CommandText = "spCreateSparkDataBase"
                .CommandType = CommandType.StoredProcedure
                ' The trimmed database name is passed as the procedure's only parameter.
                .Parameters.AddWithValue("@dbName", txtNewDatabase.Text.Trim)
            End With
            Try
                ' SQL errors, for example the procedure failing, are shown as a message and not
                ' passed on, so the caller cannot tell that creation failed.
                cmdSql.ExecuteNonQuery()
            Catch ex As SqlClient.SqlException
                MsgBox("Error Number 1 . SqlServer.Server.CreateDatabase " & vbNewLine & ex.Message & " Please take Note and call Spark.")
            End Try

            conSql.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Mirrors RadioGroup1_SelectedIndexChanged for the new-database page, enabling GroupControl2
    ''' and setting the shared WInAW flag.
    ''' </summary>
    Private Sub rbgNewAuth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbgNewAuth.SelectedIndexChanged
        GroupControl2.Enabled = rbgNewAuth.EditValue
        WInAW = rbgNewAuth.EditValue
    End Sub
End Class
