Imports System.Data.SqlClient
Imports Spark.Core.DL

''' <summary>
''' Spark.Core.DL.Settings and User against the SQL Server in TestDb, on tables the tests create.
''' </summary>
Public Class DataLayerTests

    ''' <summary>
    ''' Settings holds one shared connection: it points at master to create the database and then at
    ''' the new one, so every later Settings call in the test uses it. Ten hex digits of a new Guid
    ''' give each test its own database.
    ''' </summary>
    Private Sub NewEmptyDatabase()
        Dim Name As String = "SparkDL" & Guid.NewGuid.ToString("N").Substring(0, 10)
        Settings.Initialize(TestDb.Connection("master"))
        Settings.RunCommand("CREATE DATABASE [" & Name & "]")
        Settings.Initialize(TestDb.Connection(Name))
        ' Item_id, Active and CreateDate have defaults, so inserts may leave them out.
        Settings.RunCommand("CREATE TABLE tblItems (Item_id uniqueidentifier NOT NULL PRIMARY KEY DEFAULT (newid()), Name nvarchar(50) NULL, Qty int NULL, Price decimal(18,4) NULL, Active bit NOT NULL DEFAULT ((0)), CreateDate datetime NULL DEFAULT (getdate()))")
    End Sub

    <Fact>
    Public Sub Settings_stores_and_reads_rows_with_their_types()
        NewEmptyDatabase()
        Settings.RunCommand("INSERT INTO tblItems (Name, Qty, Price, Active) VALUES (N'Tea', 3, 1.25, 1)")
        ' Milk leaves Active out, so it takes the default 0.
        Settings.RunCommand("INSERT INTO tblItems (Name, Qty, Price) VALUES (@Name, @Qty, @Price)", New SqlParameter("@Name", "Milk"), New SqlParameter("@Qty", 5), New SqlParameter("@Price", 2.5D))
        ' Ordered by Name, Milk is row 0 and Tea is row 1.
        Dim dt As DataTable = Settings.LoadDatatable("SELECT * FROM tblItems ORDER BY Name")
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(GetType(Guid), dt.Columns("Item_id").DataType)
        Assert.Equal(GetType(Integer), dt.Columns("Qty").DataType)
        Assert.Equal(GetType(Decimal), dt.Columns("Price").DataType)
        Assert.Equal(GetType(Boolean), dt.Columns("Active").DataType)
        Assert.Equal(GetType(DateTime), dt.Columns("CreateDate").DataType)
        Assert.Equal("Milk", dt.Rows(0)("Name"))
        Assert.Equal(2.5D, CDec(dt.Rows(0)("Price")))
        Assert.False(CBool(dt.Rows(0)("Active")))
        Assert.True(CBool(dt.Rows(1)("Active")))
        ' SUM(Qty) over both rows is 3 + 5 = 8.
        Assert.Equal(8, Settings.LoadScaler("SELECT SUM(Qty) FROM tblItems"))
        ' 'TEA' is expected to find 'Tea', which needs a case-insensitive collation on the new
        ' database.
        Assert.Equal("Tea", Settings.LoadScalarObj("SELECT Name FROM tblItems WHERE name = 'TEA'"))
        Assert.Null(Settings.LoadScalarObj("SELECT Name FROM tblItems WHERE Name = 'Bread'"))
        ' ExecuteInsertQuery is expected to return the query's scalar, here the count 2.
        Assert.Equal(2, Settings.ExecuteInsertQuery("SELECT COUNT(*) FROM tblItems"))
    End Sub

    <Fact>
    Public Sub Settings_lists_databases_tables_and_columns()
        NewEmptyDatabase()
        Assert.Contains(Settings.GetDatabaseList().Rows.Cast(Of DataRow), Function(r) r("Name").ToString = "master")
        Assert.Contains(Settings.GetTablesInfo().Rows.Cast(Of DataRow), Function(r) r("TABLE_NAME").ToString = "tblItems")
        Dim columns As DataTable = Settings.GetColumninfo("tblItems")
        Assert.Equal(6, columns.Rows.Count)
        ' Filtering by data type leaves Price as the only decimal column.
        Assert.Equal("Price", Settings.GetColumninfo("tblItems", "decimal").Rows(0)("COLUMN_NAME"))
    End Sub

    <Fact>
    Public Sub SqlTransation_runs_all_or_nothing()
        NewEmptyDatabase()
        Settings.SqlTransation(New ArrayList From {"INSERT INTO tblItems (Name) VALUES ('A')", "INSERT INTO tblItems (Name) VALUES ('B')"})
        ' The second statement names a table that does not exist; the count of 2 afterwards shows
        ' that C was rolled back with it.
        Assert.ThrowsAny(Of SqlException)(Sub() Settings.SqlTransation(New ArrayList From {"INSERT INTO tblItems (Name) VALUES ('C')", "INSERT INTO tblNothing (Name) VALUES ('D')"}))
        Assert.Equal(2, Settings.LoadScaler("SELECT COUNT(*) FROM tblItems"))
    End Sub

    <Fact>
    Public Sub User_checks_password_and_PIN_code()
        NewEmptyDatabase()
        Settings.RunCommand("CREATE TABLE tblUsers (User_id uniqueidentifier NOT NULL PRIMARY KEY DEFAULT (newid()), UserName nvarchar(50) NULL, Password nvarchar(50) NULL, PINCode nvarchar(50) NULL, Usergroup_id uniqueidentifier NULL, Deleted bit NOT NULL DEFAULT ((0)))")
        Settings.RunCommand("INSERT INTO tblUsers (User_id, UserName, Password, PINCode) VALUES ('6F9619FF-8B86-D011-B42D-00C04FC964FF', N'sam', N'secret', N'4321')")
        ' The id comes back as a string; ToLower makes the comparison independent of the letter
        ' case it is written in.
        Assert.Equal("6f9619ff-8b86-d011-b42d-00c04fc964ff", User.CheckUserLogin("sam", "secret").ToLower)
        Assert.Null(User.CheckUserLogin("sam", "wrong"))
        Assert.Equal("6f9619ff-8b86-d011-b42d-00c04fc964ff", User.CheckUserPinCode("4321").ToLower)
        Assert.Null(User.CheckUserPinCode("0000"))
        ' A PIN also gives the user's name.
        Assert.Equal("sam", User.GetUserNameByPinCode("4321"))
    End Sub

    <Fact>
    Public Sub A_wrong_password_is_refused_by_the_server()
        Dim con As New SqlConnection("Data Source = " & TestDb.Server & " ; User id = " & TestDb.UserName & " ; initial Catalog = master ; password = wrong")
        Dim ex = Assert.Throws(Of SqlException)(Sub() con.Open())
        ' 18456 is SQL Server's error number for a failed login.
        Assert.Equal(18456, ex.Number)
    End Sub

End Class
