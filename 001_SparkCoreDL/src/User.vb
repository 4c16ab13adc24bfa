''' <summary>
''' Looks up user data for sign-in and session setup, using the `Settings` scalar and table helpers.
''' Each query is built as SQL text, with every apostrophe in an input doubled so the value stays
''' inside its quoted literal. All the lookups on `tblUsers` skip rows with `Deleted` set. A lookup
''' returns the first column as a string, or `Nothing` when no row matches. `Settings.Initialize`
''' must run before any call, because the helpers take their connection string from the connection
''' it stores.
''' </summary>
Public Class User

    ''' <summary>
    ''' Returns the `User_id` only when both the user name and the password match. Because
    ''' `LoadScalarObj` returns "" on any database error, a failed query gives "" here, not an
    ''' exception or `Nothing`.
    ''' </summary>
    Public Shared Function CheckUserLogin(ByVal UserName As String, ByVal Password As String) As String
        Try
            Dim strsql As String = "SELECT User_id from tblUsers Where Deleted = 0 And UserName='" + Replace(UserName, "'", "''") + "' AND Password= '" + Replace(Password, "'", "''") + "'"
            Dim _Returnvalue As Object = Settings.LoadScalarObj(strsql)
            If IsNothing(_Returnvalue) Then
                Return Nothing
            Else
                Return _Returnvalue.ToString
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' If several users share a PIN, `ExecuteScalar` yields the `User_id` of the first row the
    ''' server returns.
    ''' </summary>
    Public Shared Function CheckUserPinCode(ByVal PinCode As String) As String
        Try
            Dim strsql As String = "SELECT User_id from tblUsers Where Deleted = 0 And PINCode ='" + Replace(PinCode, "'", "''") + "'"
            Dim _Returnvalue As Object = Settings.LoadScalarObj(strsql)
            If IsNothing(_Returnvalue) Then
                Return Nothing
            Else
                Return _Returnvalue.ToString
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Uses `LoadScalar`, which already returns a String: no match gives `Nothing`, and a database
    ''' error gives "".
    ''' </summary>
    Public Shared Function GetUserNameByPinCode(ByVal PinCode As String) As String
        Try
            Dim strsql As String = "SELECT  UserName from tblUsers Where Deleted = 0 And PINCode ='" + Replace(PinCode, "'", "''") + "'"
            Dim _Returnvalue As Object = Settings.LoadScalar(strsql)
            If IsNothing(_Returnvalue) Then
                Return Nothing
            Else
                Return _Returnvalue.ToString
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    Public Shared Function GetGroupIDByUserID(ByVal UserID As String) As String
        Try
            Dim strsql As String = "SELECT  Usergroup_id from tblUsers Where Deleted = 0 And User_id ='" + Replace(UserID, "'", "''") + "'"
            Dim _Returnvalue As Object = Settings.LoadScalarObj(strsql)
            If IsNothing(_Returnvalue) Then
                Return Nothing
            Else
                Return _Returnvalue.ToString
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Returns the first matching preferences row. When there are no rows, the function ends
    ''' without a `Return`, so the caller gets `Nothing`.
    ''' </summary>
    Public Shared Function GetUserPreferences(User_id As String) As DataRow
        Try
            Dim strsql As String = "Select * from tblUserPreferences Where Deleted = 0 And User_id = '" & Replace(User_id, "'", "''") & "'"
            Dim dt As DataTable = Settings.LoadDatatable(strsql)
            If dt.Rows.Count > 0 Then
                Return dt(0)
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' A work period is open while its `EndDate` is NULL. Unlike the lookups above, no open period
    ''' gives "" rather than `Nothing`, and `ISNULL` turns a NULL id into '' as well.
    ''' </summary>
    Public Shared Function GetWorkPeriodByUserID(ByVal UserID As String) As String
        Try
            Dim strsql As String = "SELECT  ISNULL(WorkPeriod_Id,'') from tblWorkPeriods Where " _
                                 & "User_Id ='" + Replace(UserID, "'", "''") + "' AND EndDate IS NULL"
            Dim _Returnvalue As Object = Settings.LoadScalarObj(strsql)
            If IsNothing(_Returnvalue) Then
                Return ""
            Else
                Return _Returnvalue.ToString
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
