''' <summary>
''' A row of tblInvoice: the header of a sales (InOut 2) or purchase (InOut 1) invoice.
''' </summary>
Public Class Invoice
    Public Property Inv_id As Guid
    Public Property Invoicetype_id As Guid
    Public Property POSStation As Integer
    Public Property inv_sysref As Integer
    Public Property inv_user_ref As String
    Public Property Account_id As Guid?
    Public Property Contact_id As Guid?
    Public Property inv_curr As Guid?
    Public Property inv_rate As Decimal
    Public Property inv_total As Decimal
    Public Property inv_disc As Decimal
    Public Property inv_discpercent As Decimal
    Public Property inv_vat As Decimal
    Public Property Round As Decimal
    Public Property inv_gtotal As Decimal
    Public Property inv_remark As String
    Public Property inv_status As Integer
    Public Property IsPosted As Boolean
    Public Property InOut As Integer
    Public Property WorkPeriod_Id As Guid?
    Public Property CreateBy As String
    Public Property CreateDate As Date
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property ComputerName As String
    Public Property Deleted As Boolean

    ''' <summary>
    ''' Makes this a new, empty invoice of the signed-in user's work period, in the first currency.
    ''' </summary>
    Public Sub SetDefaults()
        Inv_id = Guid.NewGuid : inv_sysref = 0 : inv_user_ref = "" : Account_id = Nothing : Contact_id = Nothing
        inv_curr = Helper.clsSetting.FirstBase : inv_rate = Helper.clsSetting.ExchangeRate
        inv_total = 0 : inv_disc = 0 : inv_discpercent = 0 : inv_vat = 0 : Round = 0 : inv_gtotal = 0
        inv_remark = "" : inv_status = 0 : IsPosted = False : Deleted = False
        WorkPeriod_Id = If(Helper.WorkPeriod_Id = "", CType(Nothing, Guid?), New Guid(Helper.WorkPeriod_Id))
        CreateBy = Helper.User.UserName : CreateDate = Now : EditedBy = Nothing : EditedDate = Nothing
    End Sub

    ''' <summary>
    ''' Writes the header and its lines (InOut: 1 purchase, 2 sale). Lines marked Deleted are not
    ''' kept: one saved before (a recalled hold) is removed.
    ''' </summary>
    Public Sub Save(ByVal Details As List(Of InvoiceDetail), ByVal InOut As Integer)
        Me.InOut = InOut
        EditedBy = Helper.User.UserName : EditedDate = Now : ComputerName = Helper.ComputerName
        Dim Columns As Hashtable = EntityColumns.ToHashtable(Me)
        If Contact_id.HasValue AndAlso Contact_id.Value = Guid.Empty Then Columns("Contact_id") = Nothing
        Fuctions.UpdateInsert(Columns, "tblInvoice", "Inv_id", Inv_id.ToString)
        For Each Detail As InvoiceDetail In Details
            If Detail.Deleted Then
                Fuctions.DeletePermanently(Detail.InvDetail_id.ToString, "tblInvoiceDetail", "InvDetail_id")
            Else
                Detail.Inv_id = Inv_id : Detail.ComputerName = Helper.ComputerName
                Fuctions.UpdateInsert(EntityColumns.ToHashtable(Detail), "tblInvoiceDetail", "InvDetail_id", Detail.InvDetail_id.ToString)
            End If
        Next
    End Sub

    Public Function Clone() As Invoice
        Return CType(MemberwiseClone(), Invoice)
    End Function
End Class

''' <summary>
''' A row of tblInvoiceDetail: one line of an invoice.
''' </summary>
Public Class InvoiceDetail
    Public Property InvDetail_id As Guid
    Public Property Inv_id As Guid
    Public Property InvDetail_Desc As String
    Public Property Barcode As String
    Public Property IsFree As Boolean
    Public Property InvDetailOrder As Integer
    Public Property StockDetail_id As Guid?
    Public Property Stock_id As Guid?
    Public Property uom_id As Guid?
    Public Property Cost As Decimal
    Public Property Price As Decimal
    Public Property qty As Decimal
    Public Property Disc As Decimal
    Public Property DiscPercent As Decimal
    Public Property VAT As Decimal
    Public Property lineTotal As Decimal
    Public Property Status As Integer
    Public Property Note As String
    Public Property CreateBy As String
    Public Property CreateDate As Date
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property ComputerName As String
    Public Property Deleted As Boolean
End Class

''' <summary>
''' A row of vwInvoiceParent: an invoice header with its type, status text and currency.
''' </summary>
Public Class vwInvoiceParent
    Public Property Inv_id As Guid
    Public Property Invoicetype_id As Guid
    Public Property POSStation As Integer
    Public Property inv_sysref As Integer
    Public Property SysRef As String
    Public Property inv_user_ref As String
    Public Property Account_id As Guid?
    Public Property Contact_id As Guid?
    Public Property inv_curr As Guid?
    Public Property inv_rate As Decimal
    Public Property inv_total As Decimal
    Public Property inv_disc As Decimal
    Public Property inv_discpercent As Decimal
    Public Property inv_vat As Decimal
    Public Property Round As Decimal
    Public Property inv_gtotal As Decimal
    Public Property inv_remark As String
    Public Property inv_status As Integer
    Public Property Status As String
    Public Property IsPosted As Boolean
    Public Property InOut As Integer
    Public Property WorkPeriod_Id As Guid?
    Public Property CreateBy As String
    Public Property CreateDate As Date
    Public Property EditedBy As String
    Public Property EditedDate As Date?
    Public Property ComputerName As String
    Public Property Deleted As Boolean
    Public Property InvoiceTypeCode As String
    Public Property CurrCode As String
    Public Property CurrName As String
    Public Property CurrSymbol As String
End Class

''' <summary>
''' A row of vwInvoice: an invoice header joined with one of its lines (what the invoice reports print).
''' </summary>
Public Class vwInvoice
    Public Property Inv_id As Guid
    Public Property inv_sysref As Integer
    Public Property InvNb As Integer
    Public Property inv_user_ref As String
    Public Property inv_rate As Decimal
    Public Property inv_vat As Decimal
    Public Property inv_gtotal As Decimal
    Public Property WPNumber As Integer
    Public Property CreateDate As Date
    Public Property InvDetail_Desc As String
    Public Property Cost As Decimal
    Public Property Price As Decimal
    Public Property qty As Decimal
    Public Property lineTotal As Decimal
    Public Property IsService As Boolean
    Public Property InvoiceTypeCode As String
End Class

''' <summary>
''' A row of tblBarcode: a ticket barcode printed for an invoice.
''' </summary>
Public Class Barcode
    Public Property BarcodeValue As String

    ''' <summary>
    ''' Adds Count new ticket barcodes to the invoice InvID.
    ''' </summary>
    Public Sub GenerateBracode(ByVal Count As Integer, ByVal InvID As Guid)
        For i As Integer = 1 To Count
            Dim Columns As New Hashtable From {{"InvID", InvID}, {"BarcodeValue", Now.ToString("yyMMddHHmmss") & i.ToString}, {"CreateBy", Helper.User.UserName}}
            Fuctions.UpdateInsert(Columns, "tblBarcode", "Barcode_id", Guid.NewGuid.ToString)
        Next
    End Sub
End Class

''' <summary>
''' A row of tblTables: a restaurant table of the tables screen.
''' </summary>
Public Class Tables
    Public Property Table_id As Guid
    Public Property Text As String
    Public Property FontSize As Integer
End Class

''' <summary>
''' The row of tblCashReturn: the five banknote values of each currency on the cash dialog
''' (fb first, sb second, tb third, fob fourth currency).
''' </summary>
Public Class CashReturn
    Public Property fb1 As Decimal
    Public Property fb2 As Decimal
    Public Property fb3 As Decimal
    Public Property fb4 As Decimal
    Public Property fb5 As Decimal
    Public Property sb1 As Decimal
    Public Property sb2 As Decimal
    Public Property sb3 As Decimal
    Public Property sb4 As Decimal
    Public Property sb5 As Decimal
    Public Property tb1 As Decimal
    Public Property tb2 As Decimal
    Public Property tb3 As Decimal
    Public Property tb4 As Decimal
    Public Property tb5 As Decimal
    Public Property fob1 As Decimal
    Public Property fob2 As Decimal
    Public Property fob3 As Decimal
    Public Property fob4 As Decimal
    Public Property fob5 As Decimal
End Class

''' <summary>
''' A row of tblTimeColor: the ticket colour (OLE colour) of a quarter hour (Time 15, 30, 45, 60).
''' </summary>
Public Class TimeColor
    Public Property Time As Integer
    Public Property Color As Integer
End Class

''' <summary>
''' The column names and values of an entity, as Fuctions.UpdateInsert takes them.
''' </summary>
Friend Module EntityColumns
    Public Function ToHashtable(ByVal Entity As Object) As Hashtable
        Dim Columns As New Hashtable
        For Each p In Entity.GetType.GetProperties
            Columns.Add(p.Name, p.GetValue(Entity))
        Next
        Return Columns
    End Function
End Module
