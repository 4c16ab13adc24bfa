' Sets up the state behind a reports user control: helper and data objects, a set of DataTables,
' and seven report objects. Each report is paired with a ReportPrintTool built from it. The
' constructor only runs the designer's InitializeComponent. Dispose releases the designer
' components, then every print tool, then every report.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI


Partial Public Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer

    Dim MyHelper As New GeneralHelp
    Dim MyData As New Data
    Dim tblWP As New DataTable
    Dim tblWPrpt As New DataTable
    Dim tblZrpt As New DataTable
    Dim tblInvoiceListrpt As New DataTable
    Dim tblWPItemSales As New DataTable
    Dim tblAccountList As New DataTable
    Dim tblCostReport As New DataTable
    Dim tblItemStatistics As New DataTable
    Dim XtraZReport As New rptZReport
    ''' <summary>
    ''' Field initializers run in declaration order, so each report must be declared before the
    ''' print tool that wraps it; otherwise the tool would receive Nothing.
    ''' </summary>
    Dim printToolZReport As New ReportPrintTool(XtraZReport)
    Dim XtraInvoiceList As New rptInvoiceList
    Dim printToolInvoiceList As New ReportPrintTool(XtraInvoiceList)
    Dim XtraWorkPeriod As New rptWorkPeriod
    Dim printToolWorkPeriod As New ReportPrintTool(XtraWorkPeriod)
    Dim XtraItemSales As New rptItemSales
    Dim printToolItemSales As New ReportPrintTool(XtraItemSales)
    Dim XtraAccountList As New rptAccountList
    Dim printToolAccountList As New ReportPrintTool(XtraAccountList)
    Dim XtraCostReport As New rptCostReport
    Dim printToolCostReport As New ReportPrintTool(XtraCostReport)

    Dim XtraItemStatistics As New rptItemStatistics
    Dim printToolItemStatistics As New ReportPrintTool(XtraItemStatistics)

    ''' <summary>
    ''' Starts True when the control is created.
    ''' </summary>
    Dim blnLoading As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        If disposing Then
            ' The print tools are released before the reports they wrap, and only on explicit
            ' disposal, not during finalization.
            printToolZReport.Dispose()
            printToolInvoiceList.Dispose()
            printToolWorkPeriod.Dispose()
            printToolItemSales.Dispose()
            printToolAccountList.Dispose()
            printToolCostReport.Dispose()
            printToolItemStatistics.Dispose()
            XtraZReport.Dispose()
            XtraInvoiceList.Dispose()
            XtraWorkPeriod.Dispose()
            XtraItemSales.Dispose()
            XtraAccountList.Dispose()
            XtraCostReport.Dispose()
            XtraItemStatistics.Dispose()
        End If
        ' The base class is released on both paths, whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub
End Class
