' Represents one employee leave or permission record and moves it to and from a MySQL database,
' mostly through stored procedures and a few inline SQL statements. Callers fill the properties,
' usually through the all-optional constructor, and then call a write method such as add, edit,
' approve, authorize, resume or delete. Each write method builds its parameters from the current
' property values, so the employee, user, approver, authorizer or reliever objects it reads must
' be set first. Reader methods either turn each row into a new employeeLeave returned in an
' ArrayList or return one column's value from the last row read. Every database method first calls
' connect(), works on the shared _cn, and closes that connection in its Finally block. Failures
' either show a message box or are swallowed, and reach the caller only as False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Serializable covers every field, including ld and the employee and User references, so those
''' types must also be serializable for binary serialization of a whole instance to succeed.
''' </summary>
<Serializable()> Public Class employeeLeave
    ''' <summary>
    ''' _DaysAccrued and _LeaveLimit are assigned only through their property setters. Neither the
    ''' constructor nor any method here sets them, so they stay 0 unless a caller sets them.
    ''' </summary>
    Dim _employeeLeaveid, _DaysAccrued, _LeaveLimit, _DaysLeft As Integer
    Dim _noOfDays As Short
    Dim _LeaveDate, _DateResumed, _LeaveEnd, _DateStamp As Date
    Dim _user As User
    Dim _Notes, _status, _ExcuseType, _ContactNumber As String
    ''' <summary>
    ''' The write methods and filter methods read employeeid from these references. A method that
    ''' reads one of them while it is still Nothing throws a NullReferenceException, which its Catch
    ''' block then handles.
    ''' </summary>
    Dim _approvedBy,_authorizedBy, _employee As employee
    Dim _ResumeDate As Date
    ''' <summary>
    ''' Each record gets its own instance, built with fixed arguments. It is read only by DaysLeft1,
    ''' which calls its WorkDays or WorkDaysMaternity method.
    ''' </summary>
    Dim ld As New leavedays(0, "", 0, 0)

    Public Property EmployeeLeaveID() As Integer
        Get
            Return _employeeLeaveid
        End Get
        Set(vPublishedYear As Integer)
            _employeeLeaveid = vPublishedYear
        End Set
    End Property
    Public Property noOfDays() As Short
        Get
            Return _noOfDays
        End Get
        Set(ByVal vnoOfDays As Short)
            _noOfDays = vnoOfDays
        End Set
    End Property
    Public Property LeaveDate() As Date
        Get
            Return _LeaveDate
        End Get
        Set(ByVal vLeaveDate As Date)
            _LeaveDate = vLeaveDate
        End Set

    End Property
    Public Property DateResumed() As Date
        Get
            Return _DateResumed
        End Get
        Set(ByVal vLeaveDate As Date)
            _DateResumed = vLeaveDate
        End Set
    End Property

    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(ByVal vUser As User)
            _user = vUser
        End Set
    End Property
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(ByVal vNotes As String)
            _Notes = vNotes
        End Set
    End Property

    Public Property approvedBy() As employee
        Get
            Return _approvedBy
        End Get
        Set(ByVal vemployee As employee)
            _approvedBy = vemployee
        End Set
    End Property

    Public Property employee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal vemployee As employee)
            _employee = vemployee
        End Set
    End Property

    Public Property LeaveEnd() As Date
        Get
            Return _LeaveEnd
        End Get
        Set(ByVal vLeaveEnd As Date)
            _LeaveEnd = vLeaveEnd
        End Set
    End Property

    Public Property DateStamp() As Date
        Get
            Return _DateStamp
        End Get
        Set(ByVal vDateStamp As Date)
            _DateStamp = vDateStamp
        End Set
    End Property

    Public Property Status() As String
        Get
            Return _status
        End Get
        Set(ByVal vstatus As String)
            _status = vstatus
        End Set
    End Property
    Public Property ExcuseType() As String
        Get
            Return _ExcuseType
        End Get
        Set(ByVal vpostName As String)
            _ExcuseType = vpostName
        End Set
    End Property
    Public Property AuthorizedBy() As employee
        Get
            Return _authorizedBy
        End Get
        Set(ByVal vemployee As employee)
            _authorizedBy = vemployee
        End Set
    End Property

    Public Property DaysAccrued() As Integer
        Get
            Return _DaysAccrued
        End Get
        Set(ByVal vDays As Integer)
            _DaysAccrued = vDays
        End Set
    End Property

    Public Property LeaveLimit() As Integer
        Get
            Return _LeaveLimit
        End Get
        Set(ByVal vLimit As Integer)
            _LeaveLimit = vLimit
        End Set
    End Property
    ''' <summary>
    ''' DaysLeft is a stored value. The constructor fills it, and selectemployeeResuming sets it
    ''' from the DaysLeft column. It has no link to the computed DaysLeft1 below.
    ''' </summary>
    Public Property DaysLeft() As Integer
        Get
            Return _DaysLeft
        End Get
        Set(ByVal vDaysLeft As Integer)
            _DaysLeft = vDaysLeft
        End Set
    End Property
    ''' <summary>
    ''' DaysLeft1 is recomputed on every read and never stored. Before the leave starts it returns
    ''' 0. Otherwise it returns what ld gives for the span from today to LeaveEnd. The leave-type
    ''' argument is always PAID ANNUAL LEAVE, whatever ExcuseType holds.
    ''' </summary>
    ReadOnly Property DaysLeft1() As Integer
        Get
            ' Only the date part of today is compared, so a leave that starts today counts as
            ' started. For example, a LeaveDate one day after today returns 0, while a LeaveDate
            ' equal to today goes on to the calculation.
            If LeaveDate > Today().Date Then
                Return 0
            Else
                ' ExcuseType is compared with the literal MATERNITY LEAVE. Any other value or
                ' spelling takes the WorkDays branch below.
                If ExcuseType = "MATERNITY LEAVE" Then
                    Return ld.WorkDaysMaternity(Today().Date, LeaveEnd, 0, False, "PAID ANNUAL LEAVE", 0)
                Else
                    Return ld.WorkDays(Today().Date, LeaveEnd, 0, False, "PAID ANNUAL LEAVE", 0)
                End If
            End If
        End Get
    End Property

    Public Property ContactNumber() As String
        Get
            Return _ContactNumber
        End Get
        Set(ByVal vCont As String)
            _ContactNumber = vCont
        End Set
    End Property
    Public Property ResumeDate() As Date
        Get
            Return _ResumeDate
        End Get
        Set(ByVal vApprovedBy As Date)
            _ResumeDate = vApprovedBy
        End Set
    End Property
    ''' <summary>
    ''' This is an auto-implemented property set by the constructor's last parameter.
    ''' addemployeeLeave and editemployeeLeave both read its employeeid for pRelieverId, so it must
    ''' be set before calling either one.
    ''' </summary>
    Public Property EmployeeReliever As employee
    ''' <summary>
    ''' Every parameter is optional, so the readers build partial records by position and skip the
    ''' rest. Nothing passed for the Integer, Short and Date parameters becomes 0 or the default
    ''' Date value, and the string parameters default to empty strings. This parameter order fixes
    ''' what each positional argument in the reader methods means, so reordering it would silently
    ''' change every reader's mapping.
    ''' </summary>
    Public Sub New(Optional pemployeeLeaveid As Integer = Nothing,
                   Optional pemployee As employee = Nothing, Optional pnoOfDays As Short = Nothing,
                   Optional pLeaveDate As Date = Nothing, Optional pLeaveEnd As Date = Nothing, Optional puser As User = Nothing,
                   Optional pNotes As String = "", Optional papprovedBy As employee = Nothing,
                   Optional pDateResumed As Date = Nothing, Optional pDateStamp As Date = Nothing, Optional pStatus As String = "",
                   Optional pExcuseType As String = "", Optional pAuthorizedBy As employee = Nothing, Optional pDaysLeft As Integer = Nothing, Optional pContactNumber As String = "", Optional pResumeDate As Date = Nothing, Optional pReliever As employee = Nothing)


        ' The id goes straight to the backing field, while the other values go through their
        ' setters. Since the setters only assign, the effect is the same.
        _employeeLeaveid = pemployeeLeaveid
        Me.LeaveDate = pLeaveDate
        Me.userdetail = puser
        Me.Notes = pNotes
        Me.approvedBy = papprovedBy
        Me.noOfDays = pnoOfDays
        Me.employee = pemployee
        Me.DateResumed = pDateResumed
        Me.LeaveEnd = pLeaveEnd
        Me.DateStamp = pDateStamp
        Me.Status = pStatus
        Me.ExcuseType = pExcuseType
        Me.AuthorizedBy = pAuthorizedBy
        Me.DaysLeft = pDaysLeft
        Me.ContactNumber = pContactNumber

        Me.ResumeDate = pResumeDate
        Me.EmployeeReliever = pReliever
    End Sub
    ''' <summary>
    ''' Inserts a new leave request through the addemployeeLeave procedure, using the current
    ''' property values. It returns True after the procedure runs. It returns False if connect()
    ''' fails or if any step throws, in which case the exception text is shown in a message box.
    ''' </summary>
    Public Function addemployeeLeave() As Boolean
        Dim htextinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim vaddUser As New MySqlCommand
        Try
            ' When connect() returns False, nothing runs and control falls through to the final
            ' Return False. The Finally block still disposes the command, and it skips the close
            ' because no connection was assigned.
            If connect() Then
                With vaddUser
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeLeave"
                    .Parameters.AddWithValue("pLeaveDate", LeaveDate)
                    .Parameters.AddWithValue("pLeaveEnd", LeaveEnd)
                    .Parameters.AddWithValue("pNotes", Notes)
                    .Parameters.AddWithValue("pnoOfDays", noOfDays)
                    ' userdetail, employee, approvedBy and EmployeeReliever are all read here, so
                    ' each must be set. A missing one throws a NullReferenceException, which the
                    ' Catch turns into a message box and False. ResumeDate is sent as it is, so a
                    ' record built without it sends the default Date value.
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pExcuseType", ExcuseType)
                    .Parameters.AddWithValue("papprovedByID", approvedBy.employeeid)
                    .Parameters.AddWithValue("pContactNumber", ContactNumber)
                    .Parameters.AddWithValue("pResumeDate", ResumeDate)
                    .Parameters.AddWithValue("pRelieverId", EmployeeReliever.employeeid)
                    ' The affected-row count from ExecuteNonQuery is ignored. True therefore means
                    ' the procedure call finished without an exception, not that a row was
                    ' inserted.
                    .ExecuteNonQuery()
                End With
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' This block runs after the Return in Try or Catch as well. vaddUser.Connection is _cn
            ' itself, so the shared connection is closed after every call, and the command's
            ' parameters are cleared before it is disposed.
            vaddUser.Parameters.Clear()
            If vaddUser.Connection IsNot Nothing Then vaddUser.Connection.Close()
            vaddUser.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Records a permission rather than a leave. It sends only LeaveDate, Notes, the user id, the
    ''' employee id and ExcuseType, so approvedBy, EmployeeReliever and LeaveEnd need not be set.
    ''' Errors show a message box and return False, as in addemployeeLeave.
    ''' </summary>
    Public Function addemployeePermission() As Boolean
        Dim htextinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim vaddUser As New MySqlCommand
        Try
            If connect() Then
                With vaddUser
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeePermission"
                    .Parameters.AddWithValue("pLeaveDate", LeaveDate)
                    .Parameters.AddWithValue("pNotes", Notes)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pExcuseType", ExcuseType)
                    .ExecuteNonQuery()
                End With
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            vaddUser.Parameters.Clear()
            If vaddUser.Connection IsNot Nothing Then vaddUser.Connection.Close()
            vaddUser.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists every row the selectemployeeLeaves procedure returns for employee.employeeid, as one
    ''' new employeeLeave per row. It returns an empty list when there are no rows. It returns
    ''' Nothing when connect() fails or an exception occurs, so callers must check for Nothing
    ''' before iterating.
    ''' </summary>
    Public Function selectemployeeLeave() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeLeaves"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    Dim rd As MySqlDataReader
                    ' A MySqlConnection allows only one open reader at a time, which is why rd is
                    ' closed before the list is returned and the connection is closed in Finally.
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        ' Arguments map to the constructor by position: id, employee, noOfDays,
                        ' LeaveDate, LeaveEnd, user, Notes, approvedBy, DateResumed (Nothing),
                        ' DateStamp, Status, ExcuseType, AuthorizedBy (Nothing), DaysLeft
                        ' (Nothing), ContactNumber, ResumeDate and reliever. ResumeDate is
                        ' skipped, so it gets the default Date. Only Notes is guarded against
                        ' DBNull. A DBNull in another column passed to a typed parameter throws,
                        ' which abandons the whole read and returns Nothing.
                        Dim p As New employeeLeave(rd.Item("LeaveID"),
                                                   New employee(rd.Item("EmployeeID"), rd.Item("employeeName"), "", "", "", "", "", Nothing, Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                   rd.Item("NoOfDays"),
                                                   rd.Item("LeaveDate"),
                                                   rd.Item("LeaveEnd"),
                                                   New User(rd.Item("userid"), rd.Item("fullname")),
                                                   IIf(rd.Item("Notes") Is DBNull.Value, "", rd.Item("Notes")),
                                                   New employee(rd.Item("ApprovedByID"), rd.Item("approverName"), "", "", "", "", "", Nothing, Nothing, rd.Item("approverLName"), "", "", "", "", "", "", "", rd.Item("approverMName")),
                                                   Nothing,
                                                   rd.Item("DateStamp"),
                                                   rd.Item("Status"),
                                                   rd.Item("ExcuseType"), Nothing, Nothing, rd.Item("ContactNumber"), , New employee(rd.Item("RelieverID"), rd.Item("RelieverName"), "", "", "", "", "", Nothing, Nothing, "", rd.Item("RelieverLastName"), rd.Item("RelieverMiddleName")))
                        response.Add(p)
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists permission records for the date in LeaveDate, sent as pPermissionDate. Each row also
    ''' carries the employee's department id and name. noOfDays, LeaveEnd, the approver,
    ''' DateResumed, DateStamp, AuthorizedBy and DaysLeft are passed as Nothing. ContactNumber,
    ''' ResumeDate and the reliever take the constructor defaults. It returns Nothing on failure,
    ''' like selectemployeeLeave.
    ''' </summary>
    Public Function selectemployeePermissions() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeePermissions"
                    .Parameters.AddWithValue("pPermissionDate", LeaveDate)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        Dim p As New employeeLeave(rd.Item("LeaveID"),
                                                   New employee(rd.Item("EmployeeID"), rd.Item("employeeName"), "", "", "", "", "", New dept(rd.Item("DeptID"), rd.Item("Deptname")), Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                   Nothing,
                                                   rd.Item("LeaveDate"),
                                                   Nothing,
                                                   New User(rd.Item("userid"), rd.Item("fullname")),
                                                   IIf(rd.Item("Notes") Is DBNull.Value, "", rd.Item("Notes")),
                                                   Nothing,
                                                   Nothing,
                                                   Nothing,
                                                   rd.Item("Status"),
                                                   rd.Item("ExcuseType"), Nothing, Nothing)
                        response.Add(p)
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Asks CheckDepMemberLeaveDateStatus for the EmpLeaveNo value over the span from LeaveDate to
    ''' LeaveEnd in the employee's department. If several rows come back, the last one read wins.
    ''' With no rows the result stays 0, which looks the same as the 0 returned after a failed
    ''' connect() or an exception.
    ''' </summary>
    Public Function CheckDeptEmpOnLeave() As Integer
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CheckDepMemberLeaveDateStatus"
                    .Parameters.AddWithValue("pStartDate", LeaveDate)
                    .Parameters.AddWithValue("pEndDate", LeaveEnd)
                    ' employee.Dept must be set as well as employee. Otherwise the
                    ' NullReferenceException is caught, a message box appears and 0 is returned.
                    .Parameters.AddWithValue("pDeptID", employee.Dept.deptid)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As Integer
                    While rd.Read()
                        response = rd.Item("EmpLeaveNo")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Lists the rows from SelectEmployeesResuming. The procedure takes no parameters, so the
    ''' result does not depend on any property of this instance. Each record gets a department
    ''' holding only its name with id 0, no user, and DaysLeft and ContactNumber taken from the row.
    ''' </summary>
    Public Function selectemployeeResuming() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeesResuming"
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        Dim p As New employeeLeave(rd.Item("LeaveID"),
                                                   New employee(rd.Item("EmployeeID"), rd.Item("employeeName"), "", "", "", "", "", New dept(0, rd.Item("Deptname")), Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                   rd.Item("NoOfDays"),
                                                   rd.Item("LeaveDate"),
                                                   rd.Item("LeaveEnd"),
                                                   Nothing,
                                                       IIf(rd.Item("Notes") Is DBNull.Value, "", rd.Item("Notes")),
                                                   Nothing,
                                                   Nothing,
                                                   Nothing,
                                                   rd.Item("Status"),
                                                   rd.Item("ExcuseType"), Nothing, rd.Item("DaysLeft"), rd.Item("ContactNumber"))
                        response.Add(p)
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists pending leave requests for userdetail.userid and fills more of each record than the
    ''' other readers do. This includes the employee's department with its head's id, a User built
    ''' around the Hr, DeptHead, GM and MD columns, the approver, the authorizer, ResumeDate and the
    ''' reliever. Notes is the only column mapped with a DBNull guard.
    ''' </summary>
    Public Function SelectemployeeLeavePending() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeLeavePending"
                    .Parameters.AddWithValue("puserID", userdetail.userid)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        ' The nested User gets fixed True and False values in every position
                        ' except the four that come from row columns. DateResumed, DateStamp and
                        ' DaysLeft are passed as Nothing, and ContactNumber is an empty string on
                        ' these records.
                        Dim p As New employeeLeave(rd.Item("LeaveID"),
                                                   New employee(rd.Item("EmployeeID"), rd.Item("employeeName"), "", "", "", "", "", New dept(rd.Item("DeptID"), rd.Item("DeptName"), New employee(rd.Item("DeptHeadID"))), Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing,
                                                                New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, rd.Item("Hr"), False, False, False, False, False, False, False, False, False, rd.Item("DeptHead"), False, rd.Item("GM"), rd.Item("MD"))),
                                                   rd.Item("NoOfDays"),
                                                   rd.Item("LeaveDate"),
                                                   rd.Item("LeaveEnd"),
                                                   New User(rd.Item("userid"), rd.Item("fullname")),
                                                       IIf(rd.Item("Notes") Is DBNull.Value, "", rd.Item("Notes")),
                                                   New employee(rd.Item("ApprovedByID"), rd.Item("approverName"), "", "", "", "", "", Nothing, Nothing, "", rd.Item("approverLName"), rd.Item("approverMName")),
                                                   Nothing,
                                                   Nothing,
                                                   rd.Item("Status"),
                                                   rd.Item("ExcuseType"), New employee(rd.Item("AuthorizedByID"), rd.Item("AuthorizerName"), "", "", "", "", "", Nothing, Nothing, "", rd.Item("AuthorizerLName"), rd.Item("AuthorizerMName")),
                                                   Nothing, "", rd.Item("ResumeDate"), New employee(rd.Item("RelieverID"), rd.Item("RelieverName"), "", "", "", "", "", Nothing, Nothing, "", rd.Item("RelieverLastName"), rd.Item("RelieverMiddleName")))

                        response.Add(p)
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows from SelectemployeeOnLeave, which takes no parameters. Each record gets a
    ''' department name with id 0, the user, the approver, Status and ExcuseType. DaysLeft,
    ''' ContactNumber, ResumeDate and the reliever are passed as defaults, so EmployeeReliever is
    ''' Nothing on these records.
    ''' </summary>
    Public Function SelectemployeeOnLeave() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectemployeeOnLeave"
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        Dim p As New employeeLeave(rd.Item("LeaveID"),
                                                   New employee(rd.Item("EmployeeID"), rd.Item("employeeName"), "", "", "", "", "", New dept(0, rd.Item("DeptName")), Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                   rd.Item("NoOfDays"),
                                                   rd.Item("LeaveDate"),
                                                   rd.Item("LeaveEnd"),
                                                    New User(rd.Item("userid"), rd.Item("fullname")),
                                                       IIf(rd.Item("Notes") Is DBNull.Value, "", rd.Item("Notes")),
                                                   New employee(rd.Item("ApprovedByID"), rd.Item("approverName"), "", "", "", "", "", Nothing, Nothing, rd.Item("approverLName"), "", "", "", "", "", "", "", rd.Item("approverMName")),
                                                   Nothing,
                                                   Nothing,
                                                   rd.Item("Status"), rd.Item("ExcuseType"), Nothing,
                                                   Nothing, "", Nothing, Nothing)
                        response.Add(p)
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the NoOfDays column from selectLeaveDaysEntitled for employee.employeeid and
    ''' ExcuseType. If several rows come back, the last one read wins. No rows, a failed connect()
    ''' or an exception all return 0; an exception also shows a message box.
    ''' </summary>
    Public Function SelectAllowedNoOfDays() As Integer
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectLeaveDaysEntitled"
                    .Parameters.AddWithValue("pEmployeeID", employee.employeeid)
                    .Parameters.AddWithValue("pLeaveType", ExcuseType)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As Integer = 0
                    While rd.Read()
                        response = rd.Item("NoOfDays")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Sends the same procedure and the same two parameters as SelectAllowedNoOfDays and reads the
    ''' same column. For a given employee and ExcuseType, both methods therefore return the same
    ''' number.
    ''' </summary>
    Public Function SelectAllowedMaternityNoOfDays() As Integer
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectLeaveDaysEntitled"
                    .Parameters.AddWithValue("pEmployeeID", employee.employeeid)
                    .Parameters.AddWithValue("pLeaveType", ExcuseType)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As Integer = 0
                    While rd.Read()
                        response = rd.Item("NoOfDays")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Reads LimitDaysSnr from leavetypeanddays for the current ExcuseType, using a parameterized
    ''' query. If several rows share that ExcuseType, the last one read is returned. No rows returns
    ''' 0.
    ''' </summary>
    Public Function SelectAllowedNoOfDaysSnr() As Integer
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Select LimitDaysSnr from leavetypeanddays where ExcuseType = @pExcuseType"
                    .Parameters.AddWithValue("@pExcuseType", ExcuseType)

                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As Integer = 0
                    While rd.Read()
                        response = rd.Item("LimitDaysSnr")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Returns the Accrued value from SelectEmployeeAccruedLeave for ExcuseType and
    ''' employee.employeeid, with LeaveEnd as the end date, so all three must be set first. Failures
    ''' return 0 after a message box.
    ''' </summary>
    Public Function SelectemployeeAccruedLeaveDays() As Integer
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeeAccruedLeave"
                    .Parameters.AddWithValue("pExcuseType", ExcuseType)
                    .Parameters.AddWithValue("pEmployeeID", employee.employeeid)
                    .Parameters.AddWithValue("pEndDate", LeaveEnd)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As Integer = 0
                    While rd.Read()
                        response = rd.Item("Accrued")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Sends the pEnd argument rather than LeaveEnd, so it can be used before this record's own
    ''' dates are set. It returns the last ResumeDate read. With no rows, a failed connect() or an
    ''' exception, it returns the default Date value, because Return Nothing in a Date function
    ''' gives that value.
    ''' </summary>
    Public Function CalculateResumeDate(pEnd As Date) As Date
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CalculateResumeDate"
                    .Parameters.AddWithValue("pEndDate", pEnd)
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As Date
                    While rd.Read()
                        ' A DBNull ResumeDate cannot convert to Date. It throws, which leads to
                        ' the message box and the default Date.
                        response = rd.Item("ResumeDate")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns True once the approval is sent; exceptions are caught without any message and give
    ''' False.
    ''' </summary>
    Public Function ApproveLeave() As Boolean
        Dim vAdd As New MySqlCommand


        Try
            If connect() Then
                With vAdd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApproveEmployeeLeave"
                    .Parameters.AddWithValue("pLeaveID", EmployeeLeaveID)
                    ' EmployeeLeaveID must be set to a stored leave. A record built without an id
                    ' sends 0 here.
                    .Parameters.AddWithValue("pApprovedByID", approvedBy.employeeid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception

        Finally
            If vAdd.Connection IsNot Nothing Then vAdd.Connection.Close()
            vAdd.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs AutoEmployeeLeaveResumed with no parameters, so it does not use this instance's
    ''' properties. Every path, including a successful call, reaches the final Return False, and
    ''' exceptions are swallowed. The result therefore says nothing about whether the procedure ran.
    ''' </summary>
    Public Function AutoResumeLeave() As Boolean
        Dim vAdd As New MySqlCommand


        Try
            If connect() Then
                With vAdd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AutoEmployeeLeaveResumed"

                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception

        Finally
            If vAdd.Connection IsNot Nothing Then vAdd.Connection.Close()
            vAdd.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reverses an approval for EmployeeLeaveID and approvedBy. Like ApproveLeave, it returns True
    ''' once sent and swallows errors.
    ''' </summary>
    Public Function UnApproveLeave() As Boolean
        Dim vAdd As New MySqlCommand


        Try
            If connect() Then
                With vAdd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UnApproveEmployeeLeave"
                    .Parameters.AddWithValue("pLeaveID", EmployeeLeaveID)
                    .Parameters.AddWithValue("pApprovedByID", approvedBy.employeeid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception

        Finally
            If vAdd.Connection IsNot Nothing Then vAdd.Connection.Close()
            vAdd.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends EmployeeLeaveID and AuthorizedBy.employeeid to AuthorizeEmployeeLeave. It returns True
    ''' once the call completes. It returns False, with no message, when connect() fails or any
    ''' exception occurs, including when AuthorizedBy is Nothing.
    ''' </summary>
    Public Function AuthorizeLeave() As Boolean
        Dim vAdd As New MySqlCommand


        Try
            If connect() Then
                With vAdd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AuthorizeEmployeeLeave"
                    .Parameters.AddWithValue("pLeaveID", EmployeeLeaveID)
                    .Parameters.AddWithValue("pAuthorizedByID", AuthorizedBy.employeeid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If vAdd.Connection IsNot Nothing Then vAdd.Connection.Close()
            vAdd.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Calls UnAuthorizeEmployeeLeave with the same two parameters as AuthorizeLeave. The result
    ''' and the error handling are the same as in AuthorizeLeave.
    ''' </summary>
    Public Function UnAuthorizeLeave() As Boolean
        Dim vAdd As New MySqlCommand


        Try
            If connect() Then
                With vAdd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UnAuthorizeEmployeeLeave"
                    .Parameters.AddWithValue("pLeaveID", EmployeeLeaveID)
                    .Parameters.AddWithValue("pAuthorizedByID", AuthorizedBy.employeeid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If vAdd.Connection IsNot Nothing Then vAdd.Connection.Close()
            vAdd.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends only EmployeeLeaveID to EmployeeLeaveTaken, so no other property needs to be set.
    ''' Errors are swallowed and return False.
    ''' </summary>
    Public Function LeaveTaken() As Boolean
        Dim vCredit As New MySqlCommand
        Try
            If connect() Then
                With vCredit
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EmployeeLeaveTaken"
                    .Parameters.AddWithValue("pLeaveID", EmployeeLeaveID)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If vCredit.Connection IsNot Nothing Then vCredit.Connection.Close()
            vCredit.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends noOfDays and LeaveEnd along with the id, so set both to the final values before
    ''' calling. It returns True once sent and swallows errors.
    ''' </summary>
    Public Function LeaveResumed() As Boolean
        Dim vAdd As New MySqlCommand


        Try
            If connect() Then
                With vAdd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EmployeeLeaveResumed"
                    .Parameters.AddWithValue("pLeaveID", EmployeeLeaveID)
                    .Parameters.AddWithValue("pNoOfDays", noOfDays)
                    .Parameters.AddWithValue("pEndDate", LeaveEnd)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception

        Finally
            If vAdd.Connection IsNot Nothing Then vAdd.Connection.Close()
            vAdd.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Uses only its arguments, not this instance. When connect() returns False, execution reaches
    ''' End Function without a Return, and a Boolean function then returns its default value, False.
    ''' Errors also return False, with no message.
    ''' </summary>
    Public Function editemployeecredit(ByVal vcredit As Short, ByVal vemployeeid As Integer) As Boolean
        Dim vEdit As New MySqlCommand
        Try
            If connect() Then
                With vEdit
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeecredit"
                    .Parameters.AddWithValue("pemployeeid", vemployeeid)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If vEdit.Connection IsNot Nothing Then vEdit.Connection.Close()
            vEdit.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the stored leave identified by EmployeeLeaveID with the same fields addemployeeLeave
    ''' inserts, so the same four object references must be set. It returns True once the procedure
    ''' runs, and False after a message box on error.
    ''' </summary>
    Public Function editemployeeLeave() As Boolean
        Dim vaddUser As New MySqlCommand
        Try
            If connect() Then
                With vaddUser
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeleave"
                    .Parameters.AddWithValue("pemployeeLeaveid", EmployeeLeaveID)
                    .Parameters.AddWithValue("pLeaveDate", LeaveDate)
                    .Parameters.AddWithValue("pnoOfDays", noOfDays)
                    .Parameters.AddWithValue("pNotes", Notes)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pApprovedByID", approvedBy.employeeid)
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pExcuseType", ExcuseType)
                    .Parameters.AddWithValue("pLeaveEnd", LeaveEnd)
                    .Parameters.AddWithValue("pContactNumber", ContactNumber)
                    .Parameters.AddWithValue("pResumeDate", ResumeDate)
                    .Parameters.AddWithValue("pRelieverId", EmployeeReliever.employeeid)


                    .ExecuteNonQuery()
                End With
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            vaddUser.Parameters.Clear()
            If vaddUser.Connection IsNot Nothing Then vaddUser.Connection.Close()
            vaddUser.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the id plus only LeaveDate, Notes, the user id, the employee id and ExcuseType,
    ''' matching the fields addemployeePermission writes.
    ''' </summary>
    Public Function editemployeePermissions() As Boolean
        Dim vaddUser As New MySqlCommand
        Try
            If connect() Then
                With vaddUser
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editEmployeepermission"
                    .Parameters.AddWithValue("pemployeeLeaveid", EmployeeLeaveID)
                    .Parameters.AddWithValue("pLeaveDate", LeaveDate)
                    .Parameters.AddWithValue("pNotes", Notes)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pExcuseType", ExcuseType)

                    .ExecuteNonQuery()
                End With
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            vaddUser.Parameters.Clear()
            If vaddUser.Connection IsNot Nothing Then vaddUser.Connection.Close()
            vaddUser.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns an Integer flag rather than a Boolean. It gives 1 once deleteemployeeLeave has run
    ''' for EmployeeLeaveID, whether or not a row matched. It gives 0 when connect() fails or on
    ''' error, the error case after an exclamation message box.
    ''' </summary>
    Public Function deleteemployeeLeave() As Integer
        Dim vDelete As New MySqlCommand
        Try
            If connect() Then
                With vDelete
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeLeave"
                    .Parameters.AddWithValue("pemployeeLeaveid", EmployeeLeaveID)
                    .ExecuteNonQuery()

                    Return 1

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If vDelete.Connection IsNot Nothing Then vDelete.Connection.Close()
            vDelete.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Follows the same pattern as deleteemployeeLeave, sending EmployeeLeaveID to
    ''' deleteemployeeLeaveExcuseTaken, and returns 1 or 0 in the same way.
    ''' </summary>
    Public Function deleteemployeeLeaveExcuseTaken() As Integer
        Dim vDelete As New MySqlCommand
        Try
            If connect() Then
                With vDelete
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeLeaveExcuseTaken"
                    .Parameters.AddWithValue("pemployeeLeaveid", EmployeeLeaveID)
                    .ExecuteNonQuery()

                    Return 1

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If vDelete.Connection IsNot Nothing Then vDelete.Connection.Close()
            vDelete.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Follows the same pattern again, sending EmployeeLeaveID to deleteemployeeLeavepermission.
    ''' Errors return 0 after a message box.
    ''' </summary>
    Public Function deleteemployeeLeavePermission() As Integer
        Dim vDelete As New MySqlCommand
        Try
            If connect() Then
                With vDelete
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeLeavepermission"
                    .Parameters.AddWithValue("pemployeeLeaveid", EmployeeLeaveID)
                    .ExecuteNonQuery()

                    Return 1

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If vDelete.Connection IsNot Nothing Then vDelete.Connection.Close()
            vDelete.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Reads the Pending column from selectLeavePendingNo, which takes no parameters. The last row
    ''' read wins. No rows or a failure return 0.
    ''' </summary>
    Public Function SelectLeavePendingNo() As Integer
        Dim vinvoicelist As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectLeavePendingNo"
                    rd = .ExecuteReader()
                    Dim response As Integer = 0
                    While rd.Read()
                        response = rd.Item("Pending")
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Runs an inline join of employeecredits, employees, norrarixs and projects, ordered by
    ''' employeename. It adds one employeeLeave per row, built from Nothing and the row's credit
    ''' column as the first two constructor arguments. It returns Nothing when connect() fails, or
    ''' after a message box titled Select Credit on error.
    ''' </summary>
    Public Function selectemployeecredits() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from employeecredits cr,employees cl,norrarixs oh,projects om where cr.employeeid = cl.employeeid and oh.projectid = om.projectid and oh.norrarixid = cr.houseid order by cl.employeename"
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        Dim p As New employeeLeave(Nothing, rd.Item("credit"))
                        response.Add(p)
                    End While
                    Return response
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectemployeecredits(ByVal vemployeeid As Integer) As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from employeecredits cr,employees cl,norrarixs oh,projects om where cr.employeeid = cl.employeeid and oh.projectid = om.projectid and oh.norrarixid = cr.houseid and cr.employeeid = @pemployeeid order by cl.employeename"
                    .Parameters.AddWithValue("@pemployeeid", vemployeeid)
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        Dim p As New employeeLeave(Nothing, rd.Item("credit"))
                        response.Add(p)
                    End While
                    Return response
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes the four arguments to transferemployeecredit: the credit amount, the from and to
    ''' house ids, and the employee id. It returns True after the call. It returns False on error,
    ''' and also when connect() fails, because the function then ends without a Return.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As Short, ByVal vhouseFrom As Integer, ByVal vhouseTo As Integer, ByVal clID As Integer) As Boolean
        Dim vEdit As New MySqlCommand
        Try
            If connect() Then
                With vEdit
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transferemployeecredit"
                    .Parameters.AddWithValue("phouseFrom", vhouseFrom)
                    .Parameters.AddWithValue("phouseTo", vhouseTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pemployeeid", clID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If vEdit.Connection IsNot Nothing Then vEdit.Connection.Close()
            vEdit.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sets NoOfDays to RefDays on every row of employeeLeavedays, because the UPDATE has no WHERE
    ''' clause; selectDepositDays reads the value back. It returns 1 on completion, and 0 after a
    ''' message box on error or when connect() fails.
    ''' </summary>
    Public Function UpdateDepositDays(ByVal RefDays As Integer) As Integer
        Dim updateCredit As New MySqlCommand
        Try
            If connect() Then
                With updateCredit
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "update employeeLeavedays set NoOfDays = @pNoOfDays"
                    .Parameters.AddWithValue("@pNoOfDays", RefDays)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Update Deposit Days")
        Finally
            If updateCredit.Connection IsNot Nothing Then updateCredit.Connection.Close()
            updateCredit.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Reads NoOfDays from employeeLeavedays and keeps the last row's value. Errors are swallowed.
    ''' A failure, an empty table and a stored 0 all return 0.
    ''' </summary>
    Public Function selectDepositDays() As Integer
        Dim selectCredit As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With selectCredit
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select NoOfDays from employeeLeavedays "
                    rd = .ExecuteReader()
                    Dim days As Integer
                    While rd.Read
                        days = rd.Item("NoOfDays")
                    End While
                    rd.Close()
                    Return days

                End With
            End If
        Catch ex As Exception
        Finally
            If selectCredit.Connection IsNot Nothing Then selectCredit.Connection.Close()
            selectCredit.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Sets RefundRequested to 1 on the employeeLeaves rows whose depositid equals depid. It
    ''' returns True after it runs. It returns False on error, and also when connect() fails, by
    ''' reaching End Function without a Return.
    ''' </summary>
    Public Function requestRefund(depid As Integer) As Boolean
        Dim updateCredit As New MySqlCommand
        Try
            If connect() Then
                With updateCredit
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "update employeeLeaves set RefundRequested = 1 where depositid = @pdepid"
                    .Parameters.AddWithValue("@pdepid", depid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If updateCredit.Connection IsNot Nothing Then updateCredit.Connection.Close()
            updateCredit.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Works like requestRefund but sets RefundApproved. It does not look at RefundRequested before
    ''' updating.
    ''' </summary>
    Public Function approveRefund(depid As Integer) As Boolean
        Dim updateCredit As New MySqlCommand
        Try
            If connect() Then
                With updateCredit
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "update employeeLeaves set RefundApproved = 1 where depositid = @pdepid"
                    .Parameters.AddWithValue("@pdepid", depid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If updateCredit.Connection IsNot Nothing Then updateCredit.Connection.Close()
            updateCredit.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Selects every employeeLeaves row whose DateStamp column equals 0. Each row is mapped with
    ''' employee, User and approver objects that hold only ids. Unlike the other readers, it fills
    ''' DateResumed from the row, and it sets Status and ExcuseType to empty strings.
    ''' </summary>
    Public Function selectDepositNotDateStamp1() As ArrayList
        Dim vinvoicelist As New MySqlCommand
        Try
            If connect() Then
                With vinvoicelist
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Only Notes is guarded here. A DBNull in NoOfDays, LeaveDate, LeaveEnd,
                    ' DateResumed or DateStamp fails to convert to its typed parameter, which
                    ' sends the read to the message box and returns Nothing.
                    .CommandText = "select * from employeeLeaves where DateStamp = 0"
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader()
                    Dim response As New ArrayList
                    While rd.Read()
                        Dim p As New employeeLeave(rd.Item("employeeLeaveid"),
                                                   New employee(rd.Item("EmployeeID"), "", "", "", "", "", "", Nothing, Nothing, "", "", ""),
                                                   rd.Item("NoOfDays"),
                                                   rd.Item("LeaveDate"),
                                                   rd.Item("LeaveEnd"),
                                                   New User(rd.Item("userid")),
                                                   IIf(rd.Item("Notes") Is DBNull.Value, "", rd.Item("Notes")),
                                                   New employee(rd.Item("ApprovedByID")),
                                                   rd.Item("DateResumed"),
                                                   rd.Item("DateStamp"),
                                                   "",
                                                   "")
                        response.Add(p)
                    End While
                    rd.Close()
                    Return response
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If vinvoicelist.Connection IsNot Nothing Then vinvoicelist.Connection.Close()
            vinvoicelist.Dispose()
        End Try
        Return Nothing
    End Function


End Class
