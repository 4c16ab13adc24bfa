' Declares the shared state of a partial DevExpress user control: binding sources, lists of menu,
' barcode, invoice detail and held Invoice objects, and Double totals that the class's other parts
' read and change.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraGrid.Views.Base
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Tile
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These four BindingSource fields start as Nothing, and no code here creates them.
    ''' </summary>
    Private bsStockDetail As BindingSource
    Private bsInvoiceDetail As BindingSource
    Private bsInvoice As BindingSource
    Private bsInvoiceHold As BindingSource
    Private ScreenMenu As List(Of ScreenMenu)
    Private ScreenMenuItem As List(Of ScreenMenuItem)
    Private InvoiceDetail As InvoiceDetail
    Private InvoiceDetailList As List(Of InvoiceDetail)
    Private InvoiceHoldList As List(Of Invoice)

    Private InvoiceType As InvoiceType

    Private BarCodeList As List(Of Barcode)

    ''' <summary>
    ''' Public, so code outside the class can set the screen type directly.
    ''' </summary>
    Public ScreenModeInvoice As ScreenType

    Private TotalItems As Integer

    ''' <summary>
    ''' These totals are Double values and start at zero.
    ''' </summary>
    Private TotalFirstBase As Double
    Private Round As Double
    Private SubTotalFirstBase As Double
    Private SubTotalSecondBase As Double
    Private TotalVAT As Double
    Private TotalInvoiceHold As Double

#Region "For POS"
    Private ContactId As Guid

    ''' <summary>
    ''' Public, and Nothing until assigned.
    ''' </summary>
    Public vwInvoiceListOnlyView As List(Of vwInvoice)


#End Region
End Class
