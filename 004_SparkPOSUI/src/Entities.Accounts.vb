''' <summary>
''' A row of tblAccount (also the rows of vwAccountLists).
''' </summary>
Public Class Account
    ''' <summary>
    ''' The key handed to Fuctions.UpdateInsert; it is never put in the column table, so Save cannot
    ''' change it.
    ''' </summary>
    Public Property Account_id As Guid
    Public Property acnbr As Integer
    ''' <summary>
    ''' Save writes neither AccountNB nor Deleted, so values set on them stay in memory only.
    ''' </summary>
    Public Property AccountNB As String
    Public Property Title As String
    Public Property AccountName As String
    Public Property Curr_id As Guid
    Public Property AccountType_id As Guid
    Public Property Nationality As String
    Public Property VATID As String
    Public Property TaxCategory_id As Guid
    Public Property CreditLimit As Decimal
    Public Property PaymentMethod As String
    Public Property Discount As Decimal
    Public Property Phone1 As String
    Public Property Phone2 As String
    Public Property Mobile1 As String
    Public Property Mobile2 As String
    Public Property Email As String
    Public Property Fax As String
    Public Property Note As String
    Public Property OpeningDB As Decimal
    Public Property OpeningCR As Decimal
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    ''' <summary>
    ''' Only the key is set; acnbr stays 0 until the caller fills it, for example from
    ''' Data.GetMaxAcnbrByAccountType.
    ''' </summary>
    Public Shared Function NewAccount() As Account
        Return New Account With {.Account_id = Guid.NewGuid}
    End Function

    Public Sub Save(ByVal IsNew As Boolean)
        ' These columns are written on both insert and update; ComputerName takes
        ' Helper.ComputerName at each save.
        Dim MyCol As New Hashtable From {{"acnbr", acnbr}, {"Title", Title}, {"AccountName", AccountName}, {"Curr_id", Curr_id}, {"AccountType_id", AccountType_id},
                                         {"Nationality", Nationality}, {"VATID", VATID}, {"TaxCategory_id", TaxCategory_id}, {"CreditLimit", CreditLimit},
                                         {"PaymentMethod", PaymentMethod}, {"Discount", Discount}, {"Phone1", Phone1}, {"Phone2", Phone2}, {"Mobile1", Mobile1},
                                         {"Mobile2", Mobile2}, {"Email", Email}, {"Fax", Fax}, {"Note", Note}, {"OpeningDB", OpeningDB}, {"OpeningCR", OpeningCR},
                                         {"ComputerName", Helper.ComputerName}}
        ' In a single-line If, both statements after Then run when IsNew is True and both after
        ' Else run otherwise, so a new row gets CreateBy and CreateDate and an edited row gets
        ' EditedBy and EditedDate, never both pairs.
        If IsNew Then MyCol.Add("CreateBy", Helper.User.UserName) : MyCol.Add("CreateDate", Now) Else MyCol.Add("EditedBy", Helper.User.UserName) : MyCol.Add("EditedDate", Now)
        ' IsNew is not passed on, so whether the row is inserted or updated is decided inside
        ' Fuctions.UpdateInsert from the table, key column and id text.
        Fuctions.UpdateInsert(MyCol, "tblAccount", "Account_id", Account_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblAccountType; AccName (the kind of AccType) comes with the rows of vwAccountTypes.
''' </summary>
Public Class AccountType
    Public Property AccountType_id As Guid
    Public Property AccountTypeName As String
    Public Property AccountTypePrefix As String
    Public Property AccType As Integer
    ''' <summary>
    ''' AccName is neither set by NewAccountType nor written by Save; it is filled only from
    ''' vwAccountTypes rows.
    ''' </summary>
    Public Property AccName As String
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    Public Shared Function NewAccountType() As AccountType
        Return New AccountType With {.AccountType_id = Guid.NewGuid, .AccType = 1}
    End Function

    Public Sub Save(ByVal IsNew As Boolean)
        Dim MyCol As New Hashtable From {{"AccountTypeName", AccountTypeName}, {"AccountTypePrefix", AccountTypePrefix}, {"AccType", AccType}, {"ComputerName", Helper.ComputerName}}
        If IsNew Then MyCol.Add("CreateBy", Helper.User.UserName) : MyCol.Add("CreateDate", Now) Else MyCol.Add("EditedBy", Helper.User.UserName) : MyCol.Add("EditedDate", Now)
        Fuctions.UpdateInsert(MyCol, "tblAccountType", "AccountType_id", AccountType_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblTaxCategory.
''' </summary>
Public Class TaxCategory
    Public Property TaxCategory_id As Guid
    Public Property TaxCategoryName As String
    Public Property Rate As Decimal
    Public Property CreateBy As String
    Public Property CreateDate As Date?
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property Deleted As Boolean

    Public Shared Function NewTaxCategory() As TaxCategory
        Return New TaxCategory With {.TaxCategory_id = Guid.NewGuid}
    End Function

    ''' <summary>
    ''' Rate is written as the Decimal held, and the audit columns follow IsNew as in Account.Save.
    ''' </summary>
    Public Sub Save(ByVal IsNew As Boolean)
        Dim MyCol As New Hashtable From {{"TaxCategoryName", TaxCategoryName}, {"Rate", Rate}, {"ComputerName", Helper.ComputerName}}
        If IsNew Then MyCol.Add("CreateBy", Helper.User.UserName) : MyCol.Add("CreateDate", Now) Else MyCol.Add("EditedBy", Helper.User.UserName) : MyCol.Add("EditedDate", Now)
        Fuctions.UpdateInsert(MyCol, "tblTaxCategory", "TaxCategory_id", TaxCategory_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblContacts. FullName is made from the names when the contact is saved.
''' </summary>
Public Class Contact
    ''' <summary>
    ''' Contact has no Deleted or audit properties; Save adds CreateBy and CreateDate or EditedBy
    ''' and EditedDate to the columns it writes.
    ''' </summary>
    Public Property Contact_id As Guid
    Public Property Title As String
    Public Property FirstName As String
    Public Property MiddleName As String
    Public Property LastName As String
    Public Property FullName As String
    Public Property Phone1 As String
    Public Property Phone2 As String
    Public Property Mobile1 As String
    Public Property Mobile2 As String
    Public Property Email As String
    Public Property Fax As String
    Public Property Note As String
    Public Property DocumentNumber As String

    Public Shared Function NewContact() As Contact
        Return New Contact With {.Contact_id = Guid.NewGuid}
    End Function

    Public Sub Save(ByVal IsNew As Boolean)
        ' FullName drops blank or missing parts and trims the rest before joining them with single
        ' spaces, so FirstName " X ", MiddleName Nothing and LastName "Y" give "X Y"; it is
        ' rebuilt on every save, so a value set on it directly is replaced.
        FullName = String.Join(" ", {FirstName, MiddleName, LastName}.Where(Function(s) Not String.IsNullOrWhiteSpace(s)).Select(Function(s) s.Trim))
        Dim MyCol As New Hashtable From {{"Title", Title}, {"FirstName", FirstName}, {"MiddleName", MiddleName}, {"LastName", LastName}, {"FullName", FullName},
                                         {"Phone1", Phone1}, {"Phone2", Phone2}, {"Mobile1", Mobile1}, {"Mobile2", Mobile2}, {"Email", Email}, {"Fax", Fax},
                                         {"Note", Note}, {"DocumentNumber", DocumentNumber}, {"ComputerName", Helper.ComputerName}}
        If IsNew Then MyCol.Add("CreateBy", Helper.User.UserName) : MyCol.Add("CreateDate", Now) Else MyCol.Add("EditedBy", Helper.User.UserName) : MyCol.Add("EditedDate", Now)
        Fuctions.UpdateInsert(MyCol, "tblContacts", "Contact_id", Contact_id.ToString)
    End Sub
End Class

''' <summary>
''' A row of tblAddress: an address of the account or contact whose id is in ID.
''' </summary>
Public Class Address
    Public Property Address_id As Guid
    ''' <summary>
    ''' ID holds the id of the owning account or contact; NewAddress parses OwnerId with New Guid,
    ''' which throws a FormatException for text that is not a Guid.
    ''' </summary>
    Public Property ID As Guid
    Public Property Street As String
    Public Property City As String
    Public Property Apartment As String
    ''' <summary>
    ''' An unset Floor is saved as 0.
    ''' </summary>
    Public Property Floor As Integer
    Public Property Remarks As String

    Public Shared Function NewAddress(ByVal OwnerId As String) As Address
        Return New Address With {.Address_id = Guid.NewGuid, .ID = New Guid(OwnerId)}
    End Function

    ''' <summary>
    ''' Writes every address of the list, new or changed.
    ''' </summary>
    Public Shared Sub SaveList(ByVal Addresses As List(Of Address))
        ' Each address is written by its own call, with no IsNew and no audit columns other than
        ' ComputerName; an empty list writes nothing.
        For Each a As Address In Addresses
            Fuctions.UpdateInsert(New Hashtable From {{"ID", a.ID}, {"Street", a.Street}, {"City", a.City}, {"Apartment", a.Apartment}, {"Floor", a.Floor},
                                                      {"Remarks", a.Remarks}, {"ComputerName", Helper.ComputerName}}, "tblAddress", "Address_id", a.Address_id.ToString)
        Next
    End Sub
End Class
