Imports System.Data.SqlClient

''' <summary>
''' Lists of entities for grids and lookups, each read through Fuctions and Spark.Core.Helper.DataTableToList.
''' </summary>
Partial Public Module ListRespond

    Public Function CurrencyList() As List(Of Currency)
        Return Spark.Core.Helper.DataTableToList(Of Currency)(Fuctions.GetAllWithoutDeleted("tblCurrency", "", "CurrCode"))
    End Function

    Public Function POSStation(ByVal StrFilter As String, ByVal ParamArray Parameters() As SqlParameter) As List(Of POSStation)
        ' Parameters travel with StrFilter, so the filter can name @ parameters; the parameterless
        ' overload passes "" and gets every station, ordered by ID.
        Return Spark.Core.Helper.DataTableToList(Of POSStation)(Fuctions.GetAllWithoutDeleted("tblPOSStation", StrFilter, "ID", Parameters))
    End Function

    Public Function InvoiceType(ByVal StrFilter As String) As List(Of InvoiceType)
        ' StrFilter is used as it stands, with no parameters, and the rows come ordered by
        ' InvoiceTypeCode.
        Return Spark.Core.Helper.DataTableToList(Of InvoiceType)(Fuctions.GetAllWithoutDeleted("tblInvoiceType", StrFilter, "InvoiceTypeCode"))
    End Function

End Module
