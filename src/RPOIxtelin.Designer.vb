Partial Class RPOIxtelin
    Inherits DevExpress.XtraReports.UI.XtraReport

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellArticle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSizeDetails As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable11 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblGRecpt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell49 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGRcptNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell56 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell39 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSupDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable9 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSupPhone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell26 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSupTIN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSupAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents lblDeliveryAdd As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeaderVAT As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblHeaderCST As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWarehouseAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreBrandName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPOIxtelin))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellArticle = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSizeDetails = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblGRecpt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGRcptNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell50 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellChallanNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell57 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell64 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell51 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOrderNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell58 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellOrderDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell52 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellLRNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellLRDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGodown = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell60 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupRemark = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell55 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCategory = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupPhone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellSupTIN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSupAddress = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblDeliveryAdd = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHeaderVAT = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblHeaderCST = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblWarehouseAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStoreAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStoreBrandName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblType = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblFooterStoreBrandName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblUser = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText()
        Me.lblDeclaration = New DevExpress.XtraReports.UI.XRRichText()
        Me.lblAmtinWords = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable15 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGrandTotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable14 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellCST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.lblRound = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellROD = New DevExpress.XtraReports.UI.XRTableCell()
        Me.tblTax = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.RowTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowBasicAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.RowTaxValue = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSubQty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblSubAmount = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDeclaration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(2, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(775, 25)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellArticle, Me.cellMRP, Me.cellSizeDetails, Me.cellQty, Me.cellRate, Me.cellAmount})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(775, 25)
        '
        'cellSNo
        '
        Me.cellSNo.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(39, 25)
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellArticle
        '
        Me.cellArticle.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.cellArticle.Location = New System.Drawing.Point(39, 0)
        Me.cellArticle.Name = "cellArticle"
        Me.cellArticle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellArticle.Size = New System.Drawing.Size(133, 25)
        Me.cellArticle.StylePriority.UseBorders = False
        '
        'cellMRP
        '
        Me.cellMRP.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.Location = New System.Drawing.Point(172, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(66, 25)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellSizeDetails
        '
        Me.cellSizeDetails.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.cellSizeDetails.Location = New System.Drawing.Point(238, 0)
        Me.cellSizeDetails.Name = "cellSizeDetails"
        Me.cellSizeDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSizeDetails.Size = New System.Drawing.Size(334, 25)
        Me.cellSizeDetails.StylePriority.UseBorders = False
        '
        'cellQty
        '
        Me.cellQty.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Location = New System.Drawing.Point(572, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(50, 25)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.Borders = CType(1, DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.Location = New System.Drawing.Point(622, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(67, 25)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Borders = CType(5, DevExpress.XtraPrinting.BorderSide)
        Me.cellAmount.Location = New System.Drawing.Point(689, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(86, 25)
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.PageHeader.Height = 25
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(11, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.Location = New System.Drawing.Point(2, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(775, 25)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell8, Me.XrTableCell5, Me.XrTableCell2, Me.XrTableCell6, Me.XrTableCell4, Me.XrTableCell7})
        Me.XrTableRow2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(775, 25)
        Me.XrTableRow2.StylePriority.UseFont = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(39, 25)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "SNO"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(11, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Location = New System.Drawing.Point(39, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(133, 25)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "ARTICLE-COLOR"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(11, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Location = New System.Drawing.Point(172, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(66, 25)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "MRP"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(11, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Location = New System.Drawing.Point(238, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(334, 25)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Size Details"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType(11, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Location = New System.Drawing.Point(572, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(50, 25)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "QTY"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(11, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Location = New System.Drawing.Point(622, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(67, 25)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "RATE"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Location = New System.Drawing.Point(689, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(86, 25)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "AMOUNT"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Height = 2
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 350
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(2, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(775, 350)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(775, 350)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.XrTable5})
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(775, 350)
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType(2, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Location = New System.Drawing.Point(2, 177)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable6.Size = New System.Drawing.Size(771, 167)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(771, 167)
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable9, Me.XrTable7, Me.XrTable8})
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(771, 167)
        '
        'XrTable11
        '
        Me.XrTable11.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable11.Location = New System.Drawing.Point(373, 1)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow15, Me.XrTableRow18, Me.XrTableRow16, Me.XrTableRow17, Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTable11.Size = New System.Drawing.Size(388, 115)
        Me.XrTable11.StylePriority.UseBorders = False
        Me.XrTable11.StylePriority.UseFont = False
        Me.XrTable11.StylePriority.UseTextAlignment = False
        Me.XrTable11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblGRecpt, Me.XrTableCell49, Me.cellGRcptNo, Me.XrTableCell56, Me.XrTableCell39, Me.cellSupDate})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(388, 17)
        '
        'lblGRecpt
        '
        Me.lblGRecpt.Location = New System.Drawing.Point(0, 0)
        Me.lblGRecpt.Name = "lblGRecpt"
        Me.lblGRecpt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGRecpt.Size = New System.Drawing.Size(100, 17)
        Me.lblGRecpt.Text = "G. Receipt No."
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell49.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell49.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell49.StylePriority.UseBorders = False
        Me.XrTableCell49.Text = ":"
        '
        'cellGRcptNo
        '
        Me.cellGRcptNo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellGRcptNo.Location = New System.Drawing.Point(108, 0)
        Me.cellGRcptNo.Name = "cellGRcptNo"
        Me.cellGRcptNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGRcptNo.Size = New System.Drawing.Size(96, 17)
        Me.cellGRcptNo.StylePriority.UseBorders = False
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell56.Location = New System.Drawing.Point(204, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell56.Size = New System.Drawing.Size(46, 17)
        Me.XrTableCell56.StylePriority.UseBorders = False
        Me.XrTableCell56.Text = "Date"
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell39.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(13, 17)
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.Text = ":"
        '
        'cellSupDate
        '
        Me.cellSupDate.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellSupDate.Location = New System.Drawing.Point(263, 0)
        Me.cellSupDate.Name = "cellSupDate"
        Me.cellSupDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupDate.Size = New System.Drawing.Size(125, 17)
        Me.cellSupDate.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46, Me.XrTableCell50, Me.cellChallanNo, Me.XrTableCell57, Me.XrTableCell48, Me.XrTableCell64})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(388, 17)
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell46.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell46.Text = "Challan No."
        '
        'XrTableCell50
        '
        Me.XrTableCell50.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell50.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell50.Name = "XrTableCell50"
        Me.XrTableCell50.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell50.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell50.StylePriority.UseBorders = False
        Me.XrTableCell50.Text = ":"
        '
        'cellChallanNo
        '
        Me.cellChallanNo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellChallanNo.Location = New System.Drawing.Point(108, 0)
        Me.cellChallanNo.Name = "cellChallanNo"
        Me.cellChallanNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellChallanNo.Size = New System.Drawing.Size(96, 17)
        Me.cellChallanNo.StylePriority.UseBorders = False
        '
        'XrTableCell57
        '
        Me.XrTableCell57.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell57.Location = New System.Drawing.Point(204, 0)
        Me.XrTableCell57.Name = "XrTableCell57"
        Me.XrTableCell57.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell57.Size = New System.Drawing.Size(46, 17)
        Me.XrTableCell57.StylePriority.UseBorders = False
        Me.XrTableCell57.Text = "Date"
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell48.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell48.Size = New System.Drawing.Size(13, 17)
        Me.XrTableCell48.StylePriority.UseBorders = False
        Me.XrTableCell48.Text = ":"
        '
        'XrTableCell64
        '
        Me.XrTableCell64.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell64.Location = New System.Drawing.Point(263, 0)
        Me.XrTableCell64.Name = "XrTableCell64"
        Me.XrTableCell64.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell64.Size = New System.Drawing.Size(125, 17)
        Me.XrTableCell64.StylePriority.UseBorders = False
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.XrTableCell51, Me.cellOrderNo, Me.XrTableCell58, Me.XrTableCell42, Me.cellOrderDate})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(388, 17)
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell40.Text = "Order No."
        '
        'XrTableCell51
        '
        Me.XrTableCell51.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell51.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell51.Name = "XrTableCell51"
        Me.XrTableCell51.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell51.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell51.StylePriority.UseBorders = False
        Me.XrTableCell51.Text = ":"
        '
        'cellOrderNo
        '
        Me.cellOrderNo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellOrderNo.Location = New System.Drawing.Point(108, 0)
        Me.cellOrderNo.Name = "cellOrderNo"
        Me.cellOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellOrderNo.Size = New System.Drawing.Size(96, 17)
        Me.cellOrderNo.StylePriority.UseBorders = False
        '
        'XrTableCell58
        '
        Me.XrTableCell58.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell58.Location = New System.Drawing.Point(204, 0)
        Me.XrTableCell58.Name = "XrTableCell58"
        Me.XrTableCell58.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell58.Size = New System.Drawing.Size(46, 17)
        Me.XrTableCell58.StylePriority.UseBorders = False
        Me.XrTableCell58.Text = "Date"
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell42.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(13, 17)
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.Text = ":"
        '
        'cellOrderDate
        '
        Me.cellOrderDate.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellOrderDate.Location = New System.Drawing.Point(263, 0)
        Me.cellOrderDate.Name = "cellOrderDate"
        Me.cellOrderDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellOrderDate.Size = New System.Drawing.Size(125, 17)
        Me.cellOrderDate.StylePriority.UseBorders = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.XrTableCell52, Me.cellLRNo, Me.XrTableCell59, Me.XrTableCell45, Me.cellLRDate})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(388, 17)
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell43.Text = "LR/RR No."
        '
        'XrTableCell52
        '
        Me.XrTableCell52.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell52.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell52.Name = "XrTableCell52"
        Me.XrTableCell52.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell52.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell52.StylePriority.UseBorders = False
        Me.XrTableCell52.Text = ":"
        '
        'cellLRNo
        '
        Me.cellLRNo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellLRNo.Location = New System.Drawing.Point(108, 0)
        Me.cellLRNo.Name = "cellLRNo"
        Me.cellLRNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellLRNo.Size = New System.Drawing.Size(96, 17)
        Me.cellLRNo.StylePriority.UseBorders = False
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell59.Location = New System.Drawing.Point(204, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell59.Size = New System.Drawing.Size(46, 17)
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.Text = "Date"
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell45.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(13, 17)
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.Text = ":"
        '
        'cellLRDate
        '
        Me.cellLRDate.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellLRDate.Location = New System.Drawing.Point(263, 0)
        Me.cellLRDate.Name = "cellLRDate"
        Me.cellLRDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellLRDate.Size = New System.Drawing.Size(125, 17)
        Me.cellLRDate.StylePriority.UseBorders = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell28, Me.XrTableCell53, Me.cellGodown, Me.XrTableCell60, Me.XrTableCell30, Me.XrTableCell67})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(388, 17)
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell28.Text = "Godown"
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell53.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell53.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell53.StylePriority.UseBorders = False
        Me.XrTableCell53.Text = ":"
        '
        'cellGodown
        '
        Me.cellGodown.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellGodown.Location = New System.Drawing.Point(108, 0)
        Me.cellGodown.Name = "cellGodown"
        Me.cellGodown.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGodown.Size = New System.Drawing.Size(96, 17)
        Me.cellGodown.StylePriority.UseBorders = False
        '
        'XrTableCell60
        '
        Me.XrTableCell60.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell60.Location = New System.Drawing.Point(204, 0)
        Me.XrTableCell60.Name = "XrTableCell60"
        Me.XrTableCell60.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell60.Size = New System.Drawing.Size(46, 17)
        Me.XrTableCell60.StylePriority.UseBorders = False
        Me.XrTableCell60.Text = "S.M."
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(13, 17)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = ":"
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell67.Location = New System.Drawing.Point(263, 0)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell67.Size = New System.Drawing.Size(125, 17)
        Me.XrTableCell67.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell31, Me.XrTableCell54, Me.cellSupRemark})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(388, 17)
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell31.Text = "Remark"
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell54.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell54.Size = New System.Drawing.Size(8, 17)
        Me.XrTableCell54.StylePriority.UseBorders = False
        Me.XrTableCell54.Text = ":"
        '
        'cellSupRemark
        '
        Me.cellSupRemark.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellSupRemark.Location = New System.Drawing.Point(108, 0)
        Me.cellSupRemark.Name = "cellSupRemark"
        Me.cellSupRemark.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupRemark.Size = New System.Drawing.Size(280, 17)
        Me.cellSupRemark.StylePriority.UseBorders = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell34, Me.XrTableCell55, Me.cellCategory})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(388, 13)
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(100, 13)
        Me.XrTableCell34.Text = "Category"
        '
        'XrTableCell55
        '
        Me.XrTableCell55.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell55.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell55.Name = "XrTableCell55"
        Me.XrTableCell55.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell55.Size = New System.Drawing.Size(8, 13)
        Me.XrTableCell55.StylePriority.UseBorders = False
        Me.XrTableCell55.Text = ":"
        '
        'cellCategory
        '
        Me.cellCategory.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.cellCategory.Location = New System.Drawing.Point(108, 0)
        Me.cellCategory.Name = "cellCategory"
        Me.cellCategory.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCategory.Size = New System.Drawing.Size(280, 13)
        Me.cellCategory.StylePriority.UseBorders = False
        '
        'XrTable9
        '
        Me.XrTable9.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable9.Location = New System.Drawing.Point(5, 64)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9, Me.XrTableRow11, Me.XrTableRow10})
        Me.XrTable9.Size = New System.Drawing.Size(351, 54)
        Me.XrTable9.StylePriority.UseBorders = False
        Me.XrTable9.StylePriority.UseFont = False
        Me.XrTable9.StylePriority.UseTextAlignment = False
        Me.XrTable9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17, Me.cellSupPhone})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(351, 18)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(123, 18)
        Me.XrTableCell16.Text = "Phone No"
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(123, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(20, 18)
        Me.XrTableCell17.Text = ":"
        '
        'cellSupPhone
        '
        Me.cellSupPhone.Location = New System.Drawing.Point(143, 0)
        Me.cellSupPhone.Name = "cellSupPhone"
        Me.cellSupPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupPhone.Size = New System.Drawing.Size(208, 18)
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCell26, Me.XrTableCell27})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(351, 18)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(123, 18)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Location = New System.Drawing.Point(123, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(20, 18)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Location = New System.Drawing.Point(143, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(208, 18)
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell23, Me.cellSupTIN})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(351, 18)
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(123, 18)
        Me.XrTableCell21.Text = "TIN No"
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Location = New System.Drawing.Point(123, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(20, 18)
        Me.XrTableCell23.Text = ":"
        '
        'cellSupTIN
        '
        Me.cellSupTIN.Location = New System.Drawing.Point(143, 0)
        Me.cellSupTIN.Name = "cellSupTIN"
        Me.cellSupTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupTIN.Size = New System.Drawing.Size(208, 18)
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Location = New System.Drawing.Point(4, 6)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable7.Size = New System.Drawing.Size(352, 58)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupAddress})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(352, 58)
        '
        'cellSupAddress
        '
        Me.cellSupAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupAddress.Location = New System.Drawing.Point(0, 0)
        Me.cellSupAddress.Multiline = True
        Me.cellSupAddress.Name = "cellSupAddress"
        Me.cellSupAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupAddress.Size = New System.Drawing.Size(352, 58)
        Me.cellSupAddress.StylePriority.UseFont = False
        Me.cellSupAddress.StylePriority.UseTextAlignment = False
        Me.cellSupAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable8
        '
        Me.XrTable8.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable8.Location = New System.Drawing.Point(4, 126)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable8.Size = New System.Drawing.Size(769, 39)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDeliveryAdd})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(769, 39)
        '
        'lblDeliveryAdd
        '
        Me.lblDeliveryAdd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeliveryAdd.Location = New System.Drawing.Point(0, 0)
        Me.lblDeliveryAdd.Multiline = True
        Me.lblDeliveryAdd.Name = "lblDeliveryAdd"
        Me.lblDeliveryAdd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDeliveryAdd.Size = New System.Drawing.Size(769, 39)
        Me.lblDeliveryAdd.StylePriority.UseFont = False
        Me.lblDeliveryAdd.StylePriority.UseTextAlignment = False
        Me.lblDeliveryAdd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Location = New System.Drawing.Point(4, 2)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable5.Size = New System.Drawing.Size(767, 175)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(767, 175)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel2, Me.XrLabel4, Me.lblHeaderVAT, Me.lblHeaderCST, Me.XrLabel1, Me.lblWarehouseAddress, Me.lblStoreAddress, Me.lblStoreBrandName, Me.lblType})
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(767, 175)
        '
        'XrLabel3
        '
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(550, 153)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(119, 15)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "w.e.f.05.10.2012"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(550, 136)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(119, 15)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "w.e.f.05.10.2012"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(235, 153)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(78, 15)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "CST No.   :"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblHeaderVAT
        '
        Me.lblHeaderVAT.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderVAT.Location = New System.Drawing.Point(315, 135)
        Me.lblHeaderVAT.Name = "lblHeaderVAT"
        Me.lblHeaderVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeaderVAT.Size = New System.Drawing.Size(225, 15)
        Me.lblHeaderVAT.StylePriority.UseFont = False
        Me.lblHeaderVAT.StylePriority.UseTextAlignment = False
        Me.lblHeaderVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblHeaderCST
        '
        Me.lblHeaderCST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeaderCST.Location = New System.Drawing.Point(315, 153)
        Me.lblHeaderCST.Name = "lblHeaderCST"
        Me.lblHeaderCST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblHeaderCST.Size = New System.Drawing.Size(225, 15)
        Me.lblHeaderCST.StylePriority.UseFont = False
        Me.lblHeaderCST.StylePriority.UseTextAlignment = False
        Me.lblHeaderCST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(235, 135)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(78, 15)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "VAT No.   :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblWarehouseAddress
        '
        Me.lblWarehouseAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWarehouseAddress.Location = New System.Drawing.Point(94, 92)
        Me.lblWarehouseAddress.Multiline = True
        Me.lblWarehouseAddress.Name = "lblWarehouseAddress"
        Me.lblWarehouseAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWarehouseAddress.Size = New System.Drawing.Size(550, 42)
        Me.lblWarehouseAddress.StylePriority.UseFont = False
        Me.lblWarehouseAddress.StylePriority.UseTextAlignment = False
        Me.lblWarehouseAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStoreAddress
        '
        Me.lblStoreAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAddress.Location = New System.Drawing.Point(93, 50)
        Me.lblStoreAddress.Multiline = True
        Me.lblStoreAddress.Name = "lblStoreAddress"
        Me.lblStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAddress.Size = New System.Drawing.Size(550, 42)
        Me.lblStoreAddress.StylePriority.UseFont = False
        Me.lblStoreAddress.StylePriority.UseTextAlignment = False
        Me.lblStoreAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblStoreBrandName
        '
        Me.lblStoreBrandName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreBrandName.Location = New System.Drawing.Point(231, 35)
        Me.lblStoreBrandName.Name = "lblStoreBrandName"
        Me.lblStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreBrandName.Size = New System.Drawing.Size(267, 15)
        Me.lblStoreBrandName.StylePriority.UseFont = False
        Me.lblStoreBrandName.StylePriority.UseTextAlignment = False
        Me.lblStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblType
        '
        Me.lblType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(231, 5)
        Me.lblType.Name = "lblType"
        Me.lblType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblType.Size = New System.Drawing.Size(267, 15)
        Me.lblType.StylePriority.UseFont = False
        Me.lblType.StylePriority.UseTextAlignment = False
        Me.lblType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.ReportFooter.Height = 200
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Location = New System.Drawing.Point(2, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(775, 200)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(775, 200)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel6, Me.lblFooterStoreBrandName, Me.lblUser, Me.XrLabel5, Me.lblTerms, Me.lblDeclaration, Me.lblAmtinWords, Me.XrTable15, Me.XrTable12, Me.XrTable10})
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(775, 200)
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(450, 167)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(150, 17)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Authorised Signatory"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFooterStoreBrandName
        '
        Me.lblFooterStoreBrandName.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblFooterStoreBrandName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooterStoreBrandName.Location = New System.Drawing.Point(448, 125)
        Me.lblFooterStoreBrandName.Name = "lblFooterStoreBrandName"
        Me.lblFooterStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooterStoreBrandName.Size = New System.Drawing.Size(317, 17)
        Me.lblFooterStoreBrandName.StylePriority.UseBorders = False
        Me.lblFooterStoreBrandName.StylePriority.UseFont = False
        Me.lblFooterStoreBrandName.StylePriority.UseTextAlignment = False
        Me.lblFooterStoreBrandName.Text = "For "
        Me.lblFooterStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblUser
        '
        Me.lblUser.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblUser.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUser.Location = New System.Drawing.Point(82, 125)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUser.Size = New System.Drawing.Size(108, 17)
        Me.lblUser.StylePriority.UseBorders = False
        Me.lblUser.StylePriority.UseFont = False
        Me.lblUser.StylePriority.UseTextAlignment = False
        Me.lblUser.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(15, 125)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(65, 17)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "USER  :"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTerms
        '
        Me.lblTerms.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerms.Location = New System.Drawing.Point(2, 102)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(772, 8)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'lblDeclaration
        '
        Me.lblDeclaration.Borders = CType(8, DevExpress.XtraPrinting.BorderSide)
        Me.lblDeclaration.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeclaration.Location = New System.Drawing.Point(2, 94)
        Me.lblDeclaration.Name = "lblDeclaration"
        Me.lblDeclaration.SerializableRtfString = resources.GetString("lblDeclaration.SerializableRtfString")
        Me.lblDeclaration.Size = New System.Drawing.Size(772, 8)
        Me.lblDeclaration.StylePriority.UseBorders = False
        Me.lblDeclaration.StylePriority.UseFont = False
        '
        'lblAmtinWords
        '
        Me.lblAmtinWords.Borders = CType(10, DevExpress.XtraPrinting.BorderSide)
        Me.lblAmtinWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtinWords.Location = New System.Drawing.Point(1, 74)
        Me.lblAmtinWords.Name = "lblAmtinWords"
        Me.lblAmtinWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtinWords.Size = New System.Drawing.Size(772, 18)
        Me.lblAmtinWords.StylePriority.UseBorders = False
        Me.lblAmtinWords.StylePriority.UseFont = False
        Me.lblAmtinWords.StylePriority.UseTextAlignment = False
        Me.lblAmtinWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable15
        '
        Me.XrTable15.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable15.Location = New System.Drawing.Point(440, 59)
        Me.XrTable15.Name = "XrTable15"
        Me.XrTable15.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow25})
        Me.XrTable15.Size = New System.Drawing.Size(333, 15)
        Me.XrTable15.StylePriority.UseBorders = False
        Me.XrTable15.StylePriority.UseTextAlignment = False
        Me.XrTable15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell32, Me.XrTableCell33, Me.cellGrandTotal})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(333, 15)
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell32.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(183, 15)
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.Text = "GRAND TOTAL"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Location = New System.Drawing.Point(183, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(66, 15)
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = ":"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellGrandTotal
        '
        Me.cellGrandTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGrandTotal.Location = New System.Drawing.Point(249, 0)
        Me.cellGrandTotal.Name = "cellGrandTotal"
        Me.cellGrandTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrandTotal.Size = New System.Drawing.Size(84, 15)
        Me.cellGrandTotal.StylePriority.UseFont = False
        Me.cellGrandTotal.StylePriority.UseTextAlignment = False
        Me.cellGrandTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTable12
        '
        Me.XrTable12.Borders = CType(10, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable12.Location = New System.Drawing.Point(2, 19)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTable12.Size = New System.Drawing.Size(770, 40)
        Me.XrTable12.StylePriority.UseBorders = False
        Me.XrTable12.StylePriority.UseFont = False
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(770, 40)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14, Me.tblTax})
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(770, 40)
        '
        'XrTable14
        '
        Me.XrTable14.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable14.Location = New System.Drawing.Point(440, 2)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23, Me.XrTableRow24})
        Me.XrTable14.Size = New System.Drawing.Size(333, 30)
        Me.XrTable14.StylePriority.UseBorders = False
        Me.XrTable14.StylePriority.UseTextAlignment = False
        Me.XrTable14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell20, Me.cellCST})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(333, 15)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(183, 15)
        Me.XrTableCell15.StylePriority.UseFont = False
        Me.XrTableCell15.Text = "VAT"
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Location = New System.Drawing.Point(183, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(66, 15)
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = ":"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellCST
        '
        Me.cellCST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCST.Location = New System.Drawing.Point(249, 0)
        Me.cellCST.Name = "cellCST"
        Me.cellCST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCST.Size = New System.Drawing.Size(84, 15)
        Me.cellCST.StylePriority.UseFont = False
        Me.cellCST.StylePriority.UseTextAlignment = False
        Me.cellCST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblRound, Me.XrTableCell29, Me.cellROD})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(333, 15)
        '
        'lblRound
        '
        Me.lblRound.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRound.Location = New System.Drawing.Point(0, 0)
        Me.lblRound.Name = "lblRound"
        Me.lblRound.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRound.Size = New System.Drawing.Size(183, 15)
        Me.lblRound.StylePriority.UseFont = False
        Me.lblRound.Text = "ROUND OFF"
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Location = New System.Drawing.Point(183, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(66, 15)
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = ":"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellROD
        '
        Me.cellROD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellROD.Location = New System.Drawing.Point(249, 0)
        Me.cellROD.Name = "cellROD"
        Me.cellROD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellROD.Size = New System.Drawing.Size(84, 15)
        Me.cellROD.StylePriority.UseFont = False
        Me.cellROD.StylePriority.UseTextAlignment = False
        Me.cellROD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tblTax
        '
        Me.tblTax.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.tblTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTax.Location = New System.Drawing.Point(5, 3)
        Me.tblTax.Name = "tblTax"
        Me.tblTax.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow22})
        Me.tblTax.Size = New System.Drawing.Size(300, 32)
        Me.tblTax.StylePriority.UseBorders = False
        Me.tblTax.StylePriority.UseFont = False
        Me.tblTax.StylePriority.UseTextAlignment = False
        Me.tblTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell14})
        Me.XrTableRow21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(300, 16)
        Me.XrTableRow21.StylePriority.UseFont = False
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(100, 16)
        Me.XrTableCell11.Text = "Tax %"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(100, 16)
        Me.XrTableCell12.Text = "Taxable"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(200, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(100, 16)
        Me.XrTableCell14.Text = "Tax"
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.RowTax, Me.RowBasicAmount, Me.RowTaxValue})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(300, 16)
        '
        'RowTax
        '
        Me.RowTax.Location = New System.Drawing.Point(0, 0)
        Me.RowTax.Name = "RowTax"
        Me.RowTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowTax.Size = New System.Drawing.Size(100, 16)
        '
        'RowBasicAmount
        '
        Me.RowBasicAmount.Location = New System.Drawing.Point(100, 0)
        Me.RowBasicAmount.Name = "RowBasicAmount"
        Me.RowBasicAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowBasicAmount.Size = New System.Drawing.Size(100, 16)
        '
        'RowTaxValue
        '
        Me.RowTaxValue.Location = New System.Drawing.Point(200, 0)
        Me.RowTaxValue.Name = "RowTaxValue"
        Me.RowTaxValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowTaxValue.Size = New System.Drawing.Size(100, 16)
        '
        'XrTable10
        '
        Me.XrTable10.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrTable10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable10.Location = New System.Drawing.Point(440, 2)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable10.Size = New System.Drawing.Size(332, 17)
        Me.XrTable10.StylePriority.UseBorders = False
        Me.XrTable10.StylePriority.UseFont = False
        Me.XrTable10.StylePriority.UseTextAlignment = False
        Me.XrTable10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.lblSubQty, Me.XrTableCell10, Me.lblSubAmount})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(332, 17)
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(133, 17)
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "SUB TOTAL"
        '
        'lblSubQty
        '
        Me.lblSubQty.Location = New System.Drawing.Point(133, 0)
        Me.lblSubQty.Name = "lblSubQty"
        Me.lblSubQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubQty.Size = New System.Drawing.Size(50, 17)
        Me.lblSubQty.StylePriority.UseTextAlignment = False
        Me.lblSubQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(183, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(67, 17)
        '
        'lblSubAmount
        '
        Me.lblSubAmount.Location = New System.Drawing.Point(250, 0)
        Me.lblSubAmount.Name = "lblSubAmount"
        Me.lblSubAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSubAmount.Size = New System.Drawing.Size(82, 17)
        Me.lblSubAmount.StylePriority.UseTextAlignment = False
        Me.lblSubAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RPOIxtelin
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 10)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDeclaration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
