' Declares the controls and state fields of a DevExpress user control for maintaining accounts,
' contacts, addresses and tax categories. It also declares the pieces of an account-balances area:
' a navigation frame holding two navigation pages, each page with its own grid and view. Because
' the class is partial, these fields are shared with every other part of the class, and all of
' them are Nothing until that code assigns them. The WithEvents controls can raise events into
' Handles clauses anywhere in the class.
Imports System.Data.SQLite
Imports DevExpress.Xpo
Imports Spark.Core.BL

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the same assembly, not only from this
    ''' class; WithEvents means that replacing a control instance moves any Handles-bound handlers
    ''' to the new instance.
    ''' </summary>
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCheckEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemLookUpEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Discount value is kept in a SpinEdit, so it is numeric input bounded by whatever limits the
    ''' editor is given.
    ''' </summary>
    Friend WithEvents spnDiscount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAccountTypePrefix As DevExpress.XtraEditors.TextEdit
    Friend WithEvents colAccountType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEditAccountType As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnCollapseAccountList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExpandAccountList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Opening balance is split across two spin editors, this one and spnAccountOpeningCR, rather
    ''' than held in one signed value.
    ''' </summary>
    Friend WithEvents spnAccountOpeningDB As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' RadioGroup allows a single choice at a time.
    ''' </summary>
    Friend WithEvents rgAccType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents AccordionControlElement3 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents btnAccountBalances As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents XtraAccountBalances As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Both balance pages sit in this one frame, so only one of them shows at a time.
    ''' </summary>
    Friend WithEvents NavigationFrameAccountBalances As DevExpress.XtraBars.Navigation.NavigationFrame
    Friend WithEvents pgAccountBalances As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSearchAccountBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccountDetails As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Grid, view and columns are separate objects; each column belongs to the view, and the view
    ''' belongs to the grid control.
    ''' </summary>
    Friend WithEvents grdAccountBalances As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAccountBalances As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemLookUpEdit8 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents RepositoryItemCheckEdit7 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemLookUpEdit9 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents pgAccountBalancesDetail As DevExpress.XtraBars.Navigation.NavigationPage
    Friend WithEvents lblAccountName As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Second grid, on the detail page, separate from grdAccountBalances so each page keeps its own
    ''' data and layout.
    ''' </summary>
    Friend WithEvents grdAccountDetails As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewAccountDetails As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBalanceDetails As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnPrintAccountBalancesDetail As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefreshAccountBalances As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Paired with dteFromBalanceDetails below; each DateEdit holds its own value, so they can
    ''' disagree unless some code keeps them in order.
    ''' </summary>
    Friend WithEvents dteTillAccountDetails As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteFromBalanceDetails As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAccountBalance As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCloseBalanceDetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnAccountOpeningCR As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents RepositoryItemLookUpEditAccType As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtContactDocument As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' One statement declares six separate BindingSource fields, one per entity being edited, and
    ''' none of them is shared with another.
    ''' </summary>
    Private bsAccount, bsAccountType, bsContact, bsAccountAddress, bsContactAddress, bsTaxCategory As BindingSource

    ''' <summary>
    ''' Each editing area has its own public ScreenType field, so code outside this class can read
    ''' or set the mode of one area without touching the others.
    ''' </summary>
    Public ScreenModeAccountList As ScreenType
    Public ScreenModeAccountType As ScreenType
    Public ScreenModeContact As ScreenType
    Public ScreenModeAddress As ScreenType
    Public ScreenModeTaxCategory As ScreenType

    ''' <summary>
    ''' Field carries the same name as its type.
    ''' </summary>
    Private Account As Account


    Private Contact As Contact

    Private AccountType As AccountType

    Private TaxCategory As TaxCategory


    ''' <summary>
    ''' Account and contact addresses are kept in two distinct Address fields, so editing one leaves
    ''' the other reference untouched.
    ''' </summary>
    Private AccountAddress As Address


    Private ContactAddress As Address

    ''' <summary>
    ''' DataTable field holding tabular data for the class, separate from the BindingSource fields
    ''' above.
    ''' </summary>
    Private dtSOA As DataTable
    ''' <summary>
    ''' Account identifier is held as a String rather than a numeric type.
    ''' </summary>
    Private AccountId As String

End Class
