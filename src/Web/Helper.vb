Namespace Global.Fennoren.Web.Help

    Public Class Helper

        Private Shared ReadOnly Ones() As String = {"", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine", "Ten", _
            "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
        Private Shared ReadOnly Tens() As String = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}

        ''' <summary>
        ''' Writes an amount in words, in crores, lakhs and thousands, with its paise (hundredths):
        ''' "1234.50" gives "Rupees One Thousand Two Hundred Thirty Four and Fifty Paise Only".
        ''' </summary>
        Public Shared Function AmountInWords(ByVal amount As String) As String
            Dim value As Decimal = Math.Round(CDec(Val(amount)), 2, MidpointRounding.AwayFromZero)
            Dim rupees As Long = CLng(Decimal.Truncate(value))
            Dim paise As Long = CLng((value - rupees) * 100)
            Dim words As String = "Rupees " & If(rupees = 0, "Zero", NumberInWords(rupees))
            If paise > 0 Then words &= " and " & NumberInWords(paise) & " Paise"
            Return words & " Only"
        End Function

        Private Shared Function NumberInWords(ByVal number As Long) As String
            Select Case number
                Case Is >= 10000000
                    Return GroupInWords(number, 10000000, "Crore")
                Case Is >= 100000
                    Return GroupInWords(number, 100000, "Lakh")
                Case Is >= 1000
                    Return GroupInWords(number, 1000, "Thousand")
                Case Is >= 100
                    Return GroupInWords(number, 100, "Hundred")
                Case Is >= 20
                    Return (Tens(CInt(number \ 10)) & " " & Ones(CInt(number Mod 10))).Trim()
                Case Else
                    Return Ones(CInt(number))
            End Select
        End Function

        Private Shared Function GroupInWords(ByVal number As Long, ByVal unit As Long, ByVal unitName As String) As String
            Return (NumberInWords(number \ unit) & " " & unitName & " " & NumberInWords(number Mod unit)).Trim()
        End Function

    End Class

End Namespace
