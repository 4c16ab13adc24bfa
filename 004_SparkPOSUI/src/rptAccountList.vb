''' <summary>
''' The accounts (UCReports, GetAcountList).
''' </summary>
Public Class rptAccountList

End Class
