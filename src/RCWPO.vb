Partial Public Class RCWPO
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.TblField = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAltCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnit = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.TblCaption = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPNameCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAltCodeCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnitCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQtyCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblContainer = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblSupplierDetails = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.Cellsup = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSupName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSupAddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSupAddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellsupcode = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellPNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDLNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTINNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCSTNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow33 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow35 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow36 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellPONo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow37 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellPodate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow38 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellDeliverMode = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow39 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellRemarks = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellHeader = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTinNumber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCstNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDLNUmber = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPhoneNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellAddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.pbxLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.CellTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter1 = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellDetails = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.lblQuantity = New DevExpress.XtraReports.UI.XRLabel
        Me.lblQtyCaption = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSubTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellsubTot = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellVat = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotVAt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTot = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTotItems = New DevExpress.XtraReports.UI.XRLabel
        Me.lblItems = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Xrpaymentmode = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable13 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.txtcancelledreason = New DevExpress.XtraReports.UI.XRLabel
        Me.txtusercancelled = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Remarks = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        Me.Remarks1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellFoot = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblsName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPreparedBy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCheckedBy = New DevExpress.XtraReports.UI.XRLabel
        Me.lblchecked = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPrepare = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.TblField, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblCaption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblSupplierDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TblField})
        Me.Detail.Height = 20
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'TblField
        '
        Me.TblField.BorderColor = System.Drawing.Color.Black
        Me.TblField.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblField.Location = New System.Drawing.Point(0, 0)
        Me.TblField.Name = "TblField"
        Me.TblField.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.TblField.Size = New System.Drawing.Size(700, 20)
        Me.TblField.StylePriority.UseBorderColor = False
        Me.TblField.StylePriority.UseFont = False
        Me.TblField.StylePriority.UseTextAlignment = False
        Me.TblField.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.cellPName, Me.cellAltCode, Me.cellUnit, Me.cellQty, Me.cellRate, Me.cellTax, Me.cellAmt})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(700, 20)
        '
        'cellSNo
        '
        Me.cellSNo.BorderColor = System.Drawing.Color.Black
        Me.cellSNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSNo.BorderWidth = 1
        Me.cellSNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(33, 20)
        Me.cellSNo.StylePriority.UseBorderColor = False
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseBorderWidth = False
        Me.cellSNo.StylePriority.UseFont = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellPName
        '
        Me.cellPName.BorderColor = System.Drawing.Color.Black
        Me.cellPName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPName.BorderWidth = 1
        Me.cellPName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellPName.Location = New System.Drawing.Point(33, 0)
        Me.cellPName.Name = "cellPName"
        Me.cellPName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPName.Size = New System.Drawing.Size(267, 20)
        Me.cellPName.StylePriority.UseBorderColor = False
        Me.cellPName.StylePriority.UseBorders = False
        Me.cellPName.StylePriority.UseBorderWidth = False
        Me.cellPName.StylePriority.UseFont = False
        Me.cellPName.StylePriority.UseTextAlignment = False
        Me.cellPName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellAltCode
        '
        Me.cellAltCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAltCode.Location = New System.Drawing.Point(300, 0)
        Me.cellAltCode.Name = "cellAltCode"
        Me.cellAltCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAltCode.Size = New System.Drawing.Size(67, 20)
        Me.cellAltCode.StylePriority.UseBorders = False
        Me.cellAltCode.StylePriority.UseTextAlignment = False
        Me.cellAltCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellUnit
        '
        Me.cellUnit.BorderColor = System.Drawing.Color.Black
        Me.cellUnit.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUnit.BorderWidth = 1
        Me.cellUnit.Location = New System.Drawing.Point(367, 0)
        Me.cellUnit.Name = "cellUnit"
        Me.cellUnit.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnit.Size = New System.Drawing.Size(33, 20)
        Me.cellUnit.StylePriority.UseBorderColor = False
        Me.cellUnit.StylePriority.UseBorders = False
        Me.cellUnit.StylePriority.UseBorderWidth = False
        Me.cellUnit.StylePriority.UseTextAlignment = False
        Me.cellUnit.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellQty
        '
        Me.cellQty.BorderColor = System.Drawing.Color.Black
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.BorderWidth = 1
        Me.cellQty.Location = New System.Drawing.Point(400, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(41, 20)
        Me.cellQty.StylePriority.UseBorderColor = False
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseBorderWidth = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.BorderColor = System.Drawing.Color.Black
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.BorderWidth = 1
        Me.cellRate.Location = New System.Drawing.Point(441, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(84, 20)
        Me.cellRate.StylePriority.UseBorderColor = False
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseBorderWidth = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTax
        '
        Me.cellTax.BorderColor = System.Drawing.Color.Black
        Me.cellTax.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTax.BorderWidth = 1
        Me.cellTax.Location = New System.Drawing.Point(525, 0)
        Me.cellTax.Name = "cellTax"
        Me.cellTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTax.Size = New System.Drawing.Size(66, 20)
        Me.cellTax.StylePriority.UseBorderColor = False
        Me.cellTax.StylePriority.UseBorders = False
        Me.cellTax.StylePriority.UseBorderWidth = False
        Me.cellTax.StylePriority.UseTextAlignment = False
        Me.cellTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellAmt
        '
        Me.cellAmt.BorderColor = System.Drawing.Color.Black
        Me.cellAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmt.BorderWidth = 1
        Me.cellAmt.Location = New System.Drawing.Point(591, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(109, 20)
        Me.cellAmt.StylePriority.UseBorderColor = False
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseBorderWidth = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.BorderColor = System.Drawing.Color.Black
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.TblCaption, Me.tblContainer, Me.XrTable3, Me.CellTitle})
        Me.ReportHeader.Height = 358
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderColor = False
        '
        'TblCaption
        '
        Me.TblCaption.BorderColor = System.Drawing.Color.Black
        Me.TblCaption.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.TblCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TblCaption.Location = New System.Drawing.Point(0, 333)
        Me.TblCaption.Name = "TblCaption"
        Me.TblCaption.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.TblCaption.Size = New System.Drawing.Size(700, 25)
        Me.TblCaption.StylePriority.UseBorderColor = False
        Me.TblCaption.StylePriority.UseBorders = False
        Me.TblCaption.StylePriority.UseFont = False
        Me.TblCaption.StylePriority.UseTextAlignment = False
        Me.TblCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.cellPNameCaption, Me.cellAltCodeCaption, Me.cellUnitCaption, Me.cellQtyCaption, Me.XrTableCell3, Me.XrTableCell9, Me.XrTableCell11})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(700, 25)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.BorderWidth = 1
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(33, 25)
        Me.XrTableCell1.StylePriority.UseBorderColor = False
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseBorderWidth = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = "SNo"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellPNameCaption
        '
        Me.cellPNameCaption.BorderColor = System.Drawing.Color.Black
        Me.cellPNameCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellPNameCaption.BorderWidth = 1
        Me.cellPNameCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellPNameCaption.Location = New System.Drawing.Point(33, 0)
        Me.cellPNameCaption.Name = "cellPNameCaption"
        Me.cellPNameCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPNameCaption.Size = New System.Drawing.Size(267, 25)
        Me.cellPNameCaption.StylePriority.UseBorderColor = False
        Me.cellPNameCaption.StylePriority.UseBorders = False
        Me.cellPNameCaption.StylePriority.UseBorderWidth = False
        Me.cellPNameCaption.StylePriority.UseFont = False
        Me.cellPNameCaption.Text = "Particulars"
        '
        'cellAltCodeCaption
        '
        Me.cellAltCodeCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAltCodeCaption.Location = New System.Drawing.Point(300, 0)
        Me.cellAltCodeCaption.Name = "cellAltCodeCaption"
        Me.cellAltCodeCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAltCodeCaption.Size = New System.Drawing.Size(67, 25)
        Me.cellAltCodeCaption.StylePriority.UseBorders = False
        Me.cellAltCodeCaption.Text = "Alt.Code"
        '
        'cellUnitCaption
        '
        Me.cellUnitCaption.BorderColor = System.Drawing.Color.Black
        Me.cellUnitCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellUnitCaption.BorderWidth = 1
        Me.cellUnitCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellUnitCaption.Location = New System.Drawing.Point(367, 0)
        Me.cellUnitCaption.Name = "cellUnitCaption"
        Me.cellUnitCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitCaption.Size = New System.Drawing.Size(33, 25)
        Me.cellUnitCaption.StylePriority.UseBorderColor = False
        Me.cellUnitCaption.StylePriority.UseBorders = False
        Me.cellUnitCaption.StylePriority.UseBorderWidth = False
        Me.cellUnitCaption.StylePriority.UseFont = False
        Me.cellUnitCaption.Text = "Unit(INQ)"
        '
        'cellQtyCaption
        '
        Me.cellQtyCaption.BorderColor = System.Drawing.Color.Black
        Me.cellQtyCaption.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellQtyCaption.BorderWidth = 1
        Me.cellQtyCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQtyCaption.Location = New System.Drawing.Point(400, 0)
        Me.cellQtyCaption.Name = "cellQtyCaption"
        Me.cellQtyCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQtyCaption.Size = New System.Drawing.Size(41, 25)
        Me.cellQtyCaption.StylePriority.UseBorderColor = False
        Me.cellQtyCaption.StylePriority.UseBorders = False
        Me.cellQtyCaption.StylePriority.UseBorderWidth = False
        Me.cellQtyCaption.StylePriority.UseFont = False
        Me.cellQtyCaption.Text = "Qty"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.BorderWidth = 1
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(441, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(84, 25)
        Me.XrTableCell3.StylePriority.UseBorderColor = False
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseBorderWidth = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "Rate(INQ)"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.BorderWidth = 1
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Location = New System.Drawing.Point(525, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(66, 25)
        Me.XrTableCell9.StylePriority.UseBorderColor = False
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseBorderWidth = False
        Me.XrTableCell9.StylePriority.UseFont = False
        Me.XrTableCell9.Text = "Tax"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.BorderWidth = 1
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Location = New System.Drawing.Point(591, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(109, 25)
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseBorderWidth = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "Amount"
        '
        'tblContainer
        '
        Me.tblContainer.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblContainer.Location = New System.Drawing.Point(0, 150)
        Me.tblContainer.Name = "tblContainer"
        Me.tblContainer.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow13})
        Me.tblContainer.Size = New System.Drawing.Size(700, 183)
        Me.tblContainer.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell2, Me.XrTableCell8})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(700, 183)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblSupplierDetails})
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(450, 183)
        Me.XrTableCell7.StylePriority.UseBorders = False
        '
        'tblSupplierDetails
        '
        Me.tblSupplierDetails.BorderColor = System.Drawing.Color.Black
        Me.tblSupplierDetails.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.tblSupplierDetails.Location = New System.Drawing.Point(5, 4)
        Me.tblSupplierDetails.Name = "tblSupplierDetails"
        Me.tblSupplierDetails.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow24, Me.XrTableRow25, Me.XrTableRow10, Me.XrTableRow26, Me.XrTableRow11, Me.XrTableRow28, Me.XrTableRow30})
        Me.tblSupplierDetails.Size = New System.Drawing.Size(442, 156)
        Me.tblSupplierDetails.StylePriority.UseBorderColor = False
        Me.tblSupplierDetails.StylePriority.UseBorders = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.Cellsup})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(442, 18)
        '
        'Cellsup
        '
        Me.Cellsup.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Cellsup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cellsup.Location = New System.Drawing.Point(0, 0)
        Me.Cellsup.Name = "Cellsup"
        Me.Cellsup.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Cellsup.Size = New System.Drawing.Size(442, 18)
        Me.Cellsup.StylePriority.UseBorders = False
        Me.Cellsup.StylePriority.UseFont = False
        Me.Cellsup.StylePriority.UseTextAlignment = False
        Me.Cellsup.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupName})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(442, 20)
        '
        'cellSupName
        '
        Me.cellSupName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellSupName.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSupName.Location = New System.Drawing.Point(0, 0)
        Me.cellSupName.Name = "cellSupName"
        Me.cellSupName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupName.Size = New System.Drawing.Size(442, 20)
        Me.cellSupName.StylePriority.UseBorders = False
        Me.cellSupName.StylePriority.UseFont = False
        Me.cellSupName.StylePriority.UseTextAlignment = False
        Me.cellSupName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupAddress1})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(442, 21)
        '
        'cellSupAddress1
        '
        Me.cellSupAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellSupAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSupAddress1.Location = New System.Drawing.Point(0, 0)
        Me.cellSupAddress1.Name = "cellSupAddress1"
        Me.cellSupAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupAddress1.Size = New System.Drawing.Size(442, 21)
        Me.cellSupAddress1.StylePriority.UseBorders = False
        Me.cellSupAddress1.StylePriority.UseFont = False
        Me.cellSupAddress1.StylePriority.UseTextAlignment = False
        Me.cellSupAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellAddress})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(442, 21)
        '
        'cellAddress
        '
        Me.cellAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellAddress.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellAddress.Location = New System.Drawing.Point(0, 0)
        Me.cellAddress.Name = "cellAddress"
        Me.cellAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAddress.Size = New System.Drawing.Size(442, 21)
        Me.cellAddress.StylePriority.UseBorders = False
        Me.cellAddress.StylePriority.UseFont = False
        Me.cellAddress.StylePriority.UseTextAlignment = False
        Me.cellAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSupAddress3})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(442, 20)
        '
        'cellSupAddress3
        '
        Me.cellSupAddress3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellSupAddress3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellSupAddress3.Location = New System.Drawing.Point(0, 0)
        Me.cellSupAddress3.Name = "cellSupAddress3"
        Me.cellSupAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSupAddress3.Size = New System.Drawing.Size(442, 20)
        Me.cellSupAddress3.StylePriority.UseBorders = False
        Me.cellSupAddress3.StylePriority.UseFont = False
        Me.cellSupAddress3.StylePriority.UseTextAlignment = False
        Me.cellSupAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellsupcode})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(442, 20)
        '
        'cellsupcode
        '
        Me.cellsupcode.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellsupcode.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellsupcode.Location = New System.Drawing.Point(0, 0)
        Me.cellsupcode.Name = "cellsupcode"
        Me.cellsupcode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellsupcode.Size = New System.Drawing.Size(442, 20)
        Me.cellsupcode.StylePriority.UseBorders = False
        Me.cellsupcode.StylePriority.UseFont = False
        Me.cellsupcode.StylePriority.UseTextAlignment = False
        Me.cellsupcode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellPNo, Me.cellDLNumber})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(442, 20)
        Me.XrTableRow28.StylePriority.UseBorders = False
        '
        'CellPNo
        '
        Me.CellPNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellPNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.CellPNo.Location = New System.Drawing.Point(0, 0)
        Me.CellPNo.Name = "CellPNo"
        Me.CellPNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPNo.Size = New System.Drawing.Size(222, 20)
        Me.CellPNo.StylePriority.UseBorders = False
        Me.CellPNo.StylePriority.UseFont = False
        Me.CellPNo.StylePriority.UseTextAlignment = False
        Me.CellPNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDLNumber
        '
        Me.cellDLNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellDLNumber.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellDLNumber.Location = New System.Drawing.Point(222, 0)
        Me.cellDLNumber.Name = "cellDLNumber"
        Me.cellDLNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDLNumber.Size = New System.Drawing.Size(220, 20)
        Me.cellDLNumber.StylePriority.UseBorders = False
        Me.cellDLNumber.StylePriority.UseFont = False
        Me.cellDLNumber.StylePriority.UseTextAlignment = False
        Me.cellDLNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTINNumber, Me.cellCSTNumber})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(442, 16)
        '
        'cellTINNumber
        '
        Me.cellTINNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellTINNumber.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellTINNumber.Location = New System.Drawing.Point(0, 0)
        Me.cellTINNumber.Name = "cellTINNumber"
        Me.cellTINNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTINNumber.Size = New System.Drawing.Size(222, 16)
        Me.cellTINNumber.StylePriority.UseBorders = False
        Me.cellTINNumber.StylePriority.UseFont = False
        Me.cellTINNumber.StylePriority.UseTextAlignment = False
        Me.cellTINNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellCSTNumber
        '
        Me.cellCSTNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCSTNumber.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellCSTNumber.Location = New System.Drawing.Point(222, 0)
        Me.cellCSTNumber.Name = "cellCSTNumber"
        Me.cellCSTNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCSTNumber.Size = New System.Drawing.Size(220, 16)
        Me.cellCSTNumber.StylePriority.UseBorders = False
        Me.cellCSTNumber.StylePriority.UseFont = False
        Me.cellCSTNumber.StylePriority.UseTextAlignment = False
        Me.cellCSTNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.XrTableCell2.Location = New System.Drawing.Point(450, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(117, 183)
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.Location = New System.Drawing.Point(1, 5)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow32, Me.XrTableRow33, Me.XrTableRow34, Me.XrTableRow35})
        Me.XrTable2.Size = New System.Drawing.Size(115, 153)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(115, 39)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(115, 39)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Text = "PO.No"
        '
        'XrTableRow33
        '
        Me.XrTableRow33.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow33.Name = "XrTableRow33"
        Me.XrTableRow33.Size = New System.Drawing.Size(115, 39)
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(115, 39)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "PO Date"
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Size = New System.Drawing.Size(115, 39)
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell14.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(115, 39)
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Delivery Mode"
        '
        'XrTableRow35
        '
        Me.XrTableRow35.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16})
        Me.XrTableRow35.Name = "XrTableRow35"
        Me.XrTableRow35.Size = New System.Drawing.Size(115, 36)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(115, 36)
        Me.XrTableCell16.Text = "Remarks"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.XrTableCell8.Location = New System.Drawing.Point(567, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(133, 183)
        Me.XrTableCell8.StylePriority.UseBorders = False
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(1, 5)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow36, Me.XrTableRow37, Me.XrTableRow38, Me.XrTableRow39})
        Me.XrTable5.Size = New System.Drawing.Size(129, 153)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        '
        'XrTableRow36
        '
        Me.XrTableRow36.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellPONo})
        Me.XrTableRow36.Name = "XrTableRow36"
        Me.XrTableRow36.Size = New System.Drawing.Size(129, 39)
        '
        'CellPONo
        '
        Me.CellPONo.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellPONo.Location = New System.Drawing.Point(0, 0)
        Me.CellPONo.Name = "CellPONo"
        Me.CellPONo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPONo.Size = New System.Drawing.Size(129, 39)
        Me.CellPONo.StylePriority.UseBorders = False
        '
        'XrTableRow37
        '
        Me.XrTableRow37.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellPodate})
        Me.XrTableRow37.Name = "XrTableRow37"
        Me.XrTableRow37.Size = New System.Drawing.Size(129, 39)
        '
        'CellPodate
        '
        Me.CellPodate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellPodate.Location = New System.Drawing.Point(0, 0)
        Me.CellPodate.Name = "CellPodate"
        Me.CellPodate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPodate.Size = New System.Drawing.Size(129, 39)
        Me.CellPodate.StylePriority.UseBorders = False
        '
        'XrTableRow38
        '
        Me.XrTableRow38.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellDeliverMode})
        Me.XrTableRow38.Name = "XrTableRow38"
        Me.XrTableRow38.Size = New System.Drawing.Size(129, 39)
        '
        'cellDeliverMode
        '
        Me.cellDeliverMode.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellDeliverMode.Location = New System.Drawing.Point(0, 0)
        Me.cellDeliverMode.Name = "cellDeliverMode"
        Me.cellDeliverMode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDeliverMode.Size = New System.Drawing.Size(129, 39)
        Me.cellDeliverMode.StylePriority.UseBorders = False
        '
        'XrTableRow39
        '
        Me.XrTableRow39.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellRemarks})
        Me.XrTableRow39.Name = "XrTableRow39"
        Me.XrTableRow39.Size = New System.Drawing.Size(129, 36)
        '
        'CellRemarks
        '
        Me.CellRemarks.Location = New System.Drawing.Point(0, 0)
        Me.CellRemarks.Name = "CellRemarks"
        Me.CellRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRemarks.Size = New System.Drawing.Size(129, 36)
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.Color.Black
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(0, 25)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(700, 125)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellHeader, Me.XrTableCell13})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(700, 125)
        '
        'CellHeader
        '
        Me.CellHeader.BorderColor = System.Drawing.Color.Black
        Me.CellHeader.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTinNumber, Me.lblCstNo, Me.lblDLNUmber, Me.lblPhoneNo, Me.XrTable4})
        Me.CellHeader.Location = New System.Drawing.Point(0, 0)
        Me.CellHeader.Name = "CellHeader"
        Me.CellHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHeader.Size = New System.Drawing.Size(388, 125)
        Me.CellHeader.StylePriority.UseBorderColor = False
        Me.CellHeader.StylePriority.UseBorders = False
        '
        'lblTinNumber
        '
        Me.lblTinNumber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTinNumber.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblTinNumber.Location = New System.Drawing.Point(8, 100)
        Me.lblTinNumber.Name = "lblTinNumber"
        Me.lblTinNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTinNumber.Size = New System.Drawing.Size(192, 17)
        Me.lblTinNumber.StylePriority.UseBorders = False
        Me.lblTinNumber.StylePriority.UseFont = False
        Me.lblTinNumber.StylePriority.UseTextAlignment = False
        Me.lblTinNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCstNo
        '
        Me.lblCstNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCstNo.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblCstNo.Location = New System.Drawing.Point(200, 100)
        Me.lblCstNo.Multiline = True
        Me.lblCstNo.Name = "lblCstNo"
        Me.lblCstNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCstNo.Size = New System.Drawing.Size(183, 16)
        Me.lblCstNo.StylePriority.UseBorders = False
        Me.lblCstNo.StylePriority.UseFont = False
        Me.lblCstNo.StylePriority.UseTextAlignment = False
        Me.lblCstNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDLNUmber
        '
        Me.lblDLNUmber.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDLNUmber.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblDLNUmber.Location = New System.Drawing.Point(200, 83)
        Me.lblDLNUmber.Name = "lblDLNUmber"
        Me.lblDLNUmber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDLNUmber.Size = New System.Drawing.Size(175, 16)
        Me.lblDLNUmber.StylePriority.UseBorders = False
        Me.lblDLNUmber.StylePriority.UseFont = False
        Me.lblDLNUmber.StylePriority.UseTextAlignment = False
        Me.lblDLNUmber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPhoneNo.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblPhoneNo.Location = New System.Drawing.Point(8, 83)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPhoneNo.Size = New System.Drawing.Size(183, 16)
        Me.lblPhoneNo.StylePriority.UseBorders = False
        Me.lblPhoneNo.StylePriority.UseFont = False
        Me.lblPhoneNo.StylePriority.UseTextAlignment = False
        Me.lblPhoneNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable4
        '
        Me.XrTable4.Location = New System.Drawing.Point(8, 8)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7})
        Me.XrTable4.Size = New System.Drawing.Size(358, 75)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellStoreBrandName})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(358, 19)
        '
        'CellStoreBrandName
        '
        Me.CellStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.CellStoreBrandName.Name = "CellStoreBrandName"
        Me.CellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreBrandName.Size = New System.Drawing.Size(358, 19)
        Me.CellStoreBrandName.StylePriority.UseBorders = False
        Me.CellStoreBrandName.StylePriority.UseFont = False
        Me.CellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.CellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAddress1})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(358, 19)
        '
        'CellAddress1
        '
        Me.CellAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress1.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.CellAddress1.Location = New System.Drawing.Point(0, 0)
        Me.CellAddress1.Name = "CellAddress1"
        Me.CellAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress1.Size = New System.Drawing.Size(358, 19)
        Me.CellAddress1.StylePriority.UseBorders = False
        Me.CellAddress1.StylePriority.UseFont = False
        Me.CellAddress1.StylePriority.UseTextAlignment = False
        Me.CellAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAddress2})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(358, 19)
        '
        'CellAddress2
        '
        Me.CellAddress2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress2.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.CellAddress2.Location = New System.Drawing.Point(0, 0)
        Me.CellAddress2.Name = "CellAddress2"
        Me.CellAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress2.Size = New System.Drawing.Size(358, 19)
        Me.CellAddress2.StylePriority.UseBorders = False
        Me.CellAddress2.StylePriority.UseFont = False
        Me.CellAddress2.StylePriority.UseTextAlignment = False
        Me.CellAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellAddress3})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(358, 18)
        '
        'CellAddress3
        '
        Me.CellAddress3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress3.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.CellAddress3.Location = New System.Drawing.Point(0, 0)
        Me.CellAddress3.Name = "CellAddress3"
        Me.CellAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress3.Size = New System.Drawing.Size(358, 18)
        Me.CellAddress3.StylePriority.UseBorders = False
        Me.CellAddress3.StylePriority.UseFont = False
        Me.CellAddress3.StylePriority.UseTextAlignment = False
        Me.CellAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell13.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pbxLogo})
        Me.XrTableCell13.Location = New System.Drawing.Point(388, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(312, 125)
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        '
        'pbxLogo
        '
        Me.pbxLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxLogo.Location = New System.Drawing.Point(12, 8)
        Me.pbxLogo.Name = "pbxLogo"
        Me.pbxLogo.Size = New System.Drawing.Size(283, 108)
        Me.pbxLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.pbxLogo.StylePriority.UseBorders = False
        '
        'CellTitle
        '
        Me.CellTitle.BackColor = System.Drawing.Color.Empty
        Me.CellTitle.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellTitle.BorderWidth = 1
        Me.CellTitle.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.CellTitle.Location = New System.Drawing.Point(0, 0)
        Me.CellTitle.Name = "CellTitle"
        Me.CellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTitle.Size = New System.Drawing.Size(700, 25)
        Me.CellTitle.StylePriority.UseBackColor = False
        Me.CellTitle.StylePriority.UseBorderColor = False
        Me.CellTitle.StylePriority.UseBorders = False
        Me.CellTitle.StylePriority.UseBorderWidth = False
        Me.CellTitle.StylePriority.UseFont = False
        Me.CellTitle.StylePriority.UseTextAlignment = False
        Me.CellTitle.Text = "Purchase Order"
        Me.CellTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfo1})
        Me.BottomMargin.Height = 39
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page {0} / {1}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(0, 0)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(700, 25)
        Me.XrPageInfo1.StylePriority.UseBorderColor = False
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel6.Location = New System.Drawing.Point(8, 117)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 96.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(183, 12)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "XrLabel6"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'ReportFooter1
        '
        Me.ReportFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8, Me.XrTable1, Me.XrTable9})
        Me.ReportFooter1.Height = 305
        Me.ReportFooter1.Name = "ReportFooter1"
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow19})
        Me.XrTable8.Size = New System.Drawing.Size(700, 75)
        '
        'XrTableRow19
        '
        Me.XrTableRow19.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellDetails})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(700, 75)
        Me.XrTableRow19.StylePriority.UseBorderColor = False
        '
        'CellDetails
        '
        Me.CellDetails.BorderColor = System.Drawing.Color.Black
        Me.CellDetails.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellDetails.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAmtInWords, Me.lblQuantity, Me.lblQtyCaption, Me.XrTable7, Me.lblTotItems, Me.lblItems})
        Me.CellDetails.Location = New System.Drawing.Point(0, 0)
        Me.CellDetails.Name = "CellDetails"
        Me.CellDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDetails.Size = New System.Drawing.Size(700, 75)
        Me.CellDetails.StylePriority.UseBorderColor = False
        Me.CellDetails.StylePriority.UseBorders = False
        Me.CellDetails.Text = "CellDetails"
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAmtInWords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtInWords.Location = New System.Drawing.Point(8, 33)
        Me.lblAmtInWords.Multiline = True
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(512, 18)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseFont = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblQuantity
        '
        Me.lblQuantity.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblQuantity.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblQuantity.Location = New System.Drawing.Point(400, 0)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQuantity.Size = New System.Drawing.Size(43, 20)
        Me.lblQuantity.StylePriority.UseBorders = False
        Me.lblQuantity.StylePriority.UseFont = False
        Me.lblQuantity.StylePriority.UseTextAlignment = False
        Me.lblQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblQtyCaption
        '
        Me.lblQtyCaption.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblQtyCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtyCaption.Location = New System.Drawing.Point(360, 0)
        Me.lblQtyCaption.Name = "lblQtyCaption"
        Me.lblQtyCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblQtyCaption.Size = New System.Drawing.Size(40, 20)
        Me.lblQtyCaption.StylePriority.UseBorders = False
        Me.lblQtyCaption.StylePriority.UseFont = False
        Me.lblQtyCaption.StylePriority.UseTextAlignment = False
        Me.lblQtyCaption.Text = "Qty"
        Me.lblQtyCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable7
        '
        Me.XrTable7.BorderColor = System.Drawing.Color.Black
        Me.XrTable7.Location = New System.Drawing.Point(533, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow22, Me.XrTableRow23})
        Me.XrTable7.Size = New System.Drawing.Size(167, 75)
        Me.XrTable7.StylePriority.UseBorderColor = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSubTotal, Me.CellsubTot})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(167, 25)
        '
        'cellSubTotal
        '
        Me.cellSubTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellSubTotal.Location = New System.Drawing.Point(0, 0)
        Me.cellSubTotal.Name = "cellSubTotal"
        Me.cellSubTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSubTotal.Size = New System.Drawing.Size(59, 25)
        Me.cellSubTotal.StylePriority.UseFont = False
        Me.cellSubTotal.StylePriority.UseTextAlignment = False
        Me.cellSubTotal.Text = "SubTotal"
        Me.cellSubTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellsubTot
        '
        Me.CellsubTot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellsubTot.Location = New System.Drawing.Point(59, 0)
        Me.CellsubTot.Name = "CellsubTot"
        Me.CellsubTot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellsubTot.Size = New System.Drawing.Size(108, 25)
        Me.CellsubTot.StylePriority.UseFont = False
        Me.CellsubTot.StylePriority.UseTextAlignment = False
        Me.CellsubTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellVat, Me.CellTotVAt})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(167, 25)
        '
        'CellVat
        '
        Me.CellVat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.CellVat.Location = New System.Drawing.Point(0, 0)
        Me.CellVat.Name = "CellVat"
        Me.CellVat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellVat.Size = New System.Drawing.Size(59, 25)
        Me.CellVat.StylePriority.UseFont = False
        Me.CellVat.StylePriority.UseTextAlignment = False
        Me.CellVat.Text = "VatInput"
        Me.CellVat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTotVAt
        '
        Me.CellTotVAt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotVAt.Location = New System.Drawing.Point(59, 0)
        Me.CellTotVAt.Name = "CellTotVAt"
        Me.CellTotVAt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotVAt.Size = New System.Drawing.Size(108, 25)
        Me.CellTotVAt.StylePriority.UseFont = False
        Me.CellTotVAt.StylePriority.UseTextAlignment = False
        Me.CellTotVAt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTot, Me.cellTotAmt})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(167, 25)
        '
        'cellTot
        '
        Me.cellTot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTot.Location = New System.Drawing.Point(0, 0)
        Me.cellTot.Name = "cellTot"
        Me.cellTot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTot.Size = New System.Drawing.Size(59, 25)
        Me.cellTot.StylePriority.UseFont = False
        Me.cellTot.StylePriority.UseTextAlignment = False
        Me.cellTot.Text = "Total"
        Me.cellTot.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotAmt
        '
        Me.cellTotAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotAmt.Location = New System.Drawing.Point(59, 0)
        Me.cellTotAmt.Name = "cellTotAmt"
        Me.cellTotAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmt.Size = New System.Drawing.Size(108, 25)
        Me.cellTotAmt.StylePriority.UseFont = False
        Me.cellTotAmt.StylePriority.UseTextAlignment = False
        Me.cellTotAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTotItems
        '
        Me.lblTotItems.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTotItems.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblTotItems.Location = New System.Drawing.Point(333, 0)
        Me.lblTotItems.Name = "lblTotItems"
        Me.lblTotItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTotItems.Size = New System.Drawing.Size(27, 20)
        Me.lblTotItems.StylePriority.UseBorders = False
        Me.lblTotItems.StylePriority.UseFont = False
        Me.lblTotItems.StylePriority.UseTextAlignment = False
        Me.lblTotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblItems
        '
        Me.lblItems.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblItems.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItems.Location = New System.Drawing.Point(291, 0)
        Me.lblItems.Name = "lblItems"
        Me.lblItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblItems.Size = New System.Drawing.Size(42, 20)
        Me.lblItems.StylePriority.UseBorders = False
        Me.lblItems.StylePriority.UseFont = False
        Me.lblItems.StylePriority.UseTextAlignment = False
        Me.lblItems.Text = "Items "
        Me.lblItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(0, 75)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12})
        Me.XrTable1.Size = New System.Drawing.Size(700, 158)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(700, 158)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.XrTable13, Me.lblStoreName, Me.XrTable12})
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(700, 158)
        Me.XrTableCell4.Text = "XrTableCell4"
        '
        'XrTable6
        '
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Location = New System.Drawing.Point(1, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17})
        Me.XrTable6.Size = New System.Drawing.Size(300, 23)
        Me.XrTable6.StylePriority.UseBorders = False
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.Xrpaymentmode})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(300, 23)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(99, 23)
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Text = "Payment Mode  :"
        '
        'Xrpaymentmode
        '
        Me.Xrpaymentmode.Location = New System.Drawing.Point(99, 0)
        Me.Xrpaymentmode.Name = "Xrpaymentmode"
        Me.Xrpaymentmode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Xrpaymentmode.Size = New System.Drawing.Size(201, 23)
        '
        'XrTable13
        '
        Me.XrTable13.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTable13.Location = New System.Drawing.Point(1, 92)
        Me.XrTable13.Name = "XrTable13"
        Me.XrTable13.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow31})
        Me.XrTable13.Size = New System.Drawing.Size(692, 58)
        Me.XrTable13.StylePriority.UseBorders = False
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(692, 58)
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.txtcancelledreason, Me.txtusercancelled})
        Me.XrTableCell30.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(692, 58)
        Me.XrTableCell30.StylePriority.UseBorders = False
        Me.XrTableCell30.Text = "XrTableCell30"
        '
        'txtcancelledreason
        '
        Me.txtcancelledreason.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtcancelledreason.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcancelledreason.Location = New System.Drawing.Point(0, 0)
        Me.txtcancelledreason.Name = "txtcancelledreason"
        Me.txtcancelledreason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtcancelledreason.Size = New System.Drawing.Size(682, 25)
        Me.txtcancelledreason.StylePriority.UseBorders = False
        Me.txtcancelledreason.StylePriority.UseFont = False
        Me.txtcancelledreason.StylePriority.UseTextAlignment = False
        Me.txtcancelledreason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'txtusercancelled
        '
        Me.txtusercancelled.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.txtusercancelled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtusercancelled.Location = New System.Drawing.Point(0, 33)
        Me.txtusercancelled.Name = "txtusercancelled"
        Me.txtusercancelled.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.txtusercancelled.Size = New System.Drawing.Size(682, 22)
        Me.txtusercancelled.StylePriority.UseBorders = False
        Me.txtusercancelled.StylePriority.UseFont = False
        Me.txtusercancelled.StylePriority.UseTextAlignment = False
        Me.txtusercancelled.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStoreName
        '
        Me.lblStoreName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreName.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.lblStoreName.Location = New System.Drawing.Point(1, 75)
        Me.lblStoreName.Name = "lblStoreName"
        Me.lblStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreName.Size = New System.Drawing.Size(300, 17)
        Me.lblStoreName.StylePriority.UseBorders = False
        Me.lblStoreName.StylePriority.UseFont = False
        '
        'XrTable12
        '
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable12.Location = New System.Drawing.Point(1, 25)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27, Me.XrTableRow29})
        Me.XrTable12.Size = New System.Drawing.Size(632, 46)
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.Remarks})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(632, 23)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(99, 23)
        Me.XrTableCell29.StylePriority.UseFont = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "Payment Terms :"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Remarks
        '
        Me.Remarks.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.Remarks.Location = New System.Drawing.Point(99, 0)
        Me.Remarks.Name = "Remarks"
        Me.Remarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Remarks.Size = New System.Drawing.Size(533, 23)
        Me.Remarks.StylePriority.UseFont = False
        Me.Remarks.StylePriority.UseTextAlignment = False
        Me.Remarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell31, Me.Remarks1})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(632, 23)
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.XrTableCell31.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(99, 23)
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.Text = "Delivery            :"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'Remarks1
        '
        Me.Remarks1.Font = New System.Drawing.Font("Tahoma", 8.75!)
        Me.Remarks1.Location = New System.Drawing.Point(99, 0)
        Me.Remarks1.Name = "Remarks1"
        Me.Remarks1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Remarks1.Size = New System.Drawing.Size(533, 23)
        Me.Remarks1.StylePriority.UseFont = False
        Me.Remarks1.StylePriority.UseTextAlignment = False
        Me.Remarks1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 233)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.XrTable9.Size = New System.Drawing.Size(700, 72)
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellFoot})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(700, 72)
        '
        'cellFoot
        '
        Me.cellFoot.BorderColor = System.Drawing.Color.Black
        Me.cellFoot.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellFoot.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel7, Me.lblsName, Me.XrLabel5, Me.lblPreparedBy, Me.lblCheckedBy, Me.lblchecked, Me.lblPrepare})
        Me.cellFoot.Location = New System.Drawing.Point(0, 0)
        Me.cellFoot.Name = "cellFoot"
        Me.cellFoot.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFoot.Size = New System.Drawing.Size(700, 72)
        Me.cellFoot.StylePriority.UseBorderColor = False
        Me.cellFoot.StylePriority.UseBorders = False
        Me.cellFoot.Text = "cellFoot"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel7.Location = New System.Drawing.Point(508, 42)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(130, 25)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblsName
        '
        Me.lblsName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblsName.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblsName.Location = New System.Drawing.Point(500, 0)
        Me.lblsName.Name = "lblsName"
        Me.lblsName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblsName.Size = New System.Drawing.Size(192, 17)
        Me.lblsName.StylePriority.UseBorders = False
        Me.lblsName.StylePriority.UseFont = False
        Me.lblsName.StylePriority.UseTextAlignment = False
        Me.lblsName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.XrLabel5.Location = New System.Drawing.Point(475, 0)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(22, 17)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "For"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPreparedBy
        '
        Me.lblPreparedBy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPreparedBy.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblPreparedBy.Location = New System.Drawing.Point(83, 0)
        Me.lblPreparedBy.Name = "lblPreparedBy"
        Me.lblPreparedBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPreparedBy.Size = New System.Drawing.Size(100, 17)
        Me.lblPreparedBy.StylePriority.UseBorders = False
        Me.lblPreparedBy.StylePriority.UseFont = False
        Me.lblPreparedBy.StylePriority.UseTextAlignment = False
        Me.lblPreparedBy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCheckedBy
        '
        Me.lblCheckedBy.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCheckedBy.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblCheckedBy.Location = New System.Drawing.Point(83, 42)
        Me.lblCheckedBy.Name = "lblCheckedBy"
        Me.lblCheckedBy.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCheckedBy.Size = New System.Drawing.Size(100, 17)
        Me.lblCheckedBy.StylePriority.UseBorders = False
        Me.lblCheckedBy.StylePriority.UseFont = False
        Me.lblCheckedBy.StylePriority.UseTextAlignment = False
        Me.lblCheckedBy.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblchecked
        '
        Me.lblchecked.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblchecked.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblchecked.Location = New System.Drawing.Point(8, 42)
        Me.lblchecked.Name = "lblchecked"
        Me.lblchecked.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblchecked.Size = New System.Drawing.Size(75, 17)
        Me.lblchecked.StylePriority.UseBorders = False
        Me.lblchecked.StylePriority.UseFont = False
        Me.lblchecked.StylePriority.UseTextAlignment = False
        Me.lblchecked.Text = "Checked By:"
        Me.lblchecked.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblPrepare
        '
        Me.lblPrepare.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPrepare.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.lblPrepare.Location = New System.Drawing.Point(8, 0)
        Me.lblPrepare.Name = "lblPrepare"
        Me.lblPrepare.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPrepare.Size = New System.Drawing.Size(75, 17)
        Me.lblPrepare.StylePriority.UseBorders = False
        Me.lblPrepare.StylePriority.UseFont = False
        Me.lblPrepare.StylePriority.UseTextAlignment = False
        Me.lblPrepare.Text = "Prepared By:"
        Me.lblPrepare.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RCWPO
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.BottomMargin, Me.ReportFooter1})
        Me.Font = New System.Drawing.Font("Times New Roman", 9.75!)
        Me.Margins = New System.Drawing.Printing.Margins(80, 0, 100, 39)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Version = "8.2"
        CType(Me.TblField, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblCaption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblContainer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblSupplierDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
