' Holds one staff loan repayment's values and runs MySQL stored procedures and queries for it
' through the instance's single command object. The write methods, addloanpayment, editamountpaid
' and deleteloanpayment, take their parameter values from the instance's own properties, so
' callers must fill those in through the constructor or the setters first. The read methods run a
' procedure or a built SQL query and turn each row into a new instance, most of which carry only
' the row's loanpaymentid. Every database method calls connect(), points the command at _cn, and
' closes the command's connection in its Finally block. Errors are caught inside each method and
' come back as False, 0 or Nothing, sometimes after a message box.
Imports MySql.Data.MySqlClient
''' <summary>
''' One staff loan repayment. Each instance owns one command object that every database method
''' reuses. Parameters added by one call stay on it for the next call on the same instance unless
''' that call clears them first.
''' </summary>
<Serializable>
Public Class payroll_loanpayment
    Private _payroll_loanpaymentid As Integer
    Private _amountpaid As Decimal
    Private _datepaid As Date
    Private _user As User
    Private _paymode As String
    Private _cheque As chequenumber
    Private _employee As employee
    Private _cashSave As String
    Private _loan As payroll_loan

    Public Property Loan() As payroll_loan
        Get
            Return _loan
        End Get
        Set(ByVal value As payroll_loan)
            _loan = value
        End Set
    End Property
    Public Property loanpaymentid() As Integer
        Get
            Return _payroll_loanpaymentid
        End Get
        Set(ByVal Value As Integer)
            _payroll_loanpaymentid = Value
        End Set
    End Property

    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal Value As Decimal)
            _amountpaid = Value
        End Set
    End Property

    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal Value As Date)
            _datepaid = Value
        End Set
    End Property

    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal Value As String)
            _paymode = Value
        End Set
    End Property

    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(ByVal Value As chequenumber)
            _cheque = Value
        End Set
    End Property
    Public Property myemployee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal Value As employee)
            _employee = Value
        End Set
    End Property
    Public Property cashSave() As String
        Get
            Return _cashSave
        End Get
        Set(ByVal Value As String)
            _cashSave = Value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New payroll_loanpayment(id) yields an instance with only the
    ''' id set, which is how most reader methods build their results. An omitted date leaves Date's
    ''' default value, and omitted objects stay Nothing.
    ''' </summary>
    Public Sub New(Optional ByVal ploanpaymentid As Integer = 0, Optional ByRef pemployee As employee = Nothing, Optional ByVal pamountpaid As Decimal = 0, Optional ByVal pbalance As Decimal = 0, Optional ByVal pdatepaid As Date = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pCashSave As String = "", Optional ByVal pLoan As payroll_loan = Nothing)
        _payroll_loanpaymentid = ploanpaymentid
        _amountpaid = pamountpaid
        _datepaid = pdatepaid
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        myemployee = pemployee
        _cashSave = pCashSave
        Loan = pLoan
    End Sub
    ''' <summary>
    ''' Created along with the instance. Every database method below sets this command's Connection,
    ''' CommandType and CommandText before executing it.
    ''' </summary>
    Dim _cm As New MySqlCommand

    ''' <summary>
    ''' Saves the repayment through the addemployeeloanpayment procedure. It sends the instance's
    ''' amount, date and mode, plus the ids of its employee, cheque number, user and loan, together
    ''' with the bank and debit-account arguments. myemployee, cheque, userdetail and Loan must all
    ''' be set. If any of them is Nothing, an exception is raised while the parameters are built,
    ''' which shows a message box and returns False before anything executes.
    ''' </summary>
    Public Function addloanpayment(ByVal vbankid As Integer, ByVal DrAccountID As Integer,
                               ByVal DrAccountItemID As Integer, ByVal DrAccountType As String, ByVal AccountName As String) As Boolean
        Dim tInf As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeloanpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .Parameters.AddWithValue("pChequenumber", cheque.Number)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)

                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pLoanID", Loan.loanid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItemID)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    ' The affected-row count from ExecuteNonQuery is ignored, so True means only
                    ' that no exception was raised.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs on every exit, including the Returns inside the Try. It closes whatever
            ' connection the command holds, even when connect() returned False on this call.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' Builds a text query over clientpayments from the space-separated search words, binding each
    ''' word as its own parameter. It returns one instance per matching row, holding only that row's
    ''' loanpaymentid.
    ''' </summary>
    Public Function searchclientpayment(ByVal sql As String) As ArrayList
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    Dim stm As String = ""
                    Dim sln As String = ""
                    Dim sql2 As String = ""
                    ' Each word is tested against all three of these columns with LIKE.
                    Dim fields() As String = {"amountpaid", "paymentmode", "clientname"}
                    ' Extra spaces are dropped. Only a blank search gives an empty word,
                    ' which becomes "%%" and matches every non-null value.
                    Dim wrds() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    ' Cleared before the loop so the @w0, @w1 and later parameter names are the
                    ' only ones bound.
                    .Parameters.Clear()
                    ' For the input "abc 12" the loop builds (amountpaid like @w0 or paymentmode
                    ' like @w0 or clientname like @w0) or (amountpaid like @w1 or paymentmode like
                    ' @w1 or clientname like @w1), with @w0 = %abc% and @w1 = %12%. A row
                    ' therefore matches when any word occurs in any of the three columns.
                    For Each wrd As String In wrds
                        ' stm is empty on the first pass and ") or (" after that, which closes one
                        ' word's group and opens the next. The outer parentheses added afterwards
                        ' pair with these separators.
                        sql2 = sql2 + stm
                        sln = ""
                        For Each fd As String In fields
                            sql2 = sql2 + sln
                            sql2 = sql2 & fd & " like @w" & n
                            sln = " or "
                        Next
                        ' The word is wrapped in % wildcards so it matches anywhere inside a
                        ' column value. Any % or _ the user types keeps its LIKE meaning.
                        .Parameters.AddWithValue("@w" & n, "%" & wrd & "%")
                        n += 1
                        stm = ") or ("
                    Next
                    sql2 = "select * from clientpayments where (" & "(" + sql2 + ")" & ")"
                    .CommandText = (sql2)
                    .CommandType = CommandType.Text

                    Dim el As New ArrayList
                    Dim re As MySqlDataReader = .ExecuteReader
                    Dim loanpaymentid As Integer
                    While re.Read
                        ' The result must include a loanpaymentid column. A missing column or a
                        ' null value raises an exception, and the empty Catch then turns the
                        ' result into Nothing.
                        loanpaymentid = re("loanpaymentid")
                        Dim cp As New payroll_loanpayment(loanpaymentid)
                        el.Add(cp)
                    End While
                    re.Close()
                    Return el
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Nothing means connect() returned False or an error occurred, whereas a search with no
        ' matches returns an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectchequepaymentdetails and builds each row into an instance carrying its
    ''' loanpaymentid, amount paid and date paid, paired with a new blank employee.
    ''' </summary>
    Public Function selectchequepaymentdetails() As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim _summary As New ArrayList
                    While oReader.Read
                        id = oReader("loanpaymentid")
                        Dim mybalance As New employee
                        ' The reader values arrive as Object and are converted implicitly to the
                        ' constructor's Integer, Decimal and Date parameters. A null column makes
                        ' that conversion fail, which ends the call with Nothing.
                        Dim mypayment As New payroll_loanpayment(id, mybalance, oReader("amountpaid"), oReader("balance"), oReader("datepaid"))
                        _summary.Add(mypayment)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs selectvendortopayloan and adds one instance per returned row, each paired with a new
    ''' employee. No column of the row is read, so the only thing the list reflects is the row
    ''' count.
    ''' </summary>
    Public Function selectvendor4payment() As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendortopayloan"
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim _summary As New ArrayList
                    While oReader.Read
                        Dim mybalance As New employee
                        Dim mypayment As New payroll_loanpayment(id, mybalance)
                        _summary.Add(mypayment)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectloanamountdue and returns one instance per row, holding only that row's
    ''' loanpaymentid.
    ''' </summary>
    Public Function selectloanamountdue() As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectloanamountdue"
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim _summary As New ArrayList
                    While oReader.Read
                        id = oReader("loanpaymentid")
                        Dim loan As New payroll_loanpayment(id)
                        _summary.Add(loan)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a single instance built with id 0 whether the query yields rows or not, and no
    ''' column of invoicenumbers is read. The result is Nothing only when connect() returns False or
    ''' an error occurs.
    ''' </summary>
    Public Function selectInvoiceNumber() As payroll_loanpayment
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoicenumber from invoicenumbers"
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim loan As New payroll_loanpayment(id)
                    While oReader.Read
                        id = 0
                        loan = New payroll_loanpayment(id)
                    End While
                    oReader.Close()
                    Return loan
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends loanpaymentid, amountpaid, paymentmode and the user's id to editamountpaidloan, so
    ''' those properties and userdetail must be set first. A Nothing userdetail raises an exception,
    ''' which shows a message box and returns False.
    ''' </summary>
    Public Function editamountpaid() As Boolean
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaidloan"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ploanpaymentid", loanpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Nothing converts to False for a Boolean result, so a failed connect() also returns
        ' False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up the loanpayments rows whose id equals sid and returns one instance per row, holding
    ''' that row's loanpaymentid column.
    ''' </summary>
    Public Function selectloanpaymentbyid(ByVal sid As Integer) As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "select * from loanpayments where id = " & (sid)
                    ' This later assignment takes effect, so the command runs as plain SQL text
                    ' rather than as a procedure.
                    .CommandType = CommandType.Text
                    Dim _summary As New ArrayList
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    While oReader.Read
                        id = oReader("loanpaymentid")
                        Dim loan4 As New payroll_loanpayment(id)
                        _summary.Add(loan4)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception
            ' On this error path the Finally block still runs before Nothing is returned.
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the payment identified by loanpaymentid through deleteloanpayment. It returns 1 when
    ''' the call completes without an exception, and 0 on an error (after a message box) or when
    ''' connect() returns False. A result of 1 does not show that a matching row existed.
    ''' </summary>
    Public Function deleteloanpayment() As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteloanpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ploanpaymentid", loanpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Passes year as the pyear parameter to selectInvoices and collects each row's loanpaymentid
    ''' into instances that hold only that id.
    ''' </summary>
    Public Function selectInvoices(ByVal year As String) As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoices"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pyear", year)
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim _summary As New ArrayList
                    While oReader.Read
                        id = oReader("loanpaymentid")
                        Dim loan5 As New payroll_loanpayment(id)
                        _summary.Add(loan5)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes the two dates as pdatefrom and pdateto to selectloanList, which decides how the range
    ''' bounds are applied. Each row becomes an instance holding only its loanpaymentid.
    ''' </summary>
    Public Function selectloanList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectloanList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim _summary As New ArrayList
                    While oReader.Read
                        id = oReader("loanpaymentid")
                        Dim loan6 As New payroll_loanpayment(id)
                        _summary.Add(loan6)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes month and year, both as strings, as pmonth and pyear, and adds one blank instance per
    ''' row without reading any column. On error it shows a message box before returning Nothing.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim id As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    Dim oReader As MySqlDataReader = .ExecuteReader
                    Dim _summary As New ArrayList
                    While oReader.Read
                        Dim loan As New payroll_loanpayment
                        _summary.Add(loan)
                    End While
                    oReader.Close()
                    Return _summary
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
End Class
