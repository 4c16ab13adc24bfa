' Reads connection settings from an XML file into module-level globals, builds a SQL Server
' connection string from them, and tests it by opening and closing the connection. The tested
' connection is kept in conSql and also returned, already closed. The column count of the XML's
' first table picks the login mode: exactly five columns means SQL login with user name and
' password, and any other count means Windows integrated security. OpenConnection builds the
' connection from explicit arguments instead, replaces conSql, and leaves it open.
Imports System.Data.SqlClient
Imports System.Xml
Imports System.IO

Public Module modMain

    ' assign a connection variable from SqlClient Class!
    Friend conSql As SqlConnection
    Public gStrServerName As String = ""
    Public gStrUserName As String = ""
    Public gStrDataBaseName As String = ""
    Public gStrPassWord As String = ""
    ''' <summary>
    ''' CheckConnection overwrites this on every call, even when the file then turns out not to
    ''' exist.
    ''' </summary>
    Public gStrXMLFileName As String = "SparkCXSMSpc.xml"

    ''' <summary>
    ''' Returns Nothing when the file is missing, when opening fails (after a message box), or when
    ''' the state after opening is not Open.
    ''' </summary>
    Public Function CheckConnection(ByVal pStrXMLFileName As String) As SqlConnection ' Open The Connection with SqlConnection
        Dim gxmldt As New DataSet
        Dim gWinAuth As Boolean = True
        ' Check If XML Exists
        gStrXMLFileName = pStrXMLFileName
        If File.Exists(pStrXMLFileName) Then
            gxmldt.ReadXml(pStrXMLFileName)
        Else
            Return Nothing
        End If
        Try
            'Open Connection to Database.
            If Not gxmldt.Tables(0).Columns.Count = 5 Then
                gStrServerName = gxmldt.Tables(0).Rows(0)(1)                    ' 1 = Server Name
                gStrDataBaseName = gxmldt.Tables(0).Rows(0)(2)                  ' 2 = DataBase Name
                conSql = New SqlConnection
                conSql.ConnectionString = "packet size=4096;integrated security=SSPI" & _
                    ";data source= " & gStrServerName & " ;" & _
                    "persist security info=False;initial catalog= " & gStrDataBaseName
            Else
                gStrServerName = gxmldt.Tables(0).Rows(0)(1)                    ' 1 = Server Name
                gStrDataBaseName = gxmldt.Tables(0).Rows(0)(2)                  ' 2 = DataBase Name
                gStrUserName = gxmldt.Tables(0).Rows(0)(3)                      ' 3 = UserName
                gStrPassWord = gxmldt.Tables(0).Rows(0)(4)                      ' 4 = Password
                ' The wizard stores the password protected for the current Windows user; a file
                ' written before that holds it plain and is read as it is.
                Try
                    ' If the stored value is not valid Base64 or cannot be unprotected for this
                    ' user, the exception is swallowed and the text read from the file stays as
                    ' the password.
                    gStrPassWord = System.Text.Encoding.Unicode.GetString(System.Security.Cryptography.ProtectedData.Unprotect(
                        Convert.FromBase64String(gStrPassWord), Nothing, System.Security.Cryptography.DataProtectionScope.CurrentUser))
                Catch ex As FormatException
                Catch ex As System.Security.Cryptography.CryptographicException
                End Try
                conSql = New SqlConnection
                conSql.ConnectionString = "Data Source = " & gStrServerName & _
                    " ; User id = " & gStrUserName & _
                    " ; initial Catalog = " & gStrDataBaseName & _
                    " ; password = " & gStrPassWord & " ; persist security info = True"
            End If

            ' Try Open Connection , If Fail None Execution 
            conSql.Open()
            ' Closing here means callers receive a closed connection and must open it themselves.
            If conSql.State = ConnectionState.Open Then
                conSql.Close()
                Return conSql
            Else
                Return Nothing
            End If

            'Catch Error Connection And Close Connection. 
        Catch myError As SqlException
            MsgBox("Error Number 1 . SqlServer.Server.CheckConnnection " & vbCrLf & myError.Message & " Please take Note and call VelreTo.")
            Return Nothing
        Catch ex As Exception
            ' Catches everything else, such as a missing first table or row in the XML, so no
            ' exception reaches the caller.
            MsgBox("Error Number 3 . SqlServer.Server.CheckConnnection " & vbCrLf & ex.Message & " Please take Note and call VelreTo.")
            Return Nothing
        End Try
    End Function

    Friend Sub OpenConnection(ByVal pWinAuthontication As Boolean, ByVal pServerName As String, _
                             ByVal pDatabaseName As String, Optional ByVal pUserName As String = "", _
                             Optional ByVal pPassword As String = "")

        conSql = New SqlConnection
        If pWinAuthontication = False Then
            conSql.ConnectionString = "Data Source = " & pServerName & _
                " ; initial Catalog = " & pDatabaseName & _
                " ; User id = " & pUserName & _
                " ; password = " & pPassword & " ; persist security info = True"
        Else
            conSql.ConnectionString = "data source= " & pServerName & _
                " ;initial catalog= " & pDatabaseName & _
                " ;integrated security=SSPI"
        End If

        ' Unlike CheckConnection, any failure here goes to the caller, and on success the
        ' connection is left open for the caller to close.
        conSql.Open()
    End Sub
End Module
