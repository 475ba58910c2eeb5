' Models one payment made against a masterexpenses record and maps it to MySQL through stored
' procedures plus one dynamic search query. Every database method follows the same pattern: call
' connect(), bind a new MySqlCommand to the shared _cn connection, run it, then close that
' connection and dispose the command in Finally, so each call opens and closes its own round trip.
' Write methods send the current property values, so callers fill the object first, including
' userdetail and invoice where a method reads them. Read methods return ArrayLists of new
' masterpayment objects, each filled only with the columns that query returns, or Nothing on
' failure.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()> Public Class masterpayment

#Region "variables"
    Private _masterpaymentid As Integer
    Private _amountpaid As Decimal
    Private _amountdue As Decimal
    ''' <summary>
    ''' Only the read methods fill this, from the balance column; no write method sends it, so it
    ''' holds whatever the database returned at read time.
    ''' </summary>
    Private _balance As Decimal
    Private _datepaid As DateTime
    Private _user As User
    Private _paymode As String
    Private _chequenumber As String
    ''' <summary>
    ''' The linked expense record. Methods read only its masterexpenseid, which addmasterpayment,
    ''' editmasterpayment, selectmasterpayment and Enterinvoiceid send as a key, so it must be set
    ''' before those calls.
    ''' </summary>
    Private _invoice As masterexpenses
#End Region

#Region "properties"
    Public Property masterpaymentid() As Integer
        Get
            Return Me._masterpaymentid
        End Get
        Set(value As Integer)
            Me._masterpaymentid = value
        End Set
    End Property

    Public Property amountpaid() As Decimal
        Get
            Return Me._amountpaid
        End Get
        Set(value As Decimal)
            Me._amountpaid = value
        End Set
    End Property

    Public Property amountdue() As Decimal
        Get
            Return Me._amountdue
        End Get
        Set(value As Decimal)
            Me._amountdue = value
        End Set
    End Property

    Public Property balance() As Decimal
        Get
            Return Me._balance
        End Get
        Set(value As Decimal)
            Me._balance = value
        End Set
    End Property

    Public Property datepaid() As DateTime
        Get
            Return Me._datepaid
        End Get
        Set(value As DateTime)
            Me._datepaid = value
        End Set
    End Property

    Public Property userdetail() As User
        Get
            Return Me._user
        End Get
        Set(value As User)
            Me._user = value
        End Set
    End Property

    Public Property paymentmode() As String
        Get
            Return Me._paymode
        End Get
        Set(value As String)
            Me._paymode = value
        End Set
    End Property

    Public Property chequenumber() As String
        Get
            Return Me._chequenumber
        End Get
        Set(value As String)
            Me._chequenumber = value
        End Set
    End Property

    Public Property invoice() As masterexpenses
        Get
            Return Me._invoice
        End Get
        Set(value As masterexpenses)
            Me._invoice = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' Every argument is optional, so callers pass positional Nothing or zeros. For the Integer and
    ''' Decimal parameters Nothing means 0, and for the DateTime it means DateTime.MinValue, so an
    ''' unset date cannot be told apart from that value. Payment mode defaults to an empty string
    ''' while the cheque number defaults to Nothing.
    ''' </summary>
    Public Sub New(Optional pmasterpaymentid As Integer = Nothing, Optional pamountdue As Decimal = Nothing, Optional pamountpaid As Decimal = Nothing, Optional pbalance As Decimal = Nothing, Optional pdatepaid As DateTime = Nothing, Optional puser As User = Nothing, Optional ppaymentmode As String = "", Optional pchequenumber As String = Nothing, Optional pinvoice As masterexpenses = Nothing)
        Me._masterpaymentid = pmasterpaymentid
        Me._amountpaid = pamountpaid
        Me._balance = pbalance
        Me._datepaid = pdatepaid
        Me._user = puser
        Me._paymode = ppaymentmode
        Me._chequenumber = pchequenumber
        Me._invoice = pinvoice

        Me._amountdue = pamountdue
    End Sub

    ''' <summary>
    ''' Inserts a payment through the addmasterpayment procedure from amountpaid, datepaid,
    ''' amountdue, paymentmode, the user id, the invoice's masterexpenseid and the cheque number;
    ''' masterpaymentid and balance are not sent. Returns True once the procedure runs, False with a
    ''' message box if anything throws, and False without a message when connect() fails.
    ''' </summary>
    Function addmasterpayment() As Boolean
        Dim cm As New MySqlCommand
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmasterpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    ' A Nothing userdetail or invoice throws here or on the next line, which the
                    ' Catch turns into a message box and False.
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pmasterexpenseid", invoice.masterexpenseid)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller sees True.
                    Return True
                End With

            End If
            'any exceptions will be caught here
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' When connect() returned False the command was never given a connection, so this
            ' check skips the close.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Searches masterpayments for each space-separated word of the given text across three columns
    ''' and returns the matches as objects carrying only masterpaymentid. Each word's values are
    ''' bound as parameters, so the input text is never spliced into the SQL. Exceptions are
    ''' swallowed and give Nothing, the same as a failed connect().
    ''' </summary>
    Function searchmasterpayment(sql As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim orEnder As String = "", orBegger As String = "", strFind As String = ""
                    Dim plist() As String = {"amountpaid", "paymentmode", "mastername"}
                    ' Extra spaces are dropped, so only a blank search adds a "%%" pattern.
                    ' That pattern matches every row where the column is not NULL.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' A single counter across both loops keeps every parameter name unique;
                    ' restarting it for each word would bind two values to the same name.
                    Dim paramIndex As Integer = 0
                    ' For input "cash 50" this builds @p0 to @p5, giving "select * from
                    ' masterpayments where ((amountpaid like @p0 or paymentmode like @p1 or
                    ' mastername like @p2) or (amountpaid like @p3 or paymentmode like @p4 or
                    ' mastername like @p5))" with values "%cash%" and "%50%".
                    For Each x As String In words
                        strFind += orEnder
                        orBegger = ""
                        For Each y As String In plist

                            strFind += orBegger & y & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & x & "%")
                            paramIndex += 1
                            orBegger = " or "
                        Next
                        ' Set only after the first word, so the first group has no leading
                        ' separator; the outer "((" and "))" added below close the first and last
                        ' groups.
                        orEnder = ") or ("
                    Next
                    strFind = "select * from masterpayments where ((" + strFind + "))"
                    .CommandText = strFind
                    .CommandType = CommandType.Text
                    Dim pl As New ArrayList
                    Dim dr = .ExecuteReader
                    While dr.Read
                        ' Only the id is read; every other field stays 0, empty or Nothing.
                        Dim ipayment As New masterpayment(CInt(dr("masterpaymentid")), 0, 0, 0, Nothing, Nothing, "", Nothing, Nothing)

                        pl.Add(ipayment)
                    End While
                    dr.Close()
                    Return pl
                End With

            End If
            'any exceptions will be caught here
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Lists the payments of the current invoice by passing invoice.masterexpenseid to
    ''' selectmasterpayments, so invoice must be set. Each row becomes a full payment with its user,
    ''' cheque number and a masterexpenses built from invoiceid and invoiceamount.
    ''' </summary>
    Function selectmasterpayment() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterpayments"
                    .Parameters.AddWithValue("pmasterid", invoice.masterexpenseid)
                    dr = .ExecuteReader
                    Dim pl As New ArrayList
                    While dr.Read
                        ' The id comes from the paymentid column here. A DBNull cheque number
                        ' becomes an empty string, but a DBNull in any other column makes its
                        ' CInt, CDec, CDate or CStr throw, which ends the read and returns
                        ' Nothing. The User is built from paymentuserid with a fixed argument
                        ' list.
                        Dim ipayment As New masterpayment(CInt(dr("paymentid")), CDec(dr("paymentamountdue")), CDec(dr("amountpaid")), CDec(dr("balance")), CDate(dr("datepaid")), New User(CInt(dr("paymentuserid")), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CStr(dr("paymentmode")), CStr(IIf(dr("number") Is DBNull.Value, "", dr("number"))), New masterexpenses(CInt(dr("invoiceid")), CDec(dr("invoiceamount")), Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing))
                        pl.Add(ipayment)

                    End While
                    dr.Close()
                    Return pl

                End With


            End If
            'any exceptions will be caught here
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs selectchequenumberpaymentdetails with no parameters and keeps only masterpaymentid from
    ''' each row; Nothing for the Decimal and Date arguments yields 0 and DateTime.MinValue.
    ''' </summary>
    Function selectchequenumberpaymentdetails() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequenumberpaymentdetails"
                    dr = .ExecuteReader
                    Dim pl As New ArrayList
                    While dr.Read
                        Dim ipayment As New masterpayment(CInt(dr("masterpaymentid")), Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)

                        pl.Add(ipayment)

                    End While
                    dr.Close()
                    Return pl

                End With


            End If
            'any exceptions will be caught here
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads every row of invoiceids and returns a payment whose invoice wraps the invoiceid of the
    ''' last row read; with no rows it returns the all-default object built first, whose invoice is
    ''' Nothing.
    ''' </summary>
    Function selectinvoiceid() As masterpayment
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoiceid from invoiceids"
                    dr = .ExecuteReader
                    Dim c As New masterpayment(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
                    Do While dr.Read
                        ' Each row replaces c, so for rows with ids 7, 9 and 12 in read order only
                        ' 12 survives.
                        c = New masterpayment(0, 0, 0, 0, Nothing, Nothing, "", Nothing, New masterexpenses(CInt(dr("invoiceid"))))

                    Loop
                    dr.Close()
                    Return c
                End With


            End If
            'any exceptions will be caught here
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends invoice.masterexpenseid to editmasterpaymentinvoice. The Integer row count from
    ''' ExecuteNonQuery is converted to Boolean, so 0 rows gives False and any other count gives
    ''' True; exceptions and a failed connect() also give False.
    ''' </summary>
    Public Function Enterinvoiceid() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmasterpaymentinvoice"
                    .Parameters.AddWithValue("pinvoiceid", invoice.masterexpenseid)
                    Return .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates the payment identified by masterpaymentid with the amount paid, date, mode, user and
    ''' invoice; amountdue, balance and the cheque number are not sent. The mode parameter is named
    ''' ppaymode here, unlike ppaymentmode in the other calls, and must stay matched to the
    ''' procedure's own name.
    ''' </summary>
    Function editmasterpayment() As Boolean
        Dim cm As New MySqlCommand

        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmasterpayment"
                    .Parameters.AddWithValue("pmasterpaymentid", masterpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("ppaymode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.masterexpenseid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
            'any exceptions will be caught here
        Catch ex As Exception
            ' An exception yields False with no message, unlike editamountpaid. When connect()
            ' fails, execution reaches End Function and the function returns the default False.
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates amount, mode, user and date for masterpaymentid through editamountpaid; no invoice
    ''' id is sent. Failures are shown in a message box and return False.
    ''' </summary>
    Function editamountpaid() As Boolean
        Dim cm As New MySqlCommand

        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("pmasterpaymentid", masterpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
            'any exceptions will be caught here
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by masterpaymentid and returns an Integer: 1 when the procedure ran, 0 after a shown
    ''' error or a failed connect(). A 1 does not mean a row matched, since the affected count is
    ''' ignored.
    ''' </summary>
    Function deletemasterpayment() As Integer
        Dim cm As New MySqlCommand

        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletemasterpayment"
                    .Parameters.AddWithValue("pmasterpaymentid", masterpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With

            End If
            'any exceptions will be caught here
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Lists payments for a month and year passed as strings to the selectPaymentList procedure,
    ''' reading the id from masterpaymentid. Cheque number and invoice stay Nothing in every
    ''' returned object.
    ''' </summary>
    Function selectPaymentList(month As String, year As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    dr = .ExecuteReader
                    Dim pl As New ArrayList
                    While dr.Read
                        Dim ipayment As New masterpayment(CInt(dr("masterpaymentid")), CDec(dr("paymentamountdue")), CDec(dr("amountpaid")), CDec(dr("balance")), CDate(dr("datepaid")), New User(CInt(dr("paymentuserid")), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CStr(dr("paymentmode")), Nothing, Nothing)
                        pl.Add(ipayment)

                    End While
                    dr.Close()
                    Return pl
                End With


            End If
            'any exceptions will be caught here
        Catch ex As Exception
            ' After the message, control falls through to Return Nothing below.
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as the month overload and the same procedure name, but filtered by datefrom
    ''' and dateto and with the id read from the paymentid column instead.
    ''' </summary>
    Function selectPaymentList(datefrom As Date, dateto As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader
                    Dim pl As New ArrayList
                    While dr.Read
                        Dim ipayment As New masterpayment(CInt(dr("paymentid")), CDec(dr("paymentamountdue")), CDec(dr("amountpaid")), CDec(dr("balance")), CDate(dr("datepaid")), New User(CInt(dr("paymentuserid")), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), CStr(dr("paymentmode")), Nothing, Nothing)
                        pl.Add(ipayment)

                    End While
                    dr.Close()
                    Return pl
                End With


            End If
            'any exceptions will be caught here
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Calls todaysPaymentsSummary, which fills twelve Decimal output parameters, and returns their
    ''' values as an ArrayList that callers read by position.
    ''' </summary>
    Function todaysPayments() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "todaysPaymentsSummary"
                    .Parameters.Add("cashreceived", MySqlDbType.Decimal)
                    .Parameters("cashreceived").Direction = ParameterDirection.Output
                    .Parameters.Add("chequereceived", MySqlDbType.Decimal)
                    .Parameters("chequereceived").Direction = ParameterDirection.Output
                    .Parameters.Add("eswitchreceived", MySqlDbType.Decimal)
                    .Parameters("eswitchreceived").Direction = ParameterDirection.Output
                    .Parameters.Add("depositreceived", MySqlDbType.Decimal)
                    .Parameters("depositreceived").Direction = ParameterDirection.Output
                    .Parameters.Add("clientcashdeposit", MySqlDbType.Decimal)
                    .Parameters("clientcashdeposit").Direction = ParameterDirection.Output
                    .Parameters.Add("clientchequedeposit", MySqlDbType.Decimal)
                    .Parameters("clientchequedeposit").Direction = ParameterDirection.Output
                    .Parameters.Add("clienteswitchdeposit", MySqlDbType.Decimal)
                    .Parameters("clienteswitchdeposit").Direction = ParameterDirection.Output
                    .Parameters.Add("expensescashpaid", MySqlDbType.Decimal)
                    .Parameters("expensescashpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("expenseschequepaid", MySqlDbType.Decimal)
                    .Parameters("expenseschequepaid").Direction = ParameterDirection.Output
                    .Parameters.Add("expenseseswitchpaid", MySqlDbType.Decimal)
                    .Parameters("expenseseswitchpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("otherexpenses", MySqlDbType.Decimal)
                    .Parameters("otherexpenses").Direction = ParameterDirection.Output
                    .Parameters.Add("clientrefunds", MySqlDbType.Decimal)
                    .Parameters("clientrefunds").Direction = ParameterDirection.Output
                    Dim paymentsummary(4) As Decimal
                    .ExecuteNonQuery()
                    Dim pl As New ArrayList
                    ' List order differs from declaration order: indexes 0 to 2 are cash, cheque
                    ' and eswitch received, 3 to 5 the client deposits, 6 to 8 the expenses paid,
                    ' 9 other expenses, 10 client refunds and 11 depositreceived, although it is
                    ' declared fourth. A DBNull output becomes 0.00, which is a Double, while set
                    ' values stay Decimal, so callers should convert each element rather than cast
                    ' it.
                    pl.Add(IIf(.Parameters("cashreceived").Value Is DBNull.Value, 0.00, .Parameters("cashreceived").Value))
                    pl.Add(IIf(.Parameters("chequereceived").Value Is DBNull.Value, 0.00, .Parameters("chequereceived").Value))
                    pl.Add(IIf(.Parameters("eswitchreceived").Value Is DBNull.Value, 0.00, .Parameters("eswitchreceived").Value))
                    pl.Add(IIf(.Parameters("clientcashdeposit").Value Is DBNull.Value, 0.00, .Parameters("clientcashdeposit").Value))
                    pl.Add(IIf(.Parameters("clientchequedeposit").Value Is DBNull.Value, 0.00, .Parameters("clientchequedeposit").Value))
                    pl.Add(IIf(.Parameters("clienteswitchdeposit").Value Is DBNull.Value, 0.00, .Parameters("clienteswitchdeposit").Value))
                    pl.Add(IIf(.Parameters("expensescashpaid").Value Is DBNull.Value, 0.00, .Parameters("expensescashpaid").Value))
                    pl.Add(IIf(.Parameters("expenseschequepaid").Value Is DBNull.Value, 0.00, .Parameters("expenseschequepaid").Value))
                    pl.Add(IIf(.Parameters("expenseseswitchpaid").Value Is DBNull.Value, 0.00, .Parameters("expenseseswitchpaid").Value))
                    pl.Add(IIf(.Parameters("otherexpenses").Value Is DBNull.Value, 0.00, .Parameters("otherexpenses").Value))
                    pl.Add(IIf(.Parameters("clientrefunds").Value Is DBNull.Value, 0.00, .Parameters("clientrefunds").Value))
                    pl.Add(IIf(.Parameters("depositreceived").Value Is DBNull.Value, 0.00, .Parameters("depositreceived").Value))
                    Return pl

                End With


            End If
            'any exceptions will be caught here
        Catch ex As Exception
            ' An exception shows its message and returns Nothing instead of a partial list.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
End Class
