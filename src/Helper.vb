Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>
    ''' Reads the Shopaid database, PostgreSQL, whose connection string the host's .config names
    ''' "Shopaid" under connectionStrings.
    ''' </summary>
    Public Class Helper

        ''' <summary>
        ''' A new connection, not yet open.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' Runs the stored function with the values as its parameters, on a connection of its own,
        ''' and returns its text; "" when there is none.
        ''' </summary>
        Public Shared Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal ParamArray values() As Object) As String
            Using Connection As DbConnection = GetConnection()
                Connection.Open()
                Return GetText("SELECT " & procedureName & "(" & String.Join(", ", Enumerable.Range(1, values.Length).Select(Function(i) "$" & i)) & ")", Connection, Nothing, values)
            End Using
        End Function

        ''' <summary>
        ''' The store's value of the option with that key; "" when the store has none.
        ''' </summary>
        Public Shared Function GetOptionValue4ParamKey(ByVal paramKey As String, ByVal storeID As Integer, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction) As String
            Return GetText("SELECT OptionValue FROM StoreOption WHERE ParamKey = $1 AND StoreID = $2", connection, transaction, paramKey, storeID)
        End Function

        ''' <summary>
        ''' The store's option of that module as a Boolean; False when the store has none.
        ''' </summary>
        Public Shared Function GetOptionValue(ByVal moduleID As Integer, ByVal optionID As Integer, ByVal storeID As Integer, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction) As Boolean
            Dim Value As String = GetText("SELECT OptionValue FROM StoreOption WHERE ModuleID = $1 AND OptionID = $2 AND StoreID = $3", connection, transaction, moduleID, optionID, storeID)
            Return Value <> "" AndAlso CBool(Value)
        End Function

        ''' <summary>
        ''' A command on the connection whose SQL takes the values as its parameters $1, $2 and so on.
        ''' </summary>
        Friend Shared Function NewCommand(ByVal sql As String, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction, ByVal ParamArray values() As Object) As NpgsqlCommand
            Dim Cmd As New NpgsqlCommand(sql, CType(connection, NpgsqlConnection), CType(transaction, NpgsqlTransaction))
            For Each Value As Object In values
                Cmd.Parameters.Add(New NpgsqlParameter With {.Value = Value})
            Next
            Return Cmd
        End Function

        ''' <summary>
        ''' The first column of the first row as text; "" when there is no row or the value is null.
        ''' </summary>
        Friend Shared Function GetText(ByVal sql As String, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction, ByVal ParamArray values() As Object) As String
            Using Cmd As NpgsqlCommand = NewCommand(sql, connection, transaction, values)
                Dim Result As Object = Cmd.ExecuteScalar()
                If Result Is Nothing OrElse IsDBNull(Result) Then
                    Return ""
                End If
                Return CStr(Result)
            End Using
        End Function

    End Class

End Namespace
