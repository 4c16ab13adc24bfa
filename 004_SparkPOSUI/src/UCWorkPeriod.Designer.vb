Imports DevExpress.XtraEditors.Events
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCWorkPeriod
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
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dteTillDate = New DevExpress.XtraEditors.DateEdit()
        Me.dteFromDate = New DevExpress.XtraEditors.DateEdit()
        Me.lblTillDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblFromDate = New DevExpress.XtraEditors.LabelControl()
        Me.btnPostingED = New DevExpress.XtraEditors.SimpleButton()
        Me.lblTotalWork = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblWarning = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEndWorkPeriod = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStartWorkPeriod = New DevExpress.XtraEditors.SimpleButton()
        Me.grdWorkPeriod = New DevExpress.XtraGrid.GridControl()
        Me.grdViewWorkPeriod = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colWorkPeriod_Id = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboUsers = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceCount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkPeriodNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnReduceData = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdWorkPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdViewWorkPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TileItem1
        '
        Me.TileItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TileItem1.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.CornflowerBlue
        Me.TileItem1.AppearanceItem.Normal.BorderColor = System.Drawing.Color.CornflowerBlue
        Me.TileItem1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Normal.Options.UseBorderColor = True
        TileItemElement1.Text = ""
        TileItemElement1.TextAlignment = CType(8, DevExpress.XtraEditors.TileItemContentAlignment)
        Me.TileItem1.Elements.Add(TileItemElement1)
        TileItemFrame1.Animation = CType(2, DevExpress.XtraEditors.TileItemContentAnimationType)
        TileItemFrame1.Appearance.BackColor = System.Drawing.Color.Salmon
        TileItemFrame1.Appearance.Options.UseBackColor = True
        TileItemElement2.Image = Global.SparkPOSUI.My.Resources.Resources.Clock
        TileItemElement2.Text = ""
        TileItemElement2.TextAlignment = CType(8, DevExpress.XtraEditors.TileItemContentAlignment)
        TileItemFrame1.Elements.Add(TileItemElement2)
        TileItemFrame1.Image = Global.SparkPOSUI.My.Resources.Resources.Clock
        TileItemFrame2.Animation = CType(1, DevExpress.XtraEditors.TileItemContentAnimationType)
        TileItemFrame2.Appearance.BackColor = System.Drawing.Color.Salmon
        TileItemFrame2.Appearance.BackColor2 = System.Drawing.Color.Salmon
        TileItemFrame2.Appearance.Options.UseBackColor = True
        TileItemElement3.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        TileItemElement3.Appearance.Hovered.Options.UseFont = True
        TileItemElement3.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement3.Appearance.Hovered.TextOptions.Trimming = CType(4, DevExpress.Utils.Trimming)
        TileItemElement3.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        TileItemElement3.Appearance.Normal.Options.UseFont = True
        TileItemElement3.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement3.Appearance.Normal.TextOptions.Trimming = CType(4, DevExpress.Utils.Trimming)
        TileItemElement3.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement3.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        TileItemElement3.Appearance.Selected.Options.UseFont = True
        TileItemElement3.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement3.Appearance.Selected.TextOptions.Trimming = CType(4, DevExpress.Utils.Trimming)
        TileItemElement3.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        TileItemElement3.MaxWidth = 160
        TileItemElement3.Text = "Check In"
        TileItemElement3.TextAlignment = CType(10, DevExpress.XtraEditors.TileItemContentAlignment)
        TileItemElement3.TextLocation = New System.Drawing.Point(75, 0)
        TileItemElement4.Appearance.Hovered.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TileItemElement4.Appearance.Hovered.Options.UseFont = True
        TileItemElement4.Appearance.Hovered.Options.UseTextOptions = True
        TileItemElement4.Appearance.Hovered.TextOptions.Trimming = CType(4, DevExpress.Utils.Trimming)
        TileItemElement4.Appearance.Hovered.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TileItemElement4.Appearance.Normal.Options.UseFont = True
        TileItemElement4.Appearance.Normal.Options.UseTextOptions = True
        TileItemElement4.Appearance.Normal.TextOptions.Trimming = CType(4, DevExpress.Utils.Trimming)
        TileItemElement4.Appearance.Normal.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement4.Appearance.Selected.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        TileItemElement4.Appearance.Selected.Options.UseFont = True
        TileItemElement4.Appearance.Selected.Options.UseTextOptions = True
        TileItemElement4.Appearance.Selected.TextOptions.Trimming = CType(4, DevExpress.Utils.Trimming)
        TileItemElement4.Appearance.Selected.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        TileItemElement4.MaxWidth = 160
        TileItemElement4.Text = "Check in To Start Using POS"
        TileItemElement4.TextAlignment = CType(10, DevExpress.XtraEditors.TileItemContentAlignment)
        TileItemElement4.TextLocation = New System.Drawing.Point(75, 27)
        TileItemFrame2.Elements.Add(TileItemElement3)
        TileItemFrame2.Elements.Add(TileItemElement4)
        TileItemFrame2.Elements.Add(TileItemElement5)
        Me.TileItem1.Frames.Add(TileItemFrame1)
        Me.TileItem1.Frames.Add(TileItemFrame2)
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
        Me.GroupControl1.Controls.Add(Me.btnReduceData)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.dteTillDate)
        Me.GroupControl1.Controls.Add(Me.dteFromDate)
        Me.GroupControl1.Controls.Add(Me.lblTillDate)
        Me.GroupControl1.Controls.Add(Me.lblFromDate)
        Me.GroupControl1.Controls.Add(Me.btnPostingED)
        Me.GroupControl1.Controls.Add(Me.lblTotalWork)
        Me.GroupControl1.Controls.Add(Me.lblTime)
        Me.GroupControl1.Controls.Add(Me.lblDate)
        Me.GroupControl1.Controls.Add(Me.lblWarning)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl21)
        Me.GroupControl1.Controls.Add(Me.btnEndWorkPeriod)
        Me.GroupControl1.Controls.Add(Me.btnStartWorkPeriod)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.GroupControl1.Location = New System.Drawing.Point(693, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(333, 608)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "GroupControl1"
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.MediumBlue
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Appearance.Options.UseTextOptions = True
        Me.LabelControl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.LabelControl3.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.LabelControl3.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl3.Location = New System.Drawing.Point(15, 345)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(306, 28)
        Me.LabelControl3.TabIndex = 52
        Me.LabelControl3.Text = "Posting Date"
        '
        'dteTillDate
        '
        Me.dteTillDate.EditValue = Nothing
        Me.dteTillDate.Location = New System.Drawing.Point(197, 403)
        Me.dteTillDate.Name = "dteTillDate"
        Me.dteTillDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.dteTillDate.Properties.Appearance.Options.UseFont = True
        Me.dteTillDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteTillDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteTillDate.Properties.ShowOk = DevExpress.Utils.DefaultBoolean.[True]
        Me.dteTillDate.Size = New System.Drawing.Size(124, 24)
        Me.dteTillDate.TabIndex = 51
        Me.dteTillDate.UpdateSelectionWhenNavigating = True
        '
        'dteFromDate
        '
        Me.dteFromDate.EditValue = Nothing
        Me.dteFromDate.Location = New System.Drawing.Point(15, 403)
        Me.dteFromDate.Name = "dteFromDate"
        Me.dteFromDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.dteFromDate.Properties.Appearance.Options.UseFont = True
        Me.dteFromDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dteFromDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.dteFromDate.Size = New System.Drawing.Size(124, 24)
        Me.dteFromDate.TabIndex = 50
        Me.dteFromDate.UpdateSelectionWhenNavigating = True
        '
        'lblTillDate
        '
        Me.lblTillDate.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblTillDate.Appearance.Options.UseFont = True
        Me.lblTillDate.Appearance.Options.UseTextOptions = True
        Me.lblTillDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTillDate.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblTillDate.Location = New System.Drawing.Point(197, 379)
        Me.lblTillDate.Name = "lblTillDate"
        Me.lblTillDate.Size = New System.Drawing.Size(124, 18)
        Me.lblTillDate.TabIndex = 49
        Me.lblTillDate.Text = "Till"
        '
        'lblFromDate
        '
        Me.lblFromDate.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.lblFromDate.Appearance.Options.UseFont = True
        Me.lblFromDate.Appearance.Options.UseTextOptions = True
        Me.lblFromDate.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFromDate.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblFromDate.Location = New System.Drawing.Point(15, 379)
        Me.lblFromDate.Name = "lblFromDate"
        Me.lblFromDate.Size = New System.Drawing.Size(124, 18)
        Me.lblFromDate.TabIndex = 48
        Me.lblFromDate.Text = "From"
        '
        'btnPostingED
        '
        Me.btnPostingED.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPostingED.Appearance.BackColor = System.Drawing.Color.MediumBlue
        Me.btnPostingED.Appearance.BackColor2 = System.Drawing.Color.MediumBlue
        Me.btnPostingED.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnPostingED.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnPostingED.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnPostingED.Appearance.Options.UseBackColor = True
        Me.btnPostingED.Appearance.Options.UseBorderColor = True
        Me.btnPostingED.Appearance.Options.UseFont = True
        Me.btnPostingED.Appearance.Options.UseForeColor = True
        Me.btnPostingED.Appearance.Options.UseTextOptions = True
        Me.btnPostingED.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnPostingED.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnPostingED.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnPostingED.AppearanceHovered.Options.UseBackColor = True
        Me.btnPostingED.ButtonStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.btnPostingED.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPostingED.Location = New System.Drawing.Point(15, 439)
        Me.btnPostingED.Name = "btnPostingED"
        Me.btnPostingED.Size = New System.Drawing.Size(306, 53)
        Me.btnPostingED.TabIndex = 35
        Me.btnPostingED.Text = "Posting End of Day"
        '
        'lblTotalWork
        '
        Me.lblTotalWork.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalWork.Appearance.Options.UseFont = True
        Me.lblTotalWork.Location = New System.Drawing.Point(8, 102)
        Me.lblTotalWork.Name = "lblTotalWork"
        Me.lblTotalWork.Size = New System.Drawing.Size(0, 18)
        Me.lblTotalWork.TabIndex = 34
        '
        'lblTime
        '
        Me.lblTime.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTime.Appearance.Options.UseFont = True
        Me.lblTime.Location = New System.Drawing.Point(169, 54)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(0, 18)
        Me.lblTime.TabIndex = 33
        '
        'lblDate
        '
        Me.lblDate.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Appearance.Options.UseFont = True
        Me.lblDate.Location = New System.Drawing.Point(168, 30)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(0, 18)
        Me.lblDate.TabIndex = 32
        '
        'lblWarning
        '
        Me.lblWarning.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarning.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblWarning.Appearance.Options.UseFont = True
        Me.lblWarning.Appearance.Options.UseForeColor = True
        Me.lblWarning.AutoSizeMode = CType(1, DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.lblWarning.Location = New System.Drawing.Point(6, 264)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(315, 59)
        Me.lblWarning.TabIndex = 31
        Me.lblWarning.Text = "There are 1 Hold Invoice(s)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Can't end Work Period while exist Hold Invoice(s)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(6, 78)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(127, 18)
        Me.LabelControl2.TabIndex = 30
        Me.LabelControl2.Text = "Total Work Time:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(6, 54)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(157, 18)
        Me.LabelControl1.TabIndex = 29
        Me.LabelControl1.Text = "Time of Work Period:"
        '
        'LabelControl21
        '
        Me.LabelControl21.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl21.Appearance.Options.UseFont = True
        Me.LabelControl21.Location = New System.Drawing.Point(6, 30)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(156, 18)
        Me.LabelControl21.TabIndex = 28
        Me.LabelControl21.Text = "Date of Work Period:"
        '
        'btnEndWorkPeriod
        '
        Me.btnEndWorkPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEndWorkPeriod.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnEndWorkPeriod.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnEndWorkPeriod.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnEndWorkPeriod.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnEndWorkPeriod.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnEndWorkPeriod.Appearance.Options.UseBackColor = True
        Me.btnEndWorkPeriod.Appearance.Options.UseBorderColor = True
        Me.btnEndWorkPeriod.Appearance.Options.UseFont = True
        Me.btnEndWorkPeriod.Appearance.Options.UseForeColor = True
        Me.btnEndWorkPeriod.Appearance.Options.UseTextOptions = True
        Me.btnEndWorkPeriod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnEndWorkPeriod.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnEndWorkPeriod.AppearanceDisabled.BackColor2 = System.Drawing.Color.Silver
        Me.btnEndWorkPeriod.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnEndWorkPeriod.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnEndWorkPeriod.AppearanceDisabled.Options.UseBackColor = True
        Me.btnEndWorkPeriod.AppearanceDisabled.Options.UseFont = True
        Me.btnEndWorkPeriod.AppearanceDisabled.Options.UseForeColor = True
        Me.btnEndWorkPeriod.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnEndWorkPeriod.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnEndWorkPeriod.AppearanceHovered.Options.UseBackColor = True
        Me.btnEndWorkPeriod.ButtonStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.btnEndWorkPeriod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEndWorkPeriod.Location = New System.Drawing.Point(15, 205)
        Me.btnEndWorkPeriod.Name = "btnEndWorkPeriod"
        Me.btnEndWorkPeriod.Size = New System.Drawing.Size(306, 53)
        Me.btnEndWorkPeriod.TabIndex = 1
        Me.btnEndWorkPeriod.Text = "End Work Period"
        '
        'btnStartWorkPeriod
        '
        Me.btnStartWorkPeriod.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStartWorkPeriod.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnStartWorkPeriod.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnStartWorkPeriod.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btnStartWorkPeriod.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnStartWorkPeriod.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnStartWorkPeriod.Appearance.Options.UseBackColor = True
        Me.btnStartWorkPeriod.Appearance.Options.UseBorderColor = True
        Me.btnStartWorkPeriod.Appearance.Options.UseFont = True
        Me.btnStartWorkPeriod.Appearance.Options.UseForeColor = True
        Me.btnStartWorkPeriod.Appearance.Options.UseTextOptions = True
        Me.btnStartWorkPeriod.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnStartWorkPeriod.AppearanceDisabled.BackColor = System.Drawing.Color.Silver
        Me.btnStartWorkPeriod.AppearanceDisabled.BackColor2 = System.Drawing.Color.Silver
        Me.btnStartWorkPeriod.AppearanceDisabled.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnStartWorkPeriod.AppearanceDisabled.ForeColor = System.Drawing.Color.White
        Me.btnStartWorkPeriod.AppearanceDisabled.Options.UseBackColor = True
        Me.btnStartWorkPeriod.AppearanceDisabled.Options.UseFont = True
        Me.btnStartWorkPeriod.AppearanceDisabled.Options.UseForeColor = True
        Me.btnStartWorkPeriod.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnStartWorkPeriod.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnStartWorkPeriod.AppearanceHovered.Options.UseBackColor = True
        Me.btnStartWorkPeriod.ButtonStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.btnStartWorkPeriod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStartWorkPeriod.Location = New System.Drawing.Point(15, 137)
        Me.btnStartWorkPeriod.Name = "btnStartWorkPeriod"
        Me.btnStartWorkPeriod.Size = New System.Drawing.Size(306, 53)
        Me.btnStartWorkPeriod.TabIndex = 0
        Me.btnStartWorkPeriod.Text = "Start Work Period"
        '
        'grdWorkPeriod
        '
        Me.grdWorkPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdWorkPeriod.Location = New System.Drawing.Point(0, 0)
        Me.grdWorkPeriod.MainView = Me.grdViewWorkPeriod
        Me.grdWorkPeriod.Name = "grdWorkPeriod"
        Me.grdWorkPeriod.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboUsers})
        Me.grdWorkPeriod.Size = New System.Drawing.Size(693, 608)
        Me.grdWorkPeriod.TabIndex = 2
        Me.grdWorkPeriod.UseEmbeddedNavigator = True
        Me.grdWorkPeriod.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grdViewWorkPeriod})
        '
        'grdViewWorkPeriod
        '
        Me.grdViewWorkPeriod.Appearance.FocusedCell.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriod.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriod.Appearance.FocusedCell.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewWorkPeriod.Appearance.FocusedCell.Options.UseBackColor = True
        Me.grdViewWorkPeriod.Appearance.FocusedCell.Options.UseFont = True
        Me.grdViewWorkPeriod.Appearance.FocusedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriod.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriod.Appearance.FocusedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewWorkPeriod.Appearance.FocusedRow.Options.UseBackColor = True
        Me.grdViewWorkPeriod.Appearance.FocusedRow.Options.UseFont = True
        Me.grdViewWorkPeriod.Appearance.HeaderPanel.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.grdViewWorkPeriod.Appearance.HeaderPanel.Options.UseFont = True
        Me.grdViewWorkPeriod.Appearance.Row.Font = New System.Drawing.Font("Times New Roman", 14.25!)
        Me.grdViewWorkPeriod.Appearance.Row.Options.UseFont = True
        Me.grdViewWorkPeriod.Appearance.SelectedRow.BackColor = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriod.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.PowderBlue
        Me.grdViewWorkPeriod.Appearance.SelectedRow.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.grdViewWorkPeriod.Appearance.SelectedRow.Options.UseBackColor = True
        Me.grdViewWorkPeriod.Appearance.SelectedRow.Options.UseFont = True
        Me.grdViewWorkPeriod.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colWorkPeriod_Id, Me.colUserName, Me.colStartDate, Me.colEndDate, Me.colInvoiceCount, Me.colWorkPeriodNumber})
        Me.grdViewWorkPeriod.GridControl = Me.grdWorkPeriod
        Me.grdViewWorkPeriod.Name = "grdViewWorkPeriod"
        Me.grdViewWorkPeriod.OptionsBehavior.Editable = False
        Me.grdViewWorkPeriod.OptionsView.ShowGroupPanel = False
        Me.grdViewWorkPeriod.OptionsView.ShowIndicator = False
        Me.grdViewWorkPeriod.OptionsView.ShowVerticalLines = DevExpress.Utils.DefaultBoolean.[False]
        Me.grdViewWorkPeriod.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colWorkPeriodNumber, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'colWorkPeriod_Id
        '
        Me.colWorkPeriod_Id.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colWorkPeriod_Id.AppearanceCell.Options.UseFont = True
        Me.colWorkPeriod_Id.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWorkPeriod_Id.AppearanceHeader.Options.UseFont = True
        Me.colWorkPeriod_Id.Caption = "WorkPeriod_Id"
        Me.colWorkPeriod_Id.FieldName = "WorkPeriod_Id"
        Me.colWorkPeriod_Id.Name = "colWorkPeriod_Id"
        '
        'colUserName
        '
        Me.colUserName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colUserName.AppearanceCell.Options.UseFont = True
        Me.colUserName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colUserName.AppearanceHeader.Options.UseFont = True
        Me.colUserName.Caption = "User Name"
        Me.colUserName.ColumnEdit = Me.cboUsers
        Me.colUserName.FieldName = "User_Id"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.Visible = True
        Me.colUserName.VisibleIndex = 0
        Me.colUserName.Width = 172
        '
        'cboUsers
        '
        Me.cboUsers.AutoHeight = False
        Me.cboUsers.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUsers.Columns.AddRange(New DevExpress.XtraEditors.Controls.LookUpColumnInfo() {New DevExpress.XtraEditors.Controls.LookUpColumnInfo("UserName", "UserName"), New DevExpress.XtraEditors.Controls.LookUpColumnInfo("User_id", "User_id", 20, DevExpress.Utils.FormatType.None, "", False, DevExpress.Utils.HorzAlignment.[Default], DevExpress.Data.ColumnSortOrder.None, DevExpress.Utils.DefaultBoolean.[Default])})
        Me.cboUsers.DisplayMember = "UserName"
        Me.cboUsers.Name = "cboUsers"
        Me.cboUsers.ValueMember = "User_id"
        '
        'colStartDate
        '
        Me.colStartDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colStartDate.AppearanceCell.Options.UseFont = True
        Me.colStartDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colStartDate.AppearanceHeader.Options.UseFont = True
        Me.colStartDate.Caption = "Start Date"
        Me.colStartDate.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm:ss tt"
        Me.colStartDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 1
        Me.colStartDate.Width = 172
        '
        'colEndDate
        '
        Me.colEndDate.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colEndDate.AppearanceCell.Options.UseFont = True
        Me.colEndDate.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colEndDate.AppearanceHeader.Options.UseFont = True
        Me.colEndDate.Caption = "End Date"
        Me.colEndDate.DisplayFormat.FormatString = "dd/MM/yyyy hh:mm:ss tt"
        Me.colEndDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEndDate.FieldName = "EndDate"
        Me.colEndDate.Name = "colEndDate"
        Me.colEndDate.Visible = True
        Me.colEndDate.VisibleIndex = 2
        Me.colEndDate.Width = 193
        '
        'colInvoiceCount
        '
        Me.colInvoiceCount.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colInvoiceCount.AppearanceCell.Options.UseFont = True
        Me.colInvoiceCount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colInvoiceCount.AppearanceHeader.Options.UseFont = True
        Me.colInvoiceCount.Caption = "Invoice Count"
        Me.colInvoiceCount.FieldName = "InvoiceCount"
        Me.colInvoiceCount.Name = "colInvoiceCount"
        Me.colInvoiceCount.Visible = True
        Me.colInvoiceCount.VisibleIndex = 3
        Me.colInvoiceCount.Width = 154
        '
        'colWorkPeriodNumber
        '
        Me.colWorkPeriodNumber.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.colWorkPeriodNumber.AppearanceCell.Options.UseFont = True
        Me.colWorkPeriodNumber.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.colWorkPeriodNumber.AppearanceHeader.Options.UseFont = True
        Me.colWorkPeriodNumber.Caption = "WorkPeriodNumber"
        Me.colWorkPeriodNumber.FieldName = "WorkPeriodNumber"
        Me.colWorkPeriodNumber.Name = "colWorkPeriodNumber"
        '
        'btnReduceData
        '
        Me.btnReduceData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReduceData.Appearance.BackColor = System.Drawing.SystemColors.MenuText
        Me.btnReduceData.Appearance.BackColor2 = System.Drawing.SystemColors.MenuText
        Me.btnReduceData.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.btnReduceData.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnReduceData.Appearance.Options.UseBackColor = True
        Me.btnReduceData.Appearance.Options.UseFont = True
        Me.btnReduceData.Appearance.Options.UseForeColor = True
        Me.btnReduceData.Appearance.Options.UseTextOptions = True
        Me.btnReduceData.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnReduceData.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnReduceData.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnReduceData.AppearanceHovered.Options.UseBackColor = True
        Me.btnReduceData.ButtonStyle = CType(2, DevExpress.XtraEditors.Controls.BorderStyles)
        Me.btnReduceData.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnReduceData.Location = New System.Drawing.Point(15, 532)
        Me.btnReduceData.Name = "btnReduceData"
        Me.btnReduceData.Size = New System.Drawing.Size(306, 53)
        Me.btnReduceData.TabIndex = 53
        Me.btnReduceData.Text = "Reduce Data"
        Me.btnReduceData.Visible = False
        '
        'UCWorkPeriod
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grdWorkPeriod)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "UCWorkPeriod"
        Me.Size = New System.Drawing.Size(1026, 608)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.dteTillDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteTillDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dteFromDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdWorkPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewWorkPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TileItem1 As DevExpress.XtraEditors.TileItem
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnEndWorkPeriod As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStartWorkPeriod As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grdWorkPeriod As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdViewWorkPeriod As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colWorkPeriod_Id As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboUsers As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEndDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceCount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkPeriodNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblTotalWork As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnPostingED As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dteTillDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dteFromDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblTillDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFromDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReduceData As DevExpress.XtraEditors.SimpleButton
End Class
