' Holds the invoice list control's shared state (a helper, report instances, cached invoice lists,
' flags and custom report strings), all created once with the control, and releases its designer
' components on disposal.
Imports Spark_Core.BL
Imports SparkPOSUI.SearchLookUp
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI

Partial Public Class UCInvoiceList
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer

    Dim MyHelper As New GeneralHelp
    Dim ReceiptRpt As New rptReceiptInvoice
    Dim OutRpt As New rptOutInvoice

    Dim vwInvoiceList As New List(Of vwInvoice)
    Dim vwInvoiceParentList As New List(Of vwInvoiceParent)
    Dim IsFilter As Boolean = False
    Dim blnLoading As Boolean = True
    Dim StrCustomReportReceipt As String = ""
    Dim StrCustomReportOut As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not from the finalizer, and only if
        ' any were created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base control is disposed in both cases.
        MyBase.Dispose(disposing)
    End Sub
End Class
