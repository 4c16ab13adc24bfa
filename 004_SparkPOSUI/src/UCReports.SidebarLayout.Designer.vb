Partial Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        
        Me.btnItemSalesRpt.Location = New System.Drawing.Point(5, 23)
        Me.btnItemSalesRpt.Name = "btnItemSalesRpt"
        Me.btnItemSalesRpt.Size = New System.Drawing.Size(177, 33)
        Me.btnItemSalesRpt.TabIndex = 9
        Me.btnItemSalesRpt.Text = "Item Sales Report"
        '
        'btnWorkPeriodRpt
        '
        Me.btnWorkPeriodRpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnWorkPeriodRpt.Appearance.BackColor = System.Drawing.Color.White
        Me.btnWorkPeriodRpt.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnWorkPeriodRpt.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnWorkPeriodRpt.Appearance.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWorkPeriodRpt.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnWorkPeriodRpt.Appearance.Options.UseBackColor = True
        Me.btnWorkPeriodRpt.Appearance.Options.UseBorderColor = True
        Me.btnWorkPeriodRpt.Appearance.Options.UseFont = True
        Me.btnWorkPeriodRpt.Appearance.Options.UseForeColor = True
        Me.btnWorkPeriodRpt.Appearance.Options.UseTextOptions = True
        Me.btnWorkPeriodRpt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnWorkPeriodRpt.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnWorkPeriodRpt.AppearanceHovered.Options.UseForeColor = True
        Me.btnWorkPeriodRpt.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnWorkPeriodRpt.AppearancePressed.Options.UseForeColor = True
        Me.btnWorkPeriodRpt.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnWorkPeriodRpt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnWorkPeriodRpt.Location = New System.Drawing.Point(5, 289)
        Me.btnWorkPeriodRpt.Name = "btnWorkPeriodRpt"
        Me.btnWorkPeriodRpt.Size = New System.Drawing.Size(177, 33)
        Me.btnWorkPeriodRpt.TabIndex = 8
        Me.btnWorkPeriodRpt.Text = "Work Period Report"
        Me.btnWorkPeriodRpt.Visible = False
        '
        'cmsItemStatisticsReport
        '
        Me.cmsItemStatisticsReport.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmItemStatisticsReportDesigner, Me.tsmItemStatisticsRestorDesigner})
        Me.cmsItemStatisticsReport.Name = "cmsItemSalesReport"
        Me.cmsItemStatisticsReport.Size = New System.Drawing.Size(163, 48)
        '
        'tsmItemStatisticsReportDesigner
        '
        Me.tsmItemStatisticsReportDesigner.Name = "tsmItemStatisticsReportDesigner"
        Me.tsmItemStatisticsReportDesigner.Size = New System.Drawing.Size(162, 22)
        Me.tsmItemStatisticsReportDesigner.Text = "Report Designer"
        '
        'tsmItemStatisticsRestorDesigner
        '
        Me.tsmItemStatisticsRestorDesigner.Name = "tsmItemStatisticsRestorDesigner"
        Me.tsmItemStatisticsRestorDesigner.Size = New System.Drawing.Size(162, 22)
        Me.tsmItemStatisticsRestorDesigner.Text = "Restore Designer"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl2.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl2.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Appearance.Options.UseBorderColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.btnShow)
        Me.GroupControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Left
        Me.GroupControl2.Location = New System.Drawing.Point(231, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(38, 533)
        Me.GroupControl2.TabIndex = 15
        Me.GroupControl2.Text = "GroupControl2"
        Me.GroupControl2.Visible = False
        '
        'btnShow
        '
        Me.btnShow.Appearance.BackColor = System.Drawing.Color.White
        Me.btnShow.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btnShow.Appearance.BorderColor = System.Drawing.Color.White
        Me.btnShow.Appearance.Font = New System.Drawing.Font("Gill Sans Ultra Bold", 12.75!)
        Me.btnShow.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.btnShow.Appearance.Options.UseBackColor = True
        Me.btnShow.Appearance.Options.UseBorderColor = True
        Me.btnShow.Appearance.Options.UseFont = True
        Me.btnShow.Appearance.Options.UseForeColor = True
        Me.btnShow.Appearance.Options.UseTextOptions = True
        Me.btnShow.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.btnShow.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.btnShow.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnShow.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnShow.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnShow.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnShow.AppearanceHovered.Options.UseBackColor = True
        Me.btnShow.AppearanceHovered.Options.UseBorderColor = True
        Me.btnShow.AppearanceHovered.Options.UseForeColor = True
        Me.btnShow.AppearancePressed.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnShow.AppearancePressed.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnShow.AppearancePressed.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnShow.AppearancePressed.ForeColor = System.Drawing.Color.White
        Me.btnShow.AppearancePressed.Options.UseBackColor = True
        Me.btnShow.AppearancePressed.Options.UseBorderColor = True
        Me.btnShow.AppearancePressed.Options.UseForeColor = True
        Me.btnShow.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnShow.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnShow.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnShow.Location = New System.Drawing.Point(0, 0)
        Me.btnShow.Name = "btnShow"
        Me.btnShow.Size = New System.Drawing.Size(38, 533)
        Me.btnShow.TabIndex = 8
        Me.btnShow.Text = "> >"
        '
        'UCReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.XtraTabPage)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "UCReports"
        Me.Size = New System.Drawing.Size(1146, 533)
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabPage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage.ResumeLayout(False)
        Me.pgItemSalesRpt.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.cmsItemSalesReport.ResumeLayout(False)
        CType(Me.lookupItemSalesWP.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteItemSalesTill.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteItemSalesTill.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteItemSalesFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteItemSalesFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgWorkPeriodRpt.ResumeLayout(False)
        CType(Me.PanelSettings, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSettings.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.lookupWorkPeriod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgListOfInvoicesRpt.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.LookupTransactionType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInvoiceListFrom.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInvoiceListFrom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInvoiceListTill.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteInvoiceListTill.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.DocumentViewerInvoiceList.ResumeLayout(False)
        Me.DocumentViewerInvoiceList.PerformLayout()
        CType(Me.DocumentViewerBarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintPreviewRepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgListOfAccountsRpt.ResumeLayout(False)
        CType(Me.PanelControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl7.ResumeLayout(False)
        CType(Me.PanelControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl6.ResumeLayout(False)
        Me.pgZReport.ResumeLayout(False)
        Me.SidePanel2.ResumeLayout(False)
        Me.SidePanel2.PerformLayout()
        Me.cmsZReport.ResumeLayout(False)
        CType(Me.dteSearchZrpt.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteSearchZrpt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdWorkPeriodZrpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewWorkPeriodZrpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SidePanel1.ResumeLayout(False)
        Me.pgCostReport.ResumeLayout(False)
        Me.DocumentViewerCostReport.ResumeLayout(False)
        Me.DocumentViewerCostReport.PerformLayout()
        CType(Me.PanelControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl8.ResumeLayout(False)
        Me.PanelControl8.PerformLayout()
        CType(Me.rgIsServiceCostRpt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpCategory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pgItemStatistics.ResumeLayout(False)
        Me.DocumentViewerItemStatistics.ResumeLayout(False)
        Me.DocumentViewerItemStatistics.PerformLayout()
        CType(Me.PanelControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl9.ResumeLayout(False)
        Me.PanelControl9.PerformLayout()
        CType(Me.cboUsersItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemsItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromItemStatistics.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillItemStatistics.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rgIsServiceItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCategoryItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTransTypeItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPOSstationItemStatistics.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.cmsItemStatisticsReport.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
