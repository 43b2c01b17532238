' Builds a filled-in optical order report (a BrilanorXtra instance) for one transaction and
' returns it as the ICOBillPrint result. Callers set StoreCode, TransactionDate, TransactionSeries
' and TransactionNumber through the properties, then call CreatePrint. CreatePrint opens a
' connection and loads store details, then passes the shared xmlString array to a helper for
' ssp_Order4Optical. It reads slots 0 through 4 back as XML and copies each one's first row into
' report labels. The DataSet, reader and slot fields are reused from call to call on the same
' instance, and ErrChk records how far the last call got.
Imports Fennoren.Shopaid.Interfaces
Imports DevExpress.XtraReports.UI
Imports System.Data.Common
Imports System.IO

Public Class Brilanor
    Implements ICOBillPrint
    ''' <summary>
    ''' Backing fields for the interface properties; CreatePrint reads only the store code, date,
    ''' series and number.
    ''' </summary>
    Private Print_TransactionDate As Date
    Private Print_TransactionSeries As String
    Private Print_FilePath As String
    Private Print_Mode As String
    Private Print_Type As String
    Private Print_TransactionNumber As Integer
    Private Print_TerminalNumber As Integer
    Private Print_StoreCode As Integer
    ''' <summary>
    ''' Progress marker set before each section, so a failure message ends with the number of the
    ''' section that was running.
    ''' </summary>
    Private ErrChk As String
    Private StoreDetails As String
    Private Con As DbConnection
    Private Cmd As DbCommand
    Private DR As DbDataReader
    Private DS As New DataSet
    Private DA As DbDataAdapter
    Private ParamTable As Hashtable
    ''' <summary>
    ''' Six slots, indexes 0 to 5; slot 0 holds the header, 1 distance, 2 reading, 3 right eye and 4
    ''' left eye.
    ''' </summary>
    Private xmlString(5) As String
    Private SR As StringReader

    ''' <summary>
    ''' Needs a nonzero StoreCode set beforehand; any exception inside comes out as an
    ''' ApplicationException carrying the ErrChk value.
    ''' </summary>
    Public Function CreatePrint() As Object Implements ICOBillPrint.CreatePrint

        Try
            ErrChk = "1"
            Dim XR1 As New BrilanorXtra
            ' These fields outlive a call, so the slots and the store details are cleared first.
            ' Otherwise XML from an earlier print could fill this one or its error message. An empty
            ' slot has no "<DocumentElement>", so its section is skipped.
            StoreDetails = ""
            xmlString(0) = ""
            xmlString(1) = ""
            xmlString(2) = ""
            xmlString(3) = ""
            xmlString(4) = ""
            xmlString(5) = ""
            ' The connection opened here is closed in Finally whether the report is returned or an
            ' exception escapes.
            Con = Web.Help.Helper.GetConnection()
            Con.Open()
            ErrChk = "2"
            ' A zero store code is rejected. At that point StoreDetails is still empty, so the
            ' caller sees " - ssp_GetStoreDetails4PrintOut ErrChk : 2".
            If Not (Print_StoreCode = 0) Then
                StoreDetails = Web.Help.Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", CStr(Print_StoreCode))
                ' Missing or empty store details are not an error; the address and phone labels
                ' keep whatever the report design holds.
                If Not (StoreDetails Is Nothing OrElse StoreDetails = "") Then
                    DS = New DataSet
                    SR = New StringReader(StoreDetails)
                    DS.ReadXml(SR)
                    ' Renaming the first table lets the lookups below use a fixed name, whatever
                    ' element name ReadXml produced; only row 0 is ever read.
                    DS.Tables(0).TableName = "Store"
                    ' The three address columns are joined with commas and no trimming, so parts
                    ' A, empty and C give "A,,C".
                    XR1.XrTbl2Cell1Address.Text = DS.Tables("Store").Rows(0)("Address1") & "," & DS.Tables("Store").Rows(0)("Address2") & "," & DS.Tables("Store").Rows(0)("Address3")
                    XR1.XrTbl2Cell2Phone.Text = DS.Tables("Store").Rows(0)("LandLine") & " " & DS.Tables("Store").Rows(0)("Email")
                End If
            Else
                Throw New ApplicationException(StoreDetails & " - ssp_GetStoreDetails4PrintOut")
            End If

            ErrChk = "3"
            ' Keys are the parameter names ssp_Order4Optical is called with; all four come from
            ' the properties.
            ParamTable = New Hashtable
            ParamTable.Add("StoreCode", Print_StoreCode)
            ParamTable.Add("OrderDate", Print_TransactionDate)
            ParamTable.Add("OrderSeries", Print_TransactionSeries)
            ParamTable.Add("OrderNumber", Print_TransactionNumber)
            Web.Help.Helper.GetResult(Con, ParamTable, "ssp_Order4Optical", True, xmlString, Nothing, Nothing, Nothing)
            ' The Nothing check keeps Contains from throwing, and the DocumentElement test skips a
            ' section whose slot holds no rows, leaving its labels unchanged.
            If Not xmlString(0) Is Nothing Then
                If xmlString(0).Contains("<DocumentElement>") Then
                    DS = New DataSet
                    SR = New StringReader(xmlString(0))
                    DS.ReadXml(SR)
                    DS.Tables(0).TableName = "Header"
                    ' Series and number are joined with no separator or padding, so series "OP"
                    ' and number 125 print as "OP125".
                    XR1.XrTbl3OrderNo.Text = Print_TransactionSeries & CStr(Print_TransactionNumber)
                    ' Each column is looked up by name; a column missing from the XML throws, and
                    ' the message reports ErrChk 3.
                    XR1.XrTbl3Date.Text = DS.Tables("Header").Rows(0)("OrderDate")
                    XR1.XrTbl4CusFirstName.Text = DS.Tables("Header").Rows(0)("CustomerName")
                    XR1.XrlblLastName.Text = DS.Tables("Header").Rows(0)("LastName")

                    XR1.XrTbl4CustomerPhone.Text = DS.Tables("Header").Rows(0)("CustomerPhone")
                    XR1.XrTblDocName.Text = DS.Tables("Header").Rows(0)("DoctorName")
                    XR1.XrTbl7REremarks.Text = DS.Tables("Header").Rows(0)("RightEyeRemarks")
                    XR1.XrTbl7LEremarks.Text = DS.Tables("Header").Rows(0)("LeftEyeRemarks")
                    XR1.XrTbl7Remarks.Text = DS.Tables("Header").Rows(0)("OpticalRemarks")
                    ' The spaces after "RE" and "LE" set the gap before the value on the printed
                    ' label.
                    XR1.XrlblRE.Text = "RE     " & DS.Tables("Header").Rows(0)("REAddInput")
                    XR1.XrlblLE.Text = "LE     " & DS.Tables("Header").Rows(0)("LEAddInput")

                    ' These heading texts are written only when the header slot has data; without
                    ' it the grid headings stay as designed.
                    XR1.XrTbl5RColName1.Text = "SPH"
                    XR1.XrTbl5RColName2.Text = "CYL"
                    XR1.XrTbl5RColName3.Text = "AXIS"
                    XR1.XrTbl5RColName4.Text = "VA"
                    XR1.XrTbl5LColName1.Text = "SPH"
                    XR1.XrTbl5LColName2.Text = "CYL"
                    XR1.XrTbl5LColName3.Text = "AXIS"
                    XR1.XrTbl5LColName4.Text = "VA"
                End If
            End If
            ' The distance slot fills the right-eye (DR) and left-eye (DL) rows of the same grid
            ' whose headings the header section set.
            ErrChk = "4"
            If Not xmlString(1) Is Nothing Then
                If xmlString(1).Contains("<DocumentElement>") Then
                    DS = New DataSet
                    SR = New StringReader(xmlString(1))
                    DS.ReadXml(SR)
                    DS.Tables(0).TableName = "DistanceInfo"
                    XR1.XrTbl5RDColVal1.Text = DS.Tables("DistanceInfo").Rows(0)("DRSPH")
                    XR1.XrTbl5RDColVal2.Text = DS.Tables("DistanceInfo").Rows(0)("DRCYL")
                    XR1.XrTbl5RDColVal3.Text = DS.Tables("DistanceInfo").Rows(0)("DRAXIS")
                    XR1.XrTbl5RDColVal4.Text = DS.Tables("DistanceInfo").Rows(0)("DRVA")
                    XR1.XrTbl5LDColVal1.Text = DS.Tables("DistanceInfo").Rows(0)("DLSPH")
                    XR1.XrTbl5LDColVal2.Text = DS.Tables("DistanceInfo").Rows(0)("DLCYL")
                    XR1.XrTbl5LDColVal3.Text = DS.Tables("DistanceInfo").Rows(0)("DLAXIS")
                    XR1.XrTbl5LDColVal4.Text = DS.Tables("DistanceInfo").Rows(0)("DLVA")
                End If
            End If

            ' The reading slot fills a second row pair in that grid from the RR and RL columns, in
            ' the same SPH, CYL, AXIS, VA order.
            ErrChk = "5"
            If Not xmlString(2) Is Nothing Then
                If xmlString(2).Contains("<DocumentElement>") Then
                    DS = New DataSet
                    SR = New StringReader(xmlString(2))
                    DS.ReadXml(SR)
                    DS.Tables(0).TableName = "ReadingInfo"
                    XR1.XrTbl5RRColVal1.Text = DS.Tables("ReadingInfo").Rows(0)("RRSPH")
                    XR1.XrTbl5RRColVal2.Text = DS.Tables("ReadingInfo").Rows(0)("RRCYL")
                    XR1.XrTbl5RRColVal3.Text = DS.Tables("ReadingInfo").Rows(0)("RRAXIS")
                    XR1.XrTbl5RRColVal4.Text = DS.Tables("ReadingInfo").Rows(0)("RRVA")
                    XR1.XrTbl5LRColVal1.Text = DS.Tables("ReadingInfo").Rows(0)("RLSPH")
                    XR1.XrTbl5LRColVal2.Text = DS.Tables("ReadingInfo").Rows(0)("RLCYL")
                    XR1.XrTbl5LRColVal3.Text = DS.Tables("ReadingInfo").Rows(0)("RLAXIS")
                    XR1.XrTbl5LRColVal4.Text = DS.Tables("ReadingInfo").Rows(0)("RLVA")
                End If
            End If

            ' The right-eye slot supplies a row caption (REye) and nine values RC1 to RC9, copied
            ' position for position into the nine cells.
            ErrChk = "6"
            If Not xmlString(3) Is Nothing Then
                If xmlString(3).Contains("<DocumentElement>") Then
                    DS = New DataSet
                    SR = New StringReader(xmlString(3))
                    DS.ReadXml(SR)
                    DS.Tables(0).TableName = "RightEyeInfo"
                    XR1.XrTbl6RightEyeColName.Text = DS.Tables("RightEyeInfo").Rows(0)("REye")
                    XR1.XrTbl6RVal1.Text = DS.Tables("RightEyeInfo").Rows(0)("RC1")
                    XR1.XrTbl6RVal2.Text = DS.Tables("RightEyeInfo").Rows(0)("RC2")
                    XR1.XrTbl6RVal3.Text = DS.Tables("RightEyeInfo").Rows(0)("RC3")
                    XR1.XrTbl6RVal4.Text = DS.Tables("RightEyeInfo").Rows(0)("RC4")
                    XR1.XrTbl6RVal5.Text = DS.Tables("RightEyeInfo").Rows(0)("RC5")
                    XR1.XrTbl6RVal6.Text = DS.Tables("RightEyeInfo").Rows(0)("RC6")
                    XR1.XrTbl6RVal7.Text = DS.Tables("RightEyeInfo").Rows(0)("RC7")
                    XR1.XrTbl6RVal8.Text = DS.Tables("RightEyeInfo").Rows(0)("RC8")
                    XR1.XrTbl6RVal9.Text = DS.Tables("RightEyeInfo").Rows(0)("RC9")

                End If
            End If

            ' Mirrors the right-eye section for the left side, using LEye and LC1 to LC9.
            ErrChk = "7"
            If Not xmlString(4) Is Nothing Then
                If xmlString(4).Contains("<DocumentElement>") Then
                    DS = New DataSet
                    SR = New StringReader(xmlString(4))
                    DS.ReadXml(SR)
                    DS.Tables(0).TableName = "LeftEyeInfo"
                    XR1.XrTbl6LeftEyeColName.Text = DS.Tables("LeftEyeInfo").Rows(0)("LEye")
                    XR1.XrTbl6LVal1.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC1")
                    XR1.XrTbl6LVal2.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC2")
                    XR1.XrTbl6LVal3.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC3")
                    XR1.XrTbl6LVal4.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC4")
                    XR1.XrTbl6LVal5.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC5")
                    XR1.XrTbl6LVal6.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC6")
                    XR1.XrTbl6LVal7.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC7")
                    XR1.XrTbl6LVal8.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC8")
                    XR1.XrTbl6LVal9.Text = DS.Tables("LeftEyeInfo").Rows(0)("LC9")

                End If
            End If
            ErrChk = "8"

            ErrChk = "9"

            ErrChk = "10"


            ' Finally still runs after this return and closes the connection before the caller
            ' gets the report.
            Return XR1
        Catch ex As Exception
            ' Only the message text is kept; the original exception is not attached as
            ' InnerException.
            Throw New ApplicationException(ex.Message & " ErrChk : " & ErrChk)
        Finally
            ' The guard covers a first call where GetConnection throws before Con was ever
            ' assigned.
            If Con IsNot Nothing Then
                Con.Close()
            End If
        End Try

    End Function

    ''' <summary>
    ''' Each property below only stores or returns its Print_ field with no checks, so a zero
    ''' StoreCode is accepted here and rejected only when CreatePrint runs.
    ''' </summary>
    Property FilePath() As String Implements ICOBillPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal Value As String)
            Print_FilePath = Value
        End Set
    End Property

    Property Mode() As String Implements ICOBillPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal Value As String)
            Print_Mode = Value
        End Set
    End Property

    Property StoreCode() As Integer Implements ICOBillPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal Value As Integer)
            Print_StoreCode = Value
        End Set
    End Property

    Property TerminalNumber() As Integer Implements ICOBillPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TerminalNumber = Value
        End Set
    End Property

    Property TransactionDate() As DateTime Implements ICOBillPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal Value As DateTime)
            Print_TransactionDate = Value
        End Set
    End Property

    Property TransactionNumber() As Integer Implements ICOBillPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal Value As Integer)
            Print_TransactionNumber = Value
        End Set
    End Property

    Property TransactionSeries() As String Implements ICOBillPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal Value As String)
            Print_TransactionSeries = Value
        End Set
    End Property

    Property Type() As String Implements ICOBillPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
End Class
