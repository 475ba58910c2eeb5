Imports MySql.Data.MySqlClient
' Rows put straight into the test database for lookups that the screen under test only reads.
Public Module TestData
    ''' <summary>Runs an INSERT whose values are @p0, @p1 ... and gives the new row's id.</summary>
    Public Function Insert(sql As String, ParamArray values() As Object) As Integer
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql & "; SELECT LAST_INSERT_ID()", c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    ''' <summary>A currency with the given symbol, kept by the seeded user.</summary>
    Public Function Currency(symbol As String) As Integer
        Return Insert("INSERT INTO freightcurrencies (freightcurrency, exchangerate, currencysymbol, userid) SELECT @p0, 1, @p0, MIN(userid) FROM users", symbol)
    End Function
End Module
