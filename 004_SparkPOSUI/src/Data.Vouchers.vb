Imports System.Data.SqlClient

''' <summary>
''' Queries of the vouchers.
''' </summary>
Partial Public Class Data

    ''' <summary>
    ''' The next voucher number of a voucher type: the highest SysRef of that type (matching StrFilter when given) plus one.
    ''' </summary>
    Public Shared Function GetMaxJVSysref(ByVal JvType_id As String, ByVal StrFilter As String) As Integer
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT ISNULL(MAX(SysRef), 0) + 1 FROM tblJV WHERE JvType_id = @JvType_id" & If(StrFilter.Trim <> "", " AND " & StrFilter, ""),
                                                    {New SqlParameter("@JvType_id", New Guid(JvType_id))}).Rows(0)(0)
    End Function

End Class
