Imports DevExpress.XtraReports.UI
Imports Fennoren.CO.Transaction
Imports Fennoren.Shopaid.Interfaces
Imports Xunit

''' <summary>
''' Prints orders through Brilanor.CreatePrint as the shop program does, against the shop database.
''' Each column a test puts in holds its own name, so a cell shows which column filled it.
''' </summary>
Public Class BrilanorTests
    Implements IDisposable

    ' Every row a test puts in is under this store code, and goes when the test ends.
    Private Const Store As Integer = 9001
    Private Shared ReadOnly OrderDay As New Date(2026, 12, 1)
    Private Shared ReadOnly Tables As String() = {"Store", "OpticalOrder", "OrderDistance", "OrderReading", "OrderContactLens"}

    Private Shared ReadOnly HeaderColumns As String() = {"CustomerName", "LastName", "CustomerPhone", "DoctorName", "RightEyeRemarks", "LeftEyeRemarks", "OpticalRemarks", "REAddInput", "LEAddInput"}
    Private Shared ReadOnly DistanceColumns As String() = {"DRSPH", "DRCYL", "DRAXIS", "DRVA", "DLSPH", "DLCYL", "DLAXIS", "DLVA"}
    Private Shared ReadOnly ReadingColumns As String() = {"RRSPH", "RRCYL", "RRAXIS", "RRVA", "RLSPH", "RLCYL", "RLAXIS", "RLVA"}
    Private Shared ReadOnly LensColumns As String() = {"REye", "RC1", "RC2", "RC3", "RC4", "RC5", "RC6", "RC7", "RC8", "RC9", "LEye", "LC1", "LC2", "LC3", "LC4", "LC5", "LC6", "LC7", "LC8", "LC9"}
    Private Shared ReadOnly DistanceCells As String() = Numbered("XrTbl5RDColVal", 4).Concat(Numbered("XrTbl5LDColVal", 4)).ToArray()
    Private Shared ReadOnly ReadingCells As String() = Numbered("XrTbl5RRColVal", 4).Concat(Numbered("XrTbl5LRColVal", 4)).ToArray()
    Private Shared ReadOnly LensCells As String() = {"XrTbl6RightEyeColName"}.Concat(Numbered("XrTbl6RVal", 9)).Concat({"XrTbl6LeftEyeColName"}).Concat(Numbered("XrTbl6LVal", 9)).ToArray()
    Private Shared ReadOnly CaptionCells As String() = Numbered("XrTbl5RColName", 4).Concat(Numbered("XrTbl5LColName", 4)).ToArray()
    Private Shared ReadOnly SectionCells As String() = DistanceCells.Concat(ReadingCells).Concat(LensCells).ToArray()

    <Fact>
    Public Sub PrintsEveryPartOfAnOrder()
        AddStore()
        AddOrder(125, True, True, True, True)

        Dim cells = Print(New Brilanor, Store, 125)

        Assert.Equal("Address1,Address2,Address3", cells("XrTbl2Cell1Address"))
        Assert.Equal("LandLine Email", cells("XrTbl2Cell2Phone"))
        Assert.Equal("A125", cells("XrTbl3OrderNo"))
        Assert.Equal("01/12/2026", cells("XrTbl3Date"))
        Expect(cells, {"XrTbl4CusFirstName", "XrlblLastName", "XrTbl4CustomerPhone", "XrTblDocName", "XrTbl7REremarks", "XrTbl7LEremarks", "XrTbl7Remarks"}, HeaderColumns.Take(7))
        Assert.Equal("RE     REAddInput", cells("XrlblRE"))
        Assert.Equal("LE     LEAddInput", cells("XrlblLE"))
        Expect(cells, CaptionCells, {"SPH", "CYL", "AXIS", "VA", "SPH", "CYL", "AXIS", "VA"})
        Expect(cells, DistanceCells, DistanceColumns)
        Expect(cells, ReadingCells, ReadingColumns)
        Expect(cells, LensCells, LensColumns)
    End Sub

    <Fact>
    Public Sub StoreCodeZeroStopsThePrint()
        AddStore()
        AddOrder(125, True, False, False, False)
        Dim plugIn As New Brilanor
        Print(plugIn, Store, 125)

        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Print(plugIn, 0, 125))
        Assert.Equal(" - ssp_GetStoreDetails4PrintOut ErrChk : 2", ex.Message)
    End Sub

    <Fact>
    Public Sub UnknownStoreLeavesTheAddressUnset()
        AddOrder(125, True, False, False, False)

        Dim cells = Print(New Brilanor, Store, 125)

        ExpectUnset(cells, {"XrTbl2Cell1Address", "XrTbl2Cell2Phone"})
        Assert.Equal("A125", cells("XrTbl3OrderNo"))
    End Sub

    <Fact>
    Public Sub MissingSectionsKeepTheLayout()
        AddStore()
        AddOrder(125, False, True, False, False)
        AddOrder(126, True, False, False, False)

        Dim distanceOnly = Print(New Brilanor, Store, 125)
        ExpectUnset(distanceOnly, CaptionCells)
        Expect(distanceOnly, DistanceCells, DistanceColumns)

        Dim headerOnly = Print(New Brilanor, Store, 126)
        Assert.Equal("CustomerName", headerOnly("XrTbl4CusFirstName"))
        ExpectUnset(headerOnly, SectionCells)
    End Sub

    <Fact>
    Public Sub SecondPrintShowsNoneOfTheFirstOrder()
        AddStore()
        AddOrder(125, True, True, True, True)
        AddOrder(126, True, False, False, False)
        Dim plugIn As New Brilanor

        Print(plugIn, Store, 125)
        Dim second = Print(plugIn, Store, 126)

        Assert.Equal("A126", second("XrTbl3OrderNo"))
        ExpectUnset(second, SectionCells)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each table In Tables
            Execute("DELETE FROM " & table & " WHERE StoreCode = @p0", Store)
        Next
    End Sub

    ''' <summary>Prints an order of series A on the test day and reads the slip's cells by name.</summary>
    Private Shared Function Print(ByVal plugIn As ICOBillPrint, ByVal storeCode As Integer, ByVal number As Integer) As Dictionary(Of String, String)
        plugIn.StoreCode = storeCode
        plugIn.TransactionDate = OrderDay
        plugIn.TransactionSeries = "A"
        plugIn.TransactionNumber = number
        Dim cells As New Dictionary(Of String, String)
        For Each band As Band In CType(plugIn.CreatePrint(), XtraReport).Bands
            Collect(band, cells)
        Next
        Return cells
    End Function

    Private Shared Sub Collect(ByVal control As XRControl, ByVal cells As Dictionary(Of String, String))
        cells.Add(control.Name, control.Text)
        For Each child In control.Controls
            Collect(child, cells)
        Next
        If TypeOf control Is XRTable Then
            For Each row In CType(control, XRTable).Rows
                Collect(row, cells)
            Next
        ElseIf TypeOf control Is XRTableRow Then
            For Each cell In CType(control, XRTableRow).Cells
                Collect(cell, cells)
            Next
        End If
    End Sub

    Private Shared Sub Expect(ByVal cells As Dictionary(Of String, String), ByVal names As String(), ByVal texts As IEnumerable(Of String))
        Assert.Equal(texts.ToArray(), names.Select(Function(name) cells(name)).ToArray())
    End Sub

    Private Shared Sub ExpectUnset(ByVal cells As Dictionary(Of String, String), ByVal names As IEnumerable(Of String))
        Assert.All(names, Sub(name) Assert.True(String.IsNullOrEmpty(cells(name)), name))
    End Sub

    Private Shared Function Numbered(ByVal prefix As String, ByVal count As Integer) As IEnumerable(Of String)
        Return Enumerable.Range(1, count).Select(Function(i) prefix & i)
    End Function

    Private Shared Sub AddStore()
        Insert("Store", {"StoreCode"}, {Store}, {"Address1", "Address2", "Address3", "LandLine", "Email"})
    End Sub

    ''' <summary>Puts in the order's rows of the sections asked for.</summary>
    Private Shared Sub AddOrder(ByVal number As Integer, ByVal header As Boolean, ByVal distance As Boolean, ByVal reading As Boolean, ByVal lens As Boolean)
        Dim keyColumns = {"StoreCode", "OrderDate", "OrderSeries", "OrderNumber"}
        Dim key As Object() = {Store, OrderDay, "A", number}
        If header Then Insert("OpticalOrder", keyColumns, key, HeaderColumns)
        If distance Then Insert("OrderDistance", keyColumns, key, DistanceColumns)
        If reading Then Insert("OrderReading", keyColumns, key, ReadingColumns)
        If lens Then Insert("OrderContactLens", keyColumns, key, LensColumns)
    End Sub

    ''' <summary>Puts in one row: the key, then each column holding its own name.</summary>
    Private Shared Sub Insert(ByVal table As String, ByVal keyColumns As String(), ByVal key As Object(), ByVal columns As String())
        Dim names = keyColumns.Concat(columns).ToArray()
        Dim values = names.Select(Function(name, i) "@p" & i)
        Execute("INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (" & String.Join(", ", values) & ")", key.Concat(columns).ToArray())
    End Sub

    Private Shared Sub Execute(ByVal sql As String, ByVal ParamArray values As Object())
        Using con = Web.Help.Helper.GetConnection()
            con.Open()
            Using cmd = con.CreateCommand()
                cmd.CommandText = sql
                For i = 0 To values.Length - 1
                    Dim parameter = cmd.CreateParameter()
                    parameter.ParameterName = "@p" & i
                    parameter.Value = values(i)
                    cmd.Parameters.Add(parameter)
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub
End Class
