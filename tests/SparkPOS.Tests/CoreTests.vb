Imports System.Data.SqlClient

Public Class CoreTests

    ''' <summary>
    ''' The target type for the mapping tests: Qty is Decimal against an Integer column, and Id is a
    ''' nullable Guid so that a DBNull cell can map to Nothing.
    ''' </summary>
    Public Class Row
        Public Property Name As String
        Public Property Qty As Decimal
        Public Property Id As Guid?
    End Class

    <Fact>
    Public Sub DataTableToList_maps_columns_to_properties_and_nulls_to_nothing()
        Dim dt As New DataTable
        dt.Columns.Add("Name", GetType(String))
        dt.Columns.Add("Qty", GetType(Integer))
        dt.Columns.Add("Id", GetType(Guid))
        Dim g = Guid.NewGuid()
        dt.Rows.Add("Tea", 3, g)
        dt.Rows.Add("Milk", 5, DBNull.Value)
        ' Each row becomes one Row; the integer 3 arrives as 3D and the DBNull Id as Nothing.
        Dim list = Spark.Core.Helper.DataTableToList(Of Row)(dt)
        Assert.Equal(2, list.Count)
        Assert.Equal("Tea", list(0).Name)
        Assert.Equal(3D, list(0).Qty)
        Assert.Equal(g, list(0).Id)
        Assert.Null(list(1).Id)
    End Sub

    <Fact>
    Public Sub DataBind_fills_the_properties_that_have_a_column()
        Dim dt As New DataTable
        dt.Columns.Add("Name", GetType(String))
        dt.Rows.Add("Tea")
        ' Id has no column, so it keeps its default of Nothing.
        Dim Item As Row = Spark.Core.Helper.DataBind(Of Row)(dt)
        Assert.Equal("Tea", Item.Name)
        Assert.Null(Item.Id)
    End Sub

    <Fact>
    Public Sub GetDataTable_queries_the_database_it_names()
        Dim First As String = TestDb.NewDatabase()
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblCategory (Cat_id, Cat_name) VALUES (NEWID(), N'First only')")
        ' A second database takes over as the current connection, so the row is found only if
        ' GetDataTable queries the database named by First.
        TestDb.NewDatabase()
        Dim Names = New SparkPOSUI.GeneralHelp().GetDataTable(First, "SELECT Cat_name FROM tblCategory").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString)
        Assert.Contains("First only", Names)
    End Sub

    <Fact>
    Public Sub IsDBNullOrEmptyString_tells_empty_values_from_set_ones()
        Assert.True(Spark.Core.Helper.IsDBNullOrEmptyString(DBNull.Value))
        Assert.True(Spark.Core.Helper.IsDBNullOrEmptyString(Nothing))
        Assert.True(Spark.Core.Helper.IsDBNullOrEmptyString(""))
        Assert.False(Spark.Core.Helper.IsDBNullOrEmptyString("x"))
        Assert.False(Spark.Core.Helper.IsDBNullOrEmptyString(0))
        Assert.False(Spark.Core.Helper.IsDBNullOrEmptyString(Guid.Empty))
        ' 0 counts as set, yet a plain New Object is expected to count as empty.
        Assert.True(Spark.Core.Helper.IsDBNullOrEmptyString(New Object))
    End Sub

    <Fact>
    Public Sub String_factories_quote_strings_and_Guids_write_booleans_as_bits_and_dates_culture_free()
        Dim values As New Hashtable From {{"Name", "O'Brien"}}
        ' Strings get an N prefix and have their single quotes doubled, so O'Brien stays one
        ' literal.
        Assert.Equal(" (Name) Values (N'O''Brien')", Spark.Core.modUtilities.InsertStringFactory(values))
        Dim flags As New Hashtable From {{"Deleted", True}}
        Assert.Equal("Deleted= 1", Spark.Core.modUtilities.UpdateStringFactory(flags))
        ' True is written as 1, and Nothing as Null without the space that comes after = for a
        ' value.
        Assert.Equal("Deleted=Null", Spark.Core.modUtilities.UpdateStringFactory(New Hashtable From {{"Deleted", Nothing}}))
        Dim id As Guid = Guid.NewGuid
        Assert.Equal(" (ID) Values ('" & id.ToString & "')", Spark.Core.modUtilities.InsertStringFactory(New Hashtable From {{"ID", id}}))
        ' Both factories write a Guid as a quoted string.
        Assert.Equal(" (ID) Values ('" & id.ToString & "')", Spark.Core.DL.Settings.InsertStringFactory(New Hashtable From {{"ID", id}}))
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' German culture formats dates differently, so the ISO result shows the thread's culture
        ' is ignored; Finally restores the culture for the tests that follow.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Try
            Assert.Equal("Made='2026-12-15T14:30:00.000'", Spark.Core.modUtilities.UpdateStringFactory(New Hashtable From {{"Made", New Date(2026, 12, 15, 14, 30, 0)}}))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub Settings_on_a_server_that_is_not_there_raises_and_LoadScalar_gives_empty()
        ' Port 1 on the loopback address and a 2 second timeout make the connection fail fast.
        Spark.Core.DL.Settings.Initialize(New SqlConnection("Data Source=127.0.0.1,1;User id=x;password=y;Connect Timeout=2"))
        Assert.ThrowsAny(Of Exception)(Sub() Spark.Core.DL.Settings.LoadDatatable("SELECT 1"))
        ' LoadScalar is expected to give an empty string instead of raising.
        Assert.Equal("", Spark.Core.DL.Settings.LoadScalar("SELECT 1"))
    End Sub

End Class
