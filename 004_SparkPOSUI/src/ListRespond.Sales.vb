Imports System.Data.SqlClient

''' <summary>
''' Lists of the till: invoices and their lines, held invoices, tables, the cash dialog's banknotes.
''' </summary>
Partial Public Module ListRespond

    ''' <summary>
    ''' The invoice Inv_id; a new, empty Invoice when Inv_id is "" or not found.
    ''' </summary>
    Public Function Invoice(ByVal Inv_id As String) As Invoice
        If Inv_id = "" Then Return New Invoice
        Return If(Spark.Core.Helper.DataTableToList(Of Invoice)(Fuctions.GetAllWithoutDeleted("tblInvoice", "Inv_id = @id", "", New SqlParameter("@id", Inv_id))).FirstOrDefault(), New Invoice)
    End Function

    Public Function InvoiceDetailList(ByVal Inv_id As String) As List(Of InvoiceDetail)
        Return Spark.Core.Helper.DataTableToList(Of InvoiceDetail)(Fuctions.GetAllWithoutDeleted("tblInvoiceDetail", "Inv_id = @id", "InvDetailOrder", New SqlParameter("@id", Inv_id)))
    End Function

    ''' <summary>
    ''' The held invoices (status Hold) of this station.
    ''' </summary>
    Public Function InvoiceHoldList() As List(Of Invoice)
        Return Spark.Core.Helper.DataTableToList(Of Invoice)(Fuctions.GetAllWithoutDeleted("tblInvoice", "inv_status = @Hold AND POSStation = @Station", "inv_sysref",
                                                                                           New SqlParameter("@Hold", CInt(InvStatus.Hold)), New SqlParameter("@Station", clsPOSStation.ID)))
    End Function

    ''' <summary>
    ''' The lines of the invoice Inv_id with their header, as the invoice reports print them.
    ''' </summary>
    Public Function vwInvoice(ByVal Inv_id As String) As List(Of vwInvoice)
        Return Spark.Core.Helper.DataTableToList(Of vwInvoice)(Fuctions.GetAll("vwInvoice", "Inv_id = @id", "InvDetailOrder", New SqlParameter("@id", Inv_id)))
    End Function

    ''' <summary>
    ''' The lines of this station's sales invoice number inv_sysref; Nothing when there is none.
    ''' </summary>
    Public Function vwInvoiceBySysref(ByVal inv_sysref As Integer) As List(Of vwInvoice)
        Dim List As List(Of vwInvoice) = Spark.Core.Helper.DataTableToList(Of vwInvoice)(Fuctions.GetAll("vwInvoice", "inv_sysref = @Sysref AND POSStation = @Station AND TransactionType = 1", "InvDetailOrder",
                                                                                                          New SqlParameter("@Sysref", inv_sysref), New SqlParameter("@Station", clsPOSStation.ID)))
        Return If(List.Count > 0, List, Nothing)
    End Function

    ''' <summary>
    ''' The menus of every screen but HiddenMenuScreen's own (MenuScreen 1 sales, 2 purchase, 3
    ''' both): the till passes 2 and gets the sales menus and those of both.
    ''' </summary>
    Public Function ScreenMenuList(ByVal HiddenMenuScreen As Integer) As List(Of ScreenMenu)
        Return Spark.Core.Helper.DataTableToList(Of ScreenMenu)(Fuctions.GetAllWithoutDeleted("tblScreenMenuCategories", "MenuScreen <> @Hidden", "SortOrder, Name", New SqlParameter("@Hidden", HiddenMenuScreen)))
    End Function

    ''' <summary>
    ''' The product unit (on a menu or not) that StrFilter selects, as a menu item; an empty one
    ''' (Barcode Nothing) when there is none.
    ''' </summary>
    Public Function ScreenMenuItemFilter(ByVal StrFilter As String, ByVal ParamArray Parameters() As SqlParameter) As ScreenMenuItem
        Return If(Spark.Core.Helper.DataTableToList(Of ScreenMenuItem)(Fuctions.GetAllWithoutDeleted("vwStock", StrFilter, "", Parameters)).FirstOrDefault(), New ScreenMenuItem)
    End Function

    Public Function TablesList() As List(Of Tables)
        Return Spark.Core.Helper.DataTableToList(Of Tables)(Fuctions.GetAllWithoutDeleted("tblTables", "", "Text"))
    End Function

    Public Function CashReturn() As CashReturn
        Return Spark.Core.Helper.DataTableToList(Of CashReturn)(Fuctions.GetAllWithoutDeleted("tblCashReturn", "", "")).FirstOrDefault()
    End Function

    Public Function BarcodeList(ByVal StrFilter As String) As List(Of Barcode)
        Return Spark.Core.Helper.DataTableToList(Of Barcode)(Fuctions.GetAllWithoutDeleted("tblBarcode", StrFilter, "BarcodeValue"))
    End Function

    Public Function TimeColorList() As List(Of TimeColor)
        Return Spark.Core.Helper.DataTableToList(Of TimeColor)(Fuctions.GetAllWithoutDeleted("tblTimeColor", "", "Time"))
    End Function

End Module
