Imports System.Data.SqlClient

''' <summary>
''' Queries of the work period screen and of the data reduction.
''' </summary>
Partial Public Class Data

    ''' <summary>
    ''' Opens a work period for the signed-in user at this station and gives its id; a user who
    ''' already has an open one gets that one.
    ''' </summary>
    Public Shared Function StartWorkPeriod() As String
        Dim OpenId As String = Spark.Core.DL.User.GetWorkPeriodByUserID(Helper.User.User_id.ToString)
        If OpenId <> "" Then Return OpenId
        Dim WorkPeriod_Id As Guid = Guid.NewGuid
        Spark.Core.DL.Settings.RunCommand("INSERT INTO tblWorkPeriods (WorkPeriod_Id, User_Id, POSStation, StartDate, CreateBy, CreateDate, ComputerName) VALUES (@id, @User, @Station, @Now, @By, @Now, @ComputerName)",
                                          New SqlParameter("@id", WorkPeriod_Id), New SqlParameter("@User", Helper.User.User_id), New SqlParameter("@Station", My.Settings.POSStationID),
                                          New SqlParameter("@Now", Now), New SqlParameter("@By", Helper.User.UserName.ToLower), New SqlParameter("@ComputerName", Helper.ComputerName))
        Return WorkPeriod_Id.ToString
    End Function

    ''' <summary>
    ''' Closes the open work period (Helper.WorkPeriod_Id) with the count of its invoices.
    ''' </summary>
    Public Shared Sub EndWorkPeriod()
        Spark.Core.DL.Settings.RunCommand("UPDATE tblWorkPeriods SET EndDate = @Now, InvoiceCount = (SELECT COUNT(*) FROM tblInvoice WHERE WorkPeriod_Id = @id AND Deleted = 0), EditedBy = @By, EditedDate = @Now, ComputerName = @ComputerName WHERE WorkPeriod_Id = @id",
                                          New SqlParameter("@id", New Guid(Helper.WorkPeriod_Id)), New SqlParameter("@Now", Now),
                                          New SqlParameter("@By", Helper.User.UserName.ToLower), New SqlParameter("@ComputerName", Helper.ComputerName))
    End Sub

    ''' <summary>
    ''' The number of invoices on hold in a work period.
    ''' </summary>
    Public Shared Function CheckIfExistHoldInvoices(ByVal WorkPeriod_Id As String) As Integer
        Return CInt(Spark.Core.DL.Settings.LoadDatatable("SELECT COUNT(*) FROM tblInvoice WHERE Deleted = 0 AND WorkPeriod_Id = @id AND inv_status = @Hold",
                                                         {New SqlParameter("@id", New Guid(WorkPeriod_Id)), New SqlParameter("@Hold", CInt(InvStatus.Hold))}).Rows(0)(0))
    End Function

    ''' <summary>
    ''' The distinct values of a column of a table, in a column of that name.
    ''' </summary>
    Public Shared Function GetDistinctFromTable(ByVal FieldName As String, ByVal TableName As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT DISTINCT " & FieldName & " FROM " & TableName & " WHERE " & FieldName & " IS NOT NULL ORDER BY " & FieldName, New SqlParameter() {})
    End Function

    ''' <summary>
    ''' The taxable (lines with VAT), non-taxable and total sales of the lines of vwReduction that StrFilter selects.
    ''' </summary>
    Public Shared Function GetTotalForReductions(ByVal StrFilter As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT ISNULL(SUM(CASE WHEN VAT <> 0 THEN lineTotal ELSE 0 END), 0) AS Taxable, ISNULL(SUM(CASE WHEN VAT <> 0 THEN 0 ELSE lineTotal END), 0) AS NonTaxable, " &
                                                    "ISNULL(SUM(lineTotal), 0) AS TotalSales FROM vwReduction" & If(StrFilter.Trim <> "", " WHERE " & StrFilter, ""), New SqlParameter() {})
    End Function

    ''' <summary>
    ''' Removes the invoices marked deleted, with their lines.
    ''' </summary>
    Public Shared Sub DeleteInvoices()
        Fuctions.ExecuteUpdateInsertQuery(New ArrayList From {"DELETE FROM tblInvoiceDetail WHERE Inv_id IN (SELECT Inv_id FROM tblInvoice WHERE Deleted = 1)",
                                                              "DELETE FROM tblInvoice WHERE Deleted = 1"})
    End Sub

    ''' <summary>
    ''' Numbers the invoices of a station again without gaps, per invoice type from its Seed + 1, in their order.
    ''' </summary>
    Public Shared Sub ReorderInvoice(ByVal POSStation As Integer)
        Dim dt As DataTable = Spark.Core.DL.Settings.LoadDatatable("SELECT tblInvoice.Inv_id, tblInvoice.Invoicetype_id, ISNULL(tblInvoiceType.Seed, 0) AS Seed FROM tblInvoice LEFT JOIN tblInvoiceType ON tblInvoiceType.Invoicetype_id = tblInvoice.Invoicetype_id " &
                                                                   "WHERE tblInvoice.POSStation = @Station ORDER BY tblInvoice.Invoicetype_id, tblInvoice.inv_sysref, tblInvoice.CreateDate", {New SqlParameter("@Station", POSStation)})
        Dim LastType As String = Nothing, SysRef As Integer
        For Each dr As DataRow In dt.Rows
            If dr("Invoicetype_id").ToString <> LastType Then LastType = dr("Invoicetype_id").ToString : SysRef = CInt(dr("Seed"))
            SysRef += 1
            Spark.Core.DL.Settings.RunCommand("UPDATE tblInvoice SET inv_sysref = @SysRef WHERE Inv_id = @id", New SqlParameter("@SysRef", SysRef), New SqlParameter("@id", dr("Inv_id")))
        Next
    End Sub

    ''' <summary>
    ''' Counts again the invoices of the work periods of a station after a reduction.
    ''' </summary>
    Public Shared Sub WorkPeriod_UpdateReduction(ByVal POSStation As Integer)
        Spark.Core.DL.Settings.RunCommand("UPDATE tblWorkPeriods SET InvoiceCount = (SELECT COUNT(*) FROM tblInvoice WHERE tblInvoice.WorkPeriod_Id = tblWorkPeriods.WorkPeriod_Id AND tblInvoice.Deleted = 0) WHERE POSStation = @Station AND EndDate IS NOT NULL",
                                          New SqlParameter("@Station", POSStation))
    End Sub

End Class
