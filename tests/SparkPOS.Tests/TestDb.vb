Imports System.Data.SqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the SQL Server (the stand-in in CI) named by SPARK_SQL_SERVER, SPARK_SQL_USER and
''' SPARK_SQL_PASSWORD, and makes fresh databases through the program's own spCreateSparkDataBase.
''' </summary>
Public Module TestDb

    Public ReadOnly Server As String = If(Environment.GetEnvironmentVariable("SPARK_SQL_SERVER"), "127.0.0.1")
    Public ReadOnly UserName As String = If(Environment.GetEnvironmentVariable("SPARK_SQL_USER"), "sa")
    Public ReadOnly Password As String = If(Environment.GetEnvironmentVariable("SPARK_SQL_PASSWORD"), "Spark#2026")

    ''' <summary>
    ''' The texts of the program's messages and questions, which close themselves at once in tests;
    ''' a question gets QuestionAnswer.
    ''' </summary>
    Public Messages As New List(Of String)
    Public QuestionAnswer As DialogResult = DialogResult.Yes

    Sub New()
        ' Mono's file dialogs fall back to the Desktop folder when the last folder they remember is gone,
        ' and without one they stop on a message no test answers.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.Desktop, Environment.SpecialFolderOption.DoNotVerify))
        AddHandler SparkPOSUI.Helper.MsgBox.VisibleChanged, Sub() Answer(SparkPOSUI.Helper.MsgBox, SparkPOSUI.Helper.MsgBox.lblMessage.Text, DialogResult.OK)
        AddHandler SparkPOSUI.Helper.MsgBoxQ.VisibleChanged, Sub() Answer(SparkPOSUI.Helper.MsgBoxQ, SparkPOSUI.Helper.MsgBoxQ.lblMessage.Text, QuestionAnswer)
    End Sub

    Private Sub Answer(ByVal frm As Form, ByVal Text As String, ByVal Result As DialogResult)
        If Not frm.Visible Then Exit Sub
        Messages.Add(Text)
        frm.BeginInvoke(Sub() frm.DialogResult = Result)
    End Sub

    Public Function Connection(ByVal DatabaseName As String) As SqlConnection
        Return New SqlConnection("Data Source = " & Server & " ; User id = " & UserName & " ; initial Catalog = " & DatabaseName & " ; password = " & Password & " ; persist security info = True")
    End Function

    ''' <summary>
    ''' Creates a database with spCreateSparkDataBase, as the connection wizard does, and points
    ''' Spark.Core.DL.Settings at it.
    ''' </summary>
    Public Function NewDatabase() As String
        Dim Name As String = "SparkTest" & Guid.NewGuid.ToString("N").Substring(0, 10)
        Using con = Connection("master"), cmd As New SqlCommand("spCreateSparkDataBase", con)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@dbName", Name)
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
        Spark.Core.DL.Settings.Initialize(Connection(Name))
        SparkPOSUI.Helper.DatabaseName = Name
        Return Name
    End Function

    ''' <summary>
    ''' A fresh database with the seeded administrator signed in, as the start leaves it.
    ''' </summary>
    Public Function SignedIn() As String
        Dim Name As String = NewDatabase()
        SparkPOSUI.Helper.SignIn(Spark.Core.DL.User.CheckUserLogin("admin", "admin"))
        Return Name
    End Function

End Module
