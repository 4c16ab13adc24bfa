' Declares a DevExpress XtraUserControl partial class with its grid views, grid columns,
' repository editors, buttons and edit fields. It also holds private binding sources, public
' screen-mode fields and the current entity objects. The control fields and the Dim state fields
' hold nothing until assigned, so code that reads them must run after they are set.
Imports System.Data.SqlClient
Imports System.Data.SQLite
Imports DevExpress.XtraEditors
Imports Spark_POS
Imports Spark.Lib
Imports Spark.Common
Imports SparkConn

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCInventory
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that handler methods can attach to this view's events through Handles
    ''' clauses, and Friend so that other code in the same assembly can reach it.
    ''' </summary>
    Friend WithEvents grdViewUOM As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are in-place editors that grid columns can use, and WithEvents lets their
    ''' edit events be handled.
    ''' </summary>
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents pgUOMDetail As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents btnCancelUOM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveUOM As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtUOMName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUOMDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtUOMID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCat_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEditCat As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnCollapseProductList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExpandProductList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportFromExcel As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Class-level Dim fields are Private, and each BindingSource stays Nothing until it is
    ''' created, so binding code must run after that.
    ''' </summary>
    Dim bsProduct As BindingSource
    Dim bsProductDetail As BindingSource
    Dim bsUOM As BindingSource
    Dim bsCategory As BindingSource
    Dim bsScreenMenulist As BindingSource
    Dim bsPriceEditorList As BindingSource
    Dim bsScreenMenu As BindingSource

    ''' <summary>
    ''' Public, so code outside the control can read or set each mode, and each starts at its type's
    ''' default value.
    ''' </summary>
    Public ScreenModeProduct As ScreenType
    Public ScreenModeProductDetail As ScreenType
    Public ScreenModeCategory As ScreenType
    Public ScreenModeUOM As ScreenType

    Dim UOM As UOM
    Dim ScreenMenu As ScreenMenu
    Dim Category As Category
    ''' <summary>
    ''' ProductDetail and PriceEditor share the StockDetail type but are separate fields, so each
    ''' can hold its own object.
    ''' </summary>
    Dim ProductDetail As StockDetail
    Dim Product As Stock
    Dim PriceEditor As StockDetail
    Dim ProductDetailID As String

End Class
