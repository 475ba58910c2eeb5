' Holds one bank reconciliation entry and moves it to and from a MySQL database through stored
' procedures and one built query. Each data method first calls connect(), then runs its command on
' the shared connection _cn, closes that connection before returning, and reports errors in a
' message box instead of throwing. Add, edit and the date search read Me.Bank.bankid, so Bank must
' be set before they are called. Rows read back are built through the constructor without a Bank.
' Failure shows up only as False, 0 or Nothing, so callers must test the return value.
Imports MySql.Data.MySqlClient

Public Class ReconciliationStatement
    Public Property ReconId As Integer
    Public Property Details As String
    Public Property ReconciliationAmount As Decimal
    Public Property ReconciliationDate As Date
    Public Property Adjustment As String
    Public Property Bank As bank

    Dim pDetails As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
    Dim pAdding As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
    Dim pReconciliationAmount As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

    ''' <summary>
    ''' Every parameter is optional, so readers can fill only the columns they have. An omitted date
    ''' stays Nothing, which for a Date means the type's minimum value, and an omitted bank leaves
    ''' Bank as Nothing.
    ''' </summary>
    Sub New(Optional pReconId As Integer = 0, Optional pDetails As String = "", Optional pAdjustment As String = "", Optional pReconciliationAmount As Decimal = 0, Optional ByVal pReconciliationDate As Date = Nothing, Optional pBank As bank = Nothing)

        Me.ReconId = pReconId
        Me.Details = pDetails
        Me.ReconciliationAmount = pReconciliationAmount
        Me.ReconciliationDate = pReconciliationDate
        Me.Adjustment = pAdjustment
        Me.Bank = pBank

    End Sub

    ''' <summary>
    ''' Inserts the current values plus the cash book balance passed in, which is not kept on the
    ''' object. Returns True only after the procedure runs. If connect() fails it falls through to
    ''' False with no message. Any error, including a NullReferenceException when Bank is Nothing,
    ''' is shown and also gives False.
    ''' </summary>
    Function addReconciliationStatement(vCashBalance As Decimal) As Boolean

        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addReconciliationStatement"
                        .Parameters.AddWithValue("pDetails", Me.Details)
                        .Parameters.AddWithValue("pAdjustment", Me.Adjustment)
                        .Parameters.AddWithValue("pReconciliationAmount", Me.ReconciliationAmount)
                        .Parameters.AddWithValue("pReconciliationDate", Me.ReconciliationDate)
                        .Parameters.AddWithValue("pCashBookBalance", vCashBalance)
                        .Parameters.AddWithValue("pBankId", Me.Bank.bankid)
                        .ExecuteNonQuery()
                        .Connection.Close()
                        Return True
                    End With
                End If
            Catch ex As Exception
                ' The check covers errors raised before the connection was assigned to the
                ' command.
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                MsgBox(ex.Message())
                Return False
            End Try
        End Using

        Return False

    End Function

    ''' <summary>
    ''' Builds a free-text search over four collector columns. Each word in the input becomes its
    ''' own parameter, and a row matches when any word appears anywhere in any of the four columns.
    ''' Values go in as parameters, so only column names and placeholders are joined into the SQL
    ''' text.
    ''' </summary>
    Function searchcollector(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    Dim delimitter As String = ""
                    Dim wordor As String = ""
                    Dim strSrch As String = ""
                    Dim fields = {"collectorDetails", "collectorAdding", "collectorReconciliationAmount", "collectorReconciliationDate"}
                    Dim wordIndex As Integer = 0

                    ' Extra spaces are dropped. Only a blank search leaves one empty word, which
                    ' becomes "%%" and matches every non-null value.
                    For Each word In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' For the input "cash jan" the loop makes two groups, giving where
                        ' ((collectorDetails like @word0 or … collectorReconciliationDate like
                        ' @word0) or (collectorDetails like @word1 or …)) with @word0 = "%cash%"
                        ' and @word1 = "%jan%".
                        strSrch += delimitter
                        wordor = ""
                        For Each field In fields
                            strSrch += wordor + field + " like @word" & wordIndex
                            wordor = " or "
                        Next
                        .Parameters.AddWithValue("@word" & wordIndex, "%" + word + "%")
                        wordIndex += 1
                        ' The separator is empty for the first word. For each later word it closes
                        ' one group and opens the next, which, with the outer parentheses added
                        ' below, keeps every word's OR list balanced.
                        delimitter = ") or ("
                    Next

                    strSrch = "select * from collectors where ((" + strSrch + "))"
                    .CommandText = strSrch
                    .CommandType = CommandType.Text
                    Dim collectors As New ArrayList

                    Dim reader = .ExecuteReader
                    While reader.Read
                        ' Each row becomes a collector built from ReconId and the four collector
                        ' columns, in that order.
                        Dim col As New collector(reader("ReconId"), reader("collectorDetails"), reader("collectorAdding"), reader("collectorReconciliationAmount"), reader("collectorReconciliationDate"))
                        collectors.Add(col)
                    End While
                    reader.Close()
                    Return collectors

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message())
        Finally
            ' Runs even after an error, so the connection is closed on every path. Errors are
            ' shown, and the caller gets Nothing.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the entries for the bank in Me.Bank between the two dates, and the stored procedure
    ''' decides how the bounds apply. Entries come back without a Bank, with the Amount column
    ''' placed in ReconciliationAmount.
    ''' </summary>
    Function selectReconciliationStatementByDate(datefrom As Date, dateto As Date) As ArrayList
        Dim rdr As MySqlDataReader = Nothing

        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "SelectBankReconciliationStatement"
                        .Parameters.AddWithValue("pdate1", datefrom)
                        .Parameters.AddWithValue("pdate2", dateto)
                        .Parameters.AddWithValue("pBankId", Me.Bank.bankid)
                        rdr = .ExecuteReader()
                        Dim BankingStatementReconciliations As New ArrayList
                        Dim bankstatement As ReconciliationStatement
                        While rdr.Read
                            bankstatement = New ReconciliationStatement(rdr("ReconId"), rdr("Details"), rdr("Adjustment"), rdr("Amount"), rdr("ReconciliationDate"))
                            BankingStatementReconciliations.Add(bankstatement)
                        End While
                        rdr.Close()
                        .Connection.Close()
                        Return BankingStatementReconciliations

                    End With

                End If
            Catch ex As Exception
                ' The reader, if one was opened, is closed before its connection.
                If rdr IsNot Nothing Then rdr.Close()
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                MsgBox(ex.Message())
            End Try
        End Using
        ' Nothing means either that connect() failed or that an error occurred. An empty list
        ' means no rows matched.
        Return Nothing
    End Function

    ''' <summary>
    ''' Fetches the timing items filtered by the current Adjustment value. Each becomes an entry
    ''' with ReconId 0 and the Item column as Details, and it has no amount, date or bank.
    ''' </summary>
    Function selectReconciliationTimingItems() As ArrayList
        Dim rdr As MySqlDataReader

        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectReconciliationTimingItems"
                        .Parameters.AddWithValue("pAdjustment", Me.Adjustment)
                        rdr = .ExecuteReader()
                        Dim reconciliationtimingItems As New ArrayList
                        Dim reconciliationtiming As ReconciliationStatement
                        While rdr.Read
                            reconciliationtiming = New ReconciliationStatement(0, rdr("Item"), rdr("Adjustment"))
                            reconciliationtimingItems.Add(reconciliationtiming)
                        End While
                        rdr.Close()
                        .Connection.Close()
                        Return reconciliationtimingItems

                    End With

                End If
            Catch ex As Exception
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                MsgBox(ex.Message())
            End Try
        End Using
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends every current property for the row with this ReconId, so the object should be fully
    ''' loaded before calling. When connect() fails that path has no Return, so the function yields
    ''' its default, False.
    ''' </summary>
    Function editReconciliationStatement() As Boolean
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "editReconciliationStatement"
                        .Parameters.AddWithValue("pReconId", Me.ReconId)
                        .Parameters.AddWithValue("pDetails", Me.Details)
                        .Parameters.AddWithValue("pAdjustment", Me.Adjustment)
                        .Parameters.AddWithValue("pReconciliationAmount", Me.ReconciliationAmount)
                        .Parameters.AddWithValue("pReconciliationDate", Me.ReconciliationDate)
                        .Parameters.AddWithValue("pBankId", Me.Bank.bankid)
                        .ExecuteNonQuery()
                        .Connection.Close()
                        Return True

                    End With
                End If
            Catch ex As Exception
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                MsgBox(ex.Message())
                Return False
            End Try

        End Using
    End Function

    ''' <summary>
    ''' Deletes by ReconId alone and returns 1 on success, 0 otherwise. A connect() failure and any
    ''' MySqlException both reach the end without a Return and give the default 0.
    ''' </summary>
    Function deletecollector() As Integer
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "deletecollector"
                        .Parameters.AddWithValue("pReconId", Me.ReconId)
                        .ExecuteNonQuery()
                        .Connection.Close()
                        Return 1
                    End With
                End If
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                ' MySQL error 1451 is raised when a foreign key blocks deleting a row that is
                ' still referenced, so it gets its own message. Other MySQL errors show nothing.
                If myerror.Number = 1451 Then
                    MsgBox("collector in use", MsgBoxStyle.Critical, "Cannot delete")
                End If

            Catch ex As Exception
                MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "")
                Return 0
            Finally
                ' Closes the connection on every path, including after the success Return, where
                ' it is already closed. Closing an already closed connection a second time is
                ' harmless.
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            End Try
        End Using
    End Function

End Class
