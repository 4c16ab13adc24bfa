Imports System.ComponentModel
Imports DevExpress.Utils.Frames
Partial Class UCPOS
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UCPOS))
        Me.btnPoint.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btnPoint.AppearanceHovered.Options.UseBackColor = True
        Me.btnPoint.AppearanceHovered.Options.UseBorderColor = True
        Me.btnPoint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btnPoint.Location = New System.Drawing.Point(3, 333)
        Me.btnPoint.Name = "btnPoint"
        Me.btnPoint.Size = New System.Drawing.Size(90, 90)
        Me.btnPoint.TabIndex = 9
        Me.btnPoint.Tag = "."
        Me.btnPoint.Text = "."
        '
        'btn9
        '
        Me.btn9.Appearance.BackColor = System.Drawing.Color.White
        Me.btn9.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn9.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn9.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn9.Appearance.Options.UseBackColor = True
        Me.btn9.Appearance.Options.UseBorderColor = True
        Me.btn9.Appearance.Options.UseFont = True
        Me.btn9.Appearance.Options.UseForeColor = True
        Me.btn9.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn9.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn9.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn9.AppearanceHovered.Options.UseBackColor = True
        Me.btn9.AppearanceHovered.Options.UseBorderColor = True
        Me.btn9.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn9.Location = New System.Drawing.Point(195, 237)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(90, 90)
        Me.btn9.TabIndex = 8
        Me.btn9.Tag = "9"
        Me.btn9.Text = "9"
        '
        'btn8
        '
        Me.btn8.Appearance.BackColor = System.Drawing.Color.White
        Me.btn8.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn8.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn8.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn8.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn8.Appearance.Options.UseBackColor = True
        Me.btn8.Appearance.Options.UseBorderColor = True
        Me.btn8.Appearance.Options.UseFont = True
        Me.btn8.Appearance.Options.UseForeColor = True
        Me.btn8.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn8.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn8.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn8.AppearanceHovered.Options.UseBackColor = True
        Me.btn8.AppearanceHovered.Options.UseBorderColor = True
        Me.btn8.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn8.Location = New System.Drawing.Point(99, 237)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(90, 90)
        Me.btn8.TabIndex = 7
        Me.btn8.Tag = "8"
        Me.btn8.Text = "8"
        '
        'btn7
        '
        Me.btn7.Appearance.BackColor = System.Drawing.Color.White
        Me.btn7.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn7.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn7.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn7.Appearance.Options.UseBackColor = True
        Me.btn7.Appearance.Options.UseBorderColor = True
        Me.btn7.Appearance.Options.UseFont = True
        Me.btn7.Appearance.Options.UseForeColor = True
        Me.btn7.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn7.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn7.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn7.AppearanceHovered.Options.UseBackColor = True
        Me.btn7.AppearanceHovered.Options.UseBorderColor = True
        Me.btn7.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn7.Location = New System.Drawing.Point(3, 237)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(90, 90)
        Me.btn7.TabIndex = 6
        Me.btn7.Tag = "7"
        Me.btn7.Text = "7"
        '
        'btn6
        '
        Me.btn6.Appearance.BackColor = System.Drawing.Color.White
        Me.btn6.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn6.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn6.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn6.Appearance.Options.UseBackColor = True
        Me.btn6.Appearance.Options.UseBorderColor = True
        Me.btn6.Appearance.Options.UseFont = True
        Me.btn6.Appearance.Options.UseForeColor = True
        Me.btn6.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn6.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn6.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn6.AppearanceHovered.Options.UseBackColor = True
        Me.btn6.AppearanceHovered.Options.UseBorderColor = True
        Me.btn6.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn6.Location = New System.Drawing.Point(195, 141)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(90, 90)
        Me.btn6.TabIndex = 5
        Me.btn6.Tag = "6"
        Me.btn6.Text = "6"
        '
        'btn5
        '
        Me.btn5.Appearance.BackColor = System.Drawing.Color.White
        Me.btn5.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn5.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn5.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn5.Appearance.Options.UseBackColor = True
        Me.btn5.Appearance.Options.UseBorderColor = True
        Me.btn5.Appearance.Options.UseFont = True
        Me.btn5.Appearance.Options.UseForeColor = True
        Me.btn5.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn5.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn5.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn5.AppearanceHovered.Options.UseBackColor = True
        Me.btn5.AppearanceHovered.Options.UseBorderColor = True
        Me.btn5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn5.Location = New System.Drawing.Point(99, 141)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(90, 90)
        Me.btn5.TabIndex = 4
        Me.btn5.Tag = "5"
        Me.btn5.Text = "5"
        '
        'btn4
        '
        Me.btn4.Appearance.BackColor = System.Drawing.Color.White
        Me.btn4.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn4.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn4.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn4.Appearance.Options.UseBackColor = True
        Me.btn4.Appearance.Options.UseBorderColor = True
        Me.btn4.Appearance.Options.UseFont = True
        Me.btn4.Appearance.Options.UseForeColor = True
        Me.btn4.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn4.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn4.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn4.AppearanceHovered.Options.UseBackColor = True
        Me.btn4.AppearanceHovered.Options.UseBorderColor = True
        Me.btn4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn4.Location = New System.Drawing.Point(3, 141)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(90, 90)
        Me.btn4.TabIndex = 3
        Me.btn4.Tag = "4"
        Me.btn4.Text = "4"
        '
        'btn3
        '
        Me.btn3.Appearance.BackColor = System.Drawing.Color.White
        Me.btn3.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn3.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn3.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn3.Appearance.Options.UseBackColor = True
        Me.btn3.Appearance.Options.UseBorderColor = True
        Me.btn3.Appearance.Options.UseFont = True
        Me.btn3.Appearance.Options.UseForeColor = True
        Me.btn3.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn3.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn3.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn3.AppearanceHovered.Options.UseBackColor = True
        Me.btn3.AppearanceHovered.Options.UseBorderColor = True
        Me.btn3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn3.Location = New System.Drawing.Point(195, 45)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(90, 90)
        Me.btn3.TabIndex = 2
        Me.btn3.Tag = "3"
        Me.btn3.Text = "3"
        '
        'btn2
        '
        Me.btn2.Appearance.BackColor = System.Drawing.Color.White
        Me.btn2.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn2.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn2.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn2.Appearance.Options.UseBackColor = True
        Me.btn2.Appearance.Options.UseBorderColor = True
        Me.btn2.Appearance.Options.UseFont = True
        Me.btn2.Appearance.Options.UseForeColor = True
        Me.btn2.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn2.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn2.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn2.AppearanceHovered.Options.UseBackColor = True
        Me.btn2.AppearanceHovered.Options.UseBorderColor = True
        Me.btn2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn2.Location = New System.Drawing.Point(99, 45)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(90, 90)
        Me.btn2.TabIndex = 1
        Me.btn2.Tag = "2"
        Me.btn2.Text = "2"
        '
        'btn1
        '
        Me.btn1.Appearance.BackColor = System.Drawing.Color.White
        Me.btn1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.btn1.Appearance.BorderColor = System.Drawing.Color.Black
        Me.btn1.Appearance.Font = New System.Drawing.Font("Tahoma", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btn1.Appearance.Options.UseBackColor = True
        Me.btn1.Appearance.Options.UseBorderColor = True
        Me.btn1.Appearance.Options.UseFont = True
        Me.btn1.Appearance.Options.UseForeColor = True
        Me.btn1.AppearanceHovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.btn1.AppearanceHovered.BackColor2 = System.Drawing.Color.DodgerBlue
        Me.btn1.AppearanceHovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn1.AppearanceHovered.Options.UseBackColor = True
        Me.btn1.AppearanceHovered.Options.UseBorderColor = True
        Me.btn1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.btn1.Location = New System.Drawing.Point(3, 45)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(90, 90)
        Me.btn1.TabIndex = 0
        Me.btn1.Tag = "1"
        Me.btn1.Text = "1"
        '
        'RadialMenu1
        '
        Me.RadialMenu1.BackColor = System.Drawing.Color.Honeydew
        Me.RadialMenu1.BorderColor = System.Drawing.Color.SteelBlue
        Me.RadialMenu1.InnerRadius = 0
        Me.RadialMenu1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemChangePrice), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemChangeName), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemChangeMenu), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItemClose)})
        Me.RadialMenu1.Manager = Me.BarManager1
        Me.RadialMenu1.MenuColor = System.Drawing.Color.Blue
        Me.RadialMenu1.Name = "RadialMenu1"
        Me.RadialMenu1.PaintStyle = DevExpress.XtraBars.Ribbon.PaintStyle.Default
        '
        'BarButtonItemChangePrice
        '
        Me.BarButtonItemChangePrice.Caption = "Change Price"
        Me.BarButtonItemChangePrice.CloseRadialMenuOnItemClick = True
        Me.BarButtonItemChangePrice.Id = 0
        Me.BarButtonItemChangePrice.ImageOptions.Image = CType(resources.GetObject("BarButtonItemChangePrice.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemChangePrice.ItemAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BarButtonItemChangePrice.ItemAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemChangePrice.ItemAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemChangePrice.ItemAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemChangePrice.ItemAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.BarButtonItemChangePrice.ItemAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.Options.UseBackColor = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.Options.UseBorderColor = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Hovered.Options.UseForeColor = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Normal.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Normal.Options.UseForeColor = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.BackColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.Options.UseBackColor = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.Options.UseBorderColor = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemChangePrice.ItemInMenuAppearance.Pressed.Options.UseForeColor = True
        Me.BarButtonItemChangePrice.Name = "BarButtonItemChangePrice"
        '
        'BarButtonItemChangeName
        '
        Me.BarButtonItemChangeName.Caption = "Change Name"
        Me.BarButtonItemChangeName.CloseRadialMenuOnItemClick = True
        Me.BarButtonItemChangeName.Id = 1
        Me.BarButtonItemChangeName.ImageOptions.Image = CType(resources.GetObject("BarButtonItemChangeName.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.Options.UseBackColor = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.Options.UseBorderColor = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Hovered.Options.UseForeColor = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Normal.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Normal.Options.UseForeColor = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.BackColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.Options.UseBackColor = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.Options.UseBorderColor = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemChangeName.ItemInMenuAppearance.Pressed.Options.UseForeColor = True
        Me.BarButtonItemChangeName.Name = "BarButtonItemChangeName"
        '
        'BarButtonItemChangeMenu
        '
        Me.BarButtonItemChangeMenu.Caption = "Change Menu"
        Me.BarButtonItemChangeMenu.CloseRadialMenuOnItemClick = True
        Me.BarButtonItemChangeMenu.Id = 2
        Me.BarButtonItemChangeMenu.ImageOptions.Image = CType(resources.GetObject("BarButtonItemChangeMenu.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.BackColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.Options.UseBackColor = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.Options.UseBorderColor = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Hovered.Options.UseForeColor = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Normal.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Normal.Options.UseForeColor = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.BackColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.Options.UseBackColor = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.Options.UseBorderColor = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemChangeMenu.ItemInMenuAppearance.Pressed.Options.UseForeColor = True
        Me.BarButtonItemChangeMenu.Name = "BarButtonItemChangeMenu"
        '
        'BarButtonItemClose
        '
        Me.BarButtonItemClose.Caption = "Close"
        Me.BarButtonItemClose.CloseRadialMenuOnItemClick = True
        Me.BarButtonItemClose.Id = 3
        Me.BarButtonItemClose.ImageOptions.Image = CType(resources.GetObject("BarButtonItemClose.ImageOptions.Image"), System.Drawing.Image)
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.BackColor = System.Drawing.Color.Red
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.BorderColor = System.Drawing.Color.Red
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.Options.UseBackColor = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.Options.UseBorderColor = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.Options.UseFont = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Hovered.Options.UseForeColor = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Normal.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BarButtonItemClose.ItemInMenuAppearance.Normal.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemClose.ItemInMenuAppearance.Normal.Options.UseFont = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Normal.Options.UseForeColor = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.BackColor = System.Drawing.Color.Red
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.BorderColor = System.Drawing.Color.Red
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold)
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.ForeColor = System.Drawing.SystemColors.Desktop
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.Options.UseBackColor = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.Options.UseBorderColor = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.Options.UseFont = True
        Me.BarButtonItemClose.ItemInMenuAppearance.Pressed.Options.UseForeColor = True
        Me.BarButtonItemClose.Name = "BarButtonItemClose"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItemChangePrice, Me.BarButtonItemChangeName, Me.BarButtonItemChangeMenu, Me.BarButtonItemClose})
        Me.BarManager1.MaxItemId = 4
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1052, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 666)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1052, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 666)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1052, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 666)
        '
        'UCPOS
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.gpPOS)
        Me.Controls.Add(Me.gpActions)
        Me.Controls.Add(Me.PanelHold)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "UCPOS"
        Me.Size = New System.Drawing.Size(1052, 666)
        CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpActions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpActions.ResumeLayout(False)
        CType(Me.PanelHold, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHold.ResumeLayout(False)
        CType(Me.grdHold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewHold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_GridColumn4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewHold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpPOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpPOS.ResumeLayout(False)
        CType(Me.GroupControlTotals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlTotals.ResumeLayout(False)
        CType(Me.GridSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridSplitContainer1.ResumeLayout(False)
        CType(Me.grdPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewPOS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditUOM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEditGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpReturnAmount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReturnAmount.ResumeLayout(False)
        CType(Me.spnReturnAmountfb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spnReturnAmountsb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpBarcode.ResumeLayout(False)
        CType(Me.txtBarcode.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpInvoiceRemark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInvoiceRemark.ResumeLayout(False)
        CType(Me.txtInvoiceRemark.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.grdItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colstkbar_name1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colScreenMenuCategoryId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colstkbar_id1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colShortcutID1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemLookUpEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdViewCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_LayoutViewColumn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelQty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelQty.ResumeLayout(False)
        CType(Me.txtQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadialMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
