<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMenuItemEditor
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.btnCancelProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveProduct = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtSearch = New DevExpress.XtraEditors.SearchControl()
        Me.btnRemoveMenuItem = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSetMenuItem = New DevExpress.XtraEditors.SimpleButton()
        Me.lstMenuItems = New DevExpress.XtraEditors.ListBoxControl()
        Me.lstProducts = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblSelectedMenuCategory = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtSearch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstMenuItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lstProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancelProduct
        '
        Me.btnCancelProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.btnCancelProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnCancelProduct.Location = New System.Drawing.Point(370, 451)
        Me.btnCancelProduct.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnCancelProduct.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnCancelProduct.Name = "btnCancelProduct"
        Me.btnCancelProduct.Size = New System.Drawing.Size(120, 40)
        Me.btnCancelProduct.TabIndex = 32
        Me.btnCancelProduct.Text = "Cancel"
        '
        'btnSaveProduct
        '
        Me.btnSaveProduct.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSaveProduct.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSaveProduct.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSaveProduct.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSaveProduct.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveProduct.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveProduct.Appearance.Options.UseBackColor = True
        Me.btnSaveProduct.Appearance.Options.UseBorderColor = True
        Me.btnSaveProduct.Appearance.Options.UseFont = True
        Me.btnSaveProduct.Appearance.Options.UseForeColor = True
        Me.btnSaveProduct.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveProduct.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSaveProduct.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSaveProduct.AppearanceHovered.Options.UseBackColor = True
        Me.btnSaveProduct.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSaveProduct.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnSaveProduct.Location = New System.Drawing.Point(12, 451)
        Me.btnSaveProduct.Name = "btnSaveProduct"
        Me.btnSaveProduct.Size = New System.Drawing.Size(120, 40)
        Me.btnSaveProduct.TabIndex = 31
        Me.btnSaveProduct.Text = "Save"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.BackColor2 = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.BorderColor = System.Drawing.SystemColors.Control
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Appearance.Options.UseBorderColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.btnCancelProduct)
        Me.GroupControl2.Controls.Add(Me.txtSearch)
        Me.GroupControl2.Controls.Add(Me.btnSaveProduct)
        Me.GroupControl2.Controls.Add(Me.btnRemoveMenuItem)
        Me.GroupControl2.Controls.Add(Me.btnSetMenuItem)
        Me.GroupControl2.Controls.Add(Me.lstMenuItems)
        Me.GroupControl2.Controls.Add(Me.lstProducts)
        Me.GroupControl2.Controls.Add(Me.lblSelectedMenuCategory)
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl2.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        Me.GroupControl2.Size = New System.Drawing.Size(502, 495)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "GroupControl2"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(8, 47)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Properties.Appearance.Options.UseFont = True
        Me.txtSearch.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.txtSearch.Size = New System.Drawing.Size(209, 26)
        Me.txtSearch.TabIndex = 34
        '
        'btnRemoveMenuItem
        '
        Me.btnRemoveMenuItem.Appearance.BackColor = System.Drawing.Color.Red
        Me.btnRemoveMenuItem.Appearance.BackColor2 = System.Drawing.Color.Red
        Me.btnRemoveMenuItem.Appearance.BorderColor = System.Drawing.Color.Red
        Me.btnRemoveMenuItem.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveMenuItem.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRemoveMenuItem.Appearance.Options.UseBackColor = True
        Me.btnRemoveMenuItem.Appearance.Options.UseBorderColor = True
        Me.btnRemoveMenuItem.Appearance.Options.UseFont = True
        Me.btnRemoveMenuItem.Appearance.Options.UseForeColor = True
        Me.btnRemoveMenuItem.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnRemoveMenuItem.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnRemoveMenuItem.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnRemoveMenuItem.AppearanceHovered.Options.UseBackColor = True
        Me.btnRemoveMenuItem.AppearanceHovered.Options.UseBorderColor = True
        Me.btnRemoveMenuItem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnRemoveMenuItem.Location = New System.Drawing.Point(223, 272)
        Me.btnRemoveMenuItem.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnRemoveMenuItem.LookAndFeel.SkinMaskColor2 = System.Drawing.Color.Red
        Me.btnRemoveMenuItem.Name = "btnRemoveMenuItem"
        Me.btnRemoveMenuItem.Size = New System.Drawing.Size(57, 89)
        Me.btnRemoveMenuItem.TabIndex = 33
        Me.btnRemoveMenuItem.Text = "<<"
        '
        'btnSetMenuItem
        '
        Me.btnSetMenuItem.Appearance.BackColor = System.Drawing.Color.Green
        Me.btnSetMenuItem.Appearance.BackColor2 = System.Drawing.Color.Green
        Me.btnSetMenuItem.Appearance.BorderColor = System.Drawing.Color.Green
        Me.btnSetMenuItem.Appearance.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetMenuItem.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSetMenuItem.Appearance.Options.UseBackColor = True
        Me.btnSetMenuItem.Appearance.Options.UseBorderColor = True
        Me.btnSetMenuItem.Appearance.Options.UseFont = True
        Me.btnSetMenuItem.Appearance.Options.UseForeColor = True
        Me.btnSetMenuItem.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnSetMenuItem.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btnSetMenuItem.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnSetMenuItem.AppearanceHovered.Options.UseBackColor = True
        Me.btnSetMenuItem.AppearanceHovered.Options.UseBorderColor = True
        Me.btnSetMenuItem.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
        Me.btnSetMenuItem.Location = New System.Drawing.Point(223, 130)
        Me.btnSetMenuItem.Name = "btnSetMenuItem"
        Me.btnSetMenuItem.Size = New System.Drawing.Size(57, 89)
        Me.btnSetMenuItem.TabIndex = 32
        Me.btnSetMenuItem.Text = ">>"
        '
        'lstMenuItems
        '
        Me.lstMenuItems.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMenuItems.Appearance.Options.UseFont = True
        Me.lstMenuItems.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstMenuItems.Location = New System.Drawing.Point(286, 83)
        Me.lstMenuItems.Name = "lstMenuItems"
        Me.lstMenuItems.Size = New System.Drawing.Size(209, 353)
        Me.lstMenuItems.TabIndex = 2
        '
        'lstProducts
        '
        Me.lstProducts.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstProducts.Appearance.Options.UseFont = True
        Me.lstProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstProducts.Location = New System.Drawing.Point(8, 83)
        Me.lstProducts.Name = "lstProducts"
        Me.lstProducts.Size = New System.Drawing.Size(209, 353)
        Me.lstProducts.TabIndex = 1
        '
        'lblSelectedMenuCategory
        '
        Me.lblSelectedMenuCategory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSelectedMenuCategory.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectedMenuCategory.Appearance.Options.UseFont = True
        Me.lblSelectedMenuCategory.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSelectedMenuCategory.Location = New System.Drawing.Point(8, 12)
        Me.lblSelectedMenuCategory.Name = "lblSelectedMenuCategory"
        Me.lblSelectedMenuCategory.Size = New System.Drawing.Size(482, 29)
        Me.lblSelectedMenuCategory.TabIndex = 0
        Me.lblSelectedMenuCategory.Text = "Selected Menu Category :"
        '
        'frmMenuItemEditor
        '
        Me.Appearance.BackColor = System.Drawing.SystemColors.Control
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 495)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMenuItemEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Menu Items Editor"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtSearch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstMenuItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lstProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnCancelProduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveProduct As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblSelectedMenuCategory As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lstMenuItems As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lstProducts As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents btnRemoveMenuItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSetMenuItem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSearch As DevExpress.XtraEditors.SearchControl
End Class
