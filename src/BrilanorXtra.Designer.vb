Imports DevExpress.XtraReports.UI

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BrilanorXtra
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the report designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents xrHeaderTable As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl2Cell1Address As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl2Cell2Phone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable3Cell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl3OrderNo As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable3Cell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl3Date As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3Cell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable3Cell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable4Cell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4Cell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl4CusFirstName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable4Cell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4Cell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTblDocName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl5RColName1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RColName2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RColName3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RColName4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LColName1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LColName2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LColName3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LColName4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl5RDColVal1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RDColVal2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RDColVal3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RDColVal4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LDColVal1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LDColVal2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LDColVal3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LDColVal4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl5RRColVal1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RRColVal2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RRColVal3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5RRColVal4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LRColVal1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LRColVal2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LRColVal3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl5LRColVal4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrlblLE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrlblRE As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl7REremarks As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl7LEremarks As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl7Remarks As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl6cell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RightEyeColName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6RVal9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow15 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl6Cell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LeftEyeColName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl6LVal9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow16 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl6Cell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow17 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTbl2Cell1ClientName As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable8 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow18 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow19 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow20 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow21 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTbl4CustomerPhone As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrlblLastName As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
End Class
