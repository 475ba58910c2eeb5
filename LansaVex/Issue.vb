' Issue rows are written to and read from a MySQL database through stored procedures, with each
' instance serving both as a data holder and as the parameter source for its own calls. A caller
' first fills the properties a method reads, such as norrarix for project lookups, User for
' pending counts, Issueid for history and closing, or OpenedBy for personal issues, and then calls
' that method. Every method opens the shared connection through connect(), binds parameters from
' the instance, runs one procedure, and then closes the connection and disposes the command in
' Finally. Write methods return a Boolean and show errors in a message box, while read methods
' return a list of new Issue objects or a count and discard errors.
Imports MySql.Data.MySqlClient

Public Class Issue
    Public Property ClosedBy As employee
    Public Property ClosedDate As Date
    Public Property Details As String
    Public Property Issuedate As Date
    Public Property IssueType As issuetype
    Public Property OpenedBy As employee
    Public Property Priority As priority
    Public Property norrarix As norrarix
    Public Property User As User
    ''' <summary>
    ''' Only the constructor sets this flag; ResolveIssue does not change it, and none of the list
    ''' methods pass it, so objects they build always hold False.
    ''' </summary>
    Public Property Resolve As Boolean
    ''' <summary>
    ''' AddIssues and EditIssue send this as pPersonal. SelectALLProjectIssues,
    ''' SelectALLIssueHistory and SelectPersonalIssues fill it from the row, while SelectIssue
    ''' leaves it False.
    ''' </summary>
    Public Property Personal As Boolean

    ''' <summary>
    ''' Every argument is optional, so the read methods can build objects positionally and a caller
    ''' can create an empty instance just to set the few properties one query needs. Omitted object
    ''' arguments stay Nothing, which the write and select methods dereference.
    ''' </summary>
    Sub New(Optional ByVal C_issueid As Integer = Nothing, Optional ByVal C_Issuedate As Date = Nothing,
            Optional ByVal C_issuedetails As String = "",
            Optional ByVal C_user As User = Nothing,
            Optional ByVal C_IssueType As issuetype = Nothing,
            Optional ByVal C_norrarix As norrarix = Nothing,
            Optional ByVal C_Priority As priority = Nothing,
            Optional ByVal C_OpenedBy As employee = Nothing,
            Optional ByVal C_ClosedBy As employee = Nothing,
            Optional ByVal C_ClosedDate As Date = Nothing, Optional C_resolved As Boolean = False, Optional C_Personal As Boolean = False)
        Me.Details = C_issuedetails
        Me.Issuedate = C_Issuedate
        ' The Integer is converted to String through the Issueid property. For example, 57 becomes
        ' "57", and an omitted id becomes "0".
        Me.Issueid = C_issueid
        Me.Resolve = C_resolved
        User = C_user
        Me.IssueType = C_IssueType
        Me.norrarix = C_norrarix
        Me.Priority = C_Priority
        Me.OpenedBy = C_OpenedBy
        Me.ClosedBy = C_ClosedBy
        Me.ClosedDate = C_ClosedDate
        Me.Personal = C_Personal
    End Sub

    ''' <summary>
    ''' This field backs the Issueid property at the end of the class. The id is kept as a String
    ''' even though the constructor receives an Integer.
    ''' </summary>
    Private _issueid As String

    ''' <summary>
    ''' The method returns True only after ExecuteNonQuery completes. If connect() returns False, it
    ''' reaches End Function without a Return and yields the Boolean default, False, without showing
    ''' a message.
    ''' </summary>
    Public Function AddIssues() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddIssue"
                    ' Details is stored upper-cased, so "check seal" is sent as "CHECK SEAL". If
                    ' Details is Nothing, ToUpper throws and the Catch below reports the error.
                    .Parameters.AddWithValue("PIssuedetail", Me.Details.ToUpper)
                    .Parameters.AddWithValue("PIssueDate", Me.Issuedate)
                    ' User, IssueType, norrarix, Priority and OpenedBy must all be set. If any
                    ' is Nothing, the exception is shown in a message box and the method returns
                    ' False.
                    .Parameters.AddWithValue("PuserID", Me.User.userid)
                    .Parameters.AddWithValue("PIssueTypeID", Me.IssueType.issuetypeid)
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pPriorityID", Me.Priority.priorityid)
                    .Parameters.AddWithValue("pOpenedByID", Me.OpenedBy.employeeid)
                    .Parameters.AddWithValue("pPersonal", Me.Personal)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Parameters are cleared before the connection is closed and the command disposed.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The row is located by Issueid, which is sent as the String held in _issueid. OpenedBy,
    ''' ClosedBy and ClosedDate are not sent, so only User, IssueType, norrarix and Priority must be
    ''' non-Nothing here.
    ''' </summary>
    Public Function EditIssue() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditIssue"
                    .Parameters.AddWithValue("PIssueID", Me.Issueid)
                    .Parameters.AddWithValue("PIssuedetail", Me.Details.ToUpper)
                    .Parameters.AddWithValue("PIssuedate", Me.Issuedate)
                    .Parameters.AddWithValue("PuserID", Me.User.userid)
                    .Parameters.AddWithValue("PIssueTypeID", Me.IssueType.issuetypeid)
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pPriorityID", Me.Priority.priorityid)
                    .Parameters.AddWithValue("pPersonal", Me.Personal)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The caller must set norrarix first. The method returns a list of Issue objects for that
    ''' norrarixid. It returns Nothing, not an empty list, when connect() fails or any exception
    ''' occurs, because the empty Catch falls through to the final Return.
    ''' </summary>
    Public Function SelectIssue() As ArrayList
        Dim cmd As New MySqlCommand
        Dim data As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIssueByProject"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    data = .ExecuteReader


                    ' Despite its name, this list holds Issue objects, one per row read.
                    Dim norrarix As ArrayList = New ArrayList
                    While data.Read

                        ' Arguments are matched by position. The run of blank commas in the
                        ' norrarix and employee calls must line up with those constructors'
                        ' parameter order, or a column lands in the wrong field. Resolved and
                        ' Personal are not passed, so both default to False.
                        Dim retrieveissue As New Issue(data("Issueid"), data("Issuedate"), data("IssueDetail"), New User(data("Userid"), data("fullname")),
                                                           New issuetype(data("IssueTypeID"), data("IssueType")),
                                                           New norrarix(data("norrarixID"), Nothing, , Nothing, data("HouseBilloflading"), , , , , , , , , , , , , , , , , data("JobDescription")),
                                                           New priority(data("PriorityID"), data("PriorityName")),
                                                           New employee(data("OpendByID"), data("OpenedByName"), , , , , , , , data("OpenedByLName")),
                                                           New employee(data("ClosedByID"), data("ClosedByName"), , , , , , , , data("ClosedByLName")), data("ClosedDate"))
                        norrarix.Add(retrieveissue)
                    End While
                    ' The reader is closed before returning. The Finally block then closes the
                    ' connection after the return value is set.
                    data.Close()
                    Return norrarix
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The caller must set User first, because User.userid is the only parameter. If several rows
    ''' come back, the loop keeps the last NoOfIssues. If no rows come back, the result stays 0.
    ''' </summary>
    Public Function SelectPendingIssue() As Integer
        Dim cmd As New MySqlCommand
        Dim data As MySqlDataReader
        Dim pendingissues As Integer
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPendingIssues"
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    data = .ExecuteReader

                    While data.Read
                        pendingissues = data("NoOfIssues")
                    End While
                    data.Close()
                    Return pendingissues
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' This line is reached when connect() returns False or an exception is caught, so a
        ' failure returns the same 0 as having no pending issues.
        Return 0
    End Function

    ''' <summary>
    ''' No parameters are bound, so the result does not depend on any property of this instance. As
    ''' with SelectPendingIssue, the last row's delays value wins, and no rows, a failed connect()
    ''' or an error all give 0.
    ''' </summary>
    Public Function SelectPendingDelays() As Integer
        Dim cmd As New MySqlCommand
        Dim data As MySqlDataReader
        Dim pendingdelays As Integer
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CountNoOfDelays"
                    data = .ExecuteReader

                    While data.Read
                        pendingdelays = data("delays")
                    End While
                    data.Close()
                    Return pendingdelays
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' This method is keyed by norrarix.norrarixid like SelectIssue, but each row carries more
    ''' detail: a client with only its name, an OceanMaster with only Direction and JobType, a dept
    ''' on OpenedBy, and the Personal flag.
    ''' </summary>
    Public Function SelectALLProjectIssues() As ArrayList
        Dim cmd As New MySqlCommand
        Dim data As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectallnorrarixIssues"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)

                    data = .ExecuteReader


                    Dim norrarix As ArrayList = New ArrayList
                    While data.Read

                        ' ClosedDate, a skipped resolved argument, and Personal take the last
                        ' three constructor positions. The empty slot before Personal keeps
                        ' resolved at False.
                        Dim retrieveissue As New Issue(data("Issueid"), data("Issuedate"), data("IssueDetail"),
                                                            New User(data("Userid"), data("fullname")),
                                                           New issuetype(data("IssueTypeID"), data("IssueType")), New norrarix(data("norrarixID"), New client(Nothing, data("ClientName")), , New OceanMaster(, , , , , , , , , , , , , , , , , , , , , data("Direction"), , , , , , , , data("JobType")), data("Housebilloflading")),
                                                           New priority(data("PriorityID"), data("PriorityName")),
                                                           New employee(data("OpenedByID"), data("OpenedByName"), , , , , , New dept(data("deptid")), , , data("OpenedByLName")),
                                                           New employee(data("ClosedByID"), data("ClosedByName"), , , , , , , , data("ClosedByLName")),
                                                           data("ClosedDate"), , data("Personal"))
                        norrarix.Add(retrieveissue)
                    End While
                    data.Close()
                    Return norrarix
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The caller must set Issueid first. The rows are built in the same shape as
    ''' SelectALLProjectIssues, except that OpenedBy gets no dept. The method returns Nothing on a
    ''' failed connect() or any error.
    ''' </summary>
    Public Function SelectALLIssueHistory() As ArrayList
        Dim cmd As New MySqlCommand
        Dim data As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIssueHistory"
                    .Parameters.AddWithValue("pIssueID", Me.Issueid)
                    data = .ExecuteReader


                    Dim norrarix As ArrayList = New ArrayList
                    While data.Read

                        Dim retrieveissue As New Issue(data("Issueid"), data("Issuedate"), data("IssueDetail"),
                                                            New User(data("Userid"), data("fullname")),
                                                           New issuetype(data("IssueTypeID"), data("IssueType")), New norrarix(data("norrarixID"), New client(Nothing, data("ClientName")), , New OceanMaster(, , , , , , , , , , , , , , , , , , , , , data("Direction"), , , , , , , , data("JobType")), data("Housebilloflading")),
                                                           New priority(data("PriorityID"), data("PriorityName")),
                                                           New employee(data("OpenedByID"), data("OpenedByName"), , , , , , , , data("OpenedByLName")),
                                                           New employee(data("ClosedByID"), data("ClosedByName"), , , , , , , , data("ClosedByLName")), data("ClosedDate"), , data("Personal"))
                        norrarix.Add(retrieveissue)
                    End While
                    data.Close()
                    Return norrarix
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The caller must set OpenedBy, because OpenedBy.employeeid is the sole parameter. Each row's
    ''' norrarix carries a client name and HouseBilloflading but no OceanMaster.
    ''' </summary>
    Public Function SelectPersonalIssues() As ArrayList
        Dim cmd As New MySqlCommand
        Dim data As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPersonalIssues"
                    .Parameters.AddWithValue("pEmployeeID", OpenedBy.employeeid)
                    data = .ExecuteReader


                    Dim personal As ArrayList = New ArrayList
                    While data.Read

                        Dim retrieveissue As New Issue(data("Issueid"), data("Issuedate"), data("IssueDetail"), New User(data("Userid"), data("fullname")),
                                                           New issuetype(data("IssueTypeID"), data("IssueType")), New norrarix(data("norrarixID"), New client(Nothing, data("ClientName")), , Nothing, data("Housebilloflading")),
                                                           New priority(data("PriorityID"), data("PriorityName")),
                                                           New employee(data("OpenedByID"), data("OpenedByName"), , , , , , , , data("OpenedByLName")),
                                                           New employee(data("ClosedByID"), data("ClosedByName"), , , , , , , , data("ClosedByLName")), data("ClosedDate"), , data("Personal"))
                        personal.Add(retrieveissue)
                    End While
                    data.Close()
                    Return personal
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The method sends Issueid, ClosedDate and ClosedBy.employeeid to CloseIssue, so ClosedBy must
    ''' be set. It leaves the Resolve property unchanged. If connect() returns False, it reaches End
    ''' Function and returns False with no message.
    ''' </summary>
    Public Function ResolveIssue() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CloseIssue"
                    .Parameters.AddWithValue("pIssueid", Me.Issueid)
                    .Parameters.AddWithValue("pClosedDate", Me.ClosedDate)
                    .Parameters.AddWithValue("pClosedByID", Me.ClosedBy.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' This property is the string-typed id that EditIssue, SelectALLIssueHistory and ResolveIssue
    ''' send as their key parameter.
    ''' </summary>
    Public Property Issueid() As String
        Get
            Return _issueid
        End Get
        Set(ByVal value As String)
            _issueid = value
        End Set
    End Property

End Class
