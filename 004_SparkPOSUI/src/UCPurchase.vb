' Declares the controls and the private state of a partial DevExpress user control, with no logic
' of its own. The WithEvents controls, the binding sources, the invoice detail fields and the
' running totals all sit here, and other code of the class fills and reads them.
Imports SparkPOSUI.ExceptionUtils
Imports Spark.Core.Classes
Imports System.Data.SqlClient
Imports System.Management
Imports DevExpress.XtraLayout.Customization
Imports Spark.Core.BL
Imports DevExpress.XtraSplashScreen

Imports DevExpress.DataAccess.Native.Excel
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Layout
Imports Spark.Core.Utility


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCPurchase
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Standard designer container field, kept for components that the designer adds.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class attach handlers to these controls with Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents layoutViewField_LayoutViewColumn1_1 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1_2 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_LayoutViewColumn1_3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents LayoutViewCard2 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents GroupControlTotals As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LayoutViewCard3 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents lblHeader As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSetCot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookUpSupplier As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl


#Region "Variables"

    ''' <summary>
    ''' These have no initializers, so they hold Nothing until some code assigns them.
    ''' </summary>
    Private bsStockDetail As BindingSource
    Private bsInvoiceDetail As BindingSource
    Private bsInvoice As BindingSource
    ''' <summary>
    ''' This field has the same name as its element type, so inside this class a bare ScreenMenu
    ''' means the field, and the type must be qualified.
    ''' </summary>
    Private ScreenMenu As List(Of ScreenMenu)
    Private ScreenMenuItem As List(Of ScreenMenuItem)
    Private InvoiceDetail As InvoiceDetail
    Private InvoiceDetailList As List(Of InvoiceDetail)
    Private InvoiceTypePU As InvoiceType


    ''' <summary>
    ''' Public, so code outside the control can set the screen mode.
    ''' </summary>
    Public ScreenModeInvoice As ScreenType
    ''' <summary>
    ''' The counters and totals start at zero by default.
    ''' </summary>
    Private TotalItems As Integer
    Private TotalFirstBase As Double
    Private Round As Double
    Private SubTotalFirstBase As Double
    Private SubTotalSecondBase As Double
    Private TotalVAT As Double

#End Region

End Class
