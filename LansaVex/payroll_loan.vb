' Moves loan data between payroll_loan objects and the payroll database's stored procedures, so
' one class acts as both the record and its data access. Writers copy the object's properties,
' plus the bank, cheque and account arguments the caller passes, into procedure parameters.
' Readers run a procedure, build one new payroll_loan per result row with a freshly built employee
' and, where the row has one, a User, and return them in an ArrayList. Every method needs
' connect() to return True and then uses _cn, which its Finally closes through the command.
' Writers report failure as False or 0, and readers as Nothing.
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Holds one loan row, or one per-employee total row, as read from or sent to the payroll stored
''' procedures.
''' </summary>
<Serializable()> _
Public Class payroll_loan

    ''' <summary>
    ''' _loanid is sent as the loan parameter by the by-id select, the seven-argument add, the edit
    ''' and the delete; selectEmployeeloanBalance and SelectAllPayrolTotalLoansToProcess always fill
    ''' it with 0.
    ''' </summary>
    Private _loanid As Integer
    ''' <summary>
    ''' Every writer, selectpayroll_loan and selectEmployeeloanBalance read this employee's
    ''' employeeid; readers give each row its own new employee, so returned objects never share an
    ''' instance with the caller.
    ''' </summary>
    Private _employee As employee
    ''' <summary>
    ''' After the full-row readers this is one loan's amount, but the total readers put a
    ''' per-employee or per-id total here, so its meaning depends on which select produced the
    ''' object.
    ''' </summary>
    Private _loanamount As Decimal
    Private _loandate As DateTime
    ''' <summary>
    ''' Sent only by the no-argument add and by the edit; no reader ever fills it.
    ''' </summary>
    Private _loanpaid As Int16
    Private _datepaid As DateTime
    ''' <summary>
    ''' Every writer reads user.userid, so a Nothing user throws inside that writer's Try; the total
    ''' readers always leave it Nothing.
    ''' </summary>
    Private _user As User
    Private _notes As String
    Private _paymode As String
    ''' <summary>
    ''' _balance and _totalpaid are only copied from procedure columns; nothing in this class
    ''' computes one from the other or from loanamount.
    ''' </summary>
    Private _balance As Decimal
    Private _totalpaid As Decimal
    ''' <summary>
    ''' Filled from TransactionNo only by the three full-row readers, and sent by the delete as
    ''' ptransid; every other reader sets 0.
    ''' </summary>
    Private _transid As Integer
    ''' <summary>
    ''' No procedure here sends or reads this value, so it holds only what a caller passes to the
    ''' constructor or assigns.
    ''' </summary>
    Private _MonthlyDeduction As Decimal


    Public Property myemployee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property
    Public Property loandate() As DateTime
        Get
            Return _loandate
        End Get
        Set(ByVal value As DateTime)
            _loandate = value
        End Set
    End Property
    Public Property loanamount() As Decimal
        Get
            Return _loanamount
        End Get
        Set(ByVal value As Decimal)
            _loanamount = value
        End Set
    End Property

    Public Property balance() As Decimal
        Get
            Return _balance
        End Get
        Set(ByVal value As Decimal)
            _balance = value
        End Set
    End Property

    Public Property totalpaid() As Decimal
        Get
            Return _totalpaid
        End Get
        Set(ByVal value As Decimal)
            _totalpaid = value
        End Set
    End Property

    Public Property datepaid() As DateTime
        Get
            Return _datepaid
        End Get
        Set(ByVal value As DateTime)
            _datepaid = value
        End Set
    End Property

    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property loanpaid() As Int16
        Get
            Return _loanpaid
        End Get
        Set(ByVal value As Int16)
            _loanpaid = value
        End Set
    End Property
    Public Property loanid() As Integer
        Get
            Return _loanid
        End Get
        Set(ByVal value As Integer)
            _loanid = value
        End Set
    End Property

    Public Property transid() As Integer
        Get
            Return _transid
        End Get
        Set(ByVal value As Integer)
            _transid = value
        End Set
    End Property

    Public Property notes() As String
        Get
            Return _notes
        End Get
        Set(ByVal value As String)
            _notes = value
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


    Public Property MonthlyDeduction() As Decimal
        Get
            Return _MonthlyDeduction
        End Get
        Set(ByVal value As Decimal)
            _MonthlyDeduction = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional. An omitted ploandate becomes DateTime.MinValue, and loanpaid and
    ''' datepaid are never set here.
    ''' </summary>
    Public Sub New(Optional ByVal ploanid As Integer = 0, Optional ByVal pemployee As employee = Nothing,
                   Optional ByVal ploanamount As Decimal = 0, Optional ByVal ploandate As Date = Nothing,
                   Optional ByVal puser As User = Nothing, Optional ByVal pnotes As String = "",
                   Optional ByVal ppaymode As String = "", Optional ByVal ptotalpaid As Decimal = 0, Optional ByVal pbalance As Decimal = 0, Optional ByVal ptransid As Integer = 0, Optional ByVal pMonthlyDeduction As Decimal = 0)
        ' The readers pass row values typed as Object into these typed parameters, so each
        ' conversion to Integer, Decimal, Date or String happens when the call is made, and a
        ' DBNull fails there.
        _employee = pemployee
        _loanamount = ploanamount
        _loandate = ploandate
        _user = puser
        _notes = pnotes
        _paymode = ppaymode
        _loanid = ploanid
        _balance = pbalance
        _totalpaid = ptotalpaid
        _transid = ptransid
        ' Goes through the property, which only stores the value, so the effect is the same as a
        ' direct field write.
        MonthlyDeduction = pMonthlyDeduction
    End Sub


    ''' <summary>
    ''' Uses the addpayroll_loan procedure rather than addemployeeloan, so no bank, cheque or
    ''' account entries are written. datepaid and loanpaid go out as whatever was assigned:
    ''' DateTime.MinValue and 0 unless set.
    ''' </summary>
    Function addpayroll_loan() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' If connect() returns False, nothing is sent and no message appears; the function
            ' ends without a Return and so yields False, the Boolean default. The other adds and
            ' the edit behave the same way.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpayroll_loan"
                    ' myemployee and user are dereferenced while the parameters are built, so
                    ' either being Nothing throws before ExecuteNonQuery and nothing reaches the
                    ' database.
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("ploanamount", loanamount)
                    .Parameters.AddWithValue("ploanpaid", loanpaid)
                    .Parameters.AddWithValue("ploandate", loandate)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("puser", user.userid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    ' A database error raised here is caught below, shown in a message box and
                    ' turned into False; True means only that the procedure ran without raising an
                    ' error.
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after either Return. cmd.Connection is Nothing only when connect()
            ' failed or threw before it was assigned, which is why it is tested before Close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same procedure as the six-argument overload, but this one also sends ploanID and pInvoiceID.
    ''' Choose the overload by which parameter set the procedure is meant to receive.
    ''' </summary>
    Function addpayroll_loan(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String, ByVal chq As String, ByVal invID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Unlike the no-argument add, this sends no ploanpaid or pdatepaid, and names
                    ' the user parameter puserid rather than puser.
                    .CommandText = "addemployeeloan"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("ploanamount", loanamount)
                    .Parameters.AddWithValue("ploanID", loanid)
                    .Parameters.AddWithValue("ploandate", loandate)
                    ' Needs user and myemployee to be set. A Nothing here throws inside the Try,
                    ' which shows the message and returns False.
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    ' The bank, cheque and credit-account arguments pass straight through
                    ' unchecked, so an empty chq or zero ids go out exactly as given.
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    .Parameters.AddWithValue("pInvoiceID", invID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing, not an empty list, when connect() fails or any exception occurs. The
    ''' exception is swallowed, so callers must test for Nothing.
    ''' </summary>
    Function selectAllpayroll_loan() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    .CommandText = "selectAllpayroll_loans"
                    ' While this reader is open the connection cannot run another command, so
                    ' nothing else is done on _cn until the reader is closed below.
                    myReader = .ExecuteReader
                    ' list is created only after the reader opens. If an exception occurs
                    ' mid-loop, the rows already read are dropped and the method returns Nothing.
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    ' Each row gets a new dept with id 0 and the row's deptname, and its employee
                    ' receives the literal "ON DUTY" whatever the row holds. The User is built
                    ' from userid and username only, with every Boolean argument a fixed constant
                    ' rather than a row value.
                    While myReader.Read
                        ' Columns are passed as Object into typed constructor parameters. A NULL
                        ' in notes, paymode, TotalPaid, LoanBalance or TransactionNo fails that
                        ' conversion, and the whole call then returns Nothing. loanpaid and
                        ' datepaid are never read, and MonthlyDeduction stays 0.
                        ploan = New payroll_loan(myReader.Item("loanid"),
                                           New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "",
                                                   New dept(0, myReader.Item("deptname"), Nothing), Nothing, "", myReader.Item("employeeLastName"),
                                                   myReader.Item("employeeMiddleName"), "", "", "", "", "", "",
                                                   Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                           myReader.Item("loanamount"),
                                           myReader.Item("loandate"), New User(myReader.Item("userid"), myReader.Item("username"), "", "", "", Nothing, "", True, True, True, True, True, True,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False,
                           True, True, False, True, True,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False), myReader.Item("notes"),
                           myReader.Item("paymode"), myReader.Item("TotalPaid"), myReader.Item("LoanBalance"), myReader.Item("TransactionNo"))
                        ' Example: a row with loanid 7, loanamount 5000, TotalPaid 1500 and
                        ' LoanBalance 3500 yields loanid 7, loanamount 5000, totalpaid 1500 and
                        ' balance 3500. No arithmetic is done, so balance is exactly what the
                        ' procedure returned.
                        list.Add(ploan)
                    End While
                    ' The reader must be closed before the connection. After an exception the
                    ' Finally block closes the connection, which closes the reader too.
                    myReader.Close()
                    .Connection.Close()
                    ' Returning inside the Try still runs Finally, which calls Close again on the
                    ' already closed connection; a second Close on an ADO.NET connection has no
                    ' effect.
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False or the empty Catch absorbed an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Filters by this object's loanid. An unknown id gives an empty list, not Nothing.
    ''' </summary>
    Function selectpayroll_loanByLoanID() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    .CommandText = "selectAllpayroll_loanByLoanID"
                    ' loanid must be assigned before the call; left at its default, the procedure
                    ' is asked for loan 0.
                    .Parameters.AddWithValue("pLoanID", loanid)
                    myReader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    While myReader.Read
                        ' Rows are mapped exactly as in selectAllpayroll_loan, so the same NULL
                        ' rules apply, and even a single match comes back inside a list rather
                        ' than as one object.
                        ploan = New payroll_loan(myReader.Item("loanid"),
                                           New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "",
                                                   New dept(0, myReader.Item("deptname"), Nothing), Nothing, "", myReader.Item("employeeLastName"),
                                                   myReader.Item("employeeMiddleName"), "", "", "", "", "", "",
                                                   Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                           myReader.Item("loanamount"),
                                           myReader.Item("loandate"), New User(myReader.Item("userid"), myReader.Item("username"), "", "", "", Nothing, "", True, True, True, True, True, True,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False,
                           True, True, False, True, True,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False), myReader.Item("notes"),
                           myReader.Item("paymode"), myReader.Item("TotalPaid"), myReader.Item("LoanBalance"), myReader.Item("TransactionNo"))
                        list.Add(ploan)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing here means the call failed, unlike the empty list returned for an id with no
        ' rows.
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends no loan id or invoice id, so the database side decides both for the new loan.
    ''' </summary>
    Function addpayroll_loan(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String, ByVal chq As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' loanid is not sent, so any id already set on this object has no effect on
                    ' what is inserted.
                    .CommandText = "addemployeeloan"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("ploanamount", loanamount)
                    .Parameters.AddWithValue("ploandate", loandate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    .ExecuteNonQuery()
                End With
                ' The new loan's id is not read back, so this object's loanid is unchanged after a
                ' True return.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Filters by myemployee.employeeid. If myemployee is Nothing, the exception is swallowed and
    ''' Nothing is returned.
    ''' </summary>
    Function selectpayroll_loan() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    .CommandText = "selectpayroll_loan"
                    ' An employee with no loans gives an empty list, since the loop body never
                    ' runs, rather than Nothing.
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    myReader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    While myReader.Read
                        ' The employee is rebuilt from the row, so the returned objects carry the
                        ' caller's employee id but not the caller's myemployee instance.
                        ploan = New payroll_loan(myReader.Item("loanid"),
                                           New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "",
                                                   New dept(0, myReader.Item("deptname"), Nothing), Nothing, "", myReader.Item("employeeLastName"),
                                                   myReader.Item("employeeMiddleName"), "", "", "", "", "", "",
                                                   Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                           myReader.Item("loanamount"),
                                           myReader.Item("loandate"), New User(myReader.Item("userid"), myReader.Item("username"), "", "", "", Nothing, "", True, True, True, True, True, True,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False,
                           True, True, False, True, True,
                           False, False, False, False, False, False,
                           False, False, False, False, False, False), myReader.Item("notes"),
                           myReader.Item("paymode"), myReader.Item("TotalPaid"), myReader.Item("LoanBalance"), myReader.Item("TransactionNo"))
                        list.Add(ploan)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the same procedure as selectAllpayroll_loan but keeps only amounts. Loan date, user,
    ''' notes and paymode stay empty, and transid is 0.
    ''' </summary>
    Function selectAllpayrollTotalloan() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    ' Same procedure name as selectAllpayroll_loan, but the columns are looked up
                    ' as Loanid, totalpaid and Loanbalance, and the employee gets no department.
                    .CommandText = "selectAllpayroll_loans"
                    myReader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    While myReader.Read
                        ' IIf evaluates both branches and returns Object, so a NULL loanamount
                        ' becomes Integer 0, converted to Decimal 0 at the constructor. totalpaid
                        ' and Loanbalance have no such guard, and a NULL in either makes the
                        ' method return Nothing. Example: loanamount NULL, totalpaid 200,
                        ' Loanbalance 0 gives loanamount 0, totalpaid 200, balance 0.
                        ploan = New payroll_loan(myReader.Item("Loanid"),
                                           New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "",
                                                   Nothing, Nothing, "", myReader.Item("employeeLastName"),
                                                   myReader.Item("employeeMiddleName"), "", "", "", "", "", "",
                                                   Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                           IIf(myReader.Item("loanamount") Is DBNull.Value, 0, myReader.Item("loanamount")),
                                           Nothing, Nothing, "", "", myReader.Item("totalpaid"), myReader.Item("Loanbalance"), 0)


                        list.Add(ploan)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads SelectAllPayrolTotalLoans, a different procedure from the one
    ''' selectAllpayrollTotalloan uses, and maps rows the same way except that loanid is always 0.
    ''' Loan date and user stay Nothing, and notes and paymode are empty. Only loanamount is guarded
    ''' against NULL, so a NULL totalpaid or Loanbalance makes the call return Nothing.
    ''' </summary>
    Function SelectAllPayrolTotalLoansToProcess() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    .CommandText = "SelectAllPayrolTotalLoans"
                    myReader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    While myReader.Read
                        ' This procedure's rows carry no loan id, so every object here has loanid
                        ' 0. Use them for totals only, not for edit, delete or lookup by id.
                        ploan = New payroll_loan(0,
                                           New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "",
                                                   Nothing, Nothing, "", myReader.Item("employeeLastName"),
                                                   myReader.Item("employeeMiddleName"), "", "", "", "", "", "",
                                                   Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                   Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                           IIf(myReader.Item("loanamount") Is DBNull.Value, 0, myReader.Item("loanamount")),
                                           Nothing, Nothing, "", "", myReader.Item("totalpaid"), myReader.Item("Loanbalance"), 0)


                        list.Add(ploan)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Needs myemployee set. The procedure's totalloan column goes into loanamount, so loanamount
    ''' holds the employee's total rather than one loan.
    ''' </summary>
    Function selectEmployeeloanBalance() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    .CommandText = "selectpayroll_loanBalance"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    ' Here the balance is read from a column named balance, not LoanBalance as in
                    ' the full readers. Only totalloan falls back to 0: totalloan NULL, totalpaid
                    ' 0 and balance 0 give 0, 0, 0, but a NULL totalpaid or balance returns
                    ' Nothing.
                    myReader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    While myReader.Read
                        ' Only employee id and name are filled. Department, last and middle names
                        ' stay empty.
                        ploan = New payroll_loan(0, New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "", Nothing, Nothing, ""), IIf(myReader.Item("totalloan") Is DBNull.Value, 0, myReader.Item("totalloan")), Nothing, Nothing, "", "", myReader.Item("totalpaid"), myReader.Item("balance"), 0)
                        list.Add(ploan)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs without an employee filter, so one row per loan id comes back with totalloan in
    ''' loanamount.
    ''' </summary>
    Function selectpayrollTotalloan() As ArrayList
        Dim myReader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .CommandType = CommandType.StoredProcedure
                    .Connection = _cn
                    ' This procedure takes no parameters, so myemployee need not be set, and
                    ' loanID is read from each row rather than forced to 0.
                    .CommandText = "selectemployeetotalloan"
                    myReader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim ploan As payroll_loan
                    While myReader.Read
                        ' Example: totalloan 12000, totalpaid 4000 and balance 8000 map to
                        ' loanamount 12000, totalpaid 4000 and balance 8000. Only totalloan has
                        ' the NULL fallback.
                        ploan = New payroll_loan(myReader.Item("loanID"),
                                                 New employee(myReader.Item("employeeid"), myReader.Item("employeename"), "", "", "", "", "",
                                                              Nothing, Nothing, ""),
                                                 IIf(myReader.Item("totalloan") Is DBNull.Value, 0, myReader.Item("totalloan")),
                                                 Nothing, Nothing, "", "", myReader.Item("totalpaid"), myReader.Item("balance"), 0)
                        list.Add(ploan)
                    End While
                    myReader.Close()
                    .Connection.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Failures show no message and simply return False. The caller gets no detail on why an edit
    ''' failed.
    ''' </summary>
    Function editpayroll_loan(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String, ByVal chq As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' ploanid selects the row, so loanid must hold an existing id. The remaining
                    ' fields go out as this object currently holds them, including empty notes or
                    ' paymode and a DateTime.MinValue loandate if never assigned.
                    .CommandText = "editemployeeloan"
                    .Parameters.AddWithValue("ploanid", loanid)
                    ' myemployee and user are both dereferenced before ExecuteNonQuery, so either
                    ' being Nothing ends in False with nothing sent.
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("ploanamount", loanamount)
                    ' loanpaid is set only through its property. The constructor and every select
                    ' leave it at 0, so it must be assigned before editing or 0 is sent.
                    .Parameters.AddWithValue("ploanpaid", loanpaid)
                    .Parameters.AddWithValue("ploandate", loandate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    .ExecuteNonQuery()
                    ' Closed here and again in Finally; the second Close has no effect.
                    .Connection.Close()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 only after the procedure ran, and 0 in every other case: connect() failing, a
    ''' foreign-key refusal, any other database error or any other exception. The amount cancelled
    ''' is this object's loanamount, and transid and loandate must also be set, so load the object
    ''' from a select first.
    ''' </summary>
    Function deletepayroll_loan(ByVal vbankid As Integer, ByVal drAccountID As Integer, ByVal drAccountItemID As Integer, ByVal drAccountType As String, ByVal AccountName As String, ByVal chq As String) As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Debit-side account arguments take the place of the credit-side ones that add
                    ' and edit send, and loandate is sent as pLoanDate.
                    .CommandText = "deleteemployeeloan"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    ' transid holds a real value only when the object came from one of the three
                    ' full-row readers; after a total reader or a bare constructor it is 0.
                    .Parameters.AddWithValue("ptransid", transid)
                    .Parameters.AddWithValue("ploanid", loanid)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pDrAccountID", drAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", drAccountItemID)
                    .Parameters.AddWithValue("pDrAccountType", drAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    .Parameters.AddWithValue("pLoanDate", loandate)
                    .Parameters.AddWithValue("pCancelAmount", loanamount)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                End With
                Return 1
            End If

        Catch ex As MySqlException
            ' 1451 is MySQL's error for a row that other rows still reference. It gets a fixed
            ' critical message, any other MySqlException shows its own text, and both fall through
            ' to the final Return 0.
            If ex.Number = 1451 Then
                MsgBox("idf in use", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            ' Any non-MySQL exception, such as one from a Nothing myemployee or user, returns 0
            ' right after its message.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' Reached after a MySqlException or a failed connect(); the failed connect() path shows no
        ' message.
        Return 0
    End Function

End Class
