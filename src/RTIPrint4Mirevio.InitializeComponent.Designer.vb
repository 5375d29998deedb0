Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Partial Public Class RTIPrint4Mirevio
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RTIPrint4Mirevio))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSlNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellChaptorNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellStyle = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAttr1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAttr2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAttr3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAttr4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAttr5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAttr6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQuantity = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblInvoiceNo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell41 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAddress2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPictureBox2 = New DevExpress.XtraReports.UI.XRPictureBox
        Me.storebrandname = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable11 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow28 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTIPrint6 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellTIPrint5 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellTIPrint4 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellTIPrint3 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellTIPrint2 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellTIPrint1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable12 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow29 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell48 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblCurrentCustDetails1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellBillType = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellInvoiceCaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellInvoiceNumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell38 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellInvoiceDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell36 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTransport = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellLRNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDestination = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDoc = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellBankPlace = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow30 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell49 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAgent = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblCustomerAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.tblMRPMain = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell26 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable10 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow32 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellMRPVal = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellAccessableValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.tblMRPValue = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMRPValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblDiscountAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDiscountAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow24 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell39 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellSubTotal1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow25 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblEDutyPer = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellEDutyAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow31 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellSubTotal2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow23 = New DevExpress.XtraReports.UI.XRTableRow
        Me.lblTNCSTAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTNCSTAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellSubTotal3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow26 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell45 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellRoundOff = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable9 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow27 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell40 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblAmtInWords = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell42 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrAdditionalInfo = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell31 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblMRPMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblMRPValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.XrTable5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable5.Size = New System.Drawing.Size(716, 18)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSlNo, Me.CellChaptorNo, Me.cellProductName, Me.cellStyle, Me.cellAttr1, Me.cellAttr2, Me.cellAttr3, Me.cellAttr4, Me.cellAttr5, Me.cellAttr6, Me.cellQuantity, Me.cellAmount})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(716, 18)
        '
        'cellSlNo
        '
        Me.cellSlNo.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellSlNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSlNo.Name = "cellSlNo"
        Me.cellSlNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSlNo.Size = New System.Drawing.Size(38, 18)
        Me.cellSlNo.StylePriority.UseBorders = False
        '
        'CellChaptorNo
        '
        Me.CellChaptorNo.Location = New System.Drawing.Point(38, 0)
        Me.CellChaptorNo.Name = "CellChaptorNo"
        Me.CellChaptorNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellChaptorNo.Size = New System.Drawing.Size(68, 18)
        '
        'cellProductName
        '
        Me.cellProductName.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellProductName.Location = New System.Drawing.Point(106, 0)
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(71, 18)
        Me.cellProductName.StylePriority.UseBorders = False
        '
        'cellStyle
        '
        Me.cellStyle.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellStyle.Location = New System.Drawing.Point(177, 0)
        Me.cellStyle.Name = "cellStyle"
        Me.cellStyle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStyle.Size = New System.Drawing.Size(34, 18)
        Me.cellStyle.StylePriority.UseBorders = False
        '
        'cellAttr1
        '
        Me.cellAttr1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAttr1.Location = New System.Drawing.Point(211, 0)
        Me.cellAttr1.Name = "cellAttr1"
        Me.cellAttr1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAttr1.Size = New System.Drawing.Size(63, 18)
        Me.cellAttr1.StylePriority.UseBorders = False
        Me.cellAttr1.StylePriority.UseTextAlignment = False
        Me.cellAttr1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAttr2
        '
        Me.cellAttr2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAttr2.Location = New System.Drawing.Point(274, 0)
        Me.cellAttr2.Name = "cellAttr2"
        Me.cellAttr2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAttr2.Size = New System.Drawing.Size(65, 18)
        Me.cellAttr2.StylePriority.UseBorders = False
        Me.cellAttr2.StylePriority.UseTextAlignment = False
        Me.cellAttr2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAttr3
        '
        Me.cellAttr3.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAttr3.Location = New System.Drawing.Point(339, 0)
        Me.cellAttr3.Name = "cellAttr3"
        Me.cellAttr3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAttr3.Size = New System.Drawing.Size(57, 18)
        Me.cellAttr3.StylePriority.UseBorders = False
        Me.cellAttr3.StylePriority.UseTextAlignment = False
        Me.cellAttr3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAttr4
        '
        Me.cellAttr4.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAttr4.Location = New System.Drawing.Point(396, 0)
        Me.cellAttr4.Name = "cellAttr4"
        Me.cellAttr4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAttr4.Size = New System.Drawing.Size(57, 18)
        Me.cellAttr4.StylePriority.UseBorders = False
        Me.cellAttr4.StylePriority.UseTextAlignment = False
        Me.cellAttr4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAttr5
        '
        Me.cellAttr5.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAttr5.Location = New System.Drawing.Point(453, 0)
        Me.cellAttr5.Name = "cellAttr5"
        Me.cellAttr5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAttr5.Size = New System.Drawing.Size(57, 18)
        Me.cellAttr5.StylePriority.UseBorders = False
        Me.cellAttr5.StylePriority.UseTextAlignment = False
        Me.cellAttr5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAttr6
        '
        Me.cellAttr6.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAttr6.Location = New System.Drawing.Point(510, 0)
        Me.cellAttr6.Name = "cellAttr6"
        Me.cellAttr6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAttr6.Size = New System.Drawing.Size(57, 18)
        Me.cellAttr6.StylePriority.UseBorders = False
        Me.cellAttr6.StylePriority.UseTextAlignment = False
        Me.cellAttr6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellQuantity
        '
        Me.cellQuantity.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQuantity.Location = New System.Drawing.Point(567, 0)
        Me.cellQuantity.Name = "cellQuantity"
        Me.cellQuantity.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQuantity.Size = New System.Drawing.Size(59, 18)
        Me.cellQuantity.StylePriority.UseBorders = False
        Me.cellQuantity.StylePriority.UseTextAlignment = False
        Me.cellQuantity.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmount.Location = New System.Drawing.Point(626, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(90, 18)
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable1, Me.XrTable4, Me.XrTable2})
        Me.PageHeader.Height = 70
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(716, 20)
        Me.XrTable3.StylePriority.UseBorderColor = False
        Me.XrTable3.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(716, 20)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3, Me.XrLabel2, Me.XrLabel4, Me.lblInvoiceNo})
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(716, 20)
        Me.XrTableCell7.Text = "XrTableCell7"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(176, 0)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(160, 20)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(175, 20)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "No.of. Bales:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(338, 0)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(172, 20)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "Bale Nos:"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.Location = New System.Drawing.Point(510, 0)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblInvoiceNo.Size = New System.Drawing.Size(204, 20)
        Me.lblInvoiceNo.StylePriority.UseBorders = False
        Me.lblInvoiceNo.StylePriority.UseFont = False
        Me.lblInvoiceNo.StylePriority.UseTextAlignment = False
        Me.lblInvoiceNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable1.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(567, 20)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(149, 50)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(149, 50)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Multiline = True
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(59, 50)
        Me.XrTableCell1.Text = "TOTAL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PCS"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Location = New System.Drawing.Point(59, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(90, 50)
        Me.XrTableCell2.Text = "AMOUNT"
        '
        'XrTable4
        '
        Me.XrTable4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(210, 20)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5})
        Me.XrTable4.Size = New System.Drawing.Size(357, 50)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell17})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(357, 26)
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(64, 26)
        Me.XrTableCell8.Text = "39/28"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(64, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(65, 26)
        Me.XrTableCell9.Text = "40/30"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(129, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(57, 26)
        Me.XrTableCell10.Text = "42/32"
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(186, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(57, 26)
        Me.XrTableCell13.Text = "44/34"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(243, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(57, 26)
        Me.XrTableCell15.Text = "46/36"
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(300, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(57, 26)
        Me.XrTableCell17.Text = "38"
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell14, Me.XrTableCell16, Me.XrTableCell18})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(357, 24)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(64, 24)
        Me.XrTableCell3.Text = "75/S/105"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(64, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(65, 24)
        Me.XrTableCell11.Text = "80/M/110"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(129, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(57, 24)
        Me.XrTableCell12.Text = "85/L"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(186, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(57, 24)
        Me.XrTableCell14.Text = "90/XL"
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(243, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(57, 24)
        Me.XrTableCell16.Text = "95/XXL"
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Location = New System.Drawing.Point(300, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(57, 24)
        Me.XrTableCell18.Text = "100"
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.Location = New System.Drawing.Point(0, 20)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(210, 50)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell41, Me.XrTableCell5, Me.XrTableCell6})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(210, 50)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(38, 50)
        Me.XrTableCell4.Text = "S.No."
        '
        'XrTableCell41
        '
        Me.XrTableCell41.Location = New System.Drawing.Point(38, 0)
        Me.XrTableCell41.Name = "XrTableCell41"
        Me.XrTableCell41.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell41.Size = New System.Drawing.Size(68, 50)
        Me.XrTableCell41.Text = "Tariff Item"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(106, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(71, 50)
        Me.XrTableCell5.Text = "Description of Goods"
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell6.Location = New System.Drawing.Point(177, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(33, 50)
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = "Style"
        '
        'CellAddress2
        '
        Me.CellAddress2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellAddress2.Location = New System.Drawing.Point(151, 22)
        Me.CellAddress2.Name = "CellAddress2"
        Me.CellAddress2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAddress2.Size = New System.Drawing.Size(346, 16)
        Me.CellAddress2.StylePriority.UseBorders = False
        Me.CellAddress2.StylePriority.UseTextAlignment = False
        Me.CellAddress2.Text = "(A Division of Mirevio Industries Limited)"
        Me.CellAddress2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPictureBox2
        '
        Me.XrPictureBox2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrPictureBox2.Image = CType(resources.GetObject("XrPictureBox2.Image"), System.Drawing.Image)
        Me.XrPictureBox2.Location = New System.Drawing.Point(2, 1)
        Me.XrPictureBox2.Name = "XrPictureBox2"
        Me.XrPictureBox2.Size = New System.Drawing.Size(148, 145)
        Me.XrPictureBox2.Sizing = DevExpress.XtraPrinting.ImageSizeMode.ZoomImage
        Me.XrPictureBox2.StylePriority.UseBorders = False
        '
        'storebrandname
        '
        Me.storebrandname.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.storebrandname.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.storebrandname.Location = New System.Drawing.Point(152, 2)
        Me.storebrandname.Name = "storebrandname"
        Me.storebrandname.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.storebrandname.Size = New System.Drawing.Size(346, 20)
        Me.storebrandname.StylePriority.UseBorders = False
        Me.storebrandname.StylePriority.UseFont = False
        Me.storebrandname.StylePriority.UseTextAlignment = False
        Me.storebrandname.Text = "storebrandname"
        Me.storebrandname.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'ReportHeader
        '
        Me.ReportHeader.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable11, Me.XrTable12, Me.XrTable7, Me.XrTable8})
        Me.ReportHeader.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReportHeader.Height = 371
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorderColor = False
        Me.ReportHeader.StylePriority.UseFont = False
        '
        'XrTable11
        '
        Me.XrTable11.Location = New System.Drawing.Point(0, 276)
        Me.XrTable11.Name = "XrTable11"
        Me.XrTable11.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow28})
        Me.XrTable11.Size = New System.Drawing.Size(716, 95)
        '
        'XrTableRow28
        '
        Me.XrTableRow28.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22})
        Me.XrTableRow28.Name = "XrTableRow28"
        Me.XrTableRow28.Size = New System.Drawing.Size(716, 95)
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellTIPrint6, Me.CellTIPrint5, Me.CellTIPrint4, Me.CellTIPrint3, Me.CellTIPrint2, Me.CellTIPrint1})
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(716, 95)
        Me.XrTableCell22.Text = "XrTableCell23"
        '
        'CellTIPrint6
        '
        Me.CellTIPrint6.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.CellTIPrint6.CanGrow = False
        Me.CellTIPrint6.Location = New System.Drawing.Point(510, 25)
        Me.CellTIPrint6.Multiline = True
        Me.CellTIPrint6.Name = "CellTIPrint6"
        Me.CellTIPrint6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTIPrint6.Size = New System.Drawing.Size(203, 70)
        Me.CellTIPrint6.StylePriority.UseBorders = False
        '
        'CellTIPrint5
        '
        Me.CellTIPrint5.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTIPrint5.CanGrow = False
        Me.CellTIPrint5.Location = New System.Drawing.Point(338, 25)
        Me.CellTIPrint5.Multiline = True
        Me.CellTIPrint5.Name = "CellTIPrint5"
        Me.CellTIPrint5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTIPrint5.Size = New System.Drawing.Size(172, 70)
        Me.CellTIPrint5.StylePriority.UseBorders = False
        '
        'CellTIPrint4
        '
        Me.CellTIPrint4.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTIPrint4.CanGrow = False
        Me.CellTIPrint4.Location = New System.Drawing.Point(177, 25)
        Me.CellTIPrint4.Multiline = True
        Me.CellTIPrint4.Name = "CellTIPrint4"
        Me.CellTIPrint4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTIPrint4.Size = New System.Drawing.Size(161, 70)
        Me.CellTIPrint4.StylePriority.UseBorders = False
        '
        'CellTIPrint3
        '
        Me.CellTIPrint3.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTIPrint3.CanGrow = False
        Me.CellTIPrint3.Location = New System.Drawing.Point(0, 25)
        Me.CellTIPrint3.Multiline = True
        Me.CellTIPrint3.Name = "CellTIPrint3"
        Me.CellTIPrint3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTIPrint3.Size = New System.Drawing.Size(177, 70)
        Me.CellTIPrint3.StylePriority.UseBorders = False
        '
        'CellTIPrint2
        '
        Me.CellTIPrint2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.CellTIPrint2.CanGrow = False
        Me.CellTIPrint2.Location = New System.Drawing.Point(368, 0)
        Me.CellTIPrint2.Multiline = True
        Me.CellTIPrint2.Name = "CellTIPrint2"
        Me.CellTIPrint2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTIPrint2.Size = New System.Drawing.Size(347, 25)
        Me.CellTIPrint2.StylePriority.UseBorders = False
        Me.CellTIPrint2.StylePriority.UseTextAlignment = False
        Me.CellTIPrint2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellTIPrint1
        '
        Me.CellTIPrint1.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTIPrint1.CanGrow = False
        Me.CellTIPrint1.Location = New System.Drawing.Point(0, 0)
        Me.CellTIPrint1.Multiline = True
        Me.CellTIPrint1.Name = "CellTIPrint1"
        Me.CellTIPrint1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTIPrint1.Size = New System.Drawing.Size(368, 25)
        Me.CellTIPrint1.StylePriority.UseBorders = False
        Me.CellTIPrint1.StylePriority.UseTextAlignment = False
        Me.CellTIPrint1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable12
        '
        Me.XrTable12.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable12.Location = New System.Drawing.Point(0, 0)
        Me.XrTable12.Name = "XrTable12"
        Me.XrTable12.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow29})
        Me.XrTable12.Size = New System.Drawing.Size(508, 147)
        Me.XrTable12.StylePriority.UseBorders = False
        '
        'XrTableRow29
        '
        Me.XrTableRow29.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell48})
        Me.XrTableRow29.Name = "XrTableRow29"
        Me.XrTableRow29.Size = New System.Drawing.Size(508, 147)
        '
        'XrTableCell48
        '
        Me.XrTableCell48.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblCurrentCustDetails1, Me.CellAddress2, Me.storebrandname, Me.XrPictureBox2})
        Me.XrTableCell48.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell48.Name = "XrTableCell48"
        Me.XrTableCell48.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell48.Size = New System.Drawing.Size(508, 147)
        Me.XrTableCell48.Text = "XrTableCell48"
        '
        'lblCurrentCustDetails1
        '
        Me.lblCurrentCustDetails1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblCurrentCustDetails1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCurrentCustDetails1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentCustDetails1.Location = New System.Drawing.Point(154, 38)
        Me.lblCurrentCustDetails1.Multiline = True
        Me.lblCurrentCustDetails1.Name = "lblCurrentCustDetails1"
        Me.lblCurrentCustDetails1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCurrentCustDetails1.Size = New System.Drawing.Size(342, 107)
        Me.lblCurrentCustDetails1.StylePriority.UseBorderColor = False
        Me.lblCurrentCustDetails1.StylePriority.UseBorders = False
        Me.lblCurrentCustDetails1.StylePriority.UseFont = False
        Me.lblCurrentCustDetails1.StylePriority.UseTextAlignment = False
        Me.lblCurrentCustDetails1.Text = "Ph.no : 01234-567890,567891 Fax : 567892" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Email : office@garments.example"
        Me.lblCurrentCustDetails1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTable7.Location = New System.Drawing.Point(508, 0)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow8, Me.XrTableRow17, Me.XrTableRow16, Me.XrTableRow15, Me.XrTableRow14, Me.XrTableRow13, Me.XrTableRow12, Me.XrTableRow11, Me.XrTableRow30})
        Me.XrTable7.Size = New System.Drawing.Size(208, 276)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellBillType})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(208, 37)
        '
        'CellBillType
        '
        Me.CellBillType.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellBillType.CanGrow = False
        Me.CellBillType.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellBillType.Location = New System.Drawing.Point(0, 0)
        Me.CellBillType.Name = "CellBillType"
        Me.CellBillType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBillType.Size = New System.Drawing.Size(208, 37)
        Me.CellBillType.StylePriority.UseBorders = False
        Me.CellBillType.StylePriority.UseFont = False
        Me.CellBillType.StylePriority.UseTextAlignment = False
        Me.CellBillType.Text = "EXTRA COPY"
        Me.CellBillType.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellInvoiceCaption})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(208, 38)
        '
        'cellInvoiceCaption
        '
        Me.cellInvoiceCaption.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.cellInvoiceCaption.CanGrow = False
        Me.cellInvoiceCaption.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvoiceCaption.Location = New System.Drawing.Point(0, 0)
        Me.cellInvoiceCaption.Name = "cellInvoiceCaption"
        Me.cellInvoiceCaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceCaption.Size = New System.Drawing.Size(208, 38)
        Me.cellInvoiceCaption.StylePriority.UseBorders = False
        Me.cellInvoiceCaption.StylePriority.UseFont = False
        Me.cellInvoiceCaption.StylePriority.UseTextAlignment = False
        Me.cellInvoiceCaption.Text = "Inter Division Transaction"
        Me.cellInvoiceCaption.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.CellInvoiceNumber})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Invoice No"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellInvoiceNumber
        '
        Me.CellInvoiceNumber.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellInvoiceNumber.Font = New System.Drawing.Font("Tahoma", 9.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellInvoiceNumber.Location = New System.Drawing.Point(78, 0)
        Me.CellInvoiceNumber.Name = "CellInvoiceNumber"
        Me.CellInvoiceNumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellInvoiceNumber.Size = New System.Drawing.Size(130, 23)
        Me.CellInvoiceNumber.StylePriority.UseBorders = False
        Me.CellInvoiceNumber.StylePriority.UseFont = False
        Me.CellInvoiceNumber.StylePriority.UseTextAlignment = False
        Me.CellInvoiceNumber.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell38, Me.CellInvoiceDate})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell38
        '
        Me.XrTableCell38.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell38.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell38.Name = "XrTableCell38"
        Me.XrTableCell38.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell38.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell38.StylePriority.UseBorders = False
        Me.XrTableCell38.StylePriority.UseTextAlignment = False
        Me.XrTableCell38.Text = "Date"
        Me.XrTableCell38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellInvoiceDate
        '
        Me.CellInvoiceDate.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellInvoiceDate.Location = New System.Drawing.Point(78, 0)
        Me.CellInvoiceDate.Name = "CellInvoiceDate"
        Me.CellInvoiceDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellInvoiceDate.Size = New System.Drawing.Size(130, 23)
        Me.CellInvoiceDate.StylePriority.UseBorders = False
        Me.CellInvoiceDate.StylePriority.UseTextAlignment = False
        Me.CellInvoiceDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell36, Me.CellTransport})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell36
        '
        Me.XrTableCell36.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell36.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell36.Name = "XrTableCell36"
        Me.XrTableCell36.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell36.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell36.StylePriority.UseBorders = False
        Me.XrTableCell36.StylePriority.UseTextAlignment = False
        Me.XrTableCell36.Text = "Transport"
        Me.XrTableCell36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellTransport
        '
        Me.CellTransport.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTransport.Location = New System.Drawing.Point(78, 0)
        Me.CellTransport.Name = "CellTransport"
        Me.CellTransport.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTransport.Size = New System.Drawing.Size(130, 23)
        Me.CellTransport.StylePriority.UseBorders = False
        Me.CellTransport.StylePriority.UseTextAlignment = False
        Me.CellTransport.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell34, Me.CellLRNo})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell34
        '
        Me.XrTableCell34.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell34.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.StylePriority.UseTextAlignment = False
        Me.XrTableCell34.Text = "L/R No"
        Me.XrTableCell34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellLRNo
        '
        Me.CellLRNo.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellLRNo.Location = New System.Drawing.Point(78, 0)
        Me.CellLRNo.Name = "CellLRNo"
        Me.CellLRNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellLRNo.Size = New System.Drawing.Size(130, 23)
        Me.CellLRNo.StylePriority.UseBorders = False
        Me.CellLRNo.StylePriority.UseTextAlignment = False
        Me.CellLRNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell32, Me.CellDate})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell32
        '
        Me.XrTableCell32.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell32.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.StylePriority.UseTextAlignment = False
        Me.XrTableCell32.Text = "Date"
        Me.XrTableCell32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDate
        '
        Me.CellDate.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellDate.Location = New System.Drawing.Point(78, 0)
        Me.CellDate.Name = "CellDate"
        Me.CellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDate.Size = New System.Drawing.Size(130, 23)
        Me.CellDate.StylePriority.UseBorders = False
        Me.CellDate.StylePriority.UseTextAlignment = False
        Me.CellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell29, Me.CellDestination})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell29.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell29.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "Destination"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDestination
        '
        Me.CellDestination.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellDestination.Location = New System.Drawing.Point(78, 0)
        Me.CellDestination.Name = "CellDestination"
        Me.CellDestination.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDestination.Size = New System.Drawing.Size(130, 23)
        Me.CellDestination.StylePriority.UseBorders = False
        Me.CellDestination.StylePriority.UseTextAlignment = False
        Me.CellDestination.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell27, Me.CellDoc})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell27.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell27.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.Text = "Doc.Through"
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellDoc
        '
        Me.CellDoc.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellDoc.Location = New System.Drawing.Point(78, 0)
        Me.CellDoc.Name = "CellDoc"
        Me.CellDoc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDoc.Size = New System.Drawing.Size(130, 23)
        Me.CellDoc.StylePriority.UseBorders = False
        Me.CellDoc.StylePriority.UseTextAlignment = False
        Me.CellDoc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.CellBankPlace})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(208, 23)
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell25.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.Size = New System.Drawing.Size(78, 23)
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "Bank Place"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellBankPlace
        '
        Me.CellBankPlace.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellBankPlace.Location = New System.Drawing.Point(78, 0)
        Me.CellBankPlace.Name = "CellBankPlace"
        Me.CellBankPlace.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellBankPlace.Size = New System.Drawing.Size(130, 23)
        Me.CellBankPlace.StylePriority.UseBorderColor = False
        Me.CellBankPlace.StylePriority.UseBorders = False
        Me.CellBankPlace.StylePriority.UseTextAlignment = False
        Me.CellBankPlace.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow30
        '
        Me.XrTableRow30.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell49, Me.CellAgent})
        Me.XrTableRow30.Name = "XrTableRow30"
        Me.XrTableRow30.Size = New System.Drawing.Size(208, 17)
        '
        'XrTableCell49
        '
        Me.XrTableCell49.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell49.Name = "XrTableCell49"
        Me.XrTableCell49.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell49.Size = New System.Drawing.Size(78, 17)
        Me.XrTableCell49.StylePriority.UseTextAlignment = False
        Me.XrTableCell49.Text = "Agent"
        Me.XrTableCell49.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAgent
        '
        Me.CellAgent.Location = New System.Drawing.Point(78, 0)
        Me.CellAgent.Name = "CellAgent"
        Me.CellAgent.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAgent.Size = New System.Drawing.Size(130, 17)
        Me.CellAgent.StylePriority.UseBorderColor = False
        Me.CellAgent.StylePriority.UseTextAlignment = False
        Me.CellAgent.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable8
        '
        Me.XrTable8.Location = New System.Drawing.Point(0, 147)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable8.Size = New System.Drawing.Size(508, 129)
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblCustomerAddress})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(508, 129)
        '
        'lblCustomerAddress
        '
        Me.lblCustomerAddress.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblCustomerAddress.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.lblCustomerAddress.CanGrow = False
        Me.lblCustomerAddress.Location = New System.Drawing.Point(0, 0)
        Me.lblCustomerAddress.Multiline = True
        Me.lblCustomerAddress.Name = "lblCustomerAddress"
        Me.lblCustomerAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCustomerAddress.Size = New System.Drawing.Size(508, 129)
        Me.lblCustomerAddress.StylePriority.UseBorderColor = False
        Me.lblCustomerAddress.StylePriority.UseBorders = False
        Me.lblCustomerAddress.StylePriority.UsePadding = False
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblMRPMain, Me.XrLabel9, Me.lblRemarks, Me.XrTable9, Me.XrTable6})
        Me.ReportFooter.Height = 379
        Me.ReportFooter.Name = "ReportFooter"
        '
        'tblMRPMain
        '
        Me.tblMRPMain.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.tblMRPMain.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.tblMRPMain.Location = New System.Drawing.Point(0, 0)
        Me.tblMRPMain.Name = "tblMRPMain"
        Me.tblMRPMain.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow20})
        Me.tblMRPMain.Size = New System.Drawing.Size(716, 154)
        Me.tblMRPMain.StylePriority.UseBorderColor = False
        Me.tblMRPMain.StylePriority.UseBorders = False
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell26})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(716, 154)
        '
        'XrTableCell26
        '
        Me.XrTableCell26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable10, Me.tblMRPValue})
        Me.XrTableCell26.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell26.Name = "XrTableCell26"
        Me.XrTableCell26.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell26.Size = New System.Drawing.Size(716, 154)
        '
        'XrTable10
        '
        Me.XrTable10.Location = New System.Drawing.Point(0, 57)
        Me.XrTable10.Name = "XrTable10"
        Me.XrTable10.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow32})
        Me.XrTable10.Size = New System.Drawing.Size(419, 18)
        '
        'XrTableRow32
        '
        Me.XrTableRow32.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellMRPVal, Me.CellAccessableValue})
        Me.XrTableRow32.Name = "XrTableRow32"
        Me.XrTableRow32.Size = New System.Drawing.Size(419, 18)
        '
        'CellMRPVal
        '
        Me.CellMRPVal.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellMRPVal.Location = New System.Drawing.Point(0, 0)
        Me.CellMRPVal.Name = "CellMRPVal"
        Me.CellMRPVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMRPVal.Size = New System.Drawing.Size(172, 18)
        Me.CellMRPVal.StylePriority.UseBorders = False
        Me.CellMRPVal.StylePriority.UseTextAlignment = False
        Me.CellMRPVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellAccessableValue
        '
        Me.CellAccessableValue.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.CellAccessableValue.Location = New System.Drawing.Point(172, 0)
        Me.CellAccessableValue.Name = "CellAccessableValue"
        Me.CellAccessableValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellAccessableValue.Size = New System.Drawing.Size(247, 18)
        Me.CellAccessableValue.StylePriority.UseBorders = False
        Me.CellAccessableValue.StylePriority.UseTextAlignment = False
        Me.CellAccessableValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'tblMRPValue
        '
        Me.tblMRPValue.Location = New System.Drawing.Point(419, 1)
        Me.tblMRPValue.Name = "tblMRPValue"
        Me.tblMRPValue.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow21, Me.XrTableRow10, Me.XrTableRow24, Me.XrTableRow25, Me.XrTableRow31, Me.XrTableRow23, Me.XrTableRow22, Me.XrTableRow26})
        Me.tblMRPValue.Size = New System.Drawing.Size(297, 152)
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell23, Me.CellMRPValue})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(297, 18)
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell23.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(207, 18)
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Total Value"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellMRPValue
        '
        Me.CellMRPValue.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.CellMRPValue.Location = New System.Drawing.Point(207, 0)
        Me.CellMRPValue.Name = "CellMRPValue"
        Me.CellMRPValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMRPValue.Size = New System.Drawing.Size(90, 18)
        Me.CellMRPValue.StylePriority.UseBorders = False
        Me.CellMRPValue.StylePriority.UseTextAlignment = False
        Me.CellMRPValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblDiscountAmt, Me.CellDiscountAmt})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(297, 18)
        '
        'lblDiscountAmt
        '
        Me.lblDiscountAmt.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.lblDiscountAmt.Location = New System.Drawing.Point(0, 0)
        Me.lblDiscountAmt.Name = "lblDiscountAmt"
        Me.lblDiscountAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDiscountAmt.Size = New System.Drawing.Size(207, 18)
        Me.lblDiscountAmt.StylePriority.UseBorders = False
        Me.lblDiscountAmt.StylePriority.UseTextAlignment = False
        Me.lblDiscountAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellDiscountAmt
        '
        Me.CellDiscountAmt.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellDiscountAmt.Location = New System.Drawing.Point(207, 0)
        Me.CellDiscountAmt.Name = "CellDiscountAmt"
        Me.CellDiscountAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDiscountAmt.Size = New System.Drawing.Size(90, 18)
        Me.CellDiscountAmt.StylePriority.UseBorders = False
        Me.CellDiscountAmt.StylePriority.UseTextAlignment = False
        Me.CellDiscountAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow24
        '
        Me.XrTableRow24.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell39, Me.CellSubTotal1})
        Me.XrTableRow24.Name = "XrTableRow24"
        Me.XrTableRow24.Size = New System.Drawing.Size(297, 18)
        '
        'XrTableCell39
        '
        Me.XrTableCell39.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell39.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell39.Name = "XrTableCell39"
        Me.XrTableCell39.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell39.Size = New System.Drawing.Size(207, 18)
        Me.XrTableCell39.StylePriority.UseBorders = False
        Me.XrTableCell39.StylePriority.UseTextAlignment = False
        Me.XrTableCell39.Text = "Sub Total"
        Me.XrTableCell39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellSubTotal1
        '
        Me.CellSubTotal1.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellSubTotal1.Location = New System.Drawing.Point(207, 0)
        Me.CellSubTotal1.Name = "CellSubTotal1"
        Me.CellSubTotal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSubTotal1.Size = New System.Drawing.Size(90, 18)
        Me.CellSubTotal1.StylePriority.UseBorders = False
        Me.CellSubTotal1.StylePriority.UseTextAlignment = False
        Me.CellSubTotal1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow25
        '
        Me.XrTableRow25.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblEDutyPer, Me.CellEDutyAmt})
        Me.XrTableRow25.Name = "XrTableRow25"
        Me.XrTableRow25.Size = New System.Drawing.Size(297, 18)
        '
        'lblEDutyPer
        '
        Me.lblEDutyPer.Location = New System.Drawing.Point(0, 0)
        Me.lblEDutyPer.Name = "lblEDutyPer"
        Me.lblEDutyPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblEDutyPer.Size = New System.Drawing.Size(207, 18)
        Me.lblEDutyPer.StylePriority.UseTextAlignment = False
        Me.lblEDutyPer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellEDutyAmt
        '
        Me.CellEDutyAmt.Location = New System.Drawing.Point(207, 0)
        Me.CellEDutyAmt.Name = "CellEDutyAmt"
        Me.CellEDutyAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellEDutyAmt.Size = New System.Drawing.Size(90, 18)
        Me.CellEDutyAmt.StylePriority.UseTextAlignment = False
        Me.CellEDutyAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow31
        '
        Me.XrTableRow31.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell30, Me.CellSubTotal2})
        Me.XrTableRow31.Name = "XrTableRow31"
        Me.XrTableRow31.Size = New System.Drawing.Size(297, 18)
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(207, 18)
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.Text = "Sub Total"
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellSubTotal2
        '
        Me.CellSubTotal2.Location = New System.Drawing.Point(207, 0)
        Me.CellSubTotal2.Name = "CellSubTotal2"
        Me.CellSubTotal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSubTotal2.Size = New System.Drawing.Size(90, 18)
        Me.CellSubTotal2.StylePriority.UseTextAlignment = False
        Me.CellSubTotal2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow23
        '
        Me.XrTableRow23.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.lblTNCSTAmt, Me.CellTNCSTAmt})
        Me.XrTableRow23.Name = "XrTableRow23"
        Me.XrTableRow23.Size = New System.Drawing.Size(297, 18)
        '
        'lblTNCSTAmt
        '
        Me.lblTNCSTAmt.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.lblTNCSTAmt.Location = New System.Drawing.Point(0, 0)
        Me.lblTNCSTAmt.Name = "lblTNCSTAmt"
        Me.lblTNCSTAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTNCSTAmt.Size = New System.Drawing.Size(207, 18)
        Me.lblTNCSTAmt.StylePriority.UseBorders = False
        Me.lblTNCSTAmt.StylePriority.UseTextAlignment = False
        Me.lblTNCSTAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellTNCSTAmt
        '
        Me.CellTNCSTAmt.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellTNCSTAmt.Location = New System.Drawing.Point(207, 0)
        Me.CellTNCSTAmt.Name = "CellTNCSTAmt"
        Me.CellTNCSTAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTNCSTAmt.Size = New System.Drawing.Size(90, 18)
        Me.CellTNCSTAmt.StylePriority.UseBorders = False
        Me.CellTNCSTAmt.StylePriority.UseTextAlignment = False
        Me.CellTNCSTAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.CellSubTotal3})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(297, 18)
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell24.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.Size = New System.Drawing.Size(207, 18)
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Sub Total"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellSubTotal3
        '
        Me.CellSubTotal3.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellSubTotal3.Location = New System.Drawing.Point(207, 0)
        Me.CellSubTotal3.Name = "CellSubTotal3"
        Me.CellSubTotal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellSubTotal3.Size = New System.Drawing.Size(90, 18)
        Me.CellSubTotal3.StylePriority.UseBorders = False
        Me.CellSubTotal3.StylePriority.UseTextAlignment = False
        Me.CellSubTotal3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow26
        '
        Me.XrTableRow26.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell45, Me.CellRoundOff})
        Me.XrTableRow26.Name = "XrTableRow26"
        Me.XrTableRow26.Size = New System.Drawing.Size(297, 26)
        '
        'XrTableCell45
        '
        Me.XrTableCell45.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCell45.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell45.Name = "XrTableCell45"
        Me.XrTableCell45.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell45.Size = New System.Drawing.Size(207, 26)
        Me.XrTableCell45.StylePriority.UseBorders = False
        Me.XrTableCell45.StylePriority.UseTextAlignment = False
        Me.XrTableCell45.Text = "Rounded Off"
        Me.XrTableCell45.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellRoundOff
        '
        Me.CellRoundOff.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right
        Me.CellRoundOff.Location = New System.Drawing.Point(207, 0)
        Me.CellRoundOff.Name = "CellRoundOff"
        Me.CellRoundOff.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellRoundOff.Size = New System.Drawing.Size(90, 26)
        Me.CellRoundOff.StylePriority.UseBorders = False
        Me.CellRoundOff.StylePriority.UseTextAlignment = False
        Me.CellRoundOff.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrLabel9
        '
        Me.XrLabel9.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel9.Location = New System.Drawing.Point(0, 183)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(100, 21)
        Me.XrLabel9.StylePriority.UseBorderColor = False
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.StylePriority.UseTextAlignment = False
        Me.XrLabel9.Text = "E. & O.E"
        Me.XrLabel9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblRemarks
        '
        Me.lblRemarks.BackColor = System.Drawing.Color.Transparent
        Me.lblRemarks.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.Location = New System.Drawing.Point(100, 183)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(616, 21)
        Me.lblRemarks.StylePriority.UseBackColor = False
        Me.lblRemarks.StylePriority.UseBorderColor = False
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseFont = False
        Me.lblRemarks.StylePriority.UseTextAlignment = False
        Me.lblRemarks.Text = "Subject to Namakkal Jurisdication Only."
        Me.lblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTable9
        '
        Me.XrTable9.Location = New System.Drawing.Point(0, 204)
        Me.XrTable9.Name = "XrTable9"
        Me.XrTable9.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow27})
        Me.XrTable9.Size = New System.Drawing.Size(716, 156)
        '
        'XrTableRow27
        '
        Me.XrTableRow27.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell40, Me.XrTableCell42})
        Me.XrTableRow27.Name = "XrTableRow27"
        Me.XrTableRow27.Size = New System.Drawing.Size(716, 156)
        '
        'XrTableCell40
        '
        Me.XrTableCell40.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell40.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell40.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel12, Me.XrLabel14, Me.XrLabel15, Me.XrLabel13, Me.lblAmtInWords})
        Me.XrTableCell40.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell40.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell40.Name = "XrTableCell40"
        Me.XrTableCell40.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell40.Size = New System.Drawing.Size(456, 156)
        Me.XrTableCell40.StylePriority.UseBorderColor = False
        Me.XrTableCell40.StylePriority.UseBorders = False
        Me.XrTableCell40.StylePriority.UseFont = False
        Me.XrTableCell40.Text = "XrTableCell30"
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.Location = New System.Drawing.Point(250, 133)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(75, 15)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Checked By"
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel14.Font = New System.Drawing.Font("Tahoma", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel14.Location = New System.Drawing.Point(0, 34)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(455, 25)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.StylePriority.UseFont = False
        Me.XrLabel14.StylePriority.UseTextAlignment = False
        Me.XrLabel14.Text = "A/C No.000000000000000 AXIS BANK LTD. ERODE, IFSC CODE:UTIB0000000 (For NEFT&RTGS)"
        Me.XrLabel14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel15
        '
        Me.XrLabel15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(33, 132)
        Me.XrLabel15.LockedInUserDesigner = True
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(78, 15)
        Me.XrLabel15.StylePriority.UseBorders = False
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Prepared By"
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrLabel13.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel13.Location = New System.Drawing.Point(0, 16)
        Me.XrLabel13.Multiline = True
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(455, 18)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.StylePriority.UseFont = False
        Me.XrLabel13.StylePriority.UseTextAlignment = False
        Me.XrLabel13.Text = "Note Please Draw Draft on MIREVIO INDIA(GARMENT DIVISION)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.XrLabel13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblAmtInWords
        '
        Me.lblAmtInWords.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.lblAmtInWords.Location = New System.Drawing.Point(0, 0)
        Me.lblAmtInWords.Name = "lblAmtInWords"
        Me.lblAmtInWords.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAmtInWords.Size = New System.Drawing.Size(455, 16)
        Me.lblAmtInWords.StylePriority.UseBorders = False
        Me.lblAmtInWords.StylePriority.UseTextAlignment = False
        Me.lblAmtInWords.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell42
        '
        Me.XrTableCell42.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell42.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell42.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.XrLabel17, Me.XrLabel16})
        Me.XrTableCell42.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell42.Location = New System.Drawing.Point(456, 0)
        Me.XrTableCell42.Name = "XrTableCell42"
        Me.XrTableCell42.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell42.Size = New System.Drawing.Size(260, 156)
        Me.XrTableCell42.StylePriority.UseBorderColor = False
        Me.XrTableCell42.StylePriority.UseBorders = False
        Me.XrTableCell42.StylePriority.UseFont = False
        Me.XrTableCell42.Text = "XrTableCell34"
        '
        'XrLabel18
        '
        Me.XrLabel18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(67, 133)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(118, 15)
        Me.XrLabel18.StylePriority.UseBorders = False
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.Text = "Authorised Signatory"
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel17.Location = New System.Drawing.Point(7, 20)
        Me.XrLabel17.LockedInUserDesigner = True
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(230, 17)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.StylePriority.UseFont = False
        Me.XrLabel17.StylePriority.UseTextAlignment = False
        Me.XrLabel17.Text = "(A division of Mirevio Industries Limited)"
        Me.XrLabel17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.Location = New System.Drawing.Point(19, 0)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(236, 20)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "For Mirevio India - Garment Division"
        '
        'XrTable6
        '
        Me.XrTable6.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.Location = New System.Drawing.Point(0, 154)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable6.Size = New System.Drawing.Size(716, 29)
        Me.XrTable6.StylePriority.UseBorderColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrAdditionalInfo, Me.XrTableCell31, Me.cellTotalQty, Me.cellTotalAmount})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(716, 29)
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell21.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell21.Multiline = True
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(58, 29)
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Remarks :"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrAdditionalInfo
        '
        Me.XrAdditionalInfo.Borders = DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrAdditionalInfo.Location = New System.Drawing.Point(58, 0)
        Me.XrAdditionalInfo.Name = "XrAdditionalInfo"
        Me.XrAdditionalInfo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrAdditionalInfo.Size = New System.Drawing.Size(425, 29)
        Me.XrAdditionalInfo.StylePriority.UseBorders = False
        Me.XrAdditionalInfo.StylePriority.UseTextAlignment = False
        Me.XrAdditionalInfo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableCell31
        '
        Me.XrTableCell31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell31.Location = New System.Drawing.Point(483, 0)
        Me.XrTableCell31.Name = "XrTableCell31"
        Me.XrTableCell31.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell31.Size = New System.Drawing.Size(83, 29)
        Me.XrTableCell31.StylePriority.UseBorders = False
        Me.XrTableCell31.StylePriority.UseFont = False
        Me.XrTableCell31.StylePriority.UseTextAlignment = False
        Me.XrTableCell31.Text = "TOTAL Qty/Amount"
        Me.XrTableCell31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellTotalQty
        '
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQty.Location = New System.Drawing.Point(566, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(60, 29)
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalAmount.Location = New System.Drawing.Point(626, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(90, 29)
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.XrPageInfo1})
        Me.BottomMargin.Height = 50
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XrLabel1
        '
        Me.XrLabel1.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Location = New System.Drawing.Point(0, 0)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(717, 5)
        Me.XrLabel1.StylePriority.UseBorderColor = False
        Me.XrLabel1.StylePriority.UseBorders = False
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfo1.Format = "Page{0}/{1}"
        Me.XrPageInfo1.Location = New System.Drawing.Point(292, 8)
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrPageInfo1.Size = New System.Drawing.Size(100, 25)
        Me.XrPageInfo1.StylePriority.UseFont = False
        Me.XrPageInfo1.StylePriority.UseTextAlignment = False
        Me.XrPageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RTIPrint4Mirevio
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.GroupHeader1, Me.ReportHeader, Me.ReportFooter, Me.PageFooter, Me.BottomMargin})
        Me.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Margins = New System.Drawing.Printing.Margins(50, 50, 50, 50)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ScriptLanguage = DevExpress.XtraReports.ScriptLanguage.VisualBasic
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblMRPMain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblMRPValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
