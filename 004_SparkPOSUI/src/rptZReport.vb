''' <summary>
''' The Z report of a work period (UCReports, UCWorkPeriod): the sales by category and item (GetItemByCategory);
''' XrSubreport1..3 take the payments, the daily totals and the work period; XrTitle takes the company.
''' </summary>
Public Class rptZReport

End Class
