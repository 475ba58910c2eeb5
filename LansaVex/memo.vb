' Holds one internal memo (sender, recipients, amount, payment details, period) and moves it to
' and from MySQL using stored procedures only. Callers fill properties, usually through the
' all-optional constructor, then call an instance method. That method reads the fields it needs,
' opens the shared connection _cn through connect(), runs one procedure and closes the connection
' in Finally. Writes report 1/True or 0/False, and readers rebuild memo objects from result rows,
' sometimes using a memo only as a carrier for an employee, department or total. addmemo returns
' the new id, which must be put into MemoID before any per-memo call.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Serializable lets instances go through .NET serialization, but that only succeeds when every
''' referenced object held in the fields (project, dept, employee, bank, freightcurrency and the
''' rest) is serializable as well.
''' </summary>
<Serializable>
Public Class memo
    ''' <summary>
    ''' Key passed as pmemoid or pMemoID by nearly every procedure call below. It stays 0 on a new
    ''' object until the caller stores the id that addmemo returns.
    ''' </summary>
    Private _memoid As Integer
    Private _project As project
    Private _memoType As memotype
    ''' <summary>
    ''' Decimal rather than Double, so the amount reaches the pAmount and pmemoamount parameters
    ''' without binary rounding.
    ''' </summary>
    Private _memoamount As Decimal
    Private _fromDept As dept
    Private _toDept As dept
    Private _memodate As Date
    Private _user As User
    Private _memostatus As String
    Private _notes As String
    Private _fromStaff As employee
    Private _toStaff As employee
    ''' <summary>
    ''' Sent as pToStaffCopy only by saveMemoStaffNew and UpdateMemoStaffNew. Those are the only
    ''' calls that record whether the recipient link is a copy.
    ''' </summary>
    Private _toStaffCopy As Boolean
    Private _subject As String
    Private _currency As freightcurrency
    Private _vendor As shippingagent
    Private _charge As charge
    Private _dateFrom As Date
    Private _dateto As Date
    ''' <summary>
    ''' Starts False, so a memo built without the constructor argument does not ask for approval
    ''' when addmemo or Updatememo sends it.
    ''' </summary>
    Private _requestApproval As Boolean = False
    Private _status As String = "PENDING"
    Private _memoValidTillDate As Date
    Private _memoComments As String
    Private _bank As bank
    ''' <summary>
    ''' Together with _bank, _payee, _cashrequest and _currency, this forms the payment block that
    ''' addmemo and Updatememo send as one group of parameters.
    ''' </summary>
    Private _chequeNo As String
    Private _payee As String
    Private _purpose As String
    Private _cashrequest As Boolean
    ''' <summary>
    ''' Sent as pCashRequest by addmemo and Updatememo. The two list readers, selectmemoByDate and
    ''' selectmemoByMemoUser, fill it from the CashRequest column.
    ''' </summary>
    Public Property CashRequest() As Boolean
        Get
            Return _cashrequest
        End Get
        Set(ByVal value As Boolean)
            _cashrequest = value
        End Set
    End Property
    Public Property Currency() As freightcurrency
        Get
            Return _currency
        End Get
        Set(ByVal value As freightcurrency)
            _currency = value
        End Set
    End Property
    Public Property ChequeNo() As String
        Get
            Return _chequeNo
        End Get
        Set(ByVal value As String)
            _chequeNo = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cases on both write and read, so the stored value and what callers see are always
    ''' capitals. For example, "cash" is kept and returned as "CASH".
    ''' </summary>
    Public Property Payee() As String
        Get
            ' Calls ToUpper on the stored field, so reading the property before any assignment
            ' throws. The constructor always assigns it, with "" by default, which avoids that.
            Return _payee.ToUpper
        End Get
        Set(ByVal value As String)
            ' Converting on write means the value sent as pPayee is already upper-case. Assigning
            ' Nothing throws NullReferenceException here.
            _payee = value.ToUpper
        End Set
    End Property
    Public Property Bank() As bank
        Get
            Return _bank
        End Get
        Set(ByVal value As bank)
            _bank = value
        End Set
    End Property
    Public Property RequestApproval() As Boolean
        Get
            Return _requestApproval
        End Get
        Set(ByVal value As Boolean)
            _requestApproval = value
        End Set
    End Property
    Public Property MemoValidTillDate() As Date
        Get
            Return _memoValidTillDate
        End Get
        Set(ByVal value As Date)
            _memoValidTillDate = value
        End Set
    End Property
    ''' <summary>
    ''' Written to the database only by editmemoComments, and filled back from the MemoComments
    ''' column by Memodetails.
    ''' </summary>
    Public Property MemoComments() As String
        Get
            Return _memoComments
        End Get
        Set(ByVal value As String)
            _memoComments = value
        End Set
    End Property
    ''' <summary>
    ''' Serves two roles. addmemoDetails and UpdatememoDetails send it as the end of the detail
    ''' period, while selectmemoByDate uses it as the upper bound of the search range.
    ''' </summary>
    Public Property dateto() As Date
        Get
            Return _dateto
        End Get
        Set(ByVal value As Date)
            _dateto = value
        End Set
    End Property
    ''' <summary>
    ''' Start of the detail period in addmemoDetails and UpdatememoDetails, and lower bound of the
    ''' range in selectmemoByDate.
    ''' </summary>
    Public Property dateFrom() As Date
        Get
            Return _dateFrom
        End Get
        Set(ByVal value As Date)
            _dateFrom = value
        End Set
    End Property
    Public Property MemoID() As Integer
        Get
            Return _memoid
        End Get
        Set(ByVal value As Integer)
            _memoid = value
        End Set
    End Property
    ''' <summary>
    ''' The Me qualifier is needed wherever this property is used inside the class, because the
    ''' property and its type share the name project. Client-keyed calls read
    ''' project.customer.clientid; project-keyed calls read project.projectid.
    ''' </summary>
    Public Property project() As project
        Get
            Return _project
        End Get
        Set(ByVal value As project)
            _project = value
        End Set
    End Property
    Public Property memoamount() As Decimal
        Get
            Return _memoamount
        End Get
        Set(ByVal value As Decimal)
            _memoamount = value
        End Set
    End Property
    Public Property charge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    Public Property fromDept() As dept
        Get
            Return _fromDept
        End Get
        Set(ByVal value As dept)
            _fromDept = value
        End Set
    End Property
    ''' <summary>
    ''' Supplies user.userid to addmemo, editmemo, the withholding-tax calls and the user-filtered
    ''' readers. Each of these needs a non-Nothing User.
    ''' </summary>
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property toDept() As dept
        Get
            Return _toDept
        End Get
        Set(ByVal value As dept)
            _toDept = value
        End Set
    End Property
    Public Property memodate() As Date
        Get
            Return _memodate
        End Get
        Set(ByVal value As Date)
            _memodate = value
        End Set
    End Property
    Public Property memostatus() As String
        Get
            Return _memostatus
        End Get
        Set(ByVal value As String)
            _memostatus = value
        End Set
    End Property
    ''' <summary>
    ''' Recipient of the memo. The staff-link procedures and MemoSeen send its employeeid, and
    ''' selectEmployeesBydeptID reads its Dept.deptid.
    ''' </summary>
    Public Property ToStaff() As employee
        Get
            Return _toStaff
        End Get
        Set(value As employee)
            _toStaff = value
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
    ''' <summary>
    ''' Sender of the memo. addmemo sends its employeeid as pFromStaffid, and UpdateMemoStatus sends
    ''' it as pEmployeeID.
    ''' </summary>
    Public Property fromStaff() As employee
        Get
            Return _fromStaff
        End Get
        Set(ByVal value As employee)
            _fromStaff = value
        End Set
    End Property
    Public Property memotype() As memotype
        Get
            Return _memoType
        End Get
        Set(ByVal value As memotype)
            _memoType = value
        End Set
    End Property
    Public Property subject() As String
        Get
            Return _subject
        End Get
        Set(ByVal value As String)
            _subject = value
        End Set
    End Property
    Public Property vendor() As shippingagent
        Get
            Return _vendor
        End Get
        Set(ByVal value As shippingagent)
            _vendor = value
        End Set
    End Property
    Public Property ToStaffCopy As Boolean
        Get
            Return _toStaffCopy
        End Get
        Set(value As Boolean)
            _toStaffCopy = value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional, so New memo() yields an id of 0, an amount of 0, Nothing
    ''' references and empty strings. Date parameters that default to Nothing become Date.MinValue.
    ''' psubject defaults to Nothing, unlike the other strings. Positional calls elsewhere rely on
    ''' this exact order of 26 parameters, so adding or moving one shifts the meaning of every
    ''' reader's arguments.
    ''' </summary>
    Sub New(Optional pmemoid As Integer = 0, Optional ByVal pmemoamount As Decimal = 0, Optional pproject As project = Nothing, Optional puser As User = Nothing, Optional ptoDept As dept = Nothing, Optional ByVal pmemodate As Date = Nothing, Optional pnotes As String = "", Optional pmemostatus As String = "", Optional pfromDept As dept = Nothing, Optional ptoStaff As employee = Nothing, Optional pMemotype As memotype = Nothing, Optional psubject As String = Nothing, Optional pvendor As shippingagent = Nothing, Optional pcharge As charge = Nothing, Optional pdateFrom As Date = Nothing, Optional pdateto As Date = Nothing, Optional pfromStaff As employee = Nothing, Optional pRequestApproval As Boolean = False, Optional pMemoValidTillDate As Date = Nothing, Optional pmemoComments As String = "", Optional pCashRequest As Boolean = False, Optional pBank As bank = Nothing, Optional pPayee As String = "", Optional pChequeNo As String = "", Optional pCurrency As freightcurrency = Nothing, Optional pToStaffCopy As Boolean = False)
        MemoID = pmemoid
        memoamount = pmemoamount
        Me.project = pproject
        user = puser
        toDept = ptoDept
        memodate = pmemodate
        fromDept = pfromDept
        memostatus = pmemostatus
        ToStaff = ptoStaff
        ToStaffCopy = pToStaffCopy
        memotype = pMemotype
        subject = psubject
        vendor = pvendor
        Notes = pnotes
        charge = pcharge
        dateFrom = pdateFrom
        dateto = pdateto
        fromStaff = pfromStaff
        RequestApproval = pRequestApproval
        MemoValidTillDate = pMemoValidTillDate
        MemoComments = pmemoComments
        CashRequest = pCashRequest
        Bank = pBank
        ' Assigns through the Payee property, so the stored value is upper-cased here. Passing
        ' Nothing for pPayee would throw.
        Payee = pPayee
        ChequeNo = pChequeNo
        Currency = pCurrency
    End Sub
    ''' <summary>
    ''' Inserts the memo header and returns the id generated by the database, or 0 when the insert
    ''' fails or connect() returns False. The caller must assign this id to MemoID before calling
    ''' addmemoDetails, saveMemoDept or saveMemoStaff, because those methods send MemoID.
    ''' </summary>
    Public Function addmemo() As Integer
        Dim command As New MySqlCommand
        Try
            ' connect() opens the shared connection _cn. When it returns False, nothing is bound
            ' and execution falls through to the final Return 0.
            If connect() Then
                With command
                    .Connection = _cn
                    ' With StoredProcedure, the connector binds each parameter to the procedure
                    ' argument of the same name, so the order in which AddWithValue is called does
                    ' not matter.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmemo"
                    .Parameters.AddWithValue("pmemodate", memodate)
                    ' Dereferences fromStaff, user, memotype, Bank and Currency. If any of them is
                    ' Nothing, the NullReferenceException is caught below, shown, and the method
                    ' returns 0.
                    .Parameters.AddWithValue("pFromStaffid", Me.fromStaff.employeeid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pSubject", Me.subject)
                    .Parameters.AddWithValue("pMemoTypeID", memotype.memotypeid)
                    .Parameters.AddWithValue("pRequestApproval", RequestApproval)
                    .Parameters.AddWithValue("pMemoContent", Me.Notes)
                    .Parameters.AddWithValue("pAmount", memoamount)
                    .Parameters.AddWithValue("pBankID", Bank.bankid)
                    .Parameters.AddWithValue("pPayee", Me.Payee)
                    .Parameters.AddWithValue("pCashRequest", Me.CashRequest)
                    .Parameters.AddWithValue("pChequeNo", Me.ChequeNo)
                    .Parameters.AddWithValue("pCurrencyID", Me.Currency.freightcurrencyid)


                    ' The output parameter receives the key generated by the procedure. It must be
                    ' declared before ExecuteNonQuery so that the connector reads it back
                    ' afterwards.
                    Dim pmemoid = .Parameters.Add("pmemoid", MySqlDbType.Int32)
                    pmemoid.Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    ' If the procedure leaves the output as NULL, CType on DBNull throws. The
                    ' Catch then turns that into a return of 0.
                    Dim thememoid As Integer = CType(pmemoid.Value, Integer)
                    Return thememoid
                End With
            End If
        Catch ex As Exception
            ' Errors reach the user only as a message box. The numeric result 0 is all the caller
            ' gets to detect failure.
            MsgBox(ex.Message)
            Return 0
        Finally
            ' Connection is Nothing when connect() returned False before it was assigned. The
            ' guard keeps Finally from throwing in that case. Closing here also closes the shared
            ' _cn for the next caller's connect().
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Stores the project, vendor and date range of an existing memo, keyed by MemoID. Returns 1
    ''' when the procedure runs, and 0 on error or when connect() fails.
    ''' </summary>
    Public Function addmemoDetails() As Integer
        Dim command As New MySqlCommand
        Dim format As New CultureInfo("en-US", False)
        Dim dtxtMonth As TextInfo = format.TextInfo

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmemoDetail"
                    ' Requires both project and vendor to be set. A Nothing here is caught and
                    ' reported as 0.
                    .Parameters.AddWithValue("pProjectID", Me.project.projectid)
                    .Parameters.AddWithValue("pVendorID", Me.vendor.shippingagentid)
                    .Parameters.AddWithValue("pDateFrom", dateFrom)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    .Parameters.AddWithValue("pMemoID", MemoID)

                    .ExecuteNonQuery()
                End With
                ' Only runs after ExecuteNonQuery has returned without throwing. The value 1
                ' therefore means the call completed, not that a specific number of rows changed.
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Same parameters as addmemoDetails, but they go to EditmemoDetail so the existing detail row
    ''' for MemoID is changed. Returns 1 on success and 0 otherwise.
    ''' </summary>
    Public Function UpdatememoDetails() As Integer
        Dim command As New MySqlCommand
        Dim format As New CultureInfo("en-US", False)
        Dim dtxtMonth As TextInfo = format.TextInfo

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditmemoDetail"
                    .Parameters.AddWithValue("pProjectID", Me.project.projectid)
                    .Parameters.AddWithValue("pVendorID", Me.vendor.shippingagentid)
                    .Parameters.AddWithValue("pDateFrom", dateFrom)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    .Parameters.AddWithValue("pMemoID", MemoID)

                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Asks checkExchangeRate for the multiplier that belongs to this memo's currency, returned
    ''' through the multRate output parameter.
    ''' </summary>
    Public Function checkExchRate() As Decimal
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkExchangeRate"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    Dim multRate = .Parameters.Add("multRate", MySqlDbType.Decimal)
                    multRate.Direction = ParameterDirection.Output

                    .ExecuteNonQuery()
                    Dim themultRate As Decimal = CType(multRate.Value, Decimal)
                    ' A rate of 0 and a failed call give the same result. Callers that multiply by
                    ' the value get 0 in both cases.
                    Return CType(multRate.Value, Decimal)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Has the database rescale the stored amount of memo MemoID by its exchange rate. Nothing is
    ''' computed client-side, and this object's memoamount is not refreshed afterwards.
    ''' </summary>
    Public Function updatememoAmountByExchRate() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updatememoAmountByExchRate"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Links memo MemoID to the recipient department toDept.deptid. Call it once per department,
    ''' after addmemo, with MemoID already set.
    ''' </summary>
    Public Function saveMemoDept() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "saveMemoDept"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pDeptID", toDept.deptid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Same inputs as saveMemoDept, but they go to EditMemoDept, which changes an existing
    ''' department link rather than adding one.
    ''' </summary>
    Public Function UpdateMemoDept() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditMemoDept"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pDeptID", toDept.deptid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Lists the employees in the recipient's department. Each employee is wrapped in a memo whose
    ''' ToStaff holds it, and all other memo fields stay at their defaults.
    ''' </summary>
    Public Function selectEmployeesBydeptID() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeesByDeptID"
                    ' Needs ToStaff and ToStaff.Dept to be set beforehand; it is usually a
                    ' placeholder employee that only carries the department id.
                    .Parameters.AddWithValue("pDeptID", ToStaff.Dept.deptid)

                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        ' Nullable columns are replaced before construction. A missing email
                        ' becomes a single space, and a missing location, last name or middle name
                        ' becomes "". IIf evaluates both branches, which here only means each
                        ' column is read twice. The employee's dept holds just the name, with id
                        ' 0.
                        Dim thememo As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, New employee(adr.Item("employeeId"), adr.Item("employeename"), adr.Item("employeeaddress"), adr.Item("employeecity"), IIf(adr.Item("employeeemail") Is DBNull.Value, " ", adr.Item("employeeemail")), adr.Item("employeephone"), adr.Item("employeetitle"), New dept(0, adr.Item("deptname"), Nothing), New location(0, IIf(adr.Item("locationname") Is DBNull.Value, "", adr.Item("locationname")), False, False), adr.Item("TIN"), IIf(adr.Item("employeeLastname") Is DBNull.Value, "", adr.Item("employeeLastname")), IIf(adr.Item("employeeMiddleName") Is DBNull.Value, "", adr.Item("employeeMiddleName")), adr.Item("NextOfKin"), adr.Item("NextOfKinPhone"), adr.Item("StaffNo"), adr.Item("EmployeeStatus"), adr.Item("MaritalStatus"), adr.Item("Gender"), adr.Item("employeeDOB"), adr.Item("employeeDOE"), Nothing, New employeeStaffType(adr.Item("StaffTypeID"), adr.Item("employeeStaffType")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(thememo)
                    End While
                    adr.Close()
                    ' The whole list is built before returning, so the Finally that closes the
                    ' connection afterwards cannot cut the rows short. On error the result is
                    ' Nothing, not an empty list.
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Changes the recipient link of memo MemoID to ToStaff.employeeid using EditMemoStaff. The
    ''' copy flag is not sent.
    ''' </summary>
    Public Function UpdateMemoStaff() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditMemoStaff"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pStaffID", Me.ToStaff.employeeid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Like UpdateMemoStaff, but also sends ToStaffCopy, so the edited link records whether the
    ''' recipient only receives a copy.
    ''' </summary>
    Public Function UpdateMemoStaffNew() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditMemoStaffNew"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pStaffID", Me.ToStaff.employeeid)
                    .Parameters.AddWithValue("pToStaffCopy", ToStaffCopy)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Adds a recipient-staff link for memo MemoID. It does not send the copy flag;
    ''' saveMemoStaffNew is the variant that does.
    ''' </summary>
    Public Function saveMemoStaff() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "saveMemoStaff"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pStaffID", Me.ToStaff.employeeid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Adds a staff link together with the ToStaffCopy flag. Call it once per recipient after
    ''' addmemo, with MemoID and ToStaff set.
    ''' </summary>
    Public Function saveMemoStaffNew() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "saveMemoStaffNew"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pStaffID", Me.ToStaff.employeeid)
                    .Parameters.AddWithValue("pToStaffCopy", ToStaffCopy)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Passes MemoID and the fromStaff property to UpdatefromStaff, and returns 1 or 0 like the
    ''' other single-call writers.
    ''' </summary>
    Public Function UpdatefromStaff() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdatefromStaff"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pfromStaff", Me.fromStaff)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Runs ReverseWithHoldingTaxmemo for this memo, the client of its project and the acting user.
    ''' Requires project.customer and user to be set.
    ''' </summary>
    Public Function Reversedateto() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReverseWithHoldingTaxmemo"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pClientID", Me.project.customer.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                End With
                ' When connect() returns False, no Return is reached. Control reaches End
                ' Function, and VB then returns the default False.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Counterpart of Reversedateto. It runs applyWithHoldingTax with the same three keys and
    ''' returns True once the call completes.
    ''' </summary>
    Public Function Applydateto() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyWithHoldingTax"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pClientID", Me.project.customer.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads every memo returned by selectmemo for one client, keyed by project.customer.clientid.
    ''' </summary>
    Public Function selectmemo1() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemo"
                    .Parameters.AddWithValue("pclientid", Me.project.customer.clientid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        ' Related objects are rebuilt as id-only shells (project id and
                        ' description, user id, department, both employees, memo type, vendor,
                        ' charge), so the list is usable for display and keys but not for full
                        ' details. RequestApproval is forced to False.
                        Dim themeo As New memo(adr.Item("memoId"), adr.Item("memoamount"), New project(adr.Item("projectid"), "", "", "", adr.Item("projectDescription"), "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), adr.Item("toDept"), adr.Item("memodate"), adr.Item("memonotes"), adr.Item("memostatus"), New dept(adr.Item("DeptID"), "", Nothing), New employee(adr.Item("toStaffID"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New memotype(adr.Item("memotypeID"), "", "", "", Nothing, False), adr.Item("Subject"), New shippingagent(adr.Item("VendorID"), "", "", "", "", "", "", "", ""), New charge(adr.Item("ChargeID"), "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing), adr.Item("datefrom"), adr.Item("dateto"), New employee(adr.Item("fromStaffID"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), False, Nothing)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads a single memo by MemoID, using the same row layout as selectmemo1.
    ''' </summary>
    Public Function selectmemo() As memo
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemo"
                    .Parameters.AddWithValue("pmemoID", MemoID)

                    adr = .ExecuteReader
                    ' Starting from Nothing means an empty result returns Nothing. When several
                    ' rows come back, each one replaces the last, so the final row wins. For
                    ' example, with rows for ids 7 and 8, the returned memo has id 8.
                    Dim themeo As memo = Nothing
                    While adr.Read
                        themeo = New memo(adr.Item("memoId"), adr.Item("memoamount"), New project(adr.Item("projectid"), "", "", "", adr.Item("projectDescription"), "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), adr.Item("toDept"), adr.Item("memodate"), adr.Item("memonotes"), adr.Item("memostatus"), New dept(adr.Item("DeptID"), "", Nothing), New employee(adr.Item("toStaffID"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New memotype(adr.Item("memotypeID"), "", "", "", Nothing, False), adr.Item("Subject"), New shippingagent(adr.Item("VendorID"), "", "", "", "", "", "", "", ""), New charge(adr.Item("ChargeID"), "", "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing), adr.Item("datefrom"), adr.Item("dateto"), New employee(adr.Item("fromStaffID"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), False, Nothing)
                    End While
                    adr.Close()
                    Return themeo
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists memos for one user within the dateFrom–dateto range. Unlike the selectmemo readers, it
    ''' fills the payment block, memo type texts and full sender name.
    ''' </summary>
    Public Function selectmemoByDate() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoByDate"
                    .Parameters.AddWithValue("pDateFrom", Me.dateFrom)
                    .Parameters.AddWithValue("pDateTo", Me.dateto)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        ' The bank is rebuilt with id 0 and only its name, so a memo taken from
                        ' this list cannot be sent straight back through addmemo or Updatememo
                        ' without losing the bank id.
                        Dim themeo As New memo(adr.Item("memoId"), adr.Item("amount"), Nothing, New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, adr.Item("memodate"), adr.Item("memoContent"), adr.Item("memostatus"), New dept(adr.Item("DeptID"), adr.Item("deptname"), Nothing), Nothing, New memotype(adr.Item("memotypeID"), adr.Item("MemoType"), adr.Item("MemoText"), adr.Item("MemoText1"), Nothing, False), adr.Item("Subject"), Nothing, Nothing, Nothing, Nothing, New employee(adr.Item("employeeID"), adr.Item("EmployeeName"), "", "", "", "", adr.Item("employeeTitle"), New dept(adr.Item("deptID"), adr.Item("deptName"), Nothing), Nothing, adr.Item("EmployeeLastName"), "", "", "", "", "", "", "", adr.Item("EmployeeMiddleName"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), adr.Item("RequestApproval"), Nothing, "", adr.Item("CashRequest"), New bank(0, adr.Item("bankname"), "", 0, Nothing, "", Nothing, "", "", False, "", ""), adr.Item("Payee"), adr.Item("ChequeNo"), New freightcurrency(adr.Item("CurrencyID"), "", 0, adr.Item("CurrencySymbol"), Nothing, Nothing, "", ""), False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row layout as selectmemoByDate, but filtered by MemoID and user.userid instead of a
    ''' date range. The result is a list, even though it is keyed on one memo.
    ''' </summary>
    Public Function selectmemoByMemoUser() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoByMemoUser"
                    .Parameters.AddWithValue("pMemoID", Me.MemoID)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        Dim themeo As New memo(adr.Item("memoId"), adr.Item("amount"), Nothing, New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, adr.Item("memodate"), adr.Item("memoContent"), adr.Item("memostatus"), New dept(adr.Item("DeptID"), adr.Item("deptname"), Nothing), Nothing, New memotype(adr.Item("memotypeID"), adr.Item("MemoType"), adr.Item("MemoText"), adr.Item("MemoText1"), Nothing, False), adr.Item("Subject"), Nothing, Nothing, Nothing, Nothing, New employee(adr.Item("employeeID"), adr.Item("EmployeeName"), "", "", "", "", adr.Item("employeeTitle"), New dept(adr.Item("deptID"), adr.Item("deptName"), Nothing), Nothing, adr.Item("EmployeeLastName"), "", "", "", "", "", "", "", adr.Item("EmployeeMiddleName"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), adr.Item("RequestApproval"), Nothing, "", adr.Item("CashRequest"), New bank(0, adr.Item("bankname"), "", 0, Nothing, "", Nothing, "", "", False, "", ""), adr.Item("Payee"), adr.Item("ChequeNo"), New freightcurrency(adr.Item("CurrencyID"), "", 0, adr.Item("CurrencySymbol"), Nothing, Nothing, "", ""), False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one memo per recipient department of memo MemoID. Only toDept is filled, with a dept
    ''' that holds just the id.
    ''' </summary>
    Public Function selectMemoDept() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectMemoDept"
                    .Parameters.AddWithValue("pMemoID", MemoID)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        ' The fifth positional argument is ptoDept, so the department arrives in
                        ' toDept and every other field keeps its default.
                        Dim memod As New memo(0, 0.00, Nothing, Nothing, New dept(adr.Item("deptID"), "", Nothing))
                        list.Add(memod)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one memo per recipient employee of memo MemoID. Each memo's ToStaff carries only the
    ''' EmployeeID.
    ''' </summary>
    Public Function selectMemoStaff() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectMemoStaff"
                    .Parameters.AddWithValue("pMemoID", MemoID)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        Dim memod As New memo(0, 0.00, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, New employee(adr.Item("EmployeeID"), "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False))
                        list.Add(memod)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Fetches per-project totals from totalmemos. Each row becomes a memo used only as a container
    ''' for the aggregate values.
    ''' </summary>
    Public Function totalmemo() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalmemos"
                    .Parameters.AddWithValue("pprojectid", Me.project.projectid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        ' Each DBNull aggregate is replaced by 0 before construction. For example,
                        ' a row with a NULL memoamount produces a memo whose memoamount is 0.
                        Dim themeo As New memo(IIf(adr.Item("housememos") Is DBNull.Value, 0, adr.Item("housememos")), IIf(adr.Item("memoamount") Is DBNull.Value, 0, adr.Item("memoamount")), Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, IIf(adr.Item("toStaff") Is DBNull.Value, 0, adr.Item("toStaff")), Nothing, IIf(adr.Item("subject") Is DBNull.Value, 0, adr.Item("subject")), Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectopenmemos1 for the project's client but reads no columns. The list only counts
    ''' rows: three rows give three default memos.
    ''' </summary>
    Public Function selectopenmemo() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenmemos1"
                    .Parameters.AddWithValue("pclientid", Me.project.customer.clientid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        Dim themeo As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()

                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the fields an edit form needs for memo MemoID: project (including jobNumber), user,
    ''' department, date and notes. Status becomes "" and both period dates become Date.MinValue.
    ''' </summary>
    Public Function selectmemoToUpdate() As memo
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectmemodetailsForEdit"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    adr = .ExecuteReader

                    Dim themeo As memo = Nothing

                    While adr.Read
                        themeo = New memo(adr.Item("memoId"), adr.Item("memoamount"), New project(adr.Item("projectid"), "", "", adr.Item("jobNumber"), adr.Item("projectDescription"), "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), adr.Item("toDept"), adr.Item("memodate"), adr.Item("memonotes"), "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New Date, New Date, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                    End While
                    adr.Close()
                    Return themeo
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists new memos for the project's client. The project description comes from the
    ''' houseprojectDescription column, and fromDept and toStaff are passed as raw column values.
    ''' </summary>
    Public Function selectNewmemo() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewmemos"
                    .Parameters.AddWithValue("pclientid", Me.project.customer.clientid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        Dim themeo As New memo(adr.Item("memoId"), adr.Item("memoamount"), New project(adr.Item("projectid"), "", "", "", adr.Item("houseprojectDescription"), "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), adr.Item("toDept"), adr.Item("memodate"), adr.Item("memonotes"), adr.Item("memostatus"), adr.Item("fromDept"), adr.Item("toStaff"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the amount, department and staff values stored for project.projectid. The caller
    ''' decides whether a memo exists from the list's Count: an empty list means no rows.
    ''' </summary>
    Public Function checkmemo_exist() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkmemo_exist"
                    .Parameters.AddWithValue("pprojectid", Me.project.projectid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        ' Passing Nothing as the Integer id gives 0. DBNull in memoamount,
                        ' fromDept or toStaff is replaced by 0 before construction.
                        Dim memod As New memo(Nothing, IIf(adr.Item("memoamount") Is DBNull.Value, 0, adr.Item("memoamount")), Nothing, Nothing, Nothing, Nothing, "", "", Nothing, IIf(adr.Item("fromDept") Is DBNull.Value, 0, adr.Item("fromDept")), IIf(adr.Item("toStaff") Is DBNull.Value, 0, adr.Item("toStaff")), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(memod)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Parameters are cleared before the connection closes. This is the only reader that
            ' does this.
            command.Parameters.Clear()
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up one memo with selectmemoByNumber, passing the toDept property. It returns the last
    ''' matching row, or Nothing when there is none.
    ''' </summary>
    Public Function selectmemoByNumber() As memo
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoByNumber"
                    .Parameters.AddWithValue("ptoDept", Me.toDept)
                    adr = .ExecuteReader
                    Dim themeo As memo = Nothing
                    While adr.Read
                        ' The client name is nested inside a placeholder project whose description
                        ' is "New". Callers therefore read it through project.customer rather than
                        ' from a field of the memo.
                        themeo = New memo(adr.Item("memoid"), adr.Item("memoamount"), New project(0, "", "", "", "New", "", New client(0, adr.Item("ClientName"), "", "", "", "", "", "", "", "", 0.00, 1, "", Nothing, "", 0.0, 0, "", "", New Date, 0.00), Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), Nothing, Nothing, Nothing, "", "", Nothing, adr.Item("toStaff"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                    End While
                    adr.Close()
                    Return themeo
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Rewrites the header fields of memo MemoID, the same set that addmemo inserts except for
    ''' sender and user. Like addmemo, it needs memotype, Bank and Currency to be set.
    ''' </summary>
    Public Function Updatememo() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMemo"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pSubject", Me.subject)
                    .Parameters.AddWithValue("pMemoTypeID", memotype.memotypeid)
                    .Parameters.AddWithValue("pRequestApproval", RequestApproval)
                    .Parameters.AddWithValue("pMemoContent", Me.Notes)
                    .Parameters.AddWithValue("pAmount", memoamount)
                    .Parameters.AddWithValue("pmemodate", memodate)
                    .Parameters.AddWithValue("pBankID", Bank.bankid)
                    .Parameters.AddWithValue("pPayee", Me.Payee)
                    .Parameters.AddWithValue("pCashRequest", Me.CashRequest)
                    .Parameters.AddWithValue("pChequeNo", Me.ChequeNo)
                    .Parameters.AddWithValue("pCurrencyID", Me.Currency.freightcurrencyid)

                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists the memos attached to the given debit note id, with the same layout as selectNewmemo.
    ''' </summary>
    Public Function selectDBmemoList(ByVal debitnoteid As Integer) As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnotememos"
                    .Parameters.AddWithValue("pdebitNoteID", debitnoteid)
                    adr = .ExecuteReader
                    Dim list As New ArrayList
                    While adr.Read
                        Dim themeo As New memo(adr.Item("memoId"), adr.Item("memoamount"), New project(adr.Item("projectid"), "", "", "", adr.Item("houseprojectDescription"), "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), New User(adr.Item("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), adr.Item("toDept"), adr.Item("memodate"), adr.Item("memonotes"), adr.Item("memostatus"), adr.Item("fromDept"), adr.Item("toStaff"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            ' After the message, execution leaves the Try and reaches the Return Nothing at the
            ' end, so both an error and a failed connect() give Nothing.
            MsgBox(ex.Message)
        Finally

            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the full set of editable fields, including vendor, charge, project billing period and
    ''' both staff, to the editmemo procedure. Every referenced object that is dereferenced must be
    ''' non-Nothing.
    ''' </summary>
    Public Function editmemo() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmemo"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pmemodate", memodate)
                    .Parameters.AddWithValue("pnotes", Notes)
                    .Parameters.AddWithValue("ptoDept", Me.toDept)
                    .Parameters.AddWithValue("pfromDept", fromDept)
                    .Parameters.AddWithValue("pmemoamount", memoamount)
                    .Parameters.AddWithValue("psubject", subject)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pMemoStatus", memostatus)
                    .Parameters.AddWithValue("pMemoTypeID", memotype.memotypeid)
                    .Parameters.AddWithValue("pVendorID", vendor.shippingagentid)
                    .Parameters.AddWithValue("pNoOfBillPeriod", project.NoOfBillPeriod)
                    .Parameters.AddWithValue("pProjectID", project.projectid)
                    .Parameters.AddWithValue("pDateto", dateto)
                    .Parameters.AddWithValue("pdateFrom", dateFrom)
                    .Parameters.AddWithValue("pfromStaff", Me.fromStaff)
                    .Parameters.AddWithValue("ptoStaff", Me.ToStaff)
                    .Parameters.AddWithValue("pchargeID", Me.charge.chargeid)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fetches status, amount, approval request and comments for memo MemoID, for example to
    ''' refresh an approval screen.
    ''' </summary>
    Public Function Memodetails() As memo
        Dim command As New MySqlCommand
        Dim cdr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandText = "selectmemoByMemoID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pmemoid", Me.MemoID)
                    cdr = .ExecuteReader
                    ' Starting from a default memo means that no matching row returns a memo with
                    ' id 0 rather than Nothing. Callers can test MemoID = 0 for "not found".
                    Dim thememo As New memo(0, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                    While cdr.Read
                        thememo = New memo(cdr.Item("memoid"), cdr.Item("Amount"), Nothing, Nothing, Nothing, Nothing, "", cdr.Item("memostatus"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, cdr.Item("RequestApproval"), Nothing, cdr.Item("MemoComments"), False, Nothing, "", "", Nothing, False)
                    End While
                    cdr.Close()
                    Return thememo
                End With
            End If
        Catch ex As Exception
            ' Unlike the other methods, this one shows no message on error. It returns Nothing
            ' silently, so callers must check for Nothing as well as for id 0.
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Stores MemoComments for memo MemoID. Memodetails reads the same value back.
    ''' </summary>
    Public Function editmemoComments() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmemoComments"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pMemoComments", MemoComments)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Marks memo MemoID approved through the ApproveMemo procedure. Only the id is sent, so any
    ''' approver or status logic lives in that procedure.
    ''' </summary>
    Public Function ApproveMemo() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApproveMemo"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sets memo MemoID to the memostatus text and records fromStaff.employeeid with the change.
    ''' fromStaff must therefore be set to the employee acting, not necessarily the original sender.
    ''' </summary>
    Public Function UpdateMemoStatus() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateMemoStatus"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pStatus", memostatus)
                    .Parameters.AddWithValue("pEmployeeID", fromStaff.employeeid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sets the supplementary flag of memo MemoID to supp. Passing False sends False and does not
    ''' skip the call.
    ''' </summary>
    Public Function addSupplementarymemo(ByVal supp As Boolean) As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementarymemo"
                    .Parameters.AddWithValue("pmemoid1", MemoID)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Calls DeleteRecurrentmemos for MemoID and project.projectid. ExecuteReader is used, but no
    ''' rows are read. Closing the connection in Finally ends the command.
    ''' </summary>
    Public Function DeleteRecurringmemos() As Boolean
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteRecurrentmemos"
                    .Parameters.AddWithValue("pmemoID", MemoID)
                    .Parameters.AddWithValue("pProjectID", Me.project.projectid)
                    adr = .ExecuteReader
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sets the debit-note flag of memo MemoID to deb. selectDBmemoList is the reader that lists
    ''' memos by debit note.
    ''' </summary>
    Public Function addDebitNote(ByVal deb As Boolean) As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addDebitNote"
                    .Parameters.AddWithValue("pmemoid1", MemoID)
                    .Parameters.AddWithValue("pdebitNote", deb)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns id-only memos for every memo whose project matches the given description. An empty
    ''' list means no match and Nothing means an error.
    ''' </summary>
    Public Function selectmemobyprojectDescription(ByVal hseprojectDescription As String) As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Dim list As ArrayList
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemosbyprojectDescription"
                    .Parameters.AddWithValue("pprojectDescription", hseprojectDescription)
                    list = New ArrayList
                    adr = .ExecuteReader
                    While adr.Read
                        Dim themeo As New memo(adr.Item("memoid"), 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs memoanalysis for a client, project and type code, and returns its totals packed into a
    ''' single memo. All results arrive as output parameters, not rows.
    ''' </summary>
    Public Function memoAnalysis(ByVal clientid As Integer, ByVal hseid As Integer, ByVal invtype As Char) As memo
        Dim command1 As New MySqlCommand
        Dim list1 As ArrayList
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "memoanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pprojectid", hseid)
                    .Parameters.AddWithValue("pmemotype", invtype)

                    ' Each output parameter must be added before execution, and its name must
                    ' match the procedure argument that the value is read back from by name below.
                    Dim ptotalcharges = .Parameters.Add("totalcharges", MySqlDbType.Decimal)
                    ptotalcharges.Direction = ParameterDirection.Output

                    Dim ptotaldisbursements = .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    ptotaldisbursements.Direction = ParameterDirection.Output

                    Dim pclientprofit = .Parameters.Add("?clientprofit", MySqlDbType.Decimal)
                    pclientprofit.Direction = ParameterDirection.Output

                    Dim pchargetax = .Parameters.Add("totalchargetax", MySqlDbType.Decimal)
                    pchargetax.Direction = ParameterDirection.Output

                    Dim pdisbursementtax = .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    pdisbursementtax.Direction = ParameterDirection.Output

                    Dim ptotalexpenses = .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    ptotalexpenses.Direction = ParameterDirection.Output

                    Dim pNoOfHouses = .Parameters.Add("no_of_houses", MySqlDbType.Int32)
                    pNoOfHouses.Direction = ParameterDirection.Output

                    Dim ptotalprojectcharges = .Parameters.Add("totalprojectcharges", MySqlDbType.Decimal)
                    ptotalprojectcharges.Direction = ParameterDirection.Output

                    Dim pmemoamount = .Parameters.Add("memoamount", MySqlDbType.Decimal)
                    pmemoamount.Direction = ParameterDirection.Output

                    Dim pmemoamounttax = .Parameters.Add("memoamounttax", MySqlDbType.Decimal)
                    pmemoamounttax.Direction = ParameterDirection.Output

                    list1 = New ArrayList
                    ' ExecuteNonQuery fills the output parameters. Nothing is read until it
                    ' returns.
                    .ExecuteNonQuery()

                    ' Each total that comes back NULL is replaced by 0.0 before being placed in
                    ' the carrier memo. For example, a NULL totalcharges contributes 0.0.
                    Dim therecord As New memo(0, 0, Nothing, Nothing, Nothing, IIf(.Parameters.Item("totalcharges").Value Is DBNull.Value, 0.0, .Parameters.Item("totalcharges").Value), IIf(.Parameters.Item("totaldisbursements").Value Is DBNull.Value, 0.0, .Parameters.Item("totaldisbursements").Value), IIf(.Parameters.Item("?clientprofit").Value Is DBNull.Value, 0.0, .Parameters.Item("?clientprofit").Value), IIf(.Parameters.Item("totaldisbursementTax").Value Is DBNull.Value, 0.0, .Parameters.Item("totaldisbursementTax").Value), IIf(.Parameters.Item("totalchargetax").Value Is DBNull.Value, 0.0, .Parameters.Item("totalchargetax").Value), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                    Return therecord
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Overload that filters by project id, client id and type code. Each row gives a memo with id,
    ''' amount and a placeholder project, plus the tax and total columns in later positions.
    ''' </summary>
    Public Function selectmemo(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Dim list As ArrayList
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemo"
                    .Parameters.AddWithValue("pprojectid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pmemotype", invtype)
                    list = New ArrayList
                    adr = .ExecuteReader
                    While adr.Read
                        Dim themeo As New memo(adr.Item("memoId"), adr.Item("amount"), New project(adr.Item("projectid"), "", "", "", "New", "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, adr.Item("tax"), adr.Item("totalamount"), Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the currency of memo MemoID as a flat list: name, symbol, rate. One row gives three
    ''' entries at indexes 0, 1 and 2, and a second row would add indexes 3 to 5.
    ''' </summary>
    Public Function memoCurrency() As ArrayList
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "memoCurrency"
                    .Parameters.AddWithValue("pmemoid", MemoID)

                    Dim list As New ArrayList
                    adr = .ExecuteReader
                    While adr.Read
                        ' The order of these three Add calls is the contract with callers, which
                        ' read the list by position.
                        list.Add(adr.Item("freightcurrency"))
                        list.Add(adr.Item("currencysymbol"))
                        list.Add(adr.Item("currencyrate"))
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the number of memos due from NoOfmemosDue. No parameters are sent, so the count is
    ''' not tied to this memo's fields.
    ''' </summary>
    Public Function memosDue() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "NoOfmemosDue"
                    ' Nothing for an Integer is 0. With no rows, the method returns 0, and when
                    ' rows come back the last NoDue value wins.
                    Dim recordNo As Integer = Nothing
                    Dim adr As MySqlDataReader
                    adr = .ExecuteReader
                    While adr.Read
                        recordNo = adr.Item("NoDue")
                    End While
                    adr.Close()
                    Return recordNo
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' As an Integer result, Nothing becomes 0. A failed call therefore looks the same as
            ' "none due".
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists memos dated between adate1 and adate2. Each memo carries its project id, departments,
    ''' staff, notes, status and a kind label.
    ''' </summary>
    Public Function selectmemoList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim command As New MySqlCommand
        Dim cdr As MySqlDataReader
        Dim list As ArrayList
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemosbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    cdr = .ExecuteReader
                    list = New ArrayList
                    While cdr.Read
                        ' The supplementary column decides the label: DBNull gives "memo" and any
                        ' other value gives "Supplementary".
                        Dim thememo As New memo(cdr.Item("memoid"), cdr.Item("memoamount"), New project(cdr.Item("projectid"), "", "", "", "New", "", Nothing, Nothing, New Date, New Date, New Date, Nothing, Nothing, Nothing, "", New Date, New Date, 1, "YEAR", "", 0.0, ""), Nothing, cdr.Item("toDept"), cdr.Item("memodate"), cdr.Item("notes"), cdr.Item("memostatus"), cdr.Item("fromDept"), cdr.Item("toStaff"), IIf(cdr.Item("supplementary") Is DBNull.Value, "memo", "Supplementary"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(thememo)
                    End While
                    cdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes memo MemoID through deletememo and returns 1, or 0 after showing the error with an
    ''' exclamation icon.
    ''' </summary>
    Public Function deletememo() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletememo"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Records that ToStaff.employeeid has seen memo MemoID. ToStaff must be the employee viewing
    ''' the memo.
    ''' </summary>
    Public Function MemoSeen() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "memoseen"
                    .Parameters.AddWithValue("pmemoid", MemoID)
                    .Parameters.AddWithValue("pEmployeeID", ToStaff.employeeid)

                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Asynchronous reader of the memos addressed to one employee in one department. Only opening
    ''' the reader is awaited; the rows are then read synchronously.
    ''' </summary>
    Public Async Function selectEmployeeMemo(ByVal EmpID As Integer, ByVal deptID As Integer) As Task(Of ArrayList)
        Dim command As New MySqlCommand
        Dim adr As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeMemo"
                    .Parameters.AddWithValue("pEmployeeID", EmpID)
                    .Parameters.AddWithValue("pDeptID", deptID)

                    ' Awaiting here lets the caller's thread continue while the procedure runs.
                    ' The rest of the method, including Finally, resumes after the reader is
                    ' ready.
                    adr = Await .ExecuteReaderAsync
                    Dim list As New ArrayList
                    While adr.Read
                        ' The Seen column is passed as the first User constructor argument, the
                        ' position other readers fill from userid, so callers find the seen marker
                        ' in user. The sender's department keeps only its name, with id 0.
                        Dim themeo As New memo(adr.Item("memoid"), Nothing, Nothing, New User(adr.Item("Seen"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, adr.Item("memodate"), "", adr.Item("memostatus"), New dept(0, "", Nothing), Nothing, New memotype(0, "", "", "", Nothing, False), adr.Item("Subject"), Nothing, Nothing, Nothing, Nothing, New employee(adr.Item("employeeID"), adr.Item("employeeName"), "", "", "", "", "", New dept(0, adr.Item("deptName"), Nothing), Nothing, adr.Item("EmployeeLastName"), "", "", "", "", "", "", "", adr.Item("EmployeeMiddleName"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), False, Nothing, "", False, Nothing, "", "", Nothing, False)
                        list.Add(themeo)
                    End While
                    adr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
End Class
