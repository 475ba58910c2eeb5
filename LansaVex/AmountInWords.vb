''' <summary>
''' Spells numbers out in English words and money amounts in words. Words_1_19 names 1 to 19,
''' Words_1_99 adds a tens word, and Words_1_999 adds a hundreds word; Words_1_all cuts a Decimal
''' into trillion, billion, million, thousand and unit groups and spells each group with
''' Words_1_999. Words_Money splits an amount into whole units and hundredths and spells both with
''' Words_1_all; its two-argument form also adds unit names for the given currency symbol. None of
''' the methods keeps state between calls.
''' </summary>
Public Class AmountInWords
    ''' <summary>
    ''' Expects 0 to 999: Words_1_19 names the hundreds digit and Words_1_99 the rest. For 342,
    ''' hundreds is 3 and tens is 42, giving 'three hundred forty two'; for 300 the trailing space
    ''' is trimmed to give 'three hundred', and 0 gives an empty string.
    ''' </summary>
    Public Function Words_1_999(ByVal num As Integer) As String
        Dim hundreds As Integer
        Dim results As String = ""

        Dim tens As Integer

        'Divide hundreds
        hundreds = num \ 100
        'And tens
        tens = num Mod 100

        If hundreds > 0 Then
            results = Words_1_19(hundreds) & " hundred "
        End If

        If tens > 0 Then
            results &= Words_1_99(tens)
        End If

        Return Trim(results)
    End Function

    ''' <summary>
    ''' Returns an empty string for 0 and for any value outside 1 to 19, so callers can pass a zero
    ''' digit without checking it first.
    ''' </summary>
    Public Function Words_1_19(ByVal num As Integer) As String
        Select Case num
            Case 1
                Return "one"
            Case 2
                Return "two"
            Case 3
                Return "three"
            Case 4
                Return "four"
            Case 5
                Return "five"
            Case 6
                Return "six"
            Case 7
                Return "seven"
            Case 8
                Return "eight"
            Case 9
                Return "nine"
            Case 10
                Return "ten"
            Case 11
                Return "eleven"
            Case 12
                Return "twelve"
            Case 13
                Return "thirteen"
            Case 14
                Return "fourteen"
            Case 15
                Return "fifteen"
            Case 16
                Return "sixteen"
            Case 17
                Return "seventeen"
            Case 18
                Return "eighteen"
            Case 19
                Return "nineteen"
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Expects 0 to 99. Below 20 the whole number is a single word; otherwise the tens word is
    ''' followed by the units word, so 45 gives 'forty five' and 40 gives 'forty' once Trim removes
    ''' the space left by the empty units word. No hyphen is added.
    ''' </summary>
    Public Function Words_1_99(ByVal num As Integer) As String
        Dim results As String = ""
        Dim tens As Integer
        tens = num \ 10

        If tens <= 1 Then
            results &= " " & Words_1_19(num)
        Else

            Select Case tens
                Case 2
                    results = "twenty"
                Case 3
                    results = "thirty"
                Case 4
                    results = "forty"
                Case 5
                    results = "fifty"
                Case 6
                    results = "sixty"
                Case 7
                    results = "seventy"
                Case 8
                    results = "eighty"
                Case 9
                    results = "ninety"
            End Select
            results &= " " & Words_1_19(num - (tens * 10))
        End If
        Return Trim(results)
    End Function

    ''' <summary>
    ''' Walks the dividers from largest to smallest, and each divider no larger than the remaining
    ''' value takes Int(num / divider) as a group, spells it and subtracts it. For 1234567 the
    ''' groups are 1, 234 and 567, giving 'one million, two hundred thirty four thousand, five
    ''' hundred sixty seven'. Int drops any fraction in the units group, and any value below 1
    ''' returns an empty string.
    ''' </summary>
    Public Function Words_1_all(ByVal num As Decimal) As String
        Dim outcome As String
        'These hold the trillions, billions, millions, thousands values
        Dim divider(4) As Decimal
        Dim divWord(4) As String
        Dim groupValue As Integer
        Dim result As String = ""

        'Assign the divider values
        divWord(0) = "trillion"
        divider(0) = CDec(1000000000000.0#)

        divWord(1) = "billion"
        divider(1) = CDec(1000000000.0#)

        divWord(2) = "million"
        divider(2) = CDec(1000000.0#)

        divWord(3) = "thousand"
        divider(3) = CDec(1000.0#)

        ' The units group has no scale word, which leaves a trailing space that the final Trim
        ' removes.
        divWord(4) = ""
        divider(4) = CDec(1)

        For i = 0 To 4
            If num >= divider(i) Then
                groupValue = CInt(Int(num / divider(i)))

                ' The comma is added only before a second or later group, so the result never
                ' starts with one.
                If Len(result) > 0 Then result &= ", "
                result &= Words_1_999(groupValue) & " " & divWord(i)

                num -= (groupValue * divider(i))
            End If
        Next

        outcome = Trim(result)

        Return outcome
    End Function

    ''' <summary>
    ''' Chooses unit names by an exact match on curr; any other symbol returns an empty string.
    ''' </summary>
    Public Function Words_Money(ByVal num As Decimal, ByVal curr As String) As String
        Dim dollars As Decimal, thousands As Integer
        Dim strDollar As String, strCents As String, Results As String = ""

        If curr = "GHc" Or curr = "GH¢" Then
            dollars = Int(num)
            strDollar = Words_1_all(dollars)
            ' Words_1_all returns an empty string when the whole part is 0, so 'zero' is
            ' substituted here and 0.50 reads 'zero ghana cedis and fifty pesewas'.
            If Len(strDollar) = 0 Then strDollar = "zero"
            If strDollar = "one" Then
                strDollar &= " ghana cedis"
            Else
                If Len(strDollar) = 0 Then
                    strDollar = ""
                Else
                    strDollar &= " ghana cedis"
                End If
            End If

            ' The fraction times 100.0 is a Double, and assigning it to an Integer rounds to the
            ' nearest whole number, ties to even: 12.05 gives 5, and 3.125 gives 12.5, which
            ' rounds to 12.
            thousands = (num - dollars) * 100.0
            strCents = Words_1_all(thousands)

            If Len(strCents) = 0 Then
                strCents = ""
            Else

            End If

            ' An exact match on 'one' picks the singular name, so 0.01 gives 'zero ghana cedis and
            ' one pesewa', while 0.21 still reads 'twenty one pesewas'.
            If strCents = "one" Then
                strCents &= " pesewa"
            Else
                If Len(strCents) = 0 Then
                    strCents = strCents & ""
                Else
                    strCents &= " pesewas"
                End If
            End If

            ' With no hundredths the 'and' part is left out, so 12.00 gives just 'twelve ghana
            ' cedis'.
            If Len(strCents) = 0 Then
                Results = strDollar
            Else
                Results = strDollar & " and " & strCents
            End If

        ElseIf curr = "$" Then

            ' Same steps as the cedi branch with dollar and cent names, so 12.05 gives 'twelve
            ' dollars and five cents' and 1.01 gives 'one dollar and one cent'.
            dollars = Int(num)
            strDollar = Words_1_all(dollars)
            If Len(strDollar) = 0 Then strDollar = "zero"
            If strDollar = "one" Then
                strDollar &= " dollar"
            Else
                If Len(strDollar) = 0 Then
                    strDollar = ""
                Else
                    strDollar &= " dollars"
                End If
            End If

            thousands = (num - dollars) * 100.0
            strCents = Words_1_all(thousands)

            If Len(strCents) = 0 Then
                strCents = ""
            Else

            End If

            If strCents = "one" Then
                strCents &= " cent"
            Else
                If Len(strCents) = 0 Then
                    strCents = strCents & ""
                Else
                    strCents &= " cents"
                End If
            End If

            If Len(strCents) = 0 Then
                Results = strDollar
            Else
                Results = strDollar & " and " & strCents
            End If

        ElseIf curr = "£" Then

            ' Both the singular and the plural case add 'pounds sterling'; only the hundredths
            ' switch between penny and pence.
            dollars = Int(num)
            strDollar = Words_1_all(dollars)
            If Len(strDollar) = 0 Then strDollar = "zero"
            If strDollar = "one" Then
                strDollar &= " pounds sterling"
            Else
                If Len(strDollar) = 0 Then
                    strDollar = ""
                Else
                    strDollar &= " pounds sterling"
                End If
            End If

            thousands = (num - dollars) * 100.0
            strCents = Words_1_all(thousands)

            If Len(strCents) = 0 Then
                strCents = ""
            Else

            End If

            If strCents = "one" Then
                strCents &= " penny"
            Else
                If Len(strCents) = 0 Then
                    strCents = strCents & ""
                Else
                    strCents &= " pence"
                End If
            End If

            If Len(strCents) = 0 Then
                Results = strDollar
            Else
                Results = strDollar & " and " & strCents
            End If

        End If

        Return Results

    End Function

    ''' <summary>
    ''' Same split of whole units and hundredths without unit names, so 12.05 gives 'twelve and
    ''' five', 7 gives 'seven' and 0.5 gives 'zero and fifty'.
    ''' </summary>
    Public Function Words_Money(ByVal num As Decimal) As String
        Dim dollars As Decimal, thousands As Integer
        Dim strDollar As String, strCents As String, Results As String
        dollars = Int(num)
        strDollar = Words_1_all(dollars)
        If Len(strDollar) = 0 Then
            strDollar = "zero"
        End If

        If strDollar = "one" Then
            strDollar = strDollar
        Else
            If Len(strDollar) = 0 Then
                strDollar = ""
            Else
                strDollar = strDollar
            End If
        End If

        ' Rounds the hundredths to an Integer in the same way as the two-argument overload.
        thousands = (num - dollars) * 100.0
        strCents = Words_1_all(thousands)

        If Len(strCents) = 0 Then
            strCents = ""
        Else

        End If

        If strCents = "one" Then
            strCents = strCents
        Else
            If Len(strCents) = 0 Then
                strCents = strCents & ""
            Else
                strCents = strCents
            End If
        End If

        If Len(strCents) = 0 Then
            Results = strDollar
        Else
            Results = strDollar & " and " & strCents
        End If
        Return Results
    End Function
End Class
