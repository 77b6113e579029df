' Stand-in for the host's web helper library (Fennoren.Web.Help): connection, number formats,
' store options and the store-details database function, over PostgreSQL.
Imports Npgsql

Namespace Web.Help

    Public NotInheritable Class Helper

        ''' <summary>
        ''' A new connection to the database that the environment variable SHOPAID_CONNECTION
        ''' names, or else to the local one that stubs/Shopaid/start-db.sh creates.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Dim setting As String = Environment.GetEnvironmentVariable("SHOPAID_CONNECTION")
            If String.IsNullOrEmpty(setting) Then setting = "Host=localhost;Username=shopaid;Password=shopaid;Database=shopaid"
            Return New NpgsqlConnection(setting)
        End Function

        ''' <summary>A command on an open connection whose values are the parameters @p0, @p1, ...</summary>
        Friend Shared Function NewCommand(ByVal connection As DbConnection, ByVal sql As String, ByVal ParamArray values() As Object) As DbCommand
            Dim command As DbCommand = connection.CreateCommand()
            command.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim parameter As DbParameter = command.CreateParameter()
                parameter.ParameterName = "p" & i
                parameter.Value = values(i)
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

        ''' <summary>The number format for that many decimals, as Format takes it ("0.00" for 2).</summary>
        Public Shared Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            If precision <= 0 Then Return "0"
            Return "0." & New String("0"c, precision)
        End Function

        ''' <summary>
        ''' The store's quantity format as a report format string ("{0:0.00}"). Zalvivio, the only
        ''' caller, passes False and Nothing after the connection and store code; this stand-in
        ''' does not use them.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReportQty(ByVal connection As DbConnection, ByVal flag1 As Boolean, ByVal storeCode As Integer,
                ByVal flag2 As Boolean, ByVal value1 As Object, ByVal flag3 As Boolean, ByVal value2 As Object) As String
            Dim store As New Shopaid.Data4Sql.Store("StoreCode=" & storeCode, connection)
            Return "{0:" & GetPrecision4FormatFnc(store.Precision) & "}"
        End Function

        ''' <summary>
        ''' Calls the database function with the store code and returns its text, or the error's
        ''' message where the call fails.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal storeCode As Integer) As String
            Try
                Using connection As DbConnection = GetConnection()
                    connection.Open()
                    Using command As DbCommand = NewCommand(connection, "SELECT " & procedureName & "(@p0)", storeCode)
                        Return Convert.ToString(command.ExecuteScalar())
                    End Using
                End Using
            Catch ex As DbException
                Return ex.Message
            End Try
        End Function

        ''' <summary>The store option's value, or "" where the store has none.</summary>
        Public Shared Function GetOptionValue(ByVal optionType As Integer, ByVal optionCode As Integer, ByVal storeCode As Integer,
                ByVal connection As DbConnection, ByVal transaction As DbTransaction) As String
            Using command As DbCommand = NewCommand(connection,
                    "SELECT optionvalue FROM storeoptions WHERE optiontype = @p0 AND optioncode = @p1 AND storecode = @p2",
                    optionType, optionCode, storeCode)
                command.Transaction = transaction
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function

        Public Shared Function GetDateOnly() As Date
            Return Date.Today
        End Function

    End Class

End Namespace
