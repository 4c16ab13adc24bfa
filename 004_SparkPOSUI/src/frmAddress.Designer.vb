<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddress
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblStreet = New DevExpress.XtraEditors.LabelControl()
        Me.txtStreet = New DevExpress.XtraEditors.TextEdit()
        Me.lblCity = New DevExpress.XtraEditors.LabelControl()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.lblApartment = New DevExpress.XtraEditors.LabelControl()
        Me.txtApartment = New DevExpress.XtraEditors.TextEdit()
        Me.lblFloor = New DevExpress.XtraEditors.LabelControl()
        Me.spnFloor = New DevExpress.XtraEditors.SpinEdit()
        Me.lblRemarks = New DevExpress.XtraEditors.LabelControl()
        Me.memoRemarks = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.txtStreet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtApartment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnFloor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoRemarks.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStreet
        '
        Me.lblStreet.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.lblStreet.Appearance.Options.UseFont = True
        Me.lblStreet.Location = New System.Drawing.Point(12, 18)
        Me.lblStreet.Name = "lblStreet"
        Me.lblStreet.Size = New System.Drawing.Size(90, 18)
        Me.lblStreet.TabIndex = 0
        Me.lblStreet.Text = "Street:"
        '
        'txtStreet
        '
        Me.txtStreet.Location = New System.Drawing.Point(110, 15)
        Me.txtStreet.Name = "txtStreet"
        Me.txtStreet.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtStreet.Properties.Appearance.Options.UseFont = True
        Me.txtStreet.Size = New System.Drawing.Size(300, 24)
        Me.txtStreet.TabIndex = 1
        '
        'lblCity
        '
        Me.lblCity.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.lblCity.Appearance.Options.UseFont = True
        Me.lblCity.Location = New System.Drawing.Point(12, 53)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(90, 18)
        Me.lblCity.TabIndex = 2
        Me.lblCity.Text = "City:"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(110, 50)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtCity.Properties.Appearance.Options.UseFont = True
        Me.txtCity.Size = New System.Drawing.Size(300, 24)
        Me.txtCity.TabIndex = 3
        '
        'lblApartment
        '
        Me.lblApartment.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.lblApartment.Appearance.Options.UseFont = True
        Me.lblApartment.Location = New System.Drawing.Point(12, 88)
        Me.lblApartment.Name = "lblApartment"
        Me.lblApartment.Size = New System.Drawing.Size(90, 18)
        Me.lblApartment.TabIndex = 4
        Me.lblApartment.Text = "Apartment:"
        '
        'txtApartment
        '
        Me.txtApartment.Location = New System.Drawing.Point(110, 85)
        Me.txtApartment.Name = "txtApartment"
        Me.txtApartment.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.txtApartment.Properties.Appearance.Options.UseFont = True
        Me.txtApartment.Size = New System.Drawing.Size(300, 24)
        Me.txtApartment.TabIndex = 5
        '
        'lblFloor
        '
        Me.lblFloor.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.lblFloor.Appearance.Options.UseFont = True
        Me.lblFloor.Location = New System.Drawing.Point(12, 123)
        Me.lblFloor.Name = "lblFloor"
        Me.lblFloor.Size = New System.Drawing.Size(90, 18)
        Me.lblFloor.TabIndex = 6
        Me.lblFloor.Text = "Floor:"
        '
        'spnFloor
        '
        Me.spnFloor.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnFloor.Location = New System.Drawing.Point(110, 120)
        Me.spnFloor.Name = "spnFloor"
        Me.spnFloor.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.spnFloor.Properties.Appearance.Options.UseFont = True
        Me.spnFloor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnFloor.Size = New System.Drawing.Size(100, 24)
        Me.spnFloor.TabIndex = 7
        '
        'lblRemarks
        '
        Me.lblRemarks.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.lblRemarks.Appearance.Options.UseFont = True
        Me.lblRemarks.Location = New System.Drawing.Point(12, 158)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(90, 18)
        Me.lblRemarks.TabIndex = 8
        Me.lblRemarks.Text = "Remarks:"
        '
        'memoRemarks
        '
        Me.memoRemarks.Location = New System.Drawing.Point(110, 155)
        Me.memoRemarks.Name = "memoRemarks"
        Me.memoRemarks.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.memoRemarks.Properties.Appearance.Options.UseFont = True
        Me.memoRemarks.Size = New System.Drawing.Size(300, 80)
        Me.memoRemarks.TabIndex = 9
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.Location = New System.Drawing.Point(110, 250)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(120, 40)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(290, 250)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(120, 40)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        '
        'frmAddress
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 302)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.memoRemarks)
        Me.Controls.Add(Me.lblRemarks)
        Me.Controls.Add(Me.spnFloor)
        Me.Controls.Add(Me.lblFloor)
        Me.Controls.Add(Me.txtApartment)
        Me.Controls.Add(Me.lblApartment)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.lblCity)
        Me.Controls.Add(Me.txtStreet)
        Me.Controls.Add(Me.lblStreet)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Address"
        CType(Me.txtStreet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnFloor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoRemarks.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStreet As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtStreet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblCity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblApartment As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtApartment As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblFloor As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnFloor As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblRemarks As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memoRemarks As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
