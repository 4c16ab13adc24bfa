Imports System.Data.SqlClient

''' <summary>
''' Lists of the vouchers screen: vouchers, their types, accounts and third parties.
''' </summary>
Partial Public Module ListRespond

    Public Function JVList(ByVal StrFilter As String) As List(Of vwJV)
        Return Spark.Core.Helper.DataTableToList(Of vwJV)(Fuctions.GetAllWithoutDeleted("vwJV", StrFilter, "ValueDate, SysRef"))
    End Function

    ''' <summary>
    ''' The voucher type named JvName (JV, PV, RV, PU, ED), or Nothing.
    ''' </summary>
    Public Function JvType(ByVal JvName As String) As JvType
        Return Spark.Core.Helper.DataTableToList(Of JvType)(Fuctions.GetAllWithoutDeleted("tblJvType", "JvName = @JvName", "", New SqlParameter("@JvName", JvName))).FirstOrDefault()
    End Function

    Public Function JvTypeList() As List(Of JvType)
        Return Spark.Core.Helper.DataTableToList(Of JvType)(Fuctions.GetAllWithoutDeleted("tblJvType", "", "JvName"))
    End Function

    Public Function vwAccountLists() As List(Of Account)
        Return Spark.Core.Helper.DataTableToList(Of Account)(Fuctions.GetAllWithoutDeleted("vwAccountLists", "", "AccountName"))
    End Function

    ''' <summary>
    ''' The accounts of third parties: receivable, payable, customer and supplier accounts (AccType 1, 2, 7, 8).
    ''' </summary>
    Public Function ThirdPartyList() As List(Of Account)
        Return Spark.Core.Helper.DataTableToList(Of Account)(Fuctions.GetAllWithoutDeleted("vwAccountLists", "AccType IN (1, 2, 7, 8)", "AccountName"))
    End Function

End Module
