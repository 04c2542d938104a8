''' <summary>
''' The currency an amount in words is written in (see ToWord): its English names for the main unit
''' and for the hundredth part, singular and plural.
''' </summary>
Public Class CurrencyInfo
    Public Enum Currencies
        USD
        LBP
    End Enum

    Friend ReadOnly Property EnglishCurrencyName As String
    Friend ReadOnly Property EnglishPluralCurrencyName As String
    Friend ReadOnly Property EnglishCurrencyPartName As String
    Friend ReadOnly Property EnglishPluralCurrencyPartName As String

    Public Sub New(ByVal currency As Currencies)
        Select Case currency
            Case Currencies.LBP
                EnglishCurrencyName = "Lebanese Pound"
                EnglishPluralCurrencyName = "Lebanese Pounds"
                EnglishCurrencyPartName = "Piastre"
                EnglishPluralCurrencyPartName = "Piastres"
            Case Else
                EnglishCurrencyName = "US Dollar"
                EnglishPluralCurrencyName = "US Dollars"
                EnglishCurrencyPartName = "Cent"
                EnglishPluralCurrencyPartName = "Cents"
        End Select
    End Sub
End Class
