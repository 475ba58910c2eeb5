''' <summary>
''' Shows how long ago the picked date was, in two formats, when the button is clicked. GetPeriod
''' counts calendar-month boundaries with DateDiff and splits them into years and months.
''' GetDateSpanText instead steps back from today by whole years, then months, then days, as long as
''' it stays on or after the start date.
''' </summary>
Public Class Form5

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Label1.Text = GetPeriod(DateTimePicker1.Value.Date)
        Label2.Text = GetDateSpanText(DateTimePicker1.Value.Date)
    End Sub

    Public Function GetPeriod(dat As DateTime) As String
        Dim yy As Integer = 0
        ' DateDiff counts month boundaries crossed, not full months, so the last month may be
        ' partial; a future date gives a negative count, which skips the split below.
        Dim mm As Integer = DateDiff(DateInterval.Month, dat, Now.Date)

        '' Determine year
        If mm >= 12 Then
            ' For example, 27 months gives yy 2 and mm 3, shown as "2Yrs 3Mths".
            yy = mm \ 12
            mm = mm Mod 12
        End If

        Return yy & "Yrs " & mm & "Mths"
    End Function

    Private Sub Command1_Click()
        Dim span As TimeSpan
        span = Today - DateTimePicker1.Value.Date
    End Sub

    Public Function GetDateSpanText(fromDate As DateTime) As String
        Dim years As Integer = 0
        Dim months As Integer = 0
        Dim days As Integer = 0
        Dim currentDate As DateTime = Today
        ' Years are taken first, then months, then days, so each smaller unit only counts what the
        ' larger steps left over; a start date after today skips every loop and returns zeros.
        While currentDate.AddYears(-1) >= fromDate
            '' decrease 1 year
            years += 1
            currentDate = currentDate.AddYears(-1)
        End While

        While currentDate.AddMonths(-1) >= fromDate
            '' decrease 1 month
            months += 1
            currentDate = currentDate.AddMonths(-1)
        End While

        While currentDate.AddDays(-1) >= fromDate
            '' decrease 1 day
            days += 1
            currentDate = currentDate.AddDays(-1)
        End While

        Return String.Format("{0} Year(s) {1} Month(s) {2} Day(s)", years, months, days)
    End Function
End Class
