<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashAndReturnPOS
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
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCash = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.spnPaysb = New DevExpress.XtraEditors.SpinEdit()
        Me.spnPayfb = New DevExpress.XtraEditors.SpinEdit()
        Me.lblPayAmount = New DevExpress.XtraEditors.LabelControl()
        Me.lblForeign = New DevExpress.XtraEditors.LabelControl()
        Me.lblFirst = New DevExpress.XtraEditors.LabelControl()
        Me.spnAmountfb = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDueAmount = New DevExpress.XtraEditors.LabelControl()
        Me.spnReturnfb = New DevExpress.XtraEditors.SpinEdit()
        Me.lblTotalAmount = New DevExpress.XtraEditors.LabelControl()
        Me.spnReturnsb = New DevExpress.XtraEditors.SpinEdit()
        Me.spnAmountsb = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnClear1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Flag4 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblFourthBase = New DevExpress.XtraEditors.LabelControl()
        Me.Flag3 = New DevExpress.XtraEditors.PictureEdit()
        Me.lblThirdBase = New DevExpress.XtraEditors.LabelControl()
        Me.btntb5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfob5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfob4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btntb4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btntb3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfob3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btntb2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfob2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfob1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btntb1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Flag2 = New DevExpress.XtraEditors.PictureEdit()
        Me.Flag1 = New DevExpress.XtraEditors.PictureEdit()
        Me.btnsb5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsb3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsb4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfb5 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsb1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnsb2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfb3 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSecondBase = New DevExpress.XtraEditors.LabelControl()
        Me.btnfb4 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnfb1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFirstBase = New DevExpress.XtraEditors.LabelControl()
        Me.btnfb2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.spnPaysb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnPayfb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnAmountfb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnReturnfb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnReturnsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnAmountsb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.Flag4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Flag3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Flag2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Flag1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClose.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseBorderColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnClose.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnClose.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnClose.AppearanceHovered.Options.UseBackColor = True
        Me.btnClose.AppearanceHovered.Options.UseBorderColor = True
        Me.btnClose.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(768, 6)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(130, 88)
        Me.btnClose.TabIndex = 34
        Me.btnClose.Text = "Close"
        '
        'btnCash
        '
        Me.btnCash.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnCash.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnCash.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnCash.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnCash.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCash.Appearance.Options.UseBackColor = True
        Me.btnCash.Appearance.Options.UseBorderColor = True
        Me.btnCash.Appearance.Options.UseFont = True
        Me.btnCash.Appearance.Options.UseForeColor = True
        Me.btnCash.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCash.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCash.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCash.AppearanceHovered.Options.UseBackColor = True
        Me.btnCash.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCash.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCash.Location = New System.Drawing.Point(768, 110)
        Me.btnCash.Name = "btnCash"
        Me.btnCash.Size = New System.Drawing.Size(130, 88)
        Me.btnCash.TabIndex = 33
        Me.btnCash.Text = "Cash"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl2.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl2.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Appearance.Options.UseBorderColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.GroupControl5)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(919, 627)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl5.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl5.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.Appearance.Options.UseBorderColor = True
        Me.GroupControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl5.Controls.Add(Me.spnPaysb)
        Me.GroupControl5.Controls.Add(Me.spnPayfb)
        Me.GroupControl5.Controls.Add(Me.lblPayAmount)
        Me.GroupControl5.Controls.Add(Me.lblForeign)
        Me.GroupControl5.Controls.Add(Me.lblFirst)
        Me.GroupControl5.Controls.Add(Me.spnAmountfb)
        Me.GroupControl5.Controls.Add(Me.lblDueAmount)
        Me.GroupControl5.Controls.Add(Me.spnReturnfb)
        Me.GroupControl5.Controls.Add(Me.lblTotalAmount)
        Me.GroupControl5.Controls.Add(Me.spnReturnsb)
        Me.GroupControl5.Controls.Add(Me.spnAmountsb)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(919, 192)
        Me.GroupControl5.TabIndex = 54
        Me.GroupControl5.Text = "GroupControl5"
        '
        'spnPaysb
        '
        Me.spnPaysb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnPaysb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnPaysb.Location = New System.Drawing.Point(12, 134)
        Me.spnPaysb.Name = "spnPaysb"
        Me.spnPaysb.Properties.AllowFocused = False
        Me.spnPaysb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.spnPaysb.Properties.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.spnPaysb.Properties.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.spnPaysb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.spnPaysb.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.spnPaysb.Properties.Appearance.Options.UseBackColor = True
        Me.spnPaysb.Properties.Appearance.Options.UseBorderColor = True
        Me.spnPaysb.Properties.Appearance.Options.UseFont = True
        Me.spnPaysb.Properties.Appearance.Options.UseForeColor = True
        Me.spnPaysb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnPaysb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnPaysb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnPaysb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnPaysb.Properties.ReadOnly = True
        Me.spnPaysb.Size = New System.Drawing.Size(271, 50)
        Me.spnPaysb.TabIndex = 59
        '
        'spnPayfb
        '
        Me.spnPayfb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnPayfb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnPayfb.Location = New System.Drawing.Point(12, 78)
        Me.spnPayfb.Name = "spnPayfb"
        Me.spnPayfb.Properties.AllowFocused = False
        Me.spnPayfb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.spnPayfb.Properties.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.spnPayfb.Properties.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.spnPayfb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnPayfb.Properties.Appearance.ForeColor = System.Drawing.Color.Green
        Me.spnPayfb.Properties.Appearance.Options.UseBackColor = True
        Me.spnPayfb.Properties.Appearance.Options.UseBorderColor = True
        Me.spnPayfb.Properties.Appearance.Options.UseFont = True
        Me.spnPayfb.Properties.Appearance.Options.UseForeColor = True
        Me.spnPayfb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnPayfb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnPayfb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnPayfb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnPayfb.Properties.ReadOnly = True
        Me.spnPayfb.Size = New System.Drawing.Size(271, 50)
        Me.spnPayfb.TabIndex = 58
        '
        'lblPayAmount
        '
        Me.lblPayAmount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblPayAmount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblPayAmount.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblPayAmount.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblPayAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 32.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblPayAmount.Appearance.ForeColor = System.Drawing.Color.Green
        Me.lblPayAmount.Appearance.Options.UseBackColor = True
        Me.lblPayAmount.Appearance.Options.UseBorderColor = True
        Me.lblPayAmount.Appearance.Options.UseFont = True
        Me.lblPayAmount.Appearance.Options.UseForeColor = True
        Me.lblPayAmount.Appearance.Options.UseTextOptions = True
        Me.lblPayAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPayAmount.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblPayAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblPayAmount.Location = New System.Drawing.Point(12, 12)
        Me.lblPayAmount.Name = "lblPayAmount"
        Me.lblPayAmount.Size = New System.Drawing.Size(271, 60)
        Me.lblPayAmount.TabIndex = 57
        Me.lblPayAmount.Text = "Pay Amount"
        '
        'lblForeign
        '
        Me.lblForeign.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblForeign.Appearance.BackColor = System.Drawing.Color.White
        Me.lblForeign.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblForeign.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblForeign.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForeign.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblForeign.Appearance.Options.UseBackColor = True
        Me.lblForeign.Appearance.Options.UseBorderColor = True
        Me.lblForeign.Appearance.Options.UseFont = True
        Me.lblForeign.Appearance.Options.UseForeColor = True
        Me.lblForeign.Appearance.Options.UseTextOptions = True
        Me.lblForeign.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblForeign.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblForeign.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblForeign.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblForeign.Location = New System.Drawing.Point(843, 140)
        Me.lblForeign.Name = "lblForeign"
        Me.lblForeign.Size = New System.Drawing.Size(65, 48)
        Me.lblForeign.TabIndex = 56
        Me.lblForeign.Tag = "2"
        Me.lblForeign.Text = "USD"
        '
        'lblFirst
        '
        Me.lblFirst.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblFirst.Appearance.BackColor = System.Drawing.Color.White
        Me.lblFirst.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblFirst.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblFirst.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.lblFirst.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFirst.Appearance.Options.UseBackColor = True
        Me.lblFirst.Appearance.Options.UseBorderColor = True
        Me.lblFirst.Appearance.Options.UseFont = True
        Me.lblFirst.Appearance.Options.UseForeColor = True
        Me.lblFirst.Appearance.Options.UseTextOptions = True
        Me.lblFirst.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFirst.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFirst.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFirst.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.lblFirst.Location = New System.Drawing.Point(843, 84)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(65, 48)
        Me.lblFirst.TabIndex = 55
        Me.lblFirst.Text = "LL"
        '
        'spnAmountfb
        '
        Me.spnAmountfb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnAmountfb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnAmountfb.Location = New System.Drawing.Point(289, 78)
        Me.spnAmountfb.Name = "spnAmountfb"
        Me.spnAmountfb.Properties.AllowFocused = False
        Me.spnAmountfb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.spnAmountfb.Properties.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.spnAmountfb.Properties.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.spnAmountfb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.spnAmountfb.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.spnAmountfb.Properties.Appearance.Options.UseBackColor = True
        Me.spnAmountfb.Properties.Appearance.Options.UseBorderColor = True
        Me.spnAmountfb.Properties.Appearance.Options.UseFont = True
        Me.spnAmountfb.Properties.Appearance.Options.UseForeColor = True
        Me.spnAmountfb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnAmountfb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnAmountfb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAmountfb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAmountfb.Properties.ReadOnly = True
        Me.spnAmountfb.Size = New System.Drawing.Size(271, 50)
        Me.spnAmountfb.TabIndex = 49
        '
        'lblDueAmount
        '
        Me.lblDueAmount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblDueAmount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblDueAmount.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblDueAmount.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblDueAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 32.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblDueAmount.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblDueAmount.Appearance.Options.UseBackColor = True
        Me.lblDueAmount.Appearance.Options.UseBorderColor = True
        Me.lblDueAmount.Appearance.Options.UseFont = True
        Me.lblDueAmount.Appearance.Options.UseForeColor = True
        Me.lblDueAmount.Appearance.Options.UseTextOptions = True
        Me.lblDueAmount.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblDueAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblDueAmount.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblDueAmount.Location = New System.Drawing.Point(566, 12)
        Me.lblDueAmount.Name = "lblDueAmount"
        Me.lblDueAmount.Size = New System.Drawing.Size(271, 60)
        Me.lblDueAmount.TabIndex = 1
        Me.lblDueAmount.Text = "Change Due"
        '
        'spnReturnfb
        '
        Me.spnReturnfb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnReturnfb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnReturnfb.Location = New System.Drawing.Point(566, 78)
        Me.spnReturnfb.Name = "spnReturnfb"
        Me.spnReturnfb.Properties.AllowFocused = False
        Me.spnReturnfb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.spnReturnfb.Properties.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.spnReturnfb.Properties.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.spnReturnfb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.spnReturnfb.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.spnReturnfb.Properties.Appearance.Options.UseBackColor = True
        Me.spnReturnfb.Properties.Appearance.Options.UseBorderColor = True
        Me.spnReturnfb.Properties.Appearance.Options.UseFont = True
        Me.spnReturnfb.Properties.Appearance.Options.UseForeColor = True
        Me.spnReturnfb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnReturnfb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnReturnfb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnfb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnfb.Properties.ReadOnly = True
        Me.spnReturnfb.Size = New System.Drawing.Size(271, 50)
        Me.spnReturnfb.TabIndex = 48
        '
        'lblTotalAmount
        '
        Me.lblTotalAmount.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblTotalAmount.Appearance.BackColor = System.Drawing.Color.White
        Me.lblTotalAmount.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblTotalAmount.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblTotalAmount.Appearance.Font = New System.Drawing.Font("Tahoma", 32.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmount.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblTotalAmount.Appearance.Options.UseBackColor = True
        Me.lblTotalAmount.Appearance.Options.UseBorderColor = True
        Me.lblTotalAmount.Appearance.Options.UseFont = True
        Me.lblTotalAmount.Appearance.Options.UseForeColor = True
        Me.lblTotalAmount.Appearance.Options.UseTextOptions = True
        Me.lblTotalAmount.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalAmount.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblTotalAmount.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblTotalAmount.Location = New System.Drawing.Point(289, 12)
        Me.lblTotalAmount.Name = "lblTotalAmount"
        Me.lblTotalAmount.Size = New System.Drawing.Size(271, 60)
        Me.lblTotalAmount.TabIndex = 50
        Me.lblTotalAmount.Text = "Total"
        '
        'spnReturnsb
        '
        Me.spnReturnsb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnReturnsb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnReturnsb.Location = New System.Drawing.Point(566, 134)
        Me.spnReturnsb.Name = "spnReturnsb"
        Me.spnReturnsb.Properties.AllowFocused = False
        Me.spnReturnsb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.spnReturnsb.Properties.Appearance.BackColor2 = System.Drawing.Color.White
        Me.spnReturnsb.Properties.Appearance.BorderColor = System.Drawing.Color.White
        Me.spnReturnsb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.spnReturnsb.Properties.Appearance.ForeColor = System.Drawing.Color.Red
        Me.spnReturnsb.Properties.Appearance.Options.UseBackColor = True
        Me.spnReturnsb.Properties.Appearance.Options.UseBorderColor = True
        Me.spnReturnsb.Properties.Appearance.Options.UseFont = True
        Me.spnReturnsb.Properties.Appearance.Options.UseForeColor = True
        Me.spnReturnsb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnReturnsb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnReturnsb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnsb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReturnsb.Properties.ReadOnly = True
        Me.spnReturnsb.Size = New System.Drawing.Size(271, 50)
        Me.spnReturnsb.TabIndex = 53
        '
        'spnAmountsb
        '
        Me.spnAmountsb.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.spnAmountsb.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnAmountsb.Location = New System.Drawing.Point(289, 134)
        Me.spnAmountsb.Name = "spnAmountsb"
        Me.spnAmountsb.Properties.AllowFocused = False
        Me.spnAmountsb.Properties.Appearance.BackColor = System.Drawing.Color.White
        Me.spnAmountsb.Properties.Appearance.BackColor2 = System.Drawing.Color.White
        Me.spnAmountsb.Properties.Appearance.BorderColor = System.Drawing.Color.White
        Me.spnAmountsb.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.spnAmountsb.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.spnAmountsb.Properties.Appearance.Options.UseBackColor = True
        Me.spnAmountsb.Properties.Appearance.Options.UseBorderColor = True
        Me.spnAmountsb.Properties.Appearance.Options.UseFont = True
        Me.spnAmountsb.Properties.Appearance.Options.UseForeColor = True
        Me.spnAmountsb.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.spnAmountsb.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnAmountsb.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAmountsb.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAmountsb.Properties.ReadOnly = True
        Me.spnAmountsb.Size = New System.Drawing.Size(271, 50)
        Me.spnAmountsb.TabIndex = 54
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl3.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl3.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Appearance.Options.UseBorderColor = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl3.Controls.Add(Me.btnClear1)
        Me.GroupControl3.Controls.Add(Me.Flag4)
        Me.GroupControl3.Controls.Add(Me.lblFourthBase)
        Me.GroupControl3.Controls.Add(Me.Flag3)
        Me.GroupControl3.Controls.Add(Me.lblThirdBase)
        Me.GroupControl3.Controls.Add(Me.btntb5)
        Me.GroupControl3.Controls.Add(Me.btnfob5)
        Me.GroupControl3.Controls.Add(Me.btnfob4)
        Me.GroupControl3.Controls.Add(Me.btntb4)
        Me.GroupControl3.Controls.Add(Me.btntb3)
        Me.GroupControl3.Controls.Add(Me.btnfob3)
        Me.GroupControl3.Controls.Add(Me.btntb2)
        Me.GroupControl3.Controls.Add(Me.btnfob2)
        Me.GroupControl3.Controls.Add(Me.btnfob1)
        Me.GroupControl3.Controls.Add(Me.btntb1)
        Me.GroupControl3.Controls.Add(Me.Flag2)
        Me.GroupControl3.Controls.Add(Me.Flag1)
        Me.GroupControl3.Controls.Add(Me.btnsb5)
        Me.GroupControl3.Controls.Add(Me.btnsb3)
        Me.GroupControl3.Controls.Add(Me.btnsb4)
        Me.GroupControl3.Controls.Add(Me.btnfb5)
        Me.GroupControl3.Controls.Add(Me.btnsb1)
        Me.GroupControl3.Controls.Add(Me.btnsb2)
        Me.GroupControl3.Controls.Add(Me.btnClose)
        Me.GroupControl3.Controls.Add(Me.btnfb3)
        Me.GroupControl3.Controls.Add(Me.lblSecondBase)
        Me.GroupControl3.Controls.Add(Me.btnfb4)
        Me.GroupControl3.Controls.Add(Me.btnCash)
        Me.GroupControl3.Controls.Add(Me.btnfb1)
        Me.GroupControl3.Controls.Add(Me.lblFirstBase)
        Me.GroupControl3.Controls.Add(Me.btnfb2)
        Me.GroupControl3.Location = New System.Drawing.Point(5, 204)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        Me.GroupControl3.Size = New System.Drawing.Size(911, 410)
        Me.GroupControl3.TabIndex = 42
        Me.GroupControl3.Text = "GroupControl3"
        '
        'btnClear1
        '
        Me.btnClear1.Appearance.BackColor = System.Drawing.Color.Black
        Me.btnClear1.Appearance.BackColor2 = System.Drawing.Color.Black
        Me.btnClear1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnClear1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnClear1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClear1.Appearance.Options.UseBackColor = True
        Me.btnClear1.Appearance.Options.UseBorderColor = True
        Me.btnClear1.Appearance.Options.UseFont = True
        Me.btnClear1.Appearance.Options.UseForeColor = True
        Me.btnClear1.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnClear1.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnClear1.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnClear1.AppearanceHovered.Options.UseBackColor = True
        Me.btnClear1.AppearanceHovered.Options.UseBorderColor = True
        Me.btnClear1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClear1.Location = New System.Drawing.Point(768, 213)
        Me.btnClear1.Name = "btnClear1"
        Me.btnClear1.Size = New System.Drawing.Size(130, 88)
        Me.btnClear1.TabIndex = 66
        Me.btnClear1.Text = "Clear"
        '
        'Flag4
        '
        Me.Flag4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Flag4.Location = New System.Drawing.Point(686, 318)
        Me.Flag4.Name = "Flag4"
        Me.Flag4.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag4.Properties.Appearance.Options.UseFont = True
        Me.Flag4.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.Flag4.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.Flag4.Size = New System.Drawing.Size(69, 88)
        Me.Flag4.TabIndex = 64
        Me.Flag4.TabStop = True
        Me.Flag4.Visible = False
        '
        'lblFourthBase
        '
        Me.lblFourthBase.Appearance.BackColor = System.Drawing.Color.White
        Me.lblFourthBase.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblFourthBase.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblFourthBase.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFourthBase.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFourthBase.Appearance.Options.UseBackColor = True
        Me.lblFourthBase.Appearance.Options.UseBorderColor = True
        Me.lblFourthBase.Appearance.Options.UseFont = True
        Me.lblFourthBase.Appearance.Options.UseForeColor = True
        Me.lblFourthBase.Appearance.Options.UseTextOptions = True
        Me.lblFourthBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFourthBase.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFourthBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFourthBase.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFourthBase.Location = New System.Drawing.Point(611, 318)
        Me.lblFourthBase.Name = "lblFourthBase"
        Me.lblFourthBase.Size = New System.Drawing.Size(69, 88)
        Me.lblFourthBase.TabIndex = 63
        Me.lblFourthBase.Visible = False
        '
        'Flag3
        '
        Me.Flag3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Flag3.Location = New System.Drawing.Point(686, 213)
        Me.Flag3.Name = "Flag3"
        Me.Flag3.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag3.Properties.Appearance.Options.UseFont = True
        Me.Flag3.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.Flag3.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.Flag3.Size = New System.Drawing.Size(69, 88)
        Me.Flag3.TabIndex = 62
        Me.Flag3.TabStop = True
        Me.Flag3.Visible = False
        '
        'lblThirdBase
        '
        Me.lblThirdBase.Appearance.BackColor = System.Drawing.Color.White
        Me.lblThirdBase.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblThirdBase.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblThirdBase.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThirdBase.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblThirdBase.Appearance.Options.UseBackColor = True
        Me.lblThirdBase.Appearance.Options.UseBorderColor = True
        Me.lblThirdBase.Appearance.Options.UseFont = True
        Me.lblThirdBase.Appearance.Options.UseForeColor = True
        Me.lblThirdBase.Appearance.Options.UseTextOptions = True
        Me.lblThirdBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblThirdBase.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblThirdBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblThirdBase.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblThirdBase.Location = New System.Drawing.Point(611, 213)
        Me.lblThirdBase.Name = "lblThirdBase"
        Me.lblThirdBase.Size = New System.Drawing.Size(69, 88)
        Me.lblThirdBase.TabIndex = 61
        Me.lblThirdBase.Visible = False
        '
        'btntb5
        '
        Me.btntb5.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btntb5.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btntb5.Appearance.BorderColor = System.Drawing.Color.White
        Me.btntb5.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btntb5.Appearance.ForeColor = System.Drawing.Color.White
        Me.btntb5.Appearance.Options.UseBackColor = True
        Me.btntb5.Appearance.Options.UseBorderColor = True
        Me.btntb5.Appearance.Options.UseFont = True
        Me.btntb5.Appearance.Options.UseForeColor = True
        Me.btntb5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btntb5.Location = New System.Drawing.Point(483, 213)
        Me.btntb5.Name = "btntb5"
        Me.btntb5.Size = New System.Drawing.Size(114, 88)
        Me.btntb5.TabIndex = 60
        Me.btntb5.Text = "100"
        Me.btntb5.Visible = False
        '
        'btnfob5
        '
        Me.btnfob5.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfob5.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfob5.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfob5.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfob5.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfob5.Appearance.Options.UseBackColor = True
        Me.btnfob5.Appearance.Options.UseBorderColor = True
        Me.btnfob5.Appearance.Options.UseFont = True
        Me.btnfob5.Appearance.Options.UseForeColor = True
        Me.btnfob5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfob5.Location = New System.Drawing.Point(483, 317)
        Me.btnfob5.Name = "btnfob5"
        Me.btnfob5.Size = New System.Drawing.Size(114, 88)
        Me.btnfob5.TabIndex = 59
        Me.btnfob5.Text = "100"
        Me.btnfob5.Visible = False
        '
        'btnfob4
        '
        Me.btnfob4.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfob4.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfob4.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfob4.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfob4.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfob4.Appearance.Options.UseBackColor = True
        Me.btnfob4.Appearance.Options.UseBorderColor = True
        Me.btnfob4.Appearance.Options.UseFont = True
        Me.btnfob4.Appearance.Options.UseForeColor = True
        Me.btnfob4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfob4.Location = New System.Drawing.Point(363, 317)
        Me.btnfob4.Name = "btnfob4"
        Me.btnfob4.Size = New System.Drawing.Size(114, 88)
        Me.btnfob4.TabIndex = 58
        Me.btnfob4.Text = "50"
        Me.btnfob4.Visible = False
        '
        'btntb4
        '
        Me.btntb4.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btntb4.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btntb4.Appearance.BorderColor = System.Drawing.Color.White
        Me.btntb4.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btntb4.Appearance.ForeColor = System.Drawing.Color.White
        Me.btntb4.Appearance.Options.UseBackColor = True
        Me.btntb4.Appearance.Options.UseBorderColor = True
        Me.btntb4.Appearance.Options.UseFont = True
        Me.btntb4.Appearance.Options.UseForeColor = True
        Me.btntb4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btntb4.Location = New System.Drawing.Point(363, 213)
        Me.btntb4.Name = "btntb4"
        Me.btntb4.Size = New System.Drawing.Size(114, 88)
        Me.btntb4.TabIndex = 57
        Me.btntb4.Text = "50"
        Me.btntb4.Visible = False
        '
        'btntb3
        '
        Me.btntb3.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btntb3.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btntb3.Appearance.BorderColor = System.Drawing.Color.White
        Me.btntb3.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btntb3.Appearance.ForeColor = System.Drawing.Color.White
        Me.btntb3.Appearance.Options.UseBackColor = True
        Me.btntb3.Appearance.Options.UseBorderColor = True
        Me.btntb3.Appearance.Options.UseFont = True
        Me.btntb3.Appearance.Options.UseForeColor = True
        Me.btntb3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btntb3.Location = New System.Drawing.Point(243, 213)
        Me.btntb3.Name = "btntb3"
        Me.btntb3.Size = New System.Drawing.Size(114, 88)
        Me.btntb3.TabIndex = 56
        Me.btntb3.Text = "20"
        Me.btntb3.Visible = False
        '
        'btnfob3
        '
        Me.btnfob3.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfob3.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfob3.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfob3.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfob3.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfob3.Appearance.Options.UseBackColor = True
        Me.btnfob3.Appearance.Options.UseBorderColor = True
        Me.btnfob3.Appearance.Options.UseFont = True
        Me.btnfob3.Appearance.Options.UseForeColor = True
        Me.btnfob3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfob3.Location = New System.Drawing.Point(243, 317)
        Me.btnfob3.Name = "btnfob3"
        Me.btnfob3.Size = New System.Drawing.Size(114, 88)
        Me.btnfob3.TabIndex = 55
        Me.btnfob3.Text = "20"
        Me.btnfob3.Visible = False
        '
        'btntb2
        '
        Me.btntb2.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btntb2.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btntb2.Appearance.BorderColor = System.Drawing.Color.White
        Me.btntb2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btntb2.Appearance.ForeColor = System.Drawing.Color.White
        Me.btntb2.Appearance.Options.UseBackColor = True
        Me.btntb2.Appearance.Options.UseBorderColor = True
        Me.btntb2.Appearance.Options.UseFont = True
        Me.btntb2.Appearance.Options.UseForeColor = True
        Me.btntb2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btntb2.Location = New System.Drawing.Point(123, 213)
        Me.btntb2.Name = "btntb2"
        Me.btntb2.Size = New System.Drawing.Size(114, 88)
        Me.btntb2.TabIndex = 54
        Me.btntb2.Text = "10"
        Me.btntb2.Visible = False
        '
        'btnfob2
        '
        Me.btnfob2.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfob2.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfob2.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfob2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfob2.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfob2.Appearance.Options.UseBackColor = True
        Me.btnfob2.Appearance.Options.UseBorderColor = True
        Me.btnfob2.Appearance.Options.UseFont = True
        Me.btnfob2.Appearance.Options.UseForeColor = True
        Me.btnfob2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfob2.Location = New System.Drawing.Point(123, 317)
        Me.btnfob2.Name = "btnfob2"
        Me.btnfob2.Size = New System.Drawing.Size(114, 88)
        Me.btnfob2.TabIndex = 53
        Me.btnfob2.Text = "10"
        Me.btnfob2.Visible = False
        '
        'btnfob1
        '
        Me.btnfob1.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfob1.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfob1.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfob1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfob1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfob1.Appearance.Options.UseBackColor = True
        Me.btnfob1.Appearance.Options.UseBorderColor = True
        Me.btnfob1.Appearance.Options.UseFont = True
        Me.btnfob1.Appearance.Options.UseForeColor = True
        Me.btnfob1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfob1.Location = New System.Drawing.Point(3, 317)
        Me.btnfob1.Name = "btnfob1"
        Me.btnfob1.Size = New System.Drawing.Size(114, 88)
        Me.btnfob1.TabIndex = 52
        Me.btnfob1.Text = "5"
        Me.btnfob1.Visible = False
        '
        'btntb1
        '
        Me.btntb1.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btntb1.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btntb1.Appearance.BorderColor = System.Drawing.Color.White
        Me.btntb1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btntb1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btntb1.Appearance.Options.UseBackColor = True
        Me.btntb1.Appearance.Options.UseBorderColor = True
        Me.btntb1.Appearance.Options.UseFont = True
        Me.btntb1.Appearance.Options.UseForeColor = True
        Me.btntb1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btntb1.Location = New System.Drawing.Point(3, 213)
        Me.btntb1.Name = "btntb1"
        Me.btntb1.Size = New System.Drawing.Size(114, 88)
        Me.btntb1.TabIndex = 51
        Me.btntb1.Text = "5"
        Me.btntb1.Visible = False
        '
        'Flag2
        '
        Me.Flag2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Flag2.Location = New System.Drawing.Point(686, 110)
        Me.Flag2.Name = "Flag2"
        Me.Flag2.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag2.Properties.Appearance.Options.UseFont = True
        Me.Flag2.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.Flag2.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.Flag2.Size = New System.Drawing.Size(69, 88)
        Me.Flag2.TabIndex = 50
        Me.Flag2.TabStop = True
        '
        'Flag1
        '
        Me.Flag1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Flag1.Location = New System.Drawing.Point(686, 6)
        Me.Flag1.Name = "Flag1"
        Me.Flag1.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag1.Properties.Appearance.Options.UseFont = True
        Me.Flag1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.Flag1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.Flag1.Size = New System.Drawing.Size(69, 88)
        Me.Flag1.TabIndex = 49
        Me.Flag1.TabStop = True
        '
        'btnsb5
        '
        Me.btnsb5.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnsb5.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnsb5.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnsb5.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnsb5.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnsb5.Appearance.Options.UseBackColor = True
        Me.btnsb5.Appearance.Options.UseBorderColor = True
        Me.btnsb5.Appearance.Options.UseFont = True
        Me.btnsb5.Appearance.Options.UseForeColor = True
        Me.btnsb5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnsb5.Location = New System.Drawing.Point(483, 110)
        Me.btnsb5.Name = "btnsb5"
        Me.btnsb5.Size = New System.Drawing.Size(114, 88)
        Me.btnsb5.TabIndex = 40
        Me.btnsb5.Text = "100"
        '
        'btnsb3
        '
        Me.btnsb3.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnsb3.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnsb3.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnsb3.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnsb3.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnsb3.Appearance.Options.UseBackColor = True
        Me.btnsb3.Appearance.Options.UseBorderColor = True
        Me.btnsb3.Appearance.Options.UseFont = True
        Me.btnsb3.Appearance.Options.UseForeColor = True
        Me.btnsb3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnsb3.Location = New System.Drawing.Point(243, 110)
        Me.btnsb3.Name = "btnsb3"
        Me.btnsb3.Size = New System.Drawing.Size(114, 88)
        Me.btnsb3.TabIndex = 34
        Me.btnsb3.Text = "20"
        '
        'btnsb4
        '
        Me.btnsb4.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnsb4.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnsb4.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnsb4.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnsb4.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnsb4.Appearance.Options.UseBackColor = True
        Me.btnsb4.Appearance.Options.UseBorderColor = True
        Me.btnsb4.Appearance.Options.UseFont = True
        Me.btnsb4.Appearance.Options.UseForeColor = True
        Me.btnsb4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnsb4.Location = New System.Drawing.Point(363, 110)
        Me.btnsb4.Name = "btnsb4"
        Me.btnsb4.Size = New System.Drawing.Size(114, 88)
        Me.btnsb4.TabIndex = 41
        Me.btnsb4.Text = "50"
        '
        'btnfb5
        '
        Me.btnfb5.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfb5.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfb5.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfb5.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnfb5.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfb5.Appearance.Options.UseBackColor = True
        Me.btnfb5.Appearance.Options.UseBorderColor = True
        Me.btnfb5.Appearance.Options.UseFont = True
        Me.btnfb5.Appearance.Options.UseForeColor = True
        Me.btnfb5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfb5.Location = New System.Drawing.Point(483, 6)
        Me.btnfb5.Name = "btnfb5"
        Me.btnfb5.Size = New System.Drawing.Size(114, 88)
        Me.btnfb5.TabIndex = 37
        Me.btnfb5.Text = "100000"
        '
        'btnsb1
        '
        Me.btnsb1.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnsb1.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnsb1.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnsb1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnsb1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnsb1.Appearance.Options.UseBackColor = True
        Me.btnsb1.Appearance.Options.UseBorderColor = True
        Me.btnsb1.Appearance.Options.UseFont = True
        Me.btnsb1.Appearance.Options.UseForeColor = True
        Me.btnsb1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnsb1.Location = New System.Drawing.Point(3, 110)
        Me.btnsb1.Name = "btnsb1"
        Me.btnsb1.Size = New System.Drawing.Size(114, 88)
        Me.btnsb1.TabIndex = 36
        Me.btnsb1.Text = "5"
        '
        'btnsb2
        '
        Me.btnsb2.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnsb2.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnsb2.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnsb2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnsb2.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnsb2.Appearance.Options.UseBackColor = True
        Me.btnsb2.Appearance.Options.UseBorderColor = True
        Me.btnsb2.Appearance.Options.UseFont = True
        Me.btnsb2.Appearance.Options.UseForeColor = True
        Me.btnsb2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnsb2.Location = New System.Drawing.Point(123, 110)
        Me.btnsb2.Name = "btnsb2"
        Me.btnsb2.Size = New System.Drawing.Size(114, 88)
        Me.btnsb2.TabIndex = 35
        Me.btnsb2.Text = "10"
        '
        'btnfb3
        '
        Me.btnfb3.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfb3.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfb3.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfb3.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfb3.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfb3.Appearance.Options.UseBackColor = True
        Me.btnfb3.Appearance.Options.UseBorderColor = True
        Me.btnfb3.Appearance.Options.UseFont = True
        Me.btnfb3.Appearance.Options.UseForeColor = True
        Me.btnfb3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfb3.Location = New System.Drawing.Point(243, 6)
        Me.btnfb3.Name = "btnfb3"
        Me.btnfb3.Size = New System.Drawing.Size(114, 88)
        Me.btnfb3.TabIndex = 39
        Me.btnfb3.Text = "20000"
        '
        'lblSecondBase
        '
        Me.lblSecondBase.Appearance.BackColor = System.Drawing.Color.White
        Me.lblSecondBase.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblSecondBase.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblSecondBase.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSecondBase.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblSecondBase.Appearance.Options.UseBackColor = True
        Me.lblSecondBase.Appearance.Options.UseBorderColor = True
        Me.lblSecondBase.Appearance.Options.UseFont = True
        Me.lblSecondBase.Appearance.Options.UseForeColor = True
        Me.lblSecondBase.Appearance.Options.UseTextOptions = True
        Me.lblSecondBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSecondBase.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblSecondBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSecondBase.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblSecondBase.Location = New System.Drawing.Point(611, 110)
        Me.lblSecondBase.Name = "lblSecondBase"
        Me.lblSecondBase.Size = New System.Drawing.Size(69, 88)
        Me.lblSecondBase.TabIndex = 44
        '
        'btnfb4
        '
        Me.btnfb4.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfb4.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfb4.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfb4.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfb4.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfb4.Appearance.Options.UseBackColor = True
        Me.btnfb4.Appearance.Options.UseBorderColor = True
        Me.btnfb4.Appearance.Options.UseFont = True
        Me.btnfb4.Appearance.Options.UseForeColor = True
        Me.btnfb4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfb4.Location = New System.Drawing.Point(363, 6)
        Me.btnfb4.Name = "btnfb4"
        Me.btnfb4.Size = New System.Drawing.Size(114, 88)
        Me.btnfb4.TabIndex = 38
        Me.btnfb4.Text = "50000"
        '
        'btnfb1
        '
        Me.btnfb1.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfb1.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfb1.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfb1.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfb1.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfb1.Appearance.Options.UseBackColor = True
        Me.btnfb1.Appearance.Options.UseBorderColor = True
        Me.btnfb1.Appearance.Options.UseFont = True
        Me.btnfb1.Appearance.Options.UseForeColor = True
        Me.btnfb1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfb1.Location = New System.Drawing.Point(3, 6)
        Me.btnfb1.Name = "btnfb1"
        Me.btnfb1.Size = New System.Drawing.Size(114, 88)
        Me.btnfb1.TabIndex = 32
        Me.btnfb1.Text = "5000"
        '
        'lblFirstBase
        '
        Me.lblFirstBase.Appearance.BackColor = System.Drawing.Color.White
        Me.lblFirstBase.Appearance.BackColor2 = System.Drawing.Color.White
        Me.lblFirstBase.Appearance.BorderColor = System.Drawing.Color.White
        Me.lblFirstBase.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstBase.Appearance.ForeColor = System.Drawing.Color.Black
        Me.lblFirstBase.Appearance.Options.UseBackColor = True
        Me.lblFirstBase.Appearance.Options.UseBorderColor = True
        Me.lblFirstBase.Appearance.Options.UseFont = True
        Me.lblFirstBase.Appearance.Options.UseForeColor = True
        Me.lblFirstBase.Appearance.Options.UseTextOptions = True
        Me.lblFirstBase.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFirstBase.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblFirstBase.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblFirstBase.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblFirstBase.Location = New System.Drawing.Point(611, 6)
        Me.lblFirstBase.Name = "lblFirstBase"
        Me.lblFirstBase.Size = New System.Drawing.Size(69, 88)
        Me.lblFirstBase.TabIndex = 0
        '
        'btnfb2
        '
        Me.btnfb2.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnfb2.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnfb2.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnfb2.Appearance.Font = New System.Drawing.Font("Tahoma", 21.75!, System.Drawing.FontStyle.Bold)
        Me.btnfb2.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnfb2.Appearance.Options.UseBackColor = True
        Me.btnfb2.Appearance.Options.UseBorderColor = True
        Me.btnfb2.Appearance.Options.UseFont = True
        Me.btnfb2.Appearance.Options.UseForeColor = True
        Me.btnfb2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnfb2.Location = New System.Drawing.Point(123, 6)
        Me.btnfb2.Name = "btnfb2"
        Me.btnfb2.Size = New System.Drawing.Size(114, 88)
        Me.btnfb2.TabIndex = 33
        Me.btnfb2.Text = "10000"
        '
        'frmCashAndReturnPOS
        '
        Me.AcceptButton = Me.btnCash
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.BackColor2 = System.Drawing.Color.White
        Me.Appearance.BorderColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(919, 627)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmCashAndReturnPOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Cash And Return"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.spnPaysb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnPayfb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnAmountfb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnReturnfb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnReturnsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnAmountsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.Flag4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Flag3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Flag2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Flag1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFirstBase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnfb2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfb1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCash As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblSecondBase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnsb3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsb5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsb1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsb4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnsb2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnfb5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfb3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfb4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTotalAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnAmountfb As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblDueAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnAmountsb As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Flag1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents Flag4 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblFourthBase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Flag3 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblThirdBase As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btntb5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfob5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfob4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btntb4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btntb3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfob3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btntb2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfob2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnfob1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btntb1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Flag2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblForeign As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFirst As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPayAmount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnPayfb As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents spnPaysb As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnClear1 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents spnReturnfb As DevExpress.XtraEditors.SpinEdit
    Public WithEvents spnReturnsb As DevExpress.XtraEditors.SpinEdit
End Class
