<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XtraNorneno
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose method to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(XtraNorneno))
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.tblProduct = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellSNo = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellPName = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellEAN = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellArticle = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellColor = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellSize = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellMRP = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.cellFromStore = New DevExpress.XtraReports.UI.XRLabel
        Me.cellFromAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.cellFromPhone = New DevExpress.XtraReports.UI.XRLabel
        Me.cellToPhone = New DevExpress.XtraReports.UI.XRLabel
        Me.cellToAddress1 = New DevExpress.XtraReports.UI.XRLabel
        Me.cellToStoreName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTODate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblToStore = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblFrmStore = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTOSeries = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTONo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.CellHead = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        Me.lblGreetings = New DevExpress.XtraReports.UI.XRLabel
        Me.lblRemarks = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSign = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStatus = New DevExpress.XtraReports.UI.XRLabel
        Me.lblMRPValue = New DevExpress.XtraReports.UI.XRLabel
        Me.lblDLNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStrAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStore = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTrDate = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTrNo = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusAddress = New DevExpress.XtraReports.UI.XRLabel
        Me.lblCusName = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellMrpcaption = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.tblTotal = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellTotalAmount = New DevExpress.XtraReports.UI.XRTableCell
        Me.Precision = New DevExpress.XtraReports.Parameters.Parameter
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblProduct})
        Me.Detail.Height = 25
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'tblProduct
        '
        Me.tblProduct.Font = New System.Drawing.Font("Tahoma", 8.2!)
        Me.tblProduct.Location = New System.Drawing.Point(0, 0)
        Me.tblProduct.Name = "tblProduct"
        Me.tblProduct.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.tblProduct.Size = New System.Drawing.Size(750, 25)
        Me.tblProduct.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellSNo, Me.CellPName, Me.cellEAN, Me.CellArticle, Me.cellColor, Me.cellSize, Me.CellQty, Me.cellMRP, Me.cellAmount})
        Me.XrTableRow2.Font = New System.Drawing.Font("Tahoma", 9.2!)
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(750, 25)
        Me.XrTableRow2.StylePriority.UseBorders = False
        Me.XrTableRow2.StylePriority.UseFont = False
        '
        'cellSNo
        '
        Me.cellSNo.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSNo.Location = New System.Drawing.Point(0, 0)
        Me.cellSNo.Name = "cellSNo"
        Me.cellSNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSNo.Size = New System.Drawing.Size(33, 25)
        Me.cellSNo.StylePriority.UseBorders = False
        Me.cellSNo.StylePriority.UseTextAlignment = False
        Me.cellSNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'CellPName
        '
        Me.CellPName.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellPName.Location = New System.Drawing.Point(33, 0)
        Me.CellPName.Name = "CellPName"
        Me.CellPName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellPName.Size = New System.Drawing.Size(218, 25)
        Me.CellPName.StylePriority.UseBorders = False
        Me.CellPName.StylePriority.UseTextAlignment = False
        Me.CellPName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellEAN
        '
        Me.cellEAN.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellEAN.Location = New System.Drawing.Point(251, 0)
        Me.cellEAN.Name = "cellEAN"
        Me.cellEAN.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellEAN.Size = New System.Drawing.Size(107, 25)
        Me.cellEAN.StylePriority.UseBorders = False
        Me.cellEAN.StylePriority.UseTextAlignment = False
        Me.cellEAN.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellArticle
        '
        Me.CellArticle.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellArticle.Location = New System.Drawing.Point(358, 0)
        Me.CellArticle.Name = "CellArticle"
        Me.CellArticle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellArticle.Size = New System.Drawing.Size(75, 25)
        Me.CellArticle.StylePriority.UseBorders = False
        Me.CellArticle.StylePriority.UseTextAlignment = False
        Me.CellArticle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellColor
        '
        Me.cellColor.BorderColor = System.Drawing.Color.Black
        Me.cellColor.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellColor.BorderWidth = 1
        Me.cellColor.Location = New System.Drawing.Point(433, 0)
        Me.cellColor.Name = "cellColor"
        Me.cellColor.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellColor.Size = New System.Drawing.Size(92, 25)
        Me.cellColor.StylePriority.UseBorderColor = False
        Me.cellColor.StylePriority.UseBorders = False
        Me.cellColor.StylePriority.UseBorderWidth = False
        Me.cellColor.StylePriority.UseTextAlignment = False
        Me.cellColor.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellSize
        '
        Me.cellSize.BorderColor = System.Drawing.Color.Black
        Me.cellSize.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellSize.BorderWidth = 1
        Me.cellSize.Location = New System.Drawing.Point(525, 0)
        Me.cellSize.Name = "cellSize"
        Me.cellSize.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellSize.Size = New System.Drawing.Size(42, 25)
        Me.cellSize.StylePriority.UseBorderColor = False
        Me.cellSize.StylePriority.UseBorders = False
        Me.cellSize.StylePriority.UseBorderWidth = False
        Me.cellSize.StylePriority.UseTextAlignment = False
        Me.cellSize.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellQty
        '
        Me.CellQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.CellQty.Location = New System.Drawing.Point(567, 0)
        Me.CellQty.Name = "CellQty"
        Me.CellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellQty.Size = New System.Drawing.Size(50, 25)
        Me.CellQty.StylePriority.UseBorders = False
        Me.CellQty.StylePriority.UseTextAlignment = False
        Me.CellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellMRP
        '
        Me.cellMRP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellMRP.Location = New System.Drawing.Point(617, 0)
        Me.cellMRP.Name = "cellMRP"
        Me.cellMRP.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellMRP.Size = New System.Drawing.Size(58, 25)
        Me.cellMRP.StylePriority.UseBorders = False
        Me.cellMRP.StylePriority.UseTextAlignment = False
        Me.cellMRP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmount
        '
        Me.cellAmount.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellAmount.Location = New System.Drawing.Point(675, 0)
        Me.cellAmount.Name = "cellAmount"
        Me.cellAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmount.Size = New System.Drawing.Size(75, 25)
        Me.cellAmount.StylePriority.UseBorders = False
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
        Me.PageFooter.Height = 22
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'ReportHeader
        '
        Me.ReportHeader.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.cellFromStore, Me.cellFromAddress, Me.cellFromPhone, Me.cellToPhone, Me.cellToAddress1, Me.cellToStoreName, Me.XrTable2, Me.CellHead})
        Me.ReportHeader.Height = 218
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.StylePriority.UseBorders = False
        '
        'cellFromStore
        '
        Me.cellFromStore.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellFromStore.Location = New System.Drawing.Point(467, 0)
        Me.cellFromStore.Multiline = True
        Me.cellFromStore.Name = "cellFromStore"
        Me.cellFromStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFromStore.Size = New System.Drawing.Size(283, 17)
        Me.cellFromStore.StylePriority.UseBorders = False
        Me.cellFromStore.StylePriority.UseTextAlignment = False
        Me.cellFromStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellFromAddress
        '
        Me.cellFromAddress.BackColor = System.Drawing.Color.Transparent
        Me.cellFromAddress.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellFromAddress.Location = New System.Drawing.Point(467, 17)
        Me.cellFromAddress.Multiline = True
        Me.cellFromAddress.Name = "cellFromAddress"
        Me.cellFromAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFromAddress.Size = New System.Drawing.Size(283, 34)
        Me.cellFromAddress.StylePriority.UseBackColor = False
        Me.cellFromAddress.StylePriority.UseBorders = False
        Me.cellFromAddress.StylePriority.UseTextAlignment = False
        Me.cellFromAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellFromPhone
        '
        Me.cellFromPhone.BackColor = System.Drawing.Color.Transparent
        Me.cellFromPhone.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellFromPhone.Location = New System.Drawing.Point(467, 51)
        Me.cellFromPhone.Multiline = True
        Me.cellFromPhone.Name = "cellFromPhone"
        Me.cellFromPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellFromPhone.Size = New System.Drawing.Size(283, 59)
        Me.cellFromPhone.StylePriority.UseBackColor = False
        Me.cellFromPhone.StylePriority.UseBorders = False
        Me.cellFromPhone.StylePriority.UseTextAlignment = False
        Me.cellFromPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellToPhone
        '
        Me.cellToPhone.BackColor = System.Drawing.Color.Transparent
        Me.cellToPhone.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellToPhone.Location = New System.Drawing.Point(0, 51)
        Me.cellToPhone.Multiline = True
        Me.cellToPhone.Name = "cellToPhone"
        Me.cellToPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellToPhone.Size = New System.Drawing.Size(283, 59)
        Me.cellToPhone.StylePriority.UseBackColor = False
        Me.cellToPhone.StylePriority.UseBorders = False
        Me.cellToPhone.StylePriority.UseTextAlignment = False
        Me.cellToPhone.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellToAddress1
        '
        Me.cellToAddress1.BackColor = System.Drawing.Color.Transparent
        Me.cellToAddress1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellToAddress1.Location = New System.Drawing.Point(0, 17)
        Me.cellToAddress1.Multiline = True
        Me.cellToAddress1.Name = "cellToAddress1"
        Me.cellToAddress1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellToAddress1.Size = New System.Drawing.Size(283, 34)
        Me.cellToAddress1.StylePriority.UseBackColor = False
        Me.cellToAddress1.StylePriority.UseBorders = False
        Me.cellToAddress1.StylePriority.UseTextAlignment = False
        Me.cellToAddress1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellToStoreName
        '
        Me.cellToStoreName.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellToStoreName.Location = New System.Drawing.Point(0, 0)
        Me.cellToStoreName.Multiline = True
        Me.cellToStoreName.Name = "cellToStoreName"
        Me.cellToStoreName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellToStoreName.Size = New System.Drawing.Size(283, 17)
        Me.cellToStoreName.StylePriority.UseBorders = False
        Me.cellToStoreName.StylePriority.UseTextAlignment = False
        Me.cellToStoreName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable2
        '
        Me.XrTable2.Location = New System.Drawing.Point(0, 110)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable2.Size = New System.Drawing.Size(750, 108)
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(750, 108)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell5.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTODate, Me.lblToStore, Me.XrLabel5, Me.XrLabel4, Me.lblFrmStore, Me.lblTOSeries, Me.XrLabel3, Me.lblTONo, Me.XrLabel1})
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(750, 108)
        Me.XrTableCell5.StylePriority.UseBorderColor = False
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.Text = "XrTableCell5"
        '
        'lblTODate
        '
        Me.lblTODate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTODate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTODate.Location = New System.Drawing.Point(550, 8)
        Me.lblTODate.Name = "lblTODate"
        Me.lblTODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTODate.Size = New System.Drawing.Size(192, 23)
        Me.lblTODate.StylePriority.UseBorders = False
        Me.lblTODate.StylePriority.UseFont = False
        Me.lblTODate.StylePriority.UseTextAlignment = False
        Me.lblTODate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblToStore
        '
        Me.lblToStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblToStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblToStore.Location = New System.Drawing.Point(125, 83)
        Me.lblToStore.Name = "lblToStore"
        Me.lblToStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblToStore.Size = New System.Drawing.Size(325, 20)
        Me.lblToStore.StylePriority.UseBorders = False
        Me.lblToStore.StylePriority.UseFont = False
        Me.lblToStore.StylePriority.UseTextAlignment = False
        Me.lblToStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel5.Location = New System.Drawing.Point(8, 83)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(108, 21)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "To Store            "
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel4.Location = New System.Drawing.Point(8, 58)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "From Store            "
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblFrmStore
        '
        Me.lblFrmStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblFrmStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblFrmStore.Location = New System.Drawing.Point(125, 58)
        Me.lblFrmStore.Name = "lblFrmStore"
        Me.lblFrmStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblFrmStore.Size = New System.Drawing.Size(325, 20)
        Me.lblFrmStore.StylePriority.UseBorders = False
        Me.lblFrmStore.StylePriority.UseFont = False
        Me.lblFrmStore.StylePriority.UseTextAlignment = False
        Me.lblFrmStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTOSeries
        '
        Me.lblTOSeries.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTOSeries.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTOSeries.Location = New System.Drawing.Point(125, 33)
        Me.lblTOSeries.Name = "lblTOSeries"
        Me.lblTOSeries.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTOSeries.Size = New System.Drawing.Size(208, 23)
        Me.lblTOSeries.StylePriority.UseBorders = False
        Me.lblTOSeries.StylePriority.UseFont = False
        Me.lblTOSeries.StylePriority.UseTextAlignment = False
        Me.lblTOSeries.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel3.Location = New System.Drawing.Point(8, 33)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Series                               "
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTONo
        '
        Me.lblTONo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTONo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTONo.Location = New System.Drawing.Point(125, 8)
        Me.lblTONo.Name = "lblTONo"
        Me.lblTONo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTONo.Size = New System.Drawing.Size(208, 23)
        Me.lblTONo.StylePriority.UseBorders = False
        Me.lblTONo.StylePriority.UseFont = False
        Me.lblTONo.StylePriority.UseTextAlignment = False
        Me.lblTONo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.XrLabel1.Location = New System.Drawing.Point(8, 8)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(108, 23)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Transfer Memo No "
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'CellHead
        '
        Me.CellHead.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.CellHead.CanShrink = True
        Me.CellHead.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellHead.Location = New System.Drawing.Point(283, 0)
        Me.CellHead.Multiline = True
        Me.CellHead.Name = "CellHead"
        Me.CellHead.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellHead.Size = New System.Drawing.Size(183, 108)
        Me.CellHead.StylePriority.UseBorders = False
        Me.CellHead.StylePriority.UseFont = False
        Me.CellHead.StylePriority.UseTextAlignment = False
        Me.CellHead.Text = "CellHead"
        Me.CellHead.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3})
        Me.ReportFooter.Height = 408
        Me.ReportFooter.KeepTogether = True
        Me.ReportFooter.Name = "ReportFooter"
        Me.ReportFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.ReportFooter.PageBreak = DevExpress.XtraReports.UI.PageBreak.AfterBand
        Me.ReportFooter.StylePriority.UsePadding = False
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable3.Size = New System.Drawing.Size(750, 400)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(750, 400)
        Me.XrTableRow5.StylePriority.UseBorders = False
        '
        'XrTableCell12
        '
        Me.XrTableCell12.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell12.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblTerms, Me.lblGreetings, Me.lblRemarks, Me.lblSign, Me.lblStatus, Me.lblMRPValue, Me.lblDLNo, Me.lblStrAddress, Me.lblStore, Me.lblTrDate, Me.lblTrNo, Me.lblCusAddress, Me.lblCusName, Me.XrLabel2})
        Me.XrTableCell12.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(750, 400)
        Me.XrTableCell12.StylePriority.UseBorderColor = False
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Text = "XrTableCell12"
        '
        'lblTerms
        '
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.lblTerms.Location = New System.Drawing.Point(8, 217)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(617, 70)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'lblGreetings
        '
        Me.lblGreetings.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblGreetings.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblGreetings.Location = New System.Drawing.Point(8, 300)
        Me.lblGreetings.Name = "lblGreetings"
        Me.lblGreetings.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblGreetings.Size = New System.Drawing.Size(647, 25)
        Me.lblGreetings.StylePriority.UseBorders = False
        Me.lblGreetings.StylePriority.UseFont = False
        Me.lblGreetings.StylePriority.UseTextAlignment = False
        Me.lblGreetings.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'lblRemarks
        '
        Me.lblRemarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblRemarks.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRemarks.Location = New System.Drawing.Point(8, 186)
        Me.lblRemarks.Multiline = True
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblRemarks.Size = New System.Drawing.Size(325, 19)
        Me.lblRemarks.StylePriority.UseBorders = False
        Me.lblRemarks.StylePriority.UseFont = False
        Me.lblRemarks.StylePriority.UseTextAlignment = False
        Me.lblRemarks.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSign
        '
        Me.lblSign.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSign.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSign.Location = New System.Drawing.Point(424, 342)
        Me.lblSign.Name = "lblSign"
        Me.lblSign.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSign.Size = New System.Drawing.Size(267, 25)
        Me.lblSign.StylePriority.UseBorders = False
        Me.lblSign.StylePriority.UseFont = False
        Me.lblSign.StylePriority.UseTextAlignment = False
        Me.lblSign.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStatus
        '
        Me.lblStatus.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblStatus.Location = New System.Drawing.Point(8, 158)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStatus.Size = New System.Drawing.Size(425, 25)
        Me.lblStatus.StylePriority.UseBorders = False
        Me.lblStatus.StylePriority.UseFont = False
        Me.lblStatus.StylePriority.UseTextAlignment = False
        Me.lblStatus.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblMRPValue
        '
        Me.lblMRPValue.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblMRPValue.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblMRPValue.Location = New System.Drawing.Point(8, 139)
        Me.lblMRPValue.Name = "lblMRPValue"
        Me.lblMRPValue.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblMRPValue.Size = New System.Drawing.Size(267, 17)
        Me.lblMRPValue.StylePriority.UseBorders = False
        Me.lblMRPValue.StylePriority.UseFont = False
        Me.lblMRPValue.StylePriority.UseTextAlignment = False
        Me.lblMRPValue.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblDLNo
        '
        Me.lblDLNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblDLNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblDLNo.Location = New System.Drawing.Point(8, 117)
        Me.lblDLNo.Name = "lblDLNo"
        Me.lblDLNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblDLNo.Size = New System.Drawing.Size(350, 17)
        Me.lblDLNo.StylePriority.UseBorders = False
        Me.lblDLNo.StylePriority.UseFont = False
        Me.lblDLNo.StylePriority.UseTextAlignment = False
        Me.lblDLNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStrAddress
        '
        Me.lblStrAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStrAddress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblStrAddress.Location = New System.Drawing.Point(8, 100)
        Me.lblStrAddress.Name = "lblStrAddress"
        Me.lblStrAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStrAddress.Size = New System.Drawing.Size(575, 17)
        Me.lblStrAddress.StylePriority.UseBorders = False
        Me.lblStrAddress.StylePriority.UseFont = False
        Me.lblStrAddress.StylePriority.UseTextAlignment = False
        Me.lblStrAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblStore
        '
        Me.lblStore.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStore.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblStore.Location = New System.Drawing.Point(8, 80)
        Me.lblStore.Name = "lblStore"
        Me.lblStore.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStore.Size = New System.Drawing.Size(350, 17)
        Me.lblStore.StylePriority.UseBorders = False
        Me.lblStore.StylePriority.UseFont = False
        Me.lblStore.StylePriority.UseTextAlignment = False
        Me.lblStore.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTrDate
        '
        Me.lblTrDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTrDate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTrDate.Location = New System.Drawing.Point(458, 17)
        Me.lblTrDate.Name = "lblTrDate"
        Me.lblTrDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTrDate.Size = New System.Drawing.Size(275, 20)
        Me.lblTrDate.StylePriority.UseBorders = False
        Me.lblTrDate.StylePriority.UseFont = False
        Me.lblTrDate.StylePriority.UseTextAlignment = False
        Me.lblTrDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblTrNo
        '
        Me.lblTrNo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTrNo.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblTrNo.Location = New System.Drawing.Point(8, 63)
        Me.lblTrNo.Name = "lblTrNo"
        Me.lblTrNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblTrNo.Size = New System.Drawing.Size(350, 17)
        Me.lblTrNo.StylePriority.UseBorders = False
        Me.lblTrNo.StylePriority.UseFont = False
        Me.lblTrNo.StylePriority.UseTextAlignment = False
        Me.lblTrNo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusAddress
        '
        Me.lblCusAddress.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusAddress.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCusAddress.Location = New System.Drawing.Point(8, 46)
        Me.lblCusAddress.Name = "lblCusAddress"
        Me.lblCusAddress.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusAddress.Size = New System.Drawing.Size(592, 17)
        Me.lblCusAddress.StylePriority.UseBorders = False
        Me.lblCusAddress.StylePriority.UseFont = False
        Me.lblCusAddress.StylePriority.UseTextAlignment = False
        Me.lblCusAddress.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblCusName
        '
        Me.lblCusName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblCusName.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblCusName.Location = New System.Drawing.Point(8, 29)
        Me.lblCusName.Name = "lblCusName"
        Me.lblCusName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblCusName.Size = New System.Drawing.Size(358, 17)
        Me.lblCusName.StylePriority.UseBorders = False
        Me.lblCusName.StylePriority.UseFont = False
        Me.lblCusName.StylePriority.UseTextAlignment = False
        Me.lblCusName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(8, 9)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(267, 18)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "ACKNOWLEDGEMENT"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.GroupHeader1.Height = 23
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.RepeatEveryPage = True
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.Color.Black
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(750, 23)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell6, Me.XrTableCell13, Me.XrTableCell8, Me.XrTableCell2, Me.XrTableCell1, Me.XrTableCell7, Me.CellMrpcaption, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(750, 23)
        Me.XrTableRow1.StylePriority.UseBorders = False
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(33, 23)
        Me.XrTableCell9.Text = "SNo"
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(33, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(218, 23)
        Me.XrTableCell6.StylePriority.UsePadding = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Product Name"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(251, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(107, 23)
        Me.XrTableCell13.Text = "EAN"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Location = New System.Drawing.Point(358, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(75, 23)
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Article"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.Color.Black
        Me.XrTableCell2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.BorderWidth = 1
        Me.XrTableCell2.Location = New System.Drawing.Point(433, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(92, 23)
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseBorderWidth = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Text = "Color"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Location = New System.Drawing.Point(525, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(42, 23)
        Me.XrTableCell1.Text = "Size"
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.BorderWidth = 1
        Me.XrTableCell7.Location = New System.Drawing.Point(567, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(50, 23)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseBorderWidth = False
        Me.XrTableCell7.StylePriority.UsePadding = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "Qty"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'CellMrpcaption
        '
        Me.CellMrpcaption.Location = New System.Drawing.Point(617, 0)
        Me.CellMrpcaption.Name = "CellMrpcaption"
        Me.CellMrpcaption.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellMrpcaption.Size = New System.Drawing.Size(58, 23)
        Me.CellMrpcaption.Text = "MRP"
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Location = New System.Drawing.Point(675, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(75, 23)
        Me.XrTableCell3.StylePriority.UseTextAlignment = False
        Me.XrTableCell3.Text = "Amount"
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.tblTotal})
        Me.GroupFooter1.GroupUnion = DevExpress.XtraReports.UI.GroupFooterUnion.WithLastDetail
        Me.GroupFooter1.Height = 25
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'tblTotal
        '
        Me.tblTotal.BorderColor = System.Drawing.Color.Black
        Me.tblTotal.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.tblTotal.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblTotal.Location = New System.Drawing.Point(0, 0)
        Me.tblTotal.Name = "tblTotal"
        Me.tblTotal.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.tblTotal.Size = New System.Drawing.Size(750, 25)
        Me.tblTotal.StylePriority.UseBorderColor = False
        Me.tblTotal.StylePriority.UseBorders = False
        Me.tblTotal.StylePriority.UseFont = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.BorderColor = System.Drawing.Color.Black
        Me.XrTableRow3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cellTotalQty, Me.cellTotalAmount})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(750, 25)
        Me.XrTableRow3.StylePriority.UseBorderColor = False
        Me.XrTableRow3.StylePriority.UseBorders = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(567, 25)
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Total"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellTotalQty
        '
        Me.cellTotalQty.BorderColor = System.Drawing.Color.Black
        Me.cellTotalQty.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalQty.BorderWidth = 1
        Me.cellTotalQty.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTotalQty.Location = New System.Drawing.Point(567, 0)
        Me.cellTotalQty.Name = "cellTotalQty"
        Me.cellTotalQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalQty.Size = New System.Drawing.Size(50, 25)
        Me.cellTotalQty.StylePriority.UseBorderColor = False
        Me.cellTotalQty.StylePriority.UseBorders = False
        Me.cellTotalQty.StylePriority.UseBorderWidth = False
        Me.cellTotalQty.StylePriority.UseFont = False
        Me.cellTotalQty.StylePriority.UseTextAlignment = False
        XrSummary1.FormatString = "{0:#.00}"
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Report
        Me.cellTotalQty.Summary = XrSummary1
        Me.cellTotalQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellTotalAmount
        '
        Me.cellTotalAmount.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellTotalAmount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.cellTotalAmount.Location = New System.Drawing.Point(617, 0)
        Me.cellTotalAmount.Name = "cellTotalAmount"
        Me.cellTotalAmount.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellTotalAmount.Size = New System.Drawing.Size(133, 25)
        Me.cellTotalAmount.StylePriority.UseBorders = False
        Me.cellTotalAmount.StylePriority.UseFont = False
        Me.cellTotalAmount.StylePriority.UseTextAlignment = False
        XrSummary2.FormatString = "{0:#.00}"
        Me.cellTotalAmount.Summary = XrSummary2
        Me.cellTotalAmount.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'Precision
        '
        Me.Precision.Name = "Precision"
        Me.Precision.Value = ""
        '
        'XtraNorneno
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.ReportHeader, Me.ReportFooter, Me.GroupHeader1, Me.GroupFooter1})
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Margins = New System.Drawing.Printing.Margins(55, 16, 100, 55)
        Me.PageHeight = 1169
        Me.PageWidth = 827
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.Precision})
        Me.Version = "8.2"
        CType(Me.tblProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents tblProduct As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellSNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellColor As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellMRP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellEAN As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellSize As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents lblToStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblFrmStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTOSeries As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTONo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTODate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTrDate As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStrAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblTrNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCusAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblCusName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblGreetings As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSign As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblRemarks As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStatus As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblMRPValue As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblDLNo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents tblTotal As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellTotalAmount As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellMrpcaption As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellPName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellArticle As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents Precision As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellHead As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellToAddress1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellToStoreName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellToPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellFromStore As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellFromAddress As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents cellFromPhone As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTerms As DevExpress.XtraReports.UI.XRRichText
End Class
