' Sets up the purchase user control. The constructor builds its designer controls, and disposal
' frees the designer's component container before the base control's own cleanup. The fields hold
' per-instance state shared by the class's other partial parts.
Imports DevExpress.Data
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Spark.Common
Imports Spark.Common.AccountControllers
Imports Spark.Common.AccountModels
Imports Spark.Common.DiscountControllers
Imports Spark.Common.DiscountModels
Imports Spark.Common.InventoryControllers
Imports Spark.Common.InvoiceModels
Imports Spark.Common.ItemModels

Partial Public Class UCPurchase
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer

    Dim stopwatch As New Stopwatch

    Dim Invoice As New Invoice
    Dim blnLoading As Boolean = True

    Dim StrCustomReport As String = ""
    Dim blnIsFocusedgrdPOS As Boolean = False

    Dim blnStopMemuItemGrid As Boolean = True
    Dim SupplierList As New List(Of Account)

    ''' <summary>
    ''' InitializeComponent creates the designer-defined child controls; without it the control
    ''' would show nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing is True, not the
        ' finalizer path), and skipped when the designer created none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup always runs last, whether or not there were components to free.
        MyBase.Dispose(disposing)
    End Sub

End Class
