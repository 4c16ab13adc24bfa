' Sets up the accounts user control: the constructor builds its components, Dispose releases them,
' and per-instance fields hold a Data object plus lists of accounts, contacts, account types, tax
' categories and addresses that the class's other members share.
Imports System.ComponentModel.DataAnnotations
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports Spark.Library

Partial Public Class UCAccounts
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer

    Private GeneralHelp As New GeneralHelp

    Dim MyData As New Data
    Dim AccountList As New List(Of Account)
    Dim ContactList As New List(Of Contact)
    Dim AccountTypeList As New List(Of AccountType)
    Dim TaxCategoryList As New List(Of TaxCategory)
    Dim AccountAddressList As New List(Of Address)
    Dim ContactAddressList As New List(Of Address)

    ''' <summary>
    ''' Each new instance begins in the loading state.
    ''' </summary>
    Dim blnLoading As Boolean = True

    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization, and only
        ' when the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class disposal runs in every case, after the components are released.
        MyBase.Dispose(disposing)
    End Sub

End Class
