Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Admin

    Public Module ClientInfo

        ''' <summary>The name of the client that runs the shop, which also names its logo folder.</summary>
        Public Function GetClientName(ByVal con As DbConnection) As String
            Using command As DbCommand = con.CreateCommand()
                command.CommandText = "SELECT ClientName FROM ClientInfo"
                Return CStr(command.ExecuteScalar())
            End Using
        End Function

    End Module

End Namespace
