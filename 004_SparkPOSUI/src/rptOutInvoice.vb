''' <summary>
''' The purchase invoice: the lines of one invoice (a List(Of vwInvoice)); callers set lblVAT, lblTotalFirst and lblTotalSecond.
''' </summary>
Public Class rptOutInvoice

End Class
