' A bulk-entry form that turns each non-blank line of a multi-line text box into a new row of one
' lookup table, chosen by ScreenName. Load sets the captions for that screen, and the Save button
' walks the lines. SaveBulkUpdate builds the column values for each line under a fresh GUID key
' and hands them to Fuctions.UpdateInsert.
Imports DevExpress.XtraEditors
Imports Spark.Core
Public Class frmBulkUpdate

    ''' <summary>
    ''' The caller must set this before the form loads, because Load and SaveBulkUpdate both read
    ''' it. A value other than "UOM", "Category" or "AccountType" leaves the default captions, and
    ''' no rows are written.
    ''' </summary>
    Public ScreenName As String

    Private Sub frmBulkUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Select Case ScreenName
            Case "UOM"
                Me.Text = "Bulk Update UOM"
                lblTitle.Text = "Enter UOM you want to add"

            Case "Category"
                Me.Text = "Bulk Update Category"
                lblTitle.Text = "Enter Categories you want to add"

            Case "AccountType"
                Me.Text = "Bulk Update Account Type"
                lblTitle.Text = "Enter Account Type you want to add"

        End Select

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim objSB As New System.Text.StringBuilder
        Dim fm As New DevExpress.Utils.WaitDialogForm("Saving Data Please Wait")
        Try
            If memoBulkUpdate.Lines.Count > 0 Then
                ' The text is split on Environment.NewLine, so "kg" CRLF CRLF "box" gives "kg", ""
                ' and "box". The empty entry is skipped, so two rows are saved.
                For Each strData As String In memoBulkUpdate.Text.Split({Environment.NewLine}, StringSplitOptions.None)
                    If strData.Trim.ToString <> "" Then
                        SaveBulkUpdate(strData)
                    End If
                Next
                ' Both branches close the wait dialog and show the same message, so an empty memo
                ' reports "Update done" without saving anything.
                fm.Close()
                Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info) : Helper.MsgBox.ShowDialog()
            Else
                fm.Close()
                Helper.MsgBox.Display("Update done", frmMsg.ImagesType.Info) : Helper.MsgBox.ShowDialog()
            End If
        Catch ex As Exception
            ' The wait dialog is closed before the exception propagates, so a failed line does not
            ' leave it on screen. Lines saved before the failure are not rolled back here.
            fm.Close()
            Throw ex
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Each call saves one trimmed line, so " kg " is stored as "kg". A line repeated in the memo
    ''' gets its own GUID and so becomes a separate row.
    ''' </summary>
    Private Sub SaveBulkUpdate(StrNew As String)
        Dim htData As New Hashtable
        Dim strID As String = ""
        Try
            Select Case ScreenName

                Case "UOM"
                    With htData
                        .Clear()
                        ' The same GUID is both the key column's value and the key argument to
                        ' UpdateInsert.
                        strID = Guid.NewGuid.ToString
                        .Add("uom_id", strID)
                        .Add("uom_Symbol", StrNew.Trim)
                        .Add("CreateBy", Helper.User.UserName.ToLower)
                        .Add("CreateDate", Spark.Core.Helper.SQLdateTime(Now()))
                        .Add("Deleted", 0)
                    End With
                    Fuctions.UpdateInsert(htData, "tblUOM", "uom_id", strID.ToString)


                Case "Category"
                    With htData
                        .Clear()
                        strID = Guid.NewGuid.ToString
                        .Add("Cat_id", strID)
                        .Add("Cat_name", StrNew.Trim)
                        .Add("CreateBy", Helper.User.UserName.ToLower)
                        .Add("CreateDate", Spark.Core.Helper.SQLdateTime(Now()))
                        .Add("Deleted", 0)
                    End With
                    Fuctions.UpdateInsert(htData, "tblCategory", "Cat_id", strID.ToString)

                Case "AccountType"
                    With htData
                        .Clear()
                        strID = Guid.NewGuid.ToString
                        .Add("AccountType_id", strID)
                        ' Every account type added from this form gets AccType 1.
                        .Add("AccType", 1)
                        .Add("AccountTypeName", StrNew.Trim)
                        .Add("CreateBy", Helper.User.UserName.ToLower)
                        .Add("CreateDate", Spark.Core.Helper.SQLdateTime(Now()))
                        .Add("Deleted", 0)
                    End With
                    Fuctions.UpdateInsert(htData, "tblAccountType", "AccountType_id", strID.ToString)

            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
End Class
