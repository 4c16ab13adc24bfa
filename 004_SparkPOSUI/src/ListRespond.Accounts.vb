Imports System.Data.SqlClient

''' <summary>
''' Lists of the accounts screen: accounts, account types, tax categories, contacts and addresses.
''' </summary>
Partial Public Module ListRespond

    Public Function AccountList() As List(Of Account)
        ' Sorted by AccountType_id, then acnbr, so each type's accounts come together in number
        ' order.
        Return Spark.Core.Helper.DataTableToList(Of Account)(Fuctions.GetAllWithoutDeleted("tblAccount", "", "AccountType_id, acnbr"))
    End Function

    Public Function AccountByAccountID(ByVal Account_id As String) As List(Of Account)
        ' Unlike the other lists this one reads through GetAll, not GetAllWithoutDeleted, and
        ' sends the id as the @id parameter; an unknown id gives an empty list.
        Return Spark.Core.Helper.DataTableToList(Of Account)(Fuctions.GetAll("tblAccount", "Account_id = @id", "", New SqlParameter("@id", Account_id)))
    End Function

    ''' <summary>
    ''' The account types with the name of their kind (AccName).
    ''' </summary>
    Public Function vwAccountTypes() As List(Of AccountType)
        ' Reads the view rather than tblAccountType, in the same order as AccountTypeList.
        Return Spark.Core.Helper.DataTableToList(Of AccountType)(Fuctions.GetAllWithoutDeleted("vwAccountTypes", "", "AccType, AccountTypePrefix"))
    End Function

    Public Function AccountTypeList() As List(Of AccountType)
        Return Spark.Core.Helper.DataTableToList(Of AccountType)(Fuctions.GetAllWithoutDeleted("tblAccountType", "", "AccType, AccountTypePrefix"))
    End Function

    Public Function TaxCategoryList() As List(Of TaxCategory)
        Return Spark.Core.Helper.DataTableToList(Of TaxCategory)(Fuctions.GetAllWithoutDeleted("tblTaxCategory", "", "TaxCategoryName"))
    End Function

    Public Function ContactList() As List(Of Contact)
        Return Spark.Core.Helper.DataTableToList(Of Contact)(Fuctions.GetAllWithoutDeleted("tblContacts", "", "FullName"))
    End Function

    Public Function AddressList(ByVal StrFilter As String) As List(Of Address)
        ' StrFilter goes to GetAllWithoutDeleted as it stands; UCAccounts passes "ID ='<account
        ' id>'" for an account's addresses or "Address_id Is NULL" for a new account. Oldest
        ' first.
        Return Spark.Core.Helper.DataTableToList(Of Address)(Fuctions.GetAllWithoutDeleted("tblAddress", StrFilter, "CreateDate"))
    End Function

End Module
