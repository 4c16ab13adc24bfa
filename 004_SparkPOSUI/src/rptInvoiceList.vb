''' <summary>
''' The invoices of a date range and transaction type (UCReports, GetInvoiceList); XrLabelDates names the dates.
''' </summary>
Public Class rptInvoiceList

End Class
