''' <summary>
''' Lists of the invoice list.
''' </summary>
Partial Public Module ListRespond

    ''' <summary>
    ''' The invoices (headers) that StrFilter selects, oldest first.
    ''' </summary>
    Public Function vwInvoiceParent(ByVal StrFilter As String) As List(Of vwInvoiceParent)
        Return Spark.Core.Helper.DataTableToList(Of vwInvoiceParent)(Fuctions.GetAllWithoutDeleted("vwInvoiceParent", StrFilter, "CreateDate"))
    End Function

End Module
