Partial Class UCReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboCategoryItemStatistics As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboItemsItemStatistics As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboTransTypeItemStatistics As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents cboPOSstationItemStatistics As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents btnDesingerItemStatistics As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmsItemStatisticsReport As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmItemStatisticsReportDesigner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmItemStatisticsRestorDesigner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboUsersItemStatistics As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents btnHide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnShow As DevExpress.XtraEditors.SimpleButton
End Class
