''' <summary>
''' Runs one of three purge stored procedures over a date range, each method passing datefrom and
''' dateto as pdatefrom and pdateto on the shared connection _cn. Each method returns 1 once its
''' procedure has run and 0 after showing any error in a message box, and it closes the connection
''' in Finally.
''' </summary>
<Serializable()> Public Class Purging
    ''' <summary>
    ''' ExecuteNonQuery's affected-row count is discarded, so 1 does not show whether any rows
    ''' matched. When connect() returns False the function ends without a Return, and VB yields the
    ''' Integer default 0, the same result as the error path.
    ''' </summary>
    Function purgemaster(ByVal datefrom As Date, ByVal dateto As Date) As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "purgemastershipment"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            ' Closing here also closes the shared _cn, so the next call must go through connect()
            ' again before using it.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same pattern and 1/0 results as purgemaster, calling the purgeofficeexpenses procedure with
    ''' the same two date parameters.
    ''' </summary>
    Function purgeofficeexpenses(ByVal datefrom As Date, ByVal dateto As Date) As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "purgeofficeexpenses"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same pattern and 1/0 results as purgemaster, calling the purgecreditpayments procedure with
    ''' the same two date parameters.
    ''' </summary>
    Function purgecreditpayments(ByVal datefrom As Date, ByVal dateto As Date) As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "purgecreditpayments"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
