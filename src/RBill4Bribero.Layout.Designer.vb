Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting


Partial Public Class RBill4Bribero
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Visual Designer
    'It can be modified using the Visual Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBatchDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVATDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVATAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProdDisc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.picRight = New DevExpress.XtraReports.UI.XRPictureBox
        Me.picMiddle = New DevExpress.XtraReports.UI.XRPictureBox
        Me.picLeft = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellTitle = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellHeader = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblPANNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCSTNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStoreAddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStoreAddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStorePhoneNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStoreEMail = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow34 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCSTNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTINNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvoiceNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblInvoiceDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvoiceDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustomerName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustAddress1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustAddress2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustAddress3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustCityPincode = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblDLNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustPhone = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCustPhoneNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustTINNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustMobile = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCustMobileNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCustCSTNo = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.lblRegdOffice = New DevExpress.XtraReports.UI.XRLabel
        Me.lblJur = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDecl = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFooter2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFooter1 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblheadamt = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.rowTotalSummary = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.rowVAT = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotVat = New DevExpress.XtraReports.UI.XRTableCell
        Me.rowDiscount = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblDiscPer = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDiscAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.rowROD = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblDiscPer1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellROD = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow45 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellNetAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblTaxBreakup = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow49 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow50 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellVatDesc1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossAmt1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmount1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCessAmt1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmt1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow51 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellVatDesc2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossAmt2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmount2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCessAmt2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmt2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow52 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellVatDesc3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossAmt3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmount3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCessAmt3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmt3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.rowTaxBreakup4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellVatDesc4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrossAmt4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmount4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCessAmt4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVatAmt4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrControlStyle1 = New DevExpress.XtraReports.UI.XRControlStyle
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTaxBreakup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable4.Size = New System.Drawing.Size(790, 20)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellNo, Me.cellProductName, Me.cellBatchDesc, Me.cellQty, Me.cellRate, Me.cellVATDesc, Me.cellVATAmt, Me.cellProdDisc, Me.cellAmount})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(790, 20)
        Me.XrTableRow9.StylePriority.UseBorderColor = False
        '
        'cellNo
        '
        Me.cellNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellNo.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellNo.Location = New System.Drawing.Point(0, 0)
        Me.cellNo.Multiline = True
        Me.cellNo.Name = "cellNo"
        Me.cellNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNo.Size = New System.Drawing.Size(41, 20)
        Me.cellNo.StylePriority.UseBorders = False
        Me.cellNo.StylePriority.UseFont = False
        Me.cellNo.StylePriority.UseTextAlignment = False
        Me.cellNo.Text = "Sl.No"
        Me.cellNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellProductName
        '
        Me.cellProductName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellProductName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellProductName.Location = New System.Drawing.Point(41, 0)
        Me.cellProductName.Multiline = True
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(201, 20)
        Me.cellProductName.StylePriority.UseBorders = False
        Me.cellProductName.StylePriority.UseFont = False
        Me.cellProductName.StylePriority.UseTextAlignment = False
        Me.cellProductName.Text = "Description of Goods"
        Me.cellProductName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellBatchDesc
        '
        Me.cellBatchDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellBatchDesc.Location = New System.Drawing.Point(242, 0)
        Me.cellBatchDesc.Name = "cellBatchDesc"
        Me.cellBatchDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBatchDesc.Size = New System.Drawing.Size(170, 20)
        Me.cellBatchDesc.StylePriority.UseFont = False
        Me.cellBatchDesc.StylePriority.UseTextAlignment = False
        Me.cellBatchDesc.Text = "cellBatchDesc"
        Me.cellBatchDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellQty.Location = New System.Drawing.Point(412, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(49, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.Text = "Qty"
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellRate
        '
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellRate.Location = New System.Drawing.Point(461, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(80, 20)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.Text = "Rate"
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVATDesc
        '
        Me.cellVATDesc.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellVATDesc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellVATDesc.Location = New System.Drawing.Point(541, 0)
        Me.cellVATDesc.Name = "cellVATDesc"
        Me.cellVATDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVATDesc.Size = New System.Drawing.Size(35, 20)
        Me.cellVATDesc.StylePriority.UseBorders = False
        Me.cellVATDesc.StylePriority.UseFont = False
        Me.cellVATDesc.StylePriority.UseTextAlignment = False
        Me.cellVATDesc.Text = "VATDesc"
        Me.cellVATDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellVATAmt
        '
        Me.cellVATAmt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellVATAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellVATAmt.Location = New System.Drawing.Point(576, 0)
        Me.cellVATAmt.Name = "cellVATAmt"
        Me.cellVATAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVATAmt.Size = New System.Drawing.Size(63, 20)
        Me.cellVATAmt.StylePriority.UseBorders = False
        Me.cellVATAmt.StylePriority.UseFont = False
        Me.cellVATAmt.StylePriority.UseTextAlignment = False
        Me.cellVATAmt.Text = "cellVATAmt"
        Me.cellVATAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellProdDisc
        '
        Me.cellProdDisc.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellProdDisc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellProdDisc.Location = New System.Drawing.Point(639, 0)
        Me.cellProdDisc.Name = "cellProdDisc"
        Me.cellProdDisc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProdDisc.Size = New System.Drawing.Size(68, 20)
        Me.cellProdDisc.StylePriority.UseBorders = False
        Me.cellProdDisc.StylePriority.UseFont = False
        Me.cellProdDisc.StylePriority.UseTextAlignment = False
        Me.cellProdDisc.Text = "cellProdDisc"
        Me.cellProdDisc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellAmount.Location = New System.Drawing.Point(707, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(83, 20)
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseFont = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.Text = "Amount"
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.picRight, Me.picMiddle, Me.picLeft, Me.XrTable1})
        Me.ReportHeader.Height = 380
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(0, 40)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(250, 20)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Bribero Music House"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'picRight
        '
        Me.picRight.Location = New System.Drawing.Point(542, 0)
        Me.picRight.Name = "picRight"
        Me.picRight.Size = New System.Drawing.Size(250, 60)
        Me.picRight.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        '
        'picMiddle
        '
        Me.picMiddle.ImageUrl = "../images/Music Square Logo1.jpg"
        Me.picMiddle.Location = New System.Drawing.Point(283, 0)
        Me.picMiddle.Name = "picMiddle"
        Me.picMiddle.Size = New System.Drawing.Size(224, 60)
        Me.picMiddle.Sizing = DevExpress.XtraPrinting.ImageSizeMode.StretchImage
        '
        'picLeft
        '
        Me.picLeft.Location = New System.Drawing.Point(0, 0)
        Me.picLeft.Name = "picLeft"
        Me.picLeft.Size = New System.Drawing.Size(250, 40)
        Me.picLeft.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 60)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16, Me.XrTableRow1, Me.XrTableRow13})
        Me.XrTable1.Size = New System.Drawing.Size(790, 320)
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellTitle})
        Me.XrTableRow16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(790, 28)
        Me.XrTableRow16.StylePriority.UseBorders = False
        Me.XrTableRow16.StylePriority.UseFont = False
        Me.XrTableRow16.StylePriority.UseTextAlignment = False
        Me.XrTableRow16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTitle
        '
        Me.cellTitle.BorderColor = System.Drawing.Color.Black
        Me.cellTitle.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellTitle.Font = New System.Drawing.Font("Tahoma", 13.0!, System.Drawing.FontStyle.Bold)
        Me.cellTitle.Location = New System.Drawing.Point(0, 0)
        Me.cellTitle.Name = "cellTitle"
        Me.cellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTitle.Size = New System.Drawing.Size(790, 28)
        Me.cellTitle.StylePriority.UseBorderColor = False
        Me.cellTitle.StylePriority.UseBorders = False
        Me.cellTitle.StylePriority.UseFont = False
        Me.cellTitle.Text = "Tax Invoice"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellHeader})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(790, 139)
        '
        'CellHeader
        '
        Me.CellHeader.BorderColor = System.Drawing.Color.Black
        Me.CellHeader.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.CellHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblPANNo, Me.lblCSTNo, Me.XrTable7})
        Me.CellHeader.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellHeader.Location = New System.Drawing.Point(0, 0)
        Me.CellHeader.Multiline = True
        Me.CellHeader.Name = "CellHeader"
        Me.CellHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHeader.Size = New System.Drawing.Size(790, 139)
        Me.CellHeader.StylePriority.UseBorderColor = False
        Me.CellHeader.StylePriority.UseBorders = False
        Me.CellHeader.StylePriority.UseFont = False
        Me.CellHeader.StylePriority.UseTextAlignment = False
        Me.CellHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblPANNo
        '
        Me.lblPANNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPANNo.Location = New System.Drawing.Point(210, 118)
        Me.lblPANNo.Name = "lblPANNo"
        Me.lblPANNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPANNo.Size = New System.Drawing.Size(215, 18)
        Me.lblPANNo.StylePriority.UseBorders = False
        Me.lblPANNo.StylePriority.UsePadding = False
        Me.lblPANNo.StylePriority.UseTextAlignment = False
        Me.lblPANNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblCSTNo
        '
        Me.lblCSTNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCSTNo.Location = New System.Drawing.Point(0, 118)
        Me.lblCSTNo.Name = "lblCSTNo"
        Me.lblCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCSTNo.Size = New System.Drawing.Size(210, 18)
        Me.lblCSTNo.StylePriority.UseBorders = False
        Me.lblCSTNo.StylePriority.UseTextAlignment = False
        Me.lblCSTNo.Text = "lblCSTNo"
        Me.lblCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable7
        '
        Me.XrTable7.Location = New System.Drawing.Point(1, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow20, Me.XrTableRow21, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow34})
        Me.XrTable7.Size = New System.Drawing.Size(450, 118)
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreBrandName})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(450, 28)
        '
        'cellStoreBrandName
        '
        Me.cellStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreBrandName.Name = "cellStoreBrandName"
        Me.cellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreBrandName.Size = New System.Drawing.Size(450, 28)
        Me.cellStoreBrandName.StylePriority.UseBorders = False
        Me.cellStoreBrandName.StylePriority.UseFont = False
        Me.cellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.cellStoreBrandName.Text = "cellStoreBrandName"
        Me.cellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreAddress1})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(450, 18)
        '
        'cellStoreAddress1
        '
        Me.cellStoreAddress1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreAddress1.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreAddress1.Name = "cellStoreAddress1"
        Me.cellStoreAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreAddress1.Size = New System.Drawing.Size(450, 18)
        Me.cellStoreAddress1.StylePriority.UseBorders = False
        Me.cellStoreAddress1.StylePriority.UseTextAlignment = False
        Me.cellStoreAddress1.Text = "cellStoreAddress1"
        Me.cellStoreAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreAddress2})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(450, 18)
        '
        'cellStoreAddress2
        '
        Me.cellStoreAddress2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreAddress2.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreAddress2.Name = "cellStoreAddress2"
        Me.cellStoreAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreAddress2.Size = New System.Drawing.Size(450, 18)
        Me.cellStoreAddress2.StylePriority.UseBorders = False
        Me.cellStoreAddress2.StylePriority.UseTextAlignment = False
        Me.cellStoreAddress2.Text = "cellStoreAddress2"
        Me.cellStoreAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStorePhoneNo})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(450, 18)
        '
        'cellStorePhoneNo
        '
        Me.cellStorePhoneNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStorePhoneNo.Location = New System.Drawing.Point(0, 0)
        Me.cellStorePhoneNo.Name = "cellStorePhoneNo"
        Me.cellStorePhoneNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStorePhoneNo.Size = New System.Drawing.Size(450, 18)
        Me.cellStorePhoneNo.StylePriority.UseBorders = False
        Me.cellStorePhoneNo.StylePriority.UseTextAlignment = False
        Me.cellStorePhoneNo.Text = "cellStorePhoneNo"
        Me.cellStorePhoneNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreEMail})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(450, 18)
        '
        'cellStoreEMail
        '
        Me.cellStoreEMail.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreEMail.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreEMail.Name = "cellStoreEMail"
        Me.cellStoreEMail.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreEMail.Size = New System.Drawing.Size(450, 18)
        Me.cellStoreEMail.StylePriority.UseBorders = False
        Me.cellStoreEMail.StylePriority.UseTextAlignment = False
        Me.cellStoreEMail.Text = "cellStoreEMail"
        Me.cellStoreEMail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow34
        '
        Me.XrTableRow34.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCSTNo})
        Me.XrTableRow34.Name = "XrTableRow34"
        Me.XrTableRow34.Size = New System.Drawing.Size(450, 18)
        '
        'cellCSTNo
        '
        Me.cellCSTNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCSTNo.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTINNo})
        Me.cellCSTNo.Location = New System.Drawing.Point(0, 0)
        Me.cellCSTNo.Name = "cellCSTNo"
        Me.cellCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCSTNo.Size = New System.Drawing.Size(450, 18)
        Me.cellCSTNo.StylePriority.UseBorders = False
        Me.cellCSTNo.StylePriority.UseTextAlignment = False
        Me.cellCSTNo.Text = "cellCSTNo"
        Me.cellCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTINNo
        '
        Me.lblTINNo.Location = New System.Drawing.Point(0, 0)
        Me.lblTINNo.Name = "lblTINNo"
        Me.lblTINNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTINNo.Size = New System.Drawing.Size(210, 18)
        Me.lblTINNo.Text = "lblTINNo"
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(790, 153)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellRemarks, Me.XrTable6, Me.XrTable2})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(790, 153)
        Me.XrTableCell1.StylePriority.UseBorderColor = False
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "XrTableCell1"
        '
        'cellRemarks
        '
        Me.cellRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellRemarks.Location = New System.Drawing.Point(461, 67)
        Me.cellRemarks.Multiline = True
        Me.cellRemarks.Name = "cellRemarks"
        Me.cellRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRemarks.Size = New System.Drawing.Size(329, 85)
        Me.cellRemarks.StylePriority.UseFont = False
        '
        'XrTable6
        '
        Me.XrTable6.BorderColor = System.Drawing.Color.Black
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable6.Location = New System.Drawing.Point(461, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow31})
        Me.XrTable6.Size = New System.Drawing.Size(328, 67)
        Me.XrTable6.StylePriority.UseBorderColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblInvoiceNo, Me.cellInvoiceNo})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(328, 34)
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.Location = New System.Drawing.Point(0, 0)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceNo.Size = New System.Drawing.Size(159, 34)
        Me.lblInvoiceNo.StylePriority.UseBorders = False
        Me.lblInvoiceNo.StylePriority.UseFont = False
        Me.lblInvoiceNo.StylePriority.UsePadding = False
        Me.lblInvoiceNo.StylePriority.UseTextAlignment = False
        Me.lblInvoiceNo.Text = "Invoice No"
        Me.lblInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'cellInvoiceNo
        '
        Me.cellInvoiceNo.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellInvoiceNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceNo.Location = New System.Drawing.Point(159, 0)
        Me.cellInvoiceNo.Name = "cellInvoiceNo"
        Me.cellInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceNo.Size = New System.Drawing.Size(169, 34)
        Me.cellInvoiceNo.StylePriority.UseBorders = False
        Me.cellInvoiceNo.StylePriority.UseFont = False
        Me.cellInvoiceNo.StylePriority.UsePadding = False
        Me.cellInvoiceNo.StylePriority.UseTextAlignment = False
        Me.cellInvoiceNo.Text = "cellInvoiceNo"
        Me.cellInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblInvoiceDate, Me.cellInvoiceDate})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(328, 33)
        '
        'lblInvoiceDate
        '
        Me.lblInvoiceDate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.lblInvoiceDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblInvoiceDate.Location = New System.Drawing.Point(0, 0)
        Me.lblInvoiceDate.Name = "lblInvoiceDate"
        Me.lblInvoiceDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceDate.Size = New System.Drawing.Size(159, 33)
        Me.lblInvoiceDate.StylePriority.UseBorders = False
        Me.lblInvoiceDate.StylePriority.UseFont = False
        Me.lblInvoiceDate.StylePriority.UsePadding = False
        Me.lblInvoiceDate.Text = "Invoice Date"
        '
        'cellInvoiceDate
        '
        Me.cellInvoiceDate.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellInvoiceDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellInvoiceDate.Location = New System.Drawing.Point(159, 0)
        Me.cellInvoiceDate.Name = "cellInvoiceDate"
        Me.cellInvoiceDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceDate.Size = New System.Drawing.Size(169, 33)
        Me.cellInvoiceDate.StylePriority.UseBorders = False
        Me.cellInvoiceDate.StylePriority.UseFont = False
        Me.cellInvoiceDate.StylePriority.UsePadding = False
        Me.cellInvoiceDate.Text = "cellInvoiceDate"
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.Black
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow7, Me.XrTableRow19, Me.XrTableRow22, Me.XrTableRow32, Me.XrTableRow28, Me.XrTableRow29})
        Me.XrTable2.Size = New System.Drawing.Size(461, 154)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(461, 19)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(461, 19)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Buyer Address"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerName})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(461, 20)
        '
        'cellCustomerName
        '
        Me.cellCustomerName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustomerName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellCustomerName.Location = New System.Drawing.Point(0, 0)
        Me.cellCustomerName.Name = "cellCustomerName"
        Me.cellCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomerName.Size = New System.Drawing.Size(461, 20)
        Me.cellCustomerName.StylePriority.UseBorders = False
        Me.cellCustomerName.StylePriority.UseFont = False
        Me.cellCustomerName.StylePriority.UseTextAlignment = False
        Me.cellCustomerName.Text = "cellCustomerName"
        Me.cellCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustAddress1})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(461, 19)
        '
        'cellCustAddress1
        '
        Me.cellCustAddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustAddress1.Location = New System.Drawing.Point(0, 0)
        Me.cellCustAddress1.Name = "cellCustAddress1"
        Me.cellCustAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustAddress1.Size = New System.Drawing.Size(461, 19)
        Me.cellCustAddress1.StylePriority.UseBorders = False
        Me.cellCustAddress1.StylePriority.UseTextAlignment = False
        Me.cellCustAddress1.Text = "cellCustAddress1"
        Me.cellCustAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustAddress2})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(461, 19)
        '
        'cellCustAddress2
        '
        Me.cellCustAddress2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustAddress2.Location = New System.Drawing.Point(0, 0)
        Me.cellCustAddress2.Name = "cellCustAddress2"
        Me.cellCustAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustAddress2.Size = New System.Drawing.Size(461, 19)
        Me.cellCustAddress2.StylePriority.UseBorders = False
        Me.cellCustAddress2.StylePriority.UseTextAlignment = False
        Me.cellCustAddress2.Text = "cellCustAddress2"
        Me.cellCustAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustAddress3})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(461, 19)
        '
        'cellCustAddress3
        '
        Me.cellCustAddress3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustAddress3.Location = New System.Drawing.Point(0, 0)
        Me.cellCustAddress3.Name = "cellCustAddress3"
        Me.cellCustAddress3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustAddress3.Size = New System.Drawing.Size(461, 19)
        Me.cellCustAddress3.StylePriority.UseBorders = False
        Me.cellCustAddress3.StylePriority.UseTextAlignment = False
        Me.cellCustAddress3.Text = "cellCustAddress3"
        Me.cellCustAddress3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustCityPincode, Me.lblDLNo})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(461, 19)
        '
        'cellCustCityPincode
        '
        Me.cellCustCityPincode.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellCustCityPincode.Location = New System.Drawing.Point(0, 0)
        Me.cellCustCityPincode.Name = "cellCustCityPincode"
        Me.cellCustCityPincode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustCityPincode.Size = New System.Drawing.Size(210, 19)
        Me.cellCustCityPincode.StylePriority.UseBorders = False
        Me.cellCustCityPincode.StylePriority.UseTextAlignment = False
        Me.cellCustCityPincode.Text = "cellCustCityPincode"
        Me.cellCustCityPincode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDLNo
        '
        Me.lblDLNo.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.lblDLNo.Location = New System.Drawing.Point(210, 0)
        Me.lblDLNo.Multiline = True
        Me.lblDLNo.Name = "lblDLNo"
        Me.lblDLNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDLNo.Size = New System.Drawing.Size(251, 19)
        Me.lblDLNo.StylePriority.UseBorders = False
        Me.lblDLNo.Text = "lblDLNo"
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustPhone})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(461, 19)
        '
        'cellCustPhone
        '
        Me.cellCustPhone.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustPhone.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCustPhoneNo, Me.lblCustTINNo})
        Me.cellCustPhone.Location = New System.Drawing.Point(0, 0)
        Me.cellCustPhone.Name = "cellCustPhone"
        Me.cellCustPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustPhone.Size = New System.Drawing.Size(461, 19)
        Me.cellCustPhone.StylePriority.UseBorders = False
        Me.cellCustPhone.StylePriority.UseTextAlignment = False
        Me.cellCustPhone.Text = "Phone :"
        Me.cellCustPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustPhoneNo
        '
        Me.lblCustPhoneNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCustPhoneNo.Location = New System.Drawing.Point(0, 0)
        Me.lblCustPhoneNo.Name = "lblCustPhoneNo"
        Me.lblCustPhoneNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustPhoneNo.Size = New System.Drawing.Size(210, 18)
        Me.lblCustPhoneNo.StylePriority.UseBorders = False
        '
        'lblCustTINNo
        '
        Me.lblCustTINNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustTINNo.Location = New System.Drawing.Point(210, 0)
        Me.lblCustTINNo.Name = "lblCustTINNo"
        Me.lblCustTINNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustTINNo.Size = New System.Drawing.Size(250, 18)
        Me.lblCustTINNo.StylePriority.UseBorders = False
        Me.lblCustTINNo.StylePriority.UsePadding = False
        Me.lblCustTINNo.StylePriority.UseTextAlignment = False
        Me.lblCustTINNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustMobile})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(461, 20)
        '
        'cellCustMobile
        '
        Me.cellCustMobile.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellCustMobile.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCustMobileNo, Me.lblCustCSTNo})
        Me.cellCustMobile.Location = New System.Drawing.Point(0, 0)
        Me.cellCustMobile.Name = "cellCustMobile"
        Me.cellCustMobile.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustMobile.Size = New System.Drawing.Size(461, 20)
        Me.cellCustMobile.StylePriority.UseBorders = False
        Me.cellCustMobile.StylePriority.UseTextAlignment = False
        Me.cellCustMobile.Text = "Mobile :"
        Me.cellCustMobile.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCustMobileNo
        '
        Me.lblCustMobileNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCustMobileNo.Location = New System.Drawing.Point(0, 0)
        Me.lblCustMobileNo.Name = "lblCustMobileNo"
        Me.lblCustMobileNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustMobileNo.Size = New System.Drawing.Size(210, 18)
        Me.lblCustMobileNo.StylePriority.UseBorders = False
        '
        'lblCustCSTNo
        '
        Me.lblCustCSTNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCustCSTNo.Location = New System.Drawing.Point(210, 0)
        Me.lblCustCSTNo.Name = "lblCustCSTNo"
        Me.lblCustCSTNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustCSTNo.Size = New System.Drawing.Size(250, 18)
        Me.lblCustCSTNo.StylePriority.UseBorders = False
        Me.lblCustCSTNo.StylePriority.UsePadding = False
        Me.lblCustCSTNo.StylePriority.UseTextAlignment = False
        Me.lblCustCSTNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable3.Size = New System.Drawing.Size(790, 23)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell34, Me.XrTableCell3, Me.XrTableCell33, Me.XrTableCell28, Me.XrTableCell12, Me.XrTableCell4, Me.XrTableCell32})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(790, 23)
        Me.XrTableRow8.StylePriority.UseBorderColor = False
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(41, 23)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = "Sl.No"
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.Location = New System.Drawing.Point(41, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(200, 23)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Description"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Location = New System.Drawing.Point(241, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(171, 23)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Text = "Serial No"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Location = New System.Drawing.Point(412, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(49, 23)
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Qty"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Location = New System.Drawing.Point(461, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(79, 23)
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Rate"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Location = New System.Drawing.Point(540, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(98, 23)
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "VAT"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Location = New System.Drawing.Point(638, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(68, 23)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "Disc"
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.Location = New System.Drawing.Point(706, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(84, 23)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Amount"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRegdOffice, Me.lblJur, Me.lblDecl, Me.lblFooter2, Me.lblFooter1, Me.lblheadamt, Me.XrTable5})
        Me.ReportFooter.Height = 249
        Me.ReportFooter.Name = "ReportFooter"
        '
        'lblRegdOffice
        '
        Me.lblRegdOffice.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblRegdOffice.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegdOffice.Location = New System.Drawing.Point(0, 228)
        Me.lblRegdOffice.Multiline = True
        Me.lblRegdOffice.Name = "lblRegdOffice"
        Me.lblRegdOffice.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRegdOffice.Size = New System.Drawing.Size(790, 20)
        Me.lblRegdOffice.StylePriority.UseBorders = False
        Me.lblRegdOffice.StylePriority.UseFont = False
        Me.lblRegdOffice.StylePriority.UseTextAlignment = False
        Me.lblRegdOffice.Text = "lblRegdOffice"
        Me.lblRegdOffice.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblJur
        '
        Me.lblJur.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblJur.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJur.Location = New System.Drawing.Point(0, 211)
        Me.lblJur.Multiline = True
        Me.lblJur.Name = "lblJur"
        Me.lblJur.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblJur.Size = New System.Drawing.Size(790, 17)
        Me.lblJur.StylePriority.UseBorders = False
        Me.lblJur.StylePriority.UseFont = False
        Me.lblJur.StylePriority.UseTextAlignment = False
        Me.lblJur.Text = "lblJur"
        Me.lblJur.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'lblDecl
        '
        Me.lblDecl.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblDecl.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecl.Location = New System.Drawing.Point(0, 178)
        Me.lblDecl.Multiline = True
        Me.lblDecl.Name = "lblDecl"
        Me.lblDecl.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDecl.Size = New System.Drawing.Size(790, 33)
        Me.lblDecl.StylePriority.UseBorders = False
        Me.lblDecl.StylePriority.UseFont = False
        Me.lblDecl.Text = "lblDecl"
        '
        'lblFooter2
        '
        Me.lblFooter2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblFooter2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooter2.Location = New System.Drawing.Point(0, 160)
        Me.lblFooter2.Multiline = True
        Me.lblFooter2.Name = "lblFooter2"
        Me.lblFooter2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter2.Size = New System.Drawing.Size(790, 17)
        Me.lblFooter2.StylePriority.UseBorders = False
        Me.lblFooter2.StylePriority.UseFont = False
        Me.lblFooter2.Text = "lblFooter2"
        '
        'lblFooter1
        '
        Me.lblFooter1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblFooter1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooter1.Location = New System.Drawing.Point(0, 142)
        Me.lblFooter1.Multiline = True
        Me.lblFooter1.Name = "lblFooter1"
        Me.lblFooter1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFooter1.Size = New System.Drawing.Size(790, 17)
        Me.lblFooter1.StylePriority.UseBorders = False
        Me.lblFooter1.StylePriority.UseFont = False
        Me.lblFooter1.Text = "lblFooter1"
        '
        'lblheadamt
        '
        Me.lblheadamt.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.lblheadamt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblheadamt.Location = New System.Drawing.Point(0, 125)
        Me.lblheadamt.Name = "lblheadamt"
        Me.lblheadamt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblheadamt.Size = New System.Drawing.Size(790, 17)
        Me.lblheadamt.StylePriority.UseBorders = False
        Me.lblheadamt.StylePriority.UseFont = False
        Me.lblheadamt.StylePriority.UseTextAlignment = False
        Me.lblheadamt.Text = "Amount Chargeable (in words) : -"
        Me.lblheadamt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTable5
        '
        Me.XrTable5.BorderColor = System.Drawing.Color.Black
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.rowTotalSummary})
        Me.XrTable5.Size = New System.Drawing.Size(790, 125)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        '
        'rowTotalSummary
        '
        Me.rowTotalSummary.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        Me.rowTotalSummary.Name = "rowTotalSummary"
        Me.rowTotalSummary.Size = New System.Drawing.Size(790, 125)
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblTotal, Me.tblTaxBreakup})
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.XrTableCell13.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(790, 125)
        Me.XrTableCell13.StylePriority.UseBorderColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.StylePriority.UseTextAlignment = False
        Me.XrTableCell13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tblTotal
        '
        Me.tblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblTotal.Location = New System.Drawing.Point(463, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10, Me.rowVAT, Me.rowDiscount, Me.rowROD, Me.XrTableRow45})
        Me.tblTotal.Size = New System.Drawing.Size(330, 125)
        Me.tblTotal.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.cellTotAmount})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(330, 25)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(233, 25)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.Text = "Total Amount"
        '
        'cellTotAmount
        '
        Me.cellTotAmount.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTotAmount.Location = New System.Drawing.Point(233, 0)
        Me.cellTotAmount.Name = "cellTotAmount"
        Me.cellTotAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotAmount.Size = New System.Drawing.Size(97, 25)
        Me.cellTotAmount.StylePriority.UseBorders = False
        Me.cellTotAmount.StylePriority.UseFont = False
        Me.cellTotAmount.StylePriority.UseTextAlignment = False
        Me.cellTotAmount.Text = "cellTotAmt"
        Me.cellTotAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rowVAT
        '
        Me.rowVAT.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.cellTotVat})
        Me.rowVAT.Name = "rowVAT"
        Me.rowVAT.Size = New System.Drawing.Size(330, 25)
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(233, 25)
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.StylePriority.UseFont = False
        Me.XrTableCell11.Text = "VAT Output"
        '
        'cellTotVat
        '
        Me.cellTotVat.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotVat.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTotVat.Location = New System.Drawing.Point(233, 0)
        Me.cellTotVat.Name = "cellTotVat"
        Me.cellTotVat.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotVat.Size = New System.Drawing.Size(97, 25)
        Me.cellTotVat.StylePriority.UseBorders = False
        Me.cellTotVat.StylePriority.UseFont = False
        Me.cellTotVat.StylePriority.UseTextAlignment = False
        Me.cellTotVat.Text = "cellTotVat"
        Me.cellTotVat.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rowDiscount
        '
        Me.rowDiscount.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDiscPer, Me.cellDiscAmt})
        Me.rowDiscount.Name = "rowDiscount"
        Me.rowDiscount.Size = New System.Drawing.Size(330, 25)
        '
        'lblDiscPer
        '
        Me.lblDiscPer.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDiscPer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDiscPer.Location = New System.Drawing.Point(0, 0)
        Me.lblDiscPer.Name = "lblDiscPer"
        Me.lblDiscPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiscPer.Size = New System.Drawing.Size(233, 25)
        Me.lblDiscPer.StylePriority.UseBorders = False
        Me.lblDiscPer.StylePriority.UseFont = False
        '
        'cellDiscAmt
        '
        Me.cellDiscAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellDiscAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellDiscAmt.Location = New System.Drawing.Point(233, 0)
        Me.cellDiscAmt.Name = "cellDiscAmt"
        Me.cellDiscAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiscAmt.Size = New System.Drawing.Size(97, 25)
        Me.cellDiscAmt.StylePriority.UseBorders = False
        Me.cellDiscAmt.StylePriority.UseFont = False
        Me.cellDiscAmt.StylePriority.UseTextAlignment = False
        Me.cellDiscAmt.Text = "cellDiscAmt"
        Me.cellDiscAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rowROD
        '
        Me.rowROD.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDiscPer1, Me.cellROD})
        Me.rowROD.Name = "rowROD"
        Me.rowROD.Size = New System.Drawing.Size(330, 25)
        '
        'lblDiscPer1
        '
        Me.lblDiscPer1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblDiscPer1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDiscPer1.Location = New System.Drawing.Point(0, 0)
        Me.lblDiscPer1.Name = "lblDiscPer1"
        Me.lblDiscPer1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiscPer1.Size = New System.Drawing.Size(233, 25)
        Me.lblDiscPer1.StylePriority.UseBorders = False
        Me.lblDiscPer1.StylePriority.UseFont = False
        Me.lblDiscPer1.Text = "R. Off"
        '
        'cellROD
        '
        Me.cellROD.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellROD.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellROD.Location = New System.Drawing.Point(233, 0)
        Me.cellROD.Name = "cellROD"
        Me.cellROD.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellROD.Size = New System.Drawing.Size(97, 25)
        Me.cellROD.StylePriority.UseBorders = False
        Me.cellROD.StylePriority.UseFont = False
        Me.cellROD.StylePriority.UseTextAlignment = False
        Me.cellROD.Text = "cellROD"
        Me.cellROD.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow45
        '
        Me.XrTableRow45.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.cellNetAmt})
        Me.XrTableRow45.Name = "XrTableRow45"
        Me.XrTableRow45.Size = New System.Drawing.Size(330, 25)
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell39.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell39.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(233, 25)
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseFont = False
        Me.XrTableCell39.Text = "Net Amount              "
        '
        'cellNetAmt
        '
        Me.cellNetAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellNetAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellNetAmt.Location = New System.Drawing.Point(233, 0)
        Me.cellNetAmt.Name = "cellNetAmt"
        Me.cellNetAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellNetAmt.Size = New System.Drawing.Size(97, 25)
        Me.cellNetAmt.StylePriority.UseBorders = False
        Me.cellNetAmt.StylePriority.UseFont = False
        Me.cellNetAmt.StylePriority.UseTextAlignment = False
        Me.cellNetAmt.Text = "cellNetAmt"
        Me.cellNetAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'tblTaxBreakup
        '
        Me.tblTaxBreakup.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.tblTaxBreakup.Location = New System.Drawing.Point(0, 0)
        Me.tblTaxBreakup.Name = "tblTaxBreakup"
        Me.tblTaxBreakup.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow49, Me.XrTableRow50, Me.XrTableRow51, Me.XrTableRow52, Me.rowTaxBreakup4})
        Me.tblTaxBreakup.Size = New System.Drawing.Size(461, 125)
        Me.tblTaxBreakup.StylePriority.UseBorders = False
        '
        'XrTableRow49
        '
        Me.XrTableRow49.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.cellGrossDesc, Me.XrTableCell7, Me.XrTableCell16, Me.cellTaxDesc})
        Me.XrTableRow49.Name = "XrTableRow49"
        Me.XrTableRow49.Size = New System.Drawing.Size(461, 25)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(100, 25)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Desc"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGrossDesc
        '
        Me.cellGrossDesc.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellGrossDesc.Location = New System.Drawing.Point(100, 0)
        Me.cellGrossDesc.Name = "cellGrossDesc"
        Me.cellGrossDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossDesc.Size = New System.Drawing.Size(100, 25)
        Me.cellGrossDesc.StylePriority.UseBorders = False
        Me.cellGrossDesc.StylePriority.UseFont = False
        Me.cellGrossDesc.StylePriority.UseTextAlignment = False
        Me.cellGrossDesc.Text = "Gross"
        Me.cellGrossDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell7.Location = New System.Drawing.Point(200, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(80, 25)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseFont = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "VAT"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell16.Location = New System.Drawing.Point(280, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(80, 25)
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "CESS"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTaxDesc
        '
        Me.cellTaxDesc.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTaxDesc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTaxDesc.Location = New System.Drawing.Point(360, 0)
        Me.cellTaxDesc.Name = "cellTaxDesc"
        Me.cellTaxDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxDesc.Size = New System.Drawing.Size(101, 25)
        Me.cellTaxDesc.StylePriority.UseBorders = False
        Me.cellTaxDesc.StylePriority.UseFont = False
        Me.cellTaxDesc.StylePriority.UseTextAlignment = False
        Me.cellTaxDesc.Text = "Tax Amt"
        Me.cellTaxDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow50
        '
        Me.XrTableRow50.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellVatDesc1, Me.cellGrossAmt1, Me.cellVatAmount1, Me.cellCessAmt1, Me.cellVatAmt1})
        Me.XrTableRow50.Name = "XrTableRow50"
        Me.XrTableRow50.Size = New System.Drawing.Size(461, 25)
        '
        'cellVatDesc1
        '
        Me.cellVatDesc1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatDesc1.Location = New System.Drawing.Point(0, 0)
        Me.cellVatDesc1.Name = "cellVatDesc1"
        Me.cellVatDesc1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatDesc1.Size = New System.Drawing.Size(100, 25)
        Me.cellVatDesc1.StylePriority.UseBorders = False
        '
        'cellGrossAmt1
        '
        Me.cellGrossAmt1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossAmt1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellGrossAmt1.Location = New System.Drawing.Point(100, 0)
        Me.cellGrossAmt1.Name = "cellGrossAmt1"
        Me.cellGrossAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmt1.Size = New System.Drawing.Size(100, 25)
        Me.cellGrossAmt1.StylePriority.UseBorders = False
        Me.cellGrossAmt1.StylePriority.UseFont = False
        Me.cellGrossAmt1.StylePriority.UseTextAlignment = False
        Me.cellGrossAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmount1
        '
        Me.cellVatAmount1.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellVatAmount1.Location = New System.Drawing.Point(200, 0)
        Me.cellVatAmount1.Name = "cellVatAmount1"
        Me.cellVatAmount1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmount1.Size = New System.Drawing.Size(80, 25)
        Me.cellVatAmount1.StylePriority.UseBorders = False
        Me.cellVatAmount1.StylePriority.UseTextAlignment = False
        Me.cellVatAmount1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCessAmt1
        '
        Me.cellCessAmt1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCessAmt1.Location = New System.Drawing.Point(280, 0)
        Me.cellCessAmt1.Name = "cellCessAmt1"
        Me.cellCessAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCessAmt1.Size = New System.Drawing.Size(80, 25)
        Me.cellCessAmt1.StylePriority.UseBorders = False
        Me.cellCessAmt1.StylePriority.UseTextAlignment = False
        Me.cellCessAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmt1
        '
        Me.cellVatAmt1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatAmt1.Location = New System.Drawing.Point(360, 0)
        Me.cellVatAmt1.Name = "cellVatAmt1"
        Me.cellVatAmt1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmt1.Size = New System.Drawing.Size(101, 25)
        Me.cellVatAmt1.StylePriority.UseBorders = False
        Me.cellVatAmt1.StylePriority.UseTextAlignment = False
        Me.cellVatAmt1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow51
        '
        Me.XrTableRow51.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellVatDesc2, Me.cellGrossAmt2, Me.cellVatAmount2, Me.cellCessAmt2, Me.cellVatAmt2})
        Me.XrTableRow51.Name = "XrTableRow51"
        Me.XrTableRow51.Size = New System.Drawing.Size(461, 25)
        '
        'cellVatDesc2
        '
        Me.cellVatDesc2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatDesc2.Location = New System.Drawing.Point(0, 0)
        Me.cellVatDesc2.Name = "cellVatDesc2"
        Me.cellVatDesc2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatDesc2.Size = New System.Drawing.Size(100, 25)
        Me.cellVatDesc2.StylePriority.UseBorders = False
        '
        'cellGrossAmt2
        '
        Me.cellGrossAmt2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossAmt2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellGrossAmt2.Location = New System.Drawing.Point(100, 0)
        Me.cellGrossAmt2.Name = "cellGrossAmt2"
        Me.cellGrossAmt2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmt2.Size = New System.Drawing.Size(100, 25)
        Me.cellGrossAmt2.StylePriority.UseBorders = False
        Me.cellGrossAmt2.StylePriority.UseFont = False
        Me.cellGrossAmt2.StylePriority.UseTextAlignment = False
        Me.cellGrossAmt2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmount2
        '
        Me.cellVatAmount2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellVatAmount2.Location = New System.Drawing.Point(200, 0)
        Me.cellVatAmount2.Name = "cellVatAmount2"
        Me.cellVatAmount2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmount2.Size = New System.Drawing.Size(80, 25)
        Me.cellVatAmount2.StylePriority.UseBorders = False
        Me.cellVatAmount2.StylePriority.UseTextAlignment = False
        Me.cellVatAmount2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCessAmt2
        '
        Me.cellCessAmt2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCessAmt2.Location = New System.Drawing.Point(280, 0)
        Me.cellCessAmt2.Name = "cellCessAmt2"
        Me.cellCessAmt2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCessAmt2.Size = New System.Drawing.Size(80, 25)
        Me.cellCessAmt2.StylePriority.UseBorders = False
        Me.cellCessAmt2.StylePriority.UseTextAlignment = False
        Me.cellCessAmt2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmt2
        '
        Me.cellVatAmt2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatAmt2.Location = New System.Drawing.Point(360, 0)
        Me.cellVatAmt2.Name = "cellVatAmt2"
        Me.cellVatAmt2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmt2.Size = New System.Drawing.Size(101, 25)
        Me.cellVatAmt2.StylePriority.UseBorders = False
        Me.cellVatAmt2.StylePriority.UseTextAlignment = False
        Me.cellVatAmt2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow52
        '
        Me.XrTableRow52.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellVatDesc3, Me.cellGrossAmt3, Me.cellVatAmount3, Me.cellCessAmt3, Me.cellVatAmt3})
        Me.XrTableRow52.Name = "XrTableRow52"
        Me.XrTableRow52.Size = New System.Drawing.Size(461, 25)
        '
        'cellVatDesc3
        '
        Me.cellVatDesc3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatDesc3.Location = New System.Drawing.Point(0, 0)
        Me.cellVatDesc3.Name = "cellVatDesc3"
        Me.cellVatDesc3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatDesc3.Size = New System.Drawing.Size(100, 25)
        Me.cellVatDesc3.StylePriority.UseBorders = False
        '
        'cellGrossAmt3
        '
        Me.cellGrossAmt3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossAmt3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellGrossAmt3.Location = New System.Drawing.Point(100, 0)
        Me.cellGrossAmt3.Name = "cellGrossAmt3"
        Me.cellGrossAmt3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmt3.Size = New System.Drawing.Size(100, 25)
        Me.cellGrossAmt3.StylePriority.UseBorders = False
        Me.cellGrossAmt3.StylePriority.UseFont = False
        Me.cellGrossAmt3.StylePriority.UseTextAlignment = False
        Me.cellGrossAmt3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmount3
        '
        Me.cellVatAmount3.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellVatAmount3.Location = New System.Drawing.Point(200, 0)
        Me.cellVatAmount3.Name = "cellVatAmount3"
        Me.cellVatAmount3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmount3.Size = New System.Drawing.Size(80, 25)
        Me.cellVatAmount3.StylePriority.UseBorders = False
        Me.cellVatAmount3.StylePriority.UseTextAlignment = False
        Me.cellVatAmount3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCessAmt3
        '
        Me.cellCessAmt3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCessAmt3.Location = New System.Drawing.Point(280, 0)
        Me.cellCessAmt3.Name = "cellCessAmt3"
        Me.cellCessAmt3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCessAmt3.Size = New System.Drawing.Size(80, 25)
        Me.cellCessAmt3.StylePriority.UseBorders = False
        Me.cellCessAmt3.StylePriority.UseTextAlignment = False
        Me.cellCessAmt3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmt3
        '
        Me.cellVatAmt3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatAmt3.Location = New System.Drawing.Point(360, 0)
        Me.cellVatAmt3.Name = "cellVatAmt3"
        Me.cellVatAmt3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmt3.Size = New System.Drawing.Size(101, 25)
        Me.cellVatAmt3.StylePriority.UseBorders = False
        Me.cellVatAmt3.StylePriority.UseTextAlignment = False
        Me.cellVatAmt3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'rowTaxBreakup4
        '
        Me.rowTaxBreakup4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellVatDesc4, Me.cellGrossAmt4, Me.cellVatAmount4, Me.cellCessAmt4, Me.cellVatAmt4})
        Me.rowTaxBreakup4.Name = "rowTaxBreakup4"
        Me.rowTaxBreakup4.Size = New System.Drawing.Size(461, 25)
        '
        'cellVatDesc4
        '
        Me.cellVatDesc4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatDesc4.Location = New System.Drawing.Point(0, 0)
        Me.cellVatDesc4.Name = "cellVatDesc4"
        Me.cellVatDesc4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatDesc4.Size = New System.Drawing.Size(100, 25)
        Me.cellVatDesc4.StylePriority.UseBorders = False
        '
        'cellGrossAmt4
        '
        Me.cellGrossAmt4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellGrossAmt4.Location = New System.Drawing.Point(100, 0)
        Me.cellGrossAmt4.Name = "cellGrossAmt4"
        Me.cellGrossAmt4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrossAmt4.Size = New System.Drawing.Size(100, 25)
        Me.cellGrossAmt4.StylePriority.UseBorders = False
        Me.cellGrossAmt4.StylePriority.UseTextAlignment = False
        Me.cellGrossAmt4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmount4
        '
        Me.cellVatAmount4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellVatAmount4.Location = New System.Drawing.Point(200, 0)
        Me.cellVatAmount4.Name = "cellVatAmount4"
        Me.cellVatAmount4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmount4.Size = New System.Drawing.Size(80, 25)
        Me.cellVatAmount4.StylePriority.UseBorders = False
        Me.cellVatAmount4.StylePriority.UseTextAlignment = False
        Me.cellVatAmount4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCessAmt4
        '
        Me.cellCessAmt4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellCessAmt4.Location = New System.Drawing.Point(280, 0)
        Me.cellCessAmt4.Name = "cellCessAmt4"
        Me.cellCessAmt4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCessAmt4.Size = New System.Drawing.Size(80, 25)
        Me.cellCessAmt4.StylePriority.UseBorders = False
        Me.cellCessAmt4.StylePriority.UseTextAlignment = False
        Me.cellCessAmt4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellVatAmt4
        '
        Me.cellVatAmt4.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVatAmt4.Location = New System.Drawing.Point(360, 0)
        Me.cellVatAmt4.Name = "cellVatAmt4"
        Me.cellVatAmt4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVatAmt4.Size = New System.Drawing.Size(101, 25)
        Me.cellVatAmt4.StylePriority.UseBorders = False
        Me.cellVatAmt4.StylePriority.UseTextAlignment = False
        Me.cellVatAmt4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrControlStyle1
        '
        Me.XrControlStyle1.Name = "XrControlStyle1"
        '
        'Bands
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 4, 30, 20)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.XrControlStyle1})
        Me.Version = "8.2"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTaxBreakup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
