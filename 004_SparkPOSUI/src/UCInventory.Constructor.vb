' Holds the inventory control's working lists and photo path, builds its designer-defined child
' controls on construction, and releases its component container on disposal.
Imports Spark.Library
Imports Spark.Library.Enumerations
Imports Spark.Library.Formula
Imports DevExpress.XtraEditors.Controls
Imports System.Drawing.Imaging
Imports DevExpress.XtraEditors
Imports DevExpress.Tile
Imports DevExpress.XtraBars.Helpers
Imports System.Drawing
Partial Public Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer

#Region "Variables"
    Dim GeneralHelp As New GeneralHelp
    Dim UOMList As New List(Of UOM)
    Dim ScreenMenuList As New List(Of ScreenMenu)
    Dim CategoryList As New List(Of Category)
    Dim StockDetails As New List(Of StockDetail)
    Dim ProductDetailList As New List(Of StockDetail)
    Dim ProductList As New List(Of Stock)
    Dim PriceEditorList As New List(Of StockDetail)
#Region "Photo"
    Dim m_PhotoPath As String = ""
#End Region
    Dim blnLoading As Boolean = True
#End Region

    ''' <summary>
    ''' InitializeComponent must run first so the designer-created controls exist before any other
    ''' code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization, and only when a container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed in every case, whatever the flag.
        MyBase.Dispose(disposing)
    End Sub

End Class
