Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A printable purchase order: the caller sets the order's keys, then CreatePrint returns the
    ''' filled report.
    ''' </summary>
    Public Interface IPOPrint
        Property FilePath() As String
        Property ImagePath() As String
        Property IsPending() As Boolean
        Property Mode() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property TransactionDate() As DateTime
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property Type() As String
        Function CreatePrint() As Object
    End Interface

End Namespace
