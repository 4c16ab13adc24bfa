Imports System.IO
Imports System.Data.SqlClient

Public Class Settings

    ''' <summary>
    ''' Connection set by `Initialize`. Most helpers below open and close this one object directly,
    ''' and the rest use only its `ConnectionString` to build fresh connections.
    ''' </summary>
    Private Shared conn As SqlConnection
    ''' <summary>
    ''' Per-thread connection cache, keyed by `ManagedThreadId`. `Initialize` clears it and
    ''' `DisposeConnection` removes the calling thread's entry.
    ''' </summary>
    Private Shared ht As New Hashtable()

    ''' <summary>
    ''' Creates a connection lazily, the first time a thread asks, by copying the connection string
    ''' from `conn`; later calls on the same thread return that same object. `Initialize` must have
    ''' run first, or `conn` is `Nothing` when the new connection is built.
    ''' </summary>
    Public Shared ReadOnly Property Connection() As SqlConnection
        Get
            If ht.Contains(System.Threading.Thread.CurrentThread.ManagedThreadId) Then
                Return ht(System.Threading.Thread.CurrentThread.ManagedThreadId)
            Else
                Dim conn1 As New SqlConnection(conn.ConnectionString)
                ht.Add(System.Threading.Thread.CurrentThread.ManagedThreadId, conn1)
                Return conn1
            End If
        End Get
    End Property

    ''' <summary>
    ''' Clearing the cache makes every thread build a new connection from the new string on its next
    ''' `Connection` call.
    ''' </summary>
    Public Shared Sub Initialize(ByVal conSql As SqlConnection)
        ht.Clear()
        conn = conSql
    End Sub

    ''' <summary>
    ''' Acts only when the state matches the request, so opening an open connection or closing a
    ''' closed one does nothing. States other than Open and Closed are left unchanged.
    ''' </summary>
    Public Shared Sub OpenCloseConnection(ByVal pOpen As Boolean)
        Select Case pOpen
            Case True
                If Connection.State = ConnectionState.Closed Then Connection.Open()
            Case False
                If Connection.State = ConnectionState.Open Then Connection.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Only forgets the calling thread's connection; the object is neither closed nor disposed
    ''' here. The next `Connection` call on this thread builds a new one.
    ''' </summary>
    Public Shared Sub DisposeConnection()

        If ht.Contains(System.Threading.Thread.CurrentThread.ManagedThreadId) Then
            ht.Remove(System.Threading.Thread.CurrentThread.ManagedThreadId)
        End If
    End Sub

    ''' <summary>
    ''' Runs the statement on the shared connection with `CommandBehavior.SingleRow`, which tells
    ''' the provider to expect at most one row. The Finally block closes that connection when the
    ''' function exits.
    ''' </summary>
    Public Shared Function LoadReader(ByVal i_CommandType As CommandType,
                                      ByVal i_SQLStatement As String) As SqlDataReader
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .CommandType = i_CommandType
                .CommandText = i_SQLStatement
                .Connection = conn
                .Connection.Open()
            End With
            Return myCmd.ExecuteReader(CommandBehavior.SingleRow)
        Catch ex As Exception
            Try
                myCmd.Connection.Close()
            Catch stex As Exception
            End Try
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Collects the first column of every row as a string. For example, rows "a" and "b" give an
    ''' ArrayList of two items, and no rows give an empty list. `GetString` throws if that column is
    ''' not a string or holds NULL.
    ''' </summary>
    Public Shared Function LoadReaderArray(ByVal i_SQLStatement As String) As ArrayList
        Dim myCmd As New SqlCommand
        Dim myReader As SqlDataReader
        Dim myArray As New ArrayList
        Try
            With myCmd
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
                .Connection = conn
                .Connection.Open()
            End With
            myReader = myCmd.ExecuteReader(CommandBehavior.SingleResult)
            While myReader.Read()
                myArray.Add(myReader.GetString(0))
            End While
            myReader.Close()
            Return myArray
        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' The command is built after the shared connection is opened, and `Fill` leaves an already
    ''' open connection open, so the Finally block is what closes it. Several result sets become
    ''' tables named Table, Table1 and so on.
    ''' </summary>
    Public Shared Function LoadDataset(ByVal i_SQLStatement As String) As DataSet
        Dim myCmd As New SqlCommand
        Dim myAdapter As SqlDataAdapter
        Dim myDataSet As New DataSet
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
            End With
            ' Replaces the command object, but it stays bound to `conn`, so the Finally block
            ' still closes the same connection.
            myCmd = New SqlCommand(i_SQLStatement, myCmd.Connection)
            myAdapter = New SqlDataAdapter
            myAdapter.SelectCommand = myCmd
            myAdapter.Fill(myDataSet)

            Return myDataSet
        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' The default timeout of 0 sets `CommandTimeout` to 0, which SqlClient treats as no time
    ''' limit. Pass, for example, 60 to fail after a minute.
    ''' </summary>
    Public Shared Function LoadDatatable(ByVal i_SQLStatement As String, Optional iConnTimeOut As Integer = 0) As DataTable
        Dim myCmd As New SqlCommand
        Dim myAdapter As SqlDataAdapter
        Dim myDataTable As New DataTable
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
            End With
            myCmd = New SqlCommand(i_SQLStatement, myCmd.Connection)
            myAdapter = New SqlDataAdapter
            myAdapter.SelectCommand = myCmd
            myAdapter.SelectCommand.CommandTimeout = iConnTimeOut
            myAdapter.Fill(myDataTable)
            Return myDataTable
        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Builds its own connection from the connection string, and `Fill` opens and closes it. The
    ''' parameters are cleared afterwards because a `SqlParameter` can belong to only one command's
    ''' collection at a time.
    ''' </summary>
    Public Shared Function LoadDatatable(ByVal i_SQLStatement As String, ByVal Parameters() As SqlParameter) As DataTable
        Dim myAdapter As New SqlDataAdapter(i_SQLStatement, conn.ConnectionString)
        Dim myDataTable As New DataTable
        myAdapter.SelectCommand.Parameters.AddRange(Parameters)
        myAdapter.Fill(myDataTable)
        myAdapter.SelectCommand.Parameters.Clear()
        Return myDataTable
    End Function

    ''' <summary>
    ''' Lists database names from the server's `sysdatabases`, sorted by name; `Fill` opens and
    ''' closes its own connection.
    ''' </summary>
    Public Shared Function GetDatabaseList() As DataTable
        Try
            Dim MyCon As New SqlConnection(conn.ConnectionString)
            Dim MyDataAdapter As New SqlDataAdapter("SELECT Name FROM sysdatabases Order by Name", MyCon)
            Dim myDatatable As New DataTable
            MyDataAdapter.Fill(myDatatable)
            Return myDatatable
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Returns the tables and views of the current database, ordered by name and then by type.
    ''' </summary>
    Public Shared Function GetTablesInfo() As DataTable
        Try
            Dim MyCon As New SqlConnection(conn.ConnectionString)
            Dim MyDataAdapter As New SqlDataAdapter("SELECT * FROM INFORMATION_SCHEMA.TABLES WHERE (TABLE_TYPE = 'BASE TABLE' Or TABLE_TYPE = 'view') ORDER BY TABLE_NAME,TABLE_TYPE", MyCon)
            Dim myDatatable As New DataTable
            MyDataAdapter.Fill(myDatatable)
            Return myDatatable
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Passes the table name and type filter as parameters, not as spliced text. An empty filter
    ''' returns every column of the table, while "int", for example, keeps only columns whose
    ''' `DATA_TYPE` is int.
    ''' </summary>
    Public Shared Function GetColumninfo(ByVal StrTable As String, Optional StrFilter As String = "") As DataTable
        Dim MyDataAdapter As SqlDataAdapter
        Dim MyCon As New SqlConnection(conn.ConnectionString)
        If StrFilter = "" Then
            MyDataAdapter = New SqlDataAdapter("SELECT COLUMN_NAME,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,IS_NULLABLE FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = @TableName", MyCon)
        Else
            MyDataAdapter = New SqlDataAdapter("SELECT COLUMN_NAME,DATA_TYPE,CHARACTER_MAXIMUM_LENGTH,IS_NULLABLE FROM INFORMATION_SCHEMA.COLUMNS WHERE TABLE_NAME = @TableName And DATA_TYPE = @DataType", MyCon)
            MyDataAdapter.SelectCommand.Parameters.AddWithValue("@DataType", StrFilter)
        End If
        ' A `Nothing` table name is sent as "", which matches no table, so the result is an empty
        ' DataTable.
        MyDataAdapter.SelectCommand.Parameters.AddWithValue("@TableName", If(StrTable, ""))
        Dim myDatatable As New DataTable
        MyDataAdapter.Fill(myDatatable)
        Return myDatatable
    End Function

    ''' <summary>
    ''' Fills tables named "dtParent" and "dtChild" and links them by the column named
    ''' `JoinMainKey`, so both queries must return a column of that name. The False argument creates
    ''' no constraints, so child rows without a matching parent are still accepted.
    ''' </summary>
    Public Shared Function LoadRelations(ByVal i_ParentSQLStatement As String,
                                          ByVal i_ChildSQLStatement As String, ByVal JoinMainKey As String) As DataSet
        Dim myCmd As New SqlCommand
        Dim dtParent As SqlDataAdapter
        Dim dtChild As SqlDataAdapter
        Dim myDataSet As DataSet
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
            End With
            myDataSet = New DataSet()
            dtParent = New SqlDataAdapter(i_ParentSQLStatement, myCmd.Connection)
            dtChild = New SqlDataAdapter(i_ChildSQLStatement, myCmd.Connection)
            dtParent.Fill(myDataSet, "dtParent")
            dtChild.Fill(myDataSet, "dtChild")
            myDataSet.Relations.Add(
                "ParentToChild",
                myDataSet.Tables("dtParent").Columns(JoinMainKey),
                myDataSet.Tables("dtChild").Columns(JoinMainKey),
             False)
            Return myDataSet
        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the statement on the shared connection, and the Finally block closes that connection
    ''' even when execution throws.
    ''' </summary>
    Public Shared Sub RunCommand(ByVal i_SQLStatement As String)
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
            End With
            myCmd.ExecuteNonQuery()

        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Uses a separate connection and command, both disposed by `Using`. Parameters are cleared so
    ''' the same `SqlParameter` objects can be passed to another call.
    ''' </summary>
    Public Shared Sub RunCommand(ByVal i_SQLStatement As String, ByVal ParamArray Parameters() As SqlParameter)
        Using myCon As New SqlConnection(conn.ConnectionString), myCmd As New SqlCommand(i_SQLStatement, myCon)
            myCmd.Parameters.AddRange(Parameters)
            myCon.Open()
            myCmd.ExecuteNonQuery()
            myCmd.Parameters.Clear()
        End Using
    End Sub

    ''' <summary>
    ''' Meant for statements that end by selecting a value such as a new id, because `ExecuteScalar`
    ''' returns the first column of the first row. VB converts that value to Integer: no rows
    ''' (`Nothing`) gives 0, and a NULL (`DBNull`) throws an invalid cast.
    ''' </summary>
    Public Shared Function ExecuteInsertQuery(ByVal i_SQLStatement As String) As Integer
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
            End With
            Return myCmd.ExecuteScalar()

        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same as `ExecuteInsertQuery`, but converts the value to String; no rows gives `Nothing`.
    ''' </summary>
    Public Shared Function ExecuteInsertQueryString(ByVal i_SQLStatement As String) As String
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
            End With
            Return myCmd.ExecuteScalar()

        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Returns the value unconverted: `Nothing` when there are no rows, and `DBNull.Value` when the
    ''' first cell is NULL.
    ''' </summary>
    Public Shared Function ExecuteInsertQueryObject(ByVal i_SQLStatement As String) As Object
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .Connection = conn
                .Connection.Open()
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
            End With
            Return myCmd.ExecuteScalar()

        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same conversion rules as `ExecuteInsertQuery`, and errors are rethrown to the caller.
    ''' </summary>
    Public Shared Function LoadScaler(ByVal i_SQLStatement As String) As Integer
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
                .Connection = conn
                .Connection.Open()
            End With
            Return myCmd.ExecuteScalar()
        Catch ex As Exception
            Throw ex
        Finally
            myCmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Unlike `LoadScaler`, this swallows every error and returns "", so an empty result and a
    ''' failure look alike to callers. No rows gives `Nothing`.
    ''' </summary>
    Public Shared Function LoadScalar(ByVal i_SQLStatement As String) As String
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
                .Connection = conn
                .Connection.Open()
            End With
            Return myCmd.ExecuteScalar()
        Catch ex As Exception
            Return ""
        Finally
            myCmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns the raw scalar (`Nothing` for no rows, `DBNull.Value` for NULL), but any error
    ''' yields the String "" instead of an exception.
    ''' </summary>
    Public Shared Function LoadScalarObj(ByVal i_SQLStatement As String) As Object
        Dim myCmd As New SqlCommand
        Try
            With myCmd
                .CommandType = CommandType.Text
                .CommandText = i_SQLStatement
                .Connection = conn
                .Connection.Open()
            End With
            Return myCmd.ExecuteScalar()

        Catch ex As Exception
            Return ""
        Finally
            myCmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' `SqlCommandBuilder` derives the INSERT, UPDATE and DELETE commands from `SelectStm`, so that
    ''' statement must read a single table and include a key column for updates and deletes.
    ''' `Update` opens and closes the connection itself, and `AcceptChanges` then marks every row as
    ''' unchanged.
    ''' </summary>
    Public Shared Function UpdateDataTable(ByVal MyTable As DataTable,
                                           ByVal SelectStm As String) As DataTable
        Dim myCon As New SqlConnection(conn.ConnectionString)
        Dim myDataAdapter As SqlDataAdapter
        Dim MycommandBuilder As SqlCommandBuilder
        Try
            myDataAdapter = New SqlDataAdapter(SelectStm, myCon)
            MycommandBuilder = New SqlCommandBuilder(myDataAdapter)
            myDataAdapter.Update(MyTable)
            MyTable.AcceptChanges()
            Return MyTable
        Catch ex As Exception
            Throw ex
        Finally
            myCon.Close()
        End Try
    End Function

    ''' <summary>
    ''' Only `Tables(0)` is written to the database, but `AcceptChanges` runs on the whole DataSet,
    ''' so pending edits in any other table are marked unchanged without being saved.
    ''' </summary>
    Public Shared Function UpdateDataset(ByVal MyDataset As DataSet,
                                           ByVal SelectStm As String) As DataSet
        Dim myCon As New SqlConnection(conn.ConnectionString)
        Dim myDataAdapter As SqlDataAdapter
        Dim MycommandBuilder As SqlCommandBuilder
        Try
            myDataAdapter = New SqlDataAdapter(SelectStm, myCon)
            MycommandBuilder = New SqlCommandBuilder(myDataAdapter)
            myDataAdapter.Update(MyDataset.Tables(0))
            MyDataset.AcceptChanges()
            Return MyDataset
        Catch ex As Exception
            Throw ex
        Finally
            myCon.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs all the statements in one transaction on a private connection. If any statement throws,
    ''' all of them are rolled back and the exception is rethrown, so either every statement applies
    ''' or none does.
    ''' </summary>
    Public Shared Sub SqlTransation(ByVal Queries As ArrayList)
        Dim myCon As New SqlConnection(conn.ConnectionString)
        Dim MySqlTransation As SqlTransaction = Nothing
        Dim myCommand As New SqlCommand
        Try
            myCon.Open()
            MySqlTransation = myCon.BeginTransaction
            myCommand.Connection = myCon
            myCommand.Transaction = MySqlTransation
            For Each query As Object In Queries
                ' Under VB comparison rules an empty string equals `Nothing`, so both `Nothing`
                ' and "" entries are skipped.
                If query <> Nothing Then
                    myCommand.CommandText = query
                    myCommand.ExecuteNonQuery()
                End If
            Next
            MySqlTransation.Commit()
            myCon.Close()
            myCon = Nothing
            myCommand = Nothing
        Catch Ex As Exception
            MySqlTransation.Rollback()
            myCon.Close()
            Throw Ex
        End Try
    End Sub

    ''' <summary>
    ''' Reads every row of the named table through the shared connection and returns a copy of the
    ''' filled table, with both its structure and its data. The table name is inserted into the SQL
    ''' as given.
    ''' </summary>
    Public Shared Function CopyTables(ByVal OrginalTable As String) As DataTable
        Dim myCon As New SqlConnection(conn.ConnectionString)
        Dim myCommand As New SqlCommand
        Dim myDataAdapter As SqlDataAdapter
        Dim myTable As New DataTable
        Dim myCopyTable As New DataTable
        Try
            With myCommand
                .Connection = conn
                .Connection.Open()
            End With
            myCommand = New SqlCommand("Select * From " + OrginalTable, myCommand.Connection)
            myDataAdapter = New SqlDataAdapter
            myDataAdapter.SelectCommand = myCommand
            myDataAdapter.Fill(myTable)
            myCopyTable = myTable.Copy
            Return myCopyTable
        Catch ex As Exception
            Throw ex
        Finally
            myCommand.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Each non-empty statement runs through `RunCommand` on its own, with no transaction. If one
    ''' fails, the earlier ones stay applied, unlike with `SqlTransation`.
    ''' </summary>
    Public Shared Sub RunDatabaseCommand(myArrayList As ArrayList)
        Try
            For Each SQLstmt As Object In myArrayList
                If (SQLstmt <> "") Then
                    RunCommand(SQLstmt)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Loads the image file, re-encodes it in its own format into memory, and writes the bytes into
    ''' `ImageFldName` of every row matching `StrWhere`. A missing file throws before any database
    ''' work starts.
    ''' </summary>
    Public Shared Sub UpdateImage(ByVal StrImageFile As String,
                                  ByVal TableName As String,
                                  ByVal ImageFldName As String,
                                  ByVal StrWhere As String)
        ' The SQL parameter is named after the column; for example, column `Photo` gives `@Photo`.
        Dim ParName As String = "@" + ImageFldName
        If Not (File.Exists(StrImageFile)) Then
            Throw New Exception("File Not Found")
        Else
            Dim myCmd As New SqlCommand
            Dim prmImage As New SqlParameter
            Dim StrUpdate As String
            Dim strm As New MemoryStream
            Dim imgX As System.Drawing.Image = System.Drawing.Image.FromFile(StrImageFile)
            imgX.Save(strm, imgX.RawFormat)
            Dim rImg As Byte() = strm.GetBuffer
            strm.Close()
            StrUpdate = "Update " + TableName + " SET " + ImageFldName + " = " + ParName + " Where (" + StrWhere + ")"
            Try
                With myCmd
                    .CommandText = StrUpdate
                    .CommandType = CommandType.Text
                    .Connection = conn
                    .Parameters.Add(ParName, SqlDbType.Image, rImg.Length).Value = rImg
                    .Connection.Open()
                    .ExecuteNonQuery()
                End With
            Catch ex As Exception
                Throw ex
            Finally
                myCmd.Connection.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Builds a fragment such as " (Name,Age) Values (N'O''Brien',5)" from column/value pairs. Both
    ''' lists are filled in the same pass over the Hashtable, so columns and values stay aligned,
    ''' although their order follows the Hashtable's enumeration. An empty Hashtable gives " ()
    ''' Values ()".
    ''' </summary>
    Public Shared Function InsertStringFactory(ByVal MyCol As Hashtable,
                                               Optional ByVal StrUniCode As String = "N") As String
        Dim Count As Integer
        Dim My_Values As String = ""
        Dim My_Columns As String = ""
        Dim myValue As String = ""
        Dim EnumHashTable As IDictionaryEnumerator = MyCol.GetEnumerator
        Try
            Do While EnumHashTable.MoveNext
                ' `Nothing` and `DBNull` both become the SQL keyword NULL.
                If (EnumHashTable.Value Is Nothing) OrElse IsDBNull(EnumHashTable.Value) Then
                    My_Values &= ", NULL"
                Else
                    Select Case EnumHashTable.Value.GetType.ToString
                        Case "System.String"
                            myValue = EnumHashTable.Value
                            If (myValue <> "") Then
                                myValue = Replace(myValue, "'", "''", , , CompareMethod.Text)
                            End If
                            ' `StrUniCode` prefixes the literal; the default "N" makes it an
                            ' nvarchar literal.
                            My_Values = My_Values & "," & StrUniCode & "'" & myValue & "'"
                        Case "System.DateTime"
                            ' ISO 8601 text with milliseconds and the invariant culture, so SQL
                            ' Server reads the date the same way whatever the language setting.
                            My_Values = My_Values & ",'" & CDate(EnumHashTable.Value).ToString("yyyy-MM-ddTHH:mm:ss.fff", Globalization.CultureInfo.InvariantCulture) & "'"
                        Case "System.Boolean"
                            If EnumHashTable.Value = True Then
                                My_Values = My_Values & ",1"
                            Else
                                My_Values = My_Values & ",0"
                            End If
                        Case "System.Guid"
                            My_Values = My_Values & ",'" & EnumHashTable.Value.ToString & "'"
                        Case "System.Byte[]"
                            ' `BitConverter` gives text like "0A-FF"; removing the dashes turns
                            ' bytes {10, 255} into the hex literal 0x0AFF.
                            My_Values = My_Values & ",0x" & BitConverter.ToString(EnumHashTable.Value).Replace("-", "")
                        Case Else
                            My_Values = My_Values & "," & EnumHashTable.Value
                    End Select
                End If
                My_Columns = My_Columns & "," & EnumHashTable.Key
                ' Each item is added with a leading comma, so on the first item that comma is
                ' removed from both lists.
                If Count = 0 Then
                    My_Values = My_Values.Substring(1)
                    My_Columns = My_Columns.Substring(1)
                End If
                Count = Count + 1
            Loop
            Return " (" & My_Columns & ") Values (" & My_Values & ")"
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
