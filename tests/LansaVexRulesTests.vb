' Rules of LansaVex that need no database.
Public Class LansaVexRulesTests

    <Fact>
    Public Sub AmountInWords_SpellsMoneyByCurrency()
        Dim w As New AmountInWords
        Assert.Equal("twelve dollars and fifty cents", w.Words_Money(12.5D, "$"))
        Assert.Equal("two ghana cedis and one pesewa", w.Words_Money(2.01D, "GHc"))
        Assert.Equal("zero dollars and seventy five cents", w.Words_Money(0.75D, "$"))
        Assert.Equal("", w.Words_Money(3D, "EUR"))
    End Sub

    <Fact>
    Public Sub AmountInWords_GroupsThousandsAndMillions()
        Dim w As New AmountInWords
        Assert.Equal("one million, two hundred thirty four thousand, five hundred sixty seven", w.Words_1_all(1234567D))
        Assert.Equal("one thousand, nine hundred ninety nine", w.Words_1_all(1999D))
    End Sub

    <Fact>
    Public Sub WorkingDays_LeaveOutTheWeekend()
        Assert.Equal(5, conn.CalculateWorkingDaysBetween(#12/14/2026#, #12/18/2026#))
        Assert.Equal(2, conn.CalculateWorkingDaysBetween(#12/18/2026#, #12/21/2026#))
    End Sub

End Class
