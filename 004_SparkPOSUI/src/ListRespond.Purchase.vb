''' <summary>
''' Lists of the purchase screen.
''' </summary>
Partial Public Module ListRespond

    ''' <summary>
    ''' The supplier accounts (of an account type of kind 8, Supplier Accounts), by name.
    ''' </summary>
    Public Function SupplierList() As List(Of Account)
        Return Spark.Core.Helper.DataTableToList(Of Account)(Fuctions.GetAllWithoutDeleted("vwAccountLists", "AccType = 8", "AccountName"))
    End Function

End Module
