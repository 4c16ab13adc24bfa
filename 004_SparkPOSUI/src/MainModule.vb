Imports System.Data.SqlClient
Imports DevExpress.XtraBars.Docking2010.Views.WindowsUI

Public Module MainModule

    ''' <summary>
    ''' The main window's tile view: Controller.Activate(tile) shows a screen, Controller.Back() the tiles.
    ''' </summary>
    Public WinView As WindowsUIView

    Private WithEvents frmServer As SparkConn.frmSelectServer
    Private conSql As SqlConnection

    ''' <summary>
    ''' Connects (the connection file, else the connection wizard), signs in, then shows the main window.
    ''' </summary>
    <STAThread()>
    Public Sub Main()
        Application.EnableVisualStyles()
        conSql = SparkConn.modMain.CheckConnection(SparkConn.modMain.gStrXMLFileName)
        If conSql Is Nothing Then
            frmServer = New SparkConn.frmSelectServer
            frmServer.ShowDialog()
            If conSql Is Nothing Then Exit Sub
        End If
        Spark.Core.DL.Settings.Initialize(conSql)
        Helper.DatabaseName = conSql.Database
        If New frmLogin().ShowDialog() <> DialogResult.OK Then Exit Sub
        Application.Run(MainApp)
    End Sub

    Private Sub frmServer_ReturnSqlConnection(ByVal Value As SqlConnection) Handles frmServer.ReturnSqlConnection
        conSql = Value
        frmServer.Close()
    End Sub

End Module
