<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckPrices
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
        Me.lblBarcode = New DevExpress.XtraEditors.LabelControl()
        Me.txtBarcode = New DevExpress.XtraEditors.TextEdit()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.lblPrice = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'lblBarcode
        '
        Me.lblBarcode.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.lblBarcode.Location = New System.Drawing.Point(12, 15)
        Me.lblBarcode.Name = "lblBarcode"
        Me.lblBarcode.Text = "Barcode:"
        '
        'txtBarcode
        '
        Me.txtBarcode.Location = New System.Drawing.Point(90, 12)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtBarcode.Size = New System.Drawing.Size(282, 26)
        Me.txtBarcode.TabIndex = 0
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblName.AutoSize = False
        Me.lblName.Location = New System.Drawing.Point(12, 52)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(360, 44)
        '
        'lblPrice
        '
        Me.lblPrice.Appearance.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblPrice.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblPrice.AutoSize = False
        Me.lblPrice.Location = New System.Drawing.Point(12, 100)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(360, 40)
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(297, 150)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 26)
        Me.btnClose.Text = "Close"
        '
        'frmCheckPrices
        '
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(384, 188)
        Me.Controls.Add(Me.lblBarcode)
        Me.Controls.Add(Me.txtBarcode)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCheckPrices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Price"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblBarcode As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBarcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPrice As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
