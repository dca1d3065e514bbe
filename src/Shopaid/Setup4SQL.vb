Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Shopaid.Setup4SQL

    Public Module StoreOptions

        ''' <summary>
        ''' The value of a store's option of the given type and code, or Nothing when the store does
        ''' not have the option.
        ''' </summary>
        Public Function GetOptionValue(ByVal optionType As Integer, ByVal optionCode As Integer, ByVal storeCode As Integer, ByVal con As DbConnection, ByVal trans As DbTransaction) As String
            Using command As DbCommand = con.CreateCommand()
                command.Transaction = trans
                command.CommandText = "SELECT OptionValue FROM StoreOption WHERE OptionType = @OptionType AND OptionCode = @OptionCode AND StoreCode = @StoreCode"
                command.Parameters.Add(New NpgsqlParameter("OptionType", optionType))
                command.Parameters.Add(New NpgsqlParameter("OptionCode", optionCode))
                command.Parameters.Add(New NpgsqlParameter("StoreCode", storeCode))
                Return CStr(command.ExecuteScalar())
            End Using
        End Function

    End Module

End Namespace
