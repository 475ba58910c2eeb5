' Represents a payroll deduction (id, name, cumulative flag) and saves it in MySQL. Adding and
' editing call stored procedures, while search, listing and deletion send SQL text. Each method
' builds its own MySqlCommand on the shared connection _cn, and only after connect() returns True.
' Its Finally block then closes that connection and disposes the command, even after an early
' Return. Errors are shown in a message box and returned as False, Nothing or 0 rather than
' rethrown, so callers must check the result.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class deduction
    Public Property deductionid() As Integer

    Public Property name() As String

    Public Property cummulative() As Boolean

    ''' <summary>
    ''' All arguments are optional, so New deduction() gives id 0, an empty name and a
    ''' non-cumulative flag. adddeduction ignores the id, since the procedure receives only the name
    ''' and the flag.
    ''' </summary>
    Sub New(Optional pdeductionid As Integer = 0, Optional pname As String = "", Optional pcummulative As Boolean = False)
        deductionid = pdeductionid
        name = pname
        cummulative = pcummulative
    End Sub
    ''' <summary>
    ''' Returns True only when the procedure ran without throwing. A failed connect() skips the With
    ''' block and reaches the final Return False.
    ''' </summary>
    Function adddeduction() As Boolean
        Dim cmd As New MySqlCommand
        Dim _ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddeduction"
                    .Parameters.AddWithValue("pdeductionname", name)
                    .Parameters.AddWithValue("pcummulative", cummulative)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is still Nothing when connect() failed, so the close is skipped.
            ' Otherwise this closes the shared _cn, which is why every method calls connect()
            ' again before use.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    Function searchdeduction(ByVal sql As String) As ArrayList

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim OperatorText As String = ""
                    Dim bitsOperator As String = ""
                    Dim wholeSql As String = ""
                    Dim searchfields() As String = {"name"}
                    Dim words As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    For Each word In words
                        wholeSql = wholeSql + OperatorText
                        bitsOperator = ""
                        ' With only one search field this inner loop runs once, so bitsOperator is
                        ' never emitted. Added fields would be joined with OR inside each word's
                        ' parenthesised group.
                        For Each searchfield In searchfields
                            wholeSql = wholeSql + bitsOperator
                            wholeSql = wholeSql + searchfield & " like @word" & wordIndex
                            bitsOperator = " or "
                        Next
                        ' An empty search keeps one empty word, giving "%%", which matches every
                        ' non-null name.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" + word + "%")
                        wordIndex += 1
                        OperatorText = ") or ("

                    Next

                    wholeSql = "select * from deductions where ((" + wholeSql + "))"
                    .CommandText = wholeSql
                    .CommandType = CommandType.Text

                    Dim dataTable As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader

                    While reader.Read

                        ' Only id and name are read here, so every result has cummulative False.
                        Dim deductionitem As New deduction(reader("deductionid"), reader("name"))
                        dataTable.Add(deductionitem)

                    End While

                    reader.Close()

                    Return dataTable

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists every row of payrolldeductions, reading the deductionname and cummulative columns.
    ''' Returns Nothing, not an empty list, when connecting or reading fails.
    ''' </summary>
    Function selectdeduction() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from payrolldeductions"
                    reader = .ExecuteReader
                    Dim dataTable As New ArrayList
                    While reader.Read
                        Dim deductionitem As New deduction(reader("deductionid"), reader("deductionname"), reader("cummulative"))
                        dataTable.Add(deductionitem)
                    End While
                    reader.Close()
                    Return dataTable
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row matching deductionid with the current name and flag, so the object must
    ''' carry an existing id.
    ''' </summary>
    Function editdeduction() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdeduction"
                    .Parameters.AddWithValue("pdeductionid", deductionid)
                    .Parameters.AddWithValue("pdeductionname", name)
                    .Parameters.AddWithValue("pcummulative", cummulative)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 once the delete runs, even when no row matched, and 0 when connect() fails. After
    ''' an exception, Return Nothing also yields 0, since Nothing converts to 0 for an Integer.
    ''' </summary>
    Function deletededuction() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from payrolldeductions where deductionid = @deductionid"
                    .Parameters.AddWithValue("@deductionid", deductionid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally

            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
