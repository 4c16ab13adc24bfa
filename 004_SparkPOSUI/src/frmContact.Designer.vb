<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContact
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblContact = New DevExpress.XtraEditors.LabelControl()
        Me.lkpContact = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblContact
        '
        Me.lblContact.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblContact.Location = New System.Drawing.Point(12, 15)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Text = "Contact:"
        '
        'lkpContact
        '
        Me.lkpContact.Location = New System.Drawing.Point(80, 12)
        Me.lkpContact.Name = "lkpContact"
        Me.lkpContact.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.lkpContact.Properties.DisplayMember = "FullName"
        Me.lkpContact.Properties.ValueMember = "Contact_id"
        Me.lkpContact.Properties.NullText = ""
        Me.lkpContact.Size = New System.Drawing.Size(292, 24)
        Me.lkpContact.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(216, 52)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 26)
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(297, 52)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 26)
        Me.btnCancel.Text = "Cancel"
        '
        'frmContact
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(384, 90)
        Me.Controls.Add(Me.lblContact)
        Me.Controls.Add(Me.lkpContact)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmContact"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Contact"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblContact As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lkpContact As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
