<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rptItemSales
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrDates = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrlblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrSubreport4 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrSubreport3 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrSubreport2 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrSubreport1 = New DevExpress.XtraReports.UI.XRSubreport()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.SysRef = New DevExpress.XtraReports.UI.CalculatedField()
        Me.clfStockName = New DevExpress.XtraReports.UI.CalculatedField()
        Me.TotalSecondBase = New DevExpress.XtraReports.UI.CalculatedField()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Dpi = 254.0!
        Me.Detail.Expanded = False
        Me.Detail.HeightF = 21.16651!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 29.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 27.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrDates, Me.XrlblTitle, Me.XrLine1})
        Me.ReportHeader.Dpi = 254.0!
        Me.ReportHeader.HeightF = 272.2083!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrDates
        '
        Me.XrDates.Dpi = 254.0!
        Me.XrDates.LocationFloat = New DevExpress.Utils.PointFloat(7.937662!, 199.3717!)
        Me.XrDates.Name = "XrDates"
        Me.XrDates.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrDates.SizeF = New System.Drawing.SizeF(717.0623!, 58.42!)
        Me.XrDates.Text = "XrDates"
        '
        'XrlblTitle
        '
        Me.XrlblTitle.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrlblTitle.Dpi = 254.0!
        Me.XrlblTitle.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrlblTitle.LocationFloat = New DevExpress.Utils.PointFloat(7.937601!, 13.07293!)
        Me.XrlblTitle.Multiline = True
        Me.XrlblTitle.Name = "XrlblTitle"
        Me.XrlblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrlblTitle.SizeF = New System.Drawing.SizeF(717.0624!, 132.2918!)
        Me.XrlblTitle.StylePriority.UseBorders = False
        Me.XrlblTitle.StylePriority.UseFont = False
        Me.XrlblTitle.StylePriority.UseTextAlignment = False
        Me.XrlblTitle.Text = "SPARK POS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Item Sales Report"
        Me.XrlblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(7.937702!, 160.936!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(717.0623!, 17.48068!)
        '
        'PageHeader
        '
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Expanded = False
        Me.PageHeader.HeightF = 15.3458!
        Me.PageHeader.Name = "PageHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine4, Me.XrSubreport4, Me.XrLine3, Me.XrSubreport3, Me.XrSubreport2, Me.XrSubreport1, Me.XrLine2})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 1013.521!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 254.0!
        Me.XrLine4.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine4.LineWidth = 3
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(7.937702!, 751.5223!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(717.0623!, 17.48068!)
        '
        'XrSubreport4
        '
        Me.XrSubreport4.Dpi = 254.0!
        Me.XrSubreport4.LocationFloat = New DevExpress.Utils.PointFloat(7.937662!, 812.1649!)
        Me.XrSubreport4.Name = "XrSubreport4"
        Me.XrSubreport4.ReportSource = New SparkPOSUI.SubrptItemSales_Void()
        Me.XrSubreport4.SizeF = New System.Drawing.SizeF(717.0623!, 153.67!)
        '
        'XrLine3
        '
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine3.LineWidth = 3
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(7.937581!, 486.1137!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(717.0624!, 17.48068!)
        '
        'XrSubreport3
        '
        Me.XrSubreport3.Dpi = 254.0!
        Me.XrSubreport3.LocationFloat = New DevExpress.Utils.PointFloat(7.937581!, 550.2274!)
        Me.XrSubreport3.Name = "XrSubreport3"
        Me.XrSubreport3.ReportSource = New SparkPOSUI.SubrptItemSales_Product()
        Me.XrSubreport3.SizeF = New System.Drawing.SizeF(717.0624!, 153.67!)
        '
        'XrSubreport2
        '
        Me.XrSubreport2.Dpi = 254.0!
        Me.XrSubreport2.LocationFloat = New DevExpress.Utils.PointFloat(7.937581!, 280.3525!)
        Me.XrSubreport2.Name = "XrSubreport2"
        Me.XrSubreport2.ReportSource = New SparkPOSUI.SubrptItemSales_Qty()
        Me.XrSubreport2.SizeF = New System.Drawing.SizeF(717.0624!, 153.67!)
        '
        'XrSubreport1
        '
        Me.XrSubreport1.Dpi = 254.0!
        Me.XrSubreport1.LocationFloat = New DevExpress.Utils.PointFloat(7.937581!, 25.00001!)
        Me.XrSubreport1.Name = "XrSubreport1"
        Me.XrSubreport1.ReportSource = New SparkPOSUI.SubrptItemSales_Sales()
        Me.XrSubreport1.SizeF = New System.Drawing.SizeF(717.0624!, 153.67!)
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.LineStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.XrLine2.LineWidth = 3
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(7.937662!, 221.5417!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(717.0623!, 17.48068!)
        '
        'SysRef
        '
        Me.SysRef.Expression = "Concat([InvoiceTypeCode], '-',[inv_sysref])"
        Me.SysRef.Name = "SysRef"
        '
        'clfStockName
        '
        Me.clfStockName.Expression = "Iif([VAT] == 1, Concat('*',[StockName] ) ,[StockName] )"
        Me.clfStockName.Name = "clfStockName"
        '
        'TotalSecondBase
        '
        Me.TotalSecondBase.Expression = "[inv_gtotal] / [inv_rate]"
        Me.TotalSecondBase.Name = "TotalSecondBase"
        '
        'rptItemSales
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.ReportHeader, Me.PageHeader, Me.ReportFooter})
        Me.CalculatedFields.AddRange(New DevExpress.XtraReports.UI.CalculatedField() {Me.SysRef, Me.clfStockName, Me.TotalSecondBase})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 29, 27)
        Me.PageHeight = 2794
        Me.PageWidth = 750
        Me.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.RollPaper = True
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.ShowPrintMarginsWarning = False
        Me.SnapGridSize = 25.0!
        Me.Version = "17.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents SysRef As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents clfStockName As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents TotalSecondBase As DevExpress.XtraReports.UI.CalculatedField
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrlblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrSubreport3 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrSubreport2 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrSubreport1 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrSubreport4 As DevExpress.XtraReports.UI.XRSubreport
    Friend WithEvents XrDates As DevExpress.XtraReports.UI.XRLabel
End Class
