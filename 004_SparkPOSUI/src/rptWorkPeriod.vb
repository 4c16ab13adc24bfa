''' <summary>
''' The invoices of a work period (UCReports, GetInvoiceList); XrLabelDates names the work period.
''' It is the list of invoices under its own title.
''' </summary>
Public Class rptWorkPeriod
    Inherits rptInvoiceList

    Public Sub New()
        MyBase.New()
        Me.XrTitle.Text = "Work Period Report"
    End Sub

End Class
