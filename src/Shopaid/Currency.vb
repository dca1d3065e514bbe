Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql

    ''' <summary>The currency that a filter such as "CurrencyCode=1" finds in the Currency table.</summary>
    Public Class Currency

        Private m_CurrencyDescription As String

        Public Sub New(ByVal filter As String, ByVal con As DbConnection)
            Dim table As New DataTable
            Using command As DbCommand = con.CreateCommand()
                command.CommandText = "SELECT CurrencyCode, CurrencyDescription FROM Currency"
                Using reader As DbDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            ' The filter is a DataTable expression, applied to the loaded rows rather than to the SQL.
            For Each row As DataRow In table.Select(filter)
                m_CurrencyDescription = CStr(row("CurrencyDescription"))
            Next
        End Sub

        Public ReadOnly Property CurrencyDescription() As String
            Get
                Return m_CurrencyDescription
            End Get
        End Property

    End Class

End Namespace
