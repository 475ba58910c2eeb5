' Links one projecttask to one employee and runs the database calls for that pairing. Add, edit
' and delete pass the task's TaskId and the employee's employeeid to stored procedures. The select
' methods run a procedure or a built query and turn every row into a new projecttaskTeam. The
' task, employee, norrarix and client objects on each result hold only the columns that query
' returns. Each method builds and disposes its own MySqlCommand on _cn and closes that connection
' in Finally. Task- and project-keyed calls need projecttask set first, employee-keyed calls need
' myemployee, and selectTasks needs neither.
Imports MySql.Data.MySqlClient
Public Class projecttaskTeam
    ''' <summary>
    ''' Read by add, edit, delete and the task- and project-keyed selects. The default constructor
    ''' leaves it Nothing, and those calls then throw inside Try and report failure through a
    ''' message box.
    ''' </summary>
    Private _projecttask As projecttask
    ''' <summary>
    ''' Read through myemployee by add, edit, delete and selectEmployeeTasks.
    ''' </summary>
    Private _employee As employee

    Public Property projecttask() As projecttask
        Get
            Return _projecttask
        End Get
        Set(ByVal value As projecttask)
            _projecttask = value
        End Set
    End Property

    Public Property myemployee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property

    Sub New(Optional pprojecttask As projecttask = Nothing, Optional pemployee As employee = Nothing)
        _projecttask = pprojecttask
        _employee = pemployee
    End Sub
    ''' <summary>
    ''' Because the command is new on each call, no parameters need clearing; only pprojecttaskid
    ''' and pemployeeid are sent.
    ''' </summary>
    Public Function addprojecttaskTeam() As Boolean
        Dim myTextInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addprojecttaskTeam"
                    .Parameters.AddWithValue("pprojecttaskid", _projecttask.TaskId)
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .ExecuteNonQuery()
                    _cm.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ' Reached only when connect() returns False, after Finally has run; the function then ends
        ' with the Boolean default False.
        _cm.Cancel()

    End Function
#Region "edit"

    ''' <summary>
    ''' Sends the same two keys as addprojecttaskTeam and nothing else.
    ''' </summary>
    Public Function editprojecttaskTeam() As Boolean
        Dim myTextInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editprojecttaskTeam"
                    .Parameters.AddWithValue("pprojecttaskid", _projecttask.TaskId)

                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)
                    .ExecuteNonQuery()
                    _cm.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        _cm.Cancel()

    End Function
#End Region
#Region "selectmappedemployees"
    ''' <summary>
    ''' Wraps each matching row's taskid and employeeid in bare projecttask and employee objects. A
    ''' failure, including a Nothing sql failing at Trim, shows the message and returns Nothing.
    ''' </summary>
    Public Function searchemployee(sql As String) As ArrayList

        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    Dim and1 As String = ""
                    Dim and2 As String = ""
                    Dim myquery As String = ""

                    .Connection = _cn ' Use the connection object here
                    ' Columns tested for each word; more names are ORed within each word's
                    ' parentheses.
                    Dim str As String() = {"projecttask"}

                    Dim n As Integer = 0
                    ' Extra spaces are dropped. Only an empty search text gives an empty word,
                    ' whose pattern "%%" matches every non-null value.
                    For Each s As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        myquery += and1
                        and2 = ""
                        For Each st As String In str
                            myquery += and2
                            myquery += st & " like @p" & n
                            and2 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & n, "%" & s & "%")
                        n += 1
                        and1 = ") or ("
                    Next
                    ' For "x y" the text becomes select * from employees where ((projecttask like
                    ' @p0) or (projecttask like @p1)), with @p0 = %x% and @p1 = %y%, so any word
                    ' matching is enough.
                    myquery = "select * from employees where ((" & myquery & "))"
                    _cm.CommandText = myquery
                    _cm.CommandType = System.Data.CommandType.Text

                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = _cm.ExecuteReader
                    While dr.Read
                        ' Only the two key columns are read, so every other field of the task and
                        ' employee keeps its constructor default.
                        Dim emp As New projecttaskTeam(New projecttask(dr("taskid")),
                                                        New employee(dr("employeeid")))
                        mylist.Add(emp)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing


    End Function
#End Region
#Region "select"
    ''' <summary>
    ''' Lists the employees on the task given by projecttask.TaskId. An empty result gives an empty
    ''' list; a failure shows a message and returns Nothing.
    ''' </summary>
    Public Function selectprojecttaskTeam() As ArrayList
        Dim dr As MySqlDataReader

        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTaskEmployees"
                    .Parameters.AddWithValue("ptaskid", projecttask.TaskId)

                    dr = .ExecuteReader

                    Dim mylist As New ArrayList
                    While dr.Read
                        ' Only employeeid, employeename and employeeLastName fill the employee;
                        ' the remaining arguments are empty strings and Nothing.
                        Dim employeetask As New projecttaskTeam(New projecttask(dr("taskid")),
                                                            New employee(dr("employeeid"), dr("employeename"),
                                                                         "", "", "", "", "", Nothing, Nothing, dr("employeeLastName")))

                        mylist.Add(employeetask)


                    End While


                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' The project id sent to the procedure is projecttask.Norrarix.norrarixid, so Norrarix
    ''' must be set on projecttask.
    ''' </summary>
    Public Function selectprojectEmployeetasks() As ArrayList
        Dim dr As MySqlDataReader

        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectProjectEmployeeTasks"
                    .Parameters.AddWithValue("pProjectID", projecttask.Norrarix.norrarixid)

                    ' Each row fills taskName, taskStart, taskEnd and percentComplete on the task,
                    ' with a fixed 0 between taskEnd and percentComplete, as in the other
                    ' task-reading selects.
                    dr = .ExecuteReader

                    Dim mylist As New ArrayList
                    While dr.Read
                        ' The norrarix attached to each row is a new default instance, not the
                        ' project that was queried.
                        Dim employeetask As New projecttaskTeam(New projecttask(dr("taskid"), New norrarix, dr("taskName"), dr("taskStart"), dr("taskEnd"), 0, dr("percentComplete")),
                                                            New employee(dr("employeeid"), dr("employeename"),
                                                                         "", "", "", "", "", Nothing, Nothing, dr("employeeLastName")))

                        mylist.Add(employeetask)


                    End While


                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists every task linked to myemployee.employeeid, so myemployee must be set before the call.
    ''' </summary>
    Public Function selectEmployeeTasks() As ArrayList
        Dim dr As MySqlDataReader

        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeTasks"
                    .Parameters.AddWithValue("pemployeeid", myemployee.employeeid)

                    dr = .ExecuteReader

                    Dim mylist As New ArrayList
                    While dr.Read
                        ' This norrarix gets the real Norrarixid, a client built with id 0 and
                        ' only clientname, and the HouseBillofLading text. The task start is
                        ' passed as Nothing, so only taskEnd is kept.
                        Dim employeetask As New projecttaskTeam(New projecttask(dr("taskid"), New norrarix(dr("Norrarixid"), New client(0, dr("clientname")), "", Nothing, dr("HouseBillofLading")), dr("taskname"), Nothing, dr("taskEnd"), 0, dr("percentComplete")),
                                                            New employee(dr("employeeid"), dr("employeeName"),
                                                                         "", "", "", "", "", Nothing, Nothing, "", dr("employeeLastName"), dr("employeeMiddleName"), "", "", "", dr("EmployeeStatus")))

                        mylist.Add(employeetask)


                    End While


                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists the tasks on one house bill of lading, keyed by projecttask.Norrarix.norrarixid.
    ''' </summary>
    Public Function selectBLTasks() As ArrayList
        Dim dr As MySqlDataReader

        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLTasks"
                    .Parameters.AddWithValue("pHouseID", projecttask.Norrarix.norrarixid)

                    ' As in selectEmployeeTasks, the task start is Nothing; the client on each
                    ' norrarix is also left Nothing.
                    dr = .ExecuteReader

                    Dim mylist As New ArrayList
                    While dr.Read
                        ' Each result's norrarix carries the bill of lading text but has id 0.
                        Dim employeetask As New projecttaskTeam(New projecttask(dr("taskid"), New norrarix(0, Nothing, "", Nothing, dr("HouseBillofLading")), dr("taskname"), Nothing, dr("taskEnd"), 0, dr("percentComplete")),
                                                            New employee(dr("employeeid"), dr("employeeName"),
                                                                         "", "", "", "", "", Nothing, Nothing, dr("employeeLastName")))

                        mylist.Add(employeetask)


                    End While


                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' selectPendingTasks takes no parameters, so neither projecttask nor myemployee needs to be
    ''' set.
    ''' </summary>
    Public Function selectTasks() As ArrayList
        Dim dr As MySqlDataReader

        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingTasks"

                    dr = .ExecuteReader

                    Dim mylist As New ArrayList
                    While dr.Read
                        ' projecttitle goes into the norrarix slot that selectEmployeeTasks
                        ' fills with HouseBillofLading. The empty arguments after taskname use the
                        ' constructor's defaults.
                        Dim employeetask As New projecttaskTeam(New projecttask(dr("taskid"), New norrarix(dr("Norrarixid"), New client(0, dr("clientname")), "", Nothing, dr("projecttitle")), dr("taskname"),, , 0, dr("percentComplete")),
                                                            New employee(dr("employeeid"), "",
                                                                         "", "", "", "", "", Nothing, Nothing))

                        mylist.Add(employeetask)


                    End While


                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing

    End Function
#End Region
    ''' <summary>
    ''' Returns 1 when the procedure runs and 0 when it throws, showing an exclamation message; if
    ''' connect() returns False the Integer default 0 is returned.
    ''' </summary>
    Public Function deleteprojecttaskTeam() As Integer
        Dim _cm As New MySqlCommand
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteprojecttaskTeam"
                    .Parameters.AddWithValue("pprojecttaskid", _projecttask.TaskId)
                    .Parameters.AddWithValue("pemployeeId", myemployee.employeeid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function


End Class
