<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRadiolPOS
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
        Me.lblTitle = New DevExpress.XtraEditors.LabelControl()
        Me.txtValue = New DevExpress.XtraEditors.TextEdit()
        Me.lkpMenu = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnOK = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.AutoSize = False
        Me.lblTitle.Location = New System.Drawing.Point(12, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(360, 24)
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(12, 44)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtValue.Size = New System.Drawing.Size(360, 26)
        Me.txtValue.TabIndex = 0
        '
        'lkpMenu
        '
        Me.lkpMenu.Location = New System.Drawing.Point(12, 44)
        Me.lkpMenu.Name = "lkpMenu"
        Me.lkpMenu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.lkpMenu.Properties.DisplayMember = "Name"
        Me.lkpMenu.Properties.ValueMember = "Id"
        Me.lkpMenu.Properties.NullText = ""
        Me.lkpMenu.Size = New System.Drawing.Size(360, 26)
        Me.lkpMenu.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(216, 82)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 26)
        Me.btnOK.Text = "OK"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(297, 82)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 26)
        Me.btnCancel.Text = "Cancel"
        '
        'frmRadiolPOS
        '
        Me.AcceptButton = Me.btnOK
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(384, 120)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.lkpMenu)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRadiolPOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Change"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtValue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lkpMenu As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
