Imports System.Data.SqlClient

''' <summary>
''' The queries the reports are filled from. StrFilter is a condition the screen builds; the work
''' period travels as a parameter. Sales are invoices of TransactionType 1 that are not on hold.
''' </summary>
Partial Public Class Data

    Private Shared Function Where(ByVal ParamArray Conditions() As String) As String
        Dim Used = Conditions.Where(Function(c) c.Trim <> "").Select(Function(c) "(" & c & ")")
        Return If(Used.Any, " WHERE " & String.Join(" AND ", Used), "")
    End Function

    Private Shared Function ByWorkPeriod(ByVal Column As String, ByVal WorkPeriod_Id As String) As String
        Return If(WorkPeriod_Id <> "", Column & " = @WorkPeriod_Id", "")
    End Function

    ''' <summary>
    ''' The invoices (vwInvoiceParent) that StrFilter keeps, oldest first.
    ''' </summary>
    Public Shared Function GetInvoiceList(ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT * FROM vwInvoiceParent" & Where(StrFilter) & " ORDER BY CreateDate", New SqlParameter() {})
    End Function

    ''' <summary>
    ''' The accounts (vwAccountLists) that StrFilter keeps, by number.
    ''' </summary>
    Public Shared Function GetAcountList(ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT * FROM vwAccountLists" & Where(StrFilter) & " ORDER BY AccountNB", New SqlParameter() {})
    End Function

    ''' <summary>
    ''' The sales of a work period per payment kind (Cash, Visa): invoices and amount.
    ''' </summary>
    Public Shared Function GetPaymentInfo(ByVal WorkPeriod_Id As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT Status, COUNT(*) AS InvoiceCount, SUM(inv_gtotal) AS Amount FROM vwInvoiceParent" &
                                                    Where("WorkPeriod_Id = @WorkPeriod_Id", "TransactionType = 1 AND inv_status <> 3") & " GROUP BY Status ORDER BY Status",
                                                    New SqlParameter() {New SqlParameter("@WorkPeriod_Id", WorkPeriod_Id)})
    End Function

    ''' <summary>
    ''' The sales of a work period per day (yyyymmdd): invoices and amount.
    ''' </summary>
    Public Shared Function GetDailyTotals(ByVal WorkPeriod_Id As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT CONVERT(VARCHAR(8), CreateDate, 112) AS Day, COUNT(*) AS InvoiceCount, SUM(inv_gtotal) AS Total FROM vwInvoiceParent" &
                                                    Where("WorkPeriod_Id = @WorkPeriod_Id", "TransactionType = 1 AND inv_status <> 3") & " GROUP BY CONVERT(VARCHAR(8), CreateDate, 112) ORDER BY Day",
                                                    New SqlParameter() {New SqlParameter("@WorkPeriod_Id", WorkPeriod_Id)})
    End Function

    Private Const Sold As String = "TransactionType = 1 AND inv_status <> 3 AND ISNULL(Status, 0) <> 4"

    ''' <summary>
    ''' The sales of a work period (or, for "", those StrFilter keeps) per item: quantity and
    ''' amount. StrFilter names the invoice line vwInvoice.
    ''' </summary>
    Public Shared Function GetItemSalesQtyAmount(ByVal WorkPeriod_Id As String, ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT StockDetail_id, NameUOM, SUM(qty) AS Qty, SUM(lineTotal) AS Amount FROM vwInvoiceItems AS vwInvoice" &
                                                    Where(ByWorkPeriod("WorkPeriod_Id", WorkPeriod_Id), StrFilter, Sold) & " GROUP BY StockDetail_id, NameUOM ORDER BY NameUOM",
                                                    New SqlParameter() {New SqlParameter("@WorkPeriod_Id", WorkPeriod_Id)})
    End Function

    ''' <summary>
    ''' The same sales per product, all its units together.
    ''' </summary>
    Public Shared Function GetItemSales_Product(ByVal WorkPeriod_Id As String, ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT Stock_id, StockName, SUM(qty) AS Qty, SUM(lineTotal) AS Amount FROM vwInvoiceItems AS vwInvoice" &
                                                    Where(ByWorkPeriod("WorkPeriod_Id", WorkPeriod_Id), StrFilter, Sold) & " GROUP BY Stock_id, StockName ORDER BY StockName",
                                                    New SqlParameter() {New SqlParameter("@WorkPeriod_Id", WorkPeriod_Id)})
    End Function

    ''' <summary>
    ''' The void lines (Status 4) of the same sales per item: quantity and the amount at their price.
    ''' </summary>
    Public Shared Function GetItemSales_Void(ByVal WorkPeriod_Id As String, ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT StockDetail_id, NameUOM, SUM(qty) AS Qty, SUM(qty * Price) AS Amount FROM vwInvoiceItems AS vwInvoice" &
                                                    Where(ByWorkPeriod("WorkPeriod_Id", WorkPeriod_Id), StrFilter, "TransactionType = 1 AND inv_status <> 3 AND Status = 4") &
                                                    " GROUP BY StockDetail_id, NameUOM ORDER BY NameUOM", New SqlParameter() {New SqlParameter("@WorkPeriod_Id", WorkPeriod_Id)})
    End Function

    ''' <summary>
    ''' The sales of a work period per category and item (the Z report).
    ''' </summary>
    Public Shared Function GetItemByCategory(ByVal WorkPeriod_Id As String, ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT Cat_name, NameUOM, SUM(qty) AS Qty, SUM(lineTotal) AS Amount FROM vwInvoiceItems" &
                                                    Where("WorkPeriod_Id = @WorkPeriod_Id", StrFilter, Sold) & " GROUP BY Cat_name, NameUOM ORDER BY Cat_name, NameUOM",
                                                    New SqlParameter() {New SqlParameter("@WorkPeriod_Id", WorkPeriod_Id)})
    End Function

    ''' <summary>
    ''' Quantity and amount per transaction type, category and item of the invoice lines StrFilter
    ''' keeps.
    ''' </summary>
    Public Shared Function GetItemStatistics(ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT TransactionTypeName, Cat_name, NameUOM, SUM(qty) AS Qty, SUM(lineTotal) AS Amount FROM vwInvoiceItems" &
                                                    Where(StrFilter, "inv_status <> 3 AND ISNULL(Status, 0) <> 4") &
                                                    " GROUP BY TransactionTypeName, Cat_name, NameUOM ORDER BY TransactionTypeName, Cat_name, NameUOM", New SqlParameter() {})
    End Function

    ''' <summary>
    ''' The items (each unit of a product) with their cost and price that StrFilter keeps.
    ''' </summary>
    Public Shared Function GetCostListReport(ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT * FROM vwCostList" & Where(StrFilter) & " ORDER BY Cat_name, NameUOM", New SqlParameter() {})
    End Function

End Class
