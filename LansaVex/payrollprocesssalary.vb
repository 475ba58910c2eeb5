' Holds one employee's payroll figures for a salary date and runs the MySQL stored procedures and
' one text query that list, process, close, roll back, edit and delete salary runs. Each database
' method follows the same pattern: call connect(), attach the command to _cn, bind values taken
' from this instance's properties, run the command, then close the connection and dispose the
' command in Finally. Errors are caught and turned into Nothing, False or 0 instead of being
' rethrown, and most methods also show a message box. The select methods build lists of new
' instances from reader rows by passing values to the constructor by position, so each listed
' instance fills only some of its fields. auser and employee must be non-null before any method
' that reads auser.userid or employee.employeeid, or the resulting NullReferenceException is
' caught and reported as a failure.
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Marking the class Serializable lets the runtime serialize every field, including the employee,
''' User and payrollsalary references, so those types must also be serializable for serialization to
''' succeed.
''' </summary>
<Serializable>
Public Class payrollprocesssalary

    Private _salaryid As Integer
    Private _employee As employee
    Private _taxableincome As Decimal
    Private _incometax As Decimal
    Private _loans As Decimal
    Private _salarydate As Date
    Private _takehome As Decimal
    Private _grosspay As Decimal
    Private _ssfdeduction As Decimal
    Private _netpay As Decimal
    Private _auser As User
    Private _stamp As Date
    Private _salaryamountpaid As Decimal
    Private _salarybalance As Decimal
    Private _basicsalary As payrollsalary
    Private _deductions As Decimal
    Private _allowance As Decimal
    Private _SalaryAdvance As Decimal
    Private _DaysAbsent As Integer
    ''' <summary>
    ''' Culture-fixed TextInfo for en-US; passing False means the machine's regional overrides are
    ''' ignored, so casing rules stay the same on every computer.
    ''' </summary>
    Dim pname As TextInfo = New System.Globalization.CultureInfo(
  "en-US", False).TextInfo
    ''' <summary>
    ''' Allowance rounds to two places both when stored and when read, using Math.Round's default
    ''' banker's rounding for Decimal: 10.125 becomes 10.12 and 10.135 becomes 10.14.
    ''' </summary>
    Public Property Allowance As Decimal
        Get
            Return Math.Round(_allowance, 2)
        End Get
        Set(ByVal value As Decimal)
            _allowance = Math.Round(value, 2)
        End Set
    End Property
    Public Property Deductions As Decimal
        Get
            Return Math.Round(_deductions, 2)
        End Get
        Set(ByVal value As Decimal)
            _deductions = Math.Round(value, 2)
        End Set
    End Property
    Public Property salaryid As Integer
        Get
            Return _salaryid
        End Get
        Set(ByVal value As Integer)
            _salaryid = value
        End Set
    End Property
    Public Property employee As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property
    ''' <summary>
    ''' taxableincome, ssfdeduction, loans, takehome, salaryamountpaid, salarybalance and
    ''' SalaryAdvance are kept exactly as given. Only incometax, grosspay, netpay, Deductions and
    ''' Allowance are rounded.
    ''' </summary>
    Public Property taxableincome As Decimal
        Get
            Return _taxableincome
        End Get
        Set(ByVal value As Decimal)
            _taxableincome = value
        End Set
    End Property
    Public Property incometax As Decimal
        Get
            Return Math.Round(_incometax, 2)
        End Get
        Set(ByVal value As Decimal)
            _incometax = Math.Round(value, 2)
        End Set
    End Property
    Public Property salarydate As Date
        Get
            Return _salarydate
        End Get
        Set(ByVal value As Date)
            _salarydate = value
        End Set
    End Property
    Public Property stamp As Date
        Get
            Return _stamp
        End Get
        Set(ByVal value As Date)
            _stamp = value
        End Set
    End Property
    Public Property grosspay As Decimal
        Get
            Return Math.Round(_grosspay, 2)
        End Get
        Set(ByVal value As Decimal)
            _grosspay = Math.Round(value, 2)
        End Set
    End Property
    Public Property ssfdeduction As Decimal
        Get
            Return _ssfdeduction
        End Get
        Set(ByVal value As Decimal)
            _ssfdeduction = value
        End Set
    End Property
    Public Property loans As Decimal
        Get
            Return _loans
        End Get
        Set(ByVal value As Decimal)
            _loans = value
        End Set
    End Property
    Public Property takehome As Decimal
        Get
            Return _takehome
        End Get
        Set(ByVal value As Decimal)
            _takehome = value
        End Set
    End Property
    Public Property netpay As Decimal
        Get
            Return Math.Round(_netpay, 2)
        End Get
        Set(ByVal value As Decimal)
            _netpay = Math.Round(value, 2)
        End Set
    End Property
    Public Property auser As User
        Get
            Return _auser
        End Get
        Set(ByVal value As User)
            _auser = value
        End Set
    End Property

    Public Property salaryamountpaid As Decimal
        Get
            Return _salaryamountpaid
        End Get
        Set(ByVal value As Decimal)
            _salaryamountpaid = value
        End Set
    End Property
    Public Property salarybalance As Decimal
        Get
            Return _salarybalance
        End Get
        Set(ByVal value As Decimal)
            _salarybalance = value
        End Set
    End Property
    Public Property basicsalary As payrollsalary
        Get
            Return _basicsalary
        End Get
        Set(ByVal value As payrollsalary)
            _basicsalary = value
        End Set
    End Property
    Public Property SalaryAdvance As Decimal
        Get
            Return _SalaryAdvance
        End Get
        Set(ByVal value As Decimal)
            _SalaryAdvance = value
        End Set
    End Property
    Public Property DaysAbsent As Integer
        Get
            Return _DaysAbsent
        End Get
        Set(ByVal value As Integer)
            _DaysAbsent = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional and defaults to Nothing, which means 0 for the numeric types,
    ''' Date.MinValue for the Dates and null for the object references. The parameter order
    ''' (taxableincome, salarydate, incometax, grosspay, ssfdeduction, loans, user, netpay,
    ''' takehome, stamp, ...) does not match the field order, and the select methods depend on it
    ''' positionally. Reordering the parameters would silently shift their values into the wrong
    ''' fields.
    ''' </summary>
    Public Sub New(Optional ByVal psalaryid As Integer = Nothing, Optional ByVal pemployee As employee = Nothing, Optional ByVal ptaxableincome As Decimal = Nothing, Optional ByVal psalarydate As Date = Nothing,
                   Optional ByVal pincometax As Decimal = Nothing, Optional ByVal pgrosspay As Decimal = Nothing, Optional ByVal pssfdeduction As Decimal = Nothing, Optional ByVal ploans As Decimal = Nothing,
                   Optional ByVal puser As User = Nothing, Optional ByVal pnetpay As Decimal = Nothing,
                   Optional ByVal ptakehome As Decimal = Nothing, Optional ByVal pstamp As Date = Nothing, Optional ByVal pamountpaid As Decimal = Nothing, Optional ByVal pbalance As Decimal = Nothing _
                   , Optional ByVal pbasicsal As payrollsalary = Nothing, Optional ByVal pdeductions As Decimal = Nothing, Optional ByVal pallowance As Decimal = Nothing _
                   , Optional ByVal pSalaryAdvance As Decimal = Nothing, Optional ByVal pDaysAbsent As Integer = Nothing)
        ' Assigning through the properties rather than the fields makes the rounding setters apply
        ' to constructor input as well.
        Me.salaryid = psalaryid
        Me.employee = pemployee
        Me.taxableincome = ptaxableincome
        Me.incometax = pincometax
        Me.loans = ploans
        Me.grosspay = pgrosspay
        Me.ssfdeduction = pssfdeduction
        Me.takehome = ptakehome
        Me.netpay = pnetpay
        Me.auser = puser
        Me.salarydate = psalarydate
        Me.stamp = pstamp
        Me.salaryamountpaid = pamountpaid
        Me.salarybalance = pbalance
        Me.basicsalary = pbasicsal
        Me.Deductions = pdeductions
        Me.Allowance = pallowance
        Me.SalaryAdvance = pSalaryAdvance
        Me.DaysAbsent = pDaysAbsent
    End Sub
    ''' <summary>
    ''' Lists the full salary records for this instance's salarydate. Each row carries the employee,
    ''' department, user, pay figures, totals paid and the bank branch and bank behind the basic
    ''' salary.
    ''' </summary>
    Public Function selectsalary() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' Only salarydate is bound, so the caller must set it before calling. An unset
                    ' Date is sent as Date.MinValue.
                    .Parameters.AddWithValue("psalarydate", salarydate)
                    .CommandText = "selectsalarybydate"
                    .CommandType = CommandType.StoredProcedure
                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' The arguments fill salaryid=0, employee, taxableincome, salarydate,
                        ' incometax, grosspay, ssfdeduction, loans, user, netpay, takehome,
                        ' stamp=Nothing, totalpaid, balance, basicsalary, totalDeductions and
                        ' totalallowance, plus a Nothing for SalaryAdvance. DaysAbsent is left out
                        ' and so becomes 0. A DBNull in any CDec or CInt column throws
                        ' InvalidCastException, which ends the whole read through the Catch.
                        Dim salary As New payrollprocesssalary(0, New employee(CInt(dr("employeeid")), CStr(dr("employeename")), "", "", CStr(dr("employeeemail")), "", "" _
                                           , New dept(0, dr("deptname"), Nothing), Nothing, "", dr("employeeLastName"), dr("employeeMiddleName")), CDec(dr("taxableincome")), CDate(dr("salarydate")), CDec(dr("incometax")), CDec(dr("grosspay")),
                                          CDec(dr("ssf_deduction")), CDec(dr("loans")), New User(CInt(dr("userid"))), CDec(dr("netpay")), CDec(dr("takehome")),
                                          Nothing, CDec(dr("totalpaid")), CDec(dr("balance")), New payrollsalary(Nothing, CDec(dr("basicsalary")), "", "", Nothing, New empbankbranch(CInt(dr("empbankbranchid")), "", New empbank(CInt(dr("empbankid")),
                                                                                                                                                   CStr(dr("empbankname"))))), CDec(dr("totalDeductions")),
                                          CDec(dr("totalallowance")), Nothing)

                        list.Add(salary)
                    Loop

                    ' The reader is closed before the list is returned. The connection itself is
                    ' closed in Finally, which still runs after the Return inside the With block.
                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            ' On any error the user only sees the message, and execution falls to Return Nothing
            ' below.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Salary by date")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        ' Reached when connect() returns False or after an error, so callers must test for Nothing
        ' before iterating.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the employees that selectEmployeeToProcess returns for this instance's salarydate.
    ''' Each comes with its title, department, location and staff number, the salary date and the
    ''' Days column as DaysAbsent.
    ''' </summary>
    Public Function selectEmployeeToProcess() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "selectEmployeeToProcess"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", Me.salarydate)
                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' A DBNull salarydate becomes the date literal parsed by CDate. Its day
                        ' and month are both 01, so the parse gives the same result under
                        ' day-first and month-first cultures. IIf evaluates both branches, which
                        ' is harmless here because neither can throw. Every pay figure is passed
                        ' as 0, and the final argument sets DaysAbsent from Days.
                        Dim salary As New payrollprocesssalary(0, New employee(CInt(dr("employeeid")), CStr(dr("employeename")), "", "", "", "",
                                                                               CStr(dr("employeetitle")), (New dept(CInt(dr("deptid")), CStr(dr("deptname")), Nothing)),
                                                                               (New location(CInt(dr("locationid")), CStr(dr("locationname")), False, False)), "", dr("employeeLastName"),
                                                                               dr("employeeMiddleName"), "", "", dr("StaffNo")), 0, CDate(IIf(dr("salarydate") Is DBNull.Value, CDate("01/01/1900"), dr("salarydate"))), 0, 0, 0, 0, Nothing, 0, 0, Nothing, 0, 0, Nothing, 0, 0, 0, CInt(dr("Days")))

                        list.Add(salary)
                    Loop

                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Employees")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the employees already processed for salarydate, with their take-home pay, totals paid,
    ''' balance and bank id.
    ''' </summary>
    Public Function selectEmployeesProcessed() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "selectEmployeesProcessed"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", salarydate)
                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' The processdate column goes into stamp, not salarydate, which stays
                        ' Date.MinValue. Both processdate and empbankid fall back, to the fixed
                        ' date literal and to 0 respectively, when they are DBNull.
                        Dim salary As New payrollprocesssalary(0, New employee(CInt(dr("employeeid")), CStr(dr("employeename")), "", "", "", "", "", (New dept(0, CStr(dr("deptname")), Nothing)), Nothing, "", "", "", "", "", "", "", "", ""), 0, Nothing, 0, 0, 0, 0, Nothing, 0,
                                               CDec(dr("takehome")), CDate(IIf(dr("processdate") Is DBNull.Value, CDate("01/01/1900"), dr("processdate"))) _
                                               , CDec(dr("totalpaid")), CDec(dr("balance")), New payrollsalary(Nothing, 0, "", "", New empbank(CInt(IIf(dr("empbankid") Is DBNull.Value, 0, dr("empbankid"))), "", 0), Nothing), Nothing, 0, 0, 0)
                        list.Add(salary)
                    Loop

                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Employees Processed")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a bank payment list for salarydate: the employee name, take-home pay, account number,
    ''' bank and branch.
    ''' </summary>
    Public Function selectEmployeesProcessedBank() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "selectEmployeesProcessedBank"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", salarydate)
                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' The employee id is set to 0 here, so these instances cannot be matched
                        ' back to an employee by id. Only the name identifies them.
                        Dim salary As New payrollprocesssalary(0, New employee(0, CStr(dr("employeename"))), 0, Nothing, 0, 0, 0, 0, Nothing, 0,
                                               CDec(dr("takehome")), Nothing, 0, 0,
                                               New payrollsalary(Nothing, 0, "", CStr(dr("accountno")),
                                               New empbank(CInt(dr("empbankid")), CStr(dr("empbankname"))),
                                               New empbankbranch(0, CStr(dr("branchname")))), 0, 0, 0, 0)
                        list.Add(salary)
                    Loop

                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Employees Processed")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Runs processNumber and reads its processNo output parameter. The result can be passed as the
    ''' pn argument of AddEmplyeeSalary.
    ''' </summary>
    Public Function ProcesNumber() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "processNumber"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Add("processNo", MySqlDbType.Int32)
                    .Parameters("processNo").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' The output value is converted implicitly to Integer. When connect() fails or
                    ' an error is caught, the function reaches its end without a Return and yields
                    ' Integer's default of 0.
                    Dim pnumber As Integer = cmd.Parameters("processNo").Value
                    Return pnumber
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs ProcessAccountLiabilities for salarydate under the current user's id. It returns True
    ''' only if the procedure completed without an exception.
    ''' </summary>
    Public Function PayrollExpensesNLiabilities() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "ProcessAccountLiabilities"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", salarydate)
                    ' If auser is Nothing this line throws, and the Catch turns the failure into a
                    ' message and a False result.
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Payroll Liabilities")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Passes the caller's allproc flag to PayrollCloseSalaryProcess as pAllProcessed. No instance
    ''' property is read, so any instance can make this call.
    ''' </summary>
    Public Function PayrollCloseSalaryProcess(ByVal allproc As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "PayrollCloseSalaryProcess"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pAllProcessed", allproc)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Rollback")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Rolls back one employee's processed salary for salarydate. employee and auser must both be
    ''' set.
    ''' </summary>
    Public Function RollBackSalary() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "RollBackSalaryProcessed"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date removes the time part, so a salarydate that carries a time still binds
                    ' as midnight of that day.
                    .Parameters.AddWithValue("pSalDate", salarydate.Date)
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Rollback")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Rolls back the salary account transactions for the date part of salarydate. It does not use
    ''' an employee or a user.
    ''' </summary>
    Public Function RollBackAccountTransactions() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "RollBackSalaryTransactions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalDate", salarydate.Date)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Transaction Rollback")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Runs proccessemployeesalary1 for salarydate and the current user with no employee id, so the
    ''' procedure itself decides which employees it covers. By contrast, AddEmplyeeSalary handles
    ''' one employee at a time.
    ''' </summary>
    Public Function ProcessEmployeeSalary() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "proccessemployeesalary1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", salarydate)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Process Salaries")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Returns one employee, holding only its id, for each payrollsalaries row whose month or year
    ''' differs from saldate. The saldate argument is used instead of the salarydate property.
    ''' </summary>
    Public Function CheckIfSalaryProcessed(saldate As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' The or means a row is returned if either part differs. With saldate in
                    ' March, a row from March of the year before is returned because the year
                    ' differs, while any row from that same March is not. An employee with several
                    ' such rows appears once per row, so the list can hold duplicates.
                    .CommandText = "select employeeid from payrollsalaries where month(salarydate) <> month(@saldate) or year(salarydate) <> year(@saldate)"
                    .Parameters.AddWithValue("@saldate", saldate)
                    .CommandType = CommandType.Text

                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' Only the id is filled in, so each list entry is useful only for
                        ' comparing employee ids.
                        Dim salary As New employee(CInt(dr("employeeid")))
                        list.Add(salary)
                    Loop
                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Process Salaries")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the salary id, the employee id, the pay figures and the user id to editpayrollpayment.
    ''' incometax, grosspay and netpay pass through their rounding getters, so the database gets
    ''' two-decimal values.
    ''' </summary>
    Public Function editpayrollpayment() As Decimal
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpayrollpayment"
                    .Parameters.AddWithValue("psalaryid", salaryid)
                    .Parameters.AddWithValue("pemployee", employee.employeeid)
                    .Parameters.AddWithValue("ptaxableincome", taxableincome)
                    .Parameters.AddWithValue("pincometax", incometax)
                    .Parameters.AddWithValue("ploans", loans)
                    .Parameters.AddWithValue("pgrosspay", grosspay)
                    .Parameters.AddWithValue("pssfdeduction", ssfdeduction)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .Parameters.AddWithValue("pnetpay", netpay)
                    .ExecuteNonQuery()
                    ' Success is signalled by -1. Any exception returns Nothing, which is 0 for
                    ' Decimal, without showing a message. When connect() is False the function
                    ' ends without a Return, which also yields 0.
                    Return -1
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Deletes the record identified by salaryid through deletepayrollpayment. It returns 1 on
    ''' success and 0 when connect() is False or an error is caught.
    ''' </summary>
    Public Function deletepayrollpayment() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepayrollpayment"
                    .Parameters.AddWithValue("psalaryid", salaryid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            ' Nothing converts to 0 for the Integer return type, so callers can only tell failure
            ' apart by comparing with 1.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Processes one employee's salary for salarydate under the current user. The call passes the
    ''' process number pn, together with this instance's loans, SalaryAdvance and DaysAbsent, which
    ''' come from the Days column when the instance was built by selectEmployeeToProcess.
    ''' </summary>
    Public Async Function AddEmplyeeSalary(ByVal pn As Integer) As Task(Of Boolean)
        Dim cmd As New MySqlCommand
        Try
            ' connect() and the parameter setup run synchronously on the caller's thread. Only the
            ' procedure call itself is awaited.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "ProcessEmployeeSalary"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", salarydate)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("ProcessNo", pn)
                    .Parameters.AddWithValue("ploans", loans)
                    .Parameters.AddWithValue("pSalaryAdvance", SalaryAdvance)
                    .Parameters.AddWithValue("pDaysAbsent", DaysAbsent)
                    ' The Return True after this line and the Finally below both run only after
                    ' the asynchronous execution completes. As a result, the connection is not
                    ' closed while the procedure is still running.
                    Await .ExecuteNonQueryAsync()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Process Employee Salary")
        Finally
            ' An exception raised by the awaited call is caught above like a synchronous one, so
            ' the Task completes with False rather than faulting.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function
End Class
