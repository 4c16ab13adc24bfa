''' <summary>
''' The items with their cost (UCReports, GetCostListReport).
''' </summary>
Public Class rptCostReport

End Class
