' Stand-in for the host's Fennoren.Shopaid assembly: the table readers that the print plug-in
' uses, working against the local PostgreSQL database of stubs/database.
Imports System.Data.Common

Namespace Fennoren.Shopaid

    Public Class IndentInfoNotFoundException
        Inherits Exception

        Public Sub New(ByVal where As String)
            MyBase.New("No IndentInfo where " & where)
        End Sub
    End Class

    Public Class PendingGRNHeaderNotFoundException
        Inherits Exception

        Public Sub New(ByVal where As String)
            MyBase.New("No PendingGRNHeader where " & where)
        End Sub
    End Class

End Namespace

Namespace Fennoren.Shopaid.Data4Sql

    Friend Module TableReader
        ' The WHERE text comes from the caller as it is; Nothing when no row matches.
        Function ReadTransID(ByVal table As String, ByVal where As String, ByVal con As DbConnection) As Object
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT TransID FROM " & table & " WHERE " & where
                Return cmd.ExecuteScalar()
            End Using
        End Function
    End Module

    Public Class IndentInfo
        Public ReadOnly TransID As Integer

        Public Sub New(ByVal where As String, ByVal con As DbConnection)
            Dim value As Object = ReadTransID("IndentInfo", where, con)
            If value Is Nothing Then Throw New IndentInfoNotFoundException(where)
            TransID = CInt(value)
        End Sub
    End Class

    Public Class PendingGRNHeader
        Public ReadOnly TransID As Integer

        Public Sub New(ByVal where As String, ByVal con As DbConnection)
            Dim value As Object = ReadTransID("PendingGRNHeader", where, con)
            If value Is Nothing Then Throw New PendingGRNHeaderNotFoundException(where)
            TransID = CInt(value)
        End Sub
    End Class

    Public Class Setup
        Public Shared Function GetClientName(ByVal con As DbConnection) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandText = "SELECT ClientName FROM Setup"
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function
    End Class

End Namespace
