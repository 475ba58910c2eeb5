' Moves client invoices between the application and a MySQL database. Each instance holds one
' invoice's amounts, dates, status, project, user, account and term. Its methods either send those
' values to stored procedures or read result rows back into new instances. Every database method
' calls connect() and runs a MySqlCommand on the shared _cn connection. In Finally it closes that
' connection, so each call stands on its own and the next one goes through connect() again. On an
' exception, each method shows a message box and returns Nothing, False or 0 to its caller instead
' of throwing.
Imports MySql.Data.MySqlClient
''' <summary>
''' Binary serialization of an instance also serializes the Project, User, Account and
''' clientinvoiceterm objects held in its fields, so those types must be serializable too for it to
''' succeed.
''' </summary>
<Serializable>
Public Class commodityinvoice
     '  invoiceAmount,projectid,InvoiceNumber,invoiceDate,invoicestatus,clientID
    Private _clientinvoiceid As Integer
    Private _project As Project
    Private _invoiceamount As Decimal
    Private _totalamountpaid As Decimal
    Private _invoicenumber As String
    Private _invoicedate As Date
    Private _user As User
    Private _invoicestatus As String
    Private _notes As String
    ''' <summary>
    ''' Only the constructor writes this field, because the amoundue property that exposes it has no
    ''' setter.
    ''' </summary>
    Private _amountdue As Decimal
    ''' <summary>
    ''' Only the constructor writes this field. selectInvoiceList and selectInvoiceListClient put
    ''' "Invoice" or "Supplementary" here, and most other readers pass an empty string.
    ''' </summary>
    Private _invoicetype As String
    Private _totaltax As Decimal
    Private _netamountdue As Decimal
    Private _Account As Account
    Private _term As clientinvoiceterm
    Private _payDate As Date
    ''' <summary>
    ''' Withholding tax amount, read from the WithholdingTax column by selectopenclientinvoice.
    ''' </summary>
    Private _wht As Decimal

    ''' <summary>
    ''' ApplyWHT does not send this value: it passes only the invoice, client and user ids, so the
    ''' stored procedure works from those alone.
    ''' </summary>
    Public Property wht() As Decimal
        Get
            Return _wht
        End Get
        Set(ByVal value As Decimal)
            _wht = value
        End Set
    End Property
    ''' <summary>
    ''' The currency overload of editclientinvoice sends this as pPaydate. When the constructor
    ''' default of Nothing is left in place, it is Date.MinValue, not an empty date.
    ''' </summary>
    Public Property PayDate() As Date
        Get
            Return _payDate
        End Get
        Set(ByVal value As Date)
            _payDate = value
        End Set
    End Property
    ''' <summary>
    ''' Of the readers here, only selectopenclientinvoice sets this, with an Account built from just
    ''' the AccountID column. The currency edit takes its account id as a separate argument rather
    ''' than from this property.
    ''' </summary>
    Public Property Account() As Account
        Get
            Return _Account
        End Get
        Set(ByVal value As Account)
            _Account = value
        End Set
    End Property
    ''' <summary>
    ''' This key is what ApplyWHT, both editclientinvoice versions, UpdateClientinvoice,
    ''' addSupplementaryinvoice, addDebitNote, ClientinvoiceCurrency and deleteclientinvoice send to
    ''' the database. It is 0 on a freshly built instance. totalinvoice stores its houseinvoices
    ''' column here and checkinvoice_exist always stores 0, so those results cannot be passed back
    ''' to the writers as real invoices.
    ''' </summary>
    Public Property clientinvoiceid() As Integer
        Get
            Return _clientinvoiceid
        End Get
        Set(ByVal value As Integer)
            _clientinvoiceid = value
        End Set
    End Property
    ''' <summary>
    ''' Many methods dereference project.projectid or project.customer.clientid before running. If
    ''' this is Nothing, the NullReferenceException is caught by that method's own handler, which
    ''' shows the message and returns its failure value.
    ''' </summary>
    Public Property project() As Project
        Get
            Return _project
        End Get
        Set(ByVal value As Project)
            _project = value
        End Set
    End Property
    Public Property invoiceamount() As Decimal
        Get
            Return _invoiceamount
        End Get
        Set(ByVal value As Decimal)
            _invoiceamount = value
        End Set
    End Property
    ''' <summary>
    ''' The currency overload of editclientinvoice reads Term.clientinvoicetermid, so it must be set
    ''' before that call. None of the reader methods here fill it from the database.
    ''' </summary>
    Public Property Term() As clientinvoiceterm
        Get
            Return _term
        End Get
        Set(ByVal value As clientinvoiceterm)
            _term = value
        End Set
    End Property
    Public Property totalamountpaid() As Decimal
        Get
            Return _totalamountpaid
        End Get
        Set(ByVal value As Decimal)
            _totalamountpaid = value
        End Set
    End Property
    ''' <summary>
    ''' addclientinvoice, ApplyWHT and both editclientinvoice versions read user.userid, so a user
    ''' must be attached before calling any of them.
    ''' </summary>
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property invoicenumber() As String
        Get
            Return _invoicenumber
        End Get
        Set(value As String)
            _invoicenumber = value
        End Set
    End Property

    Public Property invoicedate() As Date
        Get
            Return _invoicedate
        End Get
        Set(value As Date)
            _invoicedate = value
        End Set
    End Property

    Public Property invoicestatus() As String
        Get
            Return _invoicestatus
        End Get
        Set(value As String)
            _invoicestatus = value
        End Set
    End Property

    ''' <summary>
    ''' Text is upper-cased both when stored and when read back: setting "paid late" stores and
    ''' returns "PAID LATE". Both accessors call ToUpper, so assigning Nothing, or reading before
    ''' any assignment, raises NullReferenceException.
    ''' </summary>
    Public Property notes() As String
        Get
            Return _notes.ToUpper
        End Get
        Set(value As String)
            _notes = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Read-only, so a changed amount due can only come from building a new instance through the
    ''' constructor.
    ''' </summary>
    Public ReadOnly Property amoundue() As Decimal
        Get
            Return _amountdue
        End Get
    End Property
    Public ReadOnly Property invoicetype() As String
        Get
            Return _invoicetype
        End Get
    End Property


    ''' <summary>
    ''' Sent as ptotaltax by editclientinvoice and UpdateClientinvoice. Readers fill it from a
    ''' totaltax, tax or clientinvoicetax column, depending on the procedure.
    ''' </summary>
    Public Property totaltax() As Decimal
        Get
            Return _totaltax
        End Get
        Set(value As Decimal)
            _totaltax = value
        End Set
    End Property

    ''' <summary>
    ''' Among the readers here, only the three-argument selectclientinvoice fills this, from its
    ''' totalamount column. Everywhere else it stays 0.
    ''' </summary>
    Public Property netamountdue() As Decimal
        Get
            Return _netamountdue
        End Get
        Set(value As Decimal)
            _netamountdue = value
        End Set
    End Property

    ' invoiceamount,projectid,InvoiceNumber,invoicedate,invoicestatus,CustomerID
    Sub New(Optional ByVal pclientinvoiceid As Integer = 0, Optional ByVal pinvoiceamount As Decimal = 0,
            Optional ByVal pproject As Project = Nothing, Optional ByVal puser As User = Nothing,
            Optional ByVal pinvoicenumber As String = "", Optional ByVal pinvoicedate As Date = Nothing,
            Optional ByVal pnotes As String = "", Optional ByVal pinvoicestatus As String = "",
            Optional ByVal ptotalamountpaid As Decimal = 0, Optional ByVal pamountdue As Decimal = 0,
            Optional ByVal pinvoicetype As String = "", Optional ByVal ptotaltax As Decimal = 0,
            Optional ByVal pnetamountdue As Decimal = 0, Optional ByVal pAccount As Account = Nothing,
            Optional ByVal pterm As clientinvoiceterm = Nothing,
            Optional ByVal pPayDate As Date = Nothing, Optional ByVal pWHT As Decimal = 0)
        ' Every parameter is optional, so the reader methods pass values by position, and the
        ' position decides the target field. In searchclientinvoice, for example, the seventh
        ' argument lands in notes and the eleventh in invoicetype. The first fields are assigned
        ' directly. The last five go through their property setters, so pnotes is upper-cased here
        ' and a Nothing pnotes throws instead of being stored.
        _clientinvoiceid = pclientinvoiceid
        _invoiceamount = pinvoiceamount
        _project = pproject
        _user = puser
        _invoicenumber = pinvoicenumber
        _invoicedate = pinvoicedate
        _totalamountpaid = ptotalamountpaid
        _invoicestatus = pinvoicestatus
        _invoiceamount = pinvoiceamount
        _amountdue = pamountdue
        _invoicetype = pinvoicetype
        _totaltax = ptotaltax
        _netamountdue = pnetamountdue
        Me.Account = pAccount
        ' The notes setter upper-cases the value, so the default "" gives "" and any supplied text
        ' is stored in capitals.
        Me.notes = pnotes
        Me.Term = pterm
        Me.PayDate = pPayDate
        Me.wht = pWHT
    End Sub


    ''' <summary>
    ''' Creates an invoice row for the current project and user and returns a new instance carrying
    ''' only the id and invoice number chosen by the stored procedure. The current instance is not
    ''' updated, so a caller must use the returned object to learn the new id. It returns Nothing
    ''' when connect() fails or the call throws.
    ''' </summary>
    Public Function addclientinvoice() As commodityinvoice
        Dim dbcmd As New MySqlCommand
        Dim cult As Globalization.CultureInfo = New Globalization.CultureInfo("en-US", False)
        Dim txtinfo As Globalization.TextInfo = cult.TextInfo
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoice"
                    ' Both project and user must be set, because their ids are the only inputs the
                    ' procedure receives.
                    .Parameters.AddWithValue("pprojectid", project.projectid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    ' The invoice number and id are output parameters, so their values are
                    ' generated inside the procedure and read back from .Parameters after
                    ' ExecuteNonQuery.
                    .Parameters.Add("pinvoicenumber", MySqlDbType.VarChar)
                    .Parameters("pinvoicenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' Only the first and fifth constructor slots take real values (id and number).
                    ' The other fields stay empty or zero, and notes is "" so the notes setter
                    ' does not throw.
                    Dim tinvoice As New commodityinvoice(.Parameters("pinvoiceid").Value, 0, Nothing, Nothing, .Parameters("pinvoicenumber").Value,
                               Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing)

                    Return tinvoice
                End With
            End If

        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            ' Closing here runs on success, on failure and after the early Return inside the With
            ' block, so the shared connection never stays open between calls.
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Asks the database to apply withholding tax to this invoice, identified by its id, the
    ''' project's client id and the user id. It returns True only after ExecuteNonQuery completes.
    ''' When connect() fails, the function reaches its end with no Return and gives the Boolean
    ''' default False.
    ''' </summary>
    Public Function ApplyWHT() As Boolean
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyWithHoldingTax"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    ' project.customer must be set as well as project; a missing link anywhere in
                    ' that chain ends in the Catch branch.
                    .Parameters.AddWithValue("pClientID", project.customer.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch exp As Exception
            ' Return Nothing from a Boolean function yields False, so callers see the same result
            ' for an error as for a failed connect().
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try

    End Function
    Public Function searchclientinvoice(ByVal sql As String) As ArrayList

        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    Dim sql1 As String()
                    ' These three column expressions are tested against every word, so adding a
                    ' searchable column only means adding it to this array.
                    Dim ses As String() = {"commodityinvoice", "clientinvoiceproject.projectid", "clientinvoicefax"}
                    ' sql2 starts empty so that the first word's group gets no leading ") or (".
                    ' From the second word on, it holds that joiner.
                    Dim sql2 As String = "", sep As String = "", cond As String = ""
                    Dim n As Integer = 0
                    ' Extra spaces are dropped. Only an empty search string leaves an empty word,
                    ' which becomes "%%" and matches every non-NULL value.
                    sql1 = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    For Each char1 As String In sql1
                        ' Appends the joiner before the group: nothing for word 0, ") or (" for
                        ' each later word.
                        cond = cond & sql2
                        sep = ""
                        For Each s As String In ses
                            ' All three column tests in one group share the same parameter @wN, so
                            ' a word is added as a parameter once no matter how many columns use
                            ' it.
                            cond = cond & sep & s & " like @w" & n
                            sep = " or "
                        Next
                        ' The word is wrapped in % on both sides, so "12" matches "A12B" as well
                        ' as "12".
                        .Parameters.AddWithValue("@w" & n, "%" & char1 & "%")
                        n += 1
                        sql2 = ") or ("
                    Next
                    ' For the search "abc 12" the text becomes: select * from clientinvoices where
                    ' ((commodityinvoice like @w0 or clientinvoiceproject.projectid like @w0 or
                    ' clientinvoicefax like @w0) or (commodityinvoice like @w1 or
                    ' clientinvoiceproject.projectid like @w1 or clientinvoicefax like @w1)), with
                    ' @w0 = "%abc%" and @w1 = "%12%".
                    cond = "select * from clientinvoices where ((" & cond & "))"
                    .CommandText = cond
                    .CommandType = CommandType.Text
                    Dim clients As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader
                    ' A NULL clientinvoiceclientid becomes client 0 and a NULL clientinvoicetax
                    ' becomes 0. Every other column used here must be non-NULL for the row to
                    ' convert.
                    While reader.Read
                        ' invoiceAmount,projectid,InvoiceNumber,invoicedate,invoicestatus,CustomerID
                        Dim client As New commodityinvoice(reader("clientinvoiceId"), reader("clientinvoiceamount"),
                                            New Project(reader("clientinvoiceproject.projectid"), , , , , ,
                                            New LansaVex.client(IIf(reader("clientinvoiceclientid") Is DBNull.Value, 0, reader("clientinvoiceclientid")))), , , ,
                                            reader("clientinvoicechargedescription"), , , , reader("clientinvoicechargetype"),
                                            IIf(reader("clientinvoicetax") Is DBNull.Value, 0, reader("clientinvoicetax")))
                        clients.Add(client)
                    End While
                    reader.Close()
                    Return clients
                End With
            End If

        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns every invoice of the current project's client, so project.customer must be set. Each
    ''' row builds a Project holding only the id and description, and a User holding only the id.
    ''' The long literal argument lists just fill those constructors' remaining parameters. totaltax
    ''' and netamountdue are left at 0 because Nothing is passed in their slots.
    ''' </summary>
    Public Function selectclientinvoice() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then

                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    .Parameters.AddWithValue("pclientid", project.customer.clientid)
                    reader = .ExecuteReader()
                    Dim invoices As New ArrayList
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("clientinvoiceId"),
                                                            reader("invoiceamount"),
                                                            New project(reader("projectid"), "", "", "", reader("projectDescription"), "",
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                            New User(reader("userid"), "", "", "",
                                                           "", Nothing, "", True, True, True, True, True, True,
                                                            False, False, False, False, False, False, False, False, False,
                                                            False, False, False, False, False, False, False, False, False,
                                                            True, True, False, True, True,
                                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                                            reader("invoicenumber"), reader("invoicedate"),
                                                            reader("invoicenotes"), reader("invoicestatus"),
                                                            reader("totalamountpaid"), reader("amountdue"), reader("invoicetype"), Nothing, Nothing)
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices

                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the aggregate rows that totalInvoices returns for project.projectid and wraps each one
    ''' in an instance. The houseinvoices column goes into clientinvoiceid, followed by
    ''' invoiceamount, amountdue and totaltax. Every other field stays empty or 0.
    ''' </summary>
    Public Function totalinvoice() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then

                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"
                    .Parameters.AddWithValue("pprojectid", project.projectid)
                    reader = .ExecuteReader()
                    Dim invoices As New ArrayList
                    While reader.Read
                        ' Each IIf turns a NULL aggregate into 0. A project with no invoices
                        ' therefore gives zeros rather than failing the conversion to Integer or
                        ' Decimal.
                        Dim invoice As New commodityinvoice(IIf(reader("houseinvoices") Is DBNull.Value, 0, reader("houseinvoices")),
                                                            IIf(reader("invoiceamount") Is DBNull.Value, 0, reader("invoiceamount")),
                                                            Nothing, Nothing, "", Nothing,
                                                             "", "",
                                                             0, IIf(reader("amountdue") Is DBNull.Value, 0, reader("amountdue")), "",
                                                             IIf(reader("totaltax") Is DBNull.Value, 0, reader("totaltax")),
                                                             Nothing, Nothing, Nothing)

                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices

                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the open invoices of project.customer's client through selectopenclientinvoices1.
    ''' Unlike selectclientinvoice, each project here also carries jobNumber, and each invoice also
    ''' gets an Account built from AccountID and a wht value from the WithholdingTax column.
    ''' invoicetype is always "".
    ''' </summary>
    Public Function selectopenclientinvoice() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then

                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoices1"
                    .Parameters.AddWithValue("pclientid", project.customer.clientid)
                    reader = .ExecuteReader()
                    Dim invoices As New ArrayList
                    While reader.Read
                        ' The invoice id comes from the invoiceId column here, not clientinvoiceId
                        ' as in selectclientinvoice, so the two methods depend on different result
                        ' shapes.
                        Dim invoice As New commodityinvoice(reader("invoiceId"),
                                                            reader("invoiceamount"),
                                                            New project(reader("projectid"), "", "", reader("jobNumber"), reader("projectDescription"), "",
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                            New User(reader("userid"), "", "", "",
                                                           "", Nothing, "", True, True, True, True, True, True,
                                                            False, False, False, False, False, False, False, False, False,
                                                            False, False, False, False, False, False, False, False, False,
                                                            True, True, False, True, True,
                                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                                            reader("invoicenumber"), reader("invoicedate"),
                                                            reader("invoicenotes"), reader("invoicestatus"),
                                                            reader("totalamountpaid"), reader("amountdue"), "", Nothing, Nothing,
                                                            New Account(reader("AccountID"), "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""),
                                                            Nothing, Nothing, reader("WithholdingTax"))
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices

                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same shape as selectopenclientinvoice, but it calls selectNewclientinvoices and takes the
    ''' project description from houseprojectDescription. It sets no account and no withholding tax.
    ''' </summary>
    Public Function selectNewClientInvoice() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then

                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewclientinvoices"
                    .Parameters.AddWithValue("pclientid", project.customer.clientid)
                    reader = .ExecuteReader()
                    Dim invoices As New ArrayList
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("invoiceId"),
                                                            reader("invoiceamount"),
                                                            New project(reader("projectid"), "", "", "",
                                                            reader("houseprojectDescription"), "",
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                            New User(reader("userid"), "", "", "",
                                                           "", Nothing, "", True, True, True, True, True, True,
                                                            False, False, False, False, False, False, False, False, False,
                                                            False, False, False, False, False, False, False, False, False,
                                                            True, True, False, True, True,
                                                            False, False, False, False, False, False, False, False, False, False, False, False),
                                                            reader("invoicenumber"), reader("invoicedate"),
                                                            reader("invoicenotes"), reader("invoicestatus"),
                                                            reader("totalamountpaid"), reader("amountdue"), "", Nothing, Nothing)
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices

                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one instance per row that checkinvoice_exist gives for project.projectid. Only
    ''' invoiceamount, totalamountpaid and amountdue are filled, each 0 when NULL, and the id is
    ''' always 0. An empty list means the procedure returned no rows for the project.
    ''' </summary>
    Public Function checkinvoice_exist() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then

                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_exist"
                    .Parameters.AddWithValue("pprojectid", project.projectid)
                    reader = .ExecuteReader()
                    Dim invoices As New ArrayList
                    While reader.Read
                        ' The Nothing passed for invoicetype leaves that field as Nothing rather
                        ' than "", and the Nothing for totaltax and netamountdue becomes 0.
                        Dim invoice As New commodityinvoice(0, IIf(reader("invoiceamount") Is DBNull.Value, 0, reader("invoiceamount")),
                                                            Nothing, Nothing, "", Nothing,
                                                          "", "", IIf(reader("totalamountpaid") Is DBNull.Value, 0, reader("totalamountpaid")),
                                                            IIf(reader("amountdue") Is DBNull.Value, 0, reader("amountdue")),
                                                            Nothing, Nothing, Nothing)

                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices

                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            ' Parameters are cleared before the connection is closed. This is the only method in
            ' the class that does so; the command is disposed right after in any case.
            dbcmd.Parameters.Clear()
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectpackageclientinvoice with no parameters. Each row's seven columns are passed, in
    ''' the order written, into the constructor's first seven parameters: id, amount, project, user,
    ''' invoice number, invoice date and notes.
    ''' </summary>
    Public Function selectpackageclientinvoice() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then

                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclientinvoice"
                    reader = .ExecuteReader()
                    Dim invoices As New ArrayList
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("clientinvoiceId"),
                                                            reader("chargedescription"),
                                                            reader("amount"),
                                                             reader("project.projectid"),
                                                             reader("clientid"),
                                                               reader("tax"),
                                                             reader("chargetype"))
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices

                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Saves the invoice date, notes, number, amount and tax of the current instance under the
    ''' current user through editclientinvoice1. Notes reach the database upper-cased because the
    ''' property getter is used. The method returns True once the procedure has run and False on
    ''' error. If connect() fails, Return Nothing at the end also yields False.
    ''' </summary>
    Public Function editclientinvoice() As Boolean
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientinvoice1"
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' A narrower save than editclientinvoice: it sends only the id, notes, amount and tax, and
    ''' does not need a user. That makes it usable on instances whose user was never set, such as
    ''' those from selectInvoiceList.
    ''' </summary>
    Public Function UpdateClientinvoice() As Boolean
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Updateclientinvoice"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the invoices attached to the given debit note id, built the same way as
    ''' selectNewClientInvoice rows. The Catch has no Return, so an error falls through to Return
    ''' Nothing after the message box.
    ''' </summary>
    Public Function selectDBInvoiceList(debitnoteid As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnoteInvoices"
                    .Parameters.AddWithValue("pdebitNoteID", debitnoteid)
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim invoices As New ArrayList
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("invoiceId"), reader("invoiceamount"), New Project(reader("projectid"), "", "", "",
                                                    reader("houseprojectDescription"), "", Nothing, Nothing, Nothing, Nothing, Nothing,
                                                    Nothing, Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                            New User(reader("userid"), "", "", "",
                                                           "", Nothing, "", True, True, True, True, True, True,
                                                            False, False, False, False, False, False, False, False, False,
                                                            False, False, False, False, False, False, False, False, False,
                                                            True, True, False, True, True,
                                                            False, False, False, False, False, False, False, False, False, False, False, False), reader("invoicenumber"),
                                                                          reader("invoicedate"), reader("invoicenotes"),
                                                                          reader("invoicestatus"),
                                                                          reader("totalamountpaid"), reader("amountdue"), "", Nothing, Nothing)
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ' payment update currency after calculating the currency value
    Public Function editclientinvoice(curID As Integer, curRate As Decimal, recur As Int16, postId As Int16) As Boolean
        ' Saves the invoice together with its currency, rate, recurrence and account in one
        ' editclientinvoiceCurrency call. Besides the fields used by editclientinvoice, it needs
        ' project.customer, project.RecurrentPeriod, project.NoOfBillPeriod, Term and PayDate set.
        ' postId is sent as pAccountID and recur as pRecurrent. Both are Int16, so their values
        ' must fit in -32768 to 32767.
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientinvoiceCurrency"
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)
                    .Parameters.AddWithValue("pclientid", project.customer.clientid)
                    .Parameters.AddWithValue("pRecurrentPeriod", project.RecurrentPeriod)
                    .Parameters.AddWithValue("pNoOfBillPeriod", project.NoOfBillPeriod)
                    .Parameters.AddWithValue("pProjectID", project.projectid)
                    .Parameters.AddWithValue("pRecurrent", recur)
                    .Parameters.AddWithValue("pAccountID", postId)
                    .Parameters.AddWithValue("pTermID", Term.clientinvoicetermid)
                    .Parameters.AddWithValue("pPaydate", PayDate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the given flag as psupplementary for this invoice id through addsupplementaryinvoice.
    ''' selectInvoiceList later reports an invoice as "Supplementary" whenever that column is not
    ''' NULL.
    ''' </summary>
    Public Function addSupplementaryinvoice(supp As Boolean) As Boolean
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"
                    .Parameters.AddWithValue("pinvoiceid1", clientinvoiceid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the given flag as pdebitNote for this invoice id through addDebitNote. The result is
    ''' True once the procedure has run, and False on error or failed connect().
    ''' </summary>
    Public Function addDebitNote(deb As Boolean) As Boolean
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                ' projectid,userid,invoicedate,amount,clientinvoicestatus,invoicenumber,invoicenotes,invoiceamount
                ' invoicenumber,,invoicedate,invoicestatus,customerid
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addDebitNote"
                    .Parameters.AddWithValue("pinvoiceid1", clientinvoiceid)
                    .Parameters.AddWithValue("pdebitNote", deb)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ' from all clientinvoice list in the client invoice view
    Public Function selectclientinvoicebyprojectDescription(ByVal hseprojectDescription As String) As ArrayList
        ' Returns instances holding only the clientinvoiceid of each row that matches the given
        ' project description. Every other field is at its constructor default, so callers use
        ' these only as ids.
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoicesbyprojectDescription"
                    .Parameters.AddWithValue("pprojectDescription", hseprojectDescription)
                    Dim clients As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader
                    While reader.Read
                        ' invoiceAmount,projectid,InvoiceNumber,invoicedate,invoicestatus,CustomerID
                        Dim client As New commodityinvoice(reader("clientinvoiceid"))
                        clients.Add(client)
                    End While
                    reader.Close()
                    Return clients
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message) : Return Nothing
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ' from all clientinvoice list in the client invoice view
    Public Function clientinvoiceAnalysis(clientid As Integer, hseid As Integer, invtype As Char) As commodityinvoice
        ' Calls clientinvoiceanalysis for a client, project and invoice type, and reads the
        ' figures back from output parameters instead of a result set. The five values read back
        ' each become 0.0 when NULL and are passed positionally into constructor slots six through
        ' ten of the returned instance. When connect() fails or an error occurs, the result is
        ' Nothing.
        Dim dbcmd As New MySqlCommand
        ' totalcharges totaldisbursements clientprofit totaltax withholdingTax netamountdue
        Try
            If connect() Then
                ' clientid ,projectid ,invoicetype   
                ' totalcharges totaldisbursements clientprofit totaltax withholdingTax netamountdue
                ' totalchargetax totaldisbursementTax totalexpenses
                ' projectcharges projectcharges_plus_tax
                ' no_of_houses
                ' totalprojectcharges invoiceamount invoiceamounttax
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientinvoiceanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pprojectid", hseid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    ' Each output parameter is registered by name with a type before
                    ' ExecuteNonQuery, so its name must match the procedure's declared OUT
                    ' parameter for a value to come back.
                    .Parameters.Add("totalcharges", MySqlDbType.Decimal)
                    .Parameters("totalcharges").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output
                    .Parameters.Add("?clientprofit", MySqlDbType.Decimal)
                    .Parameters("?clientprofit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalchargetax", MySqlDbType.Decimal)
                    .Parameters("totalchargetax").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output
                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters("totalexpenses").Direction = ParameterDirection.Output
                    .Parameters.Add("no_of_houses", MySqlDbType.Int32)
                    .Parameters("no_of_houses").Direction = ParameterDirection.Output

                    .Parameters.Add("totalprojectcharges", MySqlDbType.Decimal)
                    .Parameters("totalprojectcharges").Direction = ParameterDirection.Output
                    .Parameters.Add("invoiceamount", MySqlDbType.Decimal)
                    .Parameters("invoiceamount").Direction = ParameterDirection.Output
                    .Parameters.Add("invoiceamounttax", MySqlDbType.Decimal)
                    .Parameters("invoiceamounttax").Direction = ParameterDirection.Output

                    Dim gls As New ArrayList
                    .ExecuteNonQuery()
                    Dim client As New commodityinvoice(0, 0, Nothing, Nothing, "",
                                                       IIf(.Parameters("totalcharges").Value Is DBNull.Value, 0.0, .Parameters("totalcharges").Value),
                                                IIf(.Parameters("totaldisbursements").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursements").Value),
                                                IIf(.Parameters("?clientprofit").Value Is DBNull.Value, 0.0, .Parameters("?clientprofit").Value),
                                                IIf(.Parameters("totaldisbursementTax").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursementTax").Value),
                                                IIf(.Parameters("totalchargetax").Value Is DBNull.Value, 0.0, .Parameters("totalchargetax").Value), "", 0, 0, Nothing, Nothing, Nothing)

                    Return client
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same procedure name as the parameterless selectclientinvoice, but with project id,
    ''' client id and invoice type arguments. It maps the tax column to totaltax and totalamount to
    ''' netamountdue. Each project carries only its id and the fixed description "New", and the user
    ''' is left as Nothing.
    ''' </summary>
    Public Function selectclientinvoice(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    .Parameters.AddWithValue("pprojectid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim gls As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("clientinvoiceId"), reader("amount"),
                                                            New project(reader("projectid"), "", "", "", "New", "",
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                            Nothing, "",
                                                           Nothing, "", "", 0, 0, "", reader("tax"), reader("totalamount"))
                        gls.Add(invoice)
                    End While
                    reader.Close()
                    Return gls
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ' Payment process select clientinvoicecurrency
    Public Function ClientinvoiceCurrency() As ArrayList
        ' Returns a flat list with five values per row, always in this order: freight currency,
        ' currency symbol, currency rate, invoice number, invoice date. For two rows the list has
        ' ten entries, and index 2 is the first row's rate while index 7 is the second row's.
        ' Callers must read it by position.
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientinvoiceCurrency"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    Dim gls As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader
                    While reader.Read
                        gls.Add(reader("freightcurrency"))
                        gls.Add(reader("currencysymbol"))
                        gls.Add(reader("currencyrate"))
                        gls.Add(reader("invoicenumber"))
                        gls.Add(reader("invoicedate"))
                    End While
                    reader.Close()
                    Return gls
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the NoDue value from the last row that NoOfInvoicesDue yields, or 0 when there are
    ''' no rows. An error or a failed connect() also gives 0, so a caller cannot tell those cases
    ''' apart from zero invoices due.
    ''' </summary>
    Public Function ClientinvoicesDue() As Integer
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "NoOfInvoicesDue"
                    Dim nodue As Integer = 0
                    Dim reader As MySqlDataReader = .ExecuteReader
                    While reader.Read
                        nodue = reader("NoDue")
                    End While
                    reader.Close()
                    Return nodue
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Lists invoices whose dates fall in the given interval as selectInvoicesbyInterval defines
    ''' it. Each one carries a placeholder project with the description "New" and no user.
    ''' </summary>
    Public Function selectInvoiceList(ByVal adate1 As DateTime, ByVal adate2 As DateTime) As ArrayList
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim invoices As New ArrayList
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("invoiceid"), reader("invoiceamount"), New project(reader("projectid"), "", "", "", "New", "",
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                             Nothing, reader("invoicenumber"),
                                                             reader("invoicedate"), reader("notes"),
                                                             reader("invoicestatus"),
                                                             reader("totalamountpaid"),
                                                             reader("amountdue"), IIf(reader("supplementary") Is DBNull.Value, "Invoice", "Supplementary"), Nothing, Nothing)
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same as selectInvoiceList but limited to one client, so both methods must change together if
    ''' the row mapping changes.
    ''' </summary>
    Public Function selectInvoiceListClient(ByVal adate1 As DateTime, ByVal adate2 As DateTime, clID As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalClient"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    .Parameters.AddWithValue("pClientID", clID)
                    Dim reader As MySqlDataReader = .ExecuteReader
                    Dim invoices As New ArrayList
                    While reader.Read
                        Dim invoice As New commodityinvoice(reader("invoiceid"), reader("invoiceamount"), New project(reader("projectid"), "", "", "", "New", "",
                                                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                            Nothing, Nothing, "", Nothing, Nothing, 1, "YEAR", "", 0, ""),
                                                             Nothing, reader("invoicenumber"),
                                                             reader("invoicedate"), reader("notes"),
                                                             reader("invoicestatus"),
                                                             reader("totalamountpaid"),
                                                             reader("amountdue"), IIf(reader("supplementary") Is DBNull.Value, "Invoice", "Supplementary"), Nothing, Nothing)
                        invoices.Add(invoice)
                    End While
                    reader.Close()
                    Return invoices
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Removes this invoice id through deleteinvoicecurrency and returns 1 once the procedure has
    ''' run. Return Nothing in an Integer function gives 0, so both a failed connect() and an error
    ''' return 0.
    ''' </summary>
    Public Function deleteclientinvoice() As Integer
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoicecurrency"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch exp As Exception
            MsgBox(exp.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function


End Class
