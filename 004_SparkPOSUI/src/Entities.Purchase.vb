''' <summary>
''' The kind of invoice that tblInvoiceType.TransactionType holds (1 sales, 2 purchases).
''' </summary>
Public Enum TransactionType
    Purchases = 2
End Enum

''' <summary>
''' A menu kind of tblScreenMenuCategories.MenuScreen (1 sales, 2 purchase, 3 both) that
''' ListRespond.ScreenMenuList leaves out: the purchase screen leaves out POS, the sales till's own.
''' </summary>
Public Enum MenuScreenType
    POS = 1
End Enum
