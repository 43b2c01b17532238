' Stand-in for the shop program's plug-in contract (the host's, not in this repo), written from its
' implementer Brilanor: the host sets the order's values, calls CreatePrint and takes the report.
Namespace Fennoren.Shopaid.Interfaces
    Public Interface ICOBillPrint
        Function CreatePrint() As Object
        Property FilePath() As String
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
    End Interface
End Namespace
