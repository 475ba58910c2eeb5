' Holds one petty cash record (day, amount, pay mode, cheque or reference number, account, client,
' employee, brought-forward balance and credit) and moves it to and from a MySQL database. Each
' data method follows the same pattern: it calls connect(), points a new command at the shared _cn
' connection, binds property values or arguments as parameters of a stored procedure or a literal
' SQL statement, runs it, then closes the connection and disposes the command in Finally. Writers
' report success as True or 1, and on an exception they show its text in a message box and report
' False or 0. Readers build new daystartamount instances through the positional constructor, so
' callers set pettycashday, or pass a date, before calling them. The three check methods return a
' default value on any exception without showing it.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()>
Public Class daystartamount


    ''' <summary>
    ''' Identifies a single payment row; selectpettycashpayments fills it from pettycashpaymentsid
    ''' and only deletepettycashentry sends it back.
    ''' </summary>
    Private _paymentid As Integer
    Private _pettycashamount As Decimal
    ''' <summary>
    ''' balanceBF is sent by the four-argument insert and by both updates; credit is only filled,
    ''' from endcredit, by selectpettycashbroughtforward, and no method here writes it.
    ''' </summary>
    Private _balanceBF, _credit As Decimal
    ''' <summary>
    ''' Key for most calls: it is the day parameter of both inserts, both updates, delete,
    ''' resetPettyCash, selectpettycash, selectpettycashbroughtforward and deletepettycashentry.
    ''' </summary>
    Private _pettycashday As Date
    Private _paymode As String
    ''' <summary>
    ''' Only filled from pettycashpaystamp by selectpettycashpayments; no write method sends it.
    ''' </summary>
    Private _pettycashstamp As Date
    Private _chequenumber As String
    ''' <summary>
    ''' Read through myclient.clientid by both inserts and both updates; no reader method sets it,
    ''' so objects they return carry Nothing here and cannot be passed straight to insert or update.
    ''' </summary>
    Private _client As client
    ''' <summary>
    ''' Sent only by the two insert overloads; neither update sends it.
    ''' </summary>
    Private _account As String
    ''' <summary>
    ''' Stored by the constructor and property, but no method here reads it; the overloads that
    ''' record an employee take a separate id argument instead.
    ''' </summary>
    Private _emp As employee

    Public Property pettycashamount() As Decimal
        Get
            Return _pettycashamount

        End Get
        Set(ByVal value As Decimal)
            _pettycashamount = value
        End Set
    End Property

    Public Property balanceBF() As Decimal
        Get
            Return _balanceBF

        End Get
        Set(ByVal value As Decimal)
            _balanceBF = value
        End Set
    End Property
    Public Property credit() As Decimal
        Get
            Return _credit

        End Get
        Set(ByVal value As Decimal)
            _credit = value
        End Set
    End Property

    Public Property pettycashstamp() As Date
        Get
            Return _pettycashstamp

        End Get
        Set(ByVal value As Date)
            _pettycashstamp = value
        End Set
    End Property

    Public Property pettycashday() As Date
        Get
            Return _pettycashday

        End Get
        Set(ByVal value As Date)
            _pettycashday = value
        End Set
    End Property


    Public Property paymode() As String
        Get
            Return _paymode

        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property

    Public Property chequenumber() As String
        Get
            Return _chequenumber

        End Get
        Set(ByVal value As String)
            _chequenumber = value
        End Set
    End Property

    Public Property account() As String
        Get
            Return _account

        End Get
        Set(ByVal value As String)
            _account = value
        End Set
    End Property

    Public Property myclient() As client
        Get
            Return _client

        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property

    Public Property paymentid() As Integer
        Get
            Return _paymentid

        End Get
        Set(ByVal value As Integer)
            _paymentid = value
        End Set
    End Property

    Public Property emp() As employee
        Get
            Return _emp

        End Get
        Set(ByVal value As employee)
            _emp = value
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional, and the readers rely on positional order: one argument sets
    ''' only pettycashamount, two set amount and day. Omitted dates default to Nothing, which for
    ''' Date is its minimum value rather than a null. For example, New daystartamount(0, d) gives
    ''' amount 0 and day d, empty strings for pay mode, cheque number and account, and Nothing for
    ''' client and employee.
    ''' </summary>
    Public Sub New(Optional ByVal ppettycashamount As Decimal = 0, Optional ByVal ppettycashday As Date = Nothing, Optional ppettycashstamp As Date = Nothing,
                   Optional ppaymode As String = "", Optional pchequenumber As String = "", Optional paccount As String = "", Optional pclient As client = Nothing, Optional ppaymentid As Integer = 0, Optional ByVal pbalanceBF As Decimal = 0, Optional pcredit As Decimal = 0, Optional ByVal pemp As employee = Nothing)
        _pettycashamount = ppettycashamount
        _pettycashday = ppettycashday
        _pettycashstamp = ppettycashstamp
        _paymode = ppaymode
        _chequenumber = pchequenumber
        _account = paccount
        _client = pclient
        _paymentid = ppaymentid
        _balanceBF = pbalanceBF
        _credit = pcredit
        _emp = pemp
    End Sub

    ''' <summary>
    ''' Calls addpettycashamount with day, pay mode, amount, cheque number, account and client id.
    ''' It returns True once the procedure runs; if connect() returns False nothing runs and the
    ''' function keeps its default False.
    ''' </summary>
    Public Function insert() As Boolean
        Dim cmd As New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashamount"
                    .Parameters.AddWithValue("ppettycashday", pettycashday)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("ppettycashamount", pettycashamount)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("paccount", account)
                    ' myclient must be set, through the constructor or the property, before this
                    ' call. Otherwise the dereference throws, the message box shows the error, and
                    ' the result is False.
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .ExecuteNonQuery()
                    insert = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            insert = False
        Finally
            With cmd
                ' The command's Connection is only set after connect() succeeds, so when connect()
                ' returned False it is Nothing and this check skips the close; on success or
                ' exception the shared connection is closed here.
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function

    ''' <summary>
    ''' Sends only the day and amount to resetPettyCash, so unlike insert it needs no client; it has
    ''' the same True/False and message box behaviour.
    ''' </summary>
    Public Function resetPettyCash() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "resetPettyCash"
                    .Parameters.AddWithValue("ppettycashday", pettycashday)
                    .Parameters.AddWithValue("ppettycashamount", pettycashamount)
                    .ExecuteNonQuery()
                    resetPettyCash = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            resetPettyCash = False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function

    ''' <summary>
    ''' Same flow as the parameterless insert: the common six values are bound first, then house BL,
    ''' user id, balanceBF, bank id and employee id. The parameter collection is cleared in Finally
    ''' before the command is disposed.
    ''' </summary>
    Public Function insert(hseBL As String, userid As Short, _bankid As Short, vempID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashamount"
                    .Parameters.AddWithValue("ppettycashday", pettycashday)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("ppettycashamount", pettycashamount)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("phouseBL", hseBL)
                    .Parameters.AddWithValue("puserid", userid)
                    .Parameters.AddWithValue("pbalanceBF", balanceBF)
                    .Parameters.AddWithValue("pbankid", _bankid)
                    .Parameters.AddWithValue("pemployeeid", vempID)
                    .ExecuteNonQuery()
                    insert = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            insert = False
        Finally
            With cmd
                .Parameters.Clear()
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function

    ''' <summary>
    ''' Runs selectpettycashamount for pettycashday and wraps endcredit in a new object through the
    ''' first constructor argument, so the value lands in pettycashamount, not credit. If several
    ''' rows come back, only the last survives; with no rows, a failed connect or an exception, the
    ''' result is Nothing.
    ''' </summary>
    Public Function selectpettycash() As daystartamount
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashamount"

                    .Parameters.AddWithValue("ppettycashday", pettycashday)

                    dr = .ExecuteReader

                    Dim retval As daystartamount = Nothing
                    Dim mylist As New ArrayList

                    Do While dr.Read
                        ' IIf evaluates both branches, which is harmless here because reading a
                        ' null column returns DBNull without throwing. A null gives Nothing, which
                        ' converts to 0 for the Decimal parameter. For example, endcredit 250.00
                        ' gives pettycashamount 250.00, and null gives 0.
                        retval = New daystartamount(IIf(dr("endcredit") Is System.DBNull.Value, Nothing, dr("endcredit")))
                    Loop
                    Return retval
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function


    ''' <summary>
    ''' Looks up the last day for a currency id and returns it in pettycashday with amount 0. A null
    ''' expensedate becomes today's date, and no rows gives the 1990 fallback, so callers get an
    ''' object unless connect fails or an exception occurs, in which case the result is Nothing.
    ''' </summary>
    Public Function selectpettycashLastDay(curId As Integer) As daystartamount
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashLastDay"
                    .Parameters.AddWithValue("pCurrencyId", curId)

                    dr = .ExecuteReader

                    Dim retval As daystartamount = Nothing
                    Dim mylist As New ArrayList

                    Do While dr.Read()
                        retval = New daystartamount(0, IIf(dr("expensedate") Is System.DBNull.Value, Now.Date, dr("expensedate")))
                    Loop
                    If retval Is Nothing Then

                        dr.Close()
                        ' CDate parses with the current culture, but "01-01-1990" reads as the
                        ' first of January under both day-month and month-day orders.
                        Return New daystartamount(0, CDate("01-01-1990"))
                    Else
                        dr.Close()
                        Return retval
                    End If
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function

    ''' <summary>
    ''' Returns the tran column of the first row only, because the Return inside the loop leaves on
    ''' the first Read. No row, a failed connect or any exception all give 0 with no message, so 0
    ''' does not tell these cases apart. Finally still runs after the early Return.
    ''' </summary>
    Public Function checkPettyCashDay(dat As Date) As Integer
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkPettyCashDay"
                    .Parameters.AddWithValue("pdate", dat)
                    dr = .ExecuteReader

                    Dim retval As Integer = 0

                    Do While dr.Read()
                        retval = dr("tran")
                        Return retval
                    Loop
                End With
            End If
        Catch ex As Exception
            Return 0
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' Uses literal SQL with no parameters, so the result does not depend on this object's state.
    ''' It returns the newest pettycashday in the pettycash table with amount 0; an empty table or a
    ''' null date gives the 1990 fallback, and an exception gives Nothing.
    ''' </summary>
    Public Function selectLastFloat() As daystartamount
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT pettycashday FROM pettycash ORDER BY pettycashday DESC LIMIT 1"

                    dr = .ExecuteReader

                    Dim retval As daystartamount = Nothing
                    Dim mylist As New ArrayList

                    Do While dr.Read()
                        retval = New daystartamount(0, IIf(dr("pettycashday") Is System.DBNull.Value, CDate("01-01-1990"), dr("pettycashday")))
                    Loop
                    If retval Is Nothing Then
                        Return New daystartamount(0, CDate("01-01-1990"))
                    Else
                        Return retval
                    End If
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function

    ''' <summary>
    ''' Maps three columns by position and name: pettycashcredit goes to pettycashamount as the
    ''' first argument, balanceBF to balanceBF, and endcredit to credit. Nulls become 0.0, a Double
    ''' that is converted to Decimal on the way in. The last row wins; no rows gives Nothing.
    ''' </summary>
    Public Function selectpettycashbroughtforward() As daystartamount
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbalanceBF"

                    .Parameters.AddWithValue("ppettycashday", pettycashday)


                    dr = .ExecuteReader

                    Dim retval As daystartamount = Nothing
                    Dim mylist As New ArrayList

                    Do While dr.Read
                        ' Example: a row with pettycashcredit 100, a null balanceBF and endcredit
                        ' 40 yields pettycashamount 100, balanceBF 0 and credit 40.
                        retval = New daystartamount(IIf(dr("pettycashcredit") Is System.DBNull.Value, 0.0, dr("pettycashcredit")), pbalanceBF:=IIf(dr("balanceBF") Is System.DBNull.Value, 0.0, dr("balanceBF")), pcredit:=IIf(dr("endcredit") Is System.DBNull.Value, 0.0, dr("endcredit")))
                    Loop
                    Return retval
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function

    ''' <summary>
    ''' Calls editpettycashamount with amount, day, cheque number, pay mode, client id and
    ''' balanceBF; account is not sent. An unset myclient throws on the clientid read, so the
    ''' message box shows and the result is False.
    ''' </summary>
    Public Function update() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashamount"
                    .Parameters.AddWithValue("ppettycashamount", pettycashamount)
                    .Parameters.AddWithValue("ppettycashday", pettycashday)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("pbalanceBF", balanceBF)

                    .ExecuteNonQuery()

                    update = True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            update = False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function

    ''' <summary>
    ''' Calls a different procedure, editpettycashamount1, with the six values of the plain update
    ''' plus house BL, user id, bank id and employee id. Success, failure and a failed connect
    ''' behave as in the plain update.
    ''' </summary>
    Public Function update(hseBL As String, userid As Short, _bankid As Integer, vempID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashamount1"
                    .Parameters.AddWithValue("ppettycashamount", pettycashamount)
                    .Parameters.AddWithValue("ppettycashday", pettycashday)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("phouseBL", hseBL)
                    .Parameters.AddWithValue("puserid", userid)
                    .Parameters.AddWithValue("pbalanceBF", balanceBF)
                    .Parameters.AddWithValue("pbankid", _bankid)
                    .Parameters.AddWithValue("pemployeeid", vempID)

                    .ExecuteNonQuery()

                    update = True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            update = False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function


    ''' <summary>
    ''' Removes by pettycashday alone and reports through a Decimal: 1 after the procedure runs, 0
    ''' after the warning box. A failed connect leaves the default 0.
    ''' </summary>
    Public Function delete() As Decimal
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepettycashamount"

                    .Parameters.AddWithValue("ppettycashday", pettycashday)

                    .ExecuteNonQuery()

                    delete = 1
                End With

            End If
        Catch ex As Exception
            ' The style flags combine into an exclamation icon with a single OK button, shown with
            ' an empty title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, "")

            delete = 0
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function

    ''' <summary>
    ''' Builds one object per payment row for pdate, keeping amount, pay day, stamp, pay mode,
    ''' reference and payment id. A date with no payments gives an empty list, while a failed
    ''' connect or an exception gives Nothing, so callers see Nothing and empty as different
    ''' outcomes.
    ''' </summary>
    Public Function selectpettycashpayments(pdate As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashpayments"
                    .Parameters.AddWithValue("pdate", pdate)
                    dr = .ExecuteReader

                    Dim retval As daystartamount = Nothing
                    Dim mylist As New ArrayList

                    Do While dr.Read
                        ' The reference column lands in chequenumber. A database null in any of
                        ' these columns makes the conversion throw; the message is shown and the
                        ' function returns Nothing rather than a partial list.
                        retval = New daystartamount(dr("pettycashamount"), dr("pettycashpayday"), dr("pettycashpaystamp"), dr("paymode"), dr("reference"), ppaymentid:=dr("pettycashpaymentsid"))
                        mylist.Add(retval)
                    Loop
                    Return mylist
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function
    ''' <summary>
    ''' Reads the closed flag for pdate from selectClosedPettyCashDays. If several rows come back,
    ''' the last one decides. No rows, a failed connect or an exception all give False, and
    ''' exceptions are not shown.
    ''' </summary>
    Public Function PettyCashDayClose(pdate As Date) As Boolean
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClosedPettyCashDays"
                    .Parameters.AddWithValue("pdate", pdate)
                    dr = .ExecuteReader
                    Dim closed As Boolean
                    Do While dr.Read
                        closed = dr("closed")
                    Loop
                    Return closed
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Same flow as PettyCashDayClose, but it queries selectVoidPettyCashDays while still reading a
    ''' column named closed.
    ''' </summary>
    Public Function PettyCashVoidDays(pdate As Date) As Boolean
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVoidPettyCashDays"
                    .Parameters.AddWithValue("pdate", pdate)
                    dr = .ExecuteReader
                    Dim closed As Boolean
                    Do While dr.Read
                        closed = dr("closed")
                    Loop
                    Return closed
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs one literal UPDATE and returns True once it executes, whether or not any row matched.
    ''' Any exception gives False without a message box, and a failed connect also ends in False.
    ''' </summary>
    Public Function closePettyCashDay(pdate As Date) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The window uses the database server's clock and is inclusive at both ends.
                    ' If the server's date is day N, rows from day N-14 through day N-1 (14 days)
                    ' get closed = 1, while today's row and anything older than the window are
                    ' left unchanged.
                    .CommandText = "UPDATE pettycash SET closed = 1 WHERE  pettycashday BETWEEN SUBDATE(DATE(NOW()),INTERVAL 14 DAY) AND SUBDATE(DATE(NOW()),INTERVAL 1 DAY)"
                    .ExecuteNonQuery()
                    Dim retval As daystartamount = Nothing
                    Dim mylist As New ArrayList

                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Removes one entry matched on the object's day, pay mode, amount and payment id together with
    ''' the reference passed as myref, and records the employee id passed as emp. The object's
    ''' fields must therefore hold the stored entry's values. It returns 1 or 0 like delete and
    ''' clears the parameters before disposing the command.
    ''' </summary>
    Public Function deletepettycashentry(myref As String, emp As Integer) As Decimal
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepettycashentry"

                    .Parameters.AddWithValue("ppettycashday", pettycashday)
                    .Parameters.AddWithValue("pref", myref)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pamount", pettycashamount)
                    .Parameters.AddWithValue("ppaymentid", paymentid)
                    .Parameters.AddWithValue("pemployeeid", emp)

                    .ExecuteNonQuery()

                    deletepettycashentry = 1
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly + MsgBoxStyle.DefaultButton1, "")

            deletepettycashentry = 0
        Finally
            With cmd
                .Parameters.Clear()
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function


End Class
