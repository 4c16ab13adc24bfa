' Holds the state of the UCPOS DevExpress user control, plus its constructor and disposal, where
' the designer's component container is released before the base control cleans up.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Runtime.InteropServices
Imports DevExpress.Data
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraGrid.Registrator
Imports Spark.Library.Controls.View
Imports Spark.Library.Controls
Imports Spark.Library.Core
Imports Spark.Library.DB
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.ComponentModel.DataAnnotations

Partial Public Class UCPOS : Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer

    Private stopwatch As New Stopwatch()

    Private Invoice As New Invoice
    Private BarCodes As New Barcode

    Dim blnLoading As Boolean = True


    ''Invoice To Report
    Dim StrCustomReport As String = ""


    Dim blnIsFocusedgrdPOS As Boolean = False

    Dim blnStopMemuItemGrid As Boolean = True

    Public blnInvoiceOnlyView As Boolean = False
    Private InvoiceOnlyView As New Invoice

    ''' <summary>
    ''' Field initializers above, such as the new Invoice and Barcode objects, run before this body,
    ''' so they exist when InitializeComponent builds the designer controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose (disposing True) and only when the
        ' designer created one; finalization skips it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, even when components is Nothing, so the base control always releases
        ' its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
