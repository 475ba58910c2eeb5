' Holds one employee salary advance and reads and writes such records in MySQL through stored
' procedures. Each method calls connect(), binds a MySqlCommand to _cn, fills named parameters
' from this instance's properties and from its arguments, and closes the connection and disposes
' the command in Finally. The add, edit and delete methods send the current instance's state, so
' MyEmployee and user must be set before calling them. The select methods build a new
' payrollSalaryAdvance for each reader row and return them in an ArrayList, or Nothing when
' connect() fails or any exception is raised.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()> Public Class payrollSalaryAdvance
    ''' <summary>
    ''' Key of the advance row. The add overload that takes an invoice id sends it, and edit, delete
    ''' and the by-id select use it to pick the row.
    ''' </summary>
    Private _SalaryAdvanceid As Integer
    Private _employee As employee
    Private _SalaryAdvanceamount As Decimal
    Private _SalaryAdvancedate As Date
    ''' <summary>
    ''' Paid flag stored as Int16. The constructor never sets it, so it stays 0 unless assigned
    ''' before the parameterless add or edit sends it as pSalaryAdvancepaid.
    ''' </summary>
    Private _SalaryAdvancepaid As Int16
    ''' <summary>
    ''' Sent only by the parameterless add as pdatepaid. The constructor never sets it, so it stays
    ''' Date.MinValue unless assigned.
    ''' </summary>
    Private _datepaid As Date
    Private _user As User
    Private _notes As String

    Private _paymode As String
    ''' <summary>
    ''' Running balance, filled only by the select methods from a balance column. No write method
    ''' sends it.
    ''' </summary>
    Private _balance As Decimal
    Private _totalpaid As Decimal
    ''' <summary>
    ''' Filled from the TransactionNo column by the full-row selects. deletepayrollSalaryAdvance
    ''' sends it as ptransid.
    ''' </summary>
    Private _transid As Integer
    ''' <summary>
    ''' Sent by the add overload that takes an invoice id. It is read back only by
    ''' selectAllpayrollSalaryAdvance and selectPayrollSalaryadvancesToProcess.
    ''' </summary>
    Private _dateToPay As Date
    Public Property MyEmployee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property

    Public Property SalaryAdvanceDate() As Date
        Get
            Return _SalaryAdvancedate
        End Get
        Set(ByVal value As Date)
            _SalaryAdvancedate = value
        End Set
    End Property

    Public Property SalaryAdvanceAmount() As Decimal
        Get
            Return _SalaryAdvanceamount
        End Get
        Set(ByVal value As Decimal)
            _SalaryAdvanceamount = value
        End Set
    End Property
    Public Property Balance() As Decimal
        Get
            Return _balance
        End Get
        Set(ByVal value As Decimal)
            _balance = value
        End Set
    End Property
    Public Property TotalPaid() As Decimal
        Get
            Return _totalpaid
        End Get
        Set(ByVal value As Decimal)
            _totalpaid = value
        End Set
    End Property

    Public Property DatePaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal value As Date)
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

    Public Property SalaryAdvancepaid() As Int16
        Get
            Return _SalaryAdvancepaid
        End Get
        Set(ByVal value As Int16)
            _SalaryAdvancepaid = value
        End Set
    End Property

    Public Property SalaryAdvanceID() As Integer
        Get
            Return _SalaryAdvanceid
        End Get
        Set(ByVal value As Integer)
            _SalaryAdvanceid = value
        End Set
    End Property
    Public Property TransID() As Integer
        Get
            Return _transid
        End Get
        Set(ByVal value As Integer)
            _transid = value
        End Set
    End Property
    Public Property Notes() As String
        Get
            Return _notes
        End Get
        Set(ByVal value As String)
            _notes = value
        End Set
    End Property
    Public Property Paymode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property
    Public Property DateToPay() As Date
        Get
            Return _dateToPay
        End Get
        Set(ByVal value As Date)
            _dateToPay = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New payrollSalaryAdvance() gives id 0, amount 0, empty notes
    ''' and paymode, and Nothing for employee and user. Dates passed as Nothing become
    ''' Date.MinValue. The argument order must match the positional calls in the select methods: id,
    ''' employee, amount, date, user, notes, paymode, total paid, balance, transaction id, date to
    ''' pay. SalaryAdvancepaid and DatePaid have no argument here.
    ''' </summary>
    Sub New(Optional ByVal pSalaryAdvanceid As Integer = 0, Optional ByVal pemployee As employee = Nothing, _
    Optional ByVal pSalaryAdvanceamount As Decimal = 0, Optional ByVal pSalaryAdvancedate As Date = Nothing, _
    Optional ByVal puser As User = Nothing, _
    Optional ByVal pnotes As String = "", Optional ByVal ppaymode As String = "", Optional ByVal ptotalpaid As Decimal = 0, Optional ByVal pbalance As Decimal = 0, _
    Optional ByVal ptransid As Integer = 0, Optional ByVal pDateToPay As Date = Nothing)
        Me.MyEmployee = pemployee
        Me.SalaryAdvanceAmount = pSalaryAdvanceamount
        Me.SalaryAdvanceDate = pSalaryAdvancedate
        Me._user = puser
        Me._notes = pnotes
        Me.Paymode = ppaymode
        Me.SalaryAdvanceID = pSalaryAdvanceid
        Me._balance = pbalance
        Me._totalpaid = ptotalpaid
        Me._transid = ptransid
        Me.DateToPay = pDateToPay
    End Sub

    Function addpayrollSalaryAdvance() As Boolean
        Dim MyCommand As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, control skips the With block and reaches End Function
            ' without a Return, so the Boolean result defaults to False with no message.
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpayrollSalaryAdvance"
                    ' Reading employeeid and userid throws NullReferenceException if MyEmployee or
                    ' user is Nothing. The Catch below turns that into a message box and a False
                    ' result.
                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)

                    .Parameters.AddWithValue("pSalaryAdvanceamount", Me.SalaryAdvanceAmount)
                    .Parameters.AddWithValue("pSalaryAdvancepaid", Me.SalaryAdvancepaid)
                    .Parameters.AddWithValue("pSalaryAdvancedate", Me.SalaryAdvanceDate)
                    .Parameters.AddWithValue("pdatepaid", Me.DatePaid)
                    .Parameters.AddWithValue("puser", Me.user.userid)
                    .Parameters.AddWithValue("pnotes", Me.Notes)
                    .Parameters.AddWithValue("ppaymode", Me.Paymode)

                    ' Runs the "addpayrollSalaryAdvance" procedure. Unlike the overloads, it sends
                    ' pSalaryAdvancepaid and pdatepaid and no bank or account arguments.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If


        Catch ex As Exception
            ' Reports the error to the user and returns False. Finally still runs, so the
            ' connection is closed on both paths.
            MsgBox(ex.Message)
            Return False
        Finally
            ' The Connection check covers a failure before .Connection was assigned. Closing a
            ' connection that is already closed does not throw in MySqlConnection, so running this
            ' after a successful path is harmless.
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Overload that takes an invoice id. It calls the same "addemployeeSalaryAdvance" procedure
    ''' name as the six-argument overload. It also sends pSalaryAdvanceID, pInvoiceID and
    ''' pDateToPay, so SalaryAdvanceID and DateToPay should be set before the call. Errors and a
    ''' failed connect() give False, as in the parameterless add.
    ''' </summary>
    Function addpayrollSalaryAdvance(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String, ByVal chq As String, ByVal invID As Integer) As Boolean
        Dim MyCommand As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeSalaryAdvance"

                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)

                    .Parameters.AddWithValue("pSalaryAdvanceamount", Me.SalaryAdvanceAmount)
                    ' Passes the instance's existing id along with the new row's data. On a
                    ' freshly constructed object this is 0 unless the caller set it.
                    .Parameters.AddWithValue("pSalaryAdvanceID", Me.SalaryAdvanceID)
                    .Parameters.AddWithValue("pSalaryAdvancedate", Me.SalaryAdvanceDate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pnotes", Me.Notes)
                    .Parameters.AddWithValue("ppaymode", Me.Paymode)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    ' invID is passed through unchanged. The six-argument overload has no invoice
                    ' parameter at all.
                    .Parameters.AddWithValue("pInvoiceID", invID)

                    ' If DateToPay was never set, this sends Date.MinValue.
                    .Parameters.AddWithValue("pDateToPay", Me.DateToPay)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns every advance row from "selectAllpayrollSalaryAdvances" with employee, department
    ''' name, user, totals, transaction number and date to pay. Any exception is swallowed and the
    ''' result is Nothing, and the same happens when connect() returns False.
    ''' </summary>
    Function selectAllpayrollSalaryAdvance() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllpayrollSalaryAdvances"

                    ' The reader holds the connection until res1.Close() below. No other command
                    ' can run on _cn while the loop is reading.
                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        ' Each row becomes a new instance. The employee is built positionally with
                        ' a dept whose id is 0 and only its name set. The amount, notes, paymode,
                        ' TotalPaid, SalaryAdvanceBalance and TransactionNo columns have no DBNull
                        ' check. A NULL in any of them throws InvalidCastException, the Catch
                        ' discards the partly built list, and the caller gets Nothing.
                        mySalaryAdvance = New payrollSalaryAdvance(res1("SalaryAdvanceid"), _
                        New employee(res1("employeeid"), res1("employeename"), , , , , , New dept(0, res1("deptname")), , _
                        , res1("employeeLastName"), _
                        res1("employeeMiddleName")), res1("SalaryAdvanceamount"), CDate(res1("SalaryAdvancedate")), _
                        New User(res1("userid"), res1("username")), res1("notes"), res1("paymode"), res1("TotalPaid"), res1("SalaryAdvanceBalance"), res1("TransactionNo"), res1("DateToPay"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    ' Returning inside Try still runs Finally, which closes the connection again
                    ' and disposes the command.
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        ' Reached only when connect() fails or an exception was caught. Callers must test for
        ' Nothing before iterating.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectAllpayrollSalaryAdvance but reads
    ''' "selectPayrollSalaryadvancesToProcess". The user argument is Nothing, so the user property
    ''' of each returned item is Nothing. Errors give Nothing.
    ''' </summary>
    Function selectPayrollSalaryadvancesToProcess() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPayrollSalaryadvancesToProcess"

                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        ' DateToPay is read here too. A NULL in that column fails the conversion
                        ' to Date and empties the whole result to Nothing.
                        mySalaryAdvance = New payrollSalaryAdvance(res1("SalaryAdvanceid"), _
                        New employee(res1("employeeid"), res1("employeename"), , , , , , New dept(0, res1("deptname")), , _
                        , res1("employeeLastName"), _
                        res1("employeeMiddleName")), res1("SalaryAdvanceamount"), CDate(res1("SalaryAdvancedate")), Nothing, res1("notes"), res1("paymode"), _
                        res1("TotalPaid"), res1("SalaryAdvanceBalance"), res1("TransactionNo"), res1("DateToPay"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the rows for the advance whose key is in this instance's SalaryAdvanceID. It returns
    ''' an ArrayList, not a single object, so callers usually take element 0 after checking the
    ''' count.
    ''' </summary>
    Function selectpayrollSalaryAdvanceBySalaryAdvanceID() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllpayrollSalaryAdvanceBySalaryAdvanceID"

                    ' Set SalaryAdvanceID before calling. With the default 0 the procedure
                    ' receives 0.
                    .Parameters.AddWithValue("pSalaryAdvanceID", Me.SalaryAdvanceID)
                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        ' No DateToPay argument is passed, so items from this method carry
                        ' Date.MinValue in DateToPay even if the column exists.
                        mySalaryAdvance = New payrollSalaryAdvance(res1("SalaryAdvanceid"), _
                        New employee(res1("employeeid"), res1("employeename"), , , , , , New dept(0, res1("deptname")), , _
                        , res1("employeeLastName"), _
                        res1("employeeMiddleName")), res1("SalaryAdvanceamount"), CDate(res1("SalaryAdvancedate")), _
                        New User(res1("userid"), res1("username")), res1("notes"), res1("paymode"), res1("TotalPaid"), res1("SalaryAdvanceBalance"), res1("TransactionNo"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Six-argument add that calls "addemployeeSalaryAdvance" with no id, invoice or date-to-pay
    ''' parameters. It shows a message and returns False on error, as the other adds do.
    ''' </summary>
    Function addpayrollSalaryAdvance(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String, ByVal chq As String) As Boolean
        Dim MyCommand As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    ' The parameter set sent here is a subset of the one sent by the
                    ' seven-argument overload to the same procedure name.
                    .CommandText = "addemployeeSalaryAdvance"
                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)

                    .Parameters.AddWithValue("pSalaryAdvanceamount", Me.SalaryAdvanceAmount)
                    .Parameters.AddWithValue("pSalaryAdvancedate", Me.SalaryAdvanceDate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pnotes", Me.Notes)
                    .Parameters.AddWithValue("ppaymode", Me.Paymode)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists the advances of one employee, chosen by MyEmployee.employeeid, with the same columns
    ''' as the by-id select. DateToPay is not read.
    ''' </summary>
    Function selectpayrollSalaryAdvance() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then

                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayrollSalaryAdvance"

                    ' MyEmployee must be set. If it is Nothing, the exception is caught silently
                    ' and the function returns Nothing.
                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)
                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        mySalaryAdvance = New payrollSalaryAdvance(res1("SalaryAdvanceid"), _
                        New employee(res1("employeeid"), res1("employeename"), , , , , , New dept(0, res1("deptname")), , _
                        , res1("employeeLastName"), _
                        res1("employeeMiddleName")), res1("SalaryAdvanceamount"), CDate(res1("SalaryAdvancedate")), _
                        New User(res1("userid"), res1("username")), res1("notes"), res1("paymode"), res1("TotalPaid"), res1("SalaryAdvanceBalance"), res1("TransactionNo"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same "selectAllpayrollSalaryAdvances" procedure as selectAllpayrollSalaryAdvance
    ''' but keeps only the id, the employee's names, the amount, total paid and balance. Date, user,
    ''' notes, paymode and transaction id are left at their defaults.
    ''' </summary>
    Function selectAllpayrollTotalSalaryAdvance() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllpayrollSalaryAdvances"

                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        ' IIf turns a NULL amount into 0. For example, a row with
                        ' SalaryAdvanceamount NULL, totalpaid 200 and balance -200 becomes an item
                        ' with amount 0. totalpaid and SalaryAdvancebalance have no such guard, so
                        ' a NULL there still ends the call with Nothing.
                        mySalaryAdvance = New payrollSalaryAdvance(res1("SalaryAdvanceid"), _
                        New employee(res1("employeeid"), res1("employeename"), , , , , , Nothing, Nothing, , res1("employeeLastName"), _
                        res1("employeeMiddleName")), _
                        IIf(res1("SalaryAdvanceamount") Is DBNull.Value, 0, res1("SalaryAdvanceamount")), Nothing, Nothing, "", "", res1("totalpaid"), _
                        res1("SalaryAdvancebalance"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Asks "selectpayrollSalaryAdvanceBalance" for one employee's aggregate. It uses
    ''' MyEmployee.employeeid and returns items whose SalaryAdvanceID is 0. SalaryAdvanceAmount
    ''' carries totalSalaryAdvance, and TotalPaid and Balance come from the totalpaid and balance
    ''' columns.
    ''' </summary>
    Function selectEmployeeSalaryAdvanceBalance() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayrollSalaryAdvanceBalance"

                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)
                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        ' Only totalSalaryAdvance is guarded against NULL, becoming 0. The
                        ' employee is built from its id and name alone.
                        mySalaryAdvance = New payrollSalaryAdvance(0, New employee(res1("employeeid"), res1("employeename")), _
                        IIf(res1("totalSalaryAdvance") Is DBNull.Value, 0, res1("totalSalaryAdvance")), Nothing, Nothing, "", "", res1("totalpaid"), res1("balance"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same totals shape as selectEmployeeSalaryAdvanceBalance but for all employees from
    ''' "selectemployeetotalSalaryAdvance". Each item keeps the SalaryAdvanceID column instead of 0.
    ''' </summary>
    Function selectpayrollTotalSalaryAdvance() As ArrayList
        Dim res1 As MySqlDataReader
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeetotalSalaryAdvance"

                    res1 = .ExecuteReader()
                    Dim mySalaryAdvances As New ArrayList
                    Dim mySalaryAdvance As payrollSalaryAdvance
                    Do While res1.Read

                        ' A NULL totalSalaryAdvance becomes 0 through IIf. A NULL in totalpaid or
                        ' balance makes the whole call return Nothing.
                        mySalaryAdvance = New payrollSalaryAdvance(res1("SalaryAdvanceID"), New employee(res1("employeeid"), res1("employeename")), _
                        IIf(res1("totalSalaryAdvance") Is DBNull.Value, 0, res1("totalSalaryAdvance")), Nothing, Nothing, "", "", res1("totalpaid"), res1("balance"))

                        mySalaryAdvances.Add(mySalaryAdvance)

                    Loop
                    res1.Close()
                    .Connection.Close()
                    Return mySalaryAdvances

                End With
            End If
        Catch ex As Exception
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the advance identified by SalaryAdvanceID through "editemployeeSalaryAdvance",
    ''' sending the same bank and credit-account arguments as the six-argument add plus
    ''' pSalaryAdvancepaid. It returns True after the update. Unlike the adds, it returns False on
    ''' an exception without showing any message. A failed connect() also yields the default False.
    ''' </summary>
    Function editpayrollSalaryAdvance(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String, ByVal chq As String) As Boolean
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeSalaryAdvance"
                    .Parameters.AddWithValue("pSalaryAdvanceid", Me.SalaryAdvanceID)
                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)

                    .Parameters.AddWithValue("pSalaryAdvanceamount", Me.SalaryAdvanceAmount)
                    ' Sends whatever SalaryAdvancepaid holds. Objects from the select methods have
                    ' it at 0, because none of them read it.
                    .Parameters.AddWithValue("pSalaryAdvancepaid", Me.SalaryAdvancepaid)
                    .Parameters.AddWithValue("pSalaryAdvancedate", Me.SalaryAdvanceDate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pnotes", Me.Notes)
                    .Parameters.AddWithValue("ppaymode", Me.Paymode)

                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)


                    .ExecuteNonQuery()
                    ' The connection is closed here and again in Finally. The second close has no
                    ' effect on an already closed MySqlConnection.
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Removes an advance through "deleteemployeeSalaryAdvance" and returns an Integer, not a
    ''' Boolean: 1 after the procedure runs and 0 on any failure or when connect() is False. It
    ''' needs MyEmployee and user set, and uses TransID, SalaryAdvanceID, Paymode, SalaryAdvanceDate
    ''' and SalaryAdvanceAmount from the instance together with the Dr account arguments.
    ''' </summary>
    Function deletepayrollSalaryAdvance(ByVal vbankid As Integer, ByVal drAccountID As Integer, ByVal drAccountItemID As Integer, ByVal drAccountType As String, ByVal AccountName As String, ByVal chq As String) As Integer
        Dim MyCommand As New MySqlCommand
        Try
            If connect() Then
                With MyCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeSalaryAdvance"

                    .Parameters.AddWithValue("pemployeeid", Me.MyEmployee.employeeid)
                    ' TransID is filled only by the full-row selects. An instance from one of the
                    ' totals selects sends 0 here.
                    .Parameters.AddWithValue("ptransid", Me.TransID)
                    .Parameters.AddWithValue("pSalaryAdvanceid", Me.SalaryAdvanceID)
                    .Parameters.AddWithValue("ppaymode", Me.Paymode)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pchequenumber", chq)
                    .Parameters.AddWithValue("pDrAccountID", drAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", drAccountItemID)
                    .Parameters.AddWithValue("pDrAccountType", drAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    .Parameters.AddWithValue("pSalaryAdvanceDate", Me.SalaryAdvanceDate)
                    ' The current amount is sent as pCancelAmount, so it must still hold the
                    ' advance's amount when delete is called.
                    .Parameters.AddWithValue("pCancelAmount", Me.SalaryAdvanceAmount)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)

                    .ExecuteNonQuery()
                    .Connection.Close()

                    ' Finally still runs after this Return, closing and disposing the command.
                    Return 1
                End With
            End If
        Catch mysqlex As MySqlException
            ' MySQL error 1451 is the foreign-key failure raised when other rows still reference
            ' this one. Any other MySqlException shows its message, and the function returns 0 at the
            ' end.
            If mysqlex.Number = 1451 Then
                MsgBox("idf in use", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(mysqlex.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            ' Non-MySQL errors, including a NullReferenceException from an unset MyEmployee or
            ' user, are reported with their message and give 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If MyCommand.Connection IsNot Nothing Then MyCommand.Connection.Close()
            MyCommand.Dispose()
        End Try
        ' Reached after a MySqlException is handled, or when connect() returns False. Both cases
        ' report 0.
        Return 0
    End Function

End Class
