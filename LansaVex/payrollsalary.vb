' Holds one employee's payroll salary record and moves it between the screens and a MySQL database
' through named stored procedures. Each database method calls connect() and, when that returns
' True, binds fields of this object to named parameters on a MySqlCommand over the shared _cn
' connection, runs it, and closes the connection in Finally. Errors are caught, shown in a message
' box and reported as False, 0 or Nothing rather than thrown. The select methods build new
' payrollsalary objects from reader rows, copying some columns and filling the rest with blanks or
' placeholders, so a loaded object may need fields set before it is saved back. SSSValue and
' TaxIncome compute the deduction on each read by first loading the current social security rate
' into the shared ssfpercent field.
Imports MySql.Data.MySqlClient
Imports System.Windows.Forms
''' <summary>
''' Marked Serializable, so any employee, bank or branch object held here must be serializable too
''' before an instance can be serialized.
''' </summary>
<Serializable()> Public Class payrollsalary

    ''' <summary>
    ''' Every database method reads employee.employeeid, so a Nothing employee makes each of them
    ''' throw inside its Try and return its failure value.
    ''' </summary>
    Private _employee As employee
    ''' <summary>
    ''' Base amount for SSSValue and TaxIncome, and the pbasicsalary parameter of every add and edit
    ''' call.
    ''' </summary>
    Private _basicsalary As Decimal
    Property employee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pssfno by the add and edit methods; the full and by-id selects turn a DBNull column
    ''' into "" before it reaches this field.
    ''' </summary>
    Private _ssfno As String
    Property ssfno() As String
        Get
            Return _ssfno
        End Get
        Set(ByVal value As String)
            _ssfno = value
        End Set
    End Property
    ''' <summary>
    ''' Each read queries the current social security rate afresh, so the value follows the stored
    ''' rate, not the rate when the record was loaded.
    ''' </summary>
    ReadOnly Property SSSValue() As Decimal
        Get
            ' Runs before the "None" check, so the rate is looked up even when the result will be
            ' zero.
            Call sssvalue1()
            ' Exact, case-sensitive match: only the literal "None" means no deduction; "none" or
            ' an empty string still takes the rate.
            If ssfno = "None" Then
                ' Multiplying by zero keeps the Decimal type: a salary of 1000 with ssfno "None"
                ' gives an SSSValue of 0.
                Return basicsalary * 0
            End If
            ' The rate is used as a fraction: a rate of 0.055 on a salary of 1000 gives 55.
            Return basicsalary * ssfpercent
        End Get
    End Property
    ''' <summary>
    ''' Mirrors SSSValue, so when both read the same stored rate, TaxIncome plus SSSValue equals
    ''' basicsalary.
    ''' </summary>
    ReadOnly Property TaxIncome() As Decimal
        Get
            ' A separate lookup from the one in SSSValue, so reading both properties fetches the
            ' rate twice.
            Call sssvalue1()
            If ssfno = "None" Then
                ' With ssfno "None" nothing is deducted: a salary of 1000 gives a TaxIncome of
                ' 1000.
                Return basicsalary - (basicsalary * 0)
            End If
            ' Salary less the social security deduction: a rate of 0.055 on 1000 leaves 945.
            Return basicsalary - (basicsalary * ssfpercent)
        End Get
    End Property
    ''' <summary>
    ''' Bank account number; a DBNull column becomes "" in the full and by-id selects, while
    ''' selectpayrollsalaryObj sets it to "" whatever is stored.
    ''' </summary>
    Private _accountno As String
    Property accountno() As String
        Get
            Return _accountno
        End Get
        Set(ByVal value As String)
            _accountno = value
        End Set
    End Property
    ''' <summary>
    ''' No range check is applied, so any value, negative included, passes straight to the
    ''' calculations and to the database.
    ''' </summary>
    Property basicsalary() As Decimal
        Get
            Return _basicsalary
        End Get
        Set(ByVal value As Decimal)
            _basicsalary = value
        End Set
    End Property
    ''' <summary>
    ''' Only its empbankid is sent, by the full add and edit methods and by the two Emp variants.
    ''' </summary>
    Private _empbank As empbank
    Property EmpBank() As empbank
        Get
            Return _empbank
        End Get
        Set(ByVal value As empbank)
            _empbank = value
        End Set
    End Property
    ''' <summary>
    ''' Only its branchid is sent; selectpayrollsalary builds it from the same row as EmpBank, with
    ''' a DBNull branch id becoming 0.
    ''' </summary>
    Private _branch As empbankbranch
    Property EmpBankBranch() As empbankbranch
        Get
            Return _branch
        End Get
        Set(ByVal value As empbankbranch)
            _branch = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pincometax by the full add and edit and by editMultibasicsalary; no calculation in
    ''' this class reads it.
    ''' </summary>
    Private _incometax As Boolean
    Property incometax() As Boolean
        Get
            Return _incometax
        End Get
        Set(ByVal value As Boolean)
            _incometax = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pactive by the full add, both editpayrollsalary overloads, editMultibasicsalary and
    ''' MakeInActive.
    ''' </summary>
    Private _active As Boolean
    Property active() As Boolean
        Get
            Return _active
        End Get
        Set(ByVal value As Boolean)
            _active = value
        End Set
    End Property

    ''' <summary>
    ''' Neither the constructor nor any select sets this, and no database method sends it, so it
    ''' stays Date.MinValue unless a caller assigns DBirth.
    ''' </summary>
    Private _dbirth As Date
    ''' <summary>
    ''' Sent as pbankpay together with incometax and active by the same methods that send those
    ''' flags.
    ''' </summary>
    Private _bankpay As Boolean
    Property bankpay() As Boolean
        Get
            Return _bankpay
        End Get
        Set(ByVal value As Boolean)
            _bankpay = value
        End Set
    End Property

    Property DBirth() As Date
        Get
            Return _dbirth
        End Get
        Set(ByVal value As Date)
            _dbirth = value
        End Set
    End Property

    ''' <summary>
    ''' Held only in memory: no method sends TierID, and every select passes 0 for it.
    ''' </summary>
    Dim _TierID As Integer
    Property TierID() As Integer
        Get
            Return _TierID
        End Get
        Set(value As Integer)
            _TierID = value
        End Set
    End Property
    ''' <summary>
    ''' Sent only by the two editpayrollsalary overloads; only selectpayrollsalary reads it back
    ''' from a row.
    ''' </summary>
    Dim _TierNo As String
    Property TierNo() As String
        Get
            Return _TierNo
        End Get
        Set(value As String)
            _TierNo = value
        End Set
    End Property
    Dim _payrollComments As String
    ''' <summary>
    ''' Comments are always kept and returned upper-cased; assigning Nothing throws, so callers must
    ''' pass an empty string instead.
    ''' </summary>
    Property PayrollComments() As String
        Get
            Return _payrollComments.ToUpper
        End Get
        Set(value As String)
            _payrollComments = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' A basic salary left as Nothing becomes 0, and the flags default to True. PayrollComments
    ''' must not be Nothing here because its setter upper-cases it.
    ''' </summary>
    Public Sub New(Optional ByVal pemployee As employee = Nothing, Optional ByVal pbasicsalary As Decimal = Nothing,
                   Optional ByVal pssfno As String = "", Optional ByVal paccountno As String = "",
                   Optional ByVal pempmbank As empbank = Nothing, Optional ByVal pempBankBranch As empbankbranch = Nothing,
                   Optional ByVal pincometax As Boolean = True, Optional ByVal pactive As Boolean = True,
                   Optional ByVal pbankpay As Boolean = True, Optional ByVal pTierID As Integer = 0,
                   Optional ByVal pTierNo As String = "", Optional ByVal pPayrollComments As String = "")
        ' Assignments go through the property setters, so PayrollComments is upper-cased here;
        ' ssfpercent is not set and stays 0 until SSSValue or TaxIncome runs sssvalue1.
        employee = pemployee
        basicsalary = pbasicsalary
        ssfno = pssfno
        accountno = paccountno
        EmpBank = pempmbank
        EmpBankBranch = pempBankBranch
        active = pactive
        incometax = pincometax
        bankpay = pbankpay
        TierID = pTierID
        TierNo = pTierNo
        PayrollComments = pPayrollComments
    End Sub
    ''' <summary>
    ''' Shared by sssvalue1 and the two calculated properties; after the first read of either
    ''' property it holds the last rate fetched.
    ''' </summary>
    Dim ssfpercent As Decimal
    ''' <summary>
    ''' Fills ssfpercent, which SSSValue and TaxIncome read straight after, so this must run before
    ''' each of those calculations.
    ''' </summary>
    Private Sub sssvalue1()
        ' The (0, 0) instance only serves to call selectsocialsecurity; the object that call
        ' returns replaces it and supplies the rate.
        Dim sss As New socialsecurity(0, 0)
        sss = sss.selectsocialsecurity()
        ssfpercent = sss.socialsecuritypercent
    End Sub
    ''' <summary>
    ''' Needs employee, employee.Paygrade, EmpBank and EmpBankBranch to be set; a missing one throws
    ''' inside the Try, shows the message and returns False.
    ''' </summary>
    Public Function addpayrollsalary() As Boolean
        Dim cmd As New MySqlCommand
        Dim textinfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, the With block is skipped and control reaches the
            ' final Return Nothing, so the caller gets False with no message shown.
            If connect() Then
                With cmd
                    ' Finally closes this shared connection after the call, whether the method
                    ' returned True or failed in the Catch.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbasicsalary"
                    ' Parameter names must match the stored procedure's parameter names.
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pbasicsalary", basicsalary)
                    .Parameters.AddWithValue("pssfno", ssfno)
                    .Parameters.AddWithValue("paccountno", accountno)
                    .Parameters.AddWithValue("pbankid", EmpBank.empbankid)
                    .Parameters.AddWithValue("pbranchid", EmpBankBranch.branchid)
                    .Parameters.AddWithValue("pincometax", incometax)
                    .Parameters.AddWithValue("pactive", active)
                    .Parameters.AddWithValue("pTIN", employee.TIN)
                    .Parameters.AddWithValue("pbankpay", bankpay)
                    .Parameters.AddWithValue("pPaygradeID", employee.Paygrade.paygradeid)

                    ' The affected-row count is ignored: True means only that the procedure ran
                    ' without an exception, even if it changed no row.
                    .ExecuteNonQuery()
                    ' Returning Nothing from a Boolean function gives False, so False covers both
                    ' a failed connection and any error.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Connection is assigned only after connect() succeeds, so after a failed connect it
            ' is Nothing and Close is skipped; on every other path the shared connection is
            ' closed, including after Return True.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Saves only the salary, social security number and bank details.
    ''' </summary>
    Public Function addpayrollsalaryEmp() As Boolean
        Dim cmd As New MySqlCommand
        Dim textinfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Only six parameters are bound, so incometax, active, bankpay, TIN and pay
                    ' grade are not sent, and employee.Paygrade need not be set for this call.
                    .CommandText = "addbasicsalaryEmp"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pbasicsalary", basicsalary)
                    .Parameters.AddWithValue("pssfno", ssfno)
                    .Parameters.AddWithValue("paccountno", accountno)
                    .Parameters.AddWithValue("pbankid", EmpBank.empbankid)
                    .Parameters.AddWithValue("pbranchid", EmpBankBranch.branchid)

                    .ExecuteNonQuery()
                    Return True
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
    ''' Returns an empty list when there are no rows and Nothing on error, so callers must check
    ''' both cases.
    ''' </summary>
    Public Function selectpayrollsalary() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dre As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are bound, so the rows returned do not depend on any field of
                    ' this object.
                    .CommandText = "selectpayrollbasicsalary"
                    dre = .ExecuteReader
                    Dim itemlist As New ArrayList
                    Dim item As payrollsalary
                    ' Each row builds a fresh employee with id, names, TIN, department name and
                    ' pay grade copied from the row and the other employee fields set to blanks or
                    ' placeholders. The department id and the pay grade's third argument are 0.
                    ' ssfno, accountno, bank id and branch id turn DBNull into "" or 0 through
                    ' IIf, which evaluates both of its branches, so the column is read either way.
                    While dre.Read
                        ' Employee status is always "ON DUTY" and TierID always 0 here, whatever
                        ' is stored.
                        item = New payrollsalary((New employee(dre.Item("employeeid"),
                                                              dre.Item("employeename"),
                                                              "", "", "", "", "",
                                                              New dept(0, dre.Item("deptname"), Nothing),
                                                              Nothing, dre.Item("TIN"),
                                                              dre.Item("employeeLastName"),
                                                              dre.Item("employeeMiddleName"),
                                                              "", "", "", "", "", "",
                                                              Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing,
                                                              New paygrade(dre.Item("paygradeid"), dre.Item("PayGrade"), 0), Nothing, Date.MinValue,
                                                              Nothing, Nothing, "", "ON DUTY",
                                                              Nothing, Nothing, "", Nothing,
                                                              Nothing, "", Nothing, "", False,
                                                              False, "", "", "", "", "", False, False)),
                                                dre.Item("basicsalary"),
                                                IIf(dre.Item("ssfno") Is DBNull.Value, "", dre.Item("ssfno")),
                                                IIf(dre.Item("accountno") Is DBNull.Value, "", dre.Item("accountno")),
                                                New empbank(IIf(dre.Item("empbankid") Is DBNull.Value, 0, dre.Item("empbankid")), dre.Item("empbankname"), 0),
                                                New empbankbranch(IIf(dre.Item("empbankbranchid") Is DBNull.Value, 0, dre.Item("empbankbranchid")), dre.Item("branchname"), Nothing, ""),
                                                dre.Item("incometax"), dre.Item("active"), dre.Item("bankpay"), 0, dre("TierNo"), dre("PayrollComments"))


                        itemlist.Add(item)
                    End While
                    dre.Close()
                    ' Reached only after every row is converted; an exception on any row drops the
                    ' partial list, and the Catch returns Nothing.
                    Return itemlist
                End With
            End If
        Catch ex As Exception
            ' The message box title and style differ from the other methods, but the result is
            ' still Nothing.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Salary Selection")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, which also gives Nothing rather than an empty
        ' list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Bank and branch come back as Nothing and the flags as True, not as stored. Set EmpBank and
    ''' EmpBankBranch before passing a result to an edit or add method.
    ''' </summary>
    Public Function selectpayrollsalarybyid() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dre As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayrollbasicsalarybyempid"
                    ' Filters by this object's employee id, so employee must be set before
                    ' calling.
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)

                    dre = .ExecuteReader
                    Dim itemlist As New ArrayList
                    Dim item As payrollsalary
                    While dre.Read
                        ' The employee keeps only id and name; the TIN, department and pay grade
                        ' that selectpayrollsalary copies from the row are passed here as blanks
                        ' or Nothing.
                        item = New payrollsalary(New employee(dre.Item("employeeid"), dre.Item("employeename"), "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                 dre.Item("basicsalary"),
                                                 IIf(dre.Item("ssfno") Is DBNull.Value, "", dre.Item("ssfno")),
                                                 IIf(dre.Item("accountno") Is DBNull.Value, "", dre.Item("accountno")),
                                                 Nothing, Nothing, True, True, True, 0, "", "")


                        itemlist.Add(item)
                    End While
                    dre.Close()
                    Return itemlist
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
    ''' Returns only the employee id and basic salary. If several rows match, the last one wins. If
    ''' none match, the result is Nothing.
    ''' </summary>
    Public Function selectpayrollsalaryObj() As payrollsalary
        Dim cmd As New MySqlCommand
        Dim dre As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayrollbasicsalarybyempid"
                    ' Uses the same procedure as selectpayrollsalarybyid, but it keeps only the id
                    ' and salary columns and yields one object instead of a list.
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)

                    dre = .ExecuteReader
                    Dim item As payrollsalary = Nothing
                    While dre.Read
                        ' Each row replaces item. A DBNull salary becomes 0, so a row with no
                        ' salary gives an object whose basicsalary is 0 and whose SSSValue is
                        ' therefore also 0.
                        item = New payrollsalary(New employee(dre.Item("employeeid"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                 IIf(dre.Item("basicsalary") Is DBNull.Value, 0, dre.Item("basicsalary")),
                                                 "", "",
                                                 Nothing, Nothing, True, True, True, 0, "", "")

                    End While
                    dre.Close()
                    Return item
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
    ''' Sends the full record, including tier and comments. The same Nothing-object rules as for
    ''' adding apply.
    ''' </summary>
    Public Function editpayrollsalary() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbasicsalary"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pbasicsalary", basicsalary)
                    .Parameters.AddWithValue("pssfno", ssfno)
                    .Parameters.AddWithValue("paccountno", accountno)
                    .Parameters.AddWithValue("pbankid", EmpBank.empbankid)
                    .Parameters.AddWithValue("pbranchid", EmpBankBranch.branchid)
                    .Parameters.AddWithValue("pincometax", incometax)
                    .Parameters.AddWithValue("pactive", active)
                    .Parameters.AddWithValue("pTIN", employee.TIN)
                    .Parameters.AddWithValue("pbankpay", bankpay)
                    .Parameters.AddWithValue("pPaygradeID", employee.Paygrade.paygradeid)
                    ' TierNo and PayrollComments are sent only by the edit procedures; neither add
                    ' method binds them.
                    .Parameters.AddWithValue("pTierNo", TierNo)
                    ' The value sent is upper-case, because the getter upper-cases the text on
                    ' every read.
                    .Parameters.AddWithValue("pPayrollComments", PayrollComments)

                    .ExecuteNonQuery()
                    Return True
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
    ''' Same as the full edit, but also stores the daily and hourly rates given by the caller.
    ''' </summary>
    Public Function editpayrollsalary(dayRate As Decimal, hourRate As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' A different procedure from editbasicsalary, taking the two extra rate
                    ' parameters after the same thirteen values.
                    .CommandText = "editbasicsalaryNew"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pbasicsalary", basicsalary)
                    .Parameters.AddWithValue("pssfno", ssfno)
                    .Parameters.AddWithValue("paccountno", accountno)
                    .Parameters.AddWithValue("pbankid", EmpBank.empbankid)
                    .Parameters.AddWithValue("pbranchid", EmpBankBranch.branchid)
                    .Parameters.AddWithValue("pincometax", incometax)
                    .Parameters.AddWithValue("pactive", active)
                    .Parameters.AddWithValue("pTIN", employee.TIN)
                    .Parameters.AddWithValue("pbankpay", bankpay)
                    .Parameters.AddWithValue("pPaygradeID", employee.Paygrade.paygradeid)
                    .Parameters.AddWithValue("pTierNo", TierNo)
                    .Parameters.AddWithValue("pPayrollComments", PayrollComments)
                    ' The rates are stored exactly as the caller passes them; nothing here derives
                    ' them from basicsalary.
                    .Parameters.AddWithValue("pDailyRate", dayRate)
                    .Parameters.AddWithValue("pHourlyRate", hourRate)

                    .ExecuteNonQuery()
                    Return True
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
    ''' Updates only the salary and the three flags for one employee, leaving bank, social security
    ''' and tier data untouched.
    ''' </summary>
    Public Function editMultibasicsalary() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMultibasicsalary"
                    ' Needs only employee to be set, not EmpBank, EmpBankBranch or Paygrade, so it
                    ' can save objects loaded by selectpayrollsalarybyid, whose bank objects are
                    ' Nothing.
                    .Parameters.AddWithValue("pbasicsalary", basicsalary)
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pincometax", incometax)
                    .Parameters.AddWithValue("pactive", active)
                    .Parameters.AddWithValue("pbankpay", bankpay)
                    .ExecuteNonQuery()
                    Return True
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
    ''' Edit counterpart of addpayrollsalaryEmp: it updates only salary, social security number and
    ''' bank details, and returns True, or False after a failed connect or a shown error.
    ''' </summary>
    Public Function editpayrollsalaryEmp() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Sends the same six values as addpayrollsalaryEmp, so EmpBank and
                    ' EmpBankBranch must be set; a Nothing in either throws inside the Try and
                    ' shows the message.
                    .CommandText = "editbasicsalaryEmp"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pbasicsalary", basicsalary)
                    .Parameters.AddWithValue("pssfno", ssfno)
                    .Parameters.AddWithValue("paccountno", accountno)
                    .Parameters.AddWithValue("pbankid", EmpBank.empbankid)
                    .Parameters.AddWithValue("pbranchid", EmpBankBranch.branchid)

                    .ExecuteNonQuery()
                    Return True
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
    ''' Returns 1 on success. Both failure paths give 0: Nothing on an error, and False converted to
    ''' Integer when the connection fails.
    ''' </summary>
    Public Function deletepayrollsalary() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebasicsalary"
                    ' Deletes by employee id alone, so only employee must be set; every other
                    ' property is ignored.
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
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
        Return False
    End Function
    ''' <summary>
    ''' Sends the current active value, so the caller sets active to False before calling to
    ''' deactivate, or to True to restore.
    ''' </summary>
    Public Function MakeInActive() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "MakeSalaryInActive"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    ' Only the active flag is written; the rest of the record is left as stored.
                    .Parameters.AddWithValue("pactive", active)
                    .ExecuteNonQuery()
                    Return True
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

End Class
