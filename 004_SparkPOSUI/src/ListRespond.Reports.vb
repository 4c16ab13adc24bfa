''' <summary>
''' Lists that only the reports use: the transaction types, the users and every POS station.
''' </summary>
Partial Public Module ListRespond

    ''' <summary>
    ''' The kinds of invoice that tblInvoiceType.TransactionType holds.
    ''' </summary>
    Public Function TransactionType() As List(Of TransactionTypes)
        Return New List(Of TransactionTypes) From {New TransactionTypes With {.ID = 1, .TransactionType = "Sales"},
                                                   New TransactionTypes With {.ID = 2, .TransactionType = "Purchases"}}
    End Function

    Public Function UserList() As List(Of Users)
        Return Spark.Core.Helper.DataTableToList(Of Users)(Fuctions.GetAllWithoutDeleted("tblUsers", "", "UserName"))
    End Function

    Public Function POSStation() As List(Of POSStation)
        Return POSStation("")
    End Function

End Module

''' <summary>
''' A transaction type: ID is tblInvoiceType.TransactionType (1 sales, 2 purchases).
''' </summary>
Public Class TransactionTypes
    Public Property ID As Integer
    Public Property TransactionType As String
End Class
