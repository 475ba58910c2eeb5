' Represents one task of a norrarix project and moves it to and from a MySQL database through
' stored procedures. Each data method calls connect(), builds a MySqlCommand on the shared _cn,
' passes this instance's own property values as parameters, and lets _cn be closed before it
' returns. Read methods turn each result row into a new projecttask through the constructor, so
' TaskName and TaskType come back uppercased and a null taskStart is replaced by a fixed fallback
' date. Most methods read Norrarix.norrarixid, so Norrarix must be set first;
' selectprojecttaskByTaskID and deleteprojecttask need only TaskId, and selectGanttTask needs
' nothing. Errors are shown in a message box and turned into 0 or Nothing rather than rethrown.
Imports System.Globalization

#Region "Project Task Class"
''' <summary>
''' Serializing a task also serializes its norrarix, accountItem and account, so those types must
''' be serializable as well or the call throws SerializationException.
''' </summary>
<Serializable()>
Public Class projecttask
    ''' <summary>
    ''' Stays 0 until set; the select methods fill it from the taskid column, and editprojecttask
    ''' and deleteprojecttask send it to pick the row.
    ''' </summary>
    Private _taskid As Integer
    ''' <summary>
    ''' Exposed as Norrarix; its norrarixid is the key sent by addprojecttask, editprojecttask and
    ''' most select methods, so it is Nothing only on tasks where those methods must not be called.
    ''' </summary>
    Private _project As norrarix
    Private _cost As Decimal
    ''' <summary>
    ''' Written only by the TaskName setter, so it always holds an uppercased value once the
    ''' constructor has run.
    ''' </summary>
    Private _taskname As String
    Private _taskEnd As Date
    Private _actualCost As Decimal
    Private _hourlyRate As Decimal
    ''' <summary>
    ''' Held as Decimal, but the constructor takes duration as an Integer, so values passed through
    ''' New are always whole numbers.
    ''' </summary>
    Private _duration As Decimal
    Private _taskStart As Date
    Private _percentComplete As Decimal
    Private _accountItem As accountItem
    Private _account As account
    ''' <summary>
    ''' Starts as an empty string, so the TaskType getter, which does not uppercase on read, returns
    ''' "" rather than Nothing before the setter runs.
    ''' </summary>
    Private _taskType As String = ""

    Public Property Account() As account
        Get
            Return _account
        End Get
        Set(ByVal value As account)
            _account = value
        End Set
    End Property
    Public Property accountItem() As accountItem
        Get
            Return _accountItem
        End Get
        Set(ByVal value As accountItem)
            _accountItem = value
        End Set
    End Property
    Public Property TaskId() As Integer
        Get
            Return _taskid
        End Get
        Set(ByVal value As Integer)
            _taskid = value
        End Set
    End Property

    ''' <summary>
    ''' Read by most data methods for norrarixid; tasks built by selectGanttTask leave it Nothing.
    ''' </summary>
    Public Property Norrarix() As norrarix
        'container for projecttask
        Get
            Return _project
        End Get
        Set(ByVal value As norrarix)
            _project = value
        End Set
    End Property

    ''' <summary>
    ''' Uppercases with the current culture on both write and read, e.g. setting "Paint walls"
    ''' stores and returns "PAINT WALLS". Assigning Nothing throws NullReferenceException from
    ''' ToUpper.
    ''' </summary>
    Public Property TaskName() As String
        Get
            Return _taskname.ToUpper
        End Get
        Set(ByVal value As String)
            _taskname = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Uppercases only on write, with the current culture; assigning Nothing throws
    ''' NullReferenceException from ToUpper.
    ''' </summary>
    Public Property TaskType() As String
        Get
            Return _taskType
        End Get
        Set(ByVal value As String)
            _taskType = value.ToUpper
        End Set
    End Property

    Public Property taskEnd() As Date
        Get
            Return _taskEnd
        End Get
        Set(ByVal value As Date)
            _taskEnd = value
        End Set
    End Property
    Public Property cost() As Decimal
        Get
            Return _cost
        End Get
        Set(ByVal value As Decimal)
            _cost = value
        End Set
    End Property
    Public Property actualCost() As Decimal
        Get
            Return _actualCost
        End Get
        Set(ByVal value As Decimal)
            _actualCost = value
        End Set
    End Property
    Public Property hourlyRate() As Decimal
        Get
            Return _hourlyRate
        End Get
        Set(ByVal value As Decimal)
            _hourlyRate = value
        End Set
    End Property
    ''' <summary>
    ''' No unit or range is enforced here; the value is sent unchanged as pduration by
    ''' addprojecttask and editprojecttask.
    ''' </summary>
    Public Property duration() As Decimal
        Get
            Return _duration
        End Get
        Set(ByVal value As Decimal)
            _duration = value
        End Set
    End Property
    ''' <summary>
    ''' No range check is made, so any Decimal, including negatives or values above 100, is stored
    ''' and sent as ppercentComplete.
    ''' </summary>
    Public Property percentComplete() As Decimal
        Get
            Return _percentComplete
        End Get
        Set(ByVal value As Decimal)
            _percentComplete = value
        End Set
    End Property
    Public Property taskStart() As Date
        Get
            Return _taskStart
        End Get
        Set(ByVal value As Date)
            _taskStart = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New projecttask() gives id 0, no project, account or account
    ''' item, empty name and type, zero money and progress, and both dates at #12:00:00 AM#, which
    ''' is Date.MinValue. Because pduration is an Integer, a reader value of 2.5 is converted with
    ''' VB's banker's rounding to 2, and 3.5 to 4, before it becomes the Decimal duration.
    ''' </summary>
    Public Sub New(Optional ByVal pTaskId As Integer = 0,
                   Optional ByVal pproject As norrarix = Nothing,
                   Optional ByVal ptaskname As String = "",
                   Optional ByVal ptaskStart As Date = #12:00:00 AM#,
                   Optional ByVal ptaskEnd As Date = #12:00:00 AM#,
                   Optional ByVal pduration As Integer = 0,
                   Optional ByVal ppercentComplete As Decimal = 0.0D,
                   Optional ByVal pcost As Decimal = 0.0D,
                   Optional ByVal pactualCost As Decimal = 0.0D,
                   Optional ByVal phourlyRate As Decimal = 0.0D,
                   Optional ByVal paccountItem As accountItem = Nothing,
                   Optional ByVal pAccount As account = Nothing,
                   Optional ByVal pTaskType As String = "")

        ' Values go through the properties rather than the fields, so TaskName and TaskType are
        ' uppercased here; the order does not matter because no setter reads another property.
        TaskId = pTaskId
        Norrarix = pproject
        cost = pcost
        TaskName = ptaskname
        taskEnd = ptaskEnd
        actualCost = pactualCost
        hourlyRate = phourlyRate
        duration = pduration
        taskStart = ptaskStart
        percentComplete = ppercentComplete
        accountItem = paccountItem
        Account = pAccount
        TaskType = pTaskType

    End Sub
    ''' <summary>
    ''' Inserts this task through the addprojectTask procedure and returns -1 once the call
    ''' completes, or 0 when connect() fails or anything throws. The -1 is a fixed success flag, not
    ''' a row count or a new id, so TaskId is not updated with the stored task's id.
    ''' </summary>
    Public Function addprojecttask(emplID As Integer) As Decimal
        'create command to insert project task record
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Dim usCulture As New Globalization.CultureInfo("en-US", False)
        Dim usTextInfo As Globalization.TextInfo = usCulture.TextInfo
        ' A Return inside Try still runs Finally, so parameters are cleared, _cn is closed and the
        ' command disposed on the success, error and failed-connect paths alike.
        Try
            If connect() Then
                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addprojectTask"
                    ' Norrarix, Account and accountItem must all be set. If any is Nothing, the
                    ' NullReferenceException lands in the Catch, its message is shown and 0 is
                    ' returned with nothing inserted. Parameters reach the stored procedure by
                    ' name, so each name must match the procedure's own parameter name, while
                    ' their order here does not matter.
                    .Parameters.AddWithValue("pNorrarixid", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pcost", cost)
                    .Parameters.AddWithValue("ptaskname", TaskName)
                    .Parameters.AddWithValue("ptaskEnd", taskEnd)
                    .Parameters.AddWithValue("pactualCost", actualCost)
                    .Parameters.AddWithValue("phourlyRate", hourlyRate)
                    .Parameters.AddWithValue("pduration", duration)
                    .Parameters.AddWithValue("ptaskStart", taskStart)
                    .Parameters.AddWithValue("ppercentComplete", percentComplete)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pTaskType", TaskType)
                    .Parameters.AddWithValue("pEmployeeId", emplID)

                    ' The affected-row count from ExecuteNonQuery is discarded, so -1 is returned
                    ' even if the procedure stores nothing.
                    .ExecuteNonQuery()
                    Return -1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            sqlComm.Parameters.Clear()
            ' Connection is assigned only after connect() succeeds, so this check skips Close when
            ' connect() returned False.
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return 0
    End Function
    ''' <summary>
    ''' Loads the tasks selectNorrarixtask returns for this instance's Norrarix id. Each row gets a
    ''' new norrarix built from its Norrarixid, with HouseBilloflading as the fifth argument, plus
    ''' cost, actual cost and hourly rate; account, account item and task type keep their defaults.
    ''' Returns Nothing on a failed connect() or any error, so callers must check before iterating.
    ''' </summary>
    Public Function selectprojecttask() As ArrayList
        Try
            If connect() Then
                'create command to select project task
                Using sqlComm As New MySql.Data.MySqlClient.MySqlCommand
                    'add stored procedure
                    With sqlComm
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectNorrarixtask"
                        .Parameters.AddWithValue("pNorrarixId", Norrarix.norrarixid)
                        ' CommandBehavior.CloseConnection makes the connection close when this
                        ' reader is closed.
                        'execute select into reader
                        Using preader As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader(CommandBehavior.CloseConnection)
                        Dim projecttasks As New ArrayList

                        'loop through records
                        While preader.Read
                            ' Arguments are positional: after the two dates come taskduration as
                            ' pduration, then percentComplete, taskcost, taskactualCost and
                            ' hourlyRate. Only taskStart has a DBNull fallback, so a null in
                            ' taskEnd, taskduration or a money column fails its conversion, and
                            ' the Catch turns the whole call into Nothing.
                            Dim norrarixTask As New projecttask(preader.Item("taskid"), New norrarix(preader.Item("Norrarixid"), , , ,
                                   preader.Item("HouseBilloflading")),
                                   preader.Item("taskname"),
                                   IIf(preader.Item("taskStart") Is DBNull.Value, CDate("01/01/2000"), preader.Item("taskStart")),
                                   preader.Item("taskEnd"),
                                   preader.Item("taskduration"),
                                    preader.Item("percentComplete"),
                       preader.Item("taskcost"), preader.Item("taskactualCost"), preader.Item("hourlyRate"))

                            projecttasks.Add(norrarixTask)
                        End While
                        ' Returning inside the Using blocks disposes the reader first, and
                        ' CloseConnection makes that close _cn as well.
                        Return projecttasks
                        End Using
                    End With
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Norrarix Task Selection")
            Return Nothing
        Finally
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Fetches a task by this instance's TaskId alone. The loop overwrites norrarixTask on each
    ''' row, so if several rows come back the last one wins. With no rows the result is Nothing, the
    ''' same value a failed connect() or an error gives. Cost, actual cost and hourly rate are not
    ''' passed to the constructor, so they stay 0.
    ''' </summary>
    Public Function selectprojecttaskByTaskID() As projecttask
        Try
            If connect() Then
                'create command to select project task
                Using sqlComm As New MySql.Data.MySqlClient.MySqlCommand
                    'add stored procedure
                    With sqlComm
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectprojecttaskByTaskID"
                        .Parameters.AddWithValue("pTaskId", TaskId)
                        'execute select into reader
                        Using preader As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader(CommandBehavior.CloseConnection)
                        Dim norrarixTask As projecttask = Nothing
                        'loop through records
                        While preader.Read
                            norrarixTask = New projecttask(preader.Item("taskid"), New norrarix(preader.Item("Norrarixid"), , , ,
                                    preader.Item("HouseBilloflading")),
                                    preader.Item("taskname"),
                                IIf(preader.Item("taskStart") Is DBNull.Value, CDate("01/01/2000"), preader.Item("taskStart")),
                                    preader.Item("taskEnd"),
                                    preader.Item("taskduration"),
                                     preader.Item("percentComplete"))
                        End While
                        Return norrarixTask
                        End Using
                    End With
                End Using
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Norrarix Task Selection")
            Return Nothing
        Finally
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the tasks selectGanttTask returns; no parameters are sent, so no state on this
    ''' instance is needed. Each task carries only id, name, the two dates and duration, so
    ''' percentComplete and all money fields stay 0.
    ''' </summary>
    Public Function selectGanttTask() As ArrayList
        Dim preader As MySql.Data.MySqlClient.MySqlDataReader
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                'create command to select project task

                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectGanttTask"

                    'execute select into reader
                    preader = .ExecuteReader()
                    Dim projecttasks As New ArrayList

                    'loop through records
                    While preader.Read
                        ' No project is built for these rows, so Norrarix stays Nothing. Any
                        ' method here that reads Norrarix.norrarixid throws when called on one
                        ' of these tasks.
                        Dim norrarixTask As New projecttask(preader.Item("taskID"), Nothing,
                               preader.Item("taskname"),
                               IIf(preader.Item("taskStart") Is DBNull.Value, CDate("01/01/2000"), preader.Item("taskStart")),
                               preader.Item("taskEnd"),
                               preader.Item("taskduration"))

                        projecttasks.Add(norrarixTask)
                    End While
                    ' The reader is closed before returning, and the Finally then closes _cn,
                    ' since this reader was opened without CloseConnection.
                    preader.Close()
                    Return projecttasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Norrarix Task Selection")
            Return Nothing
        Finally
            ' Runs after the Return above too, so _cn is closed whether a list, Nothing or an
            ' error comes back.
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Overload that sends this task's project id and TaskId together with the employee id, so
    ''' Norrarix must be set before calling.
    ''' </summary>
    Public Function selectprojecttask(empID As Integer) As ArrayList
        Dim preader As MySql.Data.MySqlClient.MySqlDataReader
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                'create command to select project task

                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectnorrarixtaskEmployee"
                    ' The project id goes under the name pHouseId, which must match
                    ' selectnorrarixtaskEmployee's own parameter, unlike the pNorrarixid name
                    ' addprojecttask uses.
                    .Parameters.AddWithValue("pHouseId", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pEmployeeID", empID)
                    .Parameters.AddWithValue("pTaskID", TaskId)

                    'execute select into reader
                    preader = .ExecuteReader()
                    Dim projecttasks As New ArrayList

                    'loop through records
                    While preader.Read
                        ' Rows map to tasks the same way as in the parameterless
                        ' selectprojecttask, including cost, actual cost and hourly rate.
                        Dim norrarixTask As New projecttask(preader.Item("taskid"), New norrarix(preader.Item("Norrarixid"), , , ,
                       preader.Item("Housebilloflading")),
                              preader.Item("taskname"),
                              IIf(preader.Item("taskStart") Is DBNull.Value, CDate("01/01/2000"), preader.Item("taskStart")),
                              preader.Item("taskEnd"), preader.Item("taskduration"),
                               preader.Item("percentComplete"),
                       preader.Item("taskcost"), preader.Item("taskactualCost"), preader.Item("hourlyRate"))


                        projecttasks.Add(norrarixTask)
                    End While
                    preader.Close()
                    Return projecttasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Norrarix Task Selection")
            Return Nothing
        Finally
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' actualCost and hourlyRate are not read, so they stay 0 on each task, and the norrarix gets
    ''' only its id. Norrarix must be set on this instance because its id is what gets sent.
    ''' </summary>
    Public Function selectTaskByProjectID(prjID As Integer) As ArrayList
        Dim preader As MySql.Data.MySqlClient.MySqlDataReader
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                'create command to select project task

                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTaskByProjectID"
                    ' The key comes from Norrarix.norrarixid, not from the method's argument.
                    .Parameters.AddWithValue("pProjectId", Norrarix.norrarixid)

                    'execute select into reader
                    preader = .ExecuteReader()
                    Dim projecttasks As New ArrayList

                    'loop through records
                    While preader.Read
                        Dim norrarixTask As New projecttask(preader.Item("taskid"), New norrarix(preader.Item("Norrarixid")),
                              preader.Item("taskname"),
                              IIf(preader.Item("taskStart") Is DBNull.Value, CDate("01/01/2000"), preader.Item("taskStart")),
                              preader.Item("taskEnd"), preader.Item("taskduration"),
                               preader.Item("percentComplete"), preader.Item("taskcost"))

                        projecttasks.Add(norrarixTask)
                    End While
                    preader.Close()
                    Return projecttasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Norrarix Task Selection")
            Return Nothing
        Finally
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists tasks through selectemployeetask. The number sent as pemployeeId is whatever
    ''' Norrarix.norrarixid holds, so Norrarix must be set to an object carrying the wanted value.
    ''' Each row's norrarix is built from Norrarixid and ProjectTitle, and cost, actual cost and
    ''' hourly rate are read as in selectprojecttask.
    ''' </summary>
    Public Function selectemployeetasks() As ArrayList
        Dim preader As MySql.Data.MySqlClient.MySqlDataReader
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                'create command to select project task

                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeetask"
                    .Parameters.AddWithValue("pemployeeId", Norrarix.norrarixid)

                    'execute select into reader
                    preader = .ExecuteReader()
                    Dim projecttasks As New ArrayList

                    'loop through records
                    While preader.Read
                        Dim norrarixTask As New projecttask(preader.Item("taskid"), New norrarix(preader.Item("Norrarixid"), preader.Item("ProjectTitle")),
                              preader.Item("taskname"),
                             IIf(preader.Item("taskStart") Is DBNull.Value, CDate("01/01/2000"), preader.Item("taskStart")),
                              preader.Item("taskEnd"), preader.Item("taskduration"),
                               preader.Item("percentComplete"), preader.Item("taskcost"), preader.Item("taskactualCost"), preader.Item("hourlyRate"))

                        projecttasks.Add(norrarixTask)
                    End While
                    preader.Close()
                    Return projecttasks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Norrarix Task Selection")
            Return Nothing
        Finally
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectprojecttaskbyid() As ArrayList
        Dim preader As MySql.Data.MySqlClient.MySqlDataReader
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectByTaskid"
                    ' Norrarix must be set; if it is Nothing the exception is caught, shown, and
                    ' Nothing is returned.
                    .Parameters.AddWithValue("pprojectid", Norrarix.norrarixid)
                    preader = .ExecuteReader()
                    Dim projecttasks As New ArrayList

                    While preader.Read
                    End While
                    preader.Close()
                    Return projecttasks
                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends Norrarix.norrarixid as pprojectid, so Norrarix must be set; a failed connect() or any
    ''' error gives Nothing.
    ''' </summary>
    Public Function selectprojecttaskObj() As projecttask
        Dim preader As MySql.Data.MySqlClient.MySqlDataReader
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpayrollcostbyempid"

                    .Parameters.AddWithValue("pprojectid", Norrarix.norrarixid)

                    preader = .ExecuteReader()
                    Dim foundTask As New projecttask
                    While preader.Read
                        foundTask = New projecttask
                    End While

                    'close reader
                    preader.Close()
                    Return foundTask

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally

            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 when the procedure runs without an error, even if ptaskid matches no row. In a
    ''' Decimal function Return Nothing yields 0, so a thrown error and a failed connect() both give
    ''' 0. Norrarix, Account and accountItem must be set, as in addprojecttask.
    ''' </summary>
    Public Function editprojecttask(emplID As Integer) As Decimal
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editprojecttask"

                    .Parameters.AddWithValue("pprojectid", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pcost", cost)
                    .Parameters.AddWithValue("ptaskname", TaskName)
                    .Parameters.AddWithValue("ptaskEnd", taskEnd)
                    .Parameters.AddWithValue("pactualCost", actualCost)
                    .Parameters.AddWithValue("phourlyRate", hourlyRate)
                    .Parameters.AddWithValue("pduration", duration)
                    .Parameters.AddWithValue("ptaskStart", taskStart)
                    .Parameters.AddWithValue("ppercentComplete", percentComplete)

                    ' TaskId is the one value addprojecttask does not send, and it decides which
                    ' stored task is changed, so it must already hold that task's id, for example
                    ' one loaded by a select method.
                    .Parameters.AddWithValue("ptaskid", TaskId)
                    .Parameters.AddWithValue("pAccountId", Account.accountId)
                    .Parameters.AddWithValue("paccountItemId", accountItem.AccountItemId)
                    .Parameters.AddWithValue("pTaskType", TaskType)
                    .Parameters.AddWithValue("pEmployeeId", emplID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Runs after Return 1 and Return Nothing as well, so _cn is closed on every exit once
            ' the connection was assigned.
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes by TaskId alone, so it also works on tasks whose Norrarix is Nothing, such as those
    ''' from selectGanttTask. Returns 1 whenever the procedure runs, even when no row matched, and 0
    ''' on a failed connect() or an error. With no access modifier written it is Public, the VB
    ''' default for class members.
    ''' </summary>
    Function deleteprojecttask() As Integer
        Dim sqlComm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                'add stored procedure
                With sqlComm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteprojectTask"
                    .Parameters.AddWithValue("ptaskID", TaskId)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If sqlComm.Connection IsNot Nothing Then sqlComm.Connection.Close()
            sqlComm.Dispose()
        End Try
        Return 0
    End Function
End Class
#End Region
