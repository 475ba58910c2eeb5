' Runs three date-range purges. Each one calls a single stored procedure with pdatefrom and
' pdateto over the shared connection _cn, once connect() succeeds. Every function returns 1 once
' its procedure runs and 0 otherwise. On an exception it shows a message box, and the False it
' returns converts to 0. A failed connect() skips the Try body, so the function ends with the
' Integer default. The Finally block closes whatever connection the command was given and disposes
' the command.
Imports MySql.Data.MySqlClient

<Serializable> Public Class commodityPurging

    ''' <summary>
    ''' Both bounds go straight to the procedure, so purgeprojectshipment decides which rows fall
    ''' between them and whether the end dates count.
    ''' </summary>
    Public Function purgeproject(ByVal datefrom As Date, ByVal dateto As Date) As Integer
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "purgeprojectshipment"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)



                    .ExecuteNonQuery()

                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return False
        Finally
            ' Connection stays Nothing when connect() fails, so this check skips the close in that
            ' case. When Connection is set, this closes the shared _cn itself.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        
    End Function
    Public Function purgeofficeexpenses(ByVal datefrom As Date, ByVal dateto As Date) As Integer
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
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
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

    End Function
    Public Function purgecreditpayments(ByVal datefrom As Date, ByVal dateto As Date) As Integer
        Dim _cmd As New MySqlCommand
        Try

            If connect() Then
                With _cmd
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
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

    End Function
End Class
