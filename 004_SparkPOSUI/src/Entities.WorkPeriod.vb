''' <summary>
''' A row of vwWorkPeriod: a cashier's work period with its user and POS station names.
''' </summary>
Public Class WorkPeriod
    Public Property WorkPeriod_Id As Guid
    Public Property WorkPeriodNumber As Integer
    Public Property User_Id As Guid?
    Public Property POSStation As Integer
    Public Property StartDate As Date?
    Public Property EndDate As Date?
    Public Property InvoiceCount As Integer
    Public Property UserName As String
    Public Property POSName As String
    Public Property StartEndDate As String
    Public Property Deleted As Boolean
End Class
