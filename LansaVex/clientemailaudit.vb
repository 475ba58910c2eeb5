' Stores one client e-mail audit record and moves it to and from MySQL through stored procedures.
' An instance carries the record's fields. Addclientemailaudits, Editclientemailaudit and
' ResolveIssue send those fields as procedure parameters. The Select methods instead use fields
' already set on the calling instance (Client, MailAuditID, User or OpenedBy) as query keys and
' return new instances built from each result row. Every database method must get True from
' connect() before it uses the shared _cn connection, and closes it and disposes the command in
' Finally. Writes show a message box and return False on error; reads return Nothing or 0.
Imports MySql.Data.MySqlClient
Public Class clientemailaudit
    ''' <summary>
    ''' Held as a String although the constructor takes an Integer and readers pass numeric ids, so
    ''' a default id of 0 is stored as "0".
    ''' </summary>
    Private _MailAuditID As String
    Private _Client As client
    Private _issueType As issuetype
    Private _priority As priority
    Private _openedBy As employee
    Private _reference As String
    Private _Details As String
    ''' <summary>
    ''' A Date value type, so when the constructor receives Nothing it holds Date.MinValue rather
    ''' than an empty value. That is the value Add, Edit or ResolveIssue would send.
    ''' </summary>
    Private _MailAuditDate As Date
    Private _closedBy As employee
    Private _closedDate As Date
    Private _user As User
    ''' <summary>
    ''' Filled from the Closed column by the list readers. ResolveIssue does not change it.
    ''' </summary>
    Private _resolve As Boolean
    Private _personal As Boolean
    Property ClosedBy() As employee
        Get
            Return Me._closedBy
        End Get
        Set(ByVal value As employee)
            Me._closedBy = value
        End Set
    End Property
    Property ClosedDate() As Date
        Get
            Return Me._closedDate
        End Get
        Set(ByVal value As Date)
            Me._closedDate = value
        End Set
    End Property
    Property Details() As String
        Get
            Return Me._Details
        End Get
        Set(ByVal value As String)
            Me._Details = value
        End Set
    End Property
    Property MailAuditDate() As Date
        Get
            Return Me._MailAuditDate
        End Get

        Set(ByVal value As Date)
            Me._MailAuditDate = value
        End Set
    End Property
    Property IssueType() As issuetype
        Get
            Return Me._issueType
        End Get
        Set(ByVal value As issuetype)
            Me._issueType = value
        End Set
    End Property
    Property OpenedBy() As employee
        Get
            Return Me._openedBy
        End Get
        Set(ByVal value As employee)
            Me._openedBy = value
        End Set
    End Property
    Property Priority() As priority
        Get
            Return Me._priority
        End Get
        Set(ByVal value As priority)
            Me._priority = value
        End Set
    End Property
    Property User() As User
        Get
            Return Me._user
        End Get
        Set(ByVal value As User)
            Me._user = value
        End Set
    End Property
    Property Resolve() As Boolean
        Get
            Return Me._resolve
        End Get
        Set(ByVal value As Boolean)
            Me._resolve = value
        End Set
    End Property
    Property MailAuditID() As String
        Get
            Return Me._MailAuditID
        End Get
        Set(ByVal value As String)
            Me._MailAuditID = value
        End Set
    End Property
    Property Client() As client
        Get
            Return Me._Client
        End Get
        Set(ByVal value As client)
            Me._Client = value
        End Set
    End Property
    Property Reference() As String
        Get
            Return Me._reference
        End Get
        Set(ByVal value As String)
            Me._reference = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so one constructor serves both nearly empty instances used only
    ''' as query keys and fully populated rows from the readers. Object arguments left out stay
    ''' Nothing, so a method that reads their ids throws until they are assigned. The string
    ''' defaults of "" keep the ToUpper calls in the write methods from failing.
    ''' </summary>
    Sub New(Optional ByVal C_MailAuditID As Integer = 0, Optional ByVal C_MailAuditDate As Date = Nothing, Optional ByVal C_Detailss As String = "", Optional ByVal C_user As User = Nothing, Optional ByVal C_DocType As issuetype = Nothing, Optional ByVal C_Client As client = Nothing, Optional ByVal C_Priority As priority = Nothing, Optional ByVal C_OpenedBy As employee = Nothing, Optional ByVal C_ClosedBy As employee = Nothing, Optional ByVal C_ClosedDate As Date = Nothing, Optional ByVal C_resolved As Boolean = Nothing, Optional ByVal C_Reference As String = "")


        Me.Details = C_Detailss
        Me.MailAuditDate = C_MailAuditDate
        ' Implicit Integer-to-String conversion, e.g. 42 becomes "42".
        Me.MailAuditID = C_MailAuditID
        ' A Boolean parameter defaulted to Nothing is False, so a new instance starts unresolved.
        Me.Resolve = C_resolved
        Me.User = C_user
        Me.IssueType = C_DocType
        Me.Client = C_Client
        Me.Priority = C_Priority
        Me.OpenedBy = C_OpenedBy
        Me.ClosedBy = C_ClosedBy
        Me.ClosedDate = C_ClosedDate
        Me.Reference = C_Reference
    End Sub

    ''' <summary>
    ''' Inserts a new audit through the Addclientemailaudit procedure; no audit id is sent. User,
    ''' IssueType, Client and Priority must be set, and Details and Reference must not be Nothing.
    ''' Otherwise the dereference throws, the message is shown and the result is False. If connect()
    ''' returns False the If body is skipped and the function ends without a Return, which yields
    ''' the Boolean default False.
    ''' </summary>
    Public Function Addclientemailaudits() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    ' With a stored-procedure command, the parameter names added below must match
                    ' the names declared by the procedure, not the property names.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Addclientemailaudit"

                    ' Details and Reference are stored uppercased, e.g. "late reply" is sent as
                    ' "LATE REPLY".
                    .Parameters.AddWithValue("pDetails", Me.Details.ToUpper)
                    .Parameters.AddWithValue("pAuditDate", Me.MailAuditDate)
                    .Parameters.AddWithValue("PuserID", Me.User.userid)
                    ' The issue type id travels in the parameter named pDocumentID.
                    .Parameters.AddWithValue("pDocumentID", Me.IssueType.issuetypeid)
                    .Parameters.AddWithValue("pClientID", Me.Client.clientid)
                    .Parameters.AddWithValue("pPriorityID", Me.Priority.priorityid)
                    .Parameters.AddWithValue("pReference", Me.Reference.ToUpper)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            ' The null check covers a False connect(), where Connection was never assigned. It
            ' runs on both success and failure, so the connection is released either way.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the stored audit whose id is in MailAuditID, via Editclientemailaudit. It has the
    ''' same preconditions and error handling as Addclientemailaudits. Details is uppercased here,
    ''' but Reference is sent exactly as held.
    ''' </summary>
    Public Function Editclientemailaudit() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Editclientemailaudit"
                    ' The String id is what selects the row to update, so it must hold an existing
                    ' record's id.
                    .Parameters.AddWithValue("PMailAuditID", Me.MailAuditID)
                    .Parameters.AddWithValue("PDetails", Me.Details.ToUpper)
                    .Parameters.AddWithValue("pAuditDate", Me.MailAuditDate)
                    .Parameters.AddWithValue("PuserID", Me.User.userid)
                    .Parameters.AddWithValue("pDocumentID", Me.IssueType.issuetypeid)
                    .Parameters.AddWithValue("pClientID", Me.Client.clientid)
                    .Parameters.AddWithValue("pReference", Me.Reference)
                    .Parameters.AddWithValue("pPriorityID", Me.Priority.priorityid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The parameters are not cleared here; the command is disposed on the next line, so
            ' nothing carries over to a later call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Returns every open audit from a procedure that takes no parameters. Zero rows give an empty
    ''' ArrayList. A False connect(), or any exception while executing or reading, returns Nothing
    ''' instead: the Catch is empty and there is no Return after the Try. Callers must therefore
    ''' test for Nothing before iterating.
    ''' </summary>
    Public Function SelectOpenClientMailAudits() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If Connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOpenClientMailAudits"
                    ' The reader is consumed row by row below while the command's connection stays
                    ' open.
                    dr = .ExecuteReader
                End With
                Dim ls As New ArrayList
                Dim a As clientemailaudit
                Do While dr.Read
                    ' Arguments map positionally to the constructor in this order: id, AuditDate,
                    ' Details, the entering user, issue type, client, priority, Nothing for
                    ' OpenedBy, the closing employee, ClosedDate, Closed into Resolve, and
                    ' Reference. The user's employee carries the department from DeptID and
                    ' deptname. Only id and name columns feed the nested objects; their other
                    ' arguments are fixed empty or default values. A column value that cannot
                    ' convert to its parameter type throws and abandons the whole list.
                    a = New clientemailaudit(dr("MailAuditID"), dr("AuditDate"), dr("Details"), New User(dr("Userid"), dr("fullname"), "", "", "", New employee(dr("EnteredByID"), dr("EnteredByName"), "", "", "", "", "", New dept(dr("DeptID"), dr("deptname"), Nothing), Nothing, "", dr("EnteredByLName"), "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), New issuetype(dr("IssueTypeID"), dr("IssueType")), New client(dr("ClientID"), dr("ClientName"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), New priority(dr("PriorityID"), dr("PriorityName")), Nothing, New employee(dr("ClosedByID"), dr("ClosedByName"), "", "", "", "", "", Nothing, Nothing, dr("ClosedByLName"), "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), dr("ClosedDate"), dr("Closed"), dr("Reference"))
                    ls.Add(a)
                Loop
                ' The reader is closed before returning, and Finally then closes the connection.
                dr.Close()
                Return ls
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same row mapping and failure behaviour as the parameterless overload. The procedure filters
    ''' by the dfrm and dto dates and by the calling instance's Client, which must be set, or the
    ''' call returns Nothing.
    ''' </summary>
    Public Function SelectOpenClientMailAudits(ByVal dfrm As Date, ByVal dto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If Connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOpenClientMailAuditsByDate"
                    ' Both bounds are passed as Date values; how the range is applied is decided
                    ' inside the procedure.
                    .Parameters.AddWithValue("pdatefrom", dfrm)
                    .Parameters.AddWithValue("pdateto", dto)
                    .Parameters.AddWithValue("pClientID", Me.Client.clientid)
                    dr = .ExecuteReader
                End With
                Dim ls As New ArrayList
                Dim a As clientemailaudit
                Do While dr.Read
                    a = New clientemailaudit(dr("MailAuditID"), dr("AuditDate"), dr("Details"), New User(dr("Userid"), dr("fullname"), "", "", "", New employee(dr("EnteredByID"), dr("EnteredByName"), "", "", "", "", "", New dept(dr("DeptID"), dr("deptname"), Nothing), Nothing, "", dr("EnteredByLName"), "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), New issuetype(dr("IssueTypeID"), dr("IssueType")), New client(dr("ClientID"), dr("ClientName"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), New priority(dr("PriorityID"), dr("PriorityName")), Nothing, New employee(dr("ClosedByID"), dr("ClosedByName"), "", "", "", "", "", Nothing, Nothing, dr("ClosedByLName"), "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), dr("ClosedDate"), dr("Closed"), dr("Reference"))
                    ls.Add(a)
                Loop
                dr.Close()
                Return ls
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns a pending-issue count for Me.User, which must be set. The loop overwrites NoOfIssues
    ''' on each row, so the last row wins; with no rows the value stays 0. A False connect() or any
    ''' exception falls through to the final Return 0, so callers cannot tell an error from zero
    ''' pending issues.
    ''' </summary>
    Public Function SelectPendingClientMailAudits() As Integer
        Dim cmd As New MySqlCommand
        Dim Myreader As MySqlDataReader
        Dim NoOfIssues As Integer
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPendingClientMailAudits"
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    Myreader = .ExecuteReader
                End With
                Do While Myreader.Read
                    ' The column value is converted implicitly to Integer; a non-numeric value
                    ' throws and the function returns 0.
                    NoOfIssues = Myreader("NoOfIssues")
                Loop
                Myreader.Close()
                Return NoOfIssues
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Returns all audits for the client whose id is in Me.Client, using the same row mapping. It
    ''' returns Nothing on failure and an empty list when the client has none.
    ''' </summary>
    Public Function SelectClientMailAudits() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If Connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientMailAudits"
                    ' Client must be assigned on the calling instance, or this dereference throws
                    ' and the method returns Nothing.
                    .Parameters.AddWithValue("pClientID", Me.Client.clientid)
                    dr = .ExecuteReader
                End With
                Dim ls As New ArrayList
                Dim a As clientemailaudit
                Do While dr.Read
                    a = New clientemailaudit(dr("MailAuditID"), dr("AuditDate"), dr("Details"), New User(dr("Userid"), dr("fullname"), "", "", "", New employee(dr("EnteredByID"), dr("EnteredByName"), "", "", "", "", "", New dept(dr("DeptID"), dr("deptname"), Nothing), Nothing, "", dr("EnteredByLName"), "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), New issuetype(dr("IssueTypeID"), dr("IssueType")), New client(dr("ClientID"), dr("ClientName"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), New priority(dr("PriorityID"), dr("PriorityName")), Nothing, New employee(dr("ClosedByID"), dr("ClosedByName"), "", "", "", "", "", Nothing, Nothing, dr("ClosedByLName"), "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), dr("ClosedDate"), dr("Closed"), dr("Reference"))
                    ls.Add(a)
                Loop
                dr.Close()
                Return ls
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads the rows the procedure returns for Me.MailAuditID. Each row becomes its own
    ''' clientemailaudit built with the same mapping as the other list readers, and failure gives
    ''' Nothing.
    ''' </summary>
    Public Function SelectClientMailAuditsHistory() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If Connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientMailAuditsHistory"
                    ' The String id is sent as it stands, e.g. "42" for an instance constructed
                    ' with 42.
                    .Parameters.AddWithValue("pMailAuditID", Me.MailAuditID)
                    dr = .ExecuteReader
                End With
                Dim ls As New ArrayList
                Dim a As clientemailaudit
                Do While dr.Read
                    a = New clientemailaudit(dr("MailAuditID"), dr("AuditDate"), dr("Details"), New User(dr("Userid"), dr("fullname"), "", "", "", New employee(dr("EnteredByID"), dr("EnteredByName"), "", "", "", "", "", New dept(dr("DeptID"), dr("deptname"), Nothing), Nothing, "", dr("EnteredByLName"), "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), New issuetype(dr("IssueTypeID"), dr("IssueType")), New client(dr("ClientID"), dr("ClientName"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), New priority(dr("PriorityID"), dr("PriorityName")), Nothing, New employee(dr("ClosedByID"), dr("ClosedByName"), "", "", "", "", "", Nothing, Nothing, dr("ClosedByLName"), "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), dr("ClosedDate"), dr("Closed"), dr("Reference"))
                    ls.Add(a)
                Loop
                dr.Close()
                Return ls
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads issues keyed on Me.OpenedBy.employeeid, so OpenedBy must be set on the calling
    ''' instance. Failure returns Nothing, as in the other readers.
    ''' </summary>
    Public Function SelectPersonalIssues() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If Connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPersonalIssues"
                    ' A Nothing OpenedBy throws here, and the empty Catch turns that into a
                    ' Nothing result.
                    .Parameters.AddWithValue("pEmployeeID", Me.OpenedBy.employeeid)
                    dr = .ExecuteReader
                End With
                Dim ls As New ArrayList
                Dim a As clientemailaudit
                Do While dr.Read
                    ' Unlike the other readers, the user is built with Nothing for its employee.
                    ' OpenedBy and ClosedBy are each built from their own ID, Name and LName
                    ' columns, with the remaining employee arguments fixed.
                    a = New clientemailaudit(dr("MailAuditID"), dr("AuditDate"), dr("Details"), New User(dr("Userid"), dr("fullname"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), New issuetype(dr("IssueTypeID"), dr("IssueType")), New client(dr("ClientID"), dr("ClientName"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), New priority(dr("PriorityID"), dr("PriorityName")), New employee(dr("OpenedByID"), dr("OpenedByName"), "", "", "", "", "", Nothing, Nothing, dr("OpenedByLName"), "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New employee(dr("ClosedByID"), dr("ClosedByName"), "", "", "", "", "", Nothing, Nothing, dr("ClosedByLName"), "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), Nothing, dr("ClosedDate"), dr("Personal"))
                    ls.Add(a)
                Loop
                dr.Close()
                Return ls
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Marks the audit closed through CloseMailAudit. It needs MailAuditID, ClosedDate and a
    ''' non-Nothing ClosedBy to be set first. The instance's Resolve property is left unchanged by
    ''' this call. Errors show a message box and return False, and a False connect() also yields
    ''' False through the missing Return.
    ''' </summary>
    Public Function ResolveIssue() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CloseMailAudit"
                    .Parameters.AddWithValue("pMailAuditID", Me.MailAuditID)
                    ' ClosedDate is sent as held, so an instance never given a closing date sends
                    ' Date.MinValue.
                    .Parameters.AddWithValue("pClosedDate", Me.ClosedDate)
                    .Parameters.AddWithValue("pClosedByID", Me.ClosedBy.employeeid)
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
    End Function
End Class
