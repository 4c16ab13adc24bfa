Partial Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.PrintPreviewBarCheckItem6.Hint = "XLS File"
        Me.PrintPreviewBarCheckItem6.Id = 46
        Me.PrintPreviewBarCheckItem6.Name = "PrintPreviewBarCheckItem6"
        Me.PrintPreviewBarCheckItem7.Caption = "XLSX File"
        Me.PrintPreviewBarCheckItem7.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.PrintPreviewBarCheckItem7.Enabled = False
        Me.PrintPreviewBarCheckItem7.GroupIndex = 2
        Me.PrintPreviewBarCheckItem7.Hint = "XLSX File"
        Me.PrintPreviewBarCheckItem7.Id = 47
        Me.PrintPreviewBarCheckItem7.Name = "PrintPreviewBarCheckItem7"
        Me.PrintPreviewBarCheckItem8.Caption = "CSV File"
        Me.PrintPreviewBarCheckItem8.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportCsv
        Me.PrintPreviewBarCheckItem8.Enabled = False
        Me.PrintPreviewBarCheckItem8.GroupIndex = 2
        Me.PrintPreviewBarCheckItem8.Hint = "CSV File"
        Me.PrintPreviewBarCheckItem8.Id = 48
        Me.PrintPreviewBarCheckItem8.Name = "PrintPreviewBarCheckItem8"
        Me.PrintPreviewBarCheckItem9.Caption = "Text File"
        Me.PrintPreviewBarCheckItem9.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportTxt
        Me.PrintPreviewBarCheckItem9.Enabled = False
        Me.PrintPreviewBarCheckItem9.GroupIndex = 2
        Me.PrintPreviewBarCheckItem9.Hint = "Text File"
        Me.PrintPreviewBarCheckItem9.Id = 49
        Me.PrintPreviewBarCheckItem9.Name = "PrintPreviewBarCheckItem9"
        Me.PrintPreviewBarCheckItem10.Caption = "Image File"
        Me.PrintPreviewBarCheckItem10.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportGraphic
        Me.PrintPreviewBarCheckItem10.Enabled = False
        Me.PrintPreviewBarCheckItem10.GroupIndex = 2
        Me.PrintPreviewBarCheckItem10.Hint = "Image File"
        Me.PrintPreviewBarCheckItem10.Id = 50
        Me.PrintPreviewBarCheckItem10.Name = "PrintPreviewBarCheckItem10"
        Me.PrintPreviewBarCheckItem11.BindableChecked = True
        Me.PrintPreviewBarCheckItem11.Caption = "PDF File"
        Me.PrintPreviewBarCheckItem11.Checked = True
        Me.PrintPreviewBarCheckItem11.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendPdf
        Me.PrintPreviewBarCheckItem11.Enabled = False
        Me.PrintPreviewBarCheckItem11.GroupIndex = 1
        Me.PrintPreviewBarCheckItem11.Hint = "PDF File"
        Me.PrintPreviewBarCheckItem11.Id = 51
        Me.PrintPreviewBarCheckItem11.Name = "PrintPreviewBarCheckItem11"
        Me.PrintPreviewBarCheckItem12.Caption = "MHT File"
        Me.PrintPreviewBarCheckItem12.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendMht
        Me.PrintPreviewBarCheckItem12.Enabled = False
        Me.PrintPreviewBarCheckItem12.GroupIndex = 1
        Me.PrintPreviewBarCheckItem12.Hint = "MHT File"
        Me.PrintPreviewBarCheckItem12.Id = 52
        Me.PrintPreviewBarCheckItem12.Name = "PrintPreviewBarCheckItem12"
        Me.PrintPreviewBarCheckItem13.Caption = "RTF File"
        Me.PrintPreviewBarCheckItem13.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendRtf
        Me.PrintPreviewBarCheckItem13.Enabled = False
        Me.PrintPreviewBarCheckItem13.GroupIndex = 1
        Me.PrintPreviewBarCheckItem13.Hint = "RTF File"
        Me.PrintPreviewBarCheckItem13.Id = 53
        Me.PrintPreviewBarCheckItem13.Name = "PrintPreviewBarCheckItem13"
        Me.PrintPreviewBarCheckItem14.Caption = "DOCX File"
        Me.PrintPreviewBarCheckItem14.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendDocx
        Me.PrintPreviewBarCheckItem14.Enabled = False
        Me.PrintPreviewBarCheckItem14.GroupIndex = 1
        Me.PrintPreviewBarCheckItem14.Hint = "DOCX File"
        Me.PrintPreviewBarCheckItem14.Id = 54
        Me.PrintPreviewBarCheckItem14.Name = "PrintPreviewBarCheckItem14"
        Me.PrintPreviewBarCheckItem15.Caption = "XLS File"
        Me.PrintPreviewBarCheckItem15.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXls
        Me.PrintPreviewBarCheckItem15.Enabled = False
        Me.PrintPreviewBarCheckItem15.GroupIndex = 1
        Me.PrintPreviewBarCheckItem15.Hint = "XLS File"
        Me.PrintPreviewBarCheckItem15.Id = 55
        Me.PrintPreviewBarCheckItem15.Name = "PrintPreviewBarCheckItem15"
        Me.PrintPreviewBarCheckItem16.Caption = "XLSX File"
        Me.PrintPreviewBarCheckItem16.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendXlsx
        Me.PrintPreviewBarCheckItem16.Enabled = False
        Me.PrintPreviewBarCheckItem16.GroupIndex = 1
        Me.PrintPreviewBarCheckItem16.Hint = "XLSX File"
        Me.PrintPreviewBarCheckItem16.Id = 56
        Me.PrintPreviewBarCheckItem16.Name = "PrintPreviewBarCheckItem16"
        Me.PrintPreviewBarCheckItem17.Caption = "CSV File"
        Me.PrintPreviewBarCheckItem17.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendCsv
        Me.PrintPreviewBarCheckItem17.Enabled = False
        Me.PrintPreviewBarCheckItem17.GroupIndex = 1
        Me.PrintPreviewBarCheckItem17.Hint = "CSV File"
        Me.PrintPreviewBarCheckItem17.Id = 57
        Me.PrintPreviewBarCheckItem17.Name = "PrintPreviewBarCheckItem17"
        Me.PrintPreviewBarCheckItem18.Caption = "Text File"
        Me.PrintPreviewBarCheckItem18.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendTxt
        Me.PrintPreviewBarCheckItem18.Enabled = False
        Me.PrintPreviewBarCheckItem18.GroupIndex = 1
        Me.PrintPreviewBarCheckItem18.Hint = "Text File"
        Me.PrintPreviewBarCheckItem18.Id = 58
        Me.PrintPreviewBarCheckItem18.Name = "PrintPreviewBarCheckItem18"
        Me.PrintPreviewBarCheckItem19.Caption = "Image File"
        Me.PrintPreviewBarCheckItem19.Command = DevExpress.XtraPrinting.PrintingSystemCommand.SendGraphic
        Me.PrintPreviewBarCheckItem19.Enabled = False
        Me.PrintPreviewBarCheckItem19.GroupIndex = 1
        Me.PrintPreviewBarCheckItem19.Hint = "Image File"
        Me.PrintPreviewBarCheckItem19.Id = 59
        Me.PrintPreviewBarCheckItem19.Name = "PrintPreviewBarCheckItem19"
        '
        'pgListOfAccountsRpt
        '
        Me.pgListOfAccountsRpt.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.pgListOfAccountsRpt.Appearance.PageClient.BackColor2 = System.Drawing.SystemColors.Control
        Me.pgListOfAccountsRpt.Appearance.PageClient.BorderColor = System.Drawing.SystemColors.Control
        Me.pgListOfAccountsRpt.Appearance.PageClient.Options.UseBackColor = True
        Me.pgListOfAccountsRpt.Appearance.PageClient.Options.UseBorderColor = True
        Me.pgListOfAccountsRpt.Controls.Add(Me.PanelControl7)
        Me.pgListOfAccountsRpt.Controls.Add(Me.PanelControl6)
        Me.pgListOfAccountsRpt.Name = "pgListOfAccountsRpt"
        Me.pgListOfAccountsRpt.Size = New System.Drawing.Size(871, 502)
        Me.pgListOfAccountsRpt.Text = "List Of Accounts"
        '
        'PanelControl7
        '
        Me.PanelControl7.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelControl7.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelControl7.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelControl7.Appearance.Options.UseBackColor = True
        Me.PanelControl7.Appearance.Options.UseBorderColor = True
        Me.PanelControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl7.Controls.Add(Me.btnCloseAccountList)
        Me.PanelControl7.Controls.Add(Me.btnRefreshAccountList)
        Me.PanelControl7.Controls.Add(Me.btnPrintAccountList)
        Me.PanelControl7.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl7.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl7.Name = "PanelControl7"
        Me.PanelControl7.Size = New System.Drawing.Size(871, 50)
        Me.PanelControl7.TabIndex = 1
        '
        'btnCloseAccountList
        '
        Me.btnCloseAccountList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseAccountList.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseAccountList.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseAccountList.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseAccountList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseAccountList.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseAccountList.Appearance.Options.UseBackColor = True
        Me.btnCloseAccountList.Appearance.Options.UseBorderColor = True
        Me.btnCloseAccountList.Appearance.Options.UseFont = True
        Me.btnCloseAccountList.Appearance.Options.UseForeColor = True
        Me.btnCloseAccountList.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseAccountList.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCloseAccountList.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseAccountList.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseAccountList.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseAccountList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseAccountList.Location = New System.Drawing.Point(768, 8)
        Me.btnCloseAccountList.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCloseAccountList.Name = "btnCloseAccountList"
        Me.btnCloseAccountList.Size = New System.Drawing.Size(100, 33)
        Me.btnCloseAccountList.TabIndex = 68
        Me.btnCloseAccountList.Text = "Close"
        '
        'btnRefreshAccountList
        '
        Me.btnRefreshAccountList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshAccountList.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnRefreshAccountList.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnRefreshAccountList.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnRefreshAccountList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefreshAccountList.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRefreshAccountList.Appearance.Options.UseBackColor = True
        Me.btnRefreshAccountList.Appearance.Options.UseBorderColor = True
        Me.btnRefreshAccountList.Appearance.Options.UseFont = True
        Me.btnRefreshAccountList.Appearance.Options.UseForeColor = True
        Me.btnRefreshAccountList.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshAccountList.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRefreshAccountList.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshAccountList.AppearanceHovered.Options.UseBackColor = True
        Me.btnRefreshAccountList.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRefreshAccountList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRefreshAccountList.Location = New System.Drawing.Point(556, 8)
        Me.btnRefreshAccountList.Name = "btnRefreshAccountList"
        Me.btnRefreshAccountList.Size = New System.Drawing.Size(100, 33)
        Me.btnRefreshAccountList.TabIndex = 66
        Me.btnRefreshAccountList.Text = "Refresh"
        '
        'btnPrintAccountList
        '
        Me.btnPrintAccountList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintAccountList.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnPrintAccountList.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnPrintAccountList.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnPrintAccountList.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrintAccountList.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrintAccountList.Appearance.Options.UseBackColor = True
        Me.btnPrintAccountList.Appearance.Options.UseBorderColor = True
        Me.btnPrintAccountList.Appearance.Options.UseFont = True
        Me.btnPrintAccountList.Appearance.Options.UseForeColor = True
        Me.btnPrintAccountList.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintAccountList.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintAccountList.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintAccountList.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintAccountList.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPrintAccountList.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPrintAccountList.Location = New System.Drawing.Point(662, 8)
        Me.btnPrintAccountList.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnPrintAccountList.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Lime
        Me.btnPrintAccountList.Name = "btnPrintAccountList"
        Me.btnPrintAccountList.Size = New System.Drawing.Size(100, 33)
        Me.btnPrintAccountList.TabIndex = 67
        Me.btnPrintAccountList.Text = "Print"
        '
        'PanelControl6
        '
        Me.PanelControl6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelControl6.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl6.Controls.Add(Me.DocumentViewerAccountList)
        Me.PanelControl6.Location = New System.Drawing.Point(0, 50)
        Me.PanelControl6.Name = "PanelControl6"
        Me.PanelControl6.Size = New System.Drawing.Size(871, 452)
        Me.PanelControl6.TabIndex = 0
        '
        'DocumentViewerAccountList
        '
        Me.DocumentViewerAccountList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerAccountList.IsMetric = False
        Me.DocumentViewerAccountList.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewerAccountList.Name = "DocumentViewerAccountList"
        Me.DocumentViewerAccountList.Size = New System.Drawing.Size(871, 452)
        Me.DocumentViewerAccountList.TabIndex = 0
        '
        'pgZReport
        '
        Me.pgZReport.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.pgZReport.Appearance.PageClient.BackColor2 = System.Drawing.SystemColors.Control
        Me.pgZReport.Appearance.PageClient.BorderColor = System.Drawing.SystemColors.Control
        Me.pgZReport.Appearance.PageClient.Options.UseBackColor = True
        Me.pgZReport.Appearance.PageClient.Options.UseBorderColor = True
        Me.pgZReport.Controls.Add(Me.SidePanel2)
        Me.pgZReport.Controls.Add(Me.SidePanel1)
        Me.pgZReport.Name = "pgZReport"
        Me.pgZReport.Size = New System.Drawing.Size(871, 502)
        Me.pgZReport.Text = "Z Report"
        '
        'SidePanel2
        '
        Me.SidePanel2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.SidePanel2.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.SidePanel2.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.SidePanel2.Appearance.Options.UseBackColor = True
        Me.SidePanel2.Appearance.Options.UseBorderColor = True
        Me.SidePanel2.Controls.Add(Me.btnReportDesignerZ)
        Me.SidePanel2.Controls.Add(Me.LabelControl5)
        Me.SidePanel2.Controls.Add(Me.dteSearchZrpt)
        Me.SidePanel2.Controls.Add(Me.grdWorkPeriodZrpt)
        Me.SidePanel2.Controls.Add(Me.LabelControl4)
        Me.SidePanel2.Controls.Add(Me.btnPrintZrpt)
        Me.SidePanel2.Controls.Add(Me.btnCloseZrpt)
        Me.SidePanel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.SidePanel2.Location = New System.Drawing.Point(0, 0)
        Me.SidePanel2.Name = "SidePanel2"
        Me.SidePanel2.Size = New System.Drawing.Size(437, 502)
        Me.SidePanel2.TabIndex = 69
        Me.SidePanel2.Text = "SidePanel2"
        '
        'btnReportDesignerZ
        '
        Me.btnReportDesignerZ.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReportDesignerZ.Appearance.BackColor = System.Drawing.Color.Navy
        Me.btnReportDesignerZ.Appearance.BackColor2 = System.Drawing.Color.Navy
        Me.btnReportDesignerZ.Appearance.BorderColor = System.Drawing.Color.Navy
        Me.btnReportDesignerZ.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnReportDesignerZ.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReportDesignerZ.Appearance.Options.UseBackColor = True
        Me.btnReportDesignerZ.Appearance.Options.UseBorderColor = True
        Me.btnReportDesignerZ.Appearance.Options.UseFont = True
        Me.btnReportDesignerZ.Appearance.Options.UseForeColor = True
        Me.btnReportDesignerZ.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnReportDesignerZ.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnReportDesignerZ.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnReportDesignerZ.AppearanceHovered.Options.UseBackColor = True
        Me.btnReportDesignerZ.AppearanceHovered.Options.UseBorderColor = True
        Me.btnReportDesignerZ.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnReportDesignerZ.ContextMenuStrip = Me.cmsZReport
        Me.btnReportDesignerZ.Location = New System.Drawing.Point(228, 459)
        Me.btnReportDesignerZ.Name = "btnReportDesignerZ"
        Me.btnReportDesignerZ.Size = New System.Drawing.Size(100, 33)
        Me.btnReportDesignerZ.TabIndex = 77
        Me.btnReportDesignerZ.Text = "Designer"
        '
        'cmsZReport
        '
        Me.cmsZReport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmZReportDesigner, Me.tsmZReportRestoreDesigner})
        Me.cmsZReport.Name = "cmsItemSalesReport"
        Me.cmsZReport.Size = New System.Drawing.Size(163, 48)
        '
        'tsmZReportDesigner
        '
        Me.tsmZReportDesigner.Name = "tsmZReportDesigner"
        Me.tsmZReportDesigner.Size = New System.Drawing.Size(162, 22)
        Me.tsmZReportDesigner.Text = "Report Designer"
        '
        'tsmZReportRestoreDesigner
        '
        Me.tsmZReportRestoreDesigner.Name = "tsmZReportRestoreDesigner"
        Me.tsmZReportRestoreDesigner.Size = New System.Drawing.Size(162, 22)
        Me.tsmZReportRestoreDesigner.Text = "Restore Designer"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(3, 53)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(55, 19)
        Me.LabelControl5.TabIndex = 66
        Me.LabelControl5.Text = "Search"
        '
        'dteSearchZrpt
        '
        Me.dteSearchZrpt.EditValue = Nothing
        Me.dteSearchZrpt.Location = New System.Drawing.Point(64, 50)
        Me.dteSearchZrpt.Name = "dteSearchZrpt"
        Me.dteSearchZrpt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dteSearchZrpt.Properties.Appearance.Options.UseFont = True
        Me.dteSearchZrpt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteSearchZrpt.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteSearchZrpt.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteSearchZrpt.Size = New System.Drawing.Size(236, 26)
        Me.dteSearchZrpt.TabIndex = 65
        '
        'grdWorkPeriodZrpt
        '
        Me.grdWorkPeriodZrpt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdWorkPeriodZrpt.Location = New System.Drawing.Point(3, 82)
        Me.grdWorkPeriodZrpt.MainView = Me.grdViewWorkPeriodZrpt
        Me.grdWorkPeriodZrpt.Name = "grdWorkPeriodZrpt"
        Me.grdWorkPeriodZrpt.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit3, Me.RepositoryItemLookUpEdit1})
        Me.grdWorkPeriodZrpt.Size = New System.Drawing.Size(431, 361)
        Me.grdWorkPeriodZrpt.TabIndex = 60
        Me.grdWorkPeriodZrpt.UseEmbeddedNavigator = True
        Me.grdWorkPeriodZrpt.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewWorkPeriodZrpt})
        '
        'grdViewWorkPeriodZrpt
        '
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewWorkPeriodZrpt.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewWorkPeriodZrpt.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriodZrpt.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriodZrpt.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewWorkPeriodZrpt.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewWorkPeriodZrpt.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewWorkPeriodZrpt.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.grdViewWorkPeriodZrpt.GridControl = Me.grdWorkPeriodZrpt
        Me.grdViewWorkPeriodZrpt.Name = "grdViewWorkPeriodZrpt"
        Me.grdViewWorkPeriodZrpt.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewWorkPeriodZrpt.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewWorkPeriodZrpt.OptionsBehavior.Editable = False
        Me.grdViewWorkPeriodZrpt.OptionsBehavior.ReadOnly = True
        Me.grdViewWorkPeriodZrpt.OptionsView.ShowGroupPanel = False
        Me.grdViewWorkPeriodZrpt.OptionsView.ShowHorizontalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewWorkPeriodZrpt.OptionsView.ShowIndicator = False
        Me.grdViewWorkPeriodZrpt.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridColumn1
        '
        Me.GridColumn1.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn1.AppearanceCell.Options.UseFont = True
        Me.GridColumn1.Caption = "Z#"
        Me.GridColumn1.FieldName = "WorkPeriodNumber"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 52
        '
        'GridColumn2
        '
        Me.GridColumn2.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn2.AppearanceCell.Options.UseFont = True
        Me.GridColumn2.Caption = "User Name"
        Me.GridColumn2.FieldName = "UserName"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 1
        Me.GridColumn2.Width = 96
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn3.AppearanceCell.Options.UseFont = True
        Me.GridColumn3.Caption = "Start Date"
        Me.GridColumn3.DisplayFormat.FormatString = "d"
        Me.GridColumn3.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn3.FieldName = "StartDate"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 2
        Me.GridColumn3.Width = 104
        '
        'GridColumn4
        '
        Me.GridColumn4.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.GridColumn4.AppearanceCell.Options.UseFont = True
        Me.GridColumn4.Caption = "End Date"
        Me.GridColumn4.DisplayFormat.FormatString = "d"
        Me.GridColumn4.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn4.FieldName = "EndDate"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        Me.GridColumn4.Width = 108
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "WorkPeriod_Id"
        Me.GridColumn5.FieldName = "WorkPeriod_Id"
        Me.GridColumn5.Name = "GridColumn5"
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'RepositoryItemLookUpEdit1
        '
        Me.RepositoryItemLookUpEdit1.AutoHeight = False
        Me.RepositoryItemLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemLookUpEdit1.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Usergroup_id", "Usergroup_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("GroupName", "Group Name")})
        Me.RepositoryItemLookUpEdit1.DisplayMember = "GroupName"
        Me.RepositoryItemLookUpEdit1.Name = "RepositoryItemLookUpEdit1"
        Me.RepositoryItemLookUpEdit1.ValueMember = "Usergroup_id"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.LabelControl4.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.LabelControl4.Appearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.White
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseBorderColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.Appearance.Options.UseTextOptions = True
        Me.LabelControl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl4.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(436, 44)
        Me.LabelControl4.TabIndex = 61
        Me.LabelControl4.Text = "List Of Work Period"
        '
        'btnPrintZrpt
        '
        Me.btnPrintZrpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintZrpt.Appearance.BackColor = System.Drawing.Color.Gray
        Me.btnPrintZrpt.Appearance.BackColor2 = System.Drawing.Color.Gray
        Me.btnPrintZrpt.Appearance.BorderColor = System.Drawing.Color.Gray
        Me.btnPrintZrpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnPrintZrpt.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPrintZrpt.Appearance.Options.UseBackColor = True
        Me.btnPrintZrpt.Appearance.Options.UseBorderColor = True
        Me.btnPrintZrpt.Appearance.Options.UseFont = True
        Me.btnPrintZrpt.Appearance.Options.UseForeColor = True
        Me.btnPrintZrpt.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintZrpt.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPrintZrpt.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPrintZrpt.AppearanceHovered.Options.UseBackColor = True
        Me.btnPrintZrpt.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPrintZrpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPrintZrpt.Location = New System.Drawing.Point(3, 459)
        Me.btnPrintZrpt.LookAndFeel.SkinMaskColor = System.Drawing.Color.Lime
        Me.btnPrintZrpt.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Lime
        Me.btnPrintZrpt.Name = "btnPrintZrpt"
        Me.btnPrintZrpt.Size = New System.Drawing.Size(100, 33)
        Me.btnPrintZrpt.TabIndex = 63
        Me.btnPrintZrpt.Text = "Print"
        '
        'btnCloseZrpt
        '
        Me.btnCloseZrpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseZrpt.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseZrpt.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseZrpt.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseZrpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseZrpt.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseZrpt.Appearance.Options.UseBackColor = True
        Me.btnCloseZrpt.Appearance.Options.UseBorderColor = True
        Me.btnCloseZrpt.Appearance.Options.UseFont = True
        Me.btnCloseZrpt.Appearance.Options.UseForeColor = True
        Me.btnCloseZrpt.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseZrpt.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCloseZrpt.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseZrpt.AppearanceHovered.Options.UseBackColor = True
        Me.btnCloseZrpt.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCloseZrpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCloseZrpt.Location = New System.Drawing.Point(334, 459)
        Me.btnCloseZrpt.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCloseZrpt.Name = "btnCloseZrpt"
        Me.btnCloseZrpt.Size = New System.Drawing.Size(100, 33)
        Me.btnCloseZrpt.TabIndex = 64
        Me.btnCloseZrpt.Text = "Close"
        '
        'SidePanel1
        '
        Me.SidePanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SidePanel1.Controls.Add(Me.DocumentViewerZrpt)
        Me.SidePanel1.Location = New System.Drawing.Point(443, 0)
        Me.SidePanel1.Name = "SidePanel1"
        Me.SidePanel1.Size = New System.Drawing.Size(498, 499)
        Me.SidePanel1.TabIndex = 68
        Me.SidePanel1.Text = "SidePanel1"
        '
        'DocumentViewerZrpt
        '
        Me.DocumentViewerZrpt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerZrpt.IsMetric = False
        Me.DocumentViewerZrpt.Location = New System.Drawing.Point(0, 0)
        Me.DocumentViewerZrpt.Name = "DocumentViewerZrpt"
        Me.DocumentViewerZrpt.Size = New System.Drawing.Size(498, 499)
        Me.DocumentViewerZrpt.TabIndex = 65
        '
        'pgCostReport
        '
        Me.pgCostReport.Appearance.PageClient.BackColor = System.Drawing.SystemColors.Control
        Me.pgCostReport.Appearance.PageClient.BackColor2 = System.Drawing.SystemColors.Control
        Me.pgCostReport.Appearance.PageClient.BorderColor = System.Drawing.SystemColors.Control
        Me.pgCostReport.Appearance.PageClient.Options.UseBackColor = True
        Me.pgCostReport.Appearance.PageClient.Options.UseBorderColor = True
        Me.pgCostReport.Controls.Add(Me.DocumentViewerCostReport)
        Me.pgCostReport.Controls.Add(Me.PanelControl8)
        Me.pgCostReport.Name = "pgCostReport"
        Me.pgCostReport.Size = New System.Drawing.Size(871, 502)
        Me.pgCostReport.Text = "Cost Report"
        '
        'DocumentViewerCostReport
        '
        Me.DocumentViewerCostReport.Controls.Add(Me.BarDockControl1)
        Me.DocumentViewerCostReport.Controls.Add(Me.BarDockControl2)
        Me.DocumentViewerCostReport.Controls.Add(Me.BarDockControl3)
        Me.DocumentViewerCostReport.Controls.Add(Me.BarDockControl4)
        Me.DocumentViewerCostReport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DocumentViewerCostReport.IsMetric = False
        Me.DocumentViewerCostReport.Location = New System.Drawing.Point(0, 71)
        Me.DocumentViewerCostReport.Name = "DocumentViewerCostReport"
        Me.DocumentViewerCostReport.Size = New System.Drawing.Size(871, 431)
        Me.DocumentViewerCostReport.TabIndex = 67
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 431)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl2.Location = New System.Drawing.Point(871, 0)
        Me.BarDockControl2.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl2.Size = New System.Drawing.Size(0, 431)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 431)
        Me.BarDockControl3.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl3.Size = New System.Drawing.Size(871, 0)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl4.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl4.Manager = Me.DocumentViewerBarManager1
        Me.BarDockControl4.Size = New System.Drawing.Size(871, 0)
        '
        'PanelControl8
        '
        Me.PanelControl8.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.PanelControl8.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.PanelControl8.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.PanelControl8.Appearance.Options.UseBackColor = True
        Me.PanelControl8.Appearance.Options.UseBorderColor = True
        Me.PanelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl8.Controls.Add(Me.rgIsServiceCostRpt)
        Me.PanelControl8.Controls.Add(Me.btnRefreshCostReport)
        Me.PanelControl8.Controls.Add(Me.LabelControl9)
        Me.PanelControl8.Controls.Add(Me.LookUpCategory)
        Me.PanelControl8.Controls.Add(Me.btnCloseCostReport)
        Me.PanelControl8.Controls.Add(Me.btnPrintCostReport)
        Me.PanelControl8.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl8.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl8.Name = "PanelControl8"
        Me.PanelControl8.Size = New System.Drawing.Size(871, 71)
        Me.PanelControl8.TabIndex = 2
        '
        'rgIsServiceCostRpt
        '
        Me.rgIsServiceCostRpt.EditValue = "1"
        Me.rgIsServiceCostRpt.Location = New System.Drawing.Point(68, 39)
        Me.rgIsServiceCostRpt.Name = "rgIsServiceCostRpt"
        Me.rgIsServiceCostRpt.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.rgIsServiceCostRpt.Properties.Appearance.Options.UseFont = True
        Me.rgIsServiceCostRpt.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.rgIsServiceCostRpt.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem("1", "All Items", True, "1"), New DevExpress.XtraEditors.Controls.RadioGroupItem("2", "Is Service", True, "2"), New DevExpress.XtraEditors.Controls.RadioGroupItem("3", "Not Is Service", True, "3")})
        Me.rgIsServiceCostRpt.Size = New System.Drawing.Size(339, 27)
        Me.rgIsServiceCostRpt.TabIndex = 73
        '
        'btnRefreshCostReport
        '
        Me.btnRefreshCostReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshCostReport.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnRefreshCostReport.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnRefreshCostReport.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnRefreshCostReport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnRefreshCostReport.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRefreshCostReport.Appearance.Options.UseBackColor = True
        Me.btnRefreshCostReport.Appearance.Options.UseBorderColor = True
        Me.btnRefreshCostReport.Appearance.Options.UseFont = True
        Me.btnRefreshCostReport.Appearance.Options.UseForeColor = True
        Me.btnRefreshCostReport.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshCostReport.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRefreshCostReport.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRefreshCostReport.AppearanceHovered.Options.UseBackColor = True
        Me.btnRefreshCostReport.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRefreshCostReport.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRefreshCostReport.Location = New System.Drawing.Point(556, 33)
        Me.btnRefreshCostReport.Name = "btnRefreshCostReport"
        Me.btnRefreshCostReport.Size = New System.Drawing.Size(100, 33)
        Me.btnRefreshCostReport.TabIndex = 72
        Me.btnRefreshCostReport.Text = "Refresh"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(3, 12)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(59, 18)
        Me.LabelControl9.TabIndex = 70
        Me.LabelControl9.Text = "Category"
        '
        'LookUpCategory
        '
        Me.LookUpCategory.Location = New System.Drawing.Point(68, 9)
        Me.LookUpCategory.Name = "LookUpCategory"
        Me.LookUpCategory.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookUpCategory.Properties.Appearance.Options.UseFont = True
        Me.LookUpCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpCategory.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Cat_id", "Cat_id", 5, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Cat_name", "Cat. name", 30, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpCategory.Properties.DisplayMember = "Cat_name"
        Me.LookUpCategory.Properties.NullText = ""
        Me.LookUpCategory.Properties.PopupSizeable = False
        Me.LookUpCategory.Properties.ValueMember = "Cat_id"
        Me.LookUpCategory.Size = New System.Drawing.Size(186, 24)
        Me.LookUpCategory.TabIndex = 69
        '
        'btnCloseCostReport
        '
        Me.btnCloseCostReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseCostReport.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCloseCostReport.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCloseCostReport.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCloseCostReport.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnCloseCostReport.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCloseCostReport.Appearance.Options.UseBackColor = True
        Me.btnCloseCostReport.Appearance.Options.UseBorderColor = True
        Me.btnCloseCostReport.Appearance.Options.UseFont = True
        Me.btnCloseCostReport.Appearance.Options.UseForeColor = True
        Me.btnCloseCostReport.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCloseCostReport.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
    End Sub

End Class
