''' <summary>
''' Queries of the purchase list.
''' </summary>
Partial Public Class Data

    ''' <summary>
    ''' The product units with their cost (vwStock) that StrFilter keeps, by name.
    ''' </summary>
    Public Shared Function GetDispayCostList(ByVal StrFilter As String) As DataTable
        Return Fuctions.GetAllWithoutDeleted("vwStock", StrFilter, "NameUOM")
    End Function

End Class
