Imports System.Configuration
Imports System.Data.Common
Imports Npgsql
Namespace Global.Fennoren.Web.Help
    ''' <summary>
    ''' Database access shared by the print formats. The database is the one that Web.config's
    ''' connection string "Fennoren" names.
    ''' </summary>
    Public Class Helper
        ''' <summary>
        ''' A new, closed connection to the database.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Fennoren").ConnectionString)
        End Function

        ''' <summary>
        ''' The store's value of the option paramKey, read through con (within trans when one is
        ''' given); Nothing when the store has no such option.
        ''' </summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal paramKey As String, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal trans As DbTransaction) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.Transaction = trans
                cmd.CommandText = "SELECT option_value FROM store_option WHERE store_code = @StoreCode AND param_key = @ParamKey"
                AddParameter(cmd, "StoreCode", storeCode)
                AddParameter(cmd, "ParamKey", paramKey)
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        ''' <summary>
        ''' Runs the stored procedure with its one parameter on a connection of its own and
        ''' returns its text result.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal parameter As String) As String
            Using con As DbConnection = GetConnection()
                con.Open()
                Return CallProcedure(con, procedureName, parameter)
            End Using
        End Function

        ''' <summary>
        ''' Runs the stored procedure on con with the values as its parameters, in order, and
        ''' returns its text result.
        ''' </summary>
        Friend Shared Function CallProcedure(ByVal con As DbConnection, ByVal procedureName As String, ByVal ParamArray values() As Object) As String
            Using cmd As DbCommand = con.CreateCommand()
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = procedureName
                For Each value As Object In values
                    AddParameter(cmd, "", value)
                Next
                Return CStr(cmd.ExecuteScalar())
            End Using
        End Function

        Private Shared Sub AddParameter(ByVal cmd As DbCommand, ByVal name As String, ByVal value As Object)
            Dim param As DbParameter = cmd.CreateParameter()
            param.ParameterName = name
            param.Value = value
            cmd.Parameters.Add(param)
        End Sub
    End Class
End Namespace
