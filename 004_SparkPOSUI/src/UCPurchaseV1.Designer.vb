<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCPurchaseV1
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPurchaseV1))
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.btnSaveLayout = New DevExpress.XtraEditors.SimpleButton()
        Me.grdPurchase = New DevExpress.XtraGrid.GridControl()
        Me.grdviewPurchase = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInv_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoicetype_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOSStation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_sysref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSysRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_user_ref = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContact_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_curr = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_rate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_total = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_disc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_discpercent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_vat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_remark = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_status = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsPosted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkPeriod_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreateDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEditedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDeleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComputerName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRound = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrSymbol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceTypeCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colinv_gtotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dteTillDate = New DevExpress.XtraEditors.DateEdit()
        Me.dteFromDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTillDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblFromDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblPOSStation = New DevExpress.XtraEditors.LabelControl()
        Me.btnClearFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtSysref = New DevExpress.XtraEditors.TextEdit()
        Me.lookupPOSStation = New DevExpress.XtraEditors.LookUpEdit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.grdPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdviewPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSysref.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnSaveLayout)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grdPurchase)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.MinSize = 50
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1095, 533)
        Me.SplitContainerControl1.SplitterPosition = 343
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'btnSaveLayout
        '
        Me.btnSaveLayout.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSaveLayout.Appearance.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnSaveLayout.Appearance.BackColor2 = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnSaveLayout.Appearance.BorderColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.btnSaveLayout.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveLayout.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveLayout.Appearance.Options.UseBackColor = True
        Me.btnSaveLayout.Appearance.Options.UseBorderColor = True
        Me.btnSaveLayout.Appearance.Options.UseFont = True
        Me.btnSaveLayout.Appearance.Options.UseForeColor = True
        Me.btnSaveLayout.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveLayout.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveLayout.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveLayout.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveLayout.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveLayout.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnSaveLayout.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnSaveLayout.ImageOptions.Image = CType(resources.GetObject("btnSaveLayout.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSaveLayout.Location = New System.Drawing.Point(619, 89)
        Me.btnSaveLayout.Name = "btnSaveLayout"
        Me.btnSaveLayout.Size = New System.Drawing.Size(118, 24)
        Me.btnSaveLayout.TabIndex = 46
        Me.btnSaveLayout.Text = "Save Layout"
        '
        'grdPurchase
        '
        Me.grdPurchase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPurchase.Location = New System.Drawing.Point(0, 84)
        Me.grdPurchase.MainView = Me.grdviewPurchase
        Me.grdPurchase.Name = "grdPurchase"
        Me.grdPurchase.Size = New System.Drawing.Size(747, 449)
        Me.grdPurchase.TabIndex = 1
        Me.grdPurchase.UseEmbeddedNavigator = True
        Me.grdPurchase.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdviewPurchase})
        '
        'grdviewPurchase
        '
        Me.grdviewPurchase.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewPurchase.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewPurchase.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewPurchase.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdviewPurchase.Appearance.FocusedCell.Options.UseFont = True
        Me.grdviewPurchase.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewPurchase.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewPurchase.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewPurchase.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdviewPurchase.Appearance.FocusedRow.Options.UseFont = True
        Me.grdviewPurchase.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdviewPurchase.Appearance.FooterPanel.Options.UseFont = True
        Me.grdviewPurchase.Appearance.FooterPanel.Options.UseTextOptions = True
        Me.grdviewPurchase.Appearance.FooterPanel.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.grdviewPurchase.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdviewPurchase.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdviewPurchase.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.grdviewPurchase.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdviewPurchase.Appearance.SelectedRow.Options.UseFont = True
        Me.grdviewPurchase.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInv_id, Me.colInvoicetype_id, Me.colPOSStation, Me.colinv_sysref, Me.colSysRef, Me.colinv_user_ref, Me.colAccount_id, Me.colContact_id, Me.colinv_curr, Me.colinv_rate, Me.colinv_total, Me.colinv_disc, Me.colinv_discpercent, Me.colinv_vat, Me.colinv_remark, Me.colinv_status, Me.colIsPosted, Me.colWorkPeriod_Id, Me.colCreateBy, Me.colCreateDate, Me.colEditedBy, Me.colEditedDate, Me.colDeleted, Me.colComputerName, Me.colRound, Me.colStatus, Me.colCurrCode, Me.colCurrName, Me.colCurrSymbol, Me.colInvoiceTypeCode, Me.colinv_gtotal})
        Me.grdviewPurchase.GridControl = Me.grdPurchase
        Me.grdviewPurchase.Name = "grdviewPurchase"
        Me.grdviewPurchase.OptionsBehavior.Editable = False
        Me.grdviewPurchase.OptionsBehavior.ReadOnly = True
        Me.grdviewPurchase.OptionsView.ShowFooter = True
        '
        'colInv_id
        '
        Me.colInv_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colInv_id.AppearanceCell.Options.UseFont = True
        Me.colInv_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colInv_id.AppearanceHeader.Options.UseFont = True
        Me.colInv_id.FieldName = "Inv_id"
        Me.colInv_id.Name = "colInv_id"
        '
        'colInvoicetype_id
        '
        Me.colInvoicetype_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colInvoicetype_id.AppearanceCell.Options.UseFont = True
        Me.colInvoicetype_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colInvoicetype_id.AppearanceHeader.Options.UseFont = True
        Me.colInvoicetype_id.FieldName = "Invoicetype_id"
        Me.colInvoicetype_id.Name = "colInvoicetype_id"
        '
        'colPOSStation
        '
        Me.colPOSStation.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colPOSStation.AppearanceCell.Options.UseFont = True
        Me.colPOSStation.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colPOSStation.AppearanceHeader.Options.UseFont = True
        Me.colPOSStation.Caption = "POSStation"
        Me.colPOSStation.FieldName = "POSStation"
        Me.colPOSStation.Name = "colPOSStation"
        '
        'colinv_sysref
        '
        Me.colinv_sysref.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_sysref.AppearanceCell.Options.UseFont = True
        Me.colinv_sysref.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_sysref.AppearanceHeader.Options.UseFont = True
        Me.colinv_sysref.Caption = "Ref."
        Me.colinv_sysref.FieldName = "inv_sysref"
        Me.colinv_sysref.Name = "colinv_sysref"
        Me.colinv_sysref.Width = 151
        '
        'colSysRef
        '
        Me.colSysRef.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colSysRef.AppearanceCell.Options.UseFont = True
        Me.colSysRef.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colSysRef.AppearanceHeader.Options.UseFont = True
        Me.colSysRef.Caption = "Ref."
        Me.colSysRef.FieldName = "SysRef"
        Me.colSysRef.Name = "colSysRef"
        Me.colSysRef.Visible = True
        Me.colSysRef.VisibleIndex = 1
        Me.colSysRef.Width = 134
        '
        'colinv_user_ref
        '
        Me.colinv_user_ref.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_user_ref.AppearanceCell.Options.UseFont = True
        Me.colinv_user_ref.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_user_ref.AppearanceHeader.Options.UseFont = True
        Me.colinv_user_ref.FieldName = "inv_user_ref"
        Me.colinv_user_ref.Name = "colinv_user_ref"
        '
        'colAccount_id
        '
        Me.colAccount_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colAccount_id.AppearanceCell.Options.UseFont = True
        Me.colAccount_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colAccount_id.AppearanceHeader.Options.UseFont = True
        Me.colAccount_id.FieldName = "Account_id"
        Me.colAccount_id.Name = "colAccount_id"
        '
        'colContact_id
        '
        Me.colContact_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colContact_id.AppearanceCell.Options.UseFont = True
        Me.colContact_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colContact_id.AppearanceHeader.Options.UseFont = True
        Me.colContact_id.FieldName = "Contact_id"
        Me.colContact_id.Name = "colContact_id"
        '
        'colinv_curr
        '
        Me.colinv_curr.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_curr.AppearanceCell.Options.UseFont = True
        Me.colinv_curr.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_curr.AppearanceHeader.Options.UseFont = True
        Me.colinv_curr.FieldName = "inv_curr"
        Me.colinv_curr.Name = "colinv_curr"
        '
        'colinv_rate
        '
        Me.colinv_rate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_rate.AppearanceCell.Options.UseFont = True
        Me.colinv_rate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_rate.AppearanceHeader.Options.UseFont = True
        Me.colinv_rate.FieldName = "inv_rate"
        Me.colinv_rate.Name = "colinv_rate"
        '
        'colinv_total
        '
        Me.colinv_total.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_total.AppearanceCell.Options.UseFont = True
        Me.colinv_total.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_total.AppearanceHeader.Options.UseFont = True
        Me.colinv_total.Caption = "Total"
        Me.colinv_total.DisplayFormat.FormatString = "n2"
        Me.colinv_total.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_total.FieldName = "inv_total"
        Me.colinv_total.Name = "colinv_total"
        Me.colinv_total.Visible = True
        Me.colinv_total.VisibleIndex = 4
        Me.colinv_total.Width = 62
        '
        'colinv_disc
        '
        Me.colinv_disc.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_disc.AppearanceCell.Options.UseFont = True
        Me.colinv_disc.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_disc.AppearanceHeader.Options.UseFont = True
        Me.colinv_disc.Caption = "Discount"
        Me.colinv_disc.DisplayFormat.FormatString = "n2"
        Me.colinv_disc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_disc.FieldName = "inv_disc"
        Me.colinv_disc.Name = "colinv_disc"
        Me.colinv_disc.Visible = True
        Me.colinv_disc.VisibleIndex = 5
        Me.colinv_disc.Width = 70
        '
        'colinv_discpercent
        '
        Me.colinv_discpercent.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_discpercent.AppearanceCell.Options.UseFont = True
        Me.colinv_discpercent.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_discpercent.AppearanceHeader.Options.UseFont = True
        Me.colinv_discpercent.FieldName = "inv_discpercent"
        Me.colinv_discpercent.Name = "colinv_discpercent"
        '
        'colinv_vat
        '
        Me.colinv_vat.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_vat.AppearanceCell.Options.UseFont = True
        Me.colinv_vat.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_vat.AppearanceHeader.Options.UseFont = True
        Me.colinv_vat.Caption = "VAT"
        Me.colinv_vat.DisplayFormat.FormatString = "n2"
        Me.colinv_vat.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_vat.FieldName = "inv_vat"
        Me.colinv_vat.Name = "colinv_vat"
        Me.colinv_vat.Visible = True
        Me.colinv_vat.VisibleIndex = 6
        Me.colinv_vat.Width = 50
        '
        'colinv_remark
        '
        Me.colinv_remark.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_remark.AppearanceCell.Options.UseFont = True
        Me.colinv_remark.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_remark.AppearanceHeader.Options.UseFont = True
        Me.colinv_remark.Caption = "Remark"
        Me.colinv_remark.FieldName = "inv_remark"
        Me.colinv_remark.Name = "colinv_remark"
        Me.colinv_remark.Width = 126
        '
        'colinv_status
        '
        Me.colinv_status.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_status.AppearanceCell.Options.UseFont = True
        Me.colinv_status.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_status.AppearanceHeader.Options.UseFont = True
        Me.colinv_status.Caption = "Status"
        Me.colinv_status.FieldName = "inv_status"
        Me.colinv_status.Name = "colinv_status"
        '
        'colIsPosted
        '
        Me.colIsPosted.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colIsPosted.AppearanceCell.Options.UseFont = True
        Me.colIsPosted.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colIsPosted.AppearanceHeader.Options.UseFont = True
        Me.colIsPosted.FieldName = "IsPosted"
        Me.colIsPosted.Name = "colIsPosted"
        '
        'colWorkPeriod_Id
        '
        Me.colWorkPeriod_Id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colWorkPeriod_Id.AppearanceCell.Options.UseFont = True
        Me.colWorkPeriod_Id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colWorkPeriod_Id.AppearanceHeader.Options.UseFont = True
        Me.colWorkPeriod_Id.FieldName = "WorkPeriod_Id"
        Me.colWorkPeriod_Id.Name = "colWorkPeriod_Id"
        '
        'colCreateBy
        '
        Me.colCreateBy.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCreateBy.AppearanceCell.Options.UseFont = True
        Me.colCreateBy.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colCreateBy.AppearanceHeader.Options.UseFont = True
        Me.colCreateBy.FieldName = "CreateBy"
        Me.colCreateBy.Name = "colCreateBy"
        '
        'colCreateDate
        '
        Me.colCreateDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCreateDate.AppearanceCell.Options.UseFont = True
        Me.colCreateDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colCreateDate.AppearanceHeader.Options.UseFont = True
        Me.colCreateDate.FieldName = "CreateDate"
        Me.colCreateDate.Name = "colCreateDate"
        '
        'colEditedBy
        '
        Me.colEditedBy.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colEditedBy.AppearanceCell.Options.UseFont = True
        Me.colEditedBy.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colEditedBy.AppearanceHeader.Options.UseFont = True
        Me.colEditedBy.FieldName = "EditedBy"
        Me.colEditedBy.Name = "colEditedBy"
        '
        'colEditedDate
        '
        Me.colEditedDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colEditedDate.AppearanceCell.Options.UseFont = True
        Me.colEditedDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colEditedDate.AppearanceHeader.Options.UseFont = True
        Me.colEditedDate.FieldName = "EditedDate"
        Me.colEditedDate.Name = "colEditedDate"
        '
        'colDeleted
        '
        Me.colDeleted.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colDeleted.AppearanceCell.Options.UseFont = True
        Me.colDeleted.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colDeleted.AppearanceHeader.Options.UseFont = True
        Me.colDeleted.FieldName = "Deleted"
        Me.colDeleted.Name = "colDeleted"
        '
        'colComputerName
        '
        Me.colComputerName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colComputerName.AppearanceCell.Options.UseFont = True
        Me.colComputerName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colComputerName.AppearanceHeader.Options.UseFont = True
        Me.colComputerName.FieldName = "ComputerName"
        Me.colComputerName.Name = "colComputerName"
        '
        'colRound
        '
        Me.colRound.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colRound.AppearanceCell.Options.UseFont = True
        Me.colRound.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colRound.AppearanceHeader.Options.UseFont = True
        Me.colRound.Caption = "Round"
        Me.colRound.DisplayFormat.FormatString = "n2"
        Me.colRound.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colRound.FieldName = "Round"
        Me.colRound.Name = "colRound"
        Me.colRound.Visible = True
        Me.colRound.VisibleIndex = 7
        Me.colRound.Width = 56
        '
        'colStatus
        '
        Me.colStatus.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colStatus.AppearanceCell.Options.UseFont = True
        Me.colStatus.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colStatus.AppearanceHeader.Options.UseFont = True
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 2
        Me.colStatus.Width = 54
        '
        'colCurrCode
        '
        Me.colCurrCode.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCurrCode.AppearanceCell.Options.UseFont = True
        Me.colCurrCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colCurrCode.AppearanceHeader.Options.UseFont = True
        Me.colCurrCode.FieldName = "CurrCode"
        Me.colCurrCode.Name = "colCurrCode"
        '
        'colCurrName
        '
        Me.colCurrName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCurrName.AppearanceCell.Options.UseFont = True
        Me.colCurrName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colCurrName.AppearanceHeader.Options.UseFont = True
        Me.colCurrName.FieldName = "CurrName"
        Me.colCurrName.Name = "colCurrName"
        '
        'colCurrSymbol
        '
        Me.colCurrSymbol.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCurrSymbol.AppearanceCell.Options.UseFont = True
        Me.colCurrSymbol.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colCurrSymbol.AppearanceHeader.Options.UseFont = True
        Me.colCurrSymbol.Caption = "Currency"
        Me.colCurrSymbol.FieldName = "CurrSymbol"
        Me.colCurrSymbol.Name = "colCurrSymbol"
        Me.colCurrSymbol.Visible = True
        Me.colCurrSymbol.VisibleIndex = 3
        Me.colCurrSymbol.Width = 82
        '
        'colInvoiceTypeCode
        '
        Me.colInvoiceTypeCode.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colInvoiceTypeCode.AppearanceCell.Options.UseFont = True
        Me.colInvoiceTypeCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colInvoiceTypeCode.AppearanceHeader.Options.UseFont = True
        Me.colInvoiceTypeCode.Caption = "Code"
        Me.colInvoiceTypeCode.FieldName = "InvoiceTypeCode"
        Me.colInvoiceTypeCode.Name = "colInvoiceTypeCode"
        Me.colInvoiceTypeCode.Visible = True
        Me.colInvoiceTypeCode.VisibleIndex = 0
        Me.colInvoiceTypeCode.Width = 44
        '
        'colinv_gtotal
        '
        Me.colinv_gtotal.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colinv_gtotal.AppearanceCell.Options.UseFont = True
        Me.colinv_gtotal.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.colinv_gtotal.AppearanceHeader.Options.UseFont = True
        Me.colinv_gtotal.Caption = "G. Total"
        Me.colinv_gtotal.DisplayFormat.FormatString = "n2"
        Me.colinv_gtotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colinv_gtotal.FieldName = "inv_gtotal"
        Me.colinv_gtotal.Name = "colinv_gtotal"
        Me.colinv_gtotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "inv_gtotal", "{0:n2}")})
        Me.colinv_gtotal.Visible = True
        Me.colinv_gtotal.VisibleIndex = 8
        Me.colinv_gtotal.Width = 140
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.ShowCaption = False
        Me.GroupControl1.Size = New System.Drawing.Size(747, 84)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "GroupControl1"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.dteTillDate)
        Me.GroupControl2.Controls.Add(Me.dteFromDate)
        Me.GroupControl2.Controls.Add(Me.btnFilter)
        Me.GroupControl2.Controls.Add(Me.lblTillDate)
        Me.GroupControl2.Controls.Add(Me.lblFromDate)
        Me.GroupControl2.Controls.Add(Me.lblPOSStation)
        Me.GroupControl2.Controls.Add(Me.btnClearFilter)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtSysref)
        Me.GroupControl2.Controls.Add(Me.lookupPOSStation)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(747, 83)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "GroupControl2"
        '
        'dteTillDate
        '
        Me.dteTillDate.EditValue = Nothing
        Me.dteTillDate.Location = New System.Drawing.Point(307, 31)
        Me.dteTillDate.Name = "dteTillDate"
        Me.dteTillDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dteTillDate.Properties.Appearance.Options.UseFont = True
        Me.dteTillDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteTillDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteTillDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteTillDate.Properties.ShowOk = DevExpress.Utils.DefaultBoolean.[False]
        Me.dteTillDate.Size = New System.Drawing.Size(136, 20)
        Me.dteTillDate.TabIndex = 47
        Me.dteTillDate.UpdateSelectionWhenNavigating = True
        '
        'dteFromDate
        '
        Me.dteFromDate.EditValue = Nothing
        Me.dteFromDate.Location = New System.Drawing.Point(88, 31)
        Me.dteFromDate.Name = "dteFromDate"
        Me.dteFromDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.dteFromDate.Properties.Appearance.Options.UseFont = True
        Me.dteFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteFromDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dteFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.dteFromDate.Size = New System.Drawing.Size(136, 20)
        Me.dteFromDate.TabIndex = 46
        Me.dteFromDate.UpdateSelectionWhenNavigating = True
        '
        'btnFilter
        '
        Me.btnFilter.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnFilter.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnFilter.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnFilter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilter.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnFilter.Appearance.Options.UseBackColor = True
        Me.btnFilter.Appearance.Options.UseBorderColor = True
        Me.btnFilter.Appearance.Options.UseFont = True
        Me.btnFilter.Appearance.Options.UseForeColor = True
        Me.btnFilter.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnFilter.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnFilter.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnFilter.AppearanceHovered.Options.UseBackColor = True
        Me.btnFilter.AppearanceHovered.Options.UseBorderColor = True
        Me.btnFilter.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnFilter.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnFilter.ImageOptions.Image = CType(resources.GetObject("btnFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilter.Location = New System.Drawing.Point(449, 5)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(120, 33)
        Me.btnFilter.TabIndex = 45
        Me.btnFilter.Text = "Filter"
        '
        'lblTillDate
        '
        Me.lblTillDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTillDate.Appearance.Options.UseFont = True
        Me.lblTillDate.Location = New System.Drawing.Point(230, 34)
        Me.lblTillDate.Name = "lblTillDate"
        Me.lblTillDate.Size = New System.Drawing.Size(44, 14)
        Me.lblTillDate.TabIndex = 44
        Me.lblTillDate.Text = "Till Date"
        '
        'lblFromDate
        '
        Me.lblFromDate.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromDate.Appearance.Options.UseFont = True
        Me.lblFromDate.Location = New System.Drawing.Point(3, 34)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(57, 14)
        Me.lblFromDate.TabIndex = 41
        Me.lblFromDate.Text = "From Date"
        '
        'lblPOSStation
        '
        Me.lblPOSStation.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOSStation.Appearance.Options.UseFont = True
        Me.lblPOSStation.Location = New System.Drawing.Point(230, 8)
        Me.lblPOSStation.Name = "lblPOSStation"
        Me.lblPOSStation.Size = New System.Drawing.Size(66, 14)
        Me.lblPOSStation.TabIndex = 37
        Me.lblPOSStation.Text = "POS Station"
        '
        'btnClearFilter
        '
        Me.btnClearFilter.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearFilter.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClearFilter.Appearance.Options.UseBackColor = True
        Me.btnClearFilter.Appearance.Options.UseBorderColor = True
        Me.btnClearFilter.Appearance.Options.UseFont = True
        Me.btnClearFilter.Appearance.Options.UseForeColor = True
        Me.btnClearFilter.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnClearFilter.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnClearFilter.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnClearFilter.AppearanceHovered.Options.UseBackColor = True
        Me.btnClearFilter.AppearanceHovered.Options.UseBorderColor = True
        Me.btnClearFilter.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.btnClearFilter.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[False]
        Me.btnClearFilter.ImageOptions.Image = CType(resources.GetObject("btnClearFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClearFilter.Location = New System.Drawing.Point(449, 44)
        Me.btnClearFilter.Name = "btnClearFilter"
        Me.btnClearFilter.Size = New System.Drawing.Size(120, 33)
        Me.btnClearFilter.TabIndex = 33
        Me.btnClearFilter.Text = "Clear"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(3, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(79, 14)
        Me.LabelControl5.TabIndex = 22
        Me.LabelControl5.Text = "Sys. reference"
        '
        'txtSysref
        '
        Me.txtSysref.Location = New System.Drawing.Point(88, 5)
        Me.txtSysref.Name = "txtSysref"
        Me.txtSysref.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.txtSysref.Properties.Appearance.Options.UseFont = True
        Me.txtSysref.Size = New System.Drawing.Size(136, 20)
        Me.txtSysref.TabIndex = 21
        '
        'lookupPOSStation
        '
        Me.lookupPOSStation.Location = New System.Drawing.Point(307, 5)
        Me.lookupPOSStation.Name = "lookupPOSStation"
        Me.lookupPOSStation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lookupPOSStation.Properties.Appearance.Options.UseFont = True
        Me.lookupPOSStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.lookupPOSStation.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Near, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[True]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("POSName", "POS Name")})
        Me.lookupPOSStation.Properties.DisplayMember = "POSName"
        Me.lookupPOSStation.Properties.NullText = ""
        Me.lookupPOSStation.Properties.ValueMember = "ID"
        Me.lookupPOSStation.Size = New System.Drawing.Size(136, 20)
        Me.lookupPOSStation.TabIndex = 36
        '
        'UCPurchaseV1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "UCPurchaseV1"
        Me.Size = New System.Drawing.Size(1095, 533)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.grdPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdviewPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSysref.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents grdPurchase As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdviewPurchase As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents colInv_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoicetype_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOSStation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_sysref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_user_ref As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContact_id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_curr As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_rate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_total As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_disc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_discpercent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_vat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_gtotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_remark As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colinv_status As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsPosted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkPeriod_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreateDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDeleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComputerName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRound As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrSymbol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceTypeCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSysref As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnClearFilter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblPOSStation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lookupPOSStation As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblTillDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFromDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFilter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dteTillDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colSysRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnSaveLayout As DevExpress.XtraEditors.SimpleButton
End Class
