''' <summary>
''' The Z report's payments: invoices and amount per payment kind (GetPaymentInfo).
''' </summary>
Public Class SubrptZReport_Payment

End Class
