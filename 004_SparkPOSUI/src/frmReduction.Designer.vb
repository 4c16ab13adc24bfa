Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReduction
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
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.btnReduce = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.cboCategory = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.dteFromDate = New DevExpress.XtraEditors.DateEdit()
        Me.dteTillDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnDeleteInvoices = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.spnReducePercentage = New DevExpress.XtraEditors.SpinEdit()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.spnTotalSales = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.spnNonTaxableSales = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCalculate = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnExportData = New DevExpress.XtraEditors.SimpleButton()
        Me.btnImportData = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.cboComputerName = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.cboUsers = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.spnTaxableSales = New DevExpress.XtraEditors.SpinEdit()
        Me.rgIsService = New DevExpress.XtraEditors.RadioGroup()
        Me.LookupPOSStation = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCategory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.spnReducePercentage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnTotalSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnNonTaxableSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboComputerName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsers.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnTaxableSales.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rgIsService.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClose.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnClose.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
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
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(681, 458)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 40)
        Me.btnClose.TabIndex = 32
        Me.btnClose.Text = "Close"
        '
        'btnReduce
        '
        Me.btnReduce.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnReduce.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnReduce.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnReduce.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnReduce.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReduce.Appearance.Options.UseBackColor = True
        Me.btnReduce.Appearance.Options.UseBorderColor = True
        Me.btnReduce.Appearance.Options.UseFont = True
        Me.btnReduce.Appearance.Options.UseForeColor = True
        Me.btnReduce.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnReduce.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnReduce.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnReduce.AppearanceHovered.Options.UseBackColor = True
        Me.btnReduce.AppearanceHovered.Options.UseBorderColor = True
        Me.btnReduce.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnReduce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReduce.Location = New System.Drawing.Point(410, 345)
        Me.btnReduce.Name = "btnReduce"
        Me.btnReduce.Size = New System.Drawing.Size(183, 40)
        Me.btnReduce.TabIndex = 31
        Me.btnReduce.Text = "Reduce"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(12, 180)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 19)
        Me.LabelControl2.TabIndex = 61
        Me.LabelControl2.Text = "User:"
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'cboCategory
        '
        Me.cboCategory.EditValue = ""
        Me.cboCategory.Location = New System.Drawing.Point(12, 150)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboCategory.Properties.Appearance.Options.UseFont = True
        Me.cboCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCategory.Properties.Tag = ""
        Me.cboCategory.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboCategory.Size = New System.Drawing.Size(163, 24)
        Me.cboCategory.TabIndex = 58
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 125)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 19)
        Me.LabelControl1.TabIndex = 65
        Me.LabelControl1.Text = "Category:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(47, 19)
        Me.LabelControl4.TabIndex = 66
        Me.LabelControl4.Text = "From:"
        '
        'dteFromDate
        '
        Me.dteFromDate.EditValue = Nothing
        Me.dteFromDate.Location = New System.Drawing.Point(12, 37)
        Me.dteFromDate.Name = "dteFromDate"
        Me.dteFromDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteFromDate.Properties.Appearance.Options.UseFont = True
        Me.dteFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteFromDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteFromDate.Size = New System.Drawing.Size(163, 24)
        Me.dteFromDate.TabIndex = 68
        Me.dteFromDate.UpdateSelectionWhenNavigating = True
        '
        'dteTillDate
        '
        Me.dteTillDate.EditValue = Nothing
        Me.dteTillDate.Location = New System.Drawing.Point(181, 37)
        Me.dteTillDate.Name = "dteTillDate"
        Me.dteTillDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteTillDate.Properties.Appearance.Options.UseFont = True
        Me.dteTillDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteTillDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteTillDate.Size = New System.Drawing.Size(163, 24)
        Me.dteTillDate.TabIndex = 69
        Me.dteTillDate.UpdateSelectionWhenNavigating = True
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(181, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(32, 19)
        Me.LabelControl3.TabIndex = 70
        Me.LabelControl3.Text = "Till:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.btnDeleteInvoices)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.spnReducePercentage)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.SeparatorControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.spnTotalSales)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.spnNonTaxableSales)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.btnCalculate)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.btnExportData)
        Me.GroupControl1.Controls.Add(Me.btnImportData)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.cboComputerName)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.btnClose)
        Me.GroupControl1.Controls.Add(Me.dteFromDate)
        Me.GroupControl1.Controls.Add(Me.btnReduce)
        Me.GroupControl1.Controls.Add(Me.dteTillDate)
        Me.GroupControl1.Controls.Add(Me.cboCategory)
        Me.GroupControl1.Controls.Add(Me.cboUsers)
        Me.GroupControl1.Controls.Add(Me.spnTaxableSales)
        Me.GroupControl1.Controls.Add(Me.rgIsService)
        Me.GroupControl1.Controls.Add(Me.LookupPOSStation)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(813, 540)
        Me.GroupControl1.TabIndex = 71
        Me.GroupControl1.Text = "GroupControl1"
        '
        'btnDeleteInvoices
        '
        Me.btnDeleteInvoices.Appearance.BackColor = System.Drawing.Color.Purple
        Me.btnDeleteInvoices.Appearance.BackColor2 = System.Drawing.Color.Purple
        Me.btnDeleteInvoices.Appearance.BorderColor = System.Drawing.Color.Purple
        Me.btnDeleteInvoices.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnDeleteInvoices.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDeleteInvoices.Appearance.Options.UseBackColor = True
        Me.btnDeleteInvoices.Appearance.Options.UseBorderColor = True
        Me.btnDeleteInvoices.Appearance.Options.UseFont = True
        Me.btnDeleteInvoices.Appearance.Options.UseForeColor = True
        Me.btnDeleteInvoices.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnDeleteInvoices.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnDeleteInvoices.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnDeleteInvoices.AppearanceHovered.Options.UseBackColor = True
        Me.btnDeleteInvoices.AppearanceHovered.Options.UseBorderColor = True
        Me.btnDeleteInvoices.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDeleteInvoices.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteInvoices.Location = New System.Drawing.Point(599, 345)
        Me.btnDeleteInvoices.Name = "btnDeleteInvoices"
        Me.btnDeleteInvoices.Size = New System.Drawing.Size(192, 40)
        Me.btnDeleteInvoices.TabIndex = 90
        Me.btnDeleteInvoices.Text = "Delete Invoices"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(410, 290)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(189, 19)
        Me.LabelControl11.TabIndex = 89
        Me.LabelControl11.Text = "Reduce By Percentage:"
        '
        'spnReducePercentage
        '
        Me.spnReducePercentage.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnReducePercentage.Location = New System.Drawing.Point(410, 315)
        Me.spnReducePercentage.Name = "spnReducePercentage"
        Me.spnReducePercentage.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.spnReducePercentage.Properties.Appearance.Options.UseFont = True
        Me.spnReducePercentage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnReducePercentage.Properties.DisplayFormat.FormatString = "n2"
        Me.spnReducePercentage.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReducePercentage.Properties.EditFormat.FormatString = "n2"
        Me.spnReducePercentage.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnReducePercentage.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.spnReducePercentage.Properties.Mask.EditMask = "n2"
        Me.spnReducePercentage.Properties.Tag = ""
        Me.spnReducePercentage.Size = New System.Drawing.Size(183, 24)
        Me.spnReducePercentage.TabIndex = 88
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SeparatorControl2.LineAlignment = DevExpress.XtraEditors.Alignment.Center
        Me.SeparatorControl2.LineThickness = 10
        Me.SeparatorControl2.Location = New System.Drawing.Point(383, 235)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(427, 49)
        Me.SeparatorControl2.TabIndex = 87
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(12, 290)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(90, 19)
        Me.LabelControl10.TabIndex = 86
        Me.LabelControl10.Text = "Item Type:"
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SeparatorControl1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SeparatorControl1.LineAlignment = DevExpress.XtraEditors.Alignment.Center
        Me.SeparatorControl1.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.SeparatorControl1.LineThickness = 10
        Me.SeparatorControl1.Location = New System.Drawing.Point(350, 3)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(54, 534)
        Me.SeparatorControl1.TabIndex = 85
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(410, 122)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(97, 19)
        Me.LabelControl9.TabIndex = 82
        Me.LabelControl9.Text = "Total Sales:"
        '
        'spnTotalSales
        '
        Me.spnTotalSales.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnTotalSales.Location = New System.Drawing.Point(410, 147)
        Me.spnTotalSales.Name = "spnTotalSales"
        Me.spnTotalSales.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.spnTotalSales.Properties.Appearance.Options.UseFont = True
        Me.spnTotalSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnTotalSales.Properties.DisplayFormat.FormatString = "n2"
        Me.spnTotalSales.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnTotalSales.Properties.EditFormat.FormatString = "n2"
        Me.spnTotalSales.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnTotalSales.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.spnTotalSales.Properties.Mask.EditMask = "n2"
        Me.spnTotalSales.Properties.Tag = ""
        Me.spnTotalSales.Size = New System.Drawing.Size(183, 24)
        Me.spnTotalSales.TabIndex = 83
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(410, 67)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(157, 19)
        Me.LabelControl8.TabIndex = 80
        Me.LabelControl8.Text = "Non Taxable Sales:"
        '
        'spnNonTaxableSales
        '
        Me.spnNonTaxableSales.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnNonTaxableSales.Location = New System.Drawing.Point(410, 92)
        Me.spnNonTaxableSales.Name = "spnNonTaxableSales"
        Me.spnNonTaxableSales.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.spnNonTaxableSales.Properties.Appearance.Options.UseFont = True
        Me.spnNonTaxableSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnNonTaxableSales.Properties.DisplayFormat.FormatString = "n2"
        Me.spnNonTaxableSales.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnNonTaxableSales.Properties.EditFormat.FormatString = "n2"
        Me.spnNonTaxableSales.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnNonTaxableSales.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.spnNonTaxableSales.Properties.Mask.EditMask = "n2"
        Me.spnNonTaxableSales.Properties.Tag = ""
        Me.spnNonTaxableSales.Size = New System.Drawing.Size(183, 24)
        Me.spnNonTaxableSales.TabIndex = 81
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(410, 12)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(120, 19)
        Me.LabelControl7.TabIndex = 78
        Me.LabelControl7.Text = "Taxable Sales:"
        '
        'btnCalculate
        '
        Me.btnCalculate.Appearance.BackColor = System.Drawing.Color.Crimson
        Me.btnCalculate.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCalculate.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCalculate.Appearance.Options.UseBackColor = True
        Me.btnCalculate.Appearance.Options.UseFont = True
        Me.btnCalculate.Appearance.Options.UseForeColor = True
        Me.btnCalculate.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCalculate.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCalculate.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCalculate.AppearanceHovered.Options.UseBackColor = True
        Me.btnCalculate.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCalculate.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCalculate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCalculate.Location = New System.Drawing.Point(410, 189)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(183, 40)
        Me.btnCalculate.TabIndex = 77
        Me.btnCalculate.Text = "Calculate"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(12, 70)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(103, 19)
        Me.LabelControl6.TabIndex = 75
        Me.LabelControl6.Text = "POS Station:"
        '
        'btnExportData
        '
        Me.btnExportData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExportData.Appearance.BackColor = System.Drawing.Color.Navy
        Me.btnExportData.Appearance.BackColor2 = System.Drawing.Color.Navy
        Me.btnExportData.Appearance.BorderColor = System.Drawing.Color.Navy
        Me.btnExportData.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnExportData.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnExportData.Appearance.Options.UseBackColor = True
        Me.btnExportData.Appearance.Options.UseBorderColor = True
        Me.btnExportData.Appearance.Options.UseFont = True
        Me.btnExportData.Appearance.Options.UseForeColor = True
        Me.btnExportData.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnExportData.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnExportData.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnExportData.AppearanceHovered.Options.UseBackColor = True
        Me.btnExportData.AppearanceHovered.Options.UseBorderColor = True
        Me.btnExportData.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnExportData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExportData.Location = New System.Drawing.Point(681, 58)
        Me.btnExportData.Name = "btnExportData"
        Me.btnExportData.Size = New System.Drawing.Size(120, 40)
        Me.btnExportData.TabIndex = 74
        Me.btnExportData.Text = "Export"
        '
        'btnImportData
        '
        Me.btnImportData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportData.Appearance.BackColor = System.Drawing.Color.DarkTurquoise
        Me.btnImportData.Appearance.BackColor2 = System.Drawing.Color.DarkTurquoise
        Me.btnImportData.Appearance.BorderColor = System.Drawing.Color.DarkTurquoise
        Me.btnImportData.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnImportData.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnImportData.Appearance.Options.UseBackColor = True
        Me.btnImportData.Appearance.Options.UseBorderColor = True
        Me.btnImportData.Appearance.Options.UseFont = True
        Me.btnImportData.Appearance.Options.UseForeColor = True
        Me.btnImportData.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnImportData.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnImportData.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnImportData.AppearanceHovered.Options.UseBackColor = True
        Me.btnImportData.AppearanceHovered.Options.UseBorderColor = True
        Me.btnImportData.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnImportData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImportData.Location = New System.Drawing.Point(681, 12)
        Me.btnImportData.Name = "btnImportData"
        Me.btnImportData.Size = New System.Drawing.Size(120, 40)
        Me.btnImportData.TabIndex = 73
        Me.btnImportData.Text = "Import"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(12, 235)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(138, 19)
        Me.LabelControl5.TabIndex = 71
        Me.LabelControl5.Text = "Computer Name:"
        '
        'cboComputerName
        '
        Me.cboComputerName.EditValue = ""
        Me.cboComputerName.Location = New System.Drawing.Point(12, 260)
        Me.cboComputerName.Name = "cboComputerName"
        Me.cboComputerName.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboComputerName.Properties.Appearance.Options.UseFont = True
        Me.cboComputerName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboComputerName.Properties.Tag = ""
        Me.cboComputerName.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboComputerName.Size = New System.Drawing.Size(163, 24)
        Me.cboComputerName.TabIndex = 72
        '
        'cboUsers
        '
        Me.cboUsers.EditValue = ""
        Me.cboUsers.Location = New System.Drawing.Point(12, 205)
        Me.cboUsers.Name = "cboUsers"
        Me.cboUsers.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.cboUsers.Properties.Appearance.Options.UseFont = True
        Me.cboUsers.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsers.Properties.Tag = ""
        Me.cboUsers.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.cboUsers.Size = New System.Drawing.Size(163, 24)
        Me.cboUsers.TabIndex = 62
        '
        'spnTaxableSales
        '
        Me.spnTaxableSales.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnTaxableSales.Location = New System.Drawing.Point(410, 37)
        Me.spnTaxableSales.Name = "spnTaxableSales"
        Me.spnTaxableSales.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.spnTaxableSales.Properties.Appearance.Options.UseFont = True
        Me.spnTaxableSales.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.spnTaxableSales.Properties.DisplayFormat.FormatString = "n2"
        Me.spnTaxableSales.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnTaxableSales.Properties.EditFormat.FormatString = "n2"
        Me.spnTaxableSales.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnTaxableSales.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Default
        Me.spnTaxableSales.Properties.Mask.EditMask = "n2"
        Me.spnTaxableSales.Properties.Tag = ""
        Me.spnTaxableSales.Size = New System.Drawing.Size(183, 24)
        Me.spnTaxableSales.TabIndex = 79
        '
        'rgIsService
        '
        Me.rgIsService.EditValue = CType(1, Short)
        Me.rgIsService.Location = New System.Drawing.Point(12, 315)
        Me.rgIsService.Name = "rgIsService"
        Me.rgIsService.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rgIsService.Properties.Appearance.Options.UseFont = True
        Me.rgIsService.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "All Items", True, CType(1, Short)), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Is Service Items", True, CType(2, Short)), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Not Is Service Items", True, CType(3, Short))})
        Me.rgIsService.Properties.Tag = ""
        Me.rgIsService.Size = New System.Drawing.Size(163, 84)
        Me.rgIsService.TabIndex = 84
        '
        'LookupPOSStation
        '
        Me.LookupPOSStation.EditValue = ""
        Me.LookupPOSStation.Location = New System.Drawing.Point(12, 95)
        Me.LookupPOSStation.Name = "LookupPOSStation"
        Me.LookupPOSStation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.LookupPOSStation.Properties.Appearance.Options.UseFont = True
        Me.LookupPOSStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LookupPOSStation.Properties.NullText = ""
        Me.LookupPOSStation.Properties.Tag = ""
        Me.LookupPOSStation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookupPOSStation.Size = New System.Drawing.Size(163, 24)
        Me.LookupPOSStation.TabIndex = 76
        '
        'frmReduction
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseBorderColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(813, 540)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "frmReduction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reduction Data"
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.spnReducePercentage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnTotalSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnNonTaxableSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboComputerName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsers.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnTaxableSales.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgIsService.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReduce As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DxErrorProvider1 As DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider
    Friend WithEvents cboCategory As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dteTillDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Public WithEvents cboUsers As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Public WithEvents cboComputerName As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents btnExportData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnImportData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCalculate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnTaxableSales As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnTotalSales As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnNonTaxableSales As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents rgIsService As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spnReducePercentage As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents btnDeleteInvoices As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LookupPOSStation As DevExpress.XtraEditors.LookUpEdit
End Class
