Partial Class UCVoucher
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCVoucher))
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRV = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPV = New DevExpress.XtraEditors.SimpleButton()
        Me.btnJV = New DevExpress.XtraEditors.SimpleButton()
        Me.grdJV = New DevExpress.XtraGrid.GridControl()
        Me.grdViewJV = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colJv_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJvType_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditJVType = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colSysRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditAccount = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colCurr_id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemLookUpEditCurr = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCheckValueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCheck = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.cboUsers = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.RepositoryItemGridLookUpEditJvType = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.RepositoryItemGridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dteTillDate = New DevExpress.XtraEditors.DateEdit()
        Me.dteFromDate = New DevExpress.XtraEditors.DateEdit()
        Me.btnFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTillDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblFromDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblJvType = New DevExpress.XtraEditors.LabelControl()
        Me.LookupJvType = New DevExpress.XtraEditors.LookUpEdit()
        Me.lblPOSStation = New DevExpress.XtraEditors.LabelControl()
        Me.btnClearFilter = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtFilterSysref = New DevExpress.XtraEditors.TextEdit()
        Me.lookupPOSStation = New DevExpress.XtraEditors.LookUpEdit()
        Me.NavigationFrame1 = New DevExpress.XtraBars.Navigation.NavigationFrame()
        Me.pgList = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.pgDetail = New DevExpress.XtraBars.Navigation.NavigationPage()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.spnBalanceThirdParty = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.spnAmount = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblCheckValueDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblCheckNb = New DevExpress.XtraEditors.LabelControl()
        Me.txtCheckNumber = New DevExpress.XtraEditors.TextEdit()
        Me.dteCheckValueDate = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LookUpAccount = New DevExpress.XtraEditors.LookUpEdit()
        Me.LookUpThirdParty = New DevExpress.XtraEditors.LookUpEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtManRef = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.lblHeader = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl29 = New DevExpress.XtraEditors.LabelControl()
        Me.spnRate = New DevExpress.XtraEditors.SpinEdit()
        Me.LookUpCurr = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtSysRef = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton()
        Me.dteValueDate = New DevExpress.XtraEditors.DateEdit()
        Me.chkIsCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.colAutoGenerated = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.grdJV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewJV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditJVType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditAccount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemLookUpEditCurr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEditJvType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookupJvType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFilterSysref.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigationFrame1.SuspendLayout()
        Me.pgList.SuspendLayout()
        Me.pgDetail.SuspendLayout()
        CType(Me.spnBalanceThirdParty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteCheckValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteCheckValueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpThirdParty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spnRate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LookUpCurr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSysRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteValueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIsCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TileItem1
        '
        Me.TileItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TileItem1.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.TileItem1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.TileItem1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement3.Text = ""
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem1.Elements.Add(TileItemElement3)
        TileItemFrame2.Animation = DevExpress.XtraEditors.TileItemContentAnimationType.SegmentedFade
        TileItemFrame2.Appearance.BackColor = System.Drawing.Color.Salmon
        TileItemFrame2.Appearance.Options.UseBackColor = True
        TileItemElement1.Image = My.Resources.Resources.Clock
        TileItemElement1.Text = ""
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame2.Elements.Add(TileItemElement1)
        TileItemFrame2.Image = My.Resources.Resources.Clock
        TileItemFrame1.Animation = DevExpress.XtraEditors.TileItemContentAnimationType.Fade
        TileItemFrame1.Appearance.BackColor = System.Drawing.Color.Salmon
        TileItemFrame1.Appearance.BackColor2 = System.Drawing.Color.Salmon
        TileItemFrame1.Appearance.Options.UseBackColor = True
        TileItemElement5.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        TileItemElement5.Appearance.Hovered.Options.UseFont = True
        TileItemElement5.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement5.Appearance.Hovered.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement5.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement5.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        TileItemElement5.Appearance.Normal.Options.UseFont = True
        TileItemElement5.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement5.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement5.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement5.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        TileItemElement5.Appearance.Selected.Options.UseFont = True
        TileItemElement5.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement5.Appearance.Selected.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement5.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement5.MaxWidth = 160
        TileItemElement5.Text = "Check In"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemElement5.TextLocation = New System.Drawing.Point(75, 0)
        TileItemElement6.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TileItemElement6.Appearance.Hovered.Options.UseFont = True
        TileItemElement6.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement6.Appearance.Hovered.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement6.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement6.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TileItemElement6.Appearance.Normal.Options.UseFont = True
        TileItemElement6.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement6.Appearance.Normal.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement6.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement6.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TileItemElement6.Appearance.Selected.Options.UseFont = True
        TileItemElement6.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement6.Appearance.Selected.TextOptions.Trimming = DevExpress.Utils.Trimming.EllipsisCharacter
        TileItemElement6.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement6.MaxWidth = 160
        TileItemElement6.Text = "Check in To Start Using POS"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemElement6.TextLocation = New System.Drawing.Point(75, 27)
        TileItemFrame1.Elements.Add(TileItemElement5)
        TileItemFrame1.Elements.Add(TileItemElement6)
        TileItemFrame1.Elements.Add(TileItemElement7)
        Me.TileItem1.Frames.Add(TileItemFrame2)
        Me.TileItem1.Frames.Add(TileItemFrame1)
        Me.TileItem1.Id = 0
        Me.TileItem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.TileItem1.Name = "TileItem1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.GroupControl1.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl1.Controls.Add(Me.btnDelete)
        Me.GroupControl1.Controls.Add(Me.btnEdit)
        Me.GroupControl1.Controls.Add(Me.btnRV)
        Me.GroupControl1.Controls.Add(Me.btnPV)
        Me.GroupControl1.Controls.Add(Me.btnJV)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(878, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(148, 536)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "GroupControl1"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.Appearance.Options.UseTextOptions = True
        Me.btnDelete.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnDelete.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnDelete.AppearanceHovered.Options.UseForeColor = True
        Me.btnDelete.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnDelete.AppearancePressed.Options.UseForeColor = True
        Me.btnDelete.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Location = New System.Drawing.Point(6, 49)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(81, 23)
        Me.btnDelete.TabIndex = 11
        Me.btnDelete.Text = "Delete"
        '
        'btnEdit
        '
        Me.btnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.btnEdit.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.btnEdit.Appearance.ForeColor = System.Drawing.Color.DarkBlue
        Me.btnEdit.Appearance.Options.UseBackColor = True
        Me.btnEdit.Appearance.Options.UseFont = True
        Me.btnEdit.Appearance.Options.UseForeColor = True
        Me.btnEdit.Appearance.Options.UseTextOptions = True
        Me.btnEdit.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.btnEdit.AppearanceHovered.ForeColor = System.Drawing.Color.Red
        Me.btnEdit.AppearanceHovered.Options.UseForeColor = True
        Me.btnEdit.AppearancePressed.ForeColor = System.Drawing.Color.Red
        Me.btnEdit.AppearancePressed.Options.UseForeColor = True
        Me.btnEdit.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.btnEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEdit.Location = New System.Drawing.Point(6, 20)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(81, 23)
        Me.btnEdit.TabIndex = 10
        Me.btnEdit.Text = "Edit"
        '
        'btnRV
        '
        Me.btnRV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRV.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnRV.Appearance.BackColor2 = System.Drawing.Color.DimGray
        Me.btnRV.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnRV.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnRV.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRV.Appearance.Options.UseBackColor = True
        Me.btnRV.Appearance.Options.UseBorderColor = True
        Me.btnRV.Appearance.Options.UseFont = True
        Me.btnRV.Appearance.Options.UseForeColor = True
        Me.btnRV.Appearance.Options.UseTextOptions = True
        Me.btnRV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnRV.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRV.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRV.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRV.AppearanceHovered.Options.UseBackColor = True
        Me.btnRV.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRV.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnRV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRV.Location = New System.Drawing.Point(6, 155)
        Me.btnRV.Name = "btnRV"
        Me.btnRV.Size = New System.Drawing.Size(137, 54)
        Me.btnRV.TabIndex = 2
        Me.btnRV.Text = "Receipt"
        '
        'btnPV
        '
        Me.btnPV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPV.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnPV.Appearance.BackColor2 = System.Drawing.Color.DimGray
        Me.btnPV.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnPV.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnPV.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPV.Appearance.Options.UseBackColor = True
        Me.btnPV.Appearance.Options.UseBorderColor = True
        Me.btnPV.Appearance.Options.UseFont = True
        Me.btnPV.Appearance.Options.UseForeColor = True
        Me.btnPV.Appearance.Options.UseTextOptions = True
        Me.btnPV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnPV.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPV.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPV.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPV.AppearanceHovered.Options.UseBackColor = True
        Me.btnPV.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPV.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPV.Location = New System.Drawing.Point(6, 95)
        Me.btnPV.Name = "btnPV"
        Me.btnPV.Size = New System.Drawing.Size(137, 54)
        Me.btnPV.TabIndex = 1
        Me.btnPV.Text = "Payment"
        '
        'btnJV
        '
        Me.btnJV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnJV.Appearance.BackColor = System.Drawing.Color.DimGray
        Me.btnJV.Appearance.BackColor2 = System.Drawing.Color.DimGray
        Me.btnJV.Appearance.BorderColor = System.Drawing.Color.DimGray
        Me.btnJV.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnJV.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnJV.Appearance.Options.UseBackColor = True
        Me.btnJV.Appearance.Options.UseBorderColor = True
        Me.btnJV.Appearance.Options.UseFont = True
        Me.btnJV.Appearance.Options.UseForeColor = True
        Me.btnJV.Appearance.Options.UseTextOptions = True
        Me.btnJV.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnJV.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnJV.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnJV.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnJV.AppearanceHovered.Options.UseBackColor = True
        Me.btnJV.AppearanceHovered.Options.UseBorderColor = True
        Me.btnJV.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnJV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnJV.Location = New System.Drawing.Point(6, 345)
        Me.btnJV.Name = "btnJV"
        Me.btnJV.Size = New System.Drawing.Size(137, 54)
        Me.btnJV.TabIndex = 0
        Me.btnJV.Text = "Journal Voucher"
        Me.btnJV.Visible = False
        '
        'grdJV
        '
        Me.grdJV.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdJV.Location = New System.Drawing.Point(0, 95)
        Me.grdJV.MainView = Me.grdViewJV
        Me.grdJV.Name = "grdJV"
        Me.grdJV.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboUsers, Me.RepositoryItemLookUpEditAccount, Me.RepositoryItemLookUpEditCurr, Me.RepositoryItemGridLookUpEditJvType, Me.RepositoryItemLookUpEditJVType, Me.RepositoryItemCheckEdit1})
        Me.grdJV.Size = New System.Drawing.Size(878, 441)
        Me.grdJV.TabIndex = 2
        Me.grdJV.UseEmbeddedNavigator = True
        Me.grdJV.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewJV})
        '
        'grdViewJV
        '
        Me.grdViewJV.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewJV.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewJV.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewJV.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewJV.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewJV.Appearance.FooterPanel.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewJV.Appearance.FooterPanel.ForeColor = System.Drawing.Color.Navy
        Me.grdViewJV.Appearance.FooterPanel.Options.UseFont = True
        Me.grdViewJV.Appearance.FooterPanel.Options.UseForeColor = True
        Me.grdViewJV.Appearance.HeaderPanel.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdViewJV.Appearance.HeaderPanel.Options.UseFont = True
        Me.grdViewJV.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.grdViewJV.Appearance.Row.Options.UseFont = True
        Me.grdViewJV.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewJV.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewJV.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.grdViewJV.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewJV.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewJV.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colJv_id, Me.colJvType_id, Me.colSysRef, Me.colValueDate, Me.colAccount, Me.colCurr_id, Me.colAmount, Me.colDescription, Me.colCheckNumber, Me.colCheckValueDate, Me.colIsCheck, Me.colAutoGenerated})
        Me.grdViewJV.GridControl = Me.grdJV
        Me.grdViewJV.Name = "grdViewJV"
        Me.grdViewJV.OptionsBehavior.Editable = False
        Me.grdViewJV.OptionsBehavior.ReadOnly = True
        Me.grdViewJV.OptionsView.ShowFooter = True
        Me.grdViewJV.OptionsView.ShowGroupPanel = False
        Me.grdViewJV.OptionsView.ShowIndicator = False
        Me.grdViewJV.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colJv_id
        '
        Me.colJv_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colJv_id.AppearanceCell.Options.UseFont = True
        Me.colJv_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJv_id.AppearanceHeader.Options.UseFont = True
        Me.colJv_id.Caption = "Jv_id"
        Me.colJv_id.FieldName = "Jv_id"
        Me.colJv_id.Name = "colJv_id"
        '
        'colJvType_id
        '
        Me.colJvType_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colJvType_id.AppearanceCell.Options.UseFont = True
        Me.colJvType_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colJvType_id.AppearanceHeader.Options.UseFont = True
        Me.colJvType_id.Caption = "JV Type"
        Me.colJvType_id.ColumnEdit = Me.RepositoryItemLookUpEditJVType
        Me.colJvType_id.FieldName = "JvType_id"
        Me.colJvType_id.Name = "colJvType_id"
        Me.colJvType_id.Visible = True
        Me.colJvType_id.VisibleIndex = 0
        Me.colJvType_id.Width = 60
        '
        'RepositoryItemLookUpEditJVType
        '
        Me.RepositoryItemLookUpEditJVType.AutoHeight = False
        Me.RepositoryItemLookUpEditJVType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEditJVType.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("JvType_id", "JvType_id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("JvName", "JvName")})
        Me.RepositoryItemLookUpEditJVType.DisplayMember = "JvName"
        Me.RepositoryItemLookUpEditJVType.Name = "RepositoryItemLookUpEditJVType"
        Me.RepositoryItemLookUpEditJVType.ValueMember = "JvType_id"
        '
        'colSysRef
        '
        Me.colSysRef.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colSysRef.AppearanceCell.Options.UseFont = True
        Me.colSysRef.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colSysRef.AppearanceHeader.Options.UseFont = True
        Me.colSysRef.Caption = "Sys. Ref"
        Me.colSysRef.FieldName = "SysRef"
        Me.colSysRef.Name = "colSysRef"
        Me.colSysRef.Visible = True
        Me.colSysRef.VisibleIndex = 1
        Me.colSysRef.Width = 67
        '
        'colValueDate
        '
        Me.colValueDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colValueDate.AppearanceCell.Options.UseFont = True
        Me.colValueDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colValueDate.AppearanceHeader.Options.UseFont = True
        Me.colValueDate.Caption = "Value Date"
        Me.colValueDate.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.colValueDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colValueDate.FieldName = "ValueDate"
        Me.colValueDate.Name = "colValueDate"
        Me.colValueDate.Visible = True
        Me.colValueDate.VisibleIndex = 2
        Me.colValueDate.Width = 99
        '
        'colAccount
        '
        Me.colAccount.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colAccount.AppearanceCell.Options.UseFont = True
        Me.colAccount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAccount.AppearanceHeader.Options.UseFont = True
        Me.colAccount.Caption = "Third Party"
        Me.colAccount.ColumnEdit = Me.RepositoryItemLookUpEditAccount
        Me.colAccount.FieldName = "ThirdParty_id"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 3
        Me.colAccount.Width = 108
        '
        'RepositoryItemLookUpEditAccount
        '
        Me.RepositoryItemLookUpEditAccount.AutoHeight = False
        Me.RepositoryItemLookUpEditAccount.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEditAccount.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Account_id", "Account_id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "AccountName")})
        Me.RepositoryItemLookUpEditAccount.DisplayMember = "AccountName"
        Me.RepositoryItemLookUpEditAccount.Name = "RepositoryItemLookUpEditAccount"
        Me.RepositoryItemLookUpEditAccount.ValueMember = "Account_id"
        '
        'colCurr_id
        '
        Me.colCurr_id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCurr_id.AppearanceCell.Options.UseFont = True
        Me.colCurr_id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCurr_id.AppearanceHeader.Options.UseFont = True
        Me.colCurr_id.Caption = "Curr."
        Me.colCurr_id.ColumnEdit = Me.RepositoryItemLookUpEditCurr
        Me.colCurr_id.FieldName = "Curr_id"
        Me.colCurr_id.Name = "colCurr_id"
        Me.colCurr_id.Visible = True
        Me.colCurr_id.VisibleIndex = 5
        '
        'RepositoryItemLookUpEditCurr
        '
        Me.RepositoryItemLookUpEditCurr.AutoHeight = False
        Me.RepositoryItemLookUpEditCurr.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemLookUpEditCurr.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Curr_id", "Curr_id"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrSymbol", "CurrSymbol")})
        Me.RepositoryItemLookUpEditCurr.DisplayMember = "CurrSymbol"
        Me.RepositoryItemLookUpEditCurr.Name = "RepositoryItemLookUpEditCurr"
        Me.RepositoryItemLookUpEditCurr.ValueMember = "Curr_id"
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colAmount.AppearanceCell.Options.UseFont = True
        Me.colAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colAmount.AppearanceHeader.Options.UseFont = True
        Me.colAmount.Caption = "Amnt."
        Me.colAmount.DisplayFormat.FormatString = "n2"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n2}")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 4
        Me.colAmount.Width = 85
        '
        'colDescription
        '
        Me.colDescription.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colDescription.AppearanceCell.Options.UseFont = True
        Me.colDescription.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colDescription.AppearanceHeader.Options.UseFont = True
        Me.colDescription.Caption = "Description"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 7
        Me.colDescription.Width = 218
        '
        'colCheckNumber
        '
        Me.colCheckNumber.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCheckNumber.AppearanceCell.Options.UseFont = True
        Me.colCheckNumber.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCheckNumber.AppearanceHeader.Options.UseFont = True
        Me.colCheckNumber.Caption = "Chk. nb."
        Me.colCheckNumber.FieldName = "CheckNumber"
        Me.colCheckNumber.Name = "colCheckNumber"
        Me.colCheckNumber.Visible = True
        Me.colCheckNumber.VisibleIndex = 6
        Me.colCheckNumber.Width = 68
        '
        'colCheckValueDate
        '
        Me.colCheckValueDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colCheckValueDate.AppearanceCell.Options.UseFont = True
        Me.colCheckValueDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colCheckValueDate.AppearanceHeader.Options.UseFont = True
        Me.colCheckValueDate.Caption = "Chk. Date"
        Me.colCheckValueDate.FieldName = "CheckValueDate"
        Me.colCheckValueDate.Name = "colCheckValueDate"
        Me.colCheckValueDate.Width = 78
        '
        'colIsCheck
        '
        Me.colIsCheck.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.colIsCheck.AppearanceCell.Options.UseFont = True
        Me.colIsCheck.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.colIsCheck.AppearanceHeader.Options.UseFont = True
        Me.colIsCheck.Caption = "Is Check"
        Me.colIsCheck.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.colIsCheck.FieldName = "IsCheck"
        Me.colIsCheck.Name = "colIsCheck"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'cboUsers
        '
        Me.cboUsers.AutoHeight = False
        Me.cboUsers.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboUsers.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("UserName", "UserName"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User_id", "User_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboUsers.DisplayMember = "UserName"
        Me.cboUsers.Name = "cboUsers"
        Me.cboUsers.ValueMember = "User_id"
        '
        'RepositoryItemGridLookUpEditJvType
        '
        Me.RepositoryItemGridLookUpEditJvType.AutoHeight = False
        Me.RepositoryItemGridLookUpEditJvType.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.RepositoryItemGridLookUpEditJvType.Name = "RepositoryItemGridLookUpEditJvType"
        Me.RepositoryItemGridLookUpEditJvType.PopupView = Me.RepositoryItemGridLookUpEdit1View
        Me.RepositoryItemGridLookUpEditJvType.ValueMember = "JvType_id"
        '
        'RepositoryItemGridLookUpEdit1View
        '
        Me.RepositoryItemGridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.RepositoryItemGridLookUpEdit1View.Name = "RepositoryItemGridLookUpEdit1View"
        Me.RepositoryItemGridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.RepositoryItemGridLookUpEdit1View.OptionsView.ShowGroupPanel = False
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
        Me.GroupControl2.Controls.Add(Me.lblJvType)
        Me.GroupControl2.Controls.Add(Me.LookupJvType)
        Me.GroupControl2.Controls.Add(Me.lblPOSStation)
        Me.GroupControl2.Controls.Add(Me.btnClearFilter)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.txtFilterSysref)
        Me.GroupControl2.Controls.Add(Me.lookupPOSStation)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(878, 95)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "GroupControl2"
        '
        'dteTillDate
        '
        Me.dteTillDate.EditValue = Nothing
        Me.dteTillDate.Location = New System.Drawing.Point(306, 46)
        Me.dteTillDate.Name = "dteTillDate"
        Me.dteTillDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteTillDate.Properties.Appearance.Options.UseFont = True
        Me.dteTillDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.dteTillDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteTillDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteTillDate.Properties.ShowOk = DevExpress.Utils.DefaultBoolean.[True]
        Me.dteTillDate.Size = New System.Drawing.Size(136, 24)
        Me.dteTillDate.TabIndex = 47
        Me.dteTillDate.UpdateSelectionWhenNavigating = True
        '
        'dteFromDate
        '
        Me.dteFromDate.EditValue = Nothing
        Me.dteFromDate.Location = New System.Drawing.Point(104, 46)
        Me.dteFromDate.Name = "dteFromDate"
        Me.dteFromDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!)
        Me.dteFromDate.Properties.Appearance.Options.UseFont = True
        Me.dteFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.dteFromDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFromDate.Size = New System.Drawing.Size(136, 24)
        Me.dteFromDate.TabIndex = 46
        Me.dteFromDate.UpdateSelectionWhenNavigating = True
        '
        'btnFilter
        '
        Me.btnFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFilter.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnFilter.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnFilter.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnFilter.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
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
        Me.btnFilter.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnFilter.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnFilter.ImageOptions.Image = CType(resources.GetObject("btnFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnFilter.Location = New System.Drawing.Point(754, 3)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(120, 40)
        Me.btnFilter.TabIndex = 45
        Me.btnFilter.Text = "Filter"
        '
        'lblTillDate
        '
        Me.lblTillDate.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTillDate.Appearance.Options.UseFont = True
        Me.lblTillDate.Location = New System.Drawing.Point(246, 49)
        Me.lblTillDate.Name = "lblTillDate"
        Me.lblTillDate.Size = New System.Drawing.Size(52, 18)
        Me.lblTillDate.TabIndex = 44
        Me.lblTillDate.Text = "Till Date"
        '
        'lblFromDate
        '
        Me.lblFromDate.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFromDate.Appearance.Options.UseFont = True
        Me.lblFromDate.Location = New System.Drawing.Point(3, 49)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(70, 18)
        Me.lblFromDate.TabIndex = 41
        Me.lblFromDate.Text = "From Date"
        '
        'lblJvType
        '
        Me.lblJvType.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvType.Appearance.Options.UseFont = True
        Me.lblJvType.Location = New System.Drawing.Point(246, 8)
        Me.lblJvType.Name = "lblJvType"
        Me.lblJvType.Size = New System.Drawing.Size(54, 18)
        Me.lblJvType.TabIndex = 39
        Me.lblJvType.Text = "JV Type"
        '
        'LookupJvType
        '
        Me.LookupJvType.Location = New System.Drawing.Point(306, 5)
        Me.LookupJvType.Name = "LookupJvType"
        Me.LookupJvType.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LookupJvType.Properties.Appearance.Options.UseFont = True
        Me.LookupJvType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.LookupJvType.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("JvType_id", "JvType_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("JvDescription", "JV Type", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookupJvType.Properties.DisplayMember = "JvDescription"
        Me.LookupJvType.Properties.NullText = ""
        Me.LookupJvType.Properties.ValueMember = "JvType_id"
        Me.LookupJvType.Size = New System.Drawing.Size(136, 24)
        Me.LookupJvType.TabIndex = 38
        '
        'lblPOSStation
        '
        Me.lblPOSStation.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPOSStation.Appearance.Options.UseFont = True
        Me.lblPOSStation.Location = New System.Drawing.Point(448, 8)
        Me.lblPOSStation.Name = "lblPOSStation"
        Me.lblPOSStation.Size = New System.Drawing.Size(76, 18)
        Me.lblPOSStation.TabIndex = 37
        Me.lblPOSStation.Text = "POS Station"
        Me.lblPOSStation.Visible = False
        '
        'btnClearFilter
        '
        Me.btnClearFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClearFilter.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnClearFilter.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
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
        Me.btnClearFilter.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnClearFilter.ImageOptions.AllowGlyphSkinning = DevExpress.Utils.DefaultBoolean.[True]
        Me.btnClearFilter.ImageOptions.Image = CType(resources.GetObject("btnClearFilter.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClearFilter.Location = New System.Drawing.Point(754, 49)
        Me.btnClearFilter.Name = "btnClearFilter"
        Me.btnClearFilter.Size = New System.Drawing.Size(120, 40)
        Me.btnClearFilter.TabIndex = 33
        Me.btnClearFilter.Text = "Clear"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(3, 8)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl5.TabIndex = 22
        Me.LabelControl5.Text = "Sys. reference"
        '
        'txtFilterSysref
        '
        Me.txtFilterSysref.Location = New System.Drawing.Point(104, 5)
        Me.txtFilterSysref.Name = "txtFilterSysref"
        Me.txtFilterSysref.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilterSysref.Properties.Appearance.Options.UseFont = True
        Me.txtFilterSysref.Size = New System.Drawing.Size(136, 24)
        Me.txtFilterSysref.TabIndex = 21
        '
        'lookupPOSStation
        '
        Me.lookupPOSStation.Location = New System.Drawing.Point(530, 5)
        Me.lookupPOSStation.Name = "lookupPOSStation"
        Me.lookupPOSStation.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lookupPOSStation.Properties.Appearance.Options.UseFont = True
        Me.lookupPOSStation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.DropDown)})
        Me.lookupPOSStation.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("ID", "ID", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("POSName", "POS Name")})
        Me.lookupPOSStation.Properties.DisplayMember = "POSName"
        Me.lookupPOSStation.Properties.NullText = ""
        Me.lookupPOSStation.Properties.ValueMember = "ID"
        Me.lookupPOSStation.Size = New System.Drawing.Size(136, 24)
        Me.lookupPOSStation.TabIndex = 36
        Me.lookupPOSStation.Visible = False
        '
        'NavigationFrame1
        '
        Me.NavigationFrame1.Controls.Add(Me.pgList)
        Me.NavigationFrame1.Controls.Add(Me.pgDetail)
        Me.NavigationFrame1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationFrame1.Location = New System.Drawing.Point(0, 0)
        Me.NavigationFrame1.Name = "NavigationFrame1"
        Me.NavigationFrame1.Pages.AddRange(New DevExpress.XtraBars.Navigation.NavigationPageBase() {Me.pgList, Me.pgDetail})
        Me.NavigationFrame1.SelectedPage = Me.pgList
        Me.NavigationFrame1.Size = New System.Drawing.Size(1026, 536)
        Me.NavigationFrame1.TabIndex = 3
        Me.NavigationFrame1.Text = "NavigationFrame1"
        '
        'pgList
        '
        Me.pgList.Caption = "pgList"
        Me.pgList.Controls.Add(Me.GroupControl2)
        Me.pgList.Controls.Add(Me.grdJV)
        Me.pgList.Controls.Add(Me.GroupControl1)
        Me.pgList.Name = "pgList"
        Me.pgList.Size = New System.Drawing.Size(1026, 536)
        '
        'pgDetail
        '
        Me.pgDetail.Caption = "pgDetail"
        Me.pgDetail.Controls.Add(Me.LabelControl12)
        Me.pgDetail.Controls.Add(Me.spnBalanceThirdParty)
        Me.pgDetail.Controls.Add(Me.LabelControl10)
        Me.pgDetail.Controls.Add(Me.spnAmount)
        Me.pgDetail.Controls.Add(Me.LabelControl8)
        Me.pgDetail.Controls.Add(Me.txtDescription)
        Me.pgDetail.Controls.Add(Me.lblCheckValueDate)
        Me.pgDetail.Controls.Add(Me.lblCheckNb)
        Me.pgDetail.Controls.Add(Me.txtCheckNumber)
        Me.pgDetail.Controls.Add(Me.dteCheckValueDate)
        Me.pgDetail.Controls.Add(Me.LabelControl11)
        Me.pgDetail.Controls.Add(Me.LookUpAccount)
        Me.pgDetail.Controls.Add(Me.LookUpThirdParty)
        Me.pgDetail.Controls.Add(Me.LabelControl7)
        Me.pgDetail.Controls.Add(Me.LabelControl6)
        Me.pgDetail.Controls.Add(Me.txtManRef)
        Me.pgDetail.Controls.Add(Me.LabelControl9)
        Me.pgDetail.Controls.Add(Me.lblHeader)
        Me.pgDetail.Controls.Add(Me.LabelControl29)
        Me.pgDetail.Controls.Add(Me.spnRate)
        Me.pgDetail.Controls.Add(Me.LookUpCurr)
        Me.pgDetail.Controls.Add(Me.txtSysRef)
        Me.pgDetail.Controls.Add(Me.LabelControl1)
        Me.pgDetail.Controls.Add(Me.LabelControl2)
        Me.pgDetail.Controls.Add(Me.btnCancel)
        Me.pgDetail.Controls.Add(Me.btnSave)
        Me.pgDetail.Controls.Add(Me.dteValueDate)
        Me.pgDetail.Controls.Add(Me.chkIsCheck)
        Me.pgDetail.Name = "pgDetail"
        Me.pgDetail.Size = New System.Drawing.Size(1026, 536)
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl12.Appearance.Options.UseFont = True
        Me.LabelControl12.Location = New System.Drawing.Point(306, 259)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(60, 18)
        Me.LabelControl12.TabIndex = 101
        Me.LabelControl12.Text = "Balance :"
        Me.LabelControl12.Visible = False
        '
        'spnBalanceThirdParty
        '
        Me.spnBalanceThirdParty.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnBalanceThirdParty.EnterMoveNextControl = True
        Me.spnBalanceThirdParty.Location = New System.Drawing.Point(306, 281)
        Me.spnBalanceThirdParty.Name = "spnBalanceThirdParty"
        Me.spnBalanceThirdParty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.spnBalanceThirdParty.Properties.Appearance.Options.UseFont = True
        Me.spnBalanceThirdParty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.spnBalanceThirdParty.Properties.DisplayFormat.FormatString = "n2"
        Me.spnBalanceThirdParty.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnBalanceThirdParty.Properties.EditFormat.FormatString = "n2"
        Me.spnBalanceThirdParty.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnBalanceThirdParty.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spnBalanceThirdParty.Properties.Mask.EditMask = "n2"
        Me.spnBalanceThirdParty.Size = New System.Drawing.Size(123, 26)
        Me.spnBalanceThirdParty.TabIndex = 6
        Me.spnBalanceThirdParty.Visible = False
        '
        'LabelControl10
        '
        Me.LabelControl10.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl10.Appearance.Options.UseFont = True
        Me.LabelControl10.Location = New System.Drawing.Point(25, 313)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl10.TabIndex = 99
        Me.LabelControl10.Text = "Amount :"
        '
        'spnAmount
        '
        Me.spnAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnAmount.EnterMoveNextControl = True
        Me.spnAmount.Location = New System.Drawing.Point(25, 337)
        Me.spnAmount.Name = "spnAmount"
        Me.spnAmount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.spnAmount.Properties.Appearance.Options.UseFont = True
        Me.spnAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.spnAmount.Properties.DisplayFormat.FormatString = "n2"
        Me.spnAmount.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAmount.Properties.EditFormat.FormatString = "n2"
        Me.spnAmount.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnAmount.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spnAmount.Properties.Mask.EditMask = "n2"
        Me.spnAmount.Size = New System.Drawing.Size(181, 26)
        Me.spnAmount.TabIndex = 6
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Appearance.Options.UseFont = True
        Me.LabelControl8.Location = New System.Drawing.Point(25, 369)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl8.TabIndex = 97
        Me.LabelControl8.Text = "Description :"
        '
        'txtDescription
        '
        Me.txtDescription.EnterMoveNextControl = True
        Me.txtDescription.Location = New System.Drawing.Point(25, 393)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtDescription.Properties.Appearance.Options.UseFont = True
        Me.txtDescription.Size = New System.Drawing.Size(538, 26)
        Me.txtDescription.TabIndex = 7
        '
        'lblCheckValueDate
        '
        Me.lblCheckValueDate.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckValueDate.Appearance.Options.UseFont = True
        Me.lblCheckValueDate.Location = New System.Drawing.Point(438, 313)
        Me.lblCheckValueDate.Name = "lblCheckValueDate"
        Me.lblCheckValueDate.Size = New System.Drawing.Size(125, 18)
        Me.lblCheckValueDate.TabIndex = 96
        Me.lblCheckValueDate.Text = "Check Value Date :"
        Me.lblCheckValueDate.Visible = False
        '
        'lblCheckNb
        '
        Me.lblCheckNb.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCheckNb.Appearance.Options.UseFont = True
        Me.lblCheckNb.Location = New System.Drawing.Point(306, 313)
        Me.lblCheckNb.Name = "lblCheckNb"
        Me.lblCheckNb.Size = New System.Drawing.Size(106, 18)
        Me.lblCheckNb.TabIndex = 93
        Me.lblCheckNb.Text = "Check Number :"
        Me.lblCheckNb.Visible = False
        '
        'txtCheckNumber
        '
        Me.txtCheckNumber.EnterMoveNextControl = True
        Me.txtCheckNumber.Location = New System.Drawing.Point(306, 337)
        Me.txtCheckNumber.Name = "txtCheckNumber"
        Me.txtCheckNumber.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtCheckNumber.Properties.Appearance.Options.UseFont = True
        Me.txtCheckNumber.Size = New System.Drawing.Size(126, 26)
        Me.txtCheckNumber.TabIndex = 7
        Me.txtCheckNumber.Visible = False
        '
        'dteCheckValueDate
        '
        Me.dteCheckValueDate.EditValue = ""
        Me.dteCheckValueDate.EnterMoveNextControl = True
        Me.dteCheckValueDate.Location = New System.Drawing.Point(438, 337)
        Me.dteCheckValueDate.Name = "dteCheckValueDate"
        Me.dteCheckValueDate.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[True]
        Me.dteCheckValueDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dteCheckValueDate.Properties.Appearance.Options.UseFont = True
        Me.dteCheckValueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteCheckValueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteCheckValueDate.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dteCheckValueDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dteCheckValueDate.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.dteCheckValueDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dteCheckValueDate.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.dteCheckValueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteCheckValueDate.Size = New System.Drawing.Size(125, 26)
        Me.dteCheckValueDate.TabIndex = 8
        Me.dteCheckValueDate.Visible = False
        '
        'LabelControl11
        '
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Appearance.Options.UseFont = True
        Me.LabelControl11.Location = New System.Drawing.Point(25, 147)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(81, 18)
        Me.LabelControl11.TabIndex = 92
        Me.LabelControl11.Text = "Value Date :"
        '
        'LookUpAccount
        '
        Me.LookUpAccount.EnterMoveNextControl = True
        Me.LookUpAccount.Location = New System.Drawing.Point(25, 227)
        Me.LookUpAccount.Name = "LookUpAccount"
        Me.LookUpAccount.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LookUpAccount.Properties.Appearance.Options.UseFont = True
        Me.LookUpAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpAccount.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Account_id", "Account_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNB", "acnbr"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "Account Name", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpAccount.Properties.DisplayMember = "AccountName"
        Me.LookUpAccount.Properties.NullText = ""
        Me.LookUpAccount.Properties.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.LookUpAccount.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpAccount.Properties.ShowFooter = False
        Me.LookUpAccount.Properties.Tag = ""
        Me.LookUpAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpAccount.Properties.ValueMember = "Account_id"
        Me.LookUpAccount.Size = New System.Drawing.Size(275, 26)
        Me.LookUpAccount.TabIndex = 4
        '
        'LookUpThirdParty
        '
        Me.LookUpThirdParty.EnterMoveNextControl = True
        Me.LookUpThirdParty.Location = New System.Drawing.Point(25, 281)
        Me.LookUpThirdParty.Name = "LookUpThirdParty"
        Me.LookUpThirdParty.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LookUpThirdParty.Properties.Appearance.Options.UseFont = True
        Me.LookUpThirdParty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpThirdParty.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Account_id", "Account_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountNB", "acnbr"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("AccountName", "Account Name", 50, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpThirdParty.Properties.DisplayMember = "AccountName"
        Me.LookUpThirdParty.Properties.NullText = ""
        Me.LookUpThirdParty.Properties.PopupFilterMode = DevExpress.XtraEditors.PopupFilterMode.StartsWith
        Me.LookUpThirdParty.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        Me.LookUpThirdParty.Properties.ShowFooter = False
        Me.LookUpThirdParty.Properties.Tag = ""
        Me.LookUpThirdParty.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.LookUpThirdParty.Properties.ValueMember = "Account_id"
        Me.LookUpThirdParty.Size = New System.Drawing.Size(275, 26)
        Me.LookUpThirdParty.TabIndex = 5
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(306, 147)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(37, 18)
        Me.LabelControl7.TabIndex = 70
        Me.LabelControl7.Text = "Curr.:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Appearance.Options.UseFont = True
        Me.LabelControl6.Location = New System.Drawing.Point(155, 147)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 18)
        Me.LabelControl6.TabIndex = 85
        Me.LabelControl6.Text = "Manual Ref."
        '
        'txtManRef
        '
        Me.txtManRef.EnterMoveNextControl = True
        Me.txtManRef.Location = New System.Drawing.Point(155, 171)
        Me.txtManRef.Name = "txtManRef"
        Me.txtManRef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.txtManRef.Properties.Appearance.Options.UseFont = True
        Me.txtManRef.Size = New System.Drawing.Size(145, 26)
        Me.txtManRef.TabIndex = 1
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.Options.UseFont = True
        Me.LabelControl9.Location = New System.Drawing.Point(25, 259)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(82, 18)
        Me.LabelControl9.TabIndex = 88
        Me.LabelControl9.Text = "Third Party :"
        '
        'lblHeader
        '
        Me.lblHeader.Appearance.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblHeader.Appearance.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.lblHeader.Appearance.Font = New System.Drawing.Font("Tahoma", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.Appearance.ForeColor = System.Drawing.Color.White
        Me.lblHeader.Appearance.Options.UseBackColor = True
        Me.lblHeader.Appearance.Options.UseFont = True
        Me.lblHeader.Appearance.Options.UseForeColor = True
        Me.lblHeader.Appearance.Options.UseTextOptions = True
        Me.lblHeader.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblHeader.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lblHeader.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblHeader.Location = New System.Drawing.Point(25, 15)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(536, 61)
        Me.lblHeader.TabIndex = 84
        Me.lblHeader.Text = "Receipt"
        '
        'LabelControl29
        '
        Me.LabelControl29.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl29.Appearance.Options.UseFont = True
        Me.LabelControl29.Location = New System.Drawing.Point(438, 147)
        Me.LabelControl29.Name = "LabelControl29"
        Me.LabelControl29.Size = New System.Drawing.Size(40, 18)
        Me.LabelControl29.TabIndex = 83
        Me.LabelControl29.Text = "Rate :"
        '
        'spnRate
        '
        Me.spnRate.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spnRate.EnterMoveNextControl = True
        Me.spnRate.Location = New System.Drawing.Point(438, 171)
        Me.spnRate.Name = "spnRate"
        Me.spnRate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.spnRate.Properties.Appearance.Options.UseFont = True
        Me.spnRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.spnRate.Properties.DisplayFormat.FormatString = "n2"
        Me.spnRate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnRate.Properties.EditFormat.FormatString = "n2"
        Me.spnRate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.spnRate.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spnRate.Properties.Mask.EditMask = "n2"
        Me.spnRate.Size = New System.Drawing.Size(125, 26)
        Me.spnRate.TabIndex = 3
        '
        'LookUpCurr
        '
        Me.LookUpCurr.EnterMoveNextControl = True
        Me.LookUpCurr.Location = New System.Drawing.Point(306, 171)
        Me.LookUpCurr.Name = "LookUpCurr"
        Me.LookUpCurr.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LookUpCurr.Properties.Appearance.Options.UseFont = True
        Me.LookUpCurr.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.LookUpCurr.Properties.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Curr_id", "Curr_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrCode", "Code", 10, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default]), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrName", "Name"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("CurrSymbol", "Symbol", 10, DevExpress.Utils.FormatType.None, "", True, DevExpress.Utils.HorzAlignment.Default, DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.LookUpCurr.Properties.DisplayMember = "CurrSymbol"
        Me.LookUpCurr.Properties.NullText = ""
        Me.LookUpCurr.Properties.Tag = ""
        Me.LookUpCurr.Properties.ValueMember = "Curr_id"
        Me.LookUpCurr.Size = New System.Drawing.Size(126, 26)
        Me.LookUpCurr.TabIndex = 2
        '
        'txtSysRef
        '
        Me.txtSysRef.EditValue = ""
        Me.txtSysRef.Location = New System.Drawing.Point(25, 115)
        Me.txtSysRef.Name = "txtSysRef"
        Me.txtSysRef.Properties.Appearance.BackColor = System.Drawing.Color.CadetBlue
        Me.txtSysRef.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSysRef.Properties.Appearance.ForeColor = System.Drawing.Color.White
        Me.txtSysRef.Properties.Appearance.Options.UseBackColor = True
        Me.txtSysRef.Properties.Appearance.Options.UseFont = True
        Me.txtSysRef.Properties.Appearance.Options.UseForeColor = True
        Me.txtSysRef.Properties.DisplayFormat.FormatString = "n0"
        Me.txtSysRef.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSysRef.Properties.EditFormat.FormatString = "n0"
        Me.txtSysRef.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtSysRef.Properties.MaxLength = 5
        Me.txtSysRef.Properties.ReadOnly = True
        Me.txtSysRef.Size = New System.Drawing.Size(124, 26)
        Me.txtSysRef.TabIndex = 61
        Me.txtSysRef.TabStop = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(25, 91)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(99, 18)
        Me.LabelControl1.TabIndex = 62
        Me.LabelControl1.Text = "Sys. Reference"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(25, 203)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 18)
        Me.LabelControl2.TabIndex = 64
        Me.LabelControl2.Text = "Account :"
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnCancel.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnCancel.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseBorderColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnCancel.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnCancel.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancel.AppearanceHovered.Options.UseBorderColor = True
        Me.btnCancel.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnCancel.Location = New System.Drawing.Point(429, 450)
        Me.btnCancel.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancel.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(134, 66)
        Me.btnCancel.TabIndex = 32
        Me.btnCancel.Text = "Cancel"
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
        Me.btnSave.Location = New System.Drawing.Point(25, 450)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(134, 66)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        '
        'dteValueDate
        '
        Me.dteValueDate.EditValue = Nothing
        Me.dteValueDate.EnterMoveNextControl = True
        Me.dteValueDate.Location = New System.Drawing.Point(25, 171)
        Me.dteValueDate.Name = "dteValueDate"
        Me.dteValueDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.dteValueDate.Properties.Appearance.Options.UseFont = True
        Me.dteValueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteValueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dteValueDate.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.dteValueDate.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dteValueDate.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.dteValueDate.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.dteValueDate.Properties.Mask.EditMask = "dd/MM/yyyy"
        Me.dteValueDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteValueDate.Size = New System.Drawing.Size(124, 26)
        Me.dteValueDate.TabIndex = 0
        '
        'chkIsCheck
        '
        Me.chkIsCheck.Location = New System.Drawing.Point(212, 338)
        Me.chkIsCheck.Name = "chkIsCheck"
        Me.chkIsCheck.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkIsCheck.Properties.Appearance.Options.UseFont = True
        Me.chkIsCheck.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.chkIsCheck.Properties.Caption = "Is Check"
        Me.chkIsCheck.Size = New System.Drawing.Size(88, 23)
        Me.chkIsCheck.TabIndex = 102
        '
        'DxErrorProvider1
        '
        Me.DxErrorProvider1.ContainerControl = Me
        '
        'colAutoGenerated
        '
        Me.colAutoGenerated.Caption = "AutoGenerated"
        Me.colAutoGenerated.FieldName = "AutoGenerated"
        Me.colAutoGenerated.Name = "colAutoGenerated"
        '
        'UCVoucher
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.NavigationFrame1)
        Me.Name = "UCVoucher"
        Me.Size = New System.Drawing.Size(1026, 536)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.grdJV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewJV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditJVType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditAccount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditCurr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEditJvType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookupJvType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFilterSysref.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lookupPOSStation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigationFrame1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigationFrame1.ResumeLayout(False)
        Me.pgList.ResumeLayout(False)
        Me.pgDetail.ResumeLayout(False)
        Me.pgDetail.PerformLayout()
        CType(Me.spnBalanceThirdParty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCheckNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteCheckValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteCheckValueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpThirdParty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnRate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LookUpCurr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSysRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteValueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteValueDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIsCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DxErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
