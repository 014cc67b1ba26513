' Stand-in for the host's Fennoren.Web assembly: the connection, store options, stored
' procedures and precision helpers, working against the local PostgreSQL database that
' stubs/database/start.sh starts.
Imports System.Data.Common
Imports Npgsql

Namespace Fennoren.Web

    Friend Module Commands
        ' Values go in as parameters @p0, @p1, ... in the order given.
        Function NewCommand(ByVal con As DbConnection, ByVal sql As String, ByVal ParamArray values As Object()) As DbCommand
            Dim cmd As DbCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim param As DbParameter = cmd.CreateParameter()
                param.ParameterName = "p" & i
                param.Value = values(i)
                cmd.Parameters.Add(param)
            Next
            Return cmd
        End Function
    End Module

End Namespace

Namespace Fennoren.Web.Help

    Public Class Helper

        ' The setting SHOPAID_CONNECTION points at the database; by default it is the local one.
        Public Shared Function GetConnection() As DbConnection
            Dim setting As String = Environment.GetEnvironmentVariable("SHOPAID_CONNECTION")
            If String.IsNullOrEmpty(setting) Then setting = "Host=localhost;Port=5433;Database=shopaid;Username=postgres"
            Return New NpgsqlConnection(setting)
        End Function

        Public Shared Function GetOptionValue4ParamKey(ByVal key As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal tran As DbTransaction) As String
            Using cmd As DbCommand = NewCommand(con, "SELECT OptionValue FROM StoreOption WHERE ParamKey = @p0 AND StoreCode = @p1", key, storeCode)
                cmd.Transaction = tran
                Dim value As Object = cmd.ExecuteScalar()
                If value Is Nothing Then Return ""
                Return CStr(value)
            End Using
        End Function

        ' Calls the database function of that name with the parameter and returns its text, or
        ' an error text when the call fails or answers nothing.
        Public Shared Function GetResult4StoredProcedure(ByVal name As String, ByVal param As Object) As String
            Try
                Using con As DbConnection = GetConnection()
                    con.Open()
                    Using cmd As DbCommand = NewCommand(con, "SELECT " & name & "(@p0)", param)
                        Dim value As Object = cmd.ExecuteScalar()
                        If IsDBNull(value) Then Return "No result"
                        Return CStr(value)
                    End Using
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

        ' The Format pattern for the transaction precision kept in Setup.
        Public Shared Function GetPrecision4Trans() As String
            Using con As DbConnection = GetConnection()
                con.Open()
                Using cmd As DbCommand = NewCommand(con, "SELECT TransPrecision FROM Setup")
                    Return Pattern(CInt(cmd.ExecuteScalar()))
                End Using
            End Using
        End Function

        ' 0 places stands for the transaction precision.
        Public Shared Function GetPrecision4FormatFnc(ByVal places As Integer) As String
            If places = 0 Then Return GetPrecision4Trans()
            Return Pattern(places)
        End Function

        Private Shared Function Pattern(ByVal places As Integer) As String
            If places = 0 Then Return "0"
            Return "0." & New String("0"c, places)
        End Function

    End Class

End Namespace
