Imports System.Data.SqlClient
Imports System.IO

''' <summary>
''' Data access for GeneralHelp: the calls go to Spark.Core.DL.Settings, which holds the connection.
''' </summary>
Public Class DAHelper

    ''' <summary>
    ''' The arguments are not kept and the class has no fields, so every method here works on
    ''' whatever connection Spark.Core.DL.Settings holds.
    ''' </summary>
    Public Sub New(ByVal StrDatabaseName As String, ByVal ConnTimeOut As Integer, ByVal blnWinAuth As Boolean, ByVal blnOpen As Boolean)
    End Sub

    Public Function InsertStringFactory(ByVal MyCol As Hashtable, ByVal StrUniCode As String) As String
        Return Spark.Core.DL.Settings.InsertStringFactory(MyCol, StrUniCode)
    End Function

    ''' <summary>
    ''' Unlike the other members, this one goes to Spark.Core.modUtilities rather than
    ''' Spark.Core.DL.Settings.
    ''' </summary>
    Public Function UpdateStringFactory(ByVal MyCol As Hashtable, ByVal StrUniCode As String) As String
        Return Spark.Core.modUtilities.UpdateStringFactory(MyCol, StrUniCode)
    End Function

    Public Function ExecuteInsertQuery(ByVal i_SQLStatement As String) As Integer
        Return Spark.Core.DL.Settings.ExecuteInsertQuery(i_SQLStatement)
    End Function

    Public Sub RunCommand(ByVal i_SQLStatement As String)
        Spark.Core.DL.Settings.RunCommand(i_SQLStatement)
    End Sub

    Public Function LoadScaler(ByVal i_SQLStatement As String) As Integer
        Return Spark.Core.DL.Settings.LoadScaler(i_SQLStatement)
    End Function

    Public Sub UpdateImage(ByVal StrImageFile As String, ByVal TableName As String, ByVal ImageFldName As String, ByVal StrWhere As String)
        Spark.Core.DL.Settings.UpdateImage(StrImageFile, TableName, ImageFldName, StrWhere)
    End Sub

    ''' <summary>
    ''' Stores the image (as PNG), or NULL for Nothing, in ImageFldName of the rows matching StrWhere.
    ''' </summary>
    Public Sub UpdateImage(ByVal Image As Drawing.Image, ByVal TableName As String, ByVal ImageFldName As String, ByVal StrWhere As String)
        ' The parameter takes the field's name, so "@" & ImageFldName must form a valid parameter
        ' name; SqlDbType.Image carries either the byte array or DBNull.
        Dim prmImage As New SqlParameter("@" & ImageFldName, SqlDbType.Image)
        If Image Is Nothing Then
            prmImage.Value = DBNull.Value
        Else
            Using strm As New MemoryStream
                ' The image is always stored as PNG, whatever format it was loaded from; ToArray
                ' takes the bytes before the Using block disposes the stream.
                Image.Save(strm, Drawing.Imaging.ImageFormat.Png)
                prmImage.Value = strm.ToArray
            End Using
        End If
        ' TableName, ImageFldName and StrWhere go into the SQL text as given, so every row
        ' StrWhere matches gets the same image; only the image itself travels as a parameter.
        Spark.Core.DL.Settings.RunCommand("UPDATE " & TableName & " SET " & ImageFldName & " = " & prmImage.ParameterName & " WHERE (" & StrWhere & ")", prmImage)
    End Sub

End Class
