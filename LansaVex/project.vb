' Loads project rows from MySQL stored procedures and a few inline SQL statements into project
' objects, and writes a project's fields back for insert, edit, delete, note, invoice-flag and
' start-date changes. Readers pass each row to the long positional constructor, so the field a
' column lands in depends only on its slot, and many queries leave slots at their defaults. List
' methods return an ArrayList, which is empty when no row matched and Nothing when connect()
' failed or an error was shown. Single-row methods return one project or one string. Writers send
' this instance's projectid and fields, so the object has to be loaded or filled before they are
' called.
Imports MySql.Data.MySqlClient
''' <summary>
''' A project record that also performs its own database work. Each query method opens through
''' connect(), runs one command on _cn and closes it in Finally. Errors are reported with a message
''' box and never rethrown, except in addproject. Binary serialization of this class also serializes
''' the referenced client, User, employee, orderType and productold objects, so those types need to
''' be serializable too.
''' </summary>
<Serializable()> Public Class project
    ''' <summary>
    ''' The key sent by EditNote, selectNote, selectShipmentType, UpdateProjectInvoiceStatus,
    ''' changeprojectStartDate, editproject, deleteproject and resetprojecttracking. It must hold
    ''' the stored id before any of them is called, since none of them looks the project up another
    ''' way.
    ''' </summary>
    Private _projectid As Integer
    Private _projectTitle As String
    Private _projectDescription As String
    Private _jobNumber As String
    ''' <summary>
    ''' Read as myProduct.productid by addproject and editproject. It is filled only by loaders that
    ''' pass a productold: the date, open, unbilled, job-number, id, client and new-project queries.
    ''' Objects from the consignee, location, expected, manifest and recurring queries hold Nothing
    ''' here.
    ''' </summary>
    Private _product As productold
    Private _projectStatus As String
    ''' <summary>
    ''' Required by projectCombo, addproject and editproject. Loaders build the client in two
    ''' shapes: id and name only, or id, name and client number with the other client arguments
    ''' fixed.
    ''' </summary>
    Private _customer As client
    Private _portfolio As String

    ''' <summary>
    ''' Sent as user.userid by addproject and editproject. It is filled only by the consignee,
    ''' location, expected, selectbyprojectid and selectprojectClientByJobNumber loaders. Objects
    ''' from other loaders carry Nothing and need a user assigned before editproject, where the null
    ''' reference is caught and shown as a message.
    ''' </summary>
    Private _user As User
    Private _stamp As Date
    ''' <summary>
    ''' Start and end dates that are not read from a row stay at Date.MinValue, because Nothing
    ''' passed for a Date parameter is that value. An unset start date therefore reaches the
    ''' database as that minimum date in addproject, editproject and changeprojectStartDate.
    ''' </summary>
    Private _projectStartDate As Date
    Private _projectEndDate As Date
    ''' <summary>
    ''' Sent as myorderType.orderTypeid by addproject and editproject. It is filled only by loaders
    ''' that read the ordertypeid and ordertypename columns.
    ''' </summary>
    Private _orderType As orderType
    ''' <summary>
    ''' No method in this class fills or reads it. Every loader either passes Nothing in the
    ''' fourteenth constructor slot or omits it, so it holds a value only when a caller sets
    ''' projSupervisor.
    ''' </summary>
    Private _projsupervisor As employee
    ''' <summary>
    ''' addproject and editproject send this field directly rather than going through the priority
    ''' property. Both hold the same value, since the property only stores and returns it.
    ''' </summary>
    Private _priority As String
    Private _lastInvoiceDate As Date
    ''' <summary>
    ''' Filled only by the two recurring loaders. addproject and editproject do not send bill dates,
    ''' the billing period, the note or progress, so changes to those fields are not saved by either
    ''' method.
    ''' </summary>
    Private _NextBillDate As Date
    Private _RecurrentPeriod As String
    Private _NoOfBillPeriod As Short
    Private _Note As String
    Private _projectProgress As Decimal
    ''' <summary>
    ''' Decimal; the constructor default of Nothing gives 0. Read from the ProjectProgress column
    ''' only by the open and unbilled project queries.
    ''' </summary>
    Public Property ProjectProgress() As Decimal
        Get
            Return _projectProgress
        End Get
        Set(value As Decimal)
            _projectProgress = value
        End Set
    End Property
    ''' <summary>
    ''' EditNote sends this value, and selectRecurringInvoices fills it from the Notes column.
    ''' selectNote and EditNote return the stored text without copying it back here, so a caller
    ''' assigns it when the object has to match the database.
    ''' </summary>
    Public Property Note() As String
        Get
            Return _Note
        End Get
        Set(value As String)
            _Note = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to "YEAR" in the constructor; selectRecurringInvoices always sets "YEAR".
    ''' </summary>
    Public Property RecurrentPeriod() As String
        Get
            Return _RecurrentPeriod
        End Get
        Set(value As String)
            _RecurrentPeriod = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only by selectRecurringprojects and selectRecurringInvoices, from the LastInvoiceDate
    ''' column in the seventeenth constructor slot.
    ''' </summary>
    Public Property LastInvoiceDate() As Date
        Get
            Return _lastInvoiceDate
        End Get
        Set(value As Date)
            _lastInvoiceDate = value
        End Set
    End Property
    ''' <summary>
    ''' Unset bill dates hold Date.MinValue, so test against that value rather than Nothing.
    ''' </summary>
    Public Property NextBillDate() As Date
        Get
            Return _NextBillDate
        End Get
        Set(value As Date)
            _NextBillDate = value
        End Set
    End Property
    ''' <summary>
    ''' Short, so at most 32767 periods; defaults to 1 in the constructor.
    ''' </summary>
    Public Property NoOfBillPeriod() As Short
        Get
            Return _NoOfBillPeriod
        End Get
        Set(value As Short)
            _NoOfBillPeriod = value
        End Set
    End Property
    Property projectid() As Integer
        Get
            Return _projectid
        End Get
        Set(ByVal value As Integer)
            _projectid = value
        End Set
    End Property
    ''' <summary>
    ''' Not always a title. selectprojectbyConsigneeResource(String),
    ''' selectprojectbyprojectDescription and both manifest methods place the eta column here by
    ''' position, and put the title column in projectDescription.
    ''' </summary>
    Property projectTitle() As String
        Get
            Return _projectTitle
        End Get
        Set(ByVal value As String)
            _projectTitle = value
        End Set
    End Property
    ''' <summary>
    ''' Written only through the PurchaseOrder setter, including from the constructor, so it holds
    ''' upper-case text from construction onward.
    ''' </summary>
    Private _purchaseorder As String
    Public Property PurchaseOrder() As String
        Get
            ' Upper-cased on read as well, so the result is upper case however the field was set.
            Return _purchaseorder.ToUpper
        End Get
        Set(value As String)
            ' The value must not be Nothing because ToUpper is called on it. The constructor
            ' default of "" keeps new objects valid. Example: "po-17a" is stored as "PO-17A".
            _purchaseorder = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' addproject and editproject upper-case this, the title and the job number only in the
    ''' parameters they send, and the in-memory values keep their casing. Example: a description of
    ''' "Site visit" stays that way here and is stored as "SITE VISIT".
    ''' </summary>
    Property projectDescription() As String
        Get
            Return _projectDescription
        End Get
        Set(ByVal value As String)
            _projectDescription = value
        End Set
    End Property
    ''' <summary>
    ''' Compared against jbNo by the job-number lookups, which send jbNo as given without
    ''' upper-casing it, while addproject and editproject store job numbers upper-cased.
    ''' </summary>
    Property jobNumber() As String
        Get
            Return _jobNumber
        End Get
        Set(ByVal value As String)
            _jobNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Loaders set this to the column value, or to a single space when an IIf-guarded column is
    ''' DBNull, or to the literal "New" in the recurring and new-project queries. The manifest
    ''' queries put the projectDescription column here.
    ''' </summary>
    Property projectStatus() As String
        Get
            Return _projectStatus
        End Get
        Set(ByVal value As String)
            _projectStatus = value
        End Set
    End Property
    Property customer() As client
        Get
            Return _customer
        End Get
        Set(ByVal value As client)
            _customer = value
        End Set
    End Property

    ''' <summary>
    ''' Filled only by loaders that read the portfolio column, with DBNull turned into a single
    ''' space; all other loaders pass "" or leave the default. addproject and editproject do not
    ''' send it.
    ''' </summary>
    Property portfolio() As String
        Get
            Return _portfolio
        End Get
        Set(ByVal value As String)
            _portfolio = value
        End Set
    End Property
    ''' <summary>
    ''' Read without a DBNull guard by every loader that passes dr("priority"). A NULL priority
    ''' makes such a loader show the error and return Nothing in place of its result.
    ''' </summary>
    Property priority() As String
        Get
            Return _priority
        End Get
        Set(ByVal value As String)
            _priority = value
        End Set
    End Property
    Property myProduct() As productold
        Get
            Return _product
        End Get
        Set(ByVal value As productold)
            _product = value
        End Set
    End Property
    Property projSupervisor() As employee
        Get
            Return _projsupervisor
        End Get
        Set(ByVal value As employee)
            _projsupervisor = value
        End Set
    End Property
    Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public ReadOnly Property projectCombo() As String
        Get
            ' Needs customer to be set, otherwise reading this throws. Example: title "ROOF
            ' REPAIR" with customer name "CLIENT A" gives "ROOF REPAIR | CLIENT A".
            Return projectTitle & " | " & customer.name
        End Get

    End Property

    ''' <summary>
    ''' selectprojectbyprojectDescription sends this value as pprojectStartDate, so on that call it
    ''' is a query input rather than loaded data. changeprojectStartDate writes it back for
    ''' projectid.
    ''' </summary>
    Property projectStartDate() As Date
        Get
            Return _projectStartDate
        End Get
        Set(ByVal value As Date)
            _projectStartDate = value
        End Set
    End Property
    Property projectEndDate() As Date
        Get
            Return _projectEndDate
        End Get
        Set(ByVal value As Date)
            _projectEndDate = value
        End Set
    End Property
    Property myorderType() As orderType
        Get
            Return _orderType
        End Get
        Set(ByVal value As orderType)
            _orderType = value
        End Set
    End Property
    ''' <summary>
    ''' Every caller fills this constructor by position, often skipping slots with bare commas, so
    ''' the parameter order is part of the contract. Reader values arrive as Object and are
    ''' converted only at run time, so moving or inserting a parameter still compiles. It then puts
    ''' data into the wrong field, or throws, in every query method below. Defaults that apply when
    ''' a slot is skipped: status "New", NoOfBillPeriod 1, RecurrentPeriod "YEAR", strings "", Date
    ''' values Date.MinValue, ProjectProgress 0.
    ''' </summary>
    Sub New(Optional ByVal pprojectid As Integer = 0, Optional ByVal pprojectTitle As String = "", Optional ByVal pprojectDescription As String = "", Optional ByVal pjobNumber As String = "", Optional ByVal pprojectStatus As String = "New", Optional ByVal pportfolio As String = "", Optional ByVal pcustomer As client = Nothing, Optional puser As User = Nothing, Optional pstamp As Date = Nothing, Optional pprojectStartDate As Date = Nothing, Optional ByVal pprojectEndDate As Date = Nothing, Optional pOrderType As orderType = Nothing, Optional ByVal pproduct As productold = Nothing, Optional ByVal pprojSupervisor As employee = Nothing, Optional ByVal ppriority As String = "", Optional ByVal pNextBillDate As Date = Nothing, Optional ByVal pLastInvoiceDate As Date = Nothing, Optional ByVal pNoOfBillPeriod As Short = 1, Optional ByVal pRecurrentPeriod As String = "YEAR", Optional pNote As String = "", Optional pProjectProgress As Decimal = Nothing, Optional pPurchaseOrder As String = "")
        ' Each assignment goes through its property, so the same storage rules apply here as for
        ' later sets. Only PurchaseOrder changes its value on the way in, and nothing here touches
        ' the database.
        Me.projectid = pprojectid
        Me.projectTitle = pprojectTitle
        Me.projectDescription = pprojectDescription
        Me.jobNumber = pjobNumber
        Me.projectStatus = pprojectStatus
        Me.customer = pcustomer
        Me.portfolio = pportfolio
        Me.user = puser
        ' _stamp has no property and is set only here; nothing in this class reads it back.
        Me._stamp = pstamp
        Me.projectStartDate = pprojectStartDate
        Me.projectEndDate = pprojectEndDate
        Me.myorderType = pOrderType
        Me.myProduct = pproduct
        Me.projSupervisor = pprojSupervisor
        Me.priority = ppriority
        Me.RecurrentPeriod = pRecurrentPeriod
        Me.NextBillDate = pNextBillDate
        Me.LastInvoiceDate = pLastInvoiceDate
        Me.NoOfBillPeriod = pNoOfBillPeriod
        Me.Note = pNote
        Me.PurchaseOrder = pPurchaseOrder
        Me.ProjectProgress = pProjectProgress
    End Sub

    ''' <summary>
    ''' Inserts this instance through the addproject procedure and returns a separate project built
    ''' from the row the procedure sends back. This instance's projectid is not changed, so callers
    ''' take the new id from the returned object.
    ''' </summary>
    Public Function addproject() As project
        Dim cmd As New MySqlCommand
        Dim tr As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Dim dr As MySqlDataReader
        Try

            Dim pproject As project
            ' When connect() returns False the With block is skipped and no message is shown. The
            ' function then falls through to its final Return Nothing, and every other method here
            ' handles a failed connect() the same way.
            If connect() Then
                With cmd
                    ' Binding cmd to _cn means that the Close in Finally closes that same
                    ' connection object. The other methods of this class use it too.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addproject"
                    ' Title, description and job number are stored upper-cased and must not be
                    ' Nothing. customer, user, myorderType and myProduct must all be set before
                    ' calling.
                    .Parameters.AddWithValue("pprojectTitle", projectTitle.ToUpper)
                    .Parameters.AddWithValue("pprojectDescription", projectDescription.ToUpper)
                    .Parameters.AddWithValue("pjobNumber", jobNumber.ToUpper)
                    .Parameters.AddWithValue("pprojectStatus", projectStatus)
                    ' A Nothing customer, user, order type or product raises
                    ' NullReferenceException in these lines. Only MySqlException is caught here,
                    ' so that exception leaves addproject after Finally closes the connection,
                    ' while the other methods catch Exception.
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("pprojectStartDate", projectStartDate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pprojectEndDate", projectEndDate)
                    .Parameters.AddWithValue("porderTypeId", myorderType.orderTypeid)
                    .Parameters.AddWithValue("pProductId", myProduct.productid)
                    .Parameters.AddWithValue("pPriority", _priority)
                    ' The getter upper-cases again, so the database receives the same upper-case
                    ' text that the field holds.
                    .Parameters.AddWithValue("pPurchaseOrder", PurchaseOrder)
                    ' The procedure is expected to return the inserted row. Only projectid, title
                    ' and description are read from it, so the returned object carries constructor
                    ' defaults for every other field.
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    ' The loop runs at most once, because the Return inside it leaves on the first
                    ' row. CommandBehavior.SingleRow asks the provider for just that row.
                    While dr.Read
                        ' Values arrive as Object and are converted at run time. A DBNull title or
                        ' description throws InvalidCastException, which the MySqlException
                        ' handler does not catch, so it propagates to the caller.
                        pproject = New project(dr("projectid"),
                                               dr("projectTitle"),
                                               dr("projectDescription"))
                        ' Returns the first row. When the procedure returns no row, or connect()
                        ' fails, the function returns Nothing.
                        Return pproject
                    End While
                    ' Reached only when the reader yields no row.
                    .Connection.Close()
                End With
            End If
        Catch myex As MySqlException

            ' 1062 is the MySQL duplicate-entry error number. Today it gets the same message box
            ' and Nothing result as any other database error.
            Select Case myex.Number
                Case 1062
                    MsgBox(myex.Message)
                    Return Nothing
                Case Else
                    MsgBox(myex.Message)
                    Return Nothing
            End Select

        Finally
            ' cmd.Connection is still Nothing when connect() returned False, because the With
            ' block never ran, so the check keeps Finally from throwing. Finally also runs after
            ' each Return inside Try, so the connection is closed on every exit.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or the procedure returns no row.
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the selectprojectbyetaresource procedure for the inclusive or exclusive range the
    ''' procedure defines. Portfolio stays "", and user and stamp stay Nothing.
    ''' </summary>
    Public Function selectprojectByEndDateResource(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try


            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyetaresource"
                    ' datefrom goes to pdate1 and dateto to pdate2. Nothing here orders them, so
                    ' swapped arguments reach the procedure swapped.
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    ' A MySqlDataReader holds its connection until it is closed, so no other
                    ' command can use _cn while this loop runs.
                    dr = .ExecuteReader()
                    ' Created only after the command has run, so a failed connect() returns
                    ' Nothing rather than an empty list.
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' CDate on a DBNull start or end date, or a DBNull priority, throws
                        ' InvalidCastException. The Catch then shows the message, and the whole
                        ' list is lost with Nothing returned.
                        Dim proj As New project(dr("projectId"),
                                                        dr("projectTitle"),
                                                        dr("projectdescription"),
                                                        dr("jobNumber"),
                                                        dr("projectstatus"),
                                                        "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"))
                        projectList.Add(proj)
                    End While
                    ' The reader is closed first; the connection closes in Finally after the
                    ' Return below.
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            ' The Finally runs after the Return inside the With block, so the connection is closed
            ' on success and after a caught error.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing is returned only when connect() fails or an error was caught. A query with no
        ' rows returns an empty ArrayList, so callers can tell the two apart.
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the same procedure with the same parameters and builds the same objects as
    ''' selectprojectbyEntryDate, so both return identical lists.
    ''' </summary>
    Public Function selectprojectbyEntryDateResource(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyentrydate"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' This loop body matches selectprojectbyEntryDate line for line. A change
                        ' to one mapping has to be copied to the other to keep their results
                        ' equal.
                        Dim proj As New project(dr("projectId"),
                                                        dr("projectTitle"),
                                                        dr("projectdescription"),
                                                        dr("jobNumber"),
                                                        dr("projectstatus"),
                                                        "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one project per row of selectprojectbyentrydate for the date pair. Client, dates,
    ''' order type, product and priority are filled, while portfolio, user, stamp, supervisor and
    ''' the billing fields stay at their defaults.
    ''' </summary>
    Public Function selectprojectbyEntryDate(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyentrydate"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' Slot map shared by this and the other full loaders: 1 to 5 are id,
                        ' title, description, job number and status; 6 is portfolio, forced to "";
                        ' 7 is the client; 8 (user) and 9 (stamp) are Nothing; 10 and 11 are the
                        ' start and end dates; 12 is the order type; 13 is the product; 14
                        ' (supervisor) is Nothing; 15 is priority. The client gets the
                        ' clientnumber column as its ninth argument, with fixed literals
                        ' elsewhere.
                        Dim proj As New project(dr("projectId"),
                                                        dr("projectTitle"),
                                                        dr("projectdescription"),
                                                        dr("jobNumber"),
                                                        dr("projectstatus"),
                                                        "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by the date pair and hseid. Unlike the date queries it fills portfolio, user and
    ''' stamp but leaves order type, product and priority unset, so a loaded object needs those set
    ''' before addproject or editproject.
    ''' </summary>
    Public Function selectprojectbyConsigneeResource(ByVal datefrom As Date, ByVal dateto As Date, ByVal hseid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyconsigneeresource"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("phseid", hseid)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' IIf evaluates both branches, so each guarded column is read even when it
                        ' is DBNull; a DBNull status or portfolio becomes a single space.
                        ' projectStamp and the two dates go straight to Date parameters, so a
                        ' DBNull in any of them throws and the whole list is lost. The User gets
                        ' UserId, fullName and UserName, and its remaining arguments are fixed
                        ' literals.
                        Dim proj As New project(dr("projectId"),
                                                dr("projectTitle"),
                                                dr("projectDescription"),
                                                dr("jobNumber"),
                                                 (IIf(dr("projectStatus") Is DBNull.Value, " ", dr("projectStatus"))),
                                                 (IIf(dr("portfolio") Is DBNull.Value, " ", dr("portfolio"))),
                                                  New client(dr("customerId"), dr("customerName")),
                                                  New User(dr("UserId"), dr("fullName"), dr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                  dr("projectStamp"),
                                                  dr("projectStartDate"), dr("projectEndDate"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Overload keyed by a single string. It uses the selectprojectbyhblresource procedure and
    ''' fills only three fields.
    ''' </summary>
    Public Function selectprojectbyConsigneeResource(ByVal hsebl As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyhblresource"
                    ' A single String argument selects this overload; the three-argument version
                    ' runs a different procedure and fills far more fields.
                    .Parameters.AddWithValue("phsebl", hsebl)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' Arguments are positional: the ETA column fills projectTitle, the
                        ' projectTitle column fills projectDescription, and every other field
                        ' keeps its constructor default.
                        Dim proj As New project(dr("projectId"), dr("ETA"), dr("projectTitle"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Saves Note for this projectid through editprojectNote and returns the note text from the
    ''' procedure's first row, not the Note property. Note itself is left as it was.
    ''' </summary>
    Public Function EditNote() As String
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editprojectNote"
                    .Parameters.AddWithValue("pNote", Note)
                    .Parameters.AddWithValue("pProjectId", projectid)
                    ' ExecuteReader is used because the result comes back as a row. With no row
                    ' the loop is skipped and the method returns Nothing.
                    dr = .ExecuteReader()
                    While dr.Read
                        ' The procedure returns the stored note after the update, and its first
                        ' row is the result. A DBNull note throws on assignment to String, so the
                        ' caller gets a message box and Nothing.
                        Dim prjNote As String = dr("notes")
                        Return prjNote
                    End While
                    dr.Close()

                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the notes column of the project table for this instance's projectid with an inline
    ''' statement, and leaves Note unchanged.
    ''' </summary>
    Public Function selectNote() As String
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select notes from project where projectid = @projectid"
                    ' The id is bound as a parameter value, not concatenated into the SQL text.
                    .Parameters.AddWithValue("@projectid", projectid)
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Only the first row is used. A DBNull note throws on assignment to
                        ' String, and Nothing is returned when the project has no row.
                        Dim prjNote As String = dr("notes")
                        Return prjNote
                    End While
                    dr.Close()

                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Matches rows of the projects table whose projectDescription equals bol. It returns a project
    ''' with status "New" and every other field defaulted, or Nothing when no row matches.
    ''' </summary>
    Public Function selectlocationbyBOL(ByVal bol As String) As project
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim proj As project
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select projectid,location from projects where projectDescription = @bol"
                    .Parameters.AddWithValue("@bol", bol)
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Only projectid is taken from the first matching row; the location column
                        ' is not stored in the project.
                        proj = New project(dr("projectId"), , , , "New")
                        Return proj
                    End While
                    dr.Close()
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a job number from selectProjectNumber without storing it in this instance's
    ''' jobNumber. A DBNull jobnumber throws on assignment to String, so the message box appears and
    ''' Nothing is returned.
    ''' </summary>
    Public Function selectJobNumber() As String
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectProjectNumber"
                    dr = .ExecuteReader()
                    While dr.Read
                        ' The procedure takes no parameters; the job number from its first row is
                        ' returned, or Nothing when it returns no rows.
                        Dim jbnum As String = dr("jobnumber")
                        Return jbnum
                    End While
                    dr.Close()

                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the first project whose job number matches jbNo, with client, user id, stamp and
    ''' dates filled. Order type, product and priority stay unset.
    ''' </summary>
    Public Function selectprojectClientByJobNumber(ByVal jbNo As String) As project
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectProjectClientByJobNumber"
                    .Parameters.AddWithValue("pJobNumber", jbNo)
                    dr = .ExecuteReader()

                    While dr.Read
                        ' A DBNull masterStamp or projectEndDate is replaced by Now, so a missing
                        ' end date reads as the moment of the query. For example, a NULL end date
                        ' fetched at 14:05 gives today's date at 14:05. projectStartDate has no
                        ' fallback and throws on DBNull, and the skipped sixth slot leaves
                        ' portfolio as "".
                        Dim project As project
                        ' Only the first row is returned. The user carries just its id, with the
                        ' other User arguments left at their defaults.
                        project = New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectDescription"),
                                            dr("jobNumber"),
                                             (IIf(dr("projectStatus") Is DBNull.Value, " ", dr("projectStatus"))),
                                               , New client(dr("clientId"), dr("clientname"), , , , , , , dr("clientnumber")),
                                              New User(dr("UserId"), , , , , , , True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                              CDate(IIf(dr("masterStamp") Is DBNull.Value, Now, dr("masterstamp"))), dr("projectStartDate"), CDate(IIf(dr("projectEndDate") Is DBNull.Value, Now, dr("projectEndDate"))))
                        Return project
                    End While
                    dr.Close()

                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends location as plocation to selectprojectbycontainerResource and builds each project
    ''' exactly as the three-argument selectprojectbyConsigneeResource does, so the same DBNull
    ''' rules apply.
    ''' </summary>
    Public Function selectprojectbylocation(ByVal location As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbycontainerResource"
                    .Parameters.AddWithValue("plocation", location)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                                       dr("projectTitle"),
                                                       dr("projectDescription"),
                                                        dr("jobNumber"),
                                                        (IIf(dr("projectStatus") Is DBNull.Value, " ", dr("projectStatus"))),
                                                        (IIf(dr("portfolio") Is DBNull.Value, " ", dr("portfolio"))),
                                                       New client(dr("customerId"), dr("customerName")),
                                                      New User(dr("UserId"), dr("fullName"), dr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                     dr("projectStamp"),
                                                     dr("projectStartDate"), dr("projectEndDate"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectprojectExpected with no parameters and builds each project the same way as
    ''' selectprojectbylocation, including its single-space fallback for DBNull status and
    ''' portfolio.
    ''' </summary>
    Public Function selectprojectExpected() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectExpected"
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                          dr("projectDescription"),
                                            dr("jobNumber"),
                                             (IIf(dr("projectStatus") Is DBNull.Value, " ", dr("projectStatus"))),
                                               (IIf(dr("portfolio") Is DBNull.Value, " ", dr("portfolio"))),
                                              New client(dr("customerId"), dr("customerName")),
                                              New User(dr("UserId"), dr("fullName"), dr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                             dr("projectStamp"),
                                             dr("projectStartDate"), dr("projectEndDate"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same object shape as the date loaders, plus ProjectProgress. A DBNull ProjectProgress cannot
    ''' be converted to Decimal, so it throws, and after the message box the method returns Nothing
    ''' in place of the list.
    ''' </summary>
    Public Function selectOpenprojects() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOpenprojects"
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' The five skipped slots leave NextBillDate, LastInvoiceDate,
                        ' NoOfBillPeriod, RecurrentPeriod and Note at their defaults.
                        ' ProjectProgress is the twenty-first argument.
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "",
                                            New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1),
                                            Nothing,
                                            Nothing,
                                            CDate(dr("projectstartdate")),
                                            CDate(dr("projectenddate")),
                                            New orderType(dr("ordertypeid"), dr("ordertypename")),
                                            New productold(dr("productid"), dr("productname")),
                                            Nothing,
                                            dr("priority"),
                                            , , , , ,
                                            dr("ProjectProgress"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as selectOpenprojects, restricted by myEmpID sent as pEmployeeID.
    ''' </summary>
    Public Function selectOpenprojectsUser(ByVal myEmpID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOpenprojectsUser"
                    .Parameters.AddWithValue("pEmployeeID", myEmpID)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "",
                                            New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1),
                                            Nothing,
                                            Nothing,
                                            CDate(dr("projectstartdate")),
                                            CDate(dr("projectenddate")),
                                            New orderType(dr("ordertypeid"), dr("ordertypename")),
                                            New productold(dr("productid"), dr("productname")),
                                            Nothing,
                                            dr("priority"),
                                            , , , , ,
                                            dr("ProjectProgress"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as selectOpenprojects, with no parameters, read from selectUnbilledProjects.
    ''' </summary>
    Public Function selectUnbilledProjects() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectUnbilledProjects"
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "",
                                            New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1),
                                            Nothing,
                                            Nothing,
                                            CDate(dr("projectstartdate")),
                                            CDate(dr("projectenddate")),
                                            New orderType(dr("ordertypeid"), dr("ordertypename")),
                                            New productold(dr("productid"), dr("productname")),
                                            Nothing,
                                            dr("priority"),
                                            , , , , ,
                                            dr("ProjectProgress"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists RecurrentInvoices rows as projects with client and bill dates filled; all other fields
    ''' keep their defaults.
    ''' </summary>
    Public Function selectRecurringprojects() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RecurrentInvoices"
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    ' Slot trace: after status "New", slot 6 is skipped, the client fills 7, slots
                    ' 8 through 15 are skipped, and NextBillDate fills 16 and LastInvoiceDate 17.
                    ' NoOfBillPeriod and RecurrentPeriod keep 1 and "YEAR", and a DBNull bill date
                    ' throws when converted to Date.
                    While dr.Read
                        ' Status is fixed to "New" rather than read from the row. Start and end
                        ' dates stay at Date.MinValue; only the bill dates and client fields are
                        ' filled.
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"), "New",
                                           , New client(dr("clientid"), dr("clientname"), , , , , , , dr("clientnumber")), , , , , ,
                                            , , , dr("NextBillDate"), dr("LastInvoiceDate"))

                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs DueRecurrentProjects with no parameters. Each row becomes one list entry built from
    ''' invoiceID, invoiceamount and an embedded project.
    ''' </summary>
    Public Function selectRecurringInvoices() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DueRecurrentProjects"
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    ' Slot trace for the embedded project: the client is in 7, projectEndDate in
                    ' 11, NextBillDate in 16 and LastInvoiceDate in 17, then 1, "YEAR" and the
                    ' Notes column fill 18 to 20. A DBNull in Notes, either bill date or the end
                    ' date throws, and the whole list is lost.
                    While dr.Read
                        ' The returned list holds commodityinvoice objects, not project objects,
                        ' each wrapping a project. In that project NoOfBillPeriod is always 1 and
                        ' RecurrentPeriod always "YEAR", whatever the database holds. Status is
                        ' always "New", and the start date is left at Date.MinValue.
                        Dim inv As New commodityinvoice(dr("invoiceID"), dr("invoiceamount"), New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"), "New",
                                           , New client(dr("clientid"), dr("clientname"), , , , , , , dr("clientnumber")), , , , dr("projectEndDate"), , , ,
                                            , dr("NextBillDate"), dr("LastInvoiceDate"), 1, "YEAR", dr("Notes")))

                        projectList.Add(inv)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the project table, keyed only by this instance's projectid; no other field is read.
    ''' </summary>
    Public Function UpdateProjectInvoiceStatus() As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Writes 0 to the invoiced column of this project. True is returned after the
                    ' statement runs even if no row has this projectid.
                    .CommandText = "Update project set invoiced = 0 where projectid = @projectid"
                    .Parameters.AddWithValue("@projectid", projectid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' Returns a list for a single pprojectid, built like selectprojectbylocation. The argument is
    ''' used, not this instance's projectid.
    ''' </summary>
    Public Function selectbyprojectid(ByVal pprojectid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyprojectid"
                    .Parameters.AddWithValue("pprojectid", pprojectid)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim aproject As New project(dr("projectId"),
                                           dr("projectTitle"),
                                          dr("projectDescription"),
                                            dr("jobNumber"),
                                             (IIf(dr("projectStatus") Is DBNull.Value, " ", dr("projectStatus"))),
                                               (IIf(dr("portfolio") Is DBNull.Value, " ", dr("portfolio"))),
                                              New client(dr("customerId"), dr("customerName")),
                                              New User(dr("UserId"), dr("fullName"), dr("UserName"), "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                             dr("projectStamp"),
                                             dr("projectStartDate"), dr("projectEndDate"))
                        projectList.Add(aproject)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as selectprojectbyEntryDate but read from selectprojectbyDueDate;
    ''' ProjectProgress and PurchaseOrder are not read.
    ''' </summary>
    Public Function selectprojectbyDueDate(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyDueDate"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "",
                                            New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1),
                                            Nothing,
                                            Nothing,
                                            CDate(dr("projectstartdate")),
                                            CDate(dr("projectenddate")),
                                            New orderType(dr("ordertypeid"), dr("ordertypename")),
                                            New productold(dr("productid"), dr("productname")),
                                            Nothing,
                                            dr("priority"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up ContainerprojectStatus for this instance's projectid through selectShipmentType.
    ''' The value is returned, not stored on the object.
    ''' </summary>
    Public Function selectShipmentType() As String
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim shipmentType As String
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipmentType"
                    .Parameters.AddWithValue("pprojectid", projectid)
                    shipmentType = ""
                    dr = .ExecuteReader
                    ' Every row overwrites shipmentType, so with several rows the last one wins. A DBNull
                    ' status becomes "".
                    While dr.Read
                        shipmentType = IIf(dr("ContainerprojectStatus") Is DBNull.Value, "", dr("ContainerprojectStatus"))
                    End While
                    dr.Close()
                    ' Returns "" when the procedure gives no rows, and Nothing only when connect()
                    ' fails or an error is caught.
                    Return shipmentType
                End With
            End If
        Catch myex As Exception
            ' Shown with an exclamation icon and an empty title, as in deleteproject and
            ' resetprojecttracking, unlike the plain message boxes in most other methods.
            MsgBox(myex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The parameter shadows the projectDescription property, so pprojectDescription receives the
    ''' argument while pprojectStartDate comes from this instance's projectStartDate. Set that
    ''' property before calling, or Date.MinValue is sent.
    ''' </summary>
    Public Function selectprojectbyprojectDescription(ByVal projectDescription As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyprojectDescription"
                    .Parameters.AddWithValue("pprojectDescription", projectDescription)
                    .Parameters.AddWithValue("pprojectStartDate", projectStartDate)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' By position the ETA column fills projectTitle and the projectTitle
                        ' column fills projectDescription; nothing else is read.
                        Dim proj As New project(dr("projectId"), dr("ETA"), dr("projectTitle"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Despite the name, this runs selectprojectbyJobNumber with jbNo as the job number. It matches
    ''' selectprojectbyJobNumber except that PurchaseOrder is not read and stays "".
    ''' </summary>
    Public Function selectprojectbymemberID(ByVal jbNo As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyJobNumber"
                    .Parameters.AddWithValue("pJobNumber", jbNo)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns every project whose job number matches jbNo as a list, with PurchaseOrder filled.
    ''' selectprojectbyJobNumber1 runs the same procedure and returns one project.
    ''' </summary>
    Public Function selectprojectbyJobNumber(ByVal jbNo As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyJobNumber"
                    .Parameters.AddWithValue("pJobNumber", jbNo)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' The six skipped slots put PurchaseOrder in the last position. A DBNull
                        ' purchase order throws when converted to String.
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"), , , , , , , dr("PurchaseOrder"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a single project for jbNo with the same columns as selectprojectbymemberID, so
    ''' PurchaseOrder stays "".
    ''' </summary>
    Public Function selectprojectbyJobNumber1(ByVal jbNo As String) As project
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyJobNumber"
                    .Parameters.AddWithValue("pJobNumber", jbNo)
                    dr = .ExecuteReader()
                    Dim prj As project = Nothing
                    Dim projectList As New ArrayList
                    ' prj is overwritten per row, so the last row is returned when the job number
                    ' matches several projects, and Nothing when none match.
                    While dr.Read
                        prj = New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"))

                    End While
                    dr.Close()
                    Return prj
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' prjID is a Short, so only ids up to 32767 can be requested here; selectbyprojectid takes an
    ''' Integer.
    ''' </summary>
    Public Function selectProjectByID(ByVal prjID As Short) As project
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectProjectByProjectID"
                    .Parameters.AddWithValue("pProjectID", prjID)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' Uses the same column set as selectprojectbyJobNumber1, but the procedure
                        ' is looked up by project id.
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"))
                        ' The reader is closed before returning the first row. With no rows the
                        ' loop is skipped and Nothing is returned.
                        dr.Close()
                        Return proj
                    End While
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists projects for CLid with the same mapping as selectprojectbyJobNumber, PurchaseOrder
    ''' included, so a DBNull purchase order throws here as well.
    ''' </summary>
    Public Function selectprojectbyClientID(ByVal CLid As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbyClientID"
                    .Parameters.AddWithValue("pClientID", CLid)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' CLid is passed as a string; the procedure receives it unchanged.
                        Dim proj As New project(dr("projectId"),
                                           dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "", New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1), Nothing, Nothing, CDate(dr("projectstartdate")), CDate(dr("projectenddate")), New orderType(dr("ordertypeid"), dr("ordertypename")), New productold(dr("productid"), dr("productname")), Nothing, dr("priority"), , , , , , , dr("PurchaseOrder"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists rows of selectNewprojects as projects with client, product and a fixed status filled.
    ''' Order type and user are Nothing, so these objects need both before addproject or
    ''' editproject.
    ''' </summary>
    Public Function selectNewproject() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewprojects"
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' Status is fixed to "New". The product goes into the thirteenth slot,
                        ' while order type, user and dates keep their defaults.
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            "New",
                                            , New client(dr("clientid"), dr("clientname"), , , , , , , dr("clientnumber")), , , , , ,
                                            New productold(dr("productid"), dr("productname")))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            ' No parameters are added here, so clearing them changes nothing for this command.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping as selectprojectbyDueDate, read from selectprojectbystartdate.
    ''' </summary>
    Public Function selectprojectbyStartdate(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectprojectbystartdate"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        Dim proj As New project(dr("projectId"),
                                            dr("projectTitle"),
                                            dr("projectdescription"),
                                            dr("jobNumber"),
                                            dr("projectstatus"),
                                            "",
                                            New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", dr("clientnumber"), "", 0, 1),
                                            Nothing,
                                            Nothing,
                                            CDate(dr("projectstartdate")),
                                            CDate(dr("projectenddate")),
                                            New orderType(dr("ordertypeid"), dr("ordertypename")),
                                            New productold(dr("productid"), dr("productname")),
                                            Nothing,
                                            dr("priority"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Writes this instance's projectStartDate to the projects table for its projectid, using an
    ''' inline statement with both values bound as parameters.
    ''' </summary>
    Function changeprojectStartDate() As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Only the start date is written; other changed fields need editproject. True
                    ' is returned even when no row matches projectid.
                    .CommandText = "update projects set projectStartDate = @projectStartDate where projectid = @projectid"
                    .Parameters.AddWithValue("@projectStartDate", projectStartDate)
                    .Parameters.AddWithValue("@projectid", projectid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
            ' False here follows a caught error and its message box; the final Return False covers
            ' a failed connect().
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists manifest rows for a month and year. Each project holds only the id and three text
    ''' columns placed by position, so read them back through the shifted properties.
    ''' </summary>
    Public Function selectprojectManifest(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmanifestList"
                    ' Month and year are passed as strings exactly as given; no range or format
                    ' check is made here.
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' By position the eta column becomes projectTitle, projectTitle becomes
                        ' projectDescription, jobNumber is "", and the projectDescription column
                        ' lands in projectStatus.
                        Dim proj As New project(dr("projectId"),
                                                dr("eta"),
                                                dr("projectTitle"),
                                                "",
                                                dr("projectDescription"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same positional mapping as selectprojectManifest, bounded by a date pair sent as pdatefrom
    ''' and pdateto instead of a month and year.
    ''' </summary>
    Public Function selectprojectManifest_interval(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmanifestListInterval"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader()
                    Dim projectList As New ArrayList
                    While dr.Read
                        ' The same shift applies: eta goes into projectTitle, projectTitle into
                        ' projectDescription, and projectDescription into projectStatus.
                        Dim proj As New project(dr("projectId"),
                                             dr("eta"),
                                             dr("projectTitle"),
                                             "",
                                             dr("projectDescription"))
                        projectList.Add(proj)
                    End While
                    dr.Close()
                    Return projectList
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Saves this instance through the editproject procedure, keyed by projectid. Nothing is read
    ''' back, so the object stays as the caller left it.
    ''' </summary>
    Function editproject() As Boolean
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editproject"
                    ' projectid selects the row to change, and a projectid of 0 left from the
                    ' constructor default is sent as is.
                    .Parameters.AddWithValue("pprojectid", projectid)
                    ' Same parameter set as addproject plus pprojectid, with the same upper-casing
                    ' and the same requirement that every referenced object is set.
                    .Parameters.AddWithValue("pprojectTitle", projectTitle.ToUpper)
                    .Parameters.AddWithValue("pprojectDescription", projectDescription.ToUpper)
                    .Parameters.AddWithValue("pjobNumber", jobNumber.ToUpper)
                    .Parameters.AddWithValue("pprojectStatus", projectStatus)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("pprojectStartDate", projectStartDate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pprojectEndDate", projectEndDate)
                    .Parameters.AddWithValue("porderTypeId", myorderType.orderTypeid)
                    .Parameters.AddWithValue("pProductId", myProduct.productid)
                    .Parameters.AddWithValue("pPriority", _priority)
                    .Parameters.AddWithValue("pPurchaseOrder", PurchaseOrder)
                    ' The affected-row count is discarded, so True confirms only that the
                    ' procedure ran without error.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message)
            Return False
        Finally
            ' Runs on every exit, including a failed connect(), and empties the parameter list
            ' before the command is disposed.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' In a Boolean function Return Nothing yields False, so False covers both a failed
        ' connect() and a caught error.
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes through the deleteproject procedure using only this instance's projectid; the
    ''' in-memory object is not changed.
    ''' </summary>
    Function deleteproject() As Integer
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteproject"
                    .Parameters.AddWithValue("pprojectid", projectid)
                    ' 1 is returned once the procedure has run, whether or not a row with this
                    ' projectid existed.
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' In an Integer function Nothing is 0, so the result is 1 after the procedure ran and 0
        ' when connect() failed or an error was shown.
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls ResetprojectTrack with only this instance's projectid; no other field is sent and
    ''' nothing is read back.
    ''' </summary>
    Function resetprojecttracking() As Integer
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ResetprojectTrack"
                    .Parameters.AddWithValue("pprojectid", projectid)
                    ' Same return convention as deleteproject: 1 after the procedure runs, 0 on
                    ' failure.
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch myex As Exception
            MsgBox(myex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
End Class
