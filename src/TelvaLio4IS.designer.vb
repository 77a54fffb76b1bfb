Partial Public Class TelvaLio4IS
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TelvaLio4IS))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellSno = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGoods = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellGms = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellUnitAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellVatDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.celltotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellStorenameEnd = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellGqty1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalUAmt1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGtax1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGtotal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblRoundOff = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.CellAmount = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellAmtWords = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell43 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellRemarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.Celllbltotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellGqty = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellTotalUAmt = New DevExpress.XtraReports.UI.XRTableCell()
        Me.CellGVATDesc = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGtax = New DevExpress.XtraReports.UI.XRTableCell()
        Me.cellGtotal = New DevExpress.XtraReports.UI.XRTableCell()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellStoreDetails = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStTIN = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblISNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStCST = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblISDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblStoreBrandName = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblStoreAddress = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.cellCustomerDetails = New DevExpress.XtraReports.UI.XRTableCell()
        Me.lblContact = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblCST = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBuyer = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblBuystrore = New DevExpress.XtraReports.UI.XRLabel()
        Me.lbladd = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTIN = New DevExpress.XtraReports.UI.XRLabel()
        Me.logoTelvaLio = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 18
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable5.Size = New System.Drawing.Size(800, 18)
        Me.XrTable5.StylePriority.UseBorders = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSno, Me.cellGoods, Me.CellGms, Me.cellQuantity, Me.cellRate, Me.cellUnitAmt, Me.CellVatDesc, Me.cellTax, Me.celltotal})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(800, 18)
        Me.XrTableRow12.StylePriority.UseBorders = False
        '
        'cellSno
        '
        Me.cellSno.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellSno.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSno.Location = New System.Drawing.Point(0, 0)
        Me.cellSno.Name = "cellSno"
        Me.cellSno.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSno.Size = New System.Drawing.Size(35, 18)
        Me.cellSno.StylePriority.UseBorders = False
        Me.cellSno.StylePriority.UseFont = False
        Me.cellSno.StylePriority.UseTextAlignment = False
        Me.cellSno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGoods
        '
        Me.cellGoods.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellGoods.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellGoods.Location = New System.Drawing.Point(35, 0)
        Me.cellGoods.Name = "cellGoods"
        Me.cellGoods.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGoods.Size = New System.Drawing.Size(290, 18)
        Me.cellGoods.StylePriority.UseBorders = False
        Me.cellGoods.StylePriority.UseFont = False
        Me.cellGoods.StylePriority.UseTextAlignment = False
        Me.cellGoods.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellGms
        '
        Me.CellGms.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellGms.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellGms.Location = New System.Drawing.Point(325, 0)
        Me.CellGms.Multiline = True
        Me.CellGms.Name = "CellGms"
        Me.CellGms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGms.Size = New System.Drawing.Size(50, 18)
        Me.CellGms.StylePriority.UseBorders = False
        Me.CellGms.StylePriority.UseFont = False
        Me.CellGms.StylePriority.UseTextAlignment = False
        Me.CellGms.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQuantity
        '
        Me.cellQuantity.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQuantity.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellQuantity.Location = New System.Drawing.Point(375, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(50, 18)
        Me.cellQuantity.StylePriority.UseBorders = False
        Me.cellQuantity.StylePriority.UseFont = False
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellRate
        '
        Me.cellRate.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.cellRate.Location = New System.Drawing.Point(425, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(75, 18)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellUnitAmt
        '
        Me.cellUnitAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellUnitAmt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnitAmt.Location = New System.Drawing.Point(500, 0)
        Me.cellUnitAmt.Name = "cellUnitAmt"
        Me.cellUnitAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitAmt.Size = New System.Drawing.Size(67, 18)
        Me.cellUnitAmt.StylePriority.UseBorders = False
        Me.cellUnitAmt.StylePriority.UseFont = False
        Me.cellUnitAmt.StylePriority.UseTextAlignment = False
        Me.cellUnitAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'CellVatDesc
        '
        Me.CellVatDesc.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellVatDesc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellVatDesc.Location = New System.Drawing.Point(567, 0)
        Me.CellVatDesc.Name = "CellVatDesc"
        Me.CellVatDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellVatDesc.Size = New System.Drawing.Size(83, 18)
        Me.CellVatDesc.StylePriority.UseBorders = False
        Me.CellVatDesc.StylePriority.UseFont = False
        Me.CellVatDesc.StylePriority.UseTextAlignment = False
        Me.CellVatDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'cellTax
        '
        Me.cellTax.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellTax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTax.Location = New System.Drawing.Point(650, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(58, 18)
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseFont = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'celltotal
        '
        Me.celltotal.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.celltotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltotal.Location = New System.Drawing.Point(708, 0)
        Me.celltotal.Name = "celltotal"
        Me.celltotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotal.Size = New System.Drawing.Size(92, 18)
        Me.celltotal.StylePriority.UseBorders = False
        Me.celltotal.StylePriority.UseFont = False
        Me.celltotal.StylePriority.UseTextAlignment = False
        Me.celltotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Height = 0
        Me.ReportHeader.Name = "ReportHeader"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 17
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable3.Size = New System.Drawing.Size(800, 17)
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell21, Me.XrTableCell28, Me.XrTableCell16, Me.XrTableCell8, Me.XrTableCell22, Me.XrTableCell32, Me.XrTableCell19, Me.XrTableCell20})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(800, 17)
        Me.XrTableRow10.StylePriority.UseBorders = False
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(35, 17)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "S.NO"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(35, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(290, 17)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Description Of Goods"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell28.Location = New System.Drawing.Point(325, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(50, 17)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "Gms"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell16.Location = New System.Drawing.Point(375, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(50, 17)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Qty"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Location = New System.Drawing.Point(425, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(75, 17)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Unit Rate"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(500, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(67, 17)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Unit Amt"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell32.Location = New System.Drawing.Point(567, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseFont = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "VAT"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(650, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(58, 17)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "VATAmt"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Location = New System.Drawing.Point(708, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(92, 17)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "AMOUNT"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.XrTable7, Me.XrTable4, Me.XrTable10, Me.XrTable6})
        Me.ReportFooter.Height = 342
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 292)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable8.Size = New System.Drawing.Size(800, 25)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(800, 25)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTerms})
        Me.XrTableCell14.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(800, 25)
        '
        'lblTerms
        '
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerms.Location = New System.Drawing.Point(8, 1)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(725, 17)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(0, 157)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable7.Size = New System.Drawing.Size(800, 134)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.XrTableCell12})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(800, 134)
        Me.XrTableRow6.StylePriority.UseBorders = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCell10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.XrLabel6})
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(492, 134)
        Me.XrTableCell10.StylePriority.UseBorders = False
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(8, 101)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(158, 25)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Customer Seal With Signature"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellStorenameEnd, Me.XrLabel5})
        Me.XrTableCell12.Location = New System.Drawing.Point(492, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(308, 134)
        Me.XrTableCell12.StylePriority.UseBorders = False
        '
        'CellStorenameEnd
        '
        Me.CellStorenameEnd.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStorenameEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStorenameEnd.Location = New System.Drawing.Point(16, 1)
        Me.CellStorenameEnd.Name = "CellStorenameEnd"
        Me.CellStorenameEnd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStorenameEnd.Size = New System.Drawing.Size(283, 25)
        Me.CellStorenameEnd.StylePriority.UseBorders = False
        Me.CellStorenameEnd.StylePriority.UseFont = False
        Me.CellStorenameEnd.StylePriority.UseTextAlignment = False
        Me.CellStorenameEnd.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(111, 101)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(192, 25)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Company Seal With Signature"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable4.Location = New System.Drawing.Point(0, 17)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable4.Size = New System.Drawing.Size(800, 100)
        Me.XrTable4.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(800, 100)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable9, Me.lblRoundOff, Me.XrLabel4})
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(800, 100)
        Me.XrTableCell26.StylePriority.UseBorders = False
        Me.XrTableCell26.StylePriority.UseFont = False
        Me.XrTableCell26.StylePriority.UseTextAlignment = False
        '
        'XrTable9
        '
        Me.XrTable9.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTable9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable9.Location = New System.Drawing.Point(1, 83)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable9.Size = New System.Drawing.Size(796, 17)
        Me.XrTable9.StylePriority.UseBorders = False
        Me.XrTable9.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.CellGqty1, Me.cellTotalUAmt1, Me.XrTableCell6, Me.cellGtax1, Me.cellGtotal1})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(796, 17)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(324, 17)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.StylePriority.UseTextAlignment = False
        Me.XrTableCell11.Text = "Total"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellGqty1
        '
        Me.CellGqty1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellGqty1.Location = New System.Drawing.Point(324, 0)
        Me.CellGqty1.Name = "CellGqty1"
        Me.CellGqty1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGqty1.Size = New System.Drawing.Size(100, 17)
        Me.CellGqty1.StylePriority.UseBorders = False
        Me.CellGqty1.StylePriority.UseTextAlignment = False
        Me.CellGqty1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellTotalUAmt1
        '
        Me.cellTotalUAmt1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalUAmt1.Location = New System.Drawing.Point(424, 0)
        Me.cellTotalUAmt1.Name = "cellTotalUAmt1"
        Me.cellTotalUAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalUAmt1.Size = New System.Drawing.Size(150, 17)
        Me.cellTotalUAmt1.StylePriority.UseBorders = False
        Me.cellTotalUAmt1.StylePriority.UseTextAlignment = False
        Me.cellTotalUAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Location = New System.Drawing.Point(574, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(67, 17)
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'cellGtax1
        '
        Me.cellGtax1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellGtax1.Location = New System.Drawing.Point(641, 0)
        Me.cellGtax1.Name = "cellGtax1"
        Me.cellGtax1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGtax1.Size = New System.Drawing.Size(66, 17)
        Me.cellGtax1.StylePriority.UseBorders = False
        Me.cellGtax1.StylePriority.UseTextAlignment = False
        Me.cellGtax1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellGtotal1
        '
        Me.cellGtotal1.Location = New System.Drawing.Point(707, 0)
        Me.cellGtotal1.Name = "cellGtotal1"
        Me.cellGtotal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGtotal1.Size = New System.Drawing.Size(89, 17)
        Me.cellGtotal1.StylePriority.UseTextAlignment = False
        Me.cellGtotal1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'lblRoundOff
        '
        Me.lblRoundOff.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRoundOff.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRoundOff.Location = New System.Drawing.Point(697, 56)
        Me.lblRoundOff.Name = "lblRoundOff"
        Me.lblRoundOff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRoundOff.Size = New System.Drawing.Size(100, 25)
        Me.lblRoundOff.StylePriority.UseBorders = False
        Me.lblRoundOff.StylePriority.UseFont = False
        Me.lblRoundOff.StylePriority.UseTextAlignment = False
        Me.lblRoundOff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(432, 56)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Round Off"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable10
        '
        Me.XrTable10.Location = New System.Drawing.Point(0, 117)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28, Me.XrTableRow29})
        Me.XrTable10.Size = New System.Drawing.Size(800, 40)
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAmount, Me.CellAmtWords})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(800, 20)
        '
        'CellAmount
        '
        Me.CellAmount.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.CellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellAmount.Location = New System.Drawing.Point(0, 0)
        Me.CellAmount.Name = "CellAmount"
        Me.CellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmount.Size = New System.Drawing.Size(119, 20)
        Me.CellAmount.StylePriority.UseBorders = False
        Me.CellAmount.StylePriority.UseFont = False
        Me.CellAmount.StylePriority.UseTextAlignment = False
        Me.CellAmount.Text = "Amount(In Words)"
        Me.CellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAmtWords
        '
        Me.CellAmtWords.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellAmtWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellAmtWords.Location = New System.Drawing.Point(119, 0)
        Me.CellAmtWords.Name = "CellAmtWords"
        Me.CellAmtWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAmtWords.Size = New System.Drawing.Size(681, 20)
        Me.CellAmtWords.StylePriority.UseBorders = False
        Me.CellAmtWords.StylePriority.UseFont = False
        Me.CellAmtWords.StylePriority.UseTextAlignment = False
        Me.CellAmtWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell43, Me.CellRemarks})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(800, 20)
        '
        'XrTableCell43
        '
        Me.XrTableCell43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell43.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell43.Name = "XrTableCell43"
        Me.XrTableCell43.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell43.Size = New System.Drawing.Size(119, 20)
        Me.XrTableCell43.StylePriority.UseFont = False
        Me.XrTableCell43.StylePriority.UseTextAlignment = False
        Me.XrTableCell43.Text = "Remarks"
        Me.XrTableCell43.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellRemarks
        '
        Me.CellRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.CellRemarks.Location = New System.Drawing.Point(119, 0)
        Me.CellRemarks.Name = "CellRemarks"
        Me.CellRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRemarks.Size = New System.Drawing.Size(681, 20)
        Me.CellRemarks.StylePriority.UseFont = False
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Location = New System.Drawing.Point(0, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.XrTable6.Size = New System.Drawing.Size(800, 17)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Celllbltotal, Me.CellGqty, Me.XrTableCell2, Me.cellTotalUAmt, Me.CellGVATDesc, Me.cellGtax, Me.cellGtotal})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(800, 17)
        '
        'Celllbltotal
        '
        Me.Celllbltotal.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.Celllbltotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Celllbltotal.Location = New System.Drawing.Point(0, 0)
        Me.Celllbltotal.Name = "Celllbltotal"
        Me.Celllbltotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Celllbltotal.Size = New System.Drawing.Size(325, 17)
        Me.Celllbltotal.StylePriority.UseBorders = False
        Me.Celllbltotal.StylePriority.UseFont = False
        Me.Celllbltotal.StylePriority.UseTextAlignment = False
        Me.Celllbltotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'CellGqty
        '
        Me.CellGqty.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellGqty.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.CellGqty.Location = New System.Drawing.Point(325, 0)
        Me.CellGqty.Name = "CellGqty"
        Me.CellGqty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGqty.Size = New System.Drawing.Size(101, 17)
        Me.CellGqty.StylePriority.UseBorders = False
        Me.CellGqty.StylePriority.UseFont = False
        Me.CellGqty.StylePriority.UseTextAlignment = False
        Me.CellGqty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.XrTableCell2.Location = New System.Drawing.Point(426, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(74, 17)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        '
        'cellTotalUAmt
        '
        Me.cellTotalUAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalUAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTotalUAmt.Location = New System.Drawing.Point(500, 0)
        Me.cellTotalUAmt.Name = "cellTotalUAmt"
        Me.cellTotalUAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalUAmt.Size = New System.Drawing.Size(66, 17)
        Me.cellTotalUAmt.StylePriority.UseBorders = False
        Me.cellTotalUAmt.StylePriority.UseFont = False
        Me.cellTotalUAmt.StylePriority.UseTextAlignment = False
        Me.cellTotalUAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'CellGVATDesc
        '
        Me.CellGVATDesc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellGVATDesc.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.CellGVATDesc.Location = New System.Drawing.Point(566, 0)
        Me.CellGVATDesc.Name = "CellGVATDesc"
        Me.CellGVATDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellGVATDesc.Size = New System.Drawing.Size(59, 17)
        Me.CellGVATDesc.StylePriority.UseBorders = False
        Me.CellGVATDesc.StylePriority.UseFont = False
        Me.CellGVATDesc.StylePriority.UseTextAlignment = False
        Me.CellGVATDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellGtax
        '
        Me.cellGtax.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGtax.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellGtax.Location = New System.Drawing.Point(625, 0)
        Me.cellGtax.Name = "cellGtax"
        Me.cellGtax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGtax.Size = New System.Drawing.Size(84, 17)
        Me.cellGtax.StylePriority.UseBorders = False
        Me.cellGtax.StylePriority.UseFont = False
        Me.cellGtax.StylePriority.UseTextAlignment = False
        Me.cellGtax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'cellGtotal
        '
        Me.cellGtotal.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGtotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.cellGtotal.Location = New System.Drawing.Point(709, 0)
        Me.cellGtotal.Name = "cellGtotal"
        Me.cellGtotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGtotal.Size = New System.Drawing.Size(91, 17)
        Me.cellGtotal.StylePriority.UseBorders = False
        Me.cellGtotal.StylePriority.UseFont = False
        Me.cellGtotal.StylePriority.UseTextAlignment = False
        Me.cellGtotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Height = 321
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.Size = New System.Drawing.Size(800, 320)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreDetails})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(800, 158)
        '
        'cellStoreDetails
        '
        Me.cellStoreDetails.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellStoreDetails.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable2, Me.lblStoreBrandName, Me.lblStoreAddress})
        Me.cellStoreDetails.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreDetails.Name = "cellStoreDetails"
        Me.cellStoreDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreDetails.Size = New System.Drawing.Size(800, 158)
        Me.cellStoreDetails.StylePriority.UseBorders = False
        Me.cellStoreDetails.Text = "cellStoreDetails"
        '
        'XrTable11
        '
        Me.XrTable11.Location = New System.Drawing.Point(500, 2)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable11.Size = New System.Drawing.Size(258, 97)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(258, 97)
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.logoTelvaLio})
        Me.XrTableCell15.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(258, 97)
        Me.XrTableCell15.StylePriority.UseBorders = False
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTable2.Location = New System.Drawing.Point(1, 99)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4})
        Me.XrTable2.Size = New System.Drawing.Size(797, 51)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.lblStTIN, Me.XrTableCell4, Me.XrTableCell9, Me.lblISNo})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(797, 26)
        Me.XrTableRow3.StylePriority.UseBorders = False
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(142, 26)
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UsePadding = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "TIN No    :"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStTIN
        '
        Me.lblStTIN.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStTIN.Location = New System.Drawing.Point(142, 0)
        Me.lblStTIN.Name = "lblStTIN"
        Me.lblStTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStTIN.Size = New System.Drawing.Size(141, 26)
        Me.lblStTIN.StylePriority.UseFont = False
        Me.lblStTIN.StylePriority.UseTextAlignment = False
        Me.lblStTIN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Location = New System.Drawing.Point(283, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(283, 26)
        Me.XrTableCell4.StylePriority.UseFont = False
        Me.XrTableCell4.StylePriority.UseTextAlignment = False
        Me.XrTableCell4.Text = "TAX INVOICE"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(566, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(116, 26)
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Bill No    :"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblISNo
        '
        Me.lblISNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISNo.Location = New System.Drawing.Point(682, 0)
        Me.lblISNo.Name = "lblISNo"
        Me.lblISNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblISNo.Size = New System.Drawing.Size(115, 26)
        Me.lblISNo.StylePriority.UseFont = False
        Me.lblISNo.StylePriority.UseTextAlignment = False
        Me.lblISNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.lblStCST, Me.XrTableCell17, Me.XrTableCell35, Me.lblISDate})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(797, 25)
        Me.XrTableRow4.StylePriority.UseBorders = False
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(142, 25)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UsePadding = False
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "CST No   :"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStCST
        '
        Me.lblStCST.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStCST.Location = New System.Drawing.Point(142, 0)
        Me.lblStCST.Name = "lblStCST"
        Me.lblStCST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStCST.Size = New System.Drawing.Size(141, 25)
        Me.lblStCST.StylePriority.UseFont = False
        Me.lblStCST.StylePriority.UseTextAlignment = False
        Me.lblStCST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(283, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(283, 25)
        '
        'XrTableCell35
        '
        Me.XrTableCell35.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell35.Location = New System.Drawing.Point(566, 0)
        Me.XrTableCell35.Name = "XrTableCell35"
        Me.XrTableCell35.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell35.Size = New System.Drawing.Size(116, 25)
        Me.XrTableCell35.StylePriority.UseFont = False
        Me.XrTableCell35.StylePriority.UseTextAlignment = False
        Me.XrTableCell35.Text = "Date       :"
        Me.XrTableCell35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblISDate
        '
        Me.lblISDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblISDate.Location = New System.Drawing.Point(682, 0)
        Me.lblISDate.Name = "lblISDate"
        Me.lblISDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblISDate.Size = New System.Drawing.Size(115, 25)
        Me.lblISDate.StylePriority.UseFont = False
        Me.lblISDate.StylePriority.UseTextAlignment = False
        Me.lblISDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreBrandName
        '
        Me.lblStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreBrandName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreBrandName.Location = New System.Drawing.Point(2, 2)
        Me.lblStoreBrandName.Name = "lblStoreBrandName"
        Me.lblStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreBrandName.Size = New System.Drawing.Size(425, 23)
        Me.lblStoreBrandName.StylePriority.UseBorders = False
        Me.lblStoreBrandName.StylePriority.UseFont = False
        Me.lblStoreBrandName.StylePriority.UseTextAlignment = False
        Me.lblStoreBrandName.Text = "lblStoreBrandName"
        Me.lblStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStoreAddress
        '
        Me.lblStoreAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreAddress.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreAddress.Location = New System.Drawing.Point(2, 25)
        Me.lblStoreAddress.Multiline = True
        Me.lblStoreAddress.Name = "lblStoreAddress"
        Me.lblStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreAddress.Size = New System.Drawing.Size(425, 58)
        Me.lblStoreAddress.StylePriority.UseBorders = False
        Me.lblStoreAddress.StylePriority.UseFont = False
        Me.lblStoreAddress.StylePriority.UseTextAlignment = False
        Me.lblStoreAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerDetails})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(800, 162)
        Me.XrTableRow2.StylePriority.UseBorders = False
        '
        'cellCustomerDetails
        '
        Me.cellCustomerDetails.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.cellCustomerDetails.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblContact, Me.XrLabel3, Me.lblCST, Me.XrLabel2, Me.XrLabel1, Me.lblBuyer, Me.lblBuystrore, Me.lbladd, Me.lblTIN})
        Me.cellCustomerDetails.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellCustomerDetails.Location = New System.Drawing.Point(0, 0)
        Me.cellCustomerDetails.Multiline = True
        Me.cellCustomerDetails.Name = "cellCustomerDetails"
        Me.cellCustomerDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomerDetails.Size = New System.Drawing.Size(800, 162)
        Me.cellCustomerDetails.StylePriority.UseBorders = False
        Me.cellCustomerDetails.StylePriority.UseFont = False
        Me.cellCustomerDetails.Text = "cellCustomerDetails"
        '
        'lblContact
        '
        Me.lblContact.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblContact.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContact.Location = New System.Drawing.Point(575, 59)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblContact.Size = New System.Drawing.Size(133, 25)
        Me.lblContact.StylePriority.UseBorders = False
        Me.lblContact.StylePriority.UseFont = False
        Me.lblContact.StylePriority.UseTextAlignment = False
        Me.lblContact.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(467, 58)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(100, 25)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Contact No   :"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCST
        '
        Me.lblCST.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCST.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCST.Location = New System.Drawing.Point(142, 117)
        Me.lblCST.Name = "lblCST"
        Me.lblCST.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCST.Size = New System.Drawing.Size(283, 25)
        Me.lblCST.StylePriority.UseBorders = False
        Me.lblCST.StylePriority.UseFont = False
        Me.lblCST.StylePriority.UseTextAlignment = False
        Me.lblCST.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(0, 117)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(108, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "CST No    :"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(0, 94)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "TIN No     :"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblBuyer
        '
        Me.lblBuyer.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblBuyer.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuyer.Location = New System.Drawing.Point(0, 0)
        Me.lblBuyer.Name = "lblBuyer"
        Me.lblBuyer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBuyer.Size = New System.Drawing.Size(425, 17)
        Me.lblBuyer.StylePriority.UseBorders = False
        Me.lblBuyer.StylePriority.UseFont = False
        Me.lblBuyer.StylePriority.UseTextAlignment = False
        Me.lblBuyer.Text = "To"
        Me.lblBuyer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblBuystrore
        '
        Me.lblBuystrore.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblBuystrore.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuystrore.Location = New System.Drawing.Point(0, 17)
        Me.lblBuystrore.Multiline = True
        Me.lblBuystrore.Name = "lblBuystrore"
        Me.lblBuystrore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblBuystrore.Size = New System.Drawing.Size(425, 19)
        Me.lblBuystrore.StylePriority.UseBorders = False
        Me.lblBuystrore.StylePriority.UseFont = False
        Me.lblBuystrore.StylePriority.UseTextAlignment = False
        Me.lblBuystrore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'lbladd
        '
        Me.lbladd.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lbladd.Location = New System.Drawing.Point(0, 36)
        Me.lbladd.Multiline = True
        Me.lbladd.Name = "lbladd"
        Me.lbladd.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lbladd.Size = New System.Drawing.Size(425, 58)
        Me.lbladd.StylePriority.UseBorders = False
        '
        'lblTIN
        '
        Me.lblTIN.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTIN.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIN.Location = New System.Drawing.Point(142, 94)
        Me.lblTIN.Multiline = True
        Me.lblTIN.Name = "lblTIN"
        Me.lblTIN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTIN.Size = New System.Drawing.Size(283, 23)
        Me.lblTIN.StylePriority.UseBorders = False
        Me.lblTIN.StylePriority.UseFont = False
        Me.lblTIN.StylePriority.UseTextAlignment = False
        Me.lblTIN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'logoTelvaLio
        '
        Me.logoTelvaLio.Location = New System.Drawing.Point(3, 0)
        Me.logoTelvaLio.Name = "logoTelvaLio"
        Me.logoTelvaLio.Size = New System.Drawing.Size(214, 97)
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(4, 0)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(338, 25)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Goods Received in Good Condition"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TelvaLio4IS
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.GroupHeader1, Me.ReportFooter, Me.PageHeader})
        Me.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Underline)
        Me.Margins = New System.Drawing.Printing.Margins(20, 4, 100, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
