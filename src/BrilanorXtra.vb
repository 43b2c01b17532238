Imports DevExpress.XtraReports.UI
Partial Public Class BrilanorXtra
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.xrHeaderTable = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl7REremarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl7LEremarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl7Remarks = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl6cell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RightEyeColName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6RVal9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow15 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl6Cell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LeftEyeColName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl6LVal9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrlblRE = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrlblLE = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl5RColName1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RColName2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RColName3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RColName4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LColName1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LColName2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LColName3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LColName4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl5RDColVal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RDColVal2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RDColVal3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RDColVal4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LDColVal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LDColVal2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LDColVal3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LDColVal4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl5RRColVal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RRColVal2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RRColVal3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5RRColVal4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LRColVal1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LRColVal2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LRColVal3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl5LRColVal4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTable4Cell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4Cell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl4CusFirstName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTable4Cell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4Cell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTblDocName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTable3Cell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3Cell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl3OrderNo = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTable3Cell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3Cell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl3Date = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl2Cell1Address = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl2Cell2Phone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrTableRow16 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl6Cell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow17 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTbl2Cell1ClientName = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable8 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow18 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow19 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow20 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow21 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTbl4CustomerPhone = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrlblLastName = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Height = 0
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        Me.PageHeader.Height = 616
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable1
        '
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.BorderWidth = 2
        Me.XrTable1.Location = New System.Drawing.Point(2, 2)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(724, 605)
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseBorderWidth = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.xrHeaderTable})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(724, 605)
        '
        'xrHeaderTable
        '
        Me.xrHeaderTable.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.xrHeaderTable.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel5, Me.XrlblLastName, Me.XrLabel3, Me.XrTable8, Me.XrTable7, Me.XrTable6, Me.XrlblRE, Me.XrLabel4, Me.XrlblLE, Me.XrLabel2, Me.XrLabel1, Me.XrTable5, Me.XrTable4, Me.XrTable3, Me.XrTable2, Me.XrLabel6, Me.XrLabel7})
        Me.xrHeaderTable.Location = New System.Drawing.Point(0, 0)
        Me.xrHeaderTable.Name = "xrHeaderTable"
        Me.xrHeaderTable.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.xrHeaderTable.Size = New System.Drawing.Size(724, 605)
        Me.xrHeaderTable.StylePriority.UseBorders = False
        '
        'XrTable7
        '
        Me.XrTable7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable7.Location = New System.Drawing.Point(2, 402)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow12, Me.XrTableRow13, Me.XrTableRow14})
        Me.XrTable7.Size = New System.Drawing.Size(710, 75)
        Me.XrTable7.StylePriority.UseBorders = False
        Me.XrTable7.StylePriority.UseFont = False
        Me.XrTable7.StylePriority.UseTextAlignment = False
        Me.XrTable7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTbl7REremarks})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(710, 25)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(98, 25)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.Text = "RE Remarks"
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Location = New System.Drawing.Point(98, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(11, 25)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.Text = ":"
        '
        'XrTbl7REremarks
        '
        Me.XrTbl7REremarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTbl7REremarks.Location = New System.Drawing.Point(109, 0)
        Me.XrTbl7REremarks.Name = "XrTbl7REremarks"
        Me.XrTbl7REremarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl7REremarks.Size = New System.Drawing.Size(601, 25)
        Me.XrTbl7REremarks.StylePriority.UseBorders = False
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTbl7LEremarks})
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Size = New System.Drawing.Size(710, 25)
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Size = New System.Drawing.Size(98, 25)
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Text = "LE Remarks"
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Location = New System.Drawing.Point(98, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(11, 25)
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.Text = ":"
        '
        'XrTbl7LEremarks
        '
        Me.XrTbl7LEremarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTbl7LEremarks.Location = New System.Drawing.Point(109, 0)
        Me.XrTbl7LEremarks.Name = "XrTbl7LEremarks"
        Me.XrTbl7LEremarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl7LEremarks.Size = New System.Drawing.Size(601, 25)
        Me.XrTbl7LEremarks.StylePriority.UseBorders = False
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8, Me.XrTbl7Remarks})
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Size = New System.Drawing.Size(710, 25)
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell7.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.Size = New System.Drawing.Size(98, 25)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "Remarks"
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Location = New System.Drawing.Point(98, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(11, 25)
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.Text = ":"
        '
        'XrTbl7Remarks
        '
        Me.XrTbl7Remarks.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTbl7Remarks.Location = New System.Drawing.Point(109, 0)
        Me.XrTbl7Remarks.Name = "XrTbl7Remarks"
        Me.XrTbl7Remarks.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl7Remarks.Size = New System.Drawing.Size(601, 25)
        Me.XrTbl7Remarks.StylePriority.UseBorders = False
        '
        'XrTable6
        '
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.BorderWidth = 1
        Me.XrTable6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.Location = New System.Drawing.Point(2, 325)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow16, Me.XrTableRow11, Me.XrTableRow15})
        Me.XrTable6.Size = New System.Drawing.Size(720, 75)
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseBorderWidth = False
        Me.XrTable6.StylePriority.UseFont = False
        Me.XrTable6.StylePriority.UseTextAlignment = False
        Me.XrTable6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl6cell1, Me.XrTbl6RightEyeColName, Me.XrTbl6RVal1, Me.XrTbl6RVal2, Me.XrTbl6RVal3, Me.XrTbl6RVal4, Me.XrTbl6RVal5, Me.XrTbl6RVal6, Me.XrTbl6RVal7, Me.XrTbl6RVal8, Me.XrTbl6RVal9})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(720, 25)
        '
        'XrTbl6cell1
        '
        Me.XrTbl6cell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTbl6cell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl6cell1.Name = "XrTbl6cell1"
        Me.XrTbl6cell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6cell1.Size = New System.Drawing.Size(70, 25)
        Me.XrTbl6cell1.StylePriority.UseBorders = False
        Me.XrTbl6cell1.Text = "Distance"
        '
        'XrTbl6RightEyeColName
        '
        Me.XrTbl6RightEyeColName.Location = New System.Drawing.Point(70, 0)
        Me.XrTbl6RightEyeColName.Name = "XrTbl6RightEyeColName"
        Me.XrTbl6RightEyeColName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RightEyeColName.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal1
        '
        Me.XrTbl6RVal1.Location = New System.Drawing.Point(135, 0)
        Me.XrTbl6RVal1.Name = "XrTbl6RVal1"
        Me.XrTbl6RVal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal1.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal2
        '
        Me.XrTbl6RVal2.Location = New System.Drawing.Point(200, 0)
        Me.XrTbl6RVal2.Name = "XrTbl6RVal2"
        Me.XrTbl6RVal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal2.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal3
        '
        Me.XrTbl6RVal3.Location = New System.Drawing.Point(265, 0)
        Me.XrTbl6RVal3.Name = "XrTbl6RVal3"
        Me.XrTbl6RVal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal3.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal4
        '
        Me.XrTbl6RVal4.Location = New System.Drawing.Point(330, 0)
        Me.XrTbl6RVal4.Name = "XrTbl6RVal4"
        Me.XrTbl6RVal4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal4.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal5
        '
        Me.XrTbl6RVal5.Location = New System.Drawing.Point(395, 0)
        Me.XrTbl6RVal5.Name = "XrTbl6RVal5"
        Me.XrTbl6RVal5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal5.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal6
        '
        Me.XrTbl6RVal6.Location = New System.Drawing.Point(460, 0)
        Me.XrTbl6RVal6.Name = "XrTbl6RVal6"
        Me.XrTbl6RVal6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal6.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal7
        '
        Me.XrTbl6RVal7.Location = New System.Drawing.Point(525, 0)
        Me.XrTbl6RVal7.Name = "XrTbl6RVal7"
        Me.XrTbl6RVal7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal7.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal8
        '
        Me.XrTbl6RVal8.Location = New System.Drawing.Point(590, 0)
        Me.XrTbl6RVal8.Name = "XrTbl6RVal8"
        Me.XrTbl6RVal8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal8.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6RVal9
        '
        Me.XrTbl6RVal9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTbl6RVal9.Location = New System.Drawing.Point(655, 0)
        Me.XrTbl6RVal9.Name = "XrTbl6RVal9"
        Me.XrTbl6RVal9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6RVal9.Size = New System.Drawing.Size(65, 25)
        Me.XrTbl6RVal9.StylePriority.UseBorders = False
        '
        'XrTableRow15
        '
        Me.XrTableRow15.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl6Cell2, Me.XrTbl6LeftEyeColName, Me.XrTbl6LVal1, Me.XrTbl6LVal2, Me.XrTbl6LVal3, Me.XrTbl6LVal4, Me.XrTbl6LVal5, Me.XrTbl6LVal6, Me.XrTbl6LVal7, Me.XrTbl6LVal8, Me.XrTbl6LVal9})
        Me.XrTableRow15.Name = "XrTableRow15"
        Me.XrTableRow15.Size = New System.Drawing.Size(720, 25)
        '
        'XrTbl6Cell2
        '
        Me.XrTbl6Cell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTbl6Cell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl6Cell2.Name = "XrTbl6Cell2"
        Me.XrTbl6Cell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6Cell2.Size = New System.Drawing.Size(70, 25)
        Me.XrTbl6Cell2.StylePriority.UseBorders = False
        Me.XrTbl6Cell2.Text = "Reading"
        '
        'XrTbl6LeftEyeColName
        '
        Me.XrTbl6LeftEyeColName.Location = New System.Drawing.Point(70, 0)
        Me.XrTbl6LeftEyeColName.Name = "XrTbl6LeftEyeColName"
        Me.XrTbl6LeftEyeColName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LeftEyeColName.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal1
        '
        Me.XrTbl6LVal1.Location = New System.Drawing.Point(135, 0)
        Me.XrTbl6LVal1.Name = "XrTbl6LVal1"
        Me.XrTbl6LVal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal1.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal2
        '
        Me.XrTbl6LVal2.Location = New System.Drawing.Point(200, 0)
        Me.XrTbl6LVal2.Name = "XrTbl6LVal2"
        Me.XrTbl6LVal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal2.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal3
        '
        Me.XrTbl6LVal3.Location = New System.Drawing.Point(265, 0)
        Me.XrTbl6LVal3.Name = "XrTbl6LVal3"
        Me.XrTbl6LVal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal3.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal4
        '
        Me.XrTbl6LVal4.Location = New System.Drawing.Point(330, 0)
        Me.XrTbl6LVal4.Name = "XrTbl6LVal4"
        Me.XrTbl6LVal4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal4.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal5
        '
        Me.XrTbl6LVal5.Location = New System.Drawing.Point(395, 0)
        Me.XrTbl6LVal5.Name = "XrTbl6LVal5"
        Me.XrTbl6LVal5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal5.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal6
        '
        Me.XrTbl6LVal6.Location = New System.Drawing.Point(460, 0)
        Me.XrTbl6LVal6.Name = "XrTbl6LVal6"
        Me.XrTbl6LVal6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal6.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal7
        '
        Me.XrTbl6LVal7.Location = New System.Drawing.Point(525, 0)
        Me.XrTbl6LVal7.Name = "XrTbl6LVal7"
        Me.XrTbl6LVal7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal7.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal8
        '
        Me.XrTbl6LVal8.Location = New System.Drawing.Point(590, 0)
        Me.XrTbl6LVal8.Name = "XrTbl6LVal8"
        Me.XrTbl6LVal8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal8.Size = New System.Drawing.Size(65, 25)
        '
        'XrTbl6LVal9
        '
        Me.XrTbl6LVal9.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTbl6LVal9.Location = New System.Drawing.Point(655, 0)
        Me.XrTbl6LVal9.Name = "XrTbl6LVal9"
        Me.XrTbl6LVal9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6LVal9.Size = New System.Drawing.Size(65, 25)
        Me.XrTbl6LVal9.StylePriority.UseBorders = False
        '
        'XrlblRE
        '
        Me.XrlblRE.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrlblRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrlblRE.Location = New System.Drawing.Point(2, 215)
        Me.XrlblRE.Name = "XrlblRE"
        Me.XrlblRE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrlblRE.Size = New System.Drawing.Size(80, 17)
        Me.XrlblRE.StylePriority.UseBorders = False
        Me.XrlblRE.StylePriority.UseFont = False
        Me.XrlblRE.StylePriority.UseTextAlignment = False
        Me.XrlblRE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel4.BorderWidth = 1
        Me.XrLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.Location = New System.Drawing.Point(2, 200)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.Size = New System.Drawing.Size(80, 15)
        Me.XrLabel4.StylePriority.UseBorders = False
        Me.XrLabel4.StylePriority.UseBorderWidth = False
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.StylePriority.UseTextAlignment = False
        Me.XrLabel4.Text = "ADD"
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrlblLE
        '
        Me.XrlblLE.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrlblLE.BorderWidth = 1
        Me.XrlblLE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrlblLE.Location = New System.Drawing.Point(2, 232)
        Me.XrlblLE.Name = "XrlblLE"
        Me.XrlblLE.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrlblLE.Size = New System.Drawing.Size(80, 16)
        Me.XrlblLE.StylePriority.UseBorders = False
        Me.XrlblLE.StylePriority.UseBorderWidth = False
        Me.XrlblLE.StylePriority.UseFont = False
        Me.XrlblLE.StylePriority.UseTextAlignment = False
        Me.XrlblLE.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrLabel2.BorderWidth = 1
        Me.XrLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(402, 200)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(320, 25)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseBorderWidth = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "LEFT EYE"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.BorderWidth = 1
        Me.XrLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(82, 200)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(320, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseBorderWidth = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "RIGHT EYE"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable5
        '
        Me.XrTable5.BorderWidth = 1
        Me.XrTable5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(82, 225)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8, Me.XrTableRow10, Me.XrTableRow9})
        Me.XrTable5.Size = New System.Drawing.Size(640, 75)
        Me.XrTable5.StylePriority.UseBorderWidth = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl5RColName1, Me.XrTbl5RColName2, Me.XrTbl5RColName3, Me.XrTbl5RColName4, Me.XrTbl5LColName1, Me.XrTbl5LColName2, Me.XrTbl5LColName3, Me.XrTbl5LColName4})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(640, 25)
        '
        'XrTbl5RColName1
        '
        Me.XrTbl5RColName1.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl5RColName1.Name = "XrTbl5RColName1"
        Me.XrTbl5RColName1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RColName1.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RColName2
        '
        Me.XrTbl5RColName2.Location = New System.Drawing.Point(80, 0)
        Me.XrTbl5RColName2.Name = "XrTbl5RColName2"
        Me.XrTbl5RColName2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RColName2.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RColName3
        '
        Me.XrTbl5RColName3.Location = New System.Drawing.Point(160, 0)
        Me.XrTbl5RColName3.Name = "XrTbl5RColName3"
        Me.XrTbl5RColName3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RColName3.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RColName4
        '
        Me.XrTbl5RColName4.Location = New System.Drawing.Point(240, 0)
        Me.XrTbl5RColName4.Name = "XrTbl5RColName4"
        Me.XrTbl5RColName4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RColName4.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LColName1
        '
        Me.XrTbl5LColName1.Location = New System.Drawing.Point(320, 0)
        Me.XrTbl5LColName1.Name = "XrTbl5LColName1"
        Me.XrTbl5LColName1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LColName1.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LColName2
        '
        Me.XrTbl5LColName2.Location = New System.Drawing.Point(400, 0)
        Me.XrTbl5LColName2.Name = "XrTbl5LColName2"
        Me.XrTbl5LColName2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LColName2.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LColName3
        '
        Me.XrTbl5LColName3.Location = New System.Drawing.Point(480, 0)
        Me.XrTbl5LColName3.Name = "XrTbl5LColName3"
        Me.XrTbl5LColName3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LColName3.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LColName4
        '
        Me.XrTbl5LColName4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTbl5LColName4.Location = New System.Drawing.Point(560, 0)
        Me.XrTbl5LColName4.Name = "XrTbl5LColName4"
        Me.XrTbl5LColName4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LColName4.Size = New System.Drawing.Size(80, 25)
        Me.XrTbl5LColName4.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl5RDColVal1, Me.XrTbl5RDColVal2, Me.XrTbl5RDColVal3, Me.XrTbl5RDColVal4, Me.XrTbl5LDColVal1, Me.XrTbl5LDColVal2, Me.XrTbl5LDColVal3, Me.XrTbl5LDColVal4})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(640, 25)
        '
        'XrTbl5RDColVal1
        '
        Me.XrTbl5RDColVal1.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl5RDColVal1.Name = "XrTbl5RDColVal1"
        Me.XrTbl5RDColVal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RDColVal1.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RDColVal2
        '
        Me.XrTbl5RDColVal2.Location = New System.Drawing.Point(80, 0)
        Me.XrTbl5RDColVal2.Name = "XrTbl5RDColVal2"
        Me.XrTbl5RDColVal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RDColVal2.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RDColVal3
        '
        Me.XrTbl5RDColVal3.Location = New System.Drawing.Point(160, 0)
        Me.XrTbl5RDColVal3.Name = "XrTbl5RDColVal3"
        Me.XrTbl5RDColVal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RDColVal3.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RDColVal4
        '
        Me.XrTbl5RDColVal4.Location = New System.Drawing.Point(240, 0)
        Me.XrTbl5RDColVal4.Name = "XrTbl5RDColVal4"
        Me.XrTbl5RDColVal4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RDColVal4.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LDColVal1
        '
        Me.XrTbl5LDColVal1.Location = New System.Drawing.Point(320, 0)
        Me.XrTbl5LDColVal1.Name = "XrTbl5LDColVal1"
        Me.XrTbl5LDColVal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LDColVal1.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LDColVal2
        '
        Me.XrTbl5LDColVal2.Location = New System.Drawing.Point(400, 0)
        Me.XrTbl5LDColVal2.Name = "XrTbl5LDColVal2"
        Me.XrTbl5LDColVal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LDColVal2.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LDColVal3
        '
        Me.XrTbl5LDColVal3.Location = New System.Drawing.Point(480, 0)
        Me.XrTbl5LDColVal3.Name = "XrTbl5LDColVal3"
        Me.XrTbl5LDColVal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LDColVal3.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LDColVal4
        '
        Me.XrTbl5LDColVal4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTbl5LDColVal4.Location = New System.Drawing.Point(560, 0)
        Me.XrTbl5LDColVal4.Name = "XrTbl5LDColVal4"
        Me.XrTbl5LDColVal4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LDColVal4.Size = New System.Drawing.Size(80, 25)
        Me.XrTbl5LDColVal4.StylePriority.UseBorders = False
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl5RRColVal1, Me.XrTbl5RRColVal2, Me.XrTbl5RRColVal3, Me.XrTbl5RRColVal4, Me.XrTbl5LRColVal1, Me.XrTbl5LRColVal2, Me.XrTbl5LRColVal3, Me.XrTbl5LRColVal4})
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Size = New System.Drawing.Size(640, 25)
        '
        'XrTbl5RRColVal1
        '
        Me.XrTbl5RRColVal1.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl5RRColVal1.Name = "XrTbl5RRColVal1"
        Me.XrTbl5RRColVal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RRColVal1.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RRColVal2
        '
        Me.XrTbl5RRColVal2.Location = New System.Drawing.Point(80, 0)
        Me.XrTbl5RRColVal2.Name = "XrTbl5RRColVal2"
        Me.XrTbl5RRColVal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RRColVal2.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RRColVal3
        '
        Me.XrTbl5RRColVal3.Location = New System.Drawing.Point(160, 0)
        Me.XrTbl5RRColVal3.Name = "XrTbl5RRColVal3"
        Me.XrTbl5RRColVal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RRColVal3.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5RRColVal4
        '
        Me.XrTbl5RRColVal4.Location = New System.Drawing.Point(240, 0)
        Me.XrTbl5RRColVal4.Name = "XrTbl5RRColVal4"
        Me.XrTbl5RRColVal4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5RRColVal4.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LRColVal1
        '
        Me.XrTbl5LRColVal1.Location = New System.Drawing.Point(320, 0)
        Me.XrTbl5LRColVal1.Name = "XrTbl5LRColVal1"
        Me.XrTbl5LRColVal1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LRColVal1.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LRColVal2
        '
        Me.XrTbl5LRColVal2.Location = New System.Drawing.Point(400, 0)
        Me.XrTbl5LRColVal2.Name = "XrTbl5LRColVal2"
        Me.XrTbl5LRColVal2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LRColVal2.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LRColVal3
        '
        Me.XrTbl5LRColVal3.Location = New System.Drawing.Point(480, 0)
        Me.XrTbl5LRColVal3.Name = "XrTbl5LRColVal3"
        Me.XrTbl5LRColVal3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LRColVal3.Size = New System.Drawing.Size(80, 25)
        '
        'XrTbl5LRColVal4
        '
        Me.XrTbl5LRColVal4.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTbl5LRColVal4.Location = New System.Drawing.Point(560, 0)
        Me.XrTbl5LRColVal4.Name = "XrTbl5LRColVal4"
        Me.XrTbl5LRColVal4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl5LRColVal4.Size = New System.Drawing.Size(80, 25)
        Me.XrTbl5LRColVal4.StylePriority.UseBorders = False
        '
        'XrTable4
        '
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(170, 100)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow21, Me.XrTableRow7})
        Me.XrTable4.Size = New System.Drawing.Size(270, 75)
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTable4Cell1, Me.XrTable4Cell2, Me.XrTbl4CusFirstName})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(270, 25)
        '
        'XrTable4Cell1
        '
        Me.XrTable4Cell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4Cell1.Name = "XrTable4Cell1"
        Me.XrTable4Cell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable4Cell1.Size = New System.Drawing.Size(65, 25)
        Me.XrTable4Cell1.Text = "First Name"
        '
        'XrTable4Cell2
        '
        Me.XrTable4Cell2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4Cell2.Location = New System.Drawing.Point(65, 0)
        Me.XrTable4Cell2.Name = "XrTable4Cell2"
        Me.XrTable4Cell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable4Cell2.Size = New System.Drawing.Size(10, 25)
        Me.XrTable4Cell2.StylePriority.UseFont = False
        Me.XrTable4Cell2.Text = ":"
        '
        'XrTbl4CusFirstName
        '
        Me.XrTbl4CusFirstName.Location = New System.Drawing.Point(75, 0)
        Me.XrTbl4CusFirstName.Name = "XrTbl4CusFirstName"
        Me.XrTbl4CusFirstName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl4CusFirstName.Size = New System.Drawing.Size(195, 25)
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTable4Cell4, Me.XrTable4Cell5, Me.XrTblDocName})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(270, 25)
        '
        'XrTable4Cell4
        '
        Me.XrTable4Cell4.Location = New System.Drawing.Point(0, 0)
        Me.XrTable4Cell4.Name = "XrTable4Cell4"
        Me.XrTable4Cell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable4Cell4.Size = New System.Drawing.Size(65, 25)
        Me.XrTable4Cell4.Text = "Doctor/RX"
        '
        'XrTable4Cell5
        '
        Me.XrTable4Cell5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4Cell5.Location = New System.Drawing.Point(65, 0)
        Me.XrTable4Cell5.Name = "XrTable4Cell5"
        Me.XrTable4Cell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable4Cell5.Size = New System.Drawing.Size(10, 25)
        Me.XrTable4Cell5.StylePriority.UseFont = False
        Me.XrTable4Cell5.Text = ":"
        '
        'XrTblDocName
        '
        Me.XrTblDocName.Location = New System.Drawing.Point(75, 0)
        Me.XrTblDocName.Name = "XrTblDocName"
        Me.XrTblDocName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTblDocName.Size = New System.Drawing.Size(195, 25)
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.Location = New System.Drawing.Point(2, 100)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow5})
        Me.XrTable3.Size = New System.Drawing.Size(160, 50)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTable3Cell1, Me.XrTable3Cell3, Me.XrTbl3OrderNo})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(160, 25)
        '
        'XrTable3Cell1
        '
        Me.XrTable3Cell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3Cell1.Name = "XrTable3Cell1"
        Me.XrTable3Cell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable3Cell1.Size = New System.Drawing.Size(60, 25)
        Me.XrTable3Cell1.Text = "Order No"
        '
        'XrTable3Cell3
        '
        Me.XrTable3Cell3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3Cell3.Location = New System.Drawing.Point(60, 0)
        Me.XrTable3Cell3.Name = "XrTable3Cell3"
        Me.XrTable3Cell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable3Cell3.Size = New System.Drawing.Size(10, 25)
        Me.XrTable3Cell3.StylePriority.UseFont = False
        Me.XrTable3Cell3.Text = ":"
        '
        'XrTbl3OrderNo
        '
        Me.XrTbl3OrderNo.Location = New System.Drawing.Point(70, 0)
        Me.XrTbl3OrderNo.Name = "XrTbl3OrderNo"
        Me.XrTbl3OrderNo.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl3OrderNo.Size = New System.Drawing.Size(90, 25)
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTable3Cell2, Me.XrTable3Cell4, Me.XrTbl3Date})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(160, 25)
        '
        'XrTable3Cell2
        '
        Me.XrTable3Cell2.Location = New System.Drawing.Point(0, 0)
        Me.XrTable3Cell2.Name = "XrTable3Cell2"
        Me.XrTable3Cell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable3Cell2.Size = New System.Drawing.Size(60, 25)
        Me.XrTable3Cell2.Text = "Date"
        '
        'XrTable3Cell4
        '
        Me.XrTable3Cell4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3Cell4.Location = New System.Drawing.Point(60, 0)
        Me.XrTable3Cell4.Name = "XrTable3Cell4"
        Me.XrTable3Cell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTable3Cell4.Size = New System.Drawing.Size(10, 25)
        Me.XrTable3Cell4.StylePriority.UseFont = False
        Me.XrTable3Cell4.Text = ":"
        '
        'XrTbl3Date
        '
        Me.XrTbl3Date.Location = New System.Drawing.Point(70, 0)
        Me.XrTbl3Date.Name = "XrTbl3Date"
        Me.XrTbl3Date.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl3Date.Size = New System.Drawing.Size(90, 25)
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.Location = New System.Drawing.Point(2, 2)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow17, Me.XrTableRow2, Me.XrTableRow3})
        Me.XrTable2.Size = New System.Drawing.Size(715, 75)
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl2Cell1Address})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Size = New System.Drawing.Size(715, 25)
        '
        'XrTbl2Cell1Address
        '
        Me.XrTbl2Cell1Address.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl2Cell1Address.Name = "XrTbl2Cell1Address"
        Me.XrTbl2Cell1Address.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl2Cell1Address.Size = New System.Drawing.Size(715, 25)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl2Cell2Phone})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(715, 25)
        '
        'XrTbl2Cell2Phone
        '
        Me.XrTbl2Cell2Phone.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl2Cell2Phone.Name = "XrTbl2Cell2Phone"
        Me.XrTbl2Cell2Phone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl2Cell2Phone.Size = New System.Drawing.Size(715, 25)
        '
        'XrLabel6
        '
        Me.XrLabel6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel6.BorderWidth = 1
        Me.XrLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.Location = New System.Drawing.Point(2, 248)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel6.Size = New System.Drawing.Size(80, 25)
        Me.XrLabel6.StylePriority.UseBorders = False
        Me.XrLabel6.StylePriority.UseBorderWidth = False
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.StylePriority.UseTextAlignment = False
        Me.XrLabel6.Text = "Distance"
        Me.XrLabel6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrLabel7
        '
        Me.XrLabel7.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrLabel7.BorderWidth = 1
        Me.XrLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.Location = New System.Drawing.Point(2, 273)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel7.Size = New System.Drawing.Size(80, 25)
        Me.XrLabel7.StylePriority.UseBorders = False
        Me.XrLabel7.StylePriority.UseBorderWidth = False
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.StylePriority.UseTextAlignment = False
        Me.XrLabel7.Text = "Reading"
        Me.XrLabel7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTableRow16
        '
        Me.XrTableRow16.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl6Cell3, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11, Me.XrTableCell12, Me.XrTableCell13, Me.XrTableCell14, Me.XrTableCell15, Me.XrTableCell16, Me.XrTableCell17})
        Me.XrTableRow16.Name = "XrTableRow16"
        Me.XrTableRow16.Size = New System.Drawing.Size(720, 25)
        '
        'XrTbl6Cell3
        '
        Me.XrTbl6Cell3.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTbl6Cell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl6Cell3.Name = "XrTbl6Cell3"
        Me.XrTbl6Cell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl6Cell3.Size = New System.Drawing.Size(135, 25)
        Me.XrTbl6Cell3.StylePriority.UseBorders = False
        Me.XrTbl6Cell3.StylePriority.UseTextAlignment = False
        Me.XrTbl6Cell3.Text = "CONTACT LENSE"
        Me.XrTbl6Cell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Location = New System.Drawing.Point(135, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell9.Text = "K1-H"
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(200, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell10.Text = "K2-V"
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Location = New System.Drawing.Point(265, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell11.Text = "B.C"
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Location = New System.Drawing.Point(330, 0)
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell12.Text = "DIA"
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Location = New System.Drawing.Point(395, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell13.Text = "O.REF"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Location = New System.Drawing.Point(460, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell14.Text = "SPH"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Location = New System.Drawing.Point(525, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell15.Text = "CYL"
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(590, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell16.Text = "AXIS"
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Location = New System.Drawing.Point(655, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Text = "VA"
        '
        'XrTableRow17
        '
        Me.XrTableRow17.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTbl2Cell1ClientName})
        Me.XrTableRow17.Name = "XrTableRow17"
        Me.XrTableRow17.Size = New System.Drawing.Size(715, 25)
        '
        'XrTbl2Cell1ClientName
        '
        Me.XrTbl2Cell1ClientName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTbl2Cell1ClientName.Location = New System.Drawing.Point(0, 0)
        Me.XrTbl2Cell1ClientName.Name = "XrTbl2Cell1ClientName"
        Me.XrTbl2Cell1ClientName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl2Cell1ClientName.Size = New System.Drawing.Size(715, 25)
        Me.XrTbl2Cell1ClientName.StylePriority.UseFont = False
        Me.XrTbl2Cell1ClientName.Text = "BRILANOR OPTICS"
        '
        'XrTable8
        '
        Me.XrTable8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable8.Location = New System.Drawing.Point(415, 500)
        Me.XrTable8.Name = "XrTable8"
        Me.XrTable8.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow18, Me.XrTableRow19, Me.XrTableRow20})
        Me.XrTable8.Size = New System.Drawing.Size(300, 75)
        Me.XrTable8.StylePriority.UseBorders = False
        Me.XrTable8.StylePriority.UseFont = False
        Me.XrTable8.StylePriority.UseTextAlignment = False
        Me.XrTable8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'XrTableRow18
        '
        Me.XrTableRow18.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        Me.XrTableRow18.Name = "XrTableRow18"
        Me.XrTableRow18.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(300, 25)
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.Text = "FOR BRILANOR OPTICS"
        '
        'XrTableRow19
        '
        Me.XrTableRow19.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6})
        Me.XrTableRow19.Name = "XrTableRow19"
        Me.XrTableRow19.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableRow20
        '
        Me.XrTableRow20.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18})
        Me.XrTableRow20.Name = "XrTableRow20"
        Me.XrTableRow20.Size = New System.Drawing.Size(300, 25)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(300, 25)
        Me.XrTableCell18.StylePriority.UseFont = False
        Me.XrTableCell18.Text = "Authorised Signatory"
        '
        'XrTableRow21
        '
        Me.XrTableRow21.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19, Me.XrTableCell20, Me.XrTbl4CustomerPhone})
        Me.XrTableRow21.Name = "XrTableRow21"
        Me.XrTableRow21.Size = New System.Drawing.Size(270, 25)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(65, 25)
        Me.XrTableCell19.Text = "Phone"
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell20.Location = New System.Drawing.Point(65, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(10, 25)
        Me.XrTableCell20.StylePriority.UseFont = False
        Me.XrTableCell20.Text = ":"
        '
        'XrTbl4CustomerPhone
        '
        Me.XrTbl4CustomerPhone.Location = New System.Drawing.Point(75, 0)
        Me.XrTbl4CustomerPhone.Name = "XrTbl4CustomerPhone"
        Me.XrTbl4CustomerPhone.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTbl4CustomerPhone.Size = New System.Drawing.Size(195, 25)
        '
        'XrLabel3
        '
        Me.XrLabel3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.Location = New System.Drawing.Point(448, 100)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.Size = New System.Drawing.Size(65, 25)
        Me.XrLabel3.StylePriority.UseBorders = False
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.StylePriority.UseTextAlignment = False
        Me.XrLabel3.Text = "Last Name"
        Me.XrLabel3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrlblLastName
        '
        Me.XrlblLastName.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrlblLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrlblLastName.Location = New System.Drawing.Point(524, 100)
        Me.XrlblLastName.Name = "XrlblLastName"
        Me.XrlblLastName.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrlblLastName.Size = New System.Drawing.Size(150, 25)
        Me.XrlblLastName.StylePriority.UseBorders = False
        Me.XrlblLastName.StylePriority.UseFont = False
        Me.XrlblLastName.StylePriority.UseTextAlignment = False
        Me.XrlblLastName.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.Location = New System.Drawing.Point(514, 100)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel5.Size = New System.Drawing.Size(10, 25)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = ":"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'BrilanorXtra
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Margins = New System.Drawing.Printing.Margins(100, 8, 100, 100)
        Me.Version = "8.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
