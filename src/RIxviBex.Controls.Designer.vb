Partial Public Class RIxviBex
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer

    Private WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellPCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPPrice As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellItemCost As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellAmt As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents ProductCode As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell41 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell42 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell43 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell45 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell46 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Private WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Private WithEvents PageNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupplier As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupAddress1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupAddress2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupAddress3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupPhoneNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupTin As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupCst As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupCode As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupDL As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents tableInvoice As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents CellInvoiceNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellInvDate As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDiscount As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellDebits As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCredits As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvAmt As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGRNAmt As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents tablegrn As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGRNDate As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPodate As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellduedate As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUser As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTime As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDiffAmt As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblsup As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreDLNumber As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreCst As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreTIN As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeader As DevExpress.XtraReports.UI.XRLabel
    Private WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotItems As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotQty As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents CellTotMRP As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents cellTotItemCost As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TableTaxDetails As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellTaxRate1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPValue1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTaxAmt1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotal1 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Private WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Private WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Private WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellPCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPName = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnits = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellItemCost = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.ProductCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.PageNo = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupplier = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupAddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupAddress2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupAddress3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupPhoneNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupTin = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupCst = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupCode = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupDL = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tableInvoice = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellInvDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDiscount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDebits = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCredits = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGRNAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tablegrn = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGRNDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPodate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellduedate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUser = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTime = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDiffAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblsup = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreDLNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreCst = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreTIN = New DevExpress.XtraReports.UI.XRLabel
        Me.lblHeader = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotItems = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotItemCost = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.TableTaxDetails = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellTaxRate1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPValue1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTaxAmt1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotal1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tableInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tablegrn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable6.Size = New System.Drawing.Size(800, 20)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellPCode, Me.CellPName, Me.CellQty, Me.cellUnits, Me.CellPPrice, Me.CellPTax, Me.CellMRP, Me.CellItemCost, Me.CellAmt})
        Me.XrTableRow17.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(800, 20)
        Me.XrTableRow17.StylePriority.UseFont = False
        '
        'CellPCode
        '
        Me.CellPCode.Location = New System.Drawing.Point(0, 0)
        Me.CellPCode.Name = "CellPCode"
        Me.CellPCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPCode.Size = New System.Drawing.Size(83, 20)
        Me.CellPCode.StylePriority.UseTextAlignment = False
        Me.CellPCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellPName
        '
        Me.CellPName.Location = New System.Drawing.Point(83, 0)
        Me.CellPName.Name = "CellPName"
        Me.CellPName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPName.Size = New System.Drawing.Size(276, 20)
        Me.CellPName.StylePriority.UseTextAlignment = False
        Me.CellPName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellQty
        '
        Me.CellQty.Location = New System.Drawing.Point(359, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellQty.Size = New System.Drawing.Size(49, 20)
        Me.CellQty.StylePriority.UseTextAlignment = False
        Me.CellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUnits
        '
        Me.cellUnits.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUnits.Location = New System.Drawing.Point(408, 0)
        Me.cellUnits.Name = "cellUnits"
        Me.cellUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnits.Size = New System.Drawing.Size(50, 20)
        Me.cellUnits.StylePriority.UseBorders = False
        Me.cellUnits.StylePriority.UseTextAlignment = False
        Me.cellUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellPPrice
        '
        Me.CellPPrice.Location = New System.Drawing.Point(458, 0)
        Me.CellPPrice.Name = "CellPPrice"
        Me.CellPPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPPrice.Size = New System.Drawing.Size(69, 20)
        Me.CellPPrice.StylePriority.UseTextAlignment = False
        Me.CellPPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellPTax
        '
        Me.CellPTax.Location = New System.Drawing.Point(527, 0)
        Me.CellPTax.Name = "CellPTax"
        Me.CellPTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPTax.Size = New System.Drawing.Size(57, 20)
        Me.CellPTax.StylePriority.UseTextAlignment = False
        Me.CellPTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellMRP
        '
        Me.CellMRP.Location = New System.Drawing.Point(584, 0)
        Me.CellMRP.Name = "CellMRP"
        Me.CellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMRP.Size = New System.Drawing.Size(66, 20)
        Me.CellMRP.StylePriority.UseTextAlignment = False
        Me.CellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellItemCost
        '
        Me.CellItemCost.Location = New System.Drawing.Point(650, 0)
        Me.CellItemCost.Name = "CellItemCost"
        Me.CellItemCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellItemCost.Size = New System.Drawing.Size(57, 20)
        Me.CellItemCost.StylePriority.UseTextAlignment = False
        Me.CellItemCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAmt
        '
        Me.CellAmt.Location = New System.Drawing.Point(707, 0)
        Me.CellAmt.Name = "CellAmt"
        Me.CellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmt.Size = New System.Drawing.Size(93, 20)
        Me.CellAmt.StylePriority.UseTextAlignment = False
        Me.CellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.PageHeader.Height = 23
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTable3.Size = New System.Drawing.Size(800, 23)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.ProductCode, Me.XrTableCell32, Me.XrTableCell34, Me.XrTableCell2, Me.XrTableCell41, Me.XrTableCell42, Me.XrTableCell43, Me.XrTableCell45, Me.XrTableCell46})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(800, 23)
        '
        'ProductCode
        '
        Me.ProductCode.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.ProductCode.Location = New System.Drawing.Point(0, 0)
        Me.ProductCode.Name = "ProductCode"
        Me.ProductCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.ProductCode.Size = New System.Drawing.Size(83, 23)
        Me.ProductCode.StylePriority.UseBorders = False
        Me.ProductCode.StylePriority.UseTextAlignment = False
        Me.ProductCode.Text = "ProductCode"
        Me.ProductCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell32.Location = New System.Drawing.Point(83, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(276, 23)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "ProductName"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell34.Location = New System.Drawing.Point(359, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(49, 23)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "Qty"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Location = New System.Drawing.Point(408, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(50, 23)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "UNITS"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell41.Location = New System.Drawing.Point(458, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(69, 23)
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.StylePriority.UseTextAlignment = False
        Me.XrTableCell41.Text = "Rate"
        Me.XrTableCell41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell42.Location = New System.Drawing.Point(527, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(57, 23)
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "PTax"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell43.Location = New System.Drawing.Point(584, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(66, 23)
        Me.XrTableCell43.StylePriority.UseBorders = False
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        Me.XrTableCell43.Text = "MRP"
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell45.Location = New System.Drawing.Point(650, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(57, 23)
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        Me.XrTableCell45.Text = "STax"
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell46.Location = New System.Drawing.Point(707, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell46.Size = New System.Drawing.Size(93, 23)
        Me.XrTableCell46.StylePriority.UseBorders = False
        Me.XrTableCell46.StylePriority.UseTextAlignment = False
        Me.XrTableCell46.Text = "Amt"
        Me.XrTableCell46.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1, Me.PageNo})
        Me.PageFooter.Height = 25
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Location = New System.Drawing.Point(300, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(100, 25)
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PageNo
        '
        Me.PageNo.Location = New System.Drawing.Point(200, 0)
        Me.PageNo.Name = "PageNo"
        Me.PageNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.PageNo.Size = New System.Drawing.Size(100, 25)
        Me.PageNo.StylePriority.UseTextAlignment = False
        Me.PageNo.Text = "PageNo"
        Me.PageNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 326
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(800, 25)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "GRN"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.Black
        Me.XrTable2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Location = New System.Drawing.Point(0, 130)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(800, 196)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell5, Me.XrTableCell4})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(800, 196)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.lblSupplier, Me.lblSupAddress1, Me.lblSupAddress2, Me.lblSupAddress3, Me.lblSupPhoneNo, Me.lblSupTin, Me.lblSupCst, Me.lblSupCode, Me.lblSupDL})
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(365, 196)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "XrTableCell3"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel3.Location = New System.Drawing.Point(8, 3)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(50, 17)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "Supplier"
        '
        'lblSupplier
        '
        Me.lblSupplier.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupplier.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupplier.Location = New System.Drawing.Point(8, 20)
        Me.lblSupplier.Name = "lblSupplier"
        Me.lblSupplier.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplier.Size = New System.Drawing.Size(350, 21)
        Me.lblSupplier.StylePriority.UseBorders = False
        Me.lblSupplier.StylePriority.UseFont = False
        Me.lblSupplier.StylePriority.UseTextAlignment = False
        Me.lblSupplier.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupAddress1
        '
        Me.lblSupAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupAddress1.Location = New System.Drawing.Point(8, 43)
        Me.lblSupAddress1.Name = "lblSupAddress1"
        Me.lblSupAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupAddress1.Size = New System.Drawing.Size(350, 15)
        Me.lblSupAddress1.StylePriority.UseBorders = False
        Me.lblSupAddress1.StylePriority.UseFont = False
        Me.lblSupAddress1.StylePriority.UseTextAlignment = False
        Me.lblSupAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupAddress2
        '
        Me.lblSupAddress2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupAddress2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupAddress2.Location = New System.Drawing.Point(8, 59)
        Me.lblSupAddress2.Name = "lblSupAddress2"
        Me.lblSupAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupAddress2.Size = New System.Drawing.Size(350, 17)
        Me.lblSupAddress2.StylePriority.UseBorders = False
        Me.lblSupAddress2.StylePriority.UseFont = False
        Me.lblSupAddress2.StylePriority.UseTextAlignment = False
        Me.lblSupAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupAddress3
        '
        Me.lblSupAddress3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupAddress3.Location = New System.Drawing.Point(8, 76)
        Me.lblSupAddress3.Name = "lblSupAddress3"
        Me.lblSupAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupAddress3.Size = New System.Drawing.Size(350, 17)
        Me.lblSupAddress3.StylePriority.UseBorders = False
        Me.lblSupAddress3.StylePriority.UseFont = False
        Me.lblSupAddress3.StylePriority.UseTextAlignment = False
        Me.lblSupAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupPhoneNo
        '
        Me.lblSupPhoneNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupPhoneNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupPhoneNo.Location = New System.Drawing.Point(8, 95)
        Me.lblSupPhoneNo.Name = "lblSupPhoneNo"
        Me.lblSupPhoneNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupPhoneNo.Size = New System.Drawing.Size(350, 17)
        Me.lblSupPhoneNo.StylePriority.UseBorders = False
        Me.lblSupPhoneNo.StylePriority.UseFont = False
        Me.lblSupPhoneNo.StylePriority.UseTextAlignment = False
        Me.lblSupPhoneNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupTin
        '
        Me.lblSupTin.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupTin.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblSupTin.Location = New System.Drawing.Point(8, 136)
        Me.lblSupTin.Name = "lblSupTin"
        Me.lblSupTin.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupTin.Size = New System.Drawing.Size(350, 14)
        Me.lblSupTin.StylePriority.UseBorders = False
        Me.lblSupTin.StylePriority.UseFont = False
        Me.lblSupTin.StylePriority.UseTextAlignment = False
        Me.lblSupTin.Text = "lblSupTin"
        Me.lblSupTin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupCst
        '
        Me.lblSupCst.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupCst.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblSupCst.Location = New System.Drawing.Point(8, 150)
        Me.lblSupCst.Name = "lblSupCst"
        Me.lblSupCst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupCst.Size = New System.Drawing.Size(350, 14)
        Me.lblSupCst.StylePriority.UseBorders = False
        Me.lblSupCst.StylePriority.UseFont = False
        Me.lblSupCst.StylePriority.UseTextAlignment = False
        Me.lblSupCst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupCode
        '
        Me.lblSupCode.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupCode.Location = New System.Drawing.Point(8, 115)
        Me.lblSupCode.Name = "lblSupCode"
        Me.lblSupCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupCode.Size = New System.Drawing.Size(350, 17)
        Me.lblSupCode.StylePriority.UseBorders = False
        Me.lblSupCode.StylePriority.UseFont = False
        Me.lblSupCode.StylePriority.UseTextAlignment = False
        Me.lblSupCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupDL
        '
        Me.lblSupDL.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupDL.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblSupDL.Location = New System.Drawing.Point(8, 167)
        Me.lblSupDL.Name = "lblSupDL"
        Me.lblSupDL.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupDL.Size = New System.Drawing.Size(350, 14)
        Me.lblSupDL.StylePriority.UseBorders = False
        Me.lblSupDL.StylePriority.UseFont = False
        Me.lblSupDL.StylePriority.UseTextAlignment = False
        Me.lblSupDL.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tableInvoice})
        Me.XrTableCell5.Location = New System.Drawing.Point(365, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(202, 196)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'tableInvoice
        '
        Me.tableInvoice.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.tableInvoice.Location = New System.Drawing.Point(0, 0)
        Me.tableInvoice.Name = "tableInvoice"
        Me.tableInvoice.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow5, Me.XrTableRow4, Me.XrTableRow6, Me.XrTableRow7, Me.XrTableRow8})
        Me.tableInvoice.Size = New System.Drawing.Size(202, 201)
        Me.tableInvoice.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellInvoiceNo, Me.CellInvDate})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(202, 39)
        Me.XrTableRow3.StylePriority.UseBorderColor = False
        '
        'CellInvoiceNo
        '
        Me.CellInvoiceNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellInvoiceNo.Location = New System.Drawing.Point(0, 0)
        Me.CellInvoiceNo.Name = "CellInvoiceNo"
        Me.CellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellInvoiceNo.Size = New System.Drawing.Size(90, 39)
        Me.CellInvoiceNo.StylePriority.UseBorders = False
        Me.CellInvoiceNo.StylePriority.UseFont = False
        Me.CellInvoiceNo.StylePriority.UseTextAlignment = False
        Me.CellInvoiceNo.Text = "InvNo/Date"
        Me.CellInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellInvDate
        '
        Me.CellInvDate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellInvDate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CellInvDate.Location = New System.Drawing.Point(90, 0)
        Me.CellInvDate.Name = "CellInvDate"
        Me.CellInvDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellInvDate.Size = New System.Drawing.Size(112, 39)
        Me.CellInvDate.StylePriority.UseBorders = False
        Me.CellInvDate.StylePriority.UseFont = False
        Me.CellInvDate.StylePriority.UseTextAlignment = False
        Me.CellInvDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cellDiscount})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(202, 31)
        Me.XrTableRow5.StylePriority.UseBorderColor = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(90, 31)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Dis%/Amt"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDiscount
        '
        Me.cellDiscount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDiscount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellDiscount.Location = New System.Drawing.Point(90, 0)
        Me.cellDiscount.Name = "cellDiscount"
        Me.cellDiscount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiscount.Size = New System.Drawing.Size(112, 31)
        Me.cellDiscount.StylePriority.UseBorders = False
        Me.cellDiscount.StylePriority.UseFont = False
        Me.cellDiscount.StylePriority.UseTextAlignment = False
        Me.cellDiscount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow4
        '
        Me.XrTableRow4.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.CellDebits})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(202, 31)
        Me.XrTableRow4.StylePriority.UseBorderColor = False
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(90, 31)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Debits"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDebits
        '
        Me.CellDebits.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDebits.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CellDebits.Location = New System.Drawing.Point(90, 0)
        Me.CellDebits.Name = "CellDebits"
        Me.CellDebits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDebits.Size = New System.Drawing.Size(112, 31)
        Me.CellDebits.StylePriority.UseBorders = False
        Me.CellDebits.StylePriority.UseFont = False
        Me.CellDebits.StylePriority.UseTextAlignment = False
        Me.CellDebits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow6
        '
        Me.XrTableRow6.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.cellCredits})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(202, 31)
        Me.XrTableRow6.StylePriority.UseBorderColor = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(90, 31)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.StylePriority.UseFont = False
        Me.XrTableCell12.StylePriority.UseTextAlignment = False
        Me.XrTableCell12.Text = "Credits"
        Me.XrTableCell12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCredits
        '
        Me.cellCredits.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCredits.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellCredits.Location = New System.Drawing.Point(90, 0)
        Me.cellCredits.Name = "cellCredits"
        Me.cellCredits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCredits.Size = New System.Drawing.Size(112, 31)
        Me.cellCredits.StylePriority.UseBorders = False
        Me.cellCredits.StylePriority.UseFont = False
        Me.cellCredits.StylePriority.UseTextAlignment = False
        Me.cellCredits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow7
        '
        Me.XrTableRow7.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.cellInvAmt})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(202, 31)
        Me.XrTableRow7.StylePriority.UseBorderColor = False
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell14.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(90, 31)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Inv Amt"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellInvAmt
        '
        Me.cellInvAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellInvAmt.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellInvAmt.Location = New System.Drawing.Point(90, 0)
        Me.cellInvAmt.Name = "cellInvAmt"
        Me.cellInvAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvAmt.Size = New System.Drawing.Size(112, 31)
        Me.cellInvAmt.StylePriority.UseBorders = False
        Me.cellInvAmt.StylePriority.UseFont = False
        Me.cellInvAmt.StylePriority.UseTextAlignment = False
        Me.cellInvAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow8
        '
        Me.XrTableRow8.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.cellGRNAmt})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(202, 38)
        Me.XrTableRow8.StylePriority.UseBorderColor = False
        Me.XrTableRow8.StylePriority.UseBorders = False
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(90, 38)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "GRN Amt"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellGRNAmt
        '
        Me.cellGRNAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellGRNAmt.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellGRNAmt.Location = New System.Drawing.Point(90, 0)
        Me.cellGRNAmt.Name = "cellGRNAmt"
        Me.cellGRNAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGRNAmt.Size = New System.Drawing.Size(112, 38)
        Me.cellGRNAmt.StylePriority.UseBorders = False
        Me.cellGRNAmt.StylePriority.UseFont = False
        Me.cellGRNAmt.StylePriority.UseTextAlignment = False
        Me.cellGRNAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tablegrn})
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrTableCell4.Location = New System.Drawing.Point(567, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(233, 196)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "XrTableCell4"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tablegrn
        '
        Me.tablegrn.Location = New System.Drawing.Point(0, 0)
        Me.tablegrn.Name = "tablegrn"
        Me.tablegrn.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow10, Me.XrTableRow11, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.tablegrn.Size = New System.Drawing.Size(232, 201)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.cellGRNDate})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(232, 39)
        Me.XrTableRow9.StylePriority.UseBorderColor = False
        Me.XrTableRow9.StylePriority.UseBorders = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(109, 39)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "GRN No /  Date"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellGRNDate
        '
        Me.cellGRNDate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellGRNDate.Location = New System.Drawing.Point(109, 0)
        Me.cellGRNDate.Name = "cellGRNDate"
        Me.cellGRNDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGRNDate.Size = New System.Drawing.Size(123, 39)
        Me.cellGRNDate.StylePriority.UseBorders = False
        Me.cellGRNDate.StylePriority.UseTextAlignment = False
        Me.cellGRNDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.cellPodate})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(232, 31)
        Me.XrTableRow10.StylePriority.UseBorderColor = False
        Me.XrTableRow10.StylePriority.UseBorders = False
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(109, 31)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Po No / Date"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellPodate
        '
        Me.cellPodate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellPodate.Location = New System.Drawing.Point(109, 0)
        Me.cellPodate.Name = "cellPodate"
        Me.cellPodate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPodate.Size = New System.Drawing.Size(123, 31)
        Me.cellPodate.StylePriority.UseBorders = False
        Me.cellPodate.StylePriority.UseTextAlignment = False
        Me.cellPodate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow11
        '
        Me.XrTableRow11.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.cellduedate})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(232, 31)
        Me.XrTableRow11.StylePriority.UseBorderColor = False
        Me.XrTableRow11.StylePriority.UseBorders = False
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(109, 31)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = "Due Date"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellduedate
        '
        Me.cellduedate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellduedate.Location = New System.Drawing.Point(109, 0)
        Me.cellduedate.Name = "cellduedate"
        Me.cellduedate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellduedate.Size = New System.Drawing.Size(123, 31)
        Me.cellduedate.StylePriority.UseBorders = False
        Me.cellduedate.StylePriority.UseTextAlignment = False
        Me.cellduedate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow12
        '
        Me.XrTableRow12.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.cellUser})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(232, 31)
        Me.XrTableRow12.StylePriority.UseBorderColor = False
        Me.XrTableRow12.StylePriority.UseBorders = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(109, 31)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "User"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellUser
        '
        Me.cellUser.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellUser.Location = New System.Drawing.Point(109, 0)
        Me.cellUser.Name = "cellUser"
        Me.cellUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUser.Size = New System.Drawing.Size(123, 31)
        Me.cellUser.StylePriority.UseBorders = False
        Me.cellUser.StylePriority.UseTextAlignment = False
        Me.cellUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow13
        '
        Me.XrTableRow13.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow13.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.CellTime})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(232, 31)
        Me.XrTableRow13.StylePriority.UseBorderColor = False
        Me.XrTableRow13.StylePriority.UseBorders = False
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(109, 31)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Time"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTime
        '
        Me.CellTime.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellTime.Location = New System.Drawing.Point(109, 0)
        Me.CellTime.Name = "CellTime"
        Me.CellTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTime.Size = New System.Drawing.Size(123, 31)
        Me.CellTime.StylePriority.UseBorders = False
        Me.CellTime.StylePriority.UseTextAlignment = False
        Me.CellTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow14
        '
        Me.XrTableRow14.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow14.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.cellDiffAmt})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(232, 38)
        Me.XrTableRow14.StylePriority.UseBorderColor = False
        Me.XrTableRow14.StylePriority.UseBorders = False
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(109, 38)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Diff Amt"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDiffAmt
        '
        Me.cellDiffAmt.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDiffAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDiffAmt.Location = New System.Drawing.Point(109, 0)
        Me.cellDiffAmt.Name = "cellDiffAmt"
        Me.cellDiffAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiffAmt.Size = New System.Drawing.Size(123, 38)
        Me.cellDiffAmt.StylePriority.UseBorders = False
        Me.cellDiffAmt.StylePriority.UseFont = False
        Me.cellDiffAmt.StylePriority.UseTextAlignment = False
        Me.cellDiffAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.Color.Black
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable1.Location = New System.Drawing.Point(0, 25)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(800, 105)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(800, 105)
        Me.XrTableRow1.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblsup, Me.lblStoreDLNumber, Me.lblStoreCst, Me.lblStoreTIN, Me.lblHeader})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(800, 105)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'lblsup
        '
        Me.lblsup.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblsup.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblsup.Location = New System.Drawing.Point(8, 8)
        Me.lblsup.Name = "lblsup"
        Me.lblsup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblsup.Size = New System.Drawing.Size(267, 17)
        Me.lblsup.StylePriority.UseBorders = False
        Me.lblsup.StylePriority.UseFont = False
        Me.lblsup.StylePriority.UseTextAlignment = False
        Me.lblsup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreDLNumber
        '
        Me.lblStoreDLNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreDLNumber.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblStoreDLNumber.Location = New System.Drawing.Point(600, 42)
        Me.lblStoreDLNumber.Name = "lblStoreDLNumber"
        Me.lblStoreDLNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreDLNumber.Size = New System.Drawing.Size(183, 17)
        Me.lblStoreDLNumber.StylePriority.UseBorders = False
        Me.lblStoreDLNumber.StylePriority.UseFont = False
        Me.lblStoreDLNumber.StylePriority.UseTextAlignment = False
        Me.lblStoreDLNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreCst
        '
        Me.lblStoreCst.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreCst.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblStoreCst.Location = New System.Drawing.Point(600, 25)
        Me.lblStoreCst.Name = "lblStoreCst"
        Me.lblStoreCst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreCst.Size = New System.Drawing.Size(183, 17)
        Me.lblStoreCst.StylePriority.UseBorders = False
        Me.lblStoreCst.StylePriority.UseFont = False
        Me.lblStoreCst.StylePriority.UseTextAlignment = False
        Me.lblStoreCst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreTIN
        '
        Me.lblStoreTIN.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreTIN.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblStoreTIN.Location = New System.Drawing.Point(600, 8)
        Me.lblStoreTIN.Name = "lblStoreTIN"
        Me.lblStoreTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreTIN.Size = New System.Drawing.Size(183, 17)
        Me.lblStoreTIN.StylePriority.UseBorders = False
        Me.lblStoreTIN.StylePriority.UseFont = False
        Me.lblStoreTIN.StylePriority.UseTextAlignment = False
        Me.lblStoreTIN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblHeader
        '
        Me.lblHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblHeader.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.lblHeader.Location = New System.Drawing.Point(8, 25)
        Me.lblHeader.Multiline = True
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeader.Size = New System.Drawing.Size(267, 75)
        Me.lblHeader.StylePriority.UseBorders = False
        Me.lblHeader.StylePriority.UseFont = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.GroupFooter1.Height = 20
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16})
        Me.XrTable5.Size = New System.Drawing.Size(800, 20)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow16.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.CellTotItems, Me.XrTableCell20, Me.XrTableCell24, Me.cellTotQty, Me.XrTableCell26, Me.CellTotMRP, Me.cellTotItemCost, Me.CellTotAmt})
        Me.XrTableRow16.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(800, 20)
        Me.XrTableRow16.StylePriority.UseBorderColor = False
        Me.XrTableRow16.StylePriority.UseBorders = False
        Me.XrTableRow16.StylePriority.UseFont = False
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(96, 20)
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Total Items:"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotItems
        '
        Me.CellTotItems.Location = New System.Drawing.Point(96, 0)
        Me.CellTotItems.Name = "CellTotItems"
        Me.CellTotItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotItems.Size = New System.Drawing.Size(34, 20)
        Me.CellTotItems.StylePriority.UseTextAlignment = False
        Me.CellTotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Location = New System.Drawing.Point(130, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(78, 20)
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Location = New System.Drawing.Point(208, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(150, 20)
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Qty:"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotQty
        '
        Me.cellTotQty.Location = New System.Drawing.Point(358, 0)
        Me.cellTotQty.Name = "cellTotQty"
        Me.cellTotQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotQty.Size = New System.Drawing.Size(50, 20)
        Me.cellTotQty.StylePriority.UseTextAlignment = False
        Me.cellTotQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell26
        '
        Me.XrTableCell26.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell26.Location = New System.Drawing.Point(408, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(67, 20)
        Me.XrTableCell26.StylePriority.UseBorderColor = False
        '
        'CellTotMRP
        '
        Me.CellTotMRP.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellTotMRP.Location = New System.Drawing.Point(475, 0)
        Me.CellTotMRP.Name = "CellTotMRP"
        Me.CellTotMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotMRP.Size = New System.Drawing.Size(80, 20)
        Me.CellTotMRP.StylePriority.UseBorders = False
        Me.CellTotMRP.StylePriority.UseTextAlignment = False
        Me.CellTotMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotItemCost
        '
        Me.cellTotItemCost.Location = New System.Drawing.Point(555, 0)
        Me.cellTotItemCost.Name = "cellTotItemCost"
        Me.cellTotItemCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotItemCost.Size = New System.Drawing.Size(137, 20)
        Me.cellTotItemCost.StylePriority.UseTextAlignment = False
        Me.cellTotItemCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotAmt
        '
        Me.CellTotAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotAmt.Location = New System.Drawing.Point(692, 0)
        Me.CellTotAmt.Name = "CellTotAmt"
        Me.CellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotAmt.Size = New System.Drawing.Size(108, 20)
        Me.CellTotAmt.StylePriority.UseBorders = False
        Me.CellTotAmt.StylePriority.UseTextAlignment = False
        Me.CellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TableTaxDetails, Me.XrTable7, Me.XrLabel1})
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'TableTaxDetails
        '
        Me.TableTaxDetails.BorderColor = System.Drawing.Color.Black
        Me.TableTaxDetails.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.TableTaxDetails.Location = New System.Drawing.Point(0, 75)
        Me.TableTaxDetails.Name = "TableTaxDetails"
        Me.TableTaxDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.TableTaxDetails.Size = New System.Drawing.Size(800, 25)
        Me.TableTaxDetails.StylePriority.UseBorderColor = False
        Me.TableTaxDetails.StylePriority.UseBorders = False
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellTaxRate1, Me.CellPValue1, Me.CellTaxAmt1, Me.CellTotal1})
        Me.XrTableRow19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(800, 25)
        Me.XrTableRow19.StylePriority.UseFont = False
        '
        'CellTaxRate1
        '
        Me.CellTaxRate1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxRate1.Location = New System.Drawing.Point(0, 0)
        Me.CellTaxRate1.Name = "CellTaxRate1"
        Me.CellTaxRate1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxRate1.Size = New System.Drawing.Size(217, 25)
        Me.CellTaxRate1.StylePriority.UseBorders = False
        Me.CellTaxRate1.StylePriority.UseTextAlignment = False
        Me.CellTaxRate1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellPValue1
        '
        Me.CellPValue1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellPValue1.Location = New System.Drawing.Point(217, 0)
        Me.CellPValue1.Name = "CellPValue1"
        Me.CellPValue1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPValue1.Size = New System.Drawing.Size(278, 25)
        Me.CellPValue1.StylePriority.UseBorders = False
        Me.CellPValue1.StylePriority.UseTextAlignment = False
        Me.CellPValue1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTaxAmt1
        '
        Me.CellTaxAmt1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTaxAmt1.Location = New System.Drawing.Point(495, 0)
        Me.CellTaxAmt1.Name = "CellTaxAmt1"
        Me.CellTaxAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTaxAmt1.Size = New System.Drawing.Size(165, 25)
        Me.CellTaxAmt1.StylePriority.UseBorders = False
        Me.CellTaxAmt1.StylePriority.UseTextAlignment = False
        Me.CellTaxAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotal1
        '
        Me.CellTotal1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotal1.Location = New System.Drawing.Point(660, 0)
        Me.CellTotal1.Name = "CellTotal1"
        Me.CellTotal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotal1.Size = New System.Drawing.Size(140, 25)
        Me.CellTotal1.StylePriority.UseBorders = False
        Me.CellTotal1.StylePriority.UseTextAlignment = False
        Me.CellTotal1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable7
        '
        Me.XrTable7.BorderColor = System.Drawing.Color.Black
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable7.Location = New System.Drawing.Point(0, 50)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable7.Size = New System.Drawing.Size(800, 25)
        Me.XrTable7.StylePriority.UseBorderColor = False
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell27, Me.XrTableCell28, Me.XrTableCell29})
        Me.XrTableRow18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(800, 25)
        Me.XrTableRow18.StylePriority.UseFont = False
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(217, 25)
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "TaxRate"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Location = New System.Drawing.Point(217, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(278, 25)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Purchase Value"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Location = New System.Drawing.Point(495, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(165, 25)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "Tax Amount"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Location = New System.Drawing.Point(660, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(140, 25)
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "Total"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.Color.Black
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel1.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(800, 50)
        Me.XrLabel1.StylePriority.UseBorderColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "Remarks"
        '
        'RIxviBex
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 0, 20, 0)
        Me.Version = "8.2"
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tableInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tablegrn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
