' Links one employee to one allowance with an amount, a status text and a recurrent flag, and
' stores these links in MySQL through stored procedures. Each data method works the same way: when
' connect() returns True it points a new stored-procedure command at the shared _cn connection,
' passes ids read from the employee and allowance objects, runs the command, and closes the
' connection and disposes the command in Finally. Callers must fill in employee and/or allowance
' before calling a method that reads their ids. The two select methods build fresh instances from
' result rows instead of changing this one.
Imports MySql.Data.MySqlClient

''' <summary>
''' Binary serialization also serializes the employee and allowance fields, so when they are set
''' their types must be serializable too.
''' </summary>
<Serializable()> _
Public Class employeeallowance
    'private members
    Private _employee As employee
    Private _allowance As allowance
    Private _allowanceamount As Decimal
    Private _status As String
    Private _recurrent As Boolean

    Public Property employee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property
    Public Property allowanceamount() As Decimal
        Get
            Return _allowanceamount
        End Get
        Set(ByVal value As Decimal)
            _allowanceamount = value
        End Set
    End Property
    Public Property allowance() As allowance
        Get
            Return _allowance
        End Get
        Set(ByVal value As allowance)
            _allowance = value
        End Set
    End Property
    Public Property allowanceStatus() As String
        Get
            Return _status
        End Get
        Set(ByVal value As String)
            _status = value
        End Set
    End Property
    Public Property Recurrent() As Boolean
        Get
            Return _recurrent
        End Get
        Set(ByVal value As Boolean)
            _recurrent = value

        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New employeeallowance() gives an empty instance with amount
    ''' 0, status "" and Recurrent False, which is enough for calls that only need ids set
    ''' afterwards.
    ''' </summary>
    Public Sub New(Optional ByVal pemployee As employee = Nothing, Optional ByVal pallowance As allowance = Nothing, Optional ByVal pallowanceamount As Decimal = 0, Optional pStatus As String = "", Optional pRecurrent As Boolean = False)
        _employee = pemployee
        _allowance = pallowance
        _allowanceamount = pallowanceamount
        Recurrent = pRecurrent
        Me.allowanceStatus = pStatus
    End Sub
    ''' <summary>
    ''' Inserts one link and returns True only when connect() succeeded and the procedure ran. It
    ''' returns False when connect() fails or anything throws, for example a Nothing employee or
    ''' allowance; only in the throwing case is the message shown.
    ''' </summary>
    Function addemployeeallowance() As Boolean
        Dim _cmd As New MySqlCommand
        Dim textInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeallowances"
                    ' Parameter names must match the stored procedure's parameter names, since
                    ' values are bound by name.
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pallowanceid", Me.allowance.allowanceid)
                    .Parameters.AddWithValue("pallowanceamount", allowanceamount)
                    .Parameters.AddWithValue("pallowancestatus", allowanceStatus)
                    .Parameters.AddWithValue("pRecurrent", Recurrent)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after Return True as well. If connect() returned False, Connection was
            ' never assigned, so there is nothing to close.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns the links for Me.employee.employeeid as an ArrayList of employeeallowance. It gives
    ''' an empty list when there are no rows and Nothing when connect() fails or any error occurs,
    ''' because the Catch is empty and execution falls through to Return Nothing.
    ''' </summary>
    Function selectemployeeallowance() As ArrayList
        Dim _cmd As New MySqlCommand
        Dim _dr As MySqlDataReader
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeallowances"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    _dr = .ExecuteReader
                End With

                Dim _list As New ArrayList
                Dim pemployeeallowance As employeeallowance
                While _dr.Read
                    ' Each row becomes a partial employee with only id, first, last and middle
                    ' name, department name (dept id 0) and pay grade id; every other argument is
                    ' a blank, MinValue, Nothing, False or the literal "ON DUTY". The allowance
                    ' gets only id and name. A column missing from the result, or a NULL value
                    ' that cannot convert to the constructor's parameter type, throws, and the
                    ' whole call then returns Nothing.
                    pemployeeallowance = New employeeallowance(
                                New employee((_dr.Item("employeeid")), (_dr.Item("employeename")), "", "", "", "", "", New dept(0, (_dr.Item("deptname"))), Nothing, "", (_dr.Item("employeeLastName")), (_dr.Item("employeeMiddleName")), "", "", "", "", "", "", DateTime.MinValue, DateTime.MinValue, Nothing, Nothing, Nothing, New paygrade((_dr.Item("PayGradeID"))), Nothing, DateTime.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, DateTime.MinValue, "", DateTime.MinValue, Nothing, "", Nothing, "", False,
                            False, "", "", "", "", "", False, False),
                            New allowance((_dr.Item("allowanceid")), (_dr.Item("allowancename")), False, 0),
                            (_dr.Item("allowanceamount")), (_dr.Item("allowancestatus")), (_dr.Item("recurrent")))
                    _list.Add(pemployeeallowance)
                End While
                ' The reader is closed before returning so the connection can be closed in
                ' Finally.
                _dr.Close()
                Return _list
            End If
        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectemployeeallowance, but no employee filter is passed, so the
    ''' employee field need not be set.
    ''' </summary>
    Function selectAllemployeeallowance() As ArrayList
        Dim _cmd As New MySqlCommand
        Dim _dr As MySqlDataReader
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllemployeeallowances"
                    _dr = .ExecuteReader
                End With

                Dim _list As New ArrayList
                Dim pemployeeallowance As employeeallowance
                While _dr.Read
                    pemployeeallowance = New employeeallowance(
                                New employee((_dr.Item("employeeid")), (_dr.Item("employeename")), "", "", "", "", "", New dept(0, (_dr.Item("deptname"))), Nothing, "", (_dr.Item("employeeLastName")), (_dr.Item("employeeMiddleName")), "", "", "", "", "", "", DateTime.MinValue, DateTime.MinValue, Nothing, Nothing, Nothing, New paygrade((_dr.Item("PayGradeID"))), Nothing, DateTime.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, DateTime.MinValue, "", DateTime.MinValue, Nothing, "", Nothing, "", False,
                            False, "", "", "", "", "", False, False),
                            New allowance((_dr.Item("allowanceid")), (_dr.Item("allowancename")), False, 0),
                            (_dr.Item("allowanceamount")), (_dr.Item("allowancestatus")), (_dr.Item("recurrent")))
                    _list.Add(pemployeeallowance)
                End While
                _dr.Close()
                Return _list
            End If
        Catch ex As Exception

        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the link identified by the employee id and allowance id with the current amount,
    ''' status and Recurrent values. Unlike the add method, errors return False without a message.
    ''' </summary>
    Function editemployeeallowance() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeallowance"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pallowanceid", Me.allowance.allowanceid)
                    .Parameters.AddWithValue("pallowanceamount", allowanceamount)
                    .Parameters.AddWithValue("pallowancestatus", allowanceStatus)
                    .Parameters.AddWithValue("pRecurrent", Recurrent)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends only the allowance id and status, so only allowance needs to be set here and employee
    ''' may be Nothing. Errors return False silently.
    ''' </summary>
    Function editAllemployeeallowanceStatus() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editAllEmployeeallowanceStatus"
                    .Parameters.AddWithValue("pallowanceid", Me.allowance.allowanceid)
                    .Parameters.AddWithValue("pallowancestatus", allowanceStatus)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reports success as an Integer: 1 after the procedure runs, and 0 when connect() fails or an
    ''' error occurs. In the error case an exclamation message box is shown first.
    ''' </summary>
    Function deleteemployeeallowance() As Integer
        Dim _cmd As New MySqlCommand
        Try
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeallowance"
                    .Parameters.AddWithValue("pemployeeid", Me.employee.employeeid)
                    .Parameters.AddWithValue("pallowanceid", Me.allowance.allowanceid)

                    .ExecuteNonQuery()
                End With
                ' The value is 1 whether or not any row matched, because the row count from
                ' ExecuteNonQuery is discarded.
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
