''' <summary>
''' The Z report's totals per day (GetDailyTotals).
''' </summary>
Public Class SubrptZReport_DailyTotals

End Class
