' Represents leave days an employee carries forward up to an end date, and stores, lists, edits
' and deletes those records in MySQL. Each method opens the shared _cn connection through
' connect(), runs a stored procedure or inline SQL, and closes the connection in Finally. Errors
' are shown with MsgBox and reported as False, 0 or Nothing. A separate method reads a single
' threshold number from its own table.
Imports MySql.Data.MySqlClient

<Serializable>
Public Class LeaveDaysCarriedForward
    Private _LeaveDaysCarriedForwardid As Integer
    Public Property LeaveDaysCarriedForwardid() As Integer
        Get
            Return Me._LeaveDaysCarriedForwardid
        End Get
        Set(ByVal value As Integer)
            Me._LeaveDaysCarriedForwardid = value
        End Set
    End Property
    Private _Employee As employee
    Public Property Employee() As employee
        Get
            Return Me._Employee
        End Get
        Set(ByVal value As employee)
            Me._Employee = value
        End Set
    End Property
    Private _EndDate As DateTime
    Public Property EndDate() As DateTime
        Get
            Return Me._EndDate
        End Get
        Set(ByVal value As DateTime)
            Me._EndDate = value
        End Set
    End Property
    Private _Days As Integer
    Public Property Days() As Integer
        Get
            Return Me._Days
        End Get
        Set(ByVal value As Integer)
            Me._Days = value
        End Set
    End Property

    ''' <summary>
    ''' Optional Integer and Date parameters defaulting to Nothing become 0 and Date.MinValue, so
    ''' New LeaveDaysCarriedForward() has id 0 and no employee; Employee must be set before add or
    ''' edit, which read Employee.employeeid.
    ''' </summary>
    Sub New(
                    Optional ByVal pLeaveDaysCarriedForwardid As Integer = Nothing,
                    Optional ByVal pEmployee As employee = Nothing,
                    Optional ByVal pEndDate As Date = Nothing,
                   Optional ByVal pDays As Integer = Nothing)

        LeaveDaysCarriedForwardid = pLeaveDaysCarriedForwardid
        Employee = pEmployee
        EndDate = pEndDate
        Days = pDays

    End Sub
    ''' <summary>
    ''' The record id is not passed; only employee, end date and days go to
    ''' addLeaveDaysCarriedForward. True means the call ran; False means an exception or a failed
    ''' connect().
    ''' </summary>
    Public Function addLeaveDaysCarriedForward() As Boolean
        Dim cmd As New MySqlCommand
        Dim NfoProvider = New System.Globalization.CultureInfo("en-US", False)
        Dim TxtInfo = NfoProvider.TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addLeaveDaysCarriedForward"
                    .Parameters.AddWithValue("pEmployeeId", Employee.employeeid)
                    .Parameters.AddWithValue("pEndDate", EndDate)
                    .Parameters.AddWithValue("pDays", Days)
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
        Return False
    End Function
    Public Function selectLeaveDaysCarriedForward() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The inner join drops carry-forward rows whose employee id has no matching
                    ' employee row, and there is no filter, so every employee's records come back.
                    .CommandText = "select * from leavedayscarriedforwards cf inner join employees em on (cf.employeeId = em.employeeid)"
                    dr = .ExecuteReader
                    Dim LeavedayscarriedforwardList As New ArrayList
                    While dr.Read
                        ' The employee is built from its id and name parts only; the run of empty
                        ' arguments skips the constructor's intervening optional parameters so the
                        ' last and middle names land in their later positions.
                        Dim LeavedayscarriedforwardListitem As New LeaveDaysCarriedForward(
                                                CInt(dr.Item("CarryForwardid")),
                                                New employee(CInt(dr.Item("EmployeeId")), dr.Item("EmployeeName"),,,,,,,, ,
                                                         dr.Item("EmployeeLastName"), dr.Item("EmployeeMiddleName")),
                                                CDate(dr.Item("EndDate")),
                                                CInt(dr.Item("Days")))

                        LeavedayscarriedforwardList.Add(LeavedayscarriedforwardListitem)
                    End While
                    dr.Close()
                    Return LeavedayscarriedforwardList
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
    ''' Returns 1 or 0 instead of a Boolean; 1 only means the procedure ran, since ExecuteNonQuery's
    ''' affected-row count is discarded, so an id matching no row still gives 1.
    ''' </summary>
    Public Function editLeaveDaysCarriedForward() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editLeaveDaysCarriedForward"
                    .Parameters.AddWithValue("pCarriedForwardid", LeaveDaysCarriedForwardid)
                    .Parameters.AddWithValue("pEmployeeId", Employee.employeeid)
                    .Parameters.AddWithValue("pEndDate", EndDate)
                    .Parameters.AddWithValue("pDays", Days)

                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Deletes by this object's own LeaveDaysCarriedForwardid, so the instance must carry a stored
    ''' id, such as one from selectLeaveDaysCarriedForward; with the default 0 the statement runs
    ''' against id 0 and still returns 1.
    ''' </summary>
    Public Function deleteLeaveDaysCarriedForward() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from leavedayscarriedforwards where CarryForwardId = @CarryForwardId"
                    .Parameters.AddWithValue("@CarryForwardId", LeaveDaysCarriedForwardid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Reads the threshold from its own table; the local Days hides the Days property inside this
    ''' method.
    ''' </summary>
    Public Function selectUnEndDateLeaveDaysCarriedForward() As Integer
        Dim Days As Integer
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from EndDateLeaveDaysCarriedForwardthreshhold"
                    dr = .ExecuteReader
                    ' Each row overwrites Days, so with several rows the last one read wins; with
                    ' no rows, Days keeps its default 0.
                    While dr.Read
                        Days = dr.Item("EndDateLeaveDaysCarriedForwardthreshhold")
                    End While
                    dr.Close()
                    Return Days
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing converted to Integer is 0, so an error, an empty table and a failed
            ' connect() all return 0 and cannot be told apart by the caller.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
