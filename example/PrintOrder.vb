' The host's part, in short: creates the plug-in as the shop program does, sets the order's values
' and prints the name and text of every filled cell and label of the slip it returns.
' Usage: PrintOrder.exe StoreCode OrderDate(yyyy-mm-dd) OrderSeries OrderNumber
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces

Module PrintOrder
    Function Main(ByVal args() As String) As Integer
        Dim plugIn As ICOBillPrint = New Fennoren.CO.Transaction.Brilanor
        plugIn.StoreCode = CInt(args(0))
        plugIn.TransactionDate = Date.Parse(args(1), Globalization.CultureInfo.InvariantCulture)
        plugIn.TransactionSeries = args(2)
        plugIn.TransactionNumber = CInt(args(3))
        Try
            Dim report As XtraReport = plugIn.CreatePrint()
            For Each band As Band In report.Bands
                Show(band)
            Next
            Return 0
        Catch ex As ApplicationException
            Console.WriteLine(ex.Message)
            Return 1
        End Try
    End Function

    Private Sub Show(ByVal control As XRControl)
        If Not String.IsNullOrEmpty(control.Text) Then Console.WriteLine(control.Name & ": " & control.Text)
        For Each child As XRControl In control.Controls
            Show(child)
        Next
        If TypeOf control Is XRTable Then
            For Each row As XRTableRow In CType(control, XRTable).Rows
                Show(row)
            Next
        ElseIf TypeOf control Is XRTableRow Then
            For Each cell As XRTableCell In CType(control, XRTableRow).Cells
                Show(cell)
            Next
        End If
    End Sub
End Module
