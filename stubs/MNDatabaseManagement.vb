' Stand-in for the maker's MNDatabaseManagement: the one connection, reached through ODBC, to the
' MariaDB that stands in for SQL Server (stubs/database starts it).
Imports System.Data.Odbc
Imports System.Text.RegularExpressions

Namespace MNDatabaseManagement
    Public Class MNDatabase
        Public Shared ConnectionString As String = "Driver={MariaDB Unicode};Server=127.0.0.1;Port=3307;Database=mnrestaurant;Uid=root;"
        Private Shared mConnection As OdbcConnection

        ''' <summary>A command with a "?" parameter a value; "EXEC name a, b" is sent as "CALL name(a, b)".</summary>
        Public Shared Function GetCommand(ByVal statement As String, ByVal ParamArray values() As Object) As OdbcCommand
            If mConnection Is Nothing Then
                mConnection = New OdbcConnection(ConnectionString)
                mConnection.Open()
            End If
            Dim command As New OdbcCommand(Regex.Replace(statement, "^\s*EXEC\s+(\S+)\s*(.*)$", "CALL $1($2)", RegexOptions.IgnoreCase Or RegexOptions.Singleline), mConnection)
            For Each value As Object In values
                command.Parameters.AddWithValue("?", If(value, DBNull.Value))
            Next
            Return command
        End Function

        Public Shared Function GetTable(ByVal command As OdbcCommand) As DataTable
            Dim table As New DataTable()
            Call New OdbcDataAdapter(command).Fill(table)
            Return table
        End Function
    End Class
End Namespace
