Namespace Global.Fennoren.Shopaid.PO4SQL

    Public Module PrecisionFormats

        ''' <summary>The format for a number of decimals: 2 gives "0.00", 0 gives "0".</summary>
        Public Function GetPrecision4FormatFnc(ByVal precision As Integer) As String
            Return "0" & If(precision > 0, "." & New String("0"c, precision), "")
        End Function

        ''' <summary>The report binding's format string for a number of decimals: 2 gives "{0:0.00}".</summary>
        Public Function GetStorePrecision4Reports(ByVal precision As Integer) As String
            Return "{0:" & GetPrecision4FormatFnc(precision) & "}"
        End Function

    End Module

End Namespace
