<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RWBill4IxviBex
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the XtraReport Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the XtraReport Designer
    'It can be modified using the XtraReport Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RWBill4IxviBex))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSlNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellProductName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUnits = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow22 = New DevExpress.XtraReports.UI.XRTableRow
        Me.HeaderMsg = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellDCNo = New DevExpress.XtraReports.UI.XRLabel
        Me.CellDate = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCustomerName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellCusAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellStoreBrandName = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.CellStoreAddress = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell34 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQ = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell32 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.celltotItems = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel
        Me.lblForStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.XrRTFTerms = New DevExpress.XtraReports.UI.XRRichText
        Me.Cellsign = New DevExpress.XtraReports.UI.XRLabel
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRTFTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable5.Location = New System.Drawing.Point(3, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        Me.XrTable5.Size = New System.Drawing.Size(885, 25)
        Me.XrTable5.StylePriority.UseBorderColor = False
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow9
        '
        Me.XrTableRow9.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSlNo, Me.cellProductCode, Me.cellProductName, Me.cellQty, Me.cellUnits, Me.cellRate, Me.cellAmount})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(885, 25)
        Me.XrTableRow9.StylePriority.UseBorderColor = False
        '
        'cellSlNo
        '
        Me.cellSlNo.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellSlNo.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.cellSlNo.CanGrow = False
        Me.cellSlNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellSlNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSlNo.Name = "cellSlNo"
        Me.cellSlNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSlNo.Size = New System.Drawing.Size(47, 25)
        Me.cellSlNo.StylePriority.UseBorderColor = False
        Me.cellSlNo.StylePriority.UseBorders = False
        Me.cellSlNo.StylePriority.UseFont = False
        '
        'cellProductCode
        '
        Me.cellProductCode.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellProductCode.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Left
        Me.cellProductCode.CanGrow = False
        Me.cellProductCode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellProductCode.Location = New System.Drawing.Point(47, 0)
        Me.cellProductCode.Name = "cellProductCode"
        Me.cellProductCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductCode.Size = New System.Drawing.Size(92, 25)
        Me.cellProductCode.StylePriority.UseBorderColor = False
        Me.cellProductCode.StylePriority.UseBorders = False
        Me.cellProductCode.StylePriority.UseFont = False
        Me.cellProductCode.StylePriority.UseTextAlignment = False
        Me.cellProductCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellProductName
        '
        Me.cellProductName.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellProductName.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Left
        Me.cellProductName.CanGrow = False
        Me.cellProductName.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellProductName.Location = New System.Drawing.Point(139, 0)
        Me.cellProductName.Name = "cellProductName"
        Me.cellProductName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellProductName.Size = New System.Drawing.Size(371, 25)
        Me.cellProductName.StylePriority.UseBorderColor = False
        Me.cellProductName.StylePriority.UseBorders = False
        Me.cellProductName.StylePriority.UseFont = False
        Me.cellProductName.StylePriority.UseTextAlignment = False
        Me.cellProductName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellQty.CanGrow = False
        Me.cellQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellQty.Location = New System.Drawing.Point(510, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(62, 25)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseFont = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUnits
        '
        Me.cellUnits.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellUnits.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Left
        Me.cellUnits.CanGrow = False
        Me.cellUnits.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellUnits.Location = New System.Drawing.Point(572, 0)
        Me.cellUnits.Name = "cellUnits"
        Me.cellUnits.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUnits.Size = New System.Drawing.Size(84, 25)
        Me.cellUnits.StylePriority.UseBorderColor = False
        Me.cellUnits.StylePriority.UseBorders = False
        Me.cellUnits.StylePriority.UseFont = False
        Me.cellUnits.StylePriority.UseTextAlignment = False
        Me.cellUnits.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellRate
        '
        Me.cellRate.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellRate.Borders = DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Left
        Me.cellRate.CanGrow = False
        Me.cellRate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellRate.Location = New System.Drawing.Point(656, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(116, 25)
        Me.cellRate.StylePriority.UseBorderColor = False
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseFont = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellAmount.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmount.CanGrow = False
        Me.cellAmount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cellAmount.Location = New System.Drawing.Point(772, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(113, 25)
        Me.cellAmount.StylePriority.UseBorderColor = False
        Me.cellAmount.StylePriority.UseBorders = False
        Me.cellAmount.StylePriority.UseFont = False
        Me.cellAmount.StylePriority.UseTextAlignment = False
        Me.cellAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.ReportHeader.Height = 242
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(3, 3)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow22, Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(885, 239)
        '
        'XrTableRow22
        '
        Me.XrTableRow22.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.HeaderMsg})
        Me.XrTableRow22.Name = "XrTableRow22"
        Me.XrTableRow22.Size = New System.Drawing.Size(885, 51)
        '
        'HeaderMsg
        '
        Me.HeaderMsg.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.HeaderMsg.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.HeaderMsg.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderMsg.Location = New System.Drawing.Point(0, 0)
        Me.HeaderMsg.Multiline = True
        Me.HeaderMsg.Name = "HeaderMsg"
        Me.HeaderMsg.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.HeaderMsg.Size = New System.Drawing.Size(885, 51)
        Me.HeaderMsg.StylePriority.UseBorderColor = False
        Me.HeaderMsg.StylePriority.UseBorders = False
        Me.HeaderMsg.StylePriority.UseFont = False
        Me.HeaderMsg.StylePriority.UseTextAlignment = False
        Me.HeaderMsg.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(885, 188)
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellDCNo, Me.CellDate, Me.XrLabel1, Me.XrLabel4, Me.XrTable7, Me.XrTable2})
        Me.XrTableCell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(885, 188)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'CellDCNo
        '
        Me.CellDCNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellDCNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDCNo.Location = New System.Drawing.Point(97, 152)
        Me.CellDCNo.Name = "CellDCNo"
        Me.CellDCNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDCNo.Size = New System.Drawing.Size(275, 20)
        Me.CellDCNo.StylePriority.UseBorders = False
        Me.CellDCNo.StylePriority.UseFont = False
        '
        'CellDate
        '
        Me.CellDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellDate.Location = New System.Drawing.Point(581, 152)
        Me.CellDate.Name = "CellDate"
        Me.CellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellDate.Size = New System.Drawing.Size(258, 20)
        Me.CellDate.StylePriority.UseBorders = False
        Me.CellDate.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(14, 152)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(83, 20)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "TI Number :"
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(515, 152)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(58, 20)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "TI Date :"
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Location = New System.Drawing.Point(512, 8)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow14})
        Me.XrTable7.Size = New System.Drawing.Size(360, 129)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCustomerName})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(360, 32)
        '
        'cellCustomerName
        '
        Me.cellCustomerName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellCustomerName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellCustomerName.Location = New System.Drawing.Point(0, 0)
        Me.cellCustomerName.Name = "cellCustomerName"
        Me.cellCustomerName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCustomerName.Size = New System.Drawing.Size(360, 32)
        Me.cellCustomerName.StylePriority.UseBorders = False
        Me.cellCustomerName.StylePriority.UseFont = False
        Me.cellCustomerName.StylePriority.UseTextAlignment = False
        Me.cellCustomerName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellCusAddress})
        Me.XrTableRow14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(360, 97)
        Me.XrTableRow14.StylePriority.UseFont = False
        '
        'cellCusAddress
        '
        Me.cellCusAddress.Location = New System.Drawing.Point(0, 0)
        Me.cellCusAddress.Multiline = True
        Me.cellCusAddress.Name = "cellCusAddress"
        Me.cellCusAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellCusAddress.Size = New System.Drawing.Size(360, 97)
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(8, 8)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow12})
        Me.XrTable2.Size = New System.Drawing.Size(425, 135)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellStoreBrandName})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(425, 27)
        '
        'cellStoreBrandName
        '
        Me.cellStoreBrandName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellStoreBrandName.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cellStoreBrandName.Location = New System.Drawing.Point(0, 0)
        Me.cellStoreBrandName.Name = "cellStoreBrandName"
        Me.cellStoreBrandName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellStoreBrandName.Size = New System.Drawing.Size(425, 27)
        Me.cellStoreBrandName.StylePriority.UseBorders = False
        Me.cellStoreBrandName.StylePriority.UseFont = False
        Me.cellStoreBrandName.StylePriority.UseTextAlignment = False
        Me.cellStoreBrandName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.CellStoreAddress})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(425, 108)
        '
        'CellStoreAddress
        '
        Me.CellStoreAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.CellStoreAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellStoreAddress.Location = New System.Drawing.Point(0, 0)
        Me.CellStoreAddress.Multiline = True
        Me.CellStoreAddress.Name = "CellStoreAddress"
        Me.CellStoreAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellStoreAddress.Size = New System.Drawing.Size(425, 108)
        Me.CellStoreAddress.StylePriority.UseBorders = False
        Me.CellStoreAddress.StylePriority.UseFont = False
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.GroupHeader1.Height = 25
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable4
        '
        Me.XrTable4.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable4.Location = New System.Drawing.Point(3, 0)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable4.Size = New System.Drawing.Size(885, 25)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell11, Me.XrTableCell34, Me.cellQ, Me.XrTableCell33, Me.XrTableCell28, Me.XrTableCell32})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(885, 25)
        Me.XrTableRow8.StylePriority.UseBorderColor = False
        '
        'XrTableCell4
        '
        Me.XrTableCell4.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.CanGrow = False
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(47, 25)
        Me.XrTableCell4.StylePriority.UseBorderColor = False
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "Sl.No"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.Transparent
        Me.XrTableCell11.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.CanGrow = False
        Me.XrTableCell11.Location = New System.Drawing.Point(47, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(92, 25)
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorderColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Product Code"
        '
        'XrTableCell34
        '
        Me.XrTableCell34.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell34.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell34.CanGrow = False
        Me.XrTableCell34.Location = New System.Drawing.Point(139, 0)
        Me.XrTableCell34.Name = "XrTableCell34"
        Me.XrTableCell34.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell34.Size = New System.Drawing.Size(371, 25)
        Me.XrTableCell34.StylePriority.UseBorderColor = False
        Me.XrTableCell34.StylePriority.UseBorders = False
        Me.XrTableCell34.Text = "Product Name"
        '
        'cellQ
        '
        Me.cellQ.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellQ.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.cellQ.CanGrow = False
        Me.cellQ.Location = New System.Drawing.Point(510, 0)
        Me.cellQ.Name = "cellQ"
        Me.cellQ.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQ.Size = New System.Drawing.Size(62, 25)
        Me.cellQ.StylePriority.UseBorderColor = False
        Me.cellQ.StylePriority.UseBorders = False
        Me.cellQ.Text = "Qty"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell33.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.CanGrow = False
        Me.XrTableCell33.Location = New System.Drawing.Point(572, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(84, 25)
        Me.XrTableCell33.StylePriority.UseBorderColor = False
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "UNITS"
        '
        'XrTableCell28
        '
        Me.XrTableCell28.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell28.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.CanGrow = False
        Me.XrTableCell28.Location = New System.Drawing.Point(656, 0)
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell28.Size = New System.Drawing.Size(116, 25)
        Me.XrTableCell28.StylePriority.UseBorderColor = False
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.Text = "Rate"
        '
        'XrTableCell32
        '
        Me.XrTableCell32.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell32.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell32.CanGrow = False
        Me.XrTableCell32.Location = New System.Drawing.Point(772, 0)
        Me.XrTableCell32.Name = "XrTableCell32"
        Me.XrTableCell32.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell32.Size = New System.Drawing.Size(113, 25)
        Me.XrTableCell32.StylePriority.UseBorderColor = False
        Me.XrTableCell32.StylePriority.UseBorders = False
        Me.XrTableCell32.Text = "Amount"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTable6
        '
        Me.XrTable6.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable6.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTable6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTable6.Location = New System.Drawing.Point(3, 0)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable6.Size = New System.Drawing.Size(885, 25)
        Me.XrTable6.StylePriority.UseBorderColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow10
        '
        Me.XrTableRow10.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.celltotItems, Me.XrTableCell20, Me.cellTotalQty, Me.XrTableCell8, Me.CellTotalAmount})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(885, 25)
        Me.XrTableRow10.StylePriority.UseBorderColor = False
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell5.CanGrow = False
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Multiline = True
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(125, 25)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Total Items :"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'celltotItems
        '
        Me.celltotItems.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.celltotItems.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.celltotItems.CanGrow = False
        Me.celltotItems.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.celltotItems.Location = New System.Drawing.Point(125, 0)
        Me.celltotItems.Multiline = True
        Me.celltotItems.Name = "celltotItems"
        Me.celltotItems.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.celltotItems.Size = New System.Drawing.Size(125, 25)
        Me.celltotItems.StylePriority.UseBorderColor = False
        Me.celltotItems.StylePriority.UseBorders = False
        Me.celltotItems.StylePriority.UseFont = False
        Me.celltotItems.StylePriority.UseTextAlignment = False
        Me.celltotItems.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell20
        '
        Me.XrTableCell20.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.CanGrow = False
        Me.XrTableCell20.Location = New System.Drawing.Point(250, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(260, 25)
        Me.XrTableCell20.StylePriority.UseBorderColor = False
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.StylePriority.UseTextAlignment = False
        Me.XrTableCell20.Text = "Total Qty :    "
        Me.XrTableCell20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalQty
        '
        Me.cellTotalQty.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.cellTotalQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalQty.CanGrow = False
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellTotalQty.Location = New System.Drawing.Point(510, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(62, 25)
        Me.cellTotalQty.StylePriority.UseBorderColor = False
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableCell8
        '
        Me.XrTableCell8.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell8.CanGrow = False
        Me.XrTableCell8.Location = New System.Drawing.Point(572, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(200, 25)
        Me.XrTableCell8.StylePriority.UseBorderColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Total Amount :"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellTotalAmount
        '
        Me.CellTotalAmount.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.CellTotalAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellTotalAmount.CanGrow = False
        Me.CellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTotalAmount.Location = New System.Drawing.Point(772, 0)
        Me.CellTotalAmount.Name = "CellTotalAmount"
        Me.CellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTotalAmount.Size = New System.Drawing.Size(113, 25)
        Me.CellTotalAmount.StylePriority.UseBorderColor = False
        Me.CellTotalAmount.StylePriority.UseBorders = False
        Me.CellTotalAmount.StylePriority.UseFont = False
        Me.CellTotalAmount.StylePriority.UseTextAlignment = False
        Me.CellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable8})
        Me.ReportFooter.Height = 200
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable8
        '
        Me.XrTable8.AnchorVertical = DevExpress.XtraReports.UI.VerticalAnchorStyles.Bottom
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTable8.Location = New System.Drawing.Point(3, 0)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        Me.XrTable8.Size = New System.Drawing.Size(885, 200)
        Me.XrTable8.StylePriority.UseBorders = False
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(885, 200)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.BorderColor = System.Drawing.SystemColors.AppWorkspace
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.CanGrow = False
        Me.XrTableCell10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblRemarks, Me.lblStatus, Me.lblForStoreBrand, Me.XrRTFTerms, Me.Cellsign})
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(885, 200)
        Me.XrTableCell10.StylePriority.UseBorderColor = False
        Me.XrTableCell10.StylePriority.UseBorders = False
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemarks.Location = New System.Drawing.Point(22, 61)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(325, 20)
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseFont = False
        '
        'lblStatus
        '
        Me.lblStatus.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(23, 29)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStatus.Size = New System.Drawing.Size(425, 20)
        Me.lblStatus.StylePriority.UseBorders = False
        Me.lblStatus.StylePriority.UseFont = False
        '
        'lblForStoreBrand
        '
        Me.lblForStoreBrand.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblForStoreBrand.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForStoreBrand.Location = New System.Drawing.Point(680, 118)
        Me.lblForStoreBrand.Name = "lblForStoreBrand"
        Me.lblForStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblForStoreBrand.Size = New System.Drawing.Size(200, 25)
        Me.lblForStoreBrand.StylePriority.UseBorders = False
        Me.lblForStoreBrand.StylePriority.UseFont = False
        Me.lblForStoreBrand.StylePriority.UseTextAlignment = False
        Me.lblForStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrRTFTerms
        '
        Me.XrRTFTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrRTFTerms.CanGrow = False
        Me.XrRTFTerms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrRTFTerms.Location = New System.Drawing.Point(22, 100)
        Me.XrRTFTerms.Name = "XrRTFTerms"
        Me.XrRTFTerms.SerializableRtfString = resources.GetString("XrRTFTerms.SerializableRtfString")
        Me.XrRTFTerms.Size = New System.Drawing.Size(633, 92)
        Me.XrRTFTerms.StylePriority.UseBorders = False
        Me.XrRTFTerms.StylePriority.UseFont = False
        '
        'Cellsign
        '
        Me.Cellsign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.Cellsign.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cellsign.Location = New System.Drawing.Point(680, 168)
        Me.Cellsign.Multiline = True
        Me.Cellsign.Name = "Cellsign"
        Me.Cellsign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.Cellsign.Size = New System.Drawing.Size(200, 25)
        Me.Cellsign.StylePriority.UseBorders = False
        Me.Cellsign.StylePriority.UseFont = False
        Me.Cellsign.StylePriority.UseTextAlignment = False
        Me.Cellsign.Text = "Authorised Signatory"
        Me.Cellsign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'RWBill4IxviBex
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.GroupHeader1, Me.GroupFooter1, Me.ReportFooter})
        Me.Margins = New System.Drawing.Printing.Margins(20, 14, 20, 20)
        Me.PageHeight = 1268
        Me.PageWidth = 929
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4Extra
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRTFTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCustomerName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellStoreBrandName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell34 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell32 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellProductName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUnits As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents celltotItems As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Cellsign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents CellStoreAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellCusAddress As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow22 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents HeaderMsg As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQ As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRTFTerms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents cellSlNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellProductCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblForStoreBrand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRemarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CellDCNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents CellDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
End Class
