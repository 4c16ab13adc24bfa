''' <summary>
''' Lists of the work period screen.
''' </summary>
Partial Public Module ListRespond

    Public Function WorkPeriodList(ByVal StrFilter As String) As List(Of WorkPeriod)
        Return Spark.Core.Helper.DataTableToList(Of WorkPeriod)(Fuctions.GetAllWithoutDeleted("vwWorkPeriod", StrFilter, "WorkPeriodNumber"))
    End Function

    ''' <summary>
    ''' The invoices (headers) that StrFilter selects, oldest first.
    ''' </summary>
    Public Function vwInvoiceParent(ByVal StrFilter As String) As List(Of vwInvoiceParent)
        Return Spark.Core.Helper.DataTableToList(Of vwInvoiceParent)(Fuctions.GetAllWithoutDeleted("vwInvoiceParent", StrFilter, "CreateDate"))
    End Function

End Module
