''' <summary>
''' Quantities and amounts per item and transaction type (UCReports, GetItemStatistics).
''' </summary>
Public Class rptItemStatistics

End Class
