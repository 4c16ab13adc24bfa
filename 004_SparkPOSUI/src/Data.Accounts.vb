Imports System.Data.SqlClient

''' <summary>
''' Balances and statements of account, computed from the journal lines (tblJVDetail of the
''' vouchers in tblJV, base-currency amounts) and the accounts' opening debit and credit.
''' </summary>
Partial Public Class Data

    Private Const SOAJournalLines As String = " FROM tblAccount INNER JOIN tblJVDetail ON tblJVDetail.Account_id = tblAccount.Account_id" &
                                           " INNER JOIN tblJV ON tblJV.Jv_id = tblJVDetail.Jv_id LEFT JOIN tblJvType ON tblJvType.JvType_id = tblJV.JvType_id" &
                                           " WHERE tblJV.Deleted = 0 AND tblJVDetail.Deleted = 0"
    Private Const SOADebitLine As String = "CASE WHEN tblJVDetail.DC = 'D' THEN ISNULL(tblJVDetail.AmountFirstBase, 0) ELSE 0 END"
    Private Const SOACreditLine As String = "CASE WHEN tblJVDetail.DC = 'C' THEN ISNULL(tblJVDetail.AmountFirstBase, 0) ELSE 0 END"

    ''' <summary>
    ''' Every account with its debit (opening debit and debit lines), credit and balance (debit - credit).
    ''' </summary>
    Public Shared Function GetAccountBalances() As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT tblAccount.Account_id, tblAccount.AccountName, tblAccount.AccountType_id," &
                                                    " ISNULL(tblAccount.OpeningDB, 0) + ISNULL(jv.Debit, 0) AS Debit, ISNULL(tblAccount.OpeningCR, 0) + ISNULL(jv.Credit, 0) AS Credit," &
                                                    " ISNULL(tblAccount.OpeningDB, 0) + ISNULL(jv.Debit, 0) - ISNULL(tblAccount.OpeningCR, 0) - ISNULL(jv.Credit, 0) AS Balance" &
                                                    " FROM tblAccount LEFT JOIN (SELECT tblJVDetail.Account_id, SUM(" & SOADebitLine & ") AS Debit, SUM(" & SOACreditLine & ") AS Credit" &
                                                    " FROM tblJVDetail INNER JOIN tblJV ON tblJV.Jv_id = tblJVDetail.Jv_id WHERE tblJV.Deleted = 0 AND tblJVDetail.Deleted = 0" &
                                                    " GROUP BY tblJVDetail.Account_id) jv ON jv.Account_id = tblAccount.Account_id" &
                                                    " WHERE tblAccount.Deleted = 0 ORDER BY tblAccount.AccountName", New SqlParameter() {})
    End Function

    ''' <summary>
    ''' One row (none when no line matches StrCriteria) with the opening debit and credit plus the
    ''' lines that match StrCriteria, and the balance of both.
    ''' </summary>
    Public Shared Function GetSOABroughtForward(ByVal StrCriteria As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT tblAccount.Account_id, ISNULL(tblAccount.OpeningDB, 0) + SUM(" & SOADebitLine & ") AS Debit," &
                                                    " ISNULL(tblAccount.OpeningCR, 0) + SUM(" & SOACreditLine & ") AS Credit," &
                                                    " ISNULL(tblAccount.OpeningDB, 0) - ISNULL(tblAccount.OpeningCR, 0) + SUM(" & SOADebitLine & ") - SUM(" & SOACreditLine & ") AS Balance" &
                                                    SOAJournalLines & " AND (" & StrCriteria & ") GROUP BY tblAccount.Account_id, tblAccount.OpeningDB, tblAccount.OpeningCR", New SqlParameter() {})
    End Function

    ''' <summary>
    ''' The journal lines that match StrCriteria, oldest first, with a Balance column to fill.
    ''' </summary>
    Public Shared Function GetSOA(ByVal StrCriteria As String) As DataTable
        Return Spark.Core.DL.Settings.LoadDatatable("SELECT tblJV.Jv_id, tblJvType.JvDescription, tblJV.ValueDate, tblJV.Description, " & SOADebitLine & " AS Debit, " &
                                                    SOACreditLine & " AS Credit, CAST(0 AS decimal(18, 4)) AS Balance" & SOAJournalLines & " AND (" & StrCriteria & ")" &
                                                    " ORDER BY tblJV.ValueDate, tblJV.SysRef", New SqlParameter() {})
    End Function

    ''' <summary>
    ''' The next account number of an account type: its highest number plus one.
    ''' </summary>
    Public Shared Function GetMaxAcnbrByAccountType(ByVal AccountType_id As String) As Integer
        Return CInt(Spark.Core.DL.Settings.LoadDatatable("SELECT ISNULL(MAX(acnbr), 0) + 1 AS MaxAcnbr FROM tblAccount WHERE AccountType_id = @id",
                                                         New SqlParameter() {New SqlParameter("@id", AccountType_id)}).Rows(0)(0))
    End Function

End Class
