''' <summary>
''' The kind of invoice that tblInvoiceType.TransactionType holds (1 sales, 2 purchases).
''' </summary>
Public Enum TransactionType
    Purchases = 2
End Enum
