Imports System.Configuration
Imports Npgsql

Namespace Global.Fennoren.Web.Help

    ''' <summary>Database access shared by the print formats.</summary>
    Public Module Helper

        ''' <summary>A new, closed connection from the "Shopaid" connection string of the config file.</summary>
        Public Function GetConnection() As NpgsqlConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' Runs the stored function with its one parameter on a connection of its own and returns its text,
        ''' "" when there is none.
        ''' </summary>
        Public Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Using connection As NpgsqlConnection = GetConnection()
                connection.Open()
                Using command As New NpgsqlCommand(procedureName, connection)
                    command.CommandType = CommandType.StoredProcedure
                    command.Parameters.AddWithValue(value)
                    Return Convert.ToString(command.ExecuteScalar())
                End Using
            End Using
        End Function

        ''' <summary>The store's option value under the parameter key, "" when there is none.</summary>
        Public Function GetOptionValue4ParamKey(ByVal paramKey As String, ByVal storeCode As Integer, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction) As String
            Using command As IDbCommand = CreateCommand(connection, transaction, _
                "SELECT option_value FROM option_values WHERE param_key = @p0 AND store_code = @p1", paramKey, storeCode)
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function

        ''' <summary>The store's option value under the option group and number, "" when there is none.</summary>
        Public Function GetOptionValue(ByVal optionGroup As Integer, ByVal optionNumber As Integer, ByVal storeCode As Integer, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction) As String
            Using command As IDbCommand = CreateCommand(connection, transaction, _
                "SELECT option_value FROM option_values WHERE option_group = @p0 AND option_number = @p1 AND store_code = @p2", _
                optionGroup, optionNumber, storeCode)
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function

        ''' <summary>A command on the connection whose values are the parameters @p0, @p1, … in order.</summary>
        Friend Function CreateCommand(ByVal connection As IDbConnection, ByVal transaction As IDbTransaction, ByVal sql As String, ByVal ParamArray values() As Object) As IDbCommand
            Dim command As IDbCommand = connection.CreateCommand()
            command.Transaction = transaction
            command.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim parameter As IDbDataParameter = command.CreateParameter()
                parameter.ParameterName = "p" & i
                parameter.Value = values(i)
                command.Parameters.Add(parameter)
            Next
            Return command
        End Function

    End Module

End Namespace

Namespace Global.Fennoren.Shopaid.Data4Sql

    Public Module Setup
        ''' <summary>The client name from the setup table.</summary>
        Public Function GetClientName(ByVal connection As IDbConnection) As String
            Using command As IDbCommand = Fennoren.Web.Help.CreateCommand(connection, Nothing, "SELECT client_name FROM setup")
                Return Convert.ToString(command.ExecuteScalar())
            End Using
        End Function
    End Module

End Namespace
