''' <summary>
''' Writes an amount in English words for receipts and vouchers, e.g. 123.45 USD gives
''' "One Hundred Twenty-Three US Dollars and Forty-Five Cents". The amount is rounded to two decimals;
''' a zero fraction is left out; a negative amount starts with "Minus".
''' </summary>
Public Class ToWord
    Private Shared ReadOnly Ones As String() = {"Zero", "One", "Two", "Three", "Four", "Five", "Six", "Seven", "Eight", "Nine",
        "Ten", "Eleven", "Twelve", "Thirteen", "Fourteen", "Fifteen", "Sixteen", "Seventeen", "Eighteen", "Nineteen"}
    Private Shared ReadOnly Tens As String() = {"", "", "Twenty", "Thirty", "Forty", "Fifty", "Sixty", "Seventy", "Eighty", "Ninety"}
    Private Shared ReadOnly Scales As String() = {"", "Thousand", "Million", "Billion", "Trillion", "Quadrillion", "Quintillion", "Sextillion", "Septillion", "Octillion"}

    Private ReadOnly _amount As Decimal
    Private ReadOnly _currency As CurrencyInfo

    Public Sub New(ByVal amount As Decimal, ByVal currency As CurrencyInfo)
        _amount = amount
        _currency = currency
    End Sub

    Public Function ConvertToEnglish() As String
        Dim value As Decimal = Math.Round(Math.Abs(_amount), 2, MidpointRounding.AwayFromZero)
        Dim whole As Decimal = Decimal.Truncate(value)
        Dim part As Integer = CInt((value - whole) * 100D)

        Dim text As String = NumberToWords(whole) & " " & If(whole = 1D, _currency.EnglishCurrencyName, _currency.EnglishPluralCurrencyName)
        If part > 0 Then
            text &= " and " & NumberToWords(part) & " " & If(part = 1, _currency.EnglishCurrencyPartName, _currency.EnglishPluralCurrencyPartName)
        End If
        If _amount < 0D AndAlso (whole > 0D OrElse part > 0) Then text = "Minus " & text
        Return text
    End Function

    ' Whole numbers up to the Decimal range, in groups of three digits.
    Private Shared Function NumberToWords(ByVal number As Decimal) As String
        If number = 0D Then Return Ones(0)
        Dim words As New List(Of String)
        Dim scale As Integer = 0
        While number > 0D
            Dim group As Integer = CInt(number Mod 1000D)
            If group > 0 Then
                Dim groupWords As String = HundredsToWords(group)
                If Scales(scale) <> "" Then groupWords &= " " & Scales(scale)
                words.Insert(0, groupWords)
            End If
            number = Decimal.Truncate(number / 1000D)
            scale += 1
        End While
        Return String.Join(" ", words)
    End Function

    ' 1 to 999: "One Hundred Twenty-Three".
    Private Shared Function HundredsToWords(ByVal n As Integer) As String
        Dim parts As New List(Of String)
        If n >= 100 Then
            parts.Add(Ones(n \ 100) & " Hundred")
            n = n Mod 100
        End If
        If n >= 20 Then
            parts.Add(Tens(n \ 10) & If(n Mod 10 > 0, "-" & Ones(n Mod 10), ""))
        ElseIf n > 0 Then
            parts.Add(Ones(n))
        End If
        Return String.Join(" ", parts)
    End Function
End Class
