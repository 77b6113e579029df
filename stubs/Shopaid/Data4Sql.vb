' Stand-in for the host's data library (Fennoren.Shopaid.Data4Sql), reading the PostgreSQL
' database that shopaid.sql creates.
Imports Fennoren.Web.Help

Namespace Shopaid.Data4Sql

    ''' <summary>The store row where the given filter holds; Precision stays 0 where there is none.</summary>
    Public Class Store
        Public ReadOnly Property Precision As Integer

        Public Sub New(ByVal filter As String, ByVal connection As DbConnection)
            Using command As DbCommand = Helper.NewCommand(connection, "SELECT precision FROM stores WHERE " & filter)
                Dim value As Object = command.ExecuteScalar()
                If value IsNot Nothing Then Precision = CInt(value)
            End Using
        End Sub
    End Class

    Public NotInheritable Class Setup
        Public Shared Function GetClientName(ByVal connection As DbConnection) As String
            Using command As DbCommand = Helper.NewCommand(connection, "SELECT clientname FROM setup")
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function
    End Class

End Namespace
