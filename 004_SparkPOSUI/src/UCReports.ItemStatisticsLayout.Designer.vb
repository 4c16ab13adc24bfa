Partial Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.btnCloseCostReport.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseCostReport.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseCostReport.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseCostReport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseCostReport.Location = New System.Drawing.Point(768, 33)
        Me.btnCloseCostReport.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCloseCostReport.Name = "btnCloseCostReport"
        Me.btnCloseCostReport.Size = New System.Drawing.Size(100, 33)
        Me.btnCloseCostReport.TabIndex = 68
        Me.btnCloseCostReport.Text = "Close"
        '
        'btnPrintCostReport
        '
        Me.btnPrintCostReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintCostReport.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnPrintCostReport.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnPrintCostReport.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnPrintCostReport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrintCostReport.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrintCostReport.Appearance.Options.UseBackColor = True
        Me.btnPrintCostReport.Appearance.Options.UseBorderColor = True
        Me.btnPrintCostReport.Appearance.Options.UseFont = True
        Me.btnPrintCostReport.Appearance.Options.UseForeColor = True
        Me.btnPrintCostReport.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintCostReport.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintCostReport.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintCostReport.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintCostReport.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPrintCostReport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPrintCostReport.Location = New System.Drawing.Point(662, 33)
        Me.btnPrintCostReport.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnPrintCostReport.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Lime
        Me.btnPrintCostReport.Name = "btnPrintCostReport"
        Me.btnPrintCostReport.Size = New System.Drawing.Size(100, 33)
        Me.btnPrintCostReport.TabIndex = 67
        Me.btnPrintCostReport.Text = "Print"
        '
        'pgItemStatistics
        '
        Me.pgItemStatistics.Controls.Add(Me.DocumentViewerItemStatistics)
        Me.pgItemStatistics.Controls.Add(Me.PanelControl9)
        Me.pgItemStatistics.Name = "pgItemStatistics"
        Me.pgItemStatistics.Size = New System.Drawing.Size(871, 502)
        Me.pgItemStatistics.Text = "Item Statistics"
        '
        'DocumentViewerItemStatistics
        '
        Me.DocumentViewerItemStatistics.Controls.Add(Me.BarDockControl5)
        Me.DocumentViewerItemStatistics.Controls.Add(Me.BarDockControl6)
        Me.DocumentViewerItemStatistics.Controls.Add(Me.BarDockControl7)
        Me.DocumentViewerItemStatistics.Controls.Add(Me.BarDockControl8)
        Me.DocumentViewerItemStatistics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerItemStatistics.IsMetric = False
        Me.DocumentViewerItemStatistics.Location = New System.Drawing.Point(0, 121)
        Me.DocumentViewerItemStatistics.Name = "DocumentViewerItemStatistics"
        Me.DocumentViewerItemStatistics.Size = New System.Drawing.Size(871, 381)
        Me.DocumentViewerItemStatistics.TabIndex = 68
        '
        'BarDockControl5
        '
        Me.BarDockControl5.CausesValidation = False
        Me.BarDockControl5.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl5.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl5.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl5.Size = New System.Drawing.Size(0, 381)
        '
        'BarDockControl6
        '
        Me.BarDockControl6.CausesValidation = False
        Me.BarDockControl6.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl6.Location = New System.Drawing.Point(871, 0)
        Me.BarDockControl6.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl6.Size = New System.Drawing.Size(0, 381)
        '
        'BarDockControl7
        '
        Me.BarDockControl7.CausesValidation = False
        Me.BarDockControl7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl7.Location = New System.Drawing.Point(0, 381)
        Me.BarDockControl7.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl7.Size = New System.Drawing.Size(871, 0)
        '
        'BarDockControl8
        '
        Me.BarDockControl8.CausesValidation = False
        Me.BarDockControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl8.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl8.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl8.Size = New System.Drawing.Size(871, 0)
        '
        'PanelControl9
        '
        Me.PanelControl9.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelControl9.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelControl9.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelControl9.Appearance.Options.UseBackColor = True
        Me.PanelControl9.Appearance.Options.UseBorderColor = True
        Me.PanelControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl9.Controls.Add(Me.LabelControl16)
        Me.PanelControl9.Controls.Add(Me.cboUsersItemStatistics)
        Me.PanelControl9.Controls.Add(Me.btnDesingerItemStatistics)
        Me.PanelControl9.Controls.Add(Me.cboItemsItemStatistics)
        Me.PanelControl9.Controls.Add(Me.LabelControl14)
        Me.PanelControl9.Controls.Add(Me.LabelControl15)
        Me.PanelControl9.Controls.Add(Me.LabelControl13)
        Me.PanelControl9.Controls.Add(Me.LabelControl11)
        Me.PanelControl9.Controls.Add(Me.LabelControl12)
        Me.PanelControl9.Controls.Add(Me.dteFromItemStatistics)
        Me.PanelControl9.Controls.Add(Me.dteTillItemStatistics)
        Me.PanelControl9.Controls.Add(Me.rgIsServiceItemStatistics)
        Me.PanelControl9.Controls.Add(Me.btnRefreshItemStatistics)
        Me.PanelControl9.Controls.Add(Me.LabelControl10)
        Me.PanelControl9.Controls.Add(Me.btnCloseItemStatistics)
        Me.PanelControl9.Controls.Add(Me.btnPrintItemStatistics)
        Me.PanelControl9.Controls.Add(Me.cboCategoryItemStatistics)
        Me.PanelControl9.Controls.Add(Me.cboTransTypeItemStatistics)
        Me.PanelControl9.Controls.Add(Me.cboPOSstationItemStatistics)
        Me.PanelControl9.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl9.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl9.Name = "PanelControl9"
        Me.PanelControl9.Size = New System.Drawing.Size(871, 121)
        Me.PanelControl9.TabIndex = 3
        '
        'LabelControl16
        '
        Me.LabelControl16.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl16.Appearance.Options.UseFont = True
        Me.LabelControl16.Location = New System.Drawing.Point(432, 42)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(30, 18)
        Me.LabelControl16.TabIndex = 90
        Me.LabelControl16.Text = "User"
        '
        'cboUsersItemStatistics
        '
        Me.cboUsersItemStatistics.Location = New System.Drawing.Point(514, 42)
        Me.cboUsersItemStatistics.Name = "cboUsersItemStatistics"
        Me.cboUsersItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboUsersItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.cboUsersItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsersItemStatistics.Size = New System.Drawing.Size(153, 24)
        Me.cboUsersItemStatistics.TabIndex = 89
        '
        'btnDesingerItemStatistics
        '
        Me.btnDesingerItemStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDesingerItemStatistics.Appearance.BackColor = System.Drawing.Color.Navy
        Me.btnDesingerItemStatistics.Appearance.BackColor2 = System.Drawing.Color.Navy
        Me.btnDesingerItemStatistics.Appearance.BorderColor = System.Drawing.Color.Navy
        Me.btnDesingerItemStatistics.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnDesingerItemStatistics.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnDesingerItemStatistics.Appearance.Options.UseBackColor = True
        Me.btnDesingerItemStatistics.Appearance.Options.UseBorderColor = True
        Me.btnDesingerItemStatistics.Appearance.Options.UseFont = True
        Me.btnDesingerItemStatistics.Appearance.Options.UseForeColor = True
        Me.btnDesingerItemStatistics.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnDesingerItemStatistics.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnDesingerItemStatistics.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnDesingerItemStatistics.AppearanceHovered.Options.UseBackColor = True
        Me.btnDesingerItemStatistics.AppearanceHovered.Options.UseBorderColor = True
        Me.btnDesingerItemStatistics.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnDesingerItemStatistics.ContextMenuStrip = Me.cmsItemStatisticsReport
        Me.btnDesingerItemStatistics.Location = New System.Drawing.Point(662, 81)
        Me.btnDesingerItemStatistics.Name = "btnDesingerItemStatistics"
        Me.btnDesingerItemStatistics.Size = New System.Drawing.Size(100, 33)
        Me.btnDesingerItemStatistics.TabIndex = 88
        Me.btnDesingerItemStatistics.Text = "Designer"
        '
        'cboItemsItemStatistics
        '
        Me.cboItemsItemStatistics.EditValue = ""
        Me.cboItemsItemStatistics.Location = New System.Drawing.Point(49, 39)
        Me.cboItemsItemStatistics.Name = "cboItemsItemStatistics"
        Me.cboItemsItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboItemsItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.cboItemsItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboItemsItemStatistics.Properties.DropDownRows = 10
        Me.cboItemsItemStatistics.Size = New System.Drawing.Size(153, 24)
        Me.cboItemsItemStatistics.TabIndex = 87
        '
        'LabelControl14
        '
        Me.LabelControl14.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl14.Appearance.Options.UseFont = True
        Me.LabelControl14.Location = New System.Drawing.Point(11, 42)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(32, 18)
        Me.LabelControl14.TabIndex = 86
        Me.LabelControl14.Text = "Item"
        '
        'LabelControl15
        '
        Me.LabelControl15.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl15.Appearance.Options.UseFont = True
        Me.LabelControl15.Location = New System.Drawing.Point(432, 72)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(76, 18)
        Me.LabelControl15.TabIndex = 84
        Me.LabelControl15.Text = "POS Station"
        '
        'LabelControl13
        '
        Me.LabelControl13.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl13.Appearance.Options.UseFont = True
        Me.LabelControl13.Location = New System.Drawing.Point(3, 72)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(120, 18)
        Me.LabelControl13.TabIndex = 79
        Me.LabelControl13.Text = "Transaction Type:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(237, 12)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(30, 18)
        Me.LabelControl11.TabIndex = 77
        Me.LabelControl11.Text = "TILL"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(3, 12)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(40, 18)
        Me.LabelControl12.TabIndex = 75
        Me.LabelControl12.Text = "FROM"
        '
        'dteFromItemStatistics
        '
        Me.dteFromItemStatistics.EditValue = Nothing
        Me.dteFromItemStatistics.Location = New System.Drawing.Point(49, 9)
        Me.dteFromItemStatistics.Name = "dteFromItemStatistics"
        Me.dteFromItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteFromItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.dteFromItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromItemStatistics.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromItemStatistics.Properties.CalendarTimeProperties.Mask.EditMask = "d"
        Me.dteFromItemStatistics.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFromItemStatistics.Size = New System.Drawing.Size(153, 24)
        Me.dteFromItemStatistics.TabIndex = 74
        '
        'dteTillItemStatistics
        '
        Me.dteTillItemStatistics.EditValue = Nothing
        Me.dteTillItemStatistics.Location = New System.Drawing.Point(273, 9)
        Me.dteTillItemStatistics.Name = "dteTillItemStatistics"
        Me.dteTillItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteTillItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.dteTillItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillItemStatistics.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillItemStatistics.Properties.CalendarTimeProperties.Mask.EditMask = "d"
        Me.dteTillItemStatistics.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteTillItemStatistics.Size = New System.Drawing.Size(153, 24)
        Me.dteTillItemStatistics.TabIndex = 76
        '
        'rgIsServiceItemStatistics
        '
        Me.rgIsServiceItemStatistics.EditValue = "1"
        Me.rgIsServiceItemStatistics.Location = New System.Drawing.Point(432, 7)
        Me.rgIsServiceItemStatistics.Name = "rgIsServiceItemStatistics"
        Me.rgIsServiceItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.rgIsServiceItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.rgIsServiceItemStatistics.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.rgIsServiceItemStatistics.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "All Items", True, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Is Service", True, "2"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "Not Is Service", True, "3")})
        Me.rgIsServiceItemStatistics.Size = New System.Drawing.Size(340, 27)
        Me.rgIsServiceItemStatistics.TabIndex = 73
        '
        'btnRefreshItemStatistics
        '
        Me.btnRefreshItemStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshItemStatistics.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnRefreshItemStatistics.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnRefreshItemStatistics.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnRefreshItemStatistics.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefreshItemStatistics.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRefreshItemStatistics.Appearance.Options.UseBackColor = True
        Me.btnRefreshItemStatistics.Appearance.Options.UseBorderColor = True
        Me.btnRefreshItemStatistics.Appearance.Options.UseFont = True
        Me.btnRefreshItemStatistics.Appearance.Options.UseForeColor = True
        Me.btnRefreshItemStatistics.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshItemStatistics.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRefreshItemStatistics.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshItemStatistics.AppearanceHovered.Options.UseBackColor = True
        Me.btnRefreshItemStatistics.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRefreshItemStatistics.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRefreshItemStatistics.Location = New System.Drawing.Point(662, 42)
        Me.btnRefreshItemStatistics.Name = "btnRefreshItemStatistics"
        Me.btnRefreshItemStatistics.Size = New System.Drawing.Size(100, 33)
        Me.btnRefreshItemStatistics.TabIndex = 72
        Me.btnRefreshItemStatistics.Text = "Refresh"
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(208, 42)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl10.TabIndex = 70
        Me.LabelControl10.Text = "Category"
        '
        'btnCloseItemStatistics
        '
        Me.btnCloseItemStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseItemStatistics.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseItemStatistics.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseItemStatistics.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseItemStatistics.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseItemStatistics.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseItemStatistics.Appearance.Options.UseBackColor = True
        Me.btnCloseItemStatistics.Appearance.Options.UseBorderColor = True
        Me.btnCloseItemStatistics.Appearance.Options.UseFont = True
        Me.btnCloseItemStatistics.Appearance.Options.UseForeColor = True
        Me.btnCloseItemStatistics.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseItemStatistics.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCloseItemStatistics.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseItemStatistics.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseItemStatistics.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseItemStatistics.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseItemStatistics.Location = New System.Drawing.Point(768, 81)
        Me.btnCloseItemStatistics.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCloseItemStatistics.Name = "btnCloseItemStatistics"
        Me.btnCloseItemStatistics.Size = New System.Drawing.Size(100, 33)
        Me.btnCloseItemStatistics.TabIndex = 68
        Me.btnCloseItemStatistics.Text = "Close"
        '
        'btnPrintItemStatistics
        '
        Me.btnPrintItemStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintItemStatistics.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnPrintItemStatistics.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnPrintItemStatistics.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnPrintItemStatistics.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrintItemStatistics.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrintItemStatistics.Appearance.Options.UseBackColor = True
        Me.btnPrintItemStatistics.Appearance.Options.UseBorderColor = True
        Me.btnPrintItemStatistics.Appearance.Options.UseFont = True
        Me.btnPrintItemStatistics.Appearance.Options.UseForeColor = True
        Me.btnPrintItemStatistics.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintItemStatistics.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintItemStatistics.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintItemStatistics.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintItemStatistics.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPrintItemStatistics.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPrintItemStatistics.Location = New System.Drawing.Point(768, 42)
        Me.btnPrintItemStatistics.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnPrintItemStatistics.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Lime
        Me.btnPrintItemStatistics.Name = "btnPrintItemStatistics"
        Me.btnPrintItemStatistics.Size = New System.Drawing.Size(100, 33)
        Me.btnPrintItemStatistics.TabIndex = 67
        Me.btnPrintItemStatistics.Text = "Print"
        '
        'cboCategoryItemStatistics
        '
        Me.cboCategoryItemStatistics.Location = New System.Drawing.Point(273, 39)
        Me.cboCategoryItemStatistics.Name = "cboCategoryItemStatistics"
        Me.cboCategoryItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCategoryItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.cboCategoryItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCategoryItemStatistics.Properties.DropDownRows = 10
        Me.cboCategoryItemStatistics.Size = New System.Drawing.Size(153, 24)
        Me.cboCategoryItemStatistics.TabIndex = 69
        '
        'cboTransTypeItemStatistics
        '
        Me.cboTransTypeItemStatistics.Location = New System.Drawing.Point(129, 69)
        Me.cboTransTypeItemStatistics.Name = "cboTransTypeItemStatistics"
        Me.cboTransTypeItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTransTypeItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.cboTransTypeItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTransTypeItemStatistics.Size = New System.Drawing.Size(297, 24)
        Me.cboTransTypeItemStatistics.TabIndex = 78
        '
        'cboPOSstationItemStatistics
        '
        Me.cboPOSstationItemStatistics.Location = New System.Drawing.Point(514, 72)
        Me.cboPOSstationItemStatistics.Name = "cboPOSstationItemStatistics"
        Me.cboPOSstationItemStatistics.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboPOSstationItemStatistics.Properties.Appearance.Options.UseFont = True
        Me.cboPOSstationItemStatistics.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPOSstationItemStatistics.Size = New System.Drawing.Size(153, 24)
        Me.cboPOSstationItemStatistics.TabIndex = 85
        '
        'GridView2
        '
        Me.GridView2.Name = "GridView2"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.btnHide)
        Me.GroupControl1.Controls.Add(Me.btnItemStatistics)
        Me.GroupControl1.Controls.Add(Me.btnCostRpt)
        Me.GroupControl1.Controls.Add(Me.btnZReport)
        Me.GroupControl1.Controls.Add(Me.btnListOfAccountsRpt)
        Me.GroupControl1.Controls.Add(Me.btnListOfInvoicesRpt)
        Me.GroupControl1.Controls.Add(Me.btnItemSalesRpt)
        Me.GroupControl1.Controls.Add(Me.btnWorkPeriodRpt)
        Me.GroupControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(231, 533)
        Me.GroupControl1.TabIndex = 13
        Me.GroupControl1.Text = "GroupControl1"
        '
        'btnHide
        '
        Me.btnHide.Appearance.BackColor = System.Drawing.Color.White
        Me.btnHide.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnHide.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnHide.Appearance.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHide.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnHide.Appearance.Options.UseBackColor = True
        Me.btnHide.Appearance.Options.UseBorderColor = True
        Me.btnHide.Appearance.Options.UseFont = True
        Me.btnHide.Appearance.Options.UseForeColor = True
        Me.btnHide.Appearance.Options.UseTextOptions = True
        Me.btnHide.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnHide.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnHide.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnHide.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnHide.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnHide.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnHide.AppearanceHovered.Options.UseBackColor = True
        Me.btnHide.AppearanceHovered.Options.UseBorderColor = True
        Me.btnHide.AppearanceHovered.Options.UseForeColor = True
        Me.btnHide.AppearancePressed.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnHide.AppearancePressed.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnHide.AppearancePressed.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnHide.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.btnHide.AppearancePressed.Options.UseBackColor = True
        Me.btnHide.AppearancePressed.Options.UseBorderColor = True
        Me.btnHide.AppearancePressed.Options.UseForeColor = True
        Me.btnHide.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHide.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnHide.Location = New System.Drawing.Point(193, 0)
        Me.btnHide.Name = "btnHide"
        Me.btnHide.Size = New System.Drawing.Size(38, 533)
        Me.btnHide.TabIndex = 16
        Me.btnHide.Text = "< <"
        '
        'btnItemStatistics
        '
        Me.btnItemStatistics.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnItemStatistics.Appearance.BackColor = System.Drawing.Color.White
        Me.btnItemStatistics.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnItemStatistics.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnItemStatistics.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItemStatistics.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnItemStatistics.Appearance.Options.UseBackColor = True
        Me.btnItemStatistics.Appearance.Options.UseBorderColor = True
        Me.btnItemStatistics.Appearance.Options.UseFont = True
        Me.btnItemStatistics.Appearance.Options.UseForeColor = True
        Me.btnItemStatistics.Appearance.Options.UseTextOptions = True
        Me.btnItemStatistics.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnItemStatistics.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnItemStatistics.AppearanceHovered.Options.UseForeColor = True
        Me.btnItemStatistics.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnItemStatistics.AppearancePressed.Options.UseForeColor = True
        Me.btnItemStatistics.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnItemStatistics.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnItemStatistics.Location = New System.Drawing.Point(5, 218)
        Me.btnItemStatistics.Name = "btnItemStatistics"
        Me.btnItemStatistics.Size = New System.Drawing.Size(177, 33)
        Me.btnItemStatistics.TabIndex = 14
        Me.btnItemStatistics.Text = "Item Statistics"
        '
        'btnCostRpt
        '
        Me.btnCostRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCostRpt.Appearance.BackColor = System.Drawing.Color.White
        Me.btnCostRpt.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnCostRpt.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnCostRpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCostRpt.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnCostRpt.Appearance.Options.UseBackColor = True
        Me.btnCostRpt.Appearance.Options.UseBorderColor = True
        Me.btnCostRpt.Appearance.Options.UseFont = True
        Me.btnCostRpt.Appearance.Options.UseForeColor = True
        Me.btnCostRpt.Appearance.Options.UseTextOptions = True
        Me.btnCostRpt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnCostRpt.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnCostRpt.AppearanceHovered.Options.UseForeColor = True
        Me.btnCostRpt.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnCostRpt.AppearancePressed.Options.UseForeColor = True
        Me.btnCostRpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnCostRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCostRpt.Location = New System.Drawing.Point(5, 179)
        Me.btnCostRpt.Name = "btnCostRpt"
        Me.btnCostRpt.Size = New System.Drawing.Size(177, 33)
        Me.btnCostRpt.TabIndex = 13
        Me.btnCostRpt.Text = "Cost Report"
        '
        'btnZReport
        '
        Me.btnZReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnZReport.Appearance.BackColor = System.Drawing.Color.White
        Me.btnZReport.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnZReport.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnZReport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZReport.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnZReport.Appearance.Options.UseBackColor = True
        Me.btnZReport.Appearance.Options.UseBorderColor = True
        Me.btnZReport.Appearance.Options.UseFont = True
        Me.btnZReport.Appearance.Options.UseForeColor = True
        Me.btnZReport.Appearance.Options.UseTextOptions = True
        Me.btnZReport.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnZReport.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnZReport.AppearanceHovered.Options.UseForeColor = True
        Me.btnZReport.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnZReport.AppearancePressed.Options.UseForeColor = True
        Me.btnZReport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnZReport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnZReport.Location = New System.Drawing.Point(5, 140)
        Me.btnZReport.Name = "btnZReport"
        Me.btnZReport.Size = New System.Drawing.Size(177, 33)
        Me.btnZReport.TabIndex = 12
        Me.btnZReport.Text = "Z Report"
        '
        'btnListOfAccountsRpt
        '
        Me.btnListOfAccountsRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnListOfAccountsRpt.Appearance.BackColor = System.Drawing.Color.White
        Me.btnListOfAccountsRpt.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnListOfAccountsRpt.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnListOfAccountsRpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListOfAccountsRpt.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnListOfAccountsRpt.Appearance.Options.UseBackColor = True
        Me.btnListOfAccountsRpt.Appearance.Options.UseBorderColor = True
        Me.btnListOfAccountsRpt.Appearance.Options.UseFont = True
        Me.btnListOfAccountsRpt.Appearance.Options.UseForeColor = True
        Me.btnListOfAccountsRpt.Appearance.Options.UseTextOptions = True
        Me.btnListOfAccountsRpt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnListOfAccountsRpt.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnListOfAccountsRpt.AppearanceHovered.Options.UseForeColor = True
        Me.btnListOfAccountsRpt.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnListOfAccountsRpt.AppearancePressed.Options.UseForeColor = True
        Me.btnListOfAccountsRpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnListOfAccountsRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnListOfAccountsRpt.Location = New System.Drawing.Point(5, 101)
        Me.btnListOfAccountsRpt.Name = "btnListOfAccountsRpt"
        Me.btnListOfAccountsRpt.Size = New System.Drawing.Size(177, 33)
        Me.btnListOfAccountsRpt.TabIndex = 11
        Me.btnListOfAccountsRpt.Text = "List Of Accounts"
        '
        'btnListOfInvoicesRpt
        '
        Me.btnListOfInvoicesRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnListOfInvoicesRpt.Appearance.BackColor = System.Drawing.Color.White
        Me.btnListOfInvoicesRpt.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnListOfInvoicesRpt.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnListOfInvoicesRpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnListOfInvoicesRpt.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnListOfInvoicesRpt.Appearance.Options.UseBackColor = True
        Me.btnListOfInvoicesRpt.Appearance.Options.UseBorderColor = True
        Me.btnListOfInvoicesRpt.Appearance.Options.UseFont = True
        Me.btnListOfInvoicesRpt.Appearance.Options.UseForeColor = True
        Me.btnListOfInvoicesRpt.Appearance.Options.UseTextOptions = True
        Me.btnListOfInvoicesRpt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnListOfInvoicesRpt.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnListOfInvoicesRpt.AppearanceHovered.Options.UseForeColor = True
        Me.btnListOfInvoicesRpt.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnListOfInvoicesRpt.AppearancePressed.Options.UseForeColor = True
        Me.btnListOfInvoicesRpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnListOfInvoicesRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnListOfInvoicesRpt.Location = New System.Drawing.Point(5, 62)
        Me.btnListOfInvoicesRpt.Name = "btnListOfInvoicesRpt"
        Me.btnListOfInvoicesRpt.Size = New System.Drawing.Size(177, 33)
        Me.btnListOfInvoicesRpt.TabIndex = 10
        Me.btnListOfInvoicesRpt.Text = "List Of Invoices"
        '
        'btnItemSalesRpt
        '
        Me.btnItemSalesRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnItemSalesRpt.Appearance.BackColor = System.Drawing.Color.White
        Me.btnItemSalesRpt.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnItemSalesRpt.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnItemSalesRpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItemSalesRpt.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnItemSalesRpt.Appearance.Options.UseBackColor = True
        Me.btnItemSalesRpt.Appearance.Options.UseBorderColor = True
        Me.btnItemSalesRpt.Appearance.Options.UseFont = True
        Me.btnItemSalesRpt.Appearance.Options.UseForeColor = True
        Me.btnItemSalesRpt.Appearance.Options.UseTextOptions = True
        Me.btnItemSalesRpt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnItemSalesRpt.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnItemSalesRpt.AppearanceHovered.Options.UseForeColor = True
        Me.btnItemSalesRpt.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnItemSalesRpt.AppearancePressed.Options.UseForeColor = True
        Me.btnItemSalesRpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnItemSalesRpt.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
