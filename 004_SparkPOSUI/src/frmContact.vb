''' <summary>
''' Picks the contact of the invoice from the contacts; after OK, ContactId is the one chosen.
''' </summary>
Public Class frmContact

    Public ContactId As Guid

    Private Sub frmContact_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        lkpContact.Properties.DataSource = ListRespond.ContactList
    End Sub

    Private Sub btnOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnOK.Click
        If Helper.IsDBNullOrEmptyString(lkpContact.EditValue) Then Exit Sub
        ContactId = CType(lkpContact.EditValue, Guid)
        DialogResult = DialogResult.OK
    End Sub

End Class
