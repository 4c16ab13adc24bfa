''' <summary>
''' The invoices of a work period (UCReports, GetInvoiceList); XrLabelDates names the work period.
''' </summary>
Public Class rptWorkPeriod

End Class
