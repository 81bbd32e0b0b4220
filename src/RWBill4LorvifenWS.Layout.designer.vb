Partial Public Class RWBill4LorvifenWS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RWBill4LorvifenWS))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblProductDetail = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSno = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellArticle = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSizeDetails = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellHSN = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSellingPrice = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellbaseprice = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellcgstrate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellcgstamt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellsgstrate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellsgstamt = New DevExpress.XtraReports.UI.XRTableCell
        Me.celligstrate = New DevExpress.XtraReports.UI.XRTableCell
        Me.celligstamt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellcessrate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellcessamt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblArticle = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblSizeDetails = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell53 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell54 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell56 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblUTGST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell44 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable14 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell46 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell47 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell37 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPlaceOfSupply = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel25 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel24 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustomerName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel28 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellDaName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel31 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellLogo = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblStoreAdd = New DevExpress.XtraReports.UI.XRLabel
        Me.cellStrBrName = New DevExpress.XtraReports.UI.XRLabel
        Me.cellHead = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel29 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInvoiceNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel30 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.PbxLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell66 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell67 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.TableTaxDetails = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBaseValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCGST1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSorUTgst = New DevExpress.XtraReports.UI.XRTableCell
        Me.celliGST1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCess = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalBaseValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalCGST = New DevExpress.XtraReports.UI.XRTableCell
        Me.lbl1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalSGST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalIGST = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell59 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalCESS = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.BrandORsetupName = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSign = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblProductDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 18
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(1139, 18)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(1139, 18)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProductDetail})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(1139, 18)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "XrTableCell4"
        '
        'tblProductDetail
        '
        Me.tblProductDetail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.tblProductDetail.Location = New System.Drawing.Point(0, 0)
        Me.tblProductDetail.Name = "tblProductDetail"
        Me.tblProductDetail.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.tblProductDetail.Size = New System.Drawing.Size(1139, 18)
        Me.tblProductDetail.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSno, Me.cellArticle, Me.cellSizeDetails, Me.cellHSN, Me.cellQty, Me.cellMRP, Me.cellRate, Me.cellSellingPrice, Me.cellPDisc, Me.cellbaseprice, Me.cellcgstrate, Me.cellcgstamt, Me.cellsgstrate, Me.cellsgstamt, Me.celligstrate, Me.celligstamt, Me.cellcessrate, Me.cellcessamt, Me.cellAmt})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(1139, 18)
        '
        'cellSno
        '
        Me.cellSno.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSno.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSno.Location = New System.Drawing.Point(0, 0)
        Me.cellSno.Name = "cellSno"
        Me.cellSno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSno.Size = New System.Drawing.Size(32, 18)
        Me.cellSno.StylePriority.UseBorders = False
        Me.cellSno.StylePriority.UseFont = False
        Me.cellSno.StylePriority.UseTextAlignment = False
        Me.cellSno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellArticle
        '
        Me.cellArticle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellArticle.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellArticle.Location = New System.Drawing.Point(32, 0)
        Me.cellArticle.Name = "cellArticle"
        Me.cellArticle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellArticle.Size = New System.Drawing.Size(120, 18)
        Me.cellArticle.StylePriority.UseBorders = False
        Me.cellArticle.StylePriority.UseFont = False
        Me.cellArticle.StylePriority.UseTextAlignment = False
        Me.cellArticle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellSizeDetails
        '
        Me.cellSizeDetails.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSizeDetails.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSizeDetails.Location = New System.Drawing.Point(152, 0)
        Me.cellSizeDetails.Name = "cellSizeDetails"
        Me.cellSizeDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSizeDetails.Size = New System.Drawing.Size(171, 18)
        Me.cellSizeDetails.StylePriority.UseBorders = False
        Me.cellSizeDetails.StylePriority.UseFont = False
        '
        'cellHSN
        '
        Me.cellHSN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellHSN.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHSN.Location = New System.Drawing.Point(323, 0)
        Me.cellHSN.Name = "cellHSN"
        Me.cellHSN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHSN.Size = New System.Drawing.Size(66, 18)
        Me.cellHSN.StylePriority.UseBorders = False
        Me.cellHSN.StylePriority.UseFont = False
        Me.cellHSN.StylePriority.UseTextAlignment = False
        Me.cellHSN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(389, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(42, 18)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellMRP.Location = New System.Drawing.Point(431, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(64, 18)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseFont = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellRate.Location = New System.Drawing.Point(495, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(64, 18)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseForeColor = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellSellingPrice
        '
        Me.cellSellingPrice.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSellingPrice.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSellingPrice.Location = New System.Drawing.Point(559, 0)
        Me.cellSellingPrice.Name = "cellSellingPrice"
        Me.cellSellingPrice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSellingPrice.Size = New System.Drawing.Size(68, 18)
        Me.cellSellingPrice.StylePriority.UseBorders = False
        Me.cellSellingPrice.StylePriority.UseFont = False
        Me.cellSellingPrice.StylePriority.UseTextAlignment = False
        Me.cellSellingPrice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellPDisc
        '
        Me.cellPDisc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellPDisc.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPDisc.Location = New System.Drawing.Point(627, 0)
        Me.cellPDisc.Name = "cellPDisc"
        Me.cellPDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPDisc.Size = New System.Drawing.Size(54, 18)
        Me.cellPDisc.StylePriority.UseBorders = False
        Me.cellPDisc.StylePriority.UseFont = False
        Me.cellPDisc.StylePriority.UseTextAlignment = False
        Me.cellPDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellbaseprice
        '
        Me.cellbaseprice.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellbaseprice.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellbaseprice.Location = New System.Drawing.Point(681, 0)
        Me.cellbaseprice.Name = "cellbaseprice"
        Me.cellbaseprice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellbaseprice.Size = New System.Drawing.Size(69, 18)
        Me.cellbaseprice.StylePriority.UseBorders = False
        Me.cellbaseprice.StylePriority.UseFont = False
        Me.cellbaseprice.StylePriority.UseTextAlignment = False
        Me.cellbaseprice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellcgstrate
        '
        Me.cellcgstrate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellcgstrate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellcgstrate.Location = New System.Drawing.Point(750, 0)
        Me.cellcgstrate.Name = "cellcgstrate"
        Me.cellcgstrate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellcgstrate.Size = New System.Drawing.Size(29, 18)
        Me.cellcgstrate.StylePriority.UseBorders = False
        Me.cellcgstrate.StylePriority.UseFont = False
        Me.cellcgstrate.StylePriority.UseTextAlignment = False
        Me.cellcgstrate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellcgstamt
        '
        Me.cellcgstamt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellcgstamt.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellcgstamt.Location = New System.Drawing.Point(779, 0)
        Me.cellcgstamt.Name = "cellcgstamt"
        Me.cellcgstamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellcgstamt.Size = New System.Drawing.Size(54, 18)
        Me.cellcgstamt.StylePriority.UseBorders = False
        Me.cellcgstamt.StylePriority.UseFont = False
        Me.cellcgstamt.StylePriority.UseTextAlignment = False
        Me.cellcgstamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellsgstrate
        '
        Me.cellsgstrate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellsgstrate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellsgstrate.Location = New System.Drawing.Point(833, 0)
        Me.cellsgstrate.Name = "cellsgstrate"
        Me.cellsgstrate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsgstrate.Size = New System.Drawing.Size(29, 18)
        Me.cellsgstrate.StylePriority.UseBorders = False
        Me.cellsgstrate.StylePriority.UseFont = False
        Me.cellsgstrate.StylePriority.UseTextAlignment = False
        Me.cellsgstrate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellsgstamt
        '
        Me.cellsgstamt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellsgstamt.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellsgstamt.Location = New System.Drawing.Point(862, 0)
        Me.cellsgstamt.Name = "cellsgstamt"
        Me.cellsgstamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsgstamt.Size = New System.Drawing.Size(54, 18)
        Me.cellsgstamt.StylePriority.UseBorders = False
        Me.cellsgstamt.StylePriority.UseFont = False
        Me.cellsgstamt.StylePriority.UseTextAlignment = False
        Me.cellsgstamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celligstrate
        '
        Me.celligstrate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.celligstrate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celligstrate.Location = New System.Drawing.Point(916, 0)
        Me.celligstrate.Name = "celligstrate"
        Me.celligstrate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celligstrate.Size = New System.Drawing.Size(29, 18)
        Me.celligstrate.StylePriority.UseBorders = False
        Me.celligstrate.StylePriority.UseFont = False
        Me.celligstrate.StylePriority.UseTextAlignment = False
        Me.celligstrate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celligstamt
        '
        Me.celligstamt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.celligstamt.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celligstamt.Location = New System.Drawing.Point(945, 0)
        Me.celligstamt.Name = "celligstamt"
        Me.celligstamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celligstamt.Size = New System.Drawing.Size(54, 18)
        Me.celligstamt.StylePriority.UseBorders = False
        Me.celligstamt.StylePriority.UseFont = False
        Me.celligstamt.StylePriority.UseTextAlignment = False
        Me.celligstamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellcessrate
        '
        Me.cellcessrate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellcessrate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellcessrate.Location = New System.Drawing.Point(999, 0)
        Me.cellcessrate.Name = "cellcessrate"
        Me.cellcessrate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellcessrate.Size = New System.Drawing.Size(25, 18)
        Me.cellcessrate.StylePriority.UseBorders = False
        Me.cellcessrate.StylePriority.UseFont = False
        Me.cellcessrate.StylePriority.UseTextAlignment = False
        Me.cellcessrate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellcessamt
        '
        Me.cellcessamt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellcessamt.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellcessamt.Location = New System.Drawing.Point(1024, 0)
        Me.cellcessamt.Name = "cellcessamt"
        Me.cellcessamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellcessamt.Size = New System.Drawing.Size(40, 18)
        Me.cellcessamt.StylePriority.UseBorders = False
        Me.cellcessamt.StylePriority.UseFont = False
        Me.cellcessamt.StylePriority.UseTextAlignment = False
        Me.cellcessamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmt
        '
        Me.cellAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmt.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmt.Location = New System.Drawing.Point(1064, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(75, 18)
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseFont = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable2, Me.XrTable1})
        Me.ReportHeader.Height = 187
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable11
        '
        Me.XrTable11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable11.Location = New System.Drawing.Point(0, 167)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable11.Size = New System.Drawing.Size(1139, 20)
        Me.XrTable11.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(1139, 20)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable12})
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(1139, 20)
        '
        'XrTable12
        '
        Me.XrTable12.BackColor = System.Drawing.Color.Transparent
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable12.Size = New System.Drawing.Size(1139, 20)
        Me.XrTable12.StylePriority.UseBackColor = False
        Me.XrTable12.StylePriority.UseBorders = False
        Me.XrTable12.StylePriority.UseFont = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.lblArticle, Me.lblSizeDetails, Me.XrTableCell10, Me.XrTableCell19, Me.XrTableCell2, Me.XrTableCell22, Me.XrTableCell9, Me.XrTableCell6, Me.XrTableCell24, Me.XrTableCell21, Me.XrTableCell11, Me.XrTableCell28, Me.XrTableCell35, Me.XrTableCell37})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(1139, 20)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(32, 20)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "SNo"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblArticle
        '
        Me.lblArticle.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblArticle.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblArticle.Location = New System.Drawing.Point(32, 0)
        Me.lblArticle.Name = "lblArticle"
        Me.lblArticle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblArticle.Size = New System.Drawing.Size(120, 20)
        Me.lblArticle.StylePriority.UseBorders = False
        Me.lblArticle.StylePriority.UseFont = False
        Me.lblArticle.StylePriority.UseTextAlignment = False
        Me.lblArticle.Text = "Product Description"
        Me.lblArticle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblSizeDetails
        '
        Me.lblSizeDetails.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSizeDetails.Location = New System.Drawing.Point(152, 0)
        Me.lblSizeDetails.Name = "lblSizeDetails"
        Me.lblSizeDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSizeDetails.Size = New System.Drawing.Size(170, 20)
        Me.lblSizeDetails.StylePriority.UseFont = False
        Me.lblSizeDetails.StylePriority.UseTextAlignment = False
        Me.lblSizeDetails.Text = "SIZE DETAILS"
        Me.lblSizeDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Location = New System.Drawing.Point(322, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(67, 20)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "HSNCode"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(389, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(42, 20)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Qty"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Location = New System.Drawing.Point(431, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(64, 20)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "MRP"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(495, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(64, 20)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Rate"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(559, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(68, 20)
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Selling Price"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Location = New System.Drawing.Point(627, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(54, 20)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Disc"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell24.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Location = New System.Drawing.Point(681, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(69, 20)
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Base Value"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell21.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.XrTableCell21.Location = New System.Drawing.Point(750, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(83, 20)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow23, Me.XrTableRow24})
        Me.XrTable3.Size = New System.Drawing.Size(83, 46)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell53})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(83, 23)
        '
        'XrTableCell53
        '
        Me.XrTableCell53.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell53.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell53.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell53.Name = "XrTableCell53"
        Me.XrTableCell53.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell53.Size = New System.Drawing.Size(83, 23)
        Me.XrTableCell53.StylePriority.UseBorders = False
        Me.XrTableCell53.StylePriority.UseFont = False
        Me.XrTableCell53.Text = "CGST"
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell54, Me.XrTableCell56})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(83, 23)
        '
        'XrTableCell54
        '
        Me.XrTableCell54.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell54.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell54.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell54.Name = "XrTableCell54"
        Me.XrTableCell54.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell54.Size = New System.Drawing.Size(29, 23)
        Me.XrTableCell54.StylePriority.UseBorders = False
        Me.XrTableCell54.StylePriority.UseFont = False
        Me.XrTableCell54.Text = "%"
        '
        'XrTableCell56
        '
        Me.XrTableCell56.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell56.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell56.Location = New System.Drawing.Point(29, 0)
        Me.XrTableCell56.Name = "XrTableCell56"
        Me.XrTableCell56.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell56.Size = New System.Drawing.Size(54, 23)
        Me.XrTableCell56.StylePriority.UseBorders = False
        Me.XrTableCell56.StylePriority.UseFont = False
        Me.XrTableCell56.Text = "Amt"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9})
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 6.75!)
        Me.XrTableCell11.Location = New System.Drawing.Point(833, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(83, 20)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "SGST"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable9
        '
        Me.XrTable9.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable9.Location = New System.Drawing.Point(0, 0)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22, Me.XrTableRow25})
        Me.XrTable9.Size = New System.Drawing.Size(83, 46)
        Me.XrTable9.StylePriority.UseBorders = False
        Me.XrTable9.StylePriority.UseFont = False
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblUTGST})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(83, 23)
        '
        'lblUTGST
        '
        Me.lblUTGST.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblUTGST.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUTGST.Location = New System.Drawing.Point(0, 0)
        Me.lblUTGST.Name = "lblUTGST"
        Me.lblUTGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblUTGST.Size = New System.Drawing.Size(83, 23)
        Me.lblUTGST.StylePriority.UseBorders = False
        Me.lblUTGST.StylePriority.UseFont = False
        Me.lblUTGST.Text = "SGST"
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.XrTableCell41})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(83, 23)
        '
        'XrTableCell40
        '
        Me.XrTableCell40.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell40.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell40.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(29, 23)
        Me.XrTableCell40.StylePriority.UseBorders = False
        Me.XrTableCell40.StylePriority.UseFont = False
        Me.XrTableCell40.Text = "%"
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell41.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell41.Location = New System.Drawing.Point(29, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(54, 23)
        Me.XrTableCell41.StylePriority.UseBorders = False
        Me.XrTableCell41.StylePriority.UseFont = False
        Me.XrTableCell41.Text = "Amt"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell28.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable13})
        Me.XrTableCell28.Location = New System.Drawing.Point(916, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(83, 20)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "IGST"
        '
        'XrTable13
        '
        Me.XrTable13.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable13.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable13.Location = New System.Drawing.Point(0, 0)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow26, Me.XrTableRow27})
        Me.XrTable13.Size = New System.Drawing.Size(83, 46)
        Me.XrTable13.StylePriority.UseBorders = False
        Me.XrTable13.StylePriority.UseFont = False
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell42})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(83, 23)
        Me.XrTableRow26.StylePriority.UseBorders = False
        Me.XrTableRow26.StylePriority.UseTextAlignment = False
        Me.XrTableRow26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell42
        '
        Me.XrTableCell42.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell42.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell42.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(83, 23)
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.StylePriority.UseTextAlignment = False
        Me.XrTableCell42.Text = "IGST"
        Me.XrTableCell42.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.XrTableCell44})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(83, 23)
        Me.XrTableRow27.StylePriority.UseTextAlignment = False
        Me.XrTableRow27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell43.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell43.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(29, 23)
        Me.XrTableCell43.StylePriority.UseBorders = False
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.Text = "%"
        '
        'XrTableCell44
        '
        Me.XrTableCell44.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell44.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell44.Location = New System.Drawing.Point(29, 0)
        Me.XrTableCell44.Name = "XrTableCell44"
        Me.XrTableCell44.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell44.Size = New System.Drawing.Size(54, 23)
        Me.XrTableCell44.StylePriority.UseBorders = False
        Me.XrTableCell44.StylePriority.UseFont = False
        Me.XrTableCell44.Text = "Amt"
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell35.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable14})
        Me.XrTableCell35.Location = New System.Drawing.Point(999, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell35.Size = New System.Drawing.Size(65, 20)
        Me.XrTableCell35.StylePriority.UseBorders = False
        Me.XrTableCell35.Text = "CESS"
        '
        'XrTable14
        '
        Me.XrTable14.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable14.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable14.Location = New System.Drawing.Point(1, 0)
        Me.XrTable14.Name = "XrTable14"
        Me.XrTable14.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28, Me.XrTableRow29})
        Me.XrTable14.Size = New System.Drawing.Size(65, 46)
        Me.XrTable14.StylePriority.UseBorders = False
        Me.XrTable14.StylePriority.UseFont = False
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell45})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(65, 23)
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell45.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell45.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(65, 23)
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.StylePriority.UseFont = False
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        Me.XrTableCell45.Text = "CESS"
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell46, Me.XrTableCell47})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(65, 23)
        Me.XrTableRow29.StylePriority.UseTextAlignment = False
        Me.XrTableRow29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell46
        '
        Me.XrTableCell46.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell46.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell46.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell46.Name = "XrTableCell46"
        Me.XrTableCell46.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell46.Size = New System.Drawing.Size(24, 23)
        Me.XrTableCell46.StylePriority.UseBorders = False
        Me.XrTableCell46.StylePriority.UseFont = False
        Me.XrTableCell46.Text = "%"
        '
        'XrTableCell47
        '
        Me.XrTableCell47.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell47.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell47.Location = New System.Drawing.Point(24, 0)
        Me.XrTableCell47.Name = "XrTableCell47"
        Me.XrTableCell47.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell47.Size = New System.Drawing.Size(41, 23)
        Me.XrTableCell47.StylePriority.UseBorders = False
        Me.XrTableCell47.StylePriority.UseFont = False
        Me.XrTableCell47.Text = "Amt"
        '
        'XrTableCell37
        '
        Me.XrTableCell37.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell37.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell37.Location = New System.Drawing.Point(1064, 0)
        Me.XrTableCell37.Name = "XrTableCell37"
        Me.XrTableCell37.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell37.Size = New System.Drawing.Size(75, 20)
        Me.XrTableCell37.StylePriority.UseBorders = False
        Me.XrTableCell37.StylePriority.UseFont = False
        Me.XrTableCell37.StylePriority.UseTextAlignment = False
        Me.XrTableCell37.Text = "Amount"
        Me.XrTableCell37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 72)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(1139, 95)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell5})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(1139, 95)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellPlaceOfSupply, Me.XrLabel18, Me.XrLabel25, Me.XrLabel24, Me.lblAddress1, Me.lblCustomerName, Me.XrLabel4, Me.XrLabel3})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(550, 95)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'cellPlaceOfSupply
        '
        Me.cellPlaceOfSupply.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellPlaceOfSupply.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellPlaceOfSupply.Location = New System.Drawing.Point(125, 70)
        Me.cellPlaceOfSupply.Name = "cellPlaceOfSupply"
        Me.cellPlaceOfSupply.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPlaceOfSupply.Size = New System.Drawing.Size(325, 23)
        Me.cellPlaceOfSupply.StylePriority.UseBorders = False
        Me.cellPlaceOfSupply.StylePriority.UseFont = False
        Me.cellPlaceOfSupply.StylePriority.UseTextAlignment = False
        Me.cellPlaceOfSupply.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.cellPlaceOfSupply.WordWrap = False
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(8, 70)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(110, 20)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Place Of Supply"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel25
        '
        Me.XrLabel25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel25.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel25.Location = New System.Drawing.Point(125, 27)
        Me.XrLabel25.Name = "XrLabel25"
        Me.XrLabel25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel25.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel25.StylePriority.UseBorders = False
        Me.XrLabel25.StylePriority.UseFont = False
        Me.XrLabel25.StylePriority.UseTextAlignment = False
        Me.XrLabel25.Text = ":"
        Me.XrLabel25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel24
        '
        Me.XrLabel24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel24.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel24.Location = New System.Drawing.Point(125, 3)
        Me.XrLabel24.Name = "XrLabel24"
        Me.XrLabel24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel24.Size = New System.Drawing.Size(8, 17)
        Me.XrLabel24.StylePriority.UseBorders = False
        Me.XrLabel24.StylePriority.UseFont = False
        Me.XrLabel24.StylePriority.UseTextAlignment = False
        Me.XrLabel24.Text = ":"
        Me.XrLabel24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblAddress1
        '
        Me.lblAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAddress1.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblAddress1.Location = New System.Drawing.Point(133, 25)
        Me.lblAddress1.Multiline = True
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAddress1.Size = New System.Drawing.Size(317, 42)
        Me.lblAddress1.StylePriority.UseBorders = False
        Me.lblAddress1.StylePriority.UseFont = False
        Me.lblAddress1.StylePriority.UseTextAlignment = False
        Me.lblAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustomerName
        '
        Me.lblCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustomerName.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblCustomerName.Location = New System.Drawing.Point(135, 3)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerName.Size = New System.Drawing.Size(323, 20)
        Me.lblCustomerName.StylePriority.UseBorders = False
        Me.lblCustomerName.StylePriority.UseFont = False
        Me.lblCustomerName.StylePriority.UseTextAlignment = False
        Me.lblCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel4.Location = New System.Drawing.Point(8, 25)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(75, 20)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Address"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel3.Location = New System.Drawing.Point(5, 3)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(120, 20)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "CustomerName"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel28, Me.cellDaName, Me.XrLabel31})
        Me.XrTableCell5.Location = New System.Drawing.Point(550, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(589, 95)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'XrLabel28
        '
        Me.XrLabel28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel28.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel28.Location = New System.Drawing.Point(175, 20)
        Me.XrLabel28.Name = "XrLabel28"
        Me.XrLabel28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel28.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel28.StylePriority.UseBorders = False
        Me.XrLabel28.StylePriority.UseFont = False
        Me.XrLabel28.StylePriority.UseTextAlignment = False
        Me.XrLabel28.Text = "Delivery Address"
        Me.XrLabel28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDaName
        '
        Me.cellDaName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDaName.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.cellDaName.Location = New System.Drawing.Point(292, 11)
        Me.cellDaName.Multiline = True
        Me.cellDaName.Name = "cellDaName"
        Me.cellDaName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDaName.Size = New System.Drawing.Size(225, 42)
        Me.cellDaName.StylePriority.UseBorders = False
        Me.cellDaName.StylePriority.UseFont = False
        Me.cellDaName.StylePriority.UseTextAlignment = False
        Me.cellDaName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel31
        '
        Me.XrLabel31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel31.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrLabel31.Location = New System.Drawing.Point(283, 20)
        Me.XrLabel31.Name = "XrLabel31"
        Me.XrLabel31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel31.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel31.StylePriority.UseBorders = False
        Me.XrLabel31.StylePriority.UseFont = False
        Me.XrLabel31.StylePriority.UseTextAlignment = False
        Me.XrLabel31.Text = ":"
        Me.XrLabel31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(1139, 72)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellLogo, Me.cellHead, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1139, 72)
        '
        'CellLogo
        '
        Me.CellLogo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellLogo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStoreAdd, Me.cellStrBrName})
        Me.CellLogo.Location = New System.Drawing.Point(0, 0)
        Me.CellLogo.Name = "CellLogo"
        Me.CellLogo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellLogo.Size = New System.Drawing.Size(392, 72)
        Me.CellLogo.StylePriority.UseBorders = False
        '
        'lblStoreAdd
        '
        Me.lblStoreAdd.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblStoreAdd.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblStoreAdd.Location = New System.Drawing.Point(0, 25)
        Me.lblStoreAdd.Multiline = True
        Me.lblStoreAdd.Name = "lblStoreAdd"
        Me.lblStoreAdd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAdd.Size = New System.Drawing.Size(383, 45)
        Me.lblStoreAdd.StylePriority.UseBorders = False
        Me.lblStoreAdd.StylePriority.UseFont = False
        Me.lblStoreAdd.StylePriority.UseTextAlignment = False
        Me.lblStoreAdd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellStrBrName
        '
        Me.cellStrBrName.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellStrBrName.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Bold)
        Me.cellStrBrName.Location = New System.Drawing.Point(0, 8)
        Me.cellStrBrName.Name = "cellStrBrName"
        Me.cellStrBrName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStrBrName.Size = New System.Drawing.Size(330, 17)
        Me.cellStrBrName.StylePriority.UseBorders = False
        Me.cellStrBrName.StylePriority.UseFont = False
        Me.cellStrBrName.StylePriority.UseTextAlignment = False
        Me.cellStrBrName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellHead
        '
        Me.cellHead.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellHead.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellHead.Location = New System.Drawing.Point(392, 0)
        Me.cellHead.Multiline = True
        Me.cellHead.Name = "cellHead"
        Me.cellHead.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellHead.Size = New System.Drawing.Size(331, 72)
        Me.cellHead.StylePriority.UseBorders = False
        Me.cellHead.StylePriority.UseFont = False
        Me.cellHead.StylePriority.UseTextAlignment = False
        Me.cellHead.Text = "cellHead"
        Me.cellHead.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblDate, Me.XrLabel29, Me.XrLabel9, Me.lblInvoiceNo, Me.XrLabel30, Me.XrLabel6, Me.PbxLogo})
        Me.XrTableCell3.Location = New System.Drawing.Point(723, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(416, 72)
        Me.XrTableCell3.StylePriority.UseBorders = False
        '
        'lblDate
        '
        Me.lblDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDate.Location = New System.Drawing.Point(116, 50)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDate.Size = New System.Drawing.Size(200, 17)
        Me.lblDate.StylePriority.UseBorders = False
        Me.lblDate.StylePriority.UseFont = False
        Me.lblDate.StylePriority.UseTextAlignment = False
        Me.lblDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel29
        '
        Me.XrLabel29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel29.Location = New System.Drawing.Point(100, 50)
        Me.XrLabel29.Name = "XrLabel29"
        Me.XrLabel29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel29.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel29.StylePriority.UseBorders = False
        Me.XrLabel29.StylePriority.UseFont = False
        Me.XrLabel29.StylePriority.UseTextAlignment = False
        Me.XrLabel29.Text = ":"
        Me.XrLabel29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.Location = New System.Drawing.Point(2, 50)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(92, 17)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "Invoice Date        "
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.Location = New System.Drawing.Point(116, 33)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceNo.Size = New System.Drawing.Size(119, 17)
        Me.lblInvoiceNo.StylePriority.UseBorders = False
        Me.lblInvoiceNo.StylePriority.UseFont = False
        Me.lblInvoiceNo.StylePriority.UseTextAlignment = False
        Me.lblInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel30
        '
        Me.XrLabel30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel30.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel30.Location = New System.Drawing.Point(100, 33)
        Me.XrLabel30.Name = "XrLabel30"
        Me.XrLabel30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel30.Size = New System.Drawing.Size(8, 16)
        Me.XrLabel30.StylePriority.UseBorders = False
        Me.XrLabel30.StylePriority.UseFont = False
        Me.XrLabel30.StylePriority.UseTextAlignment = False
        Me.XrLabel30.Text = ":"
        Me.XrLabel30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(2, 33)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(92, 17)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Invoice No  "
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'PbxLogo
        '
        Me.PbxLogo.BorderColor = System.Drawing.SystemColors.ControlText
        Me.PbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.PbxLogo.Location = New System.Drawing.Point(3, 5)
        Me.PbxLogo.Name = "PbxLogo"
        Me.PbxLogo.Size = New System.Drawing.Size(285, 28)
        Me.PbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.PbxLogo.StylePriority.UseBorderColor = False
        Me.PbxLogo.StylePriority.UseBorders = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10, Me.XrTable5, Me.XrPanel1})
        Me.ReportFooter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportFooter.Height = 210
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.StylePriority.UseBorders = False
        Me.ReportFooter.StylePriority.UseFont = False
        '
        'XrTable10
        '
        Me.XrTable10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable10.Location = New System.Drawing.Point(0, 20)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18})
        Me.XrTable10.Size = New System.Drawing.Size(1139, 89)
        Me.XrTable10.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(1139, 89)
        Me.XrTableRow18.StylePriority.UseBorders = False
        Me.XrTableRow18.StylePriority.UseTextAlignment = False
        Me.XrTableRow18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.TableTaxDetails, Me.lblPDetails, Me.XrLabel19, Me.lblAmtInWords})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(1139, 89)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell23"
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrTable7.Location = New System.Drawing.Point(17, 49)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable7.Size = New System.Drawing.Size(597, 17)
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell33, Me.XrTableCell66, Me.XrTableCell34, Me.XrTableCell26, Me.XrTableCell67, Me.XrTableCell36})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(597, 17)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(96, 17)
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.Text = " TaxDesc"
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Location = New System.Drawing.Point(96, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(87, 17)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.StylePriority.UseTextAlignment = False
        Me.XrTableCell33.Text = "BaseValue"
        Me.XrTableCell33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell66
        '
        Me.XrTableCell66.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell66.Location = New System.Drawing.Point(183, 0)
        Me.XrTableCell66.Name = "XrTableCell66"
        Me.XrTableCell66.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell66.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell66.StylePriority.UseBorders = False
        Me.XrTableCell66.StylePriority.UseTextAlignment = False
        Me.XrTableCell66.Text = " CGST "
        Me.XrTableCell66.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Location = New System.Drawing.Point(266, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "SGST "
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Location = New System.Drawing.Point(349, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        Me.XrTableCell26.Text = "IGST"
        Me.XrTableCell26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell67
        '
        Me.XrTableCell67.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell67.Location = New System.Drawing.Point(432, 0)
        Me.XrTableCell67.Name = "XrTableCell67"
        Me.XrTableCell67.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell67.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell67.StylePriority.UseBorders = False
        Me.XrTableCell67.StylePriority.UseTextAlignment = False
        Me.XrTableCell67.Text = "CESS"
        Me.XrTableCell67.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell36.Location = New System.Drawing.Point(515, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(82, 17)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.Text = "Tax"
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'TableTaxDetails
        '
        Me.TableTaxDetails.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.TableTaxDetails.Location = New System.Drawing.Point(17, 66)
        Me.TableTaxDetails.Name = "TableTaxDetails"
        Me.TableTaxDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.TableTaxDetails.Size = New System.Drawing.Size(597, 20)
        Me.TableTaxDetails.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDesc, Me.cellBaseValue, Me.cellCGST1, Me.cellSorUTgst, Me.celliGST1, Me.cellCess, Me.cellTaxValue})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(597, 20)
        '
        'cellDesc
        '
        Me.cellDesc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDesc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellDesc.Location = New System.Drawing.Point(0, 0)
        Me.cellDesc.Name = "cellDesc"
        Me.cellDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDesc.Size = New System.Drawing.Size(96, 20)
        Me.cellDesc.StylePriority.UseBorders = False
        Me.cellDesc.StylePriority.UseFont = False
        Me.cellDesc.StylePriority.UseTextAlignment = False
        Me.cellDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellBaseValue
        '
        Me.cellBaseValue.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellBaseValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBaseValue.Location = New System.Drawing.Point(96, 0)
        Me.cellBaseValue.Name = "cellBaseValue"
        Me.cellBaseValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBaseValue.Size = New System.Drawing.Size(87, 20)
        Me.cellBaseValue.StylePriority.UseBorders = False
        Me.cellBaseValue.StylePriority.UseFont = False
        Me.cellBaseValue.StylePriority.UseTextAlignment = False
        Me.cellBaseValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCGST1
        '
        Me.cellCGST1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCGST1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCGST1.Location = New System.Drawing.Point(183, 0)
        Me.cellCGST1.Name = "cellCGST1"
        Me.cellCGST1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCGST1.Size = New System.Drawing.Size(83, 20)
        Me.cellCGST1.StylePriority.UseBorders = False
        Me.cellCGST1.StylePriority.UseFont = False
        Me.cellCGST1.StylePriority.UseTextAlignment = False
        Me.cellCGST1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellSorUTgst
        '
        Me.cellSorUTgst.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSorUTgst.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSorUTgst.Location = New System.Drawing.Point(266, 0)
        Me.cellSorUTgst.Name = "cellSorUTgst"
        Me.cellSorUTgst.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSorUTgst.Size = New System.Drawing.Size(83, 20)
        Me.cellSorUTgst.StylePriority.UseBorders = False
        Me.cellSorUTgst.StylePriority.UseFont = False
        Me.cellSorUTgst.StylePriority.UseTextAlignment = False
        Me.cellSorUTgst.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celliGST1
        '
        Me.celliGST1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celliGST1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celliGST1.Location = New System.Drawing.Point(349, 0)
        Me.celliGST1.Name = "celliGST1"
        Me.celliGST1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celliGST1.Size = New System.Drawing.Size(83, 20)
        Me.celliGST1.StylePriority.UseBorders = False
        Me.celliGST1.StylePriority.UseFont = False
        Me.celliGST1.StylePriority.UseTextAlignment = False
        Me.celliGST1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCess
        '
        Me.cellCess.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCess.Location = New System.Drawing.Point(432, 0)
        Me.cellCess.Name = "cellCess"
        Me.cellCess.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCess.Size = New System.Drawing.Size(83, 20)
        Me.cellCess.StylePriority.UseBorders = False
        Me.cellCess.StylePriority.UseFont = False
        Me.cellCess.StylePriority.UseTextAlignment = False
        Me.cellCess.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTaxValue
        '
        Me.cellTaxValue.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTaxValue.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTaxValue.Location = New System.Drawing.Point(515, 0)
        Me.cellTaxValue.Name = "cellTaxValue"
        Me.cellTaxValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxValue.Size = New System.Drawing.Size(82, 20)
        Me.cellTaxValue.StylePriority.UseBorders = False
        Me.cellTaxValue.StylePriority.UseFont = False
        Me.cellTaxValue.StylePriority.UseTextAlignment = False
        Me.cellTaxValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblPDetails
        '
        Me.lblPDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPDetails.Location = New System.Drawing.Point(8, 30)
        Me.lblPDetails.Name = "lblPDetails"
        Me.lblPDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPDetails.Size = New System.Drawing.Size(1102, 17)
        Me.lblPDetails.StylePriority.UseBorders = False
        Me.lblPDetails.StylePriority.UseTextAlignment = False
        Me.lblPDetails.Text = "lblPDetails"
        Me.lblPDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrLabel19.Location = New System.Drawing.Point(8, 5)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(133, 20)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.StylePriority.UseFont = False
        Me.XrLabel19.StylePriority.UseTextAlignment = False
        Me.XrLabel19.Text = "Total Amount (in words)"
        Me.XrLabel19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblAmtInWords.Location = New System.Drawing.Point(142, 5)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(742, 17)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable5
        '
        Me.XrTable5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable5.Size = New System.Drawing.Size(1139, 20)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(1139, 20)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(1139, 20)
        '
        'XrTable6
        '
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable6.Size = New System.Drawing.Size(1139, 20)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCell16, Me.XrTableCell14, Me.cellTotalQty, Me.XrTableCell18, Me.cellTRate, Me.cellTotalDisc, Me.cellTotalBaseValue, Me.XrTableCell25, Me.cellTotalCGST, Me.lbl1, Me.cellTotalSGST, Me.XrTableCell30, Me.cellTotalIGST, Me.XrTableCell59, Me.cellTotalCESS, Me.cellTotalAmount})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(1139, 20)
        Me.XrTableRow8.StylePriority.UseBorders = False
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Left) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell17.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(32, 20)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseFont = False
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Location = New System.Drawing.Point(32, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(291, 20)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Grand Total"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell14.Location = New System.Drawing.Point(323, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(66, 20)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseFont = False
        '
        'cellTotalQty
        '
        Me.cellTotalQty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQty.Location = New System.Drawing.Point(389, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(42, 20)
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(431, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(64, 20)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseFont = False
        '
        'cellTRate
        '
        Me.cellTRate.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTRate.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTRate.Location = New System.Drawing.Point(495, 0)
        Me.cellTRate.Name = "cellTRate"
        Me.cellTRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTRate.Size = New System.Drawing.Size(64, 20)
        Me.cellTRate.StylePriority.UseBorders = False
        Me.cellTRate.StylePriority.UseFont = False
        Me.cellTRate.StylePriority.UseTextAlignment = False
        Me.cellTRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalDisc
        '
        Me.cellTotalDisc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalDisc.Location = New System.Drawing.Point(559, 0)
        Me.cellTotalDisc.Name = "cellTotalDisc"
        Me.cellTotalDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalDisc.Size = New System.Drawing.Size(122, 20)
        Me.cellTotalDisc.StylePriority.UseBorders = False
        Me.cellTotalDisc.StylePriority.UseTextAlignment = False
        Me.cellTotalDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalBaseValue
        '
        Me.cellTotalBaseValue.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalBaseValue.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalBaseValue.Location = New System.Drawing.Point(681, 0)
        Me.cellTotalBaseValue.Name = "cellTotalBaseValue"
        Me.cellTotalBaseValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalBaseValue.Size = New System.Drawing.Size(69, 20)
        Me.cellTotalBaseValue.StylePriority.UseBorders = False
        Me.cellTotalBaseValue.StylePriority.UseFont = False
        Me.cellTotalBaseValue.StylePriority.UseTextAlignment = False
        Me.cellTotalBaseValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell25.Location = New System.Drawing.Point(750, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(29, 20)
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseFont = False
        '
        'cellTotalCGST
        '
        Me.cellTotalCGST.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalCGST.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalCGST.Location = New System.Drawing.Point(779, 0)
        Me.cellTotalCGST.Name = "cellTotalCGST"
        Me.cellTotalCGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalCGST.Size = New System.Drawing.Size(54, 20)
        Me.cellTotalCGST.StylePriority.UseBorders = False
        Me.cellTotalCGST.StylePriority.UseFont = False
        Me.cellTotalCGST.StylePriority.UseTextAlignment = False
        Me.cellTotalCGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lbl1
        '
        Me.lbl1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lbl1.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Location = New System.Drawing.Point(833, 0)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbl1.Size = New System.Drawing.Size(29, 20)
        Me.lbl1.StylePriority.UseBorders = False
        Me.lbl1.StylePriority.UseFont = False
        Me.lbl1.StylePriority.UseTextAlignment = False
        Me.lbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalSGST
        '
        Me.cellTotalSGST.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalSGST.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalSGST.Location = New System.Drawing.Point(862, 0)
        Me.cellTotalSGST.Name = "cellTotalSGST"
        Me.cellTotalSGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalSGST.Size = New System.Drawing.Size(54, 20)
        Me.cellTotalSGST.StylePriority.UseBorders = False
        Me.cellTotalSGST.StylePriority.UseFont = False
        Me.cellTotalSGST.StylePriority.UseTextAlignment = False
        Me.cellTotalSGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell30.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell30.Location = New System.Drawing.Point(916, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(29, 20)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.StylePriority.UseFont = False
        '
        'cellTotalIGST
        '
        Me.cellTotalIGST.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalIGST.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalIGST.Location = New System.Drawing.Point(945, 0)
        Me.cellTotalIGST.Name = "cellTotalIGST"
        Me.cellTotalIGST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalIGST.Size = New System.Drawing.Size(54, 20)
        Me.cellTotalIGST.StylePriority.UseBorders = False
        Me.cellTotalIGST.StylePriority.UseFont = False
        Me.cellTotalIGST.StylePriority.UseTextAlignment = False
        Me.cellTotalIGST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell59
        '
        Me.XrTableCell59.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell59.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell59.Location = New System.Drawing.Point(999, 0)
        Me.XrTableCell59.Name = "XrTableCell59"
        Me.XrTableCell59.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell59.Size = New System.Drawing.Size(25, 20)
        Me.XrTableCell59.StylePriority.UseBorders = False
        Me.XrTableCell59.StylePriority.UseFont = False
        Me.XrTableCell59.StylePriority.UseTextAlignment = False
        Me.XrTableCell59.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalCESS
        '
        Me.cellTotalCESS.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalCESS.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalCESS.Location = New System.Drawing.Point(1024, 0)
        Me.cellTotalCESS.Name = "cellTotalCESS"
        Me.cellTotalCESS.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalCESS.Size = New System.Drawing.Size(40, 20)
        Me.cellTotalCESS.StylePriority.UseBorders = False
        Me.cellTotalCESS.StylePriority.UseFont = False
        Me.cellTotalCESS.StylePriority.UseTextAlignment = False
        Me.cellTotalCESS.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalAmount.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmount.Location = New System.Drawing.Point(1064, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(75, 20)
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrPanel1
        '
        Me.XrPanel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.BrandORsetupName, Me.lblSign, Me.lblRemarks, Me.lblTerms})
        Me.XrPanel1.Location = New System.Drawing.Point(0, 109)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.Size = New System.Drawing.Size(1139, 100)
        Me.XrPanel1.StylePriority.UseBorders = False
        '
        'BrandORsetupName
        '
        Me.BrandORsetupName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.BrandORsetupName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.BrandORsetupName.Location = New System.Drawing.Point(783, 30)
        Me.BrandORsetupName.Name = "BrandORsetupName"
        Me.BrandORsetupName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.BrandORsetupName.Size = New System.Drawing.Size(351, 19)
        Me.BrandORsetupName.StylePriority.UseBorders = False
        Me.BrandORsetupName.StylePriority.UseFont = False
        Me.BrandORsetupName.StylePriority.UseTextAlignment = False
        Me.BrandORsetupName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblSign
        '
        Me.lblSign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSign.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSign.Location = New System.Drawing.Point(867, 80)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSign.Size = New System.Drawing.Size(267, 17)
        Me.lblSign.StylePriority.UseBorders = False
        Me.lblSign.StylePriority.UseFont = False
        Me.lblSign.StylePriority.UseTextAlignment = False
        Me.lblSign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRemarks.Location = New System.Drawing.Point(17, 75)
        Me.lblRemarks.Multiline = True
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(325, 19)
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseFont = False
        Me.lblRemarks.StylePriority.UseTextAlignment = False
        Me.lblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTerms
        '
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblTerms.Location = New System.Drawing.Point(8, 5)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(1125, 22)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'RWBill4LorvifenWS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(0, 0, 0, 0)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblProductDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTaxDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
