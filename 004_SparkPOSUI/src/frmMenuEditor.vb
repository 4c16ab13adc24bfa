' Edits the display settings of one ScreenMenu in a Windows form. On load, the object's values are
' copied into the editors. Save requires a non-blank name, writes the editor values back into the
' same object, then sends its fields as a column/value Hashtable to Fuctions.UpdateInsert for
' tblScreenMenuCategories, keyed by Id. Cancel closes the form without changing the object or the
' table.
Imports Spark.Core
Imports Spark.Core.BL
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports SparkTree
Imports System.ComponentModel.DataAnnotations
Imports SparkConn
Imports DevExpress.XtraEditors.Repository
Imports Spark

Public Class frmMenuEditor
    ''' <summary>
    ''' The caller's ScreenMenu, changed in place by Updatedata, so the caller sees the edits once
    ''' Save passes validation.
    ''' </summary>
    Private _obj As ScreenMenu
    Public Sub New(ByVal obj As ScreenMenu)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _obj = obj
    End Sub

    Private Sub frmMenuEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtName.Text = _obj.Name.ToString
        spnbtnHeight.EditValue = _obj.MainButtonHeight
        spnColumnCount.EditValue = _obj.ColumnCount
        spnbtnFontSize.EditValue = _obj.MainFontSize
        spnSubbtnHeight.EditValue = _obj.MenuItemButtonHeight
        spnSubbtnFontSize.EditValue = _obj.MenuItemFontSize
        ' The colour and screen editors take strings, so these values are converted with CStr
        ' before display.
        ColorMainBtn.EditValue = CStr(_obj.MainButtonColor)
        ColorSubBtn.EditValue = CStr(_obj.MenuItemButtonColor)
        rgMenuScreen.EditValue = CStr(_obj.MenuScreen)
        ResetErrors()

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Every path closes this dialog before it continues: failed validation, success before the
        ' message box, and an exception before it is rethrown.
        Dim WaitDialog As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            If IsValid() Then
                Updatedata()


                ' The keys are the table's column names. SortOrder and PageCount have no editor
                ' here, so they keep the object's current values, and Deleted is always written as
                ' 0.
                Dim myHashtable As New Hashtable
                myHashtable.Clear()
                With myHashtable
                    .Add("Id", _obj.Id.ToString)
                    .Add("Name", _obj.Name.ToString)
                    .Add("SortOrder", _obj.SortOrder)
                    .Add("ColumnCount", _obj.ColumnCount)
                    .Add("MenuItemButtonHeight", _obj.MenuItemButtonHeight)
                    .Add("MenuItemButtonColor", _obj.MenuItemButtonColor)
                    .Add("MenuItemFontSize", _obj.MenuItemFontSize)
                    .Add("PageCount", _obj.PageCount)
                    .Add("MenuScreen", _obj.MenuScreen)
                    .Add("MainButtonHeight", _obj.MainButtonHeight)
                    .Add("MainButtonColor", _obj.MainButtonColor)
                    .Add("MainFontSize", _obj.MainFontSize)
                    .Add("ComputerName", Helper.ComputerName.ToString)
                    .Add("Deleted", 0)
                End With
                ' Receives the table name plus the key column and its value, so the row with this
                ' Id is the target.
                Fuctions.UpdateInsert(myHashtable, "tblScreenMenuCategories", "Id", _obj.Id.ToString)

                WaitDialog.Close()
                Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info)
                Helper.MsgBox.ShowDialog()
                Me.Close()
            Else
                WaitDialog.Close()
            End If
        Catch ex As Exception
            WaitDialog.Close()
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Assigns EditValue back with implicit conversion, except the font sizes, which CDec turns
    ''' into Decimal explicitly.
    ''' </summary>
    Private Sub Updatedata()
        _obj.Name = txtName.Text
        _obj.MainButtonHeight = spnbtnHeight.EditValue
        _obj.ColumnCount = spnColumnCount.EditValue
        _obj.MainFontSize = CDec(spnbtnFontSize.EditValue)
        _obj.MenuItemButtonHeight = spnSubbtnHeight.EditValue
        _obj.MenuItemFontSize = CDec(spnSubbtnFontSize.EditValue)
        _obj.MainButtonColor = ColorMainBtn.EditValue
        _obj.MenuItemButtonColor = ColorSubBtn.EditValue
        _obj.MenuScreen = rgMenuScreen.EditValue

    End Sub
    ''' <summary>
    ''' Only the name is checked, and a name of just spaces counts as empty. A valid name clears any
    ''' earlier error marker.
    ''' </summary>
    Private Function IsValid() As Boolean
        Dim Valid As Boolean = True
        If txtName.Text.ToString.Trim = "" Then
            DxErrorProvider1.SetError(txtName, "Required Field")
            Valid = False
        Else
            DxErrorProvider1.SetError(txtName, "")
        End If
        Return Valid
    End Function
    ''' <summary>
    ''' Clears leftover error markers when the form loads.
    ''' </summary>
    Private Sub ResetErrors()
        With DxErrorProvider1
            .SetError(txtName, "")
        End With
    End Sub

    Private Sub btnCancelProduct_Click(sender As Object, e As EventArgs) Handles btnCancelProduct.Click
        Me.Close()
    End Sub
End Class
