<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RPOObleDor
     Inherits DevExpress.XtraReports.UI.XtraReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPOObleDor))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellEANCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellStyleGroupCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellStyleDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBaseCost = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellExcise = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnitCost = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellBasicAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellCSTVAT = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTaxValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDiscPer = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDiscVal = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrandTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOrderNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOrderType = New DevExpress.XtraReports.UI.XRLabel
        Me.lblWSOrdNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPaymentTerms = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel11 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblOrdDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel13 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel14 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDelDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel17 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblPOExpDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel19 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel20 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCurrency = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel22 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel23 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSeason = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel12 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLable3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCorpAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreBrandName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.Demozalogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.GarlalorLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrLabel18 = New DevExpress.XtraReports.UI.XRLabel
        Me.TaxBrkUp = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.RowTax = New DevExpress.XtraReports.UI.XRTableCell
        Me.RowBasicAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.RowTaxValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.RowDiscVal = New DevExpress.XtraReports.UI.XRTableCell
        Me.RowTotalValue = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        Me.XrLabel15 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.MRPTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.TotalBasicAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltotMRPTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellVATper = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotTaxVal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell30 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalDiscVal = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellGrTotal = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxBrkUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.Detail.Height = 17
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable3
        '
        Me.XrTable3.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(3, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(1380, 17)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellEANCode, Me.cellStyleGroupCode, Me.cellStyleDesc, Me.cellBaseCost, Me.cellExcise, Me.cellUnitCost, Me.cellQty, Me.cellMRP, Me.cellBasicAmt, Me.cellTotalMRP, Me.cellCSTVAT, Me.cellTaxValue, Me.cellDiscPer, Me.cellDiscVal, Me.cellGrandTotal})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(1380, 17)
        Me.XrTableRow3.StylePriority.UseBorders = False
        '
        'cellEANCode
        '
        Me.cellEANCode.Location = New System.Drawing.Point(0, 0)
        Me.cellEANCode.Name = "cellEANCode"
        Me.cellEANCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellEANCode.Size = New System.Drawing.Size(105, 17)
        Me.cellEANCode.StylePriority.UseTextAlignment = False
        Me.cellEANCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellStyleGroupCode
        '
        Me.cellStyleGroupCode.Location = New System.Drawing.Point(105, 0)
        Me.cellStyleGroupCode.Name = "cellStyleGroupCode"
        Me.cellStyleGroupCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStyleGroupCode.Size = New System.Drawing.Size(108, 17)
        Me.cellStyleGroupCode.StylePriority.UseTextAlignment = False
        Me.cellStyleGroupCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellStyleDesc
        '
        Me.cellStyleDesc.Location = New System.Drawing.Point(213, 0)
        Me.cellStyleDesc.Name = "cellStyleDesc"
        Me.cellStyleDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStyleDesc.Size = New System.Drawing.Size(226, 17)
        Me.cellStyleDesc.StylePriority.UseTextAlignment = False
        Me.cellStyleDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellBaseCost
        '
        Me.cellBaseCost.Location = New System.Drawing.Point(439, 0)
        Me.cellBaseCost.Name = "cellBaseCost"
        Me.cellBaseCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBaseCost.Size = New System.Drawing.Size(83, 17)
        Me.cellBaseCost.StylePriority.UseTextAlignment = False
        Me.cellBaseCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellExcise
        '
        Me.cellExcise.Location = New System.Drawing.Point(522, 0)
        Me.cellExcise.Name = "cellExcise"
        Me.cellExcise.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellExcise.Size = New System.Drawing.Size(57, 17)
        Me.cellExcise.StylePriority.UseTextAlignment = False
        Me.cellExcise.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUnitCost
        '
        Me.cellUnitCost.Location = New System.Drawing.Point(579, 0)
        Me.cellUnitCost.Name = "cellUnitCost"
        Me.cellUnitCost.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnitCost.Size = New System.Drawing.Size(84, 17)
        Me.cellUnitCost.StylePriority.UseTextAlignment = False
        Me.cellUnitCost.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellQty
        '
        Me.cellQty.Location = New System.Drawing.Point(663, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(51, 17)
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Location = New System.Drawing.Point(714, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(67, 17)
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellBasicAmt
        '
        Me.cellBasicAmt.Location = New System.Drawing.Point(781, 0)
        Me.cellBasicAmt.Name = "cellBasicAmt"
        Me.cellBasicAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellBasicAmt.Size = New System.Drawing.Size(99, 17)
        Me.cellBasicAmt.StylePriority.UseTextAlignment = False
        Me.cellBasicAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalMRP
        '
        Me.cellTotalMRP.Location = New System.Drawing.Point(880, 0)
        Me.cellTotalMRP.Name = "cellTotalMRP"
        Me.cellTotalMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalMRP.Size = New System.Drawing.Size(92, 17)
        Me.cellTotalMRP.StylePriority.UseTextAlignment = False
        Me.cellTotalMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellCSTVAT
        '
        Me.cellCSTVAT.Location = New System.Drawing.Point(972, 0)
        Me.cellCSTVAT.Name = "cellCSTVAT"
        Me.cellCSTVAT.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCSTVAT.Size = New System.Drawing.Size(75, 17)
        Me.cellCSTVAT.StylePriority.UseTextAlignment = False
        Me.cellCSTVAT.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTaxValue
        '
        Me.cellTaxValue.Location = New System.Drawing.Point(1047, 0)
        Me.cellTaxValue.Name = "cellTaxValue"
        Me.cellTaxValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTaxValue.Size = New System.Drawing.Size(66, 17)
        Me.cellTaxValue.StylePriority.UseTextAlignment = False
        Me.cellTaxValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDiscPer
        '
        Me.cellDiscPer.Location = New System.Drawing.Point(1113, 0)
        Me.cellDiscPer.Name = "cellDiscPer"
        Me.cellDiscPer.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiscPer.Size = New System.Drawing.Size(76, 17)
        Me.cellDiscPer.StylePriority.UseTextAlignment = False
        Me.cellDiscPer.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellDiscVal
        '
        Me.cellDiscVal.Location = New System.Drawing.Point(1189, 0)
        Me.cellDiscVal.Name = "cellDiscVal"
        Me.cellDiscVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDiscVal.Size = New System.Drawing.Size(84, 17)
        Me.cellDiscVal.StylePriority.UseTextAlignment = False
        Me.cellDiscVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGrandTotal
        '
        Me.cellGrandTotal.Location = New System.Drawing.Point(1273, 0)
        Me.cellGrandTotal.Name = "cellGrandTotal"
        Me.cellGrandTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrandTotal.Size = New System.Drawing.Size(107, 17)
        Me.cellGrandTotal.StylePriority.UseTextAlignment = False
        Me.cellGrandTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.PageHeader.Height = 18
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.Location = New System.Drawing.Point(3, 1)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.Size = New System.Drawing.Size(1380, 17)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell6, Me.XrTableCell5, Me.XrTableCell7, Me.XrTableCell2, Me.XrTableCell9, Me.XrTableCell8, Me.XrTableCell10, Me.XrTableCell17, Me.XrTableCell4, Me.XrTableCell15, Me.XrTableCell12, Me.XrTableCell11, Me.XrTableCell14, Me.XrTableCell16})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(1380, 17)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(105, 17)
        Me.XrTableCell1.Text = "EAN Code"
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(105, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(108, 17)
        Me.XrTableCell6.Text = "StyleGroupCode"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(213, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(226, 17)
        Me.XrTableCell5.Text = "Style Desc"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Location = New System.Drawing.Point(439, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(83, 17)
        Me.XrTableCell7.Text = "Base Cost"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Location = New System.Drawing.Point(522, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(57, 17)
        Me.XrTableCell2.Text = "Excise"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(579, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(84, 17)
        Me.XrTableCell9.Text = "Unit Cost"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(663, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(51, 17)
        Me.XrTableCell8.Text = "Qty"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(714, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(67, 17)
        Me.XrTableCell10.Text = "MRP"
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(781, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(99, 17)
        Me.XrTableCell17.Text = "BasicAmt"
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Location = New System.Drawing.Point(880, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(92, 17)
        Me.XrTableCell4.Text = "TotalMRP"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(972, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(75, 17)
        Me.XrTableCell15.Text = "CST/VAT%"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(1047, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(66, 17)
        Me.XrTableCell12.Text = "Tax Value"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(1113, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(76, 17)
        Me.XrTableCell11.Text = "Disc%"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(1189, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(84, 17)
        Me.XrTableCell14.Text = "DiscVal"
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(1273, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(107, 17)
        Me.XrTableCell16.Text = "Total Value"
        '
        'PageFooter
        '
        Me.PageFooter.Height = 3
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1, Me.XrLable3, Me.lblCorpAddress, Me.lblStoreBrandName, Me.XrLabel1, Me.Demozalogo, Me.GarlalorLogo})
        Me.ReportHeader.Height = 283
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(3, 133)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(1380, 150)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(1380, 150)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.lblOrderNo, Me.lblOrderType, Me.lblWSOrdNo, Me.lblPaymentTerms, Me.XrLabel10, Me.XrLabel11, Me.lblOrdDate, Me.XrLabel13, Me.XrLabel14, Me.lblDelDate, Me.XrLabel16, Me.XrLabel17, Me.lblPOExpDate, Me.XrLabel19, Me.XrLabel20, Me.lblCurrency, Me.XrLabel22, Me.XrLabel23, Me.lblSeason, Me.XrLabel12, Me.lblSupAddress})
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(1380, 150)
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Location = New System.Drawing.Point(5, 26)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.Text = "Order No"
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Location = New System.Drawing.Point(5, 88)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.Text = "Payment Terms"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Location = New System.Drawing.Point(5, 68)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.Text = "WS Order No"
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Location = New System.Drawing.Point(5, 48)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.Text = "OrderType"
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel6.Location = New System.Drawing.Point(108, 26)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.Text = ":"
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel7.Location = New System.Drawing.Point(108, 48)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.Text = ":"
        '
        'XrLabel8
        '
        Me.XrLabel8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel8.Location = New System.Drawing.Point(108, 68)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel8.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel8.StylePriority.UseBorders = False
        Me.XrLabel8.Text = ":"
        '
        'XrLabel9
        '
        Me.XrLabel9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel9.Location = New System.Drawing.Point(108, 88)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel9.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel9.StylePriority.UseBorders = False
        Me.XrLabel9.Text = ":"
        '
        'lblOrderNo
        '
        Me.lblOrderNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOrderNo.Location = New System.Drawing.Point(126, 26)
        Me.lblOrderNo.Name = "lblOrderNo"
        Me.lblOrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrderNo.Size = New System.Drawing.Size(100, 20)
        Me.lblOrderNo.StylePriority.UseBorders = False
        '
        'lblOrderType
        '
        Me.lblOrderType.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOrderType.Location = New System.Drawing.Point(126, 47)
        Me.lblOrderType.Name = "lblOrderType"
        Me.lblOrderType.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrderType.Size = New System.Drawing.Size(100, 20)
        Me.lblOrderType.StylePriority.UseBorders = False
        Me.lblOrderType.Text = "Outright"
        '
        'lblWSOrdNo
        '
        Me.lblWSOrdNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblWSOrdNo.Location = New System.Drawing.Point(126, 67)
        Me.lblWSOrdNo.Name = "lblWSOrdNo"
        Me.lblWSOrdNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblWSOrdNo.Size = New System.Drawing.Size(100, 20)
        Me.lblWSOrdNo.StylePriority.UseBorders = False
        '
        'lblPaymentTerms
        '
        Me.lblPaymentTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPaymentTerms.Location = New System.Drawing.Point(126, 88)
        Me.lblPaymentTerms.Name = "lblPaymentTerms"
        Me.lblPaymentTerms.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPaymentTerms.Size = New System.Drawing.Size(179, 20)
        Me.lblPaymentTerms.StylePriority.UseBorders = False
        Me.lblPaymentTerms.Text = "60 days from our GRN"
        '
        'XrLabel10
        '
        Me.XrLabel10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel10.Location = New System.Drawing.Point(633, 25)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel10.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel10.StylePriority.UseBorders = False
        Me.XrLabel10.Text = "Order Date"
        '
        'XrLabel11
        '
        Me.XrLabel11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel11.Location = New System.Drawing.Point(733, 25)
        Me.XrLabel11.Name = "XrLabel11"
        Me.XrLabel11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel11.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel11.StylePriority.UseBorders = False
        Me.XrLabel11.Text = ":"
        '
        'lblOrdDate
        '
        Me.lblOrdDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblOrdDate.Location = New System.Drawing.Point(751, 25)
        Me.lblOrdDate.Name = "lblOrdDate"
        Me.lblOrdDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblOrdDate.Size = New System.Drawing.Size(100, 20)
        Me.lblOrdDate.StylePriority.UseBorders = False
        '
        'XrLabel13
        '
        Me.XrLabel13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel13.Location = New System.Drawing.Point(633, 46)
        Me.XrLabel13.Name = "XrLabel13"
        Me.XrLabel13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel13.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel13.StylePriority.UseBorders = False
        Me.XrLabel13.Text = "Delivery Date"
        '
        'XrLabel14
        '
        Me.XrLabel14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel14.Location = New System.Drawing.Point(733, 45)
        Me.XrLabel14.Name = "XrLabel14"
        Me.XrLabel14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel14.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel14.StylePriority.UseBorders = False
        Me.XrLabel14.Text = ":"
        '
        'lblDelDate
        '
        Me.lblDelDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDelDate.Location = New System.Drawing.Point(751, 45)
        Me.lblDelDate.Name = "lblDelDate"
        Me.lblDelDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDelDate.Size = New System.Drawing.Size(100, 20)
        Me.lblDelDate.StylePriority.UseBorders = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel16.Location = New System.Drawing.Point(633, 66)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel16.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel16.StylePriority.UseBorders = False
        Me.XrLabel16.Text = "PO Expiry Date"
        '
        'XrLabel17
        '
        Me.XrLabel17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel17.Location = New System.Drawing.Point(733, 66)
        Me.XrLabel17.Name = "XrLabel17"
        Me.XrLabel17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel17.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel17.StylePriority.UseBorders = False
        Me.XrLabel17.Text = ":"
        '
        'lblPOExpDate
        '
        Me.lblPOExpDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblPOExpDate.Location = New System.Drawing.Point(751, 66)
        Me.lblPOExpDate.Name = "lblPOExpDate"
        Me.lblPOExpDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblPOExpDate.Size = New System.Drawing.Size(100, 20)
        Me.lblPOExpDate.StylePriority.UseBorders = False
        '
        'XrLabel19
        '
        Me.XrLabel19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel19.Location = New System.Drawing.Point(634, 86)
        Me.XrLabel19.Name = "XrLabel19"
        Me.XrLabel19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel19.Size = New System.Drawing.Size(98, 20)
        Me.XrLabel19.StylePriority.UseBorders = False
        Me.XrLabel19.Text = "Currency"
        '
        'XrLabel20
        '
        Me.XrLabel20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel20.Location = New System.Drawing.Point(733, 86)
        Me.XrLabel20.Name = "XrLabel20"
        Me.XrLabel20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel20.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel20.StylePriority.UseBorders = False
        Me.XrLabel20.Text = ":"
        '
        'lblCurrency
        '
        Me.lblCurrency.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCurrency.Location = New System.Drawing.Point(752, 86)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCurrency.Size = New System.Drawing.Size(100, 20)
        Me.lblCurrency.StylePriority.UseBorders = False
        '
        'XrLabel22
        '
        Me.XrLabel22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel22.Location = New System.Drawing.Point(633, 106)
        Me.XrLabel22.Name = "XrLabel22"
        Me.XrLabel22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel22.Size = New System.Drawing.Size(100, 20)
        Me.XrLabel22.StylePriority.UseBorders = False
        Me.XrLabel22.Text = "Season"
        '
        'XrLabel23
        '
        Me.XrLabel23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel23.Location = New System.Drawing.Point(733, 106)
        Me.XrLabel23.Name = "XrLabel23"
        Me.XrLabel23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel23.Size = New System.Drawing.Size(17, 20)
        Me.XrLabel23.StylePriority.UseBorders = False
        Me.XrLabel23.Text = ":"
        '
        'lblSeason
        '
        Me.lblSeason.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSeason.Location = New System.Drawing.Point(752, 106)
        Me.lblSeason.Name = "lblSeason"
        Me.lblSeason.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSeason.Size = New System.Drawing.Size(100, 20)
        Me.lblSeason.StylePriority.UseBorders = False
        '
        'XrLabel12
        '
        Me.XrLabel12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel12.Location = New System.Drawing.Point(1074, 2)
        Me.XrLabel12.Name = "XrLabel12"
        Me.XrLabel12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel12.Size = New System.Drawing.Size(142, 23)
        Me.XrLabel12.StylePriority.UseBorders = False
        Me.XrLabel12.StylePriority.UseFont = False
        Me.XrLabel12.Text = "Supplier :"
        '
        'lblSupAddress
        '
        Me.lblSupAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupAddress.Location = New System.Drawing.Point(1075, 26)
        Me.lblSupAddress.Multiline = True
        Me.lblSupAddress.Name = "lblSupAddress"
        Me.lblSupAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupAddress.Size = New System.Drawing.Size(291, 116)
        Me.lblSupAddress.StylePriority.UseBorders = False
        '
        'XrLable3
        '
        Me.XrLable3.Font = New System.Drawing.Font("Tahoma", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLable3.Location = New System.Drawing.Point(717, 47)
        Me.XrLable3.Name = "XrLable3"
        Me.XrLable3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLable3.Size = New System.Drawing.Size(175, 25)
        Me.XrLable3.StylePriority.UseFont = False
        Me.XrLable3.Text = "EXCISE PURCHASE ORDER"
        '
        'lblCorpAddress
        '
        Me.lblCorpAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCorpAddress.Location = New System.Drawing.Point(295, 23)
        Me.lblCorpAddress.Multiline = True
        Me.lblCorpAddress.Name = "lblCorpAddress"
        Me.lblCorpAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCorpAddress.Size = New System.Drawing.Size(263, 103)
        Me.lblCorpAddress.StylePriority.UseFont = False
        '
        'lblStoreBrandName
        '
        Me.lblStoreBrandName.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreBrandName.Location = New System.Drawing.Point(582, 3)
        Me.lblStoreBrandName.Name = "lblStoreBrandName"
        Me.lblStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreBrandName.Size = New System.Drawing.Size(418, 39)
        Me.lblStoreBrandName.StylePriority.UseFont = False
        Me.lblStoreBrandName.StylePriority.UseTextAlignment = False
        Me.lblStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(295, 3)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(264, 20)
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Corporate and Registered Office Address"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Demozalogo
        '
        Me.Demozalogo.Location = New System.Drawing.Point(1008, 0)
        Me.Demozalogo.Name = "Demozalogo"
        Me.Demozalogo.Size = New System.Drawing.Size(289, 128)
        '
        'GarlalorLogo
        '
        Me.GarlalorLogo.Location = New System.Drawing.Point(0, 0)
        Me.GarlalorLogo.Name = "GarlalorLogo"
        Me.GarlalorLogo.Size = New System.Drawing.Size(289, 128)
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel18, Me.TaxBrkUp, Me.lblTerms, Me.XrLabel15, Me.XrTable4})
        Me.ReportFooter.Height = 175
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrLabel18
        '
        Me.XrLabel18.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel18.Location = New System.Drawing.Point(8, 144)
        Me.XrLabel18.Name = "XrLabel18"
        Me.XrLabel18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel18.Size = New System.Drawing.Size(427, 17)
        Me.XrLabel18.StylePriority.UseFont = False
        Me.XrLabel18.StylePriority.UseTextAlignment = False
        Me.XrLabel18.Text = "Location Delivery Address : As per our Mail communication"
        Me.XrLabel18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'TaxBrkUp
        '
        Me.TaxBrkUp.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TaxBrkUp.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TaxBrkUp.Location = New System.Drawing.Point(8, 67)
        Me.TaxBrkUp.Name = "TaxBrkUp"
        Me.TaxBrkUp.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6})
        Me.TaxBrkUp.Size = New System.Drawing.Size(500, 34)
        Me.TaxBrkUp.StylePriority.UseBorders = False
        Me.TaxBrkUp.StylePriority.UseFont = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell22, Me.XrTableCell19, Me.XrTableCell21, Me.XrTableCell23})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(500, 17)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Tax%"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(100, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "Basic Amount"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Location = New System.Drawing.Point(200, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "Tax Value"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Location = New System.Drawing.Point(300, 0)
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Discount Value"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Location = New System.Drawing.Point(400, 0)
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.Size = New System.Drawing.Size(100, 17)
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Total Value"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.RowTax, Me.RowBasicAmount, Me.RowTaxValue, Me.RowDiscVal, Me.RowTotalValue})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(500, 17)
        '
        'RowTax
        '
        Me.RowTax.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowTax.Location = New System.Drawing.Point(0, 0)
        Me.RowTax.Name = "RowTax"
        Me.RowTax.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowTax.Size = New System.Drawing.Size(100, 17)
        Me.RowTax.StylePriority.UseFont = False
        Me.RowTax.StylePriority.UseTextAlignment = False
        Me.RowTax.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'RowBasicAmount
        '
        Me.RowBasicAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowBasicAmount.Location = New System.Drawing.Point(100, 0)
        Me.RowBasicAmount.Name = "RowBasicAmount"
        Me.RowBasicAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowBasicAmount.Size = New System.Drawing.Size(100, 17)
        Me.RowBasicAmount.StylePriority.UseFont = False
        Me.RowBasicAmount.StylePriority.UseTextAlignment = False
        Me.RowBasicAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RowTaxValue
        '
        Me.RowTaxValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowTaxValue.Location = New System.Drawing.Point(200, 0)
        Me.RowTaxValue.Name = "RowTaxValue"
        Me.RowTaxValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowTaxValue.Size = New System.Drawing.Size(100, 17)
        Me.RowTaxValue.StylePriority.UseFont = False
        Me.RowTaxValue.StylePriority.UseTextAlignment = False
        Me.RowTaxValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RowDiscVal
        '
        Me.RowDiscVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowDiscVal.Location = New System.Drawing.Point(300, 0)
        Me.RowDiscVal.Name = "RowDiscVal"
        Me.RowDiscVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowDiscVal.Size = New System.Drawing.Size(100, 17)
        Me.RowDiscVal.StylePriority.UseFont = False
        Me.RowDiscVal.StylePriority.UseTextAlignment = False
        Me.RowDiscVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RowTotalValue
        '
        Me.RowTotalValue.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowTotalValue.Location = New System.Drawing.Point(400, 0)
        Me.RowTotalValue.Name = "RowTotalValue"
        Me.RowTotalValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.RowTotalValue.Size = New System.Drawing.Size(100, 17)
        Me.RowTotalValue.StylePriority.UseFont = False
        Me.RowTotalValue.StylePriority.UseTextAlignment = False
        Me.RowTotalValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTerms
        '
        Me.lblTerms.Location = New System.Drawing.Point(6, 167)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(1294, 8)
        '
        'XrLabel15
        '
        Me.XrLabel15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel15.Location = New System.Drawing.Point(5, 42)
        Me.XrLabel15.Name = "XrLabel15"
        Me.XrLabel15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel15.Size = New System.Drawing.Size(150, 17)
        Me.XrLabel15.StylePriority.UseFont = False
        Me.XrLabel15.Text = "Tax BreakUp Details:"
        '
        'XrTable4
        '
        Me.XrTable4.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(3, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(1380, 17)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.cellTotalQty, Me.MRPTotal, Me.TotalBasicAmt, Me.celltotMRPTotal, Me.cellVATper, Me.cellTotTaxVal, Me.XrTableCell30, Me.cellTotalDiscVal, Me.cellGrTotal})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(1380, 17)
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(580, 17)
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Total"
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQty
        '
        Me.cellTotalQty.Location = New System.Drawing.Point(580, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(134, 17)
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'MRPTotal
        '
        Me.MRPTotal.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.MRPTotal.Location = New System.Drawing.Point(714, 0)
        Me.MRPTotal.Name = "MRPTotal"
        Me.MRPTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.MRPTotal.Size = New System.Drawing.Size(66, 17)
        Me.MRPTotal.StylePriority.UseBorders = False
        Me.MRPTotal.StylePriority.UseTextAlignment = False
        Me.MRPTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'TotalBasicAmt
        '
        Me.TotalBasicAmt.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.TotalBasicAmt.Location = New System.Drawing.Point(780, 0)
        Me.TotalBasicAmt.Name = "TotalBasicAmt"
        Me.TotalBasicAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.TotalBasicAmt.Size = New System.Drawing.Size(100, 17)
        Me.TotalBasicAmt.StylePriority.UseBorders = False
        Me.TotalBasicAmt.StylePriority.UseTextAlignment = False
        Me.TotalBasicAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'celltotMRPTotal
        '
        Me.celltotMRPTotal.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celltotMRPTotal.Location = New System.Drawing.Point(880, 0)
        Me.celltotMRPTotal.Name = "celltotMRPTotal"
        Me.celltotMRPTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotMRPTotal.Size = New System.Drawing.Size(92, 17)
        Me.celltotMRPTotal.StylePriority.UseBorders = False
        Me.celltotMRPTotal.StylePriority.UseTextAlignment = False
        Me.celltotMRPTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellVATper
        '
        Me.cellVATper.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellVATper.Location = New System.Drawing.Point(972, 0)
        Me.cellVATper.Name = "cellVATper"
        Me.cellVATper.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellVATper.Size = New System.Drawing.Size(75, 17)
        Me.cellVATper.StylePriority.UseBorders = False
        Me.cellVATper.StylePriority.UseTextAlignment = False
        Me.cellVATper.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotTaxVal
        '
        Me.cellTotTaxVal.Location = New System.Drawing.Point(1047, 0)
        Me.cellTotTaxVal.Name = "cellTotTaxVal"
        Me.cellTotTaxVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotTaxVal.Size = New System.Drawing.Size(66, 17)
        Me.cellTotTaxVal.StylePriority.UseTextAlignment = False
        Me.cellTotTaxVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell30
        '
        Me.XrTableCell30.Location = New System.Drawing.Point(1113, 0)
        Me.XrTableCell30.Name = "XrTableCell30"
        Me.XrTableCell30.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell30.Size = New System.Drawing.Size(76, 17)
        Me.XrTableCell30.StylePriority.UseTextAlignment = False
        Me.XrTableCell30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalDiscVal
        '
        Me.cellTotalDiscVal.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalDiscVal.Location = New System.Drawing.Point(1189, 0)
        Me.cellTotalDiscVal.Name = "cellTotalDiscVal"
        Me.cellTotalDiscVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalDiscVal.Size = New System.Drawing.Size(83, 17)
        Me.cellTotalDiscVal.StylePriority.UseBorders = False
        Me.cellTotalDiscVal.StylePriority.UseTextAlignment = False
        Me.cellTotalDiscVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellGrTotal
        '
        Me.cellGrTotal.Location = New System.Drawing.Point(1272, 0)
        Me.cellGrTotal.Name = "cellGrTotal"
        Me.cellGrTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellGrTotal.Size = New System.Drawing.Size(108, 17)
        Me.cellGrTotal.StylePriority.UseTextAlignment = False
        Me.cellGrTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RPOObleDor
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 15, 20, 20)
        Me.PageWidth = 1500
        Me.PaperKind = System.Drawing.Printing.PaperKind.Standard15x11
        Me.Version = "8.2"
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxBrkUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents Demozalogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents GarlalorLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents lblStoreBrandName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLable3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCorpAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblWSOrdNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrderType As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrderNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCurrency As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel20 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel19 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPOExpDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel17 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel16 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDelDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblOrdDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblPaymentTerms As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel23 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel22 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSeason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellEANCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStyleGroupCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellStyleDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBaseCost As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellExcise As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnitCost As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellBasicAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellCSTVAT As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTaxValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDiscPer As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDiscVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrandTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents MRPTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TotalBasicAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celltotMRPTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellVATper As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotTaxVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell30 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalDiscVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellGrTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTerms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents TaxBrkUp As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel18 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents RowTax As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents RowBasicAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents RowTaxValue As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents RowDiscVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents RowTotalValue As DevExpress.XtraReports.UI.XRTableCell
End Class
