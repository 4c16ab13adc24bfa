''' <summary>
''' The Z report's footer: the work period (a vwWorkPeriod row).
''' </summary>
Public Class SubrptZReport_Footer

End Class
