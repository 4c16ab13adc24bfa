Imports System.Data.SqlClient

''' <summary>
''' Generic table helpers: reads, soft and permanent deletes, existence checks and saves from a
''' Hashtable of column names and values. Values always travel as parameters.
''' </summary>
Public Class Fuctions

    Public Shared Function GetAll(ByVal TableName As String, ByVal StrFilter As String, ByVal StrOrder As String, ByVal ParamArray Parameters() As SqlParameter) As DataTable
        Dim StrSQL As String = "SELECT * FROM " & TableName
        If StrFilter.Trim <> "" Then StrSQL &= " WHERE " & StrFilter
        If StrOrder.Trim <> "" Then StrSQL &= " ORDER BY " & StrOrder
        Return Spark.Core.DL.Settings.LoadDatatable(StrSQL, Parameters)
    End Function

    Public Shared Function GetAllWithoutDeleted(ByVal TableName As String, ByVal StrFilter As String, ByVal StrOrder As String, ByVal ParamArray Parameters() As SqlParameter) As DataTable
        Return GetAll(TableName, "Deleted = 0" & If(StrFilter.Trim <> "", " AND (" & StrFilter & ")", ""), StrOrder, Parameters)
    End Function

    ''' <summary>
    ''' Soft delete: marks the rows whose FieldName is id as Deleted.
    ''' </summary>
    Public Shared Sub Delete(ByVal id As String, ByVal TableName As String, ByVal FieldName As String)
        Spark.Core.DL.Settings.RunCommand("UPDATE " & TableName & " SET Deleted = 1, EditedDate = GETDATE(), ComputerName = @ComputerName WHERE " & FieldName & " = @id",
                                          New SqlParameter("@ComputerName", Helper.ComputerName), New SqlParameter("@id", id))
    End Sub

    Public Shared Sub DeletePermanently(ByVal id As String, ByVal TableName As String, ByVal FieldName As String)
        Spark.Core.DL.Settings.RunCommand("DELETE FROM " & TableName & " WHERE " & FieldName & " = @id", New SqlParameter("@id", id))
    End Sub

    ''' <summary>
    ''' True when a row that is not deleted has FieldName = Value (and matches StrFilter when given).
    ''' </summary>
    Public Shared Function IsExistWithinTable(ByVal TableName As String, ByVal FieldName As String, ByVal Value As String, ByVal StrFilter As String) As Boolean
        Return GetAllWithoutDeleted(TableName, FieldName & " = @Value" & If(StrFilter.Trim <> "", " AND " & StrFilter, ""), "", New SqlParameter("@Value", Value)).Rows.Count > 0
    End Function

    ''' <summary>
    ''' Updates the row whose KeyField is ID with the values of MyCol, or inserts it (with its key) when there is none.
    ''' </summary>
    Public Shared Sub UpdateInsert(ByVal MyCol As Hashtable, ByVal TableName As String, ByVal KeyField As String, ByVal ID As String)
        If GetAll(TableName, KeyField & " = @id", "", New SqlParameter("@id", ID)).Rows.Count > 0 Then
            Update(MyCol, TableName, KeyField, ID)
        Else
            Dim Values As New Hashtable(MyCol)
            If Not Values.ContainsKey(KeyField) Then Values.Add(KeyField, ID)
            Dim Columns As New List(Of String), Parameters As New List(Of SqlParameter)
            For Each Entry As DictionaryEntry In Values
                Columns.Add(Entry.Key.ToString)
                Parameters.Add(New SqlParameter("@p" & Parameters.Count, If(Entry.Value, DBNull.Value)))
            Next
            Spark.Core.DL.Settings.RunCommand("INSERT INTO " & TableName & " (" & String.Join(", ", Columns) & ") VALUES (" &
                                              String.Join(", ", Parameters.Select(Function(p) p.ParameterName)) & ")", Parameters.ToArray)
        End If
    End Sub

    Public Shared Sub Update(ByVal MyCol As Hashtable, ByVal TableName As String, ByVal KeyField As String, ByVal ID As String)
        Dim Sets As New List(Of String), Parameters As New List(Of SqlParameter)
        For Each Entry As DictionaryEntry In MyCol
            Sets.Add(Entry.Key.ToString & " = @p" & Parameters.Count)
            Parameters.Add(New SqlParameter("@p" & Parameters.Count, If(Entry.Value, DBNull.Value)))
        Next
        Parameters.Add(New SqlParameter("@id", ID))
        Spark.Core.DL.Settings.RunCommand("UPDATE " & TableName & " SET " & String.Join(", ", Sets) & " WHERE " & KeyField & " = @id", Parameters.ToArray)
    End Sub

    Public Shared Sub UpdateImage(ByVal StrImageFile As String, ByVal TableName As String, ByVal ImageFldName As String, ByVal StrWhere As String)
        Spark.Core.DL.Settings.UpdateImage(StrImageFile, TableName, ImageFldName, StrWhere)
    End Sub

    ''' <summary>
    ''' The statement UpdateInsert would run, as text, for ExecuteUpdateInsertQuery to run with others in one transaction.
    ''' </summary>
    Public Shared Function UpdateInsertQuery(ByVal MyCol As Hashtable, ByVal TableName As String, ByVal KeyField As String, ByVal ID As String) As String
        Dim Key As String = "'" & ID.Replace("'", "''") & "'"
        Dim Values As New Hashtable(MyCol)
        If Not Values.ContainsKey(KeyField) Then Values.Add(KeyField, ID)
        Return "IF EXISTS (SELECT 1 FROM " & TableName & " WHERE " & KeyField & " = " & Key & ") " &
               "UPDATE " & TableName & " SET " & Spark.Core.modUtilities.UpdateStringFactory(MyCol) & " WHERE " & KeyField & " = " & Key &
               " ELSE INSERT INTO " & TableName & Spark.Core.modUtilities.InsertStringFactory(Values)
    End Function

    Public Shared Sub ExecuteUpdateInsertQuery(ByVal Queries As ArrayList)
        Spark.Core.DL.Settings.SqlTransation(Queries)
    End Sub

End Class
