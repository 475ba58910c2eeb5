''' <summary>
''' Formats decimals as invariant-culture text such as 1,234.50, and dates as day, short month and
''' year.
''' </summary>
Public Class formatting

    Public Function formatNumber(num As Decimal) As String
        Return num.ToString("0,0.00", System.Globalization.CultureInfo.InvariantCulture)
    End Function
    Public Function formatDate(dat As DateTime) As String

        Return dat.ToString("dd MMM yyyy")

    End Function


End Class
