Imports Fennoren.Shopaid.PO4SQL
Imports Fennoren.Web.Help

Public Class RulesTests

    <Theory>
    <InlineData("0", "Rupees Zero Only")>
    <InlineData("115", "Rupees One Hundred Fifteen Only")>
    <InlineData("1234.50", "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only")>
    <InlineData("12345678.055", "Rupees One Crore Twenty Three Lakh Forty Five Thousand Six Hundred Seventy Eight and Six Paise Only")>
    Public Sub AmountInWordsCountsInCroresLakhsAndPaise(ByVal amount As String, ByVal words As String)
        Assert.Equal(words, Helper.AmountInWords(amount))
    End Sub

    <Theory>
    <InlineData(0, "0", "{0:0}")>
    <InlineData(2, "0.00", "{0:0.00}")>
    Public Sub PrecisionGivesTheFormatAndTheBindingFormat(ByVal precision As Integer, ByVal format As String, ByVal bindingFormat As String)
        Assert.Equal(format, GetPrecision4FormatFnc(precision))
        Assert.Equal(bindingFormat, GetStorePrecision4Reports(precision))
    End Sub

End Class
