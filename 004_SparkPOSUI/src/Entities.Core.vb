''' <summary>
''' A row of tblUsers with the preferences of tblUserPreferences (Helper.User).
''' </summary>
Public Class Users
    Public Property User_id As Guid
    Public Property UserName As String
    Public Property Password As String
    Public Property PINCode As String
    Public Property Usergroup_id As Guid?
    Public Property IsSysAdmin As Boolean
    Public Property Language As String
    ''' <summary>
    ''' SignIn replaces this with the preferences row when one exists; without such a row the user
    ''' keeps 1 as the quantity a POS line starts with.
    ''' </summary>
    Public Property DefaultPOSQty As Decimal = 1
    ''' <summary>
    ''' SignIn copies this and the next three digit counts from the preferences row; without one,
    ''' each stays at 2.
    ''' </summary>
    Public Property DecDigitCurr1 As Integer = 2
    Public Property TotalDecDigitCurr1 As Integer = 2
    Public Property TotalDecDigitCurr2 As Integer = 2
    Public Property QtyDecDigit As Integer = 2
End Class

''' <summary>
''' A row of tblPermissions: what the users of a group may do (Helper.Permission).
''' </summary>
Public Class Permissions
    ''' <summary>
    ''' SignIn falls back to a new, empty Permissions when the user's group has no row, so each flag
    ''' is then False, DefaultPOSPrice is Nothing and NumberOfCopy is 0.
    ''' </summary>
    Public Property Permission_id As Guid
    ''' <summary>
    ''' Nullable, and SignIn matches it against the group id of the signed-in user.
    ''' </summary>
    Public Property Usergroup_id As Guid?
    Public Property Hold As Boolean
    Public Property DeleteItem As Boolean
    Public Property Note As Boolean
    Public Property OpenDrawer As Boolean
    Public Property PrintLastInvoice As Boolean
    Public Property CheckPrice As Boolean
    Public Property Cash As Boolean
    Public Property Visa As Boolean
    Public Property Plus As Boolean
    Public Property Minus As Boolean
    Public Property EnableBarcode As Boolean
    Public Property CashAndReturn As Boolean
    Public Property CanAddLineTotalZero As Boolean
    Public Property AllowSound As Boolean
    Public Property NotFoundItemNotification As Boolean
    Public Property ShowTotalsInSecondBase As Boolean
    Public Property ShowUOMinPOS As Boolean
    Public Property PrintInvoiceAfterSave As Boolean
    Public Property RemoveTotalsZrpt As Boolean
    ''' <summary>
    ''' Kept as text, not as a number, unlike the price columns of StockDetail.
    ''' </summary>
    Public Property DefaultPOSPrice As String
    Public Property NumberOfCopy As Integer
End Class

''' <summary>
''' The row of tblSetting (Helper.clsSetting).
''' </summary>
Public Class Setting
    Public Property Setting_id As Guid
    Public Property CompanyName As String
    Public Property Address As String
    Public Property Phone As String
    Public Property Mobile As String
    Public Property VATRegNum As String
    ''' <summary>
    ''' Invoice.SetDefaults copies this into inv_curr, so each new invoice starts in this currency.
    ''' </summary>
    Public Property FirstBase As Guid
    Public Property FirstBaseSymbol As String
    Public Property SecondBaseSymbol As String
    Public Property ThirdBaseSymbol As String
    Public Property FourthBaseSymbol As String
    ''' <summary>
    ''' Invoice.SetDefaults copies this into inv_rate for each new invoice.
    ''' </summary>
    Public Property ExchangeRate As Decimal
    Public Property ExchangeRateThird As Decimal
    Public Property ExchangeRateFourth As Decimal
    Public Property UsePOSMultiCurrency As Boolean
    Public Property Price1Name As String
    Public Property Price2Name As String
    Public Property Price3Name As String
    Public Property VAT As Decimal
    Public Property VATType As Integer
    Public Property RoundingType As Integer
    ''' <summary>
    ''' Named as the tblSetting column is; the name is kept as it stands.
    ''' </summary>
    Public Property RoundindValue As Decimal
    Public Property UsePOSBalance As Boolean
    Public Property BalanceBarcodeLength As Integer
    Public Property BalanceBarcodePrefix As String
    Public Property BalanceBarcodeItemLength As Integer
    Public Property BalanceBarcodePriceQty As String
    Public Property BalanceBarcodePriceQtyLength As Integer
End Class

''' <summary>
''' A row of tblCurrency.
''' </summary>
Public Class Currency
    Public Property Curr_id As Guid
    Public Property CurrCode As String
    Public Property CurrName As String
    Public Property CurrSymbol As String
    ''' <summary>
    ''' Raw image bytes as stored in tblCurrency.
    ''' </summary>
    Public Property CurrFlag As Byte()
End Class

''' <summary>
''' A row of tblPOSStation (Helper.clsPOSStation).
''' </summary>
Public Class POSStation
    ''' <summary>
    ''' SignIn picks the station whose ID equals My.Settings.POSStationID.
    ''' </summary>
    Public Property ID As Integer
    Public Property POSName As String
End Class

''' <summary>
''' A row of tblInvoiceType: the kind of invoice a station makes and the accounts it posts to.
''' </summary>
Public Class InvoiceType
    Public Property Invoicetype_id As Guid
    Public Property InvoiceTypeCode As String
    Public Property TransactionType As Integer
    ''' <summary>
    ''' An integer, compared with the ID of a POSStation.
    ''' </summary>
    Public Property POSStation As Integer
    Public Property Seed As Integer
    ''' <summary>
    ''' The account ids are nullable.
    ''' </summary>
    Public Property CashAccount As Guid?
    Public Property VisaAccount As Guid?
    Public Property TaxAccount As Guid?
    Public Property TargetAccountCredit As Guid?
    Public Property SourceAccountDebit As Guid?
End Class
