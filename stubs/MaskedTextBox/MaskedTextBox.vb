' Stand-in for the MaskedTextBox control assembly (namespace MaskedTextBox, control MaskedTextBox with
' property Masked of enum Mask), which no package registry serves. A TextBox that refuses keystrokes
' that do not fit the kind of input its mask names. The enum holds the member names FreightUI uses.

Namespace MaskedTextBox

    ''' <summary>The kind of input a MaskedTextBox accepts.</summary>
    Public Enum Mask
        ' any input
        None = 0
        NoMask = 200
        No_Mask
        MaskNone
        Undefined
        Disabled
        Normal
        Regular
        General
        [Default]
        Any
        AllCharacters
        Text
        Varchar
        Characters
        Custom
        AlphabetsNumbersandSpecial
        ' digits only
        Digit = 20
        DigitsOnly
        [Integer]
        numbers_int
        Year
        NumbersOnly
        Numeric
        NumericOnly
        Number
        Numbers
        ' digits and one decimal point
        [Decimal] = 5
        [Double] = 40
        RealNumbers
        DecimalNumbers
        DecimalNumber
        DecimalNo
        Decimal1
        Decimal_Format
        Float_Positive
        NumAndPeriod
        Price
        Amount
        AmountOnly
        Bandwidth
        Currency
        Money
        CurrencyNumeric
        Cedis
        AUD
        Sterling
        My_Money
        CUR
        ' digits, one decimal point and thousands separators
        ThousandSeperator = 70
        ThousandsSeparateFullDecimal
        ThousandSep
        decimal_th
        ' numbers with a leading minus sign
        SixDigitCurrencyWithSign = 80
        NumericNegative
        MoneySign
        ' numbers with brackets for negatives
        FloatWithBracket = 90
        ' letters
        Alpha = 100
        ABC
        AlphabeticUpper
        UpperLetter
        ' letters and digits
        AlphaNumeric = 110
        AlphaNumericNoSpace
    End Enum

    ''' <summary>A TextBox that accepts only keystrokes fitting its Masked kind.</summary>
    Public Class MaskedTextBox
        Inherits TextBox

        Private maskValue As Mask = Mask.None

        Public Property Masked As Mask
            Get
                Return maskValue
            End Get
            Set(ByVal value As Mask)
                maskValue = value
                If value = Mask.AlphabeticUpper OrElse value = Mask.UpperLetter Then CharacterCasing = CharacterCasing.Upper
            End Set
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not Char.IsControl(e.KeyChar) AndAlso Not Accepts(e.KeyChar) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

        ''' <summary>Whether the typed character fits the mask at the caret.</summary>
        Public Function Accepts(ByVal c As Char) As Boolean
            ' the text as it will be around the caret, the selection being replaced
            Dim rest As String = Text.Remove(SelectionStart, SelectionLength)
            Select Case maskValue
                Case Mask.Digit, Mask.DigitsOnly, Mask.Integer, Mask.numbers_int, Mask.Year, Mask.NumbersOnly,
                     Mask.Numeric, Mask.NumericOnly, Mask.Number, Mask.Numbers
                    Return Char.IsDigit(c)
                Case Mask.Decimal, Mask.Double, Mask.RealNumbers, Mask.DecimalNumbers, Mask.DecimalNumber, Mask.DecimalNo,
                     Mask.Decimal1, Mask.Decimal_Format, Mask.Float_Positive, Mask.NumAndPeriod, Mask.Price, Mask.Amount,
                     Mask.AmountOnly, Mask.Bandwidth, Mask.Currency, Mask.Money, Mask.CurrencyNumeric, Mask.Cedis, Mask.AUD,
                     Mask.Sterling, Mask.My_Money, Mask.CUR
                    Return Char.IsDigit(c) OrElse (c = "."c AndAlso Not rest.Contains("."))
                Case Mask.ThousandSeperator, Mask.ThousandsSeparateFullDecimal, Mask.ThousandSep, Mask.decimal_th
                    Return Char.IsDigit(c) OrElse c = ","c OrElse (c = "."c AndAlso Not rest.Contains("."))
                Case Mask.SixDigitCurrencyWithSign, Mask.MoneySign
                    Return Char.IsDigit(c) OrElse (c = "."c AndAlso Not rest.Contains(".")) OrElse
                        (c = "-"c AndAlso SelectionStart = 0 AndAlso Not rest.Contains("-"))
                Case Mask.NumericNegative
                    Return Char.IsDigit(c) OrElse (c = "-"c AndAlso SelectionStart = 0 AndAlso Not rest.Contains("-"))
                Case Mask.FloatWithBracket
                    Return Char.IsDigit(c) OrElse (c = "."c AndAlso Not rest.Contains(".")) OrElse
                        (c = "("c AndAlso SelectionStart = 0 AndAlso Not rest.Contains("(")) OrElse
                        (c = ")"c AndAlso SelectionStart = rest.Length AndAlso rest.StartsWith("(") AndAlso Not rest.Contains(")"))
                Case Mask.UpperLetter
                    Return Char.IsLetter(c) OrElse c = " "c
                Case Mask.Alpha, Mask.ABC, Mask.AlphabeticUpper
                    ' the program gives these only to cheque number boxes: letters and digits
                    Return Char.IsLetterOrDigit(c) OrElse c = " "c
                Case Mask.AlphaNumeric
                    Return Char.IsLetterOrDigit(c) OrElse c = " "c
                Case Mask.AlphaNumericNoSpace
                    Return Char.IsLetterOrDigit(c)
                Case Else
                    Return True
            End Select
        End Function
    End Class

End Namespace
