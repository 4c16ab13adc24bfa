<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainApp
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlTop = New DevExpress.XtraEditors.PanelControl()
        Me.lblUser = New DevExpress.XtraEditors.LabelControl()
        Me.btnSignOut = New DevExpress.XtraEditors.SimpleButton()
        Me.btnExit = New DevExpress.XtraEditors.SimpleButton()
        Me.DocumentManager1 = New DevExpress.XtraBars.Docking2010.DocumentManager(Me.components)
        Me.WindowsUIView1 = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.WindowsUIView(Me.components)
        Me.TileContainer1 = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.TileContainer(Me.components)
        Me.docPOS = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnPOS = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docTables = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnTables = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docInventory = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnInventory = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docInvoiceList = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnInvoiceList = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docWorkPeriod = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnWorkPeriod = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docReports = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnReports = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docVouchers = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnVouchers = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docAccounts = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnAccounts = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docPurchase = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnPurchase = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        Me.docPurchaseList = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document(Me.components)
        Me.btnPurchaseList = New DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile(Me.components)
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WindowsUIView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TileContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTop.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTop
        '
        Me.pnlTop.Controls.Add(Me.lblUser)
        Me.pnlTop.Controls.Add(Me.btnSignOut)
        Me.pnlTop.Controls.Add(Me.btnExit)
        Me.pnlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(1024, 40)
        '
        'lblUser
        '
        Me.lblUser.Appearance.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lblUser.Location = New System.Drawing.Point(12, 12)
        Me.lblUser.Name = "lblUser"
        '
        'btnSignOut
        '
        Me.btnSignOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSignOut.Location = New System.Drawing.Point(836, 6)
        Me.btnSignOut.Name = "btnSignOut"
        Me.btnSignOut.Size = New System.Drawing.Size(85, 28)
        Me.btnSignOut.Text = "Sign out"
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(927, 6)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "Exit"
        '
        'DocumentManager1
        '
        Me.DocumentManager1.ContainerControl = Me
        Me.DocumentManager1.View = Me.WindowsUIView1
        '
        'WindowsUIView1
        '
        Me.WindowsUIView1.ContentContainers.Add(Me.TileContainer1)
        '
        'TileContainer1
        '
        Me.TileContainer1.Name = "TileContainer1"
        '
        'docPOS / btnPOS
        '
        Me.docPOS.Caption = "POS"
        Me.docPOS.ControlName = "UCPOS"
        Me.btnPOS.Document = Me.docPOS
        Me.btnPOS.Name = "btnPOS"
        Me.TileContainer1.Items.Add(Me.btnPOS)
        '
        'docInventory / btnInventory
        '
        Me.docInventory.Caption = "Inventory"
        Me.docInventory.ControlName = "UCInventory"
        Me.btnInventory.Document = Me.docInventory
        Me.btnInventory.Name = "btnInventory"
        Me.TileContainer1.Items.Add(Me.btnInventory)
        '
        'docInvoiceList / btnInvoiceList
        '
        Me.docInvoiceList.Caption = "Invoice List"
        Me.docInvoiceList.ControlName = "UCInvoiceList"
        Me.btnInvoiceList.Document = Me.docInvoiceList
        Me.btnInvoiceList.Name = "btnInvoiceList"
        Me.TileContainer1.Items.Add(Me.btnInvoiceList)
        '
        'docWorkPeriod / btnWorkPeriod
        '
        Me.docWorkPeriod.Caption = "Work Period"
        Me.docWorkPeriod.ControlName = "UCWorkPeriod"
        Me.btnWorkPeriod.Document = Me.docWorkPeriod
        Me.btnWorkPeriod.Name = "btnWorkPeriod"
        Me.TileContainer1.Items.Add(Me.btnWorkPeriod)
        '
        'docReports / btnReports
        '
        Me.docReports.Caption = "Reports"
        Me.docReports.ControlName = "UCReports"
        Me.btnReports.Document = Me.docReports
        Me.btnReports.Name = "btnReports"
        Me.TileContainer1.Items.Add(Me.btnReports)
        '
        'docVouchers
        '
        Me.docVouchers.Caption = "Vouchers"
        Me.docVouchers.ControlName = "UCVoucher"
        '
        'btnVouchers
        '
        Me.btnVouchers.Document = Me.docVouchers
        Me.btnVouchers.Name = "btnVouchers"
        Me.TileContainer1.Items.Add(Me.btnVouchers)
        '
        'docPurchase / btnPurchase
        '
        Me.docPurchase.Caption = "Purchase"
        Me.docPurchase.ControlName = "UCPurchase"
        Me.btnPurchase.Document = Me.docPurchase
        Me.btnPurchase.Name = "btnPurchase"
        Me.TileContainer1.Items.Add(Me.btnPurchase)
        '
        'docPurchaseList / btnPurchaseList
        '
        Me.docPurchaseList.Caption = "Purchase List"
        Me.docPurchaseList.ControlName = "UCPurchaseV1"
        Me.btnPurchaseList.Document = Me.docPurchaseList
        Me.btnPurchaseList.Name = "btnPurchaseList"
        Me.TileContainer1.Items.Add(Me.btnPurchaseList)
        '
        'docAccounts
        '
        Me.docAccounts.Caption = "Accounts"
        Me.docAccounts.ControlName = "UCAccounts"
        '
        'btnAccounts
        '
        Me.btnAccounts.Document = Me.docAccounts
        Me.btnAccounts.Name = "btnAccounts"
        Me.TileContainer1.Items.Add(Me.btnAccounts)
        '
        'docTables / btnTables
        '
        Me.docTables.Caption = "Tables"
        Me.docTables.ControlName = "UCTables"
        Me.btnTables.Document = Me.docTables
        Me.btnTables.Name = "btnTables"
        Me.TileContainer1.Items.Add(Me.btnTables)
        '
        'MainApp
        '
        Me.ClientSize = New System.Drawing.Size(1024, 700)
        Me.Controls.Add(Me.pnlTop)
        Me.Name = "MainApp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Point of Sale"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DocumentManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WindowsUIView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TileContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlTop As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblUser As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSignOut As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnExit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DocumentManager1 As DevExpress.XtraBars.Docking2010.DocumentManager
    Friend WithEvents WindowsUIView1 As DevExpress.XtraBars.Docking2010.Views.WindowsUI.WindowsUIView
    Friend WithEvents TileContainer1 As DevExpress.XtraBars.Docking2010.Views.WindowsUI.TileContainer
    Friend WithEvents docPOS As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnPOS As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docTables As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnTables As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docInventory As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnInventory As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docInvoiceList As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnInvoiceList As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docWorkPeriod As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnWorkPeriod As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docReports As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnReports As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docVouchers As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnVouchers As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docAccounts As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnAccounts As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docPurchase As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnPurchase As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
    Friend WithEvents docPurchaseList As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Document
    Friend WithEvents btnPurchaseList As DevExpress.XtraBars.Docking2010.Views.WindowsUI.Tile
End Class
