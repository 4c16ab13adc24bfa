Imports System.IO
Imports ExcelDataReader

''' <summary>
''' Reads a sheet of an Excel file (xls or xlsx) into a DataTable whose columns are named by its first row.
''' </summary>
Public Class DALAccess

    Private StrFile As String

    Public Sub New(ByVal StrFileName As String, ByVal ConnTimeOut As Integer)
        StrFile = StrFileName
    End Sub

    ''' <summary>
    ''' Takes the sheet named in "select * from [Sheet1$]".
    ''' </summary>
    Public Function LoadExcelDatatable(ByVal i_SQLStatement As String) As DataTable
        Dim StrSheet As String = System.Text.RegularExpressions.Regex.Match(i_SQLStatement, "\[(.+?)\$\]").Groups(1).Value
        Using stream As FileStream = File.Open(StrFile, FileMode.Open, FileAccess.Read)
            Using reader As IExcelDataReader = ExcelReaderFactory.CreateReader(stream)
                Do Until reader.Name = StrSheet
                    If Not reader.NextResult() Then Throw New ArgumentException("No sheet " & StrSheet & " in " & StrFile)
                Loop
                Dim DT As New DataTable(StrSheet)
                If reader.Read() Then
                    For i As Integer = 0 To reader.FieldCount - 1
                        DT.Columns.Add(Convert.ToString(reader.GetValue(i)))
                    Next
                End If
                Do While reader.Read()
                    Dim DR As DataRow = DT.NewRow()
                    For i As Integer = 0 To DT.Columns.Count - 1
                        DR(i) = If(reader.GetValue(i), DBNull.Value)
                    Next
                    DT.Rows.Add(DR)
                Loop
                Return DT
            End Using
        End Using
    End Function

End Class
