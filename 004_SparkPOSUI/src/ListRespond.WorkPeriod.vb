''' <summary>
''' Lists of the work period screen.
''' </summary>
Partial Public Module ListRespond

    Public Function WorkPeriodList(ByVal StrFilter As String) As List(Of WorkPeriod)
        Return Spark.Core.Helper.DataTableToList(Of WorkPeriod)(Fuctions.GetAllWithoutDeleted("vwWorkPeriod", StrFilter, "WorkPeriodNumber"))
    End Function

End Module
