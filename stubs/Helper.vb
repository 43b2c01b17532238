' Stand-in for the shop program's data helper Web.Help.Helper (the host's, not in this repo). It runs
' the shop database's stored procedures on a MariaDB server through MySqlConnector and hands the
' results back as DataTable XML. The connection string is the setting SHOP_DB_CONNECTION; without
' it, the shop database on this machine's loopback.
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports MySqlConnector

Namespace Web.Help
    Public Class Helper
        Private Const LoopbackConnection As String = "Server=127.0.0.1;Database=shop;User ID=shop;Password=shop"

        ''' <summary>A new connection to the shop database, not yet opened.</summary>
        Public Shared Function GetConnection() As DbConnection
            Dim setting As String = Environment.GetEnvironmentVariable("SHOP_DB_CONNECTION")
            Return New MySqlConnection(If(String.IsNullOrEmpty(setting), LoopbackConnection, setting))
        End Function

        ''' <summary>
        ''' Runs the procedure on a connection of its own with the one value as its parameter, and
        ''' returns the first result set as XML, or an empty string when it has no rows.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procName As String, ByVal value As String) As String
            Using con As DbConnection = GetConnection()
                con.Open()
                Using cmd As New MySqlCommand("CALL " & procName & "(@value)", con)
                    cmd.Parameters.AddWithValue("@value", value)
                    Dim table As New DataTable("Table")
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        table.Load(reader)
                    End Using
                    If table.Rows.Count = 0 Then Return ""
                    Return ToXml(table)
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Runs the procedure on the open connection with the table's entries as named parameters,
        ''' and writes each result set, in order, as XML into the next slot of xmlString. The flag and
        ''' the three trailing arguments are taken as the plug-in passes them; none is needed here.
        ''' </summary>
        Public Shared Sub GetResult(ByVal con As DbConnection, ByVal paramTable As Hashtable, ByVal procName As String, ByVal flag As Boolean, ByVal xmlString() As String, ByVal arg1 As Object, ByVal arg2 As Object, ByVal arg3 As Object)
            Using cmd As New MySqlCommand(procName, CType(con, MySqlConnection))
                cmd.CommandType = CommandType.StoredProcedure
                For Each entry As DictionaryEntry In paramTable
                    cmd.Parameters.AddWithValue(CStr(entry.Key), entry.Value)
                Next
                Using reader As MySqlDataReader = cmd.ExecuteReader()
                    Dim slot As Integer = 0
                    Do
                        ' Load reads one result set and moves on to the next; it closes the reader after the last.
                        Dim table As New DataTable("Table")
                        table.Load(reader)
                        xmlString(slot) = ToXml(table)
                        slot += 1
                    Loop Until reader.IsClosed
                End Using
            End Using
        End Sub

        Private Shared Function ToXml(ByVal table As DataTable) As String
            Dim writer As New StringWriter
            table.WriteXml(writer)
            Return writer.ToString()
        End Function
    End Class
End Namespace
