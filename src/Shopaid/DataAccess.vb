Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Shopaid

    ''' <summary>The shop's database: its connection and its procedures, which return XML text.</summary>
    Public Module DataAccess

        ''' <summary>Opens the database that the connection string "Shopaid" of the configuration names.</summary>
        Public Function GetConnection() As DbConnection
            Dim con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
            con.Open()
            Return con
        End Function

        ''' <summary>Runs the procedure on a connection of its own; returns its text, or the error text.</summary>
        Public Function GetResult4StoredProcedure(ByVal procedureName As String, ByVal value As Object) As String
            Using con As DbConnection = GetConnection()
                Return RunProcedure(con, procedureName, value)
            End Using
        End Function

        ''' <summary>
        ''' Calls the procedure with the values in order as its parameters and returns its text. A
        ''' failure, such as a procedure that finds no record, returns the error's message instead.
        ''' </summary>
        Friend Function RunProcedure(ByVal con As DbConnection, ByVal procedureName As String, ByVal ParamArray values() As Object) As String
            Try
                Using command As DbCommand = con.CreateCommand()
                    command.CommandText = "SELECT " & procedureName & "(" & String.Join(", ", values.Select(Function(v, i) "@p" & i)) & ")"
                    For i As Integer = 0 To values.Length - 1
                        command.Parameters.Add(New NpgsqlParameter("p" & i, values(i)))
                    Next
                    Return Convert.ToString(command.ExecuteScalar())
                End Using
            Catch ex As Exception
                Return ex.Message
            End Try
        End Function

    End Module

End Namespace
