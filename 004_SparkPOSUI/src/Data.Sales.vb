Imports System.Data.SqlClient

''' <summary>
''' Invoice numbers and the till's look-ups.
''' </summary>
Partial Public Class Data

    ''' <summary>
    ''' The next number of an invoice type at a station: the highest inv_sysref (or Seed when there
    ''' is none) plus one. StrFilter narrows the invoices counted.
    ''' </summary>
    Public Shared Function GetMaxInvoiceSysref(ByVal Invoicetype_id As String, ByVal POSStation As Integer, ByVal Seed As Integer, ByVal StrFilter As String) As Integer
        Return GetLastInvoice(Invoicetype_id, POSStation, Seed, StrFilter) + 1
    End Function

    ''' <summary>
    ''' The highest inv_sysref of an invoice type at a station among the invoices StrFilter
    ''' selects, or Seed when there is none.
    ''' </summary>
    Public Shared Function GetLastInvoice(ByVal Invoicetype_id As String, ByVal POSStation As Integer, ByVal Seed As Integer, ByVal StrFilter As String) As Integer
        Dim dt As DataTable = Spark.Core.DL.Settings.LoadDatatable("SELECT ISNULL(MAX(inv_sysref), @Seed) AS LastSysref FROM tblInvoice WHERE Deleted = 0 AND Invoicetype_id = @Type AND POSStation = @Station" &
                                                                  If(StrFilter.Trim <> "", " AND (" & StrFilter & ")", ""),
                                                                  {New SqlParameter("@Seed", Seed), New SqlParameter("@Type", Invoicetype_id), New SqlParameter("@Station", POSStation)})
        Return CInt(dt.Rows(0)("LastSysref"))
    End Function

    ''' <summary>
    ''' True when the item code read from a scale barcode belongs to a scale (IsBalance) item.
    ''' </summary>
    Public Shared Function CheckIfBarcodeBalance(ByVal Barcode As String) As Boolean
        Return Fuctions.GetAllWithoutDeleted("tblStockDetail", "Barcode = @Barcode AND IsBalance = 1", "", New SqlParameter("@Barcode", Barcode)).Rows.Count > 0
    End Function

End Class

Partial Public Module Helper

    ''' <summary>
    ''' The image stored in ImageField of the first row of Table that StrFilter selects, or Nothing.
    ''' </summary>
    Public Function ReadSqlImage(ByVal Table As String, ByVal ImageField As String, ByVal StrFilter As String) As Image
        Dim dt As DataTable = Spark.Core.DL.Settings.LoadDatatable("SELECT " & ImageField & " FROM " & Table & " WHERE " & StrFilter, New SqlParameter() {})
        If dt.Rows.Count = 0 OrElse IsDBNull(dt.Rows(0)(0)) Then Return Nothing
        Return Image.FromStream(New IO.MemoryStream(CType(dt.Rows(0)(0), Byte())))
    End Function

End Module
