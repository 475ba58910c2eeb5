' Holds one school registration as a serializable object and reads and writes registrations in
' MySQL, mostly through stored procedures and a few plain SQL queries. Callers fill the properties
' first (client, project, user, term, year and so on) and then call an instance method. Each
' method builds a fresh MySqlCommand on the shared connection _cn once connect() returns True, and
' takes its parameters from the current property values. Read methods turn each result row into a
' new registerschool through the positional constructor and collect the rows in an ArrayList.
' Every method closes the connection in Finally, and errors are shown in a message box rather than
' thrown, so callers see only Nothing, False, 0 or a default date.
Imports MySql.Data.MySqlClient
''' <summary>
''' Marked Serializable, so serializing an instance also serializes the project, User, client,
''' freightcurrency, clientinvoiceterm and clientinvoice objects held in its fields, and their types
''' must be serializable too. The class is both the data holder and the data-access entry point for
''' registrations.
''' </summary>
<Serializable> Public Class registerschool
    Private _registerschoolid As Integer
    Private _project As project
    Private _registerschoolamount As Decimal
    Private _DateRegistered As Date
    Private _user As User
    Private _schoolTerm As String
    Private _totalAmt As Decimal
    Private _CollectionDate As Date
    Private _registerschoolNumber As String
    Private _client As client
    Private _shipTo As String
    Private _registerschoolCurrency As freightcurrency
    Private _term As clientinvoiceterm
    Private _year As String
    Private _invoice As clientinvoice
    Private _subject As String
    Private _contact As String

    ''' <summary>
    ''' Every parameter is optional so that read methods can fill only the columns they select,
    ''' skipping the others with bare commas. When omitted, the id and both amounts are 0 (ptotalAmt
    ''' = Nothing also becomes 0 for a Decimal), both dates are 1/1/0001, strings are "" and
    ''' references are Nothing. Values are assigned through the properties, so the number, subject
    ''' and contact are stored upper-cased. Term has no parameter and stays Nothing.
    ''' </summary>
    Public Sub New(Optional ByVal pregisterschoolid As Integer = 0, Optional ByVal pregisterschoolamount As Decimal = 0, Optional ByVal pproject As project = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal pDateRegistered As Date = Nothing, Optional ByVal pSchoolTerm As String = "", Optional ByVal ptotalAmt As Decimal = Nothing, Optional ByVal pregisterschoolNumber As String = "", Optional ByVal pCollectionDate As Date = Nothing,
                   Optional ByVal pclient As client = Nothing, Optional ByVal pShipTo As String = "", Optional ByVal pCurrency As freightcurrency = Nothing, Optional ByVal pYear As String = "", Optional ByVal pInvoice As clientinvoice = Nothing, Optional ByVal pSubject As String = "", Optional ByVal pContact As String = "")
        registerschoolid = pregisterschoolid
        project = pproject
        user = puser
        DateRegistered = pDateRegistered
        registerschoolamount = pregisterschoolamount
        totalAmt = ptotalAmt
        SchoolTerm = pSchoolTerm
        registerschoolNumber = pregisterschoolNumber
        CollectionDate = pCollectionDate
        Me.Client = pclient
        ShipTo = pShipTo
        registerschoolCurrency = pCurrency
        Year = pYear
        Me.Invoice = pInvoice
        Me.Subject = pSubject
        Me.Contact = pContact
    End Sub
    Public Property Invoice() As clientinvoice
        Get
            Return _invoice
        End Get
        Set(value As clientinvoice)
            _invoice = value
        End Set
    End Property
    ''' <summary>
    ''' The setter upper-cases the value before storing it, so "abc" is kept and returned as "ABC".
    ''' Because ToUpper is called on the value, it must not be Nothing; the constructor passes "" by
    ''' default.
    ''' </summary>
    Public Property Contact() As String
        Get
            Return _contact.ToUpper
        End Get
        Set(value As String)
            _contact = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased the same way as Contact, so the value must be a non-null string.
    ''' </summary>
    Public Property Subject() As String
        Get
            Return _subject.ToUpper
        End Get
        Set(value As String)
            _subject = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' A free-form string sent unchanged as pYear or pSchoolYear; no format is checked here.
    ''' </summary>
    Public Property Year() As String
        Get
            Return _year
        End Get
        Set(value As String)
            _year = value
        End Set
    End Property
    ''' <summary>
    ''' Key of the registration row. The update, status, invoice, edit, supplementary, year-copy,
    ''' delete and by-id methods send it, so it must be set first, for example from element 0 of
    ''' addregisterschool's result.
    ''' </summary>
    Public Property registerschoolid() As Integer
        Get
            Return _registerschoolid
        End Get
        Set(ByVal Value As Integer)
            _registerschoolid = Value
        End Set
    End Property

    Public Property Term() As clientinvoiceterm
        Get
            Return _term
        End Get
        Set(ByVal Value As clientinvoiceterm)
            _term = Value
        End Set
    End Property


    ''' <summary>
    ''' Filled only by the interval and all-rows list methods, from the currencyrate and
    ''' CurrencySymbol columns.
    ''' </summary>
    Public Property registerschoolCurrency() As freightcurrency
        Get
            Return _registerschoolCurrency
        End Get
        Set(ByVal Value As freightcurrency)
            _registerschoolCurrency = Value
        End Set
    End Property

    Public Property ShipTo() As String
        Get
            Return _shipTo
        End Get
        Set(ByVal Value As String)
            _shipTo = Value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased on set like Contact, and sent as pRegistrationNumber by add and edit. Rows from
    ''' SelectSchoolRegistrationByID and SelectPendingSchoolRegistration skip this argument, so the
    ''' number stays "".
    ''' </summary>
    Public Property registerschoolNumber() As String
        Get
            Return _registerschoolNumber.ToUpper
        End Get
        Set(ByVal Value As String)
            _registerschoolNumber = Value.ToUpper
        End Set
    End Property

    Public Property project() As project
        Get
            Return _project
        End Get
        Set(ByVal Value As project)
            _project = Value
        End Set
    End Property

    ''' <summary>
    ''' The by-id, by-date, by-client, by-contact and pending readers pass 0 here. Only the interval
    ''' lists, selectregisterschool and selectpackageregisterschool fill it from a column.
    ''' </summary>
    Public Property registerschoolamount() As Decimal
        Get
            Return _registerschoolamount
        End Get
        Set(ByVal Value As Decimal)
            _registerschoolamount = Value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before add, edit and the client or date queries, because they read user.userid.
    ''' Rows from the interval lists leave it Nothing.
    ''' </summary>
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    Public Property DateRegistered() As Date
        Get
            Return _DateRegistered
        End Get
        Set(ByVal Value As Date)
            _DateRegistered = Value
        End Set
    End Property

    ''' <summary>
    ''' Read by SetCollectionDate, which applies it to a whole term, and by
    ''' UpdateRegistrationCollectionDate, which applies it to one registration. SelectColectionDate
    ''' returns a date rather than setting this property.
    ''' </summary>
    Public Property CollectionDate() As Date
        Get
            Return _CollectionDate
        End Get
        Set(ByVal Value As Date)
            _CollectionDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Key for the term-wide calls: SetCollectionDate, SelectColectionDate, registerSchoolPeriod
    ''' and checkTermRegistration.
    ''' </summary>
    Public Property SchoolTerm() As String
        Get
            Return _schoolTerm
        End Get
        Set(ByVal Value As String)
            _schoolTerm = Value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the TotalAmount or totalAmt column; the interval lists turn a DBNull into 0
    ''' first.
    ''' </summary>
    Public Property totalAmt() As Decimal
        Get
            Return _totalAmt
        End Get
        Set(ByVal Value As Decimal)
            _totalAmt = Value
        End Set
    End Property

    ''' <summary>
    ''' In the interval and all-rows lists this holds a client built as (0, discountAmount), and the
    ''' registered client sits inside project. In the other readers it is built from ClientID and
    ''' ClientName.
    ''' </summary>
    Public Property Client() As client
        Get
            Return _client
        End Get
        Set(ByVal Value As client)
            _client = Value
        End Set
    End Property

    ''' <summary>
    ''' Inserts a registration through the RegisterSchool procedure and returns its four output
    ''' parameters in a fixed order: index 0 is the new registration id, 1 the project id, 2 the
    ''' client id and 3 the client name, each as the raw parameter value. grp is sent as pGroup
    ''' alongside the properties. Client, project and user must not be Nothing, because their
    ''' members are read while the parameters are built. Returns Nothing when connect() fails or on
    ''' any error.
    ''' </summary>
    Function addregisterschool(ByVal grp As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try

            ' Nothing is sent unless connect() returns True. Otherwise the method returns Nothing
            ' without showing a message.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RegisterSchool"
                    .Parameters.AddWithValue("pClientID", Client.clientid)
                    .Parameters.AddWithValue("pClientName", Client.name)
                    .Parameters.AddWithValue("pPhone", Client.phone)
                    .Parameters.AddWithValue("pProjectID", project.projectid)
                    .Parameters.AddWithValue("pSchoolTerm", SchoolTerm)
                    .Parameters.AddWithValue("pGroup", grp)
                    .Parameters.AddWithValue("pSchoolYear", Year)
                    .Parameters.AddWithValue("pSubject", Subject)
                    .Parameters.AddWithValue("pCollectionDate", CollectionDate)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pContact", Contact)
                    .Parameters.AddWithValue("pDateRegistered", DateRegistered)
                    .Parameters.AddWithValue("pRegistrationNumber", registerschoolNumber)
                    ' Output parameters are added without values. After ExecuteNonQuery the
                    ' connector fills each Value from the procedure, so these names must match the
                    ' procedure's OUT parameters.
                    .Parameters.Add("pregisterschoolid", MySqlDbType.Int32)
                    .Parameters("pregisterschoolid").Direction = ParameterDirection.Output
                    .Parameters.Add("myProjectID", MySqlDbType.Int32)
                    .Parameters("myProjectID").Direction = ParameterDirection.Output
                    .Parameters.Add("myClientID", MySqlDbType.Int32)
                    .Parameters("myClientID").Direction = ParameterDirection.Output
                    .Parameters.Add("myClientName", MySqlDbType.VarChar)
                    .Parameters("myClientName").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' The order of these Add calls is the only way to tell the four values apart
                    ' in the returned list.
                    Dim ar = New ArrayList
                    ar.Add(.Parameters("pregisterschoolid").Value)
                    ar.Add(.Parameters("myProjectID").Value)
                    ar.Add(.Parameters("myClientID").Value)
                    ar.Add(.Parameters("myClientName").Value)
                    Return ar
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' The error is shown and swallowed; the caller sees only Nothing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Sets a collection date for a whole school term; only SchoolTerm and CollectionDate are sent.
    ''' UpdateRegistrationCollectionDate, by contrast, targets one registration by id. Returns True
    ''' once the procedure has run, and False when connect() fails or the call throws.
    ''' </summary>
    Function SetCollectionDate() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SetCollectionDate"
                    .Parameters.AddWithValue("pSchoolTerm", SchoolTerm)
                    .Parameters.AddWithValue("pCollectionDate", CollectionDate)

                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Per-registration counterpart of SetCollectionDate: registerschoolid picks the row and
    ''' CollectionDate is the new value. True and False have the same meaning as in
    ''' SetCollectionDate.
    ''' </summary>
    Function UpdateRegistrationCollectionDate() As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateRegistrationCollectionDate"
                    .Parameters.AddWithValue("pRegistrationID", registerschoolid)
                    .Parameters.AddWithValue("pCollectionDate", CollectionDate)
                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' vStatus has no declared type, so it is Object and reaches pStatus as whatever the caller
    ''' passed. AddWithValue infers the MySQL type from that runtime value.
    ''' </summary>
    Function ChangeSchoolStatus(ByVal vStatus) As Boolean
        Dim cmd As New MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ChangeSchoolStatus"
                    .Parameters.AddWithValue("pStatus", vStatus)
                    .Parameters.AddWithValue("pRegisterID", registerschoolid)
                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Free-text search over the registerschools table, built as plain SQL rather than a procedure
    ''' call. The input is split on spaces, and a row matches when any word appears in any of the
    ''' listed fields. Each returned registerschool carries only its id; every other property keeps
    ''' its constructor default.
    ''' </summary>
    Function searchregisterschool(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    ' combiner is empty for the first word and ") or (" afterwards, which closes
                    ' one word's group and opens the next. orCOmbiner places " or " between the
                    ' fields inside a group.
                    Dim combiner As String = ""
                    Dim orCOmbiner As String = ""
                    Dim sqlText As String = ""
                    ' These column names go into the SQL text as they are, so each must be an
                    ' existing column of registerschools. Adding a name here widens the group for
                    ' every word.
                    Dim fields = New String() {"registerschool", "jobNumber", "projecttitle"} 'edit this list of fields as needed
                    Dim wordIndex As Integer = 0
                    For Each myStr In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sqlText += combiner
                        orCOmbiner = ""
                        ' The search words only ever reach the SQL as parameters. Only the fixed
                        ' field names are placed in the text. Extra spaces are dropped, and only an
                        ' empty input yields the word "", whose pattern "%%" matches every row with
                        ' a non-null field.
                        .Parameters.AddWithValue("@w" & wordIndex, "%" & myStr & "%")
                        For Each f As String In fields
                            sqlText += orCOmbiner & f & " like @w" & wordIndex
                            orCOmbiner = " or "
                        Next
                        combiner = ") or ("
                        ' wordIndex gives each word its own parameter name (@w0, @w1, …), so a
                        ' later word never overwrites an earlier word's value.
                        wordIndex += 1
                    Next
                    ' For "abc def" this yields select * from registerschools where
                    ' ((registerschool like @w0 or jobNumber like @w0 or projecttitle like @w0) or
                    ' (registerschool like @w1 or jobNumber like @w1 or projecttitle like @w1)),
                    ' with @w0 = "%abc%" and @w1 = "%def%".
                    sqlText = "select * from registerschools where ((" & sqlText & "))"
                    .CommandText = sqlText
                    .CommandType = CommandType.Text
                    Dim mList = New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only the registerschoolId column is read for each row.
                        Dim row = New registerschool(dr("registerschoolId"))

                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Loads the registration whose id is registerschoolid into a list, which is empty when nothing
    ''' matches. Rows are built by position: registerID, amount 0, project from projectID and
    ''' projecttitle, user from UserID and fullName, DateRegistered, SchoolTerm, TotalAmount as
    ''' totalAmt, the number skipped, CollectionDate, client from ClientID and ClientName, ShipTo
    ''' and currency skipped, SchoolYear as Year, and invoice from InvoiceID and InvoiceNumber.
    ''' </summary>
    Function SelectSchoolRegistrationByID() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectSchoolRegistrationByID"
                    .Parameters.AddWithValue("pRegisterID", registerschoolid)
                    dr = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        ' Each column value is an Object converted implicitly to the parameter's
                        ' type. A DBNull in a Date or Decimal column therefore raises an error,
                        ' which the Catch turns into a message and a Nothing result.
                        Dim row As New registerschool(dr("registerID"), 0, New project(dr("projectID"), dr("projecttitle")), New User(dr("UserID"), dr("fullName")), dr("DateRegistered"),
                                                      dr("SchoolTerm"), dr("TotalAmount"), , dr("CollectionDate"), New client(dr("ClientID"), dr("ClientName")), , , dr("SchoolYear"), New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Same row mapping as SelectSchoolRegistrationByID, but it also fills registerschoolNumber
    ''' from RegisterSchoolNumber. The filter is the two dates plus the current user's id, so user
    ''' must be set.
    ''' </summary>
    Function SelectClientSchoolRegistrationByDate(ByVal pDatefrom As DateTime, ByVal pdateto As DateTime) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientSchoolRegistrationByDate"
                    .Parameters.AddWithValue("pDateFrom", pDatefrom)
                    .Parameters.AddWithValue("pDateTo", pdateto)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    dr = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerID"), 0, New project(dr("projectID"), dr("projecttitle")), New User(dr("UserID"), dr("fullName")), dr("DateRegistered"), dr("SchoolTerm"), dr("TotalAmount"),
                                                      dr("RegisterSchoolNumber"), dr("CollectionDate"), New client(dr("ClientID"), dr("ClientName")), , , dr("SchoolYear"), New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Registrations of one client for the SchoolTerm and Year in the properties, limited by
    ''' user.userid. Client and user must both be set.
    ''' </summary>
    Function SelectClientSchoolRegistration() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientSchoolRegistration"
                    .Parameters.AddWithValue("pClientId", Client.clientid)
                    .Parameters.AddWithValue("pTerm", SchoolTerm)
                    .Parameters.AddWithValue("pYear", Year)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    dr = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerID"), 0, New project(dr("projectID"), dr("projecttitle")), New User(dr("UserID"), dr("fullName")), dr("DateRegistered"), dr("SchoolTerm"), dr("TotalAmount"),
                                                      dr("RegisterSchoolNumber"), dr("CollectionDate"), New client(dr("ClientID"), dr("ClientName")), , , dr("SchoolYear"), New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Returns the stored collection date for SchoolTerm. If several rows come back, the last one
    ''' wins. With no rows the local keeps the Date default 1/1/0001, and Return Nothing on failure
    ''' also yields 1/1/0001, so the value cannot distinguish a failure from a missing row.
    ''' </summary>
    Function SelectColectionDate() As Date
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Dim CellectionDate As Date
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCollectionDate"
                    .Parameters.AddWithValue("pSchoolTerm", SchoolTerm)
                    dr = .ExecuteReader
                    While dr.Read
                        ' A stored date equal to 1/1/0001, the Date default, is replaced by Now,
                        ' so a term without a real date reports the current time. Any other value
                        ' is returned as read; the string literal is converted to a Date for the
                        ' comparison.
                        CellectionDate = If(CDate(dr("CollectionDate")) = "1/1/0001", Now, dr("CollectionDate"))
                    End While
                    dr.Close()
                    Return CellectionDate
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Like SelectClientSchoolRegistration without the term filter: every registration of Client in
    ''' Year for the current user.
    ''' </summary>
    Function SelectClientSchoolRegistrationByClientID() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientSchoolRegistrationByClientID"
                    .Parameters.AddWithValue("pClientId", Client.clientid)
                    .Parameters.AddWithValue("pYear", Year)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    dr = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerID"), 0, New project(dr("projectID"), dr("projecttitle")), New User(dr("UserID"), dr("fullName")), dr("DateRegistered"), dr("SchoolTerm"), dr("TotalAmount"),
                                                      dr("RegisterSchoolNumber"), dr("CollectionDate"), New client(dr("ClientID"), dr("ClientName")), , , dr("SchoolYear"), New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Filters by the contact passed in cntact, not by the Contact property, so the value is sent
    ''' as given without upper-casing. Term, year and user come from the properties.
    ''' </summary>
    Function SelectClientSchoolRegistrationByContact(ByVal cntact As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientSchoolRegistrationByContact"
                    .Parameters.AddWithValue("pContact", cntact)
                    .Parameters.AddWithValue("pTerm", SchoolTerm)
                    .Parameters.AddWithValue("pYear", Year)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    dr = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerID"), 0, New project(dr("projectID"), dr("projecttitle")), New User(dr("UserID"), dr("fullName")), dr("DateRegistered"), dr("SchoolTerm"), dr("TotalAmount"),
                                                      dr("RegisterSchoolNumber"), dr("CollectionDate"), New client(dr("ClientID"), dr("ClientName")), , , dr("SchoolYear"), New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Takes no parameters; the procedure alone decides which registrations count as pending. Rows
    ''' map like those of SelectSchoolRegistrationByID, with the number left "".
    ''' </summary>
    Function SelectPendingSchoolRegistration() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPendingSchoolRegistration"
                    dr = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerID"), 0, New project(dr("projectID"), dr("projecttitle")), New User(dr("UserID"), dr("fullName")), dr("DateRegistered"), dr("SchoolTerm"), dr("TotalAmount"), ,
                                                      dr("CollectionDate"), New client(dr("ClientID"), dr("ClientName")), , , dr("SchoolYear"), New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Links the invoice held in Invoice to this registration. Both registerschoolid and Invoice
    ''' must be set, since Invoice.clientinvoiceid is read.
    ''' </summary>
    Function registerInvoice() As Boolean
        Dim cmd As New MySqlCommand
        Try


            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddRegisterInvoice"
                    .Parameters.AddWithValue("pRegisterID", registerschoolid)
                    .Parameters.AddWithValue("pInvoiceID", Invoice.clientinvoiceid)
                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Records SchoolTerm and Year through registerSchoolPeriod; selectregisterperiod reads them
    ''' back from the registerschoolperiod table.
    ''' </summary>
    Function registerSchoolPeriod() As Boolean
        Dim cmd As New MySqlCommand
        Try


            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "registerSchoolPeriod"
                    .Parameters.AddWithValue("pTerm", SchoolTerm)
                    .Parameters.AddWithValue("pYear", Year)
                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Reads the whole registerschoolperiod table and returns a registerschool that carries only
    ''' SchoolTerm and Year from the last row read. Returns Nothing when the table is empty, when
    ''' connect() fails or on error.
    ''' </summary>
    Function selectregisterperiod() As registerschool
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from registerschoolperiod"
                    dr = .ExecuteReader
                    Dim mregisterschool As registerschool = Nothing

                    While dr.Read
                        ' Arguments are placed by position: the sixth is pSchoolTerm and the
                        ' thirteenth is pYear. Adding or reordering constructor parameters would
                        ' shift these.
                        mregisterschool = New registerschool(,, , , , dr("SchoolTerm"), , , , , , , dr("SchoolYear"))
                    End While
                    dr.Close()
                    Return mregisterschool
                End With

            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Only the row count carries information. One empty registerschool is added for each row
    ''' returned for project.projectid, so Count = 0 means no rows, and Nothing means the check did
    ''' not run.
    ''' </summary>
    Function checkregisterschool_exist() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkregisterschool_exist"
                    .Parameters.AddWithValue("pprojectid", Me.project.projectid)
                    dr = .ExecuteReader
                    Dim mList = New ArrayList
                    While dr.Read
                        Dim row = New registerschool()
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    Function selectpackageregisterschool() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageregisterschool"
                    dr = .ExecuteReader
                    Dim mList = New ArrayList
                    While dr.Read
                        ' The project id comes from a column labelled project.projectid, and that
                        ' label must match the result set exactly.
                        Dim row = New registerschool(dr("registerschoolId"), dr("amount"), New project(dr("project.projectid")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Writes the editable properties back to the row identified by registerschoolid. The
    ''' parameters mirror addregisterschool, without pGroup and the outputs, so Client, project and
    ''' user must be set. When connect() is False no Return runs, and the function ends with the
    ''' Boolean default False.
    ''' </summary>
    Function editregisterschool() As Boolean
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditSchoolRegister"
                    .Parameters.AddWithValue("pregisterid", registerschoolid)
                    .Parameters.AddWithValue("pClientID", Client.clientid)
                    .Parameters.AddWithValue("pClientName", Client.name)
                    .Parameters.AddWithValue("pPhone", Client.phone)
                    .Parameters.AddWithValue("pProjectID", project.projectid)
                    .Parameters.AddWithValue("pSchoolTerm", SchoolTerm)
                    .Parameters.AddWithValue("pSchoolYear", Year)
                    .Parameters.AddWithValue("pCollectionDate", CollectionDate)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pRegistrationNumber", registerschoolNumber)
                    .Parameters.AddWithValue("pDateRegistered", DateRegistered)
                    .Parameters.AddWithValue("pSubject", Subject)
                    .Parameters.AddWithValue("pContact", Contact)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Declared As String, so the Boolean results are converted: success gives "True", an error
    ''' gives "False", and a failed connect() gives Nothing.
    ''' </summary>
    Function addSupplementaryregisterschool(ByVal supp As String) As String
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryregisterschool"
                    .Parameters.AddWithValue("pregisterschoolid1", registerschoolid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Returns the registrations whose project matches the given description, each holding only its
    ''' id.
    ''' </summary>
    Function selectregisterschoolbyprojectDescription(ByVal hseprojectDescription As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschoolsbyprojectDescription"
                    .Parameters.AddWithValue("pprojectDescription", hseprojectDescription)
                    Dim mList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read
                        Dim row As registerschool = New registerschool(dr("registerschoolid"))
                        mList.Add(row)
                    End While
                    dr.Close()

                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns the NoRegistered count for SchoolTerm, Year and Client.name, taking the last row if
    ''' there is more than one. The Integer is narrowed to Int16 inside the Try, so a count above
    ''' 32767 ends in the Catch. No row, a failed connect() and an error all return 0.
    ''' </summary>
    Function checkTermRegistration() As Int16
        Dim cmd As New MySqlCommand
        Dim NoRegister As Integer
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkTermRegistration"
                    .Parameters.AddWithValue("pTerm", SchoolTerm)
                    .Parameters.AddWithValue("pYear", Year)
                    .Parameters.AddWithValue("pClientname", Client.name)
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read
                        NoRegister = dr("NoRegistered")
                    End While
                    dr.Close()
                    Return NoRegister
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' sid is sent as pclientid and ohid as pprojectid, the reverse of the procedure's parameter
    ''' order. invtype goes to pregisterschooltype as a single Char. Rows fill only the id, amount,
    ''' project and user ids, DateRegistered, SchoolTerm and totalAmt.
    ''' </summary>
    Function selectregisterschool(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschool"
                    .Parameters.AddWithValue("pprojectid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pregisterschooltype", invtype)
                    Dim mList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read

                        Dim row As registerschool = New registerschool(dr("registerschoolId"), dr("registerschoolamount"), New project(dr("projectid")), New User(dr("userid")), dr("DateRegistered"), dr("SchoolTerm"), dr("totalAmt"))
                        mList.Add(row)

                    End While
                    dr.Close()

                    Return mList
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Reads a running number from a table chosen by pGroup; only the exact upper-case values
    ''' SCHOOL, AGENT and DISTRICT select a table. The last Number read is returned, and no rows, a
    ''' failed connect() or an error give 0.
    ''' </summary>
    Function RegisterschoolNo(ByVal pGroup As String) As Integer
        Dim cmd As New MySqlCommand
        Dim rNum As Integer
        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    If pGroup = "SCHOOL" Then

                        .CommandText = "select Number from regNumbers"
                    ElseIf pGroup = "AGENT" Then
                        .CommandText = "select Number from regNumbersagents"
                    ElseIf pGroup = "DISTRICT" Then
                        .CommandText = "select Number from regNumbersdistricts"
                    End If
                    Dim mList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Each row overwrites rNum, so the last row decides the result.
                        rNum = dr("Number")
                    End While
                    dr.Close()
                    Return rNum
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Overload that asks the selectSchoolRegistrationNumber procedure for a group's number within
    ''' term pTerm instead of reading a fixed table. The same last-row and 0 rules apply.
    ''' </summary>
    Function RegisterschoolNo(ByVal pGroup As String, ByVal pTerm As String) As Integer
        Dim cmd As New MySqlCommand
        Dim rNum As Integer
        Try
            If connect() Then

                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectSchoolRegistrationNumber"
                    .Parameters.AddWithValue("pSchoolTerm", pTerm)
                    .Parameters.AddWithValue("pGroup", pGroup)
                    Dim mList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        rNum = dr("Number")
                    End While
                    dr.Close()
                    Return rNum
                End With
            Else
                Return Nothing
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
            End With
        End Try
    End Function
    ''' <summary>
    ''' Lists the registrations between adate1 and adate2 with the fullest mapping in the class.
    ''' project gets the id, title, "", jobNumber, "New", "" and the registered client; user is
    ''' skipped; Client is client(0, discountAmount); currency takes currencyrate and
    ''' CurrencySymbol; the invoice also takes InvoiceStatus. Every failure path, including a False
    ''' connect(), ends at the final Return Nothing.
    ''' </summary>
    Function selectregisterschoolList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschoolsbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        ' IIf turns a DBNull amount or total into 0 before the Decimal conversion.
                        ' IIf evaluates both branches, but each branch is only a column read.
                        Dim row As New registerschool(dr("registerschoolid"), IIf(dr("registerschoolamount") Is DBNull.Value, 0, dr("registerschoolamount")), New project(dr("projectid"), dr("projecttitle"), "", dr("jobNumber"), "New",
                                                      "", New client(dr("clientid"), dr("clientname"))), , dr("DateRegistered"), dr("registerschoolSchoolTerm"), IIf(dr("totalAmt") Is DBNull.Value, 0, dr("totalAmt")),
                                                      dr("registerschoolNumber"), , New client(0, dr("discountAmount")), , New freightcurrency(,, dr("currencyrate"), dr("CurrencySymbol")), , New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber"), , , dr("InvoiceStatus")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Same as selectregisterschoolList, limited to one client taken from
    ''' project.customer.clientid. project and its customer must therefore be set; the Client
    ''' property is not used.
    ''' </summary>
    Function selectClientregisterschools(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientregisterschoolsbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    .Parameters.AddWithValue("pClientID", project.customer.clientid)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerschoolid"), IIf(dr("registerschoolamount") Is DBNull.Value, 0, dr("registerschoolamount")), New project(dr("projectid"), dr("projecttitle"), "", dr("jobNumber"), "New",
                                                      "", New client(dr("clientid"), dr("clientname"))), , dr("DateRegistered"), dr("registerschoolSchoolTerm"), IIf(dr("totalAmt") Is DBNull.Value, 0, dr("totalAmt")),
                                                      dr("registerschoolNumber"), , New client(0, dr("discountAmount")), , New freightcurrency(,, dr("currencyrate"), dr("CurrencySymbol")), , New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber"), , , dr("InvoiceStatus")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping and failure handling as selectregisterschoolList, with no filter.
    ''' </summary>
    Function selectAllregisterschools() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllregisterschools"

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerschoolid"), IIf(dr("registerschoolamount") Is DBNull.Value, 0, dr("registerschoolamount")), New project(dr("projectid"), dr("projecttitle"), "", dr("jobNumber"), "New",
                                                      "", New client(dr("clientid"), dr("clientname"))), , dr("DateRegistered"), dr("registerschoolSchoolTerm"), IIf(dr("totalAmt") Is DBNull.Value, 0, dr("totalAmt")),
                                                      dr("registerschoolNumber"), , New client(0, dr("discountAmount")), , New freightcurrency(,, dr("currencyrate"), dr("CurrencySymbol")), , New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber"), , , dr("InvoiceStatus")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping again, over the rows returned by selectAllregisterschoolYears.
    ''' </summary>
    Function selectAllYearregisterschools() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllregisterschoolYears"

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mList As New ArrayList
                    While dr.Read
                        Dim row As New registerschool(dr("registerschoolid"), IIf(dr("registerschoolamount") Is DBNull.Value, 0, dr("registerschoolamount")), New project(dr("projectid"), dr("projecttitle"), "", dr("jobNumber"), "New",
                                                      "", New client(dr("clientid"), dr("clientname"))), , dr("DateRegistered"), dr("registerschoolSchoolTerm"), IIf(dr("totalAmt") Is DBNull.Value, 0, dr("totalAmt")),
                                                      dr("registerschoolNumber"), , New client(0, dr("discountAmount")), , New freightcurrency(,, dr("currencyrate"), dr("CurrencySymbol")), , New clientinvoice(dr("InvoiceID"), , , , dr("InvoiceNumber"), , , dr("InvoiceStatus")))
                        mList.Add(row)
                    End While
                    dr.Close()
                    Return mList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Returns an Integer status: 1 once the procedure has run for registerschoolid, and 0 after an
    ''' error. A False connect() also ends with 0, the Integer default, because no Return runs.
    ''' </summary>
    Function saveregisterschoolAsYear() As Integer
        Dim cmd As New MySqlCommand
        Try


            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "saveregisterschoolAsYear"
                    .Parameters.AddWithValue("pregisterschoolid", registerschoolid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function
    ''' <summary>
    ''' Counterpart of saveregisterschoolAsYear, with the same id parameter and the same 1 and 0
    ''' results.
    ''' </summary>
    Function saveYearAsregisterschool() As Integer
        Dim cmd As New MySqlCommand
        Try


            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "saveYearAsregisterschool"
                    .Parameters.AddWithValue("pregisterschoolid", registerschoolid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function
    ''' <summary>
    ''' Deletes the row identified by registerschoolid, with the same 1 and 0 results as the
    ''' year-copy methods.
    ''' </summary>
    Function deleteregisterschool() As Integer
        Dim cmd As New MySqlCommand
        Try


            If connect() Then


                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteregisterschool"
                    .Parameters.AddWithValue("pregisterschoolid", registerschoolid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            With cmd
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function
End Class
