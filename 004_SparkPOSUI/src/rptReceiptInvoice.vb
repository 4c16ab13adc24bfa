''' <summary>
''' The sales receipt: the lines of one invoice (a List(Of vwInvoice)); callers set lblVAT, lblTotalFirst and lblTotalSecond.
''' </summary>
Public Class rptReceiptInvoice

End Class
