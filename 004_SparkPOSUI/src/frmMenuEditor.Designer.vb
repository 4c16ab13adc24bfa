<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenuEditor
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
        Me.components = New System.ComponentModel.Container()
        Me.btnCancelProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.ColorSubBtn = New DevExpress.XtraEditors.ColorEdit()
        Me.ColorMainBtn = New DevExpress.XtraEditors.ColorEdit()
        Me.spnSubbtnFontSize = New DevExpress.XtraEditors.SpinEdit()
        Me.spnSubbtnHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.spnbtnFontSize = New DevExpress.XtraEditors.SpinEdit()
        Me.spnbtnHeight = New DevExpress.XtraEditors.SpinEdit()
        Me.spnColumnCount = New DevExpress.XtraEditors.SpinEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.rgMenuScreen = New DevExpress.XtraEditors.RadioGroup()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.ColorSubBtn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ColorMainBtn.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnSubbtnFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnSubbtnHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnbtnFontSize.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnbtnHeight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnColumnCount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgMenuScreen.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelProduct
        '
        Me.btnCancelProduct.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancelProduct.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancelProduct.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancelProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelProduct.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancelProduct.Appearance.Options.UseBackColor = True
        Me.btnCancelProduct.Appearance.Options.UseBorderColor = True
        Me.btnCancelProduct.Appearance.Options.UseFont = True
        Me.btnCancelProduct.Appearance.Options.UseForeColor = True
        Me.btnCancelProduct.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelProduct.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancelProduct.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancelProduct.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancelProduct.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancelProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancelProduct.Location = New System.Drawing.Point(251, 419)
        Me.btnCancelProduct.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelProduct.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelProduct.Name = "btnCancelProduct"
        Me.btnCancelProduct.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelProduct.TabIndex = 33
        Me.btnCancelProduct.Text = "Cancel"
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSave.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSave.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSave.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnSave.Location = New System.Drawing.Point(12, 419)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(120, 40)
        Me.btnSave.TabIndex = 23
        Me.btnSave.Text = "Save"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Appearance.Options.UseBorderColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.btnCancelProduct)
        Me.GroupControl2.Controls.Add(Me.ColorSubBtn)
        Me.GroupControl2.Controls.Add(Me.btnSave)
        Me.GroupControl2.Controls.Add(Me.ColorMainBtn)
        Me.GroupControl2.Controls.Add(Me.spnSubbtnFontSize)
        Me.GroupControl2.Controls.Add(Me.spnSubbtnHeight)
        Me.GroupControl2.Controls.Add(Me.spnbtnFontSize)
        Me.GroupControl2.Controls.Add(Me.spnbtnHeight)
        Me.GroupControl2.Controls.Add(Me.spnColumnCount)
        Me.GroupControl2.Controls.Add(Me.txtName)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.rgMenuScreen)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(383, 471)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Category Properties"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl9.Location = New System.Drawing.Point(12, 331)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl9.TabIndex = 34
        Me.LabelControl9.Text = "Show Menu In "
        '
        'ColorSubBtn
        '
        Me.ColorSubBtn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ColorSubBtn.EditValue = System.Drawing.Color.Empty
        Me.ColorSubBtn.Location = New System.Drawing.Point(180, 252)
        Me.ColorSubBtn.Name = "ColorSubBtn"
        Me.ColorSubBtn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ColorSubBtn.Properties.Appearance.Options.UseFont = True
        Me.ColorSubBtn.Properties.AutoHeight = False
        Me.ColorSubBtn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorSubBtn.Properties.StoreColorAsInteger = True
        Me.ColorSubBtn.Size = New System.Drawing.Size(191, 34)
        Me.ColorSubBtn.TabIndex = 15
        '
        'ColorMainBtn
        '
        Me.ColorMainBtn.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ColorMainBtn.EditValue = System.Drawing.Color.Empty
        Me.ColorMainBtn.Location = New System.Drawing.Point(180, 132)
        Me.ColorMainBtn.Name = "ColorMainBtn"
        Me.ColorMainBtn.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.ColorMainBtn.Properties.Appearance.Options.UseFont = True
        Me.ColorMainBtn.Properties.AutoHeight = False
        Me.ColorMainBtn.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ColorMainBtn.Properties.StoreColorAsInteger = True
        Me.ColorMainBtn.Size = New System.Drawing.Size(191, 34)
        Me.ColorMainBtn.TabIndex = 14
        '
        'spnSubbtnFontSize
        '
        Me.spnSubbtnFontSize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnSubbtnFontSize.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnSubbtnFontSize.Location = New System.Drawing.Point(180, 292)
        Me.spnSubbtnFontSize.Name = "spnSubbtnFontSize"
        Me.spnSubbtnFontSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.spnSubbtnFontSize.Properties.Appearance.Options.UseFont = True
        Me.spnSubbtnFontSize.Properties.AutoHeight = False
        Me.spnSubbtnFontSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnSubbtnFontSize.Size = New System.Drawing.Size(191, 34)
        Me.spnSubbtnFontSize.TabIndex = 13
        '
        'spnSubbtnHeight
        '
        Me.spnSubbtnHeight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnSubbtnHeight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnSubbtnHeight.Location = New System.Drawing.Point(180, 212)
        Me.spnSubbtnHeight.Name = "spnSubbtnHeight"
        Me.spnSubbtnHeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.spnSubbtnHeight.Properties.Appearance.Options.UseFont = True
        Me.spnSubbtnHeight.Properties.AutoHeight = False
        Me.spnSubbtnHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnSubbtnHeight.Size = New System.Drawing.Size(191, 34)
        Me.spnSubbtnHeight.TabIndex = 12
        '
        'spnbtnFontSize
        '
        Me.spnbtnFontSize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnbtnFontSize.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnbtnFontSize.Location = New System.Drawing.Point(180, 172)
        Me.spnbtnFontSize.Name = "spnbtnFontSize"
        Me.spnbtnFontSize.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.spnbtnFontSize.Properties.Appearance.Options.UseFont = True
        Me.spnbtnFontSize.Properties.AutoHeight = False
        Me.spnbtnFontSize.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnbtnFontSize.Size = New System.Drawing.Size(191, 34)
        Me.spnbtnFontSize.TabIndex = 11
        '
        'spnbtnHeight
        '
        Me.spnbtnHeight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnbtnHeight.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnbtnHeight.Location = New System.Drawing.Point(180, 92)
        Me.spnbtnHeight.Name = "spnbtnHeight"
        Me.spnbtnHeight.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.spnbtnHeight.Properties.Appearance.Options.UseFont = True
        Me.spnbtnHeight.Properties.AutoHeight = False
        Me.spnbtnHeight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnbtnHeight.Size = New System.Drawing.Size(191, 34)
        Me.spnbtnHeight.TabIndex = 10
        '
        'spnColumnCount
        '
        Me.spnColumnCount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.spnColumnCount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnColumnCount.Location = New System.Drawing.Point(180, 52)
        Me.spnColumnCount.Name = "spnColumnCount"
        Me.spnColumnCount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.spnColumnCount.Properties.Appearance.Options.UseFont = True
        Me.spnColumnCount.Properties.AutoHeight = False
        Me.spnColumnCount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnColumnCount.Size = New System.Drawing.Size(191, 34)
        Me.spnColumnCount.TabIndex = 9
        '
        'txtName
        '
        Me.txtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtName.EditValue = ""
        Me.txtName.Location = New System.Drawing.Point(180, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.txtName.Properties.Appearance.Options.UseFont = True
        Me.txtName.Properties.AutoHeight = False
        Me.txtName.Size = New System.Drawing.Size(191, 34)
        Me.txtName.TabIndex = 8
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl8.Location = New System.Drawing.Point(12, 291)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Sub Font Size"
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl7.Location = New System.Drawing.Point(12, 251)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Sub Button Color"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl6.Location = New System.Drawing.Point(12, 211)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Sub Button Height"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl5.Location = New System.Drawing.Point(12, 171)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Font Size"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Location = New System.Drawing.Point(12, 131)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Button Color"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl3.Location = New System.Drawing.Point(12, 91)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Button Height"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl2.Location = New System.Drawing.Point(12, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Column Count"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl1.Location = New System.Drawing.Point(12, 11)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(164, 34)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Category Name"
        '
        'rgMenuScreen
        '
        Me.rgMenuScreen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rgMenuScreen.EditValue = CShort(1)
        Me.rgMenuScreen.Location = New System.Drawing.Point(180, 332)
        Me.rgMenuScreen.Name = "rgMenuScreen"
        Me.rgMenuScreen.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.rgMenuScreen.Properties.Appearance.Options.UseFont = True
        Me.rgMenuScreen.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "Sales"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Purchase"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "Both")})
        Me.rgMenuScreen.Size = New System.Drawing.Size(191, 78)
        Me.rgMenuScreen.TabIndex = 35
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'frmMenuEditor
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(383, 471)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMenuEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Menu Editor"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.ColorSubBtn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ColorMainBtn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnSubbtnFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnSubbtnHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnbtnFontSize.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnbtnHeight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnColumnCount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgMenuScreen.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents spnColumnCount As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ColorSubBtn As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents ColorMainBtn As DevExpress.XtraEditors.ColorEdit
    Friend WithEvents spnSubbtnFontSize As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnSubbtnHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnbtnFontSize As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnbtnHeight As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents btnCancelProduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rgMenuScreen As DevExpress.XtraEditors.RadioGroup
End Class
