' Models one debit note and moves it to and from a MySQL database. Every data method follows the
' same path: it calls connect(), points a new MySqlCommand at _cn, runs a stored procedure (or, in
' searchdebitnote, a query it builds), turns each row into a debitnote, a clientinvoice or raw
' values in an ArrayList, and closes the connection in Finally. The methods take their inputs from
' this instance's properties, so client, user, clientinvoice and debitnoteid must be set before
' calling the methods that read them. Errors are shown in a message box and come back as Nothing,
' False or 0 instead of being thrown.
Option Explicit On
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marked serializable so an instance can go through .NET serialization. The client, clientinvoice
''' and User objects it references are serialized with it, so those types must be serializable too.
''' </summary>
<Serializable()>
Public Class debitnote

    Private _debitnoteid As Integer
    Private _clientinvoice As clientinvoice
    Private _debitnoteamount As Decimal
    Private _totalamountpaid As Decimal
    Private _debitnotedate As Date
    Private _user As User
    Private _notes As String
    Private _amountdue As Decimal

    ''' <summary>
    ''' _client supplies the clientid that adddebitnote, selectdebitnote, selectopendebitnote and
    ''' checkinvoice_exist send as pclientid, so it must be set before any of them runs.
    ''' </summary>
    Private _client As client

    Public Property debitnoteid() As Integer
        Get
            Return _debitnoteid
        End Get
        Set(ByVal value As Integer)
            _debitnoteid = value
        End Set
    End Property

    Public Property clientinvoice() As clientinvoice
        Get
            Return _clientinvoice
        End Get
        Set(ByVal value As clientinvoice)
            _clientinvoice = value
        End Set
    End Property

    Public Property debitnoteamount() As Decimal
        Get
            Return _debitnoteamount
        End Get
        Set(ByVal value As Decimal)
            _debitnoteamount = value
        End Set
    End Property

    Public Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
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

    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property debitnotedate() As Date
        Get
            Return _debitnotedate
        End Get
        Set(ByVal value As Date)
            _debitnotedate = value
        End Set
    End Property

    Public Property notes() As String
        Get
            Return _notes
        End Get
        Set(ByVal value As String)
            _notes = value
        End Set
    End Property

    ''' <summary>
    ''' There is no setter, so this value can only come in through the constructor's pamountdue
    ''' argument. No method here changes it afterwards.
    ''' </summary>
    Public ReadOnly Property amoundue() As Decimal
        Get
            Return _amountdue
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional, so New debitnote() gives id 0, amounts 0, Nothing for the object
    ''' references and Date's default value for the date, because Nothing converted to Date is that
    ''' default. Notes is not among the arguments and stays Nothing until the notes property is set.
    ''' </summary>
    Public Sub New(Optional ByVal pdebitnoteid As Integer = 0, Optional ByVal pclient As client = Nothing, Optional ByVal pdebitnoteamount As Decimal = 0, Optional ByVal pclientinvoice As clientinvoice = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pdebitnotedate As Date = Nothing, Optional ByVal ptotalamountpaid As Decimal = 0, Optional ByVal pamountdue As Decimal = 0)
        _debitnoteid = pdebitnoteid
        _debitnoteamount = pdebitnoteamount
        _clientinvoice = pclientinvoice
        _user = puser
        _debitnotedate = pdebitnotedate
        _totalamountpaid = ptotalamountpaid
        _debitnoteamount = pdebitnoteamount
        _amountdue = pamountdue
        _client = pclient
    End Sub

    ''' <summary>
    ''' Inserts a debit note through adddebitnote1 from debitnotedate, debitnoteamount, user.userid
    ''' and client.clientid. It returns a new debitnote that carries only the id the procedure hands
    ''' back and leaves this instance's debitnoteid unchanged, so the caller must take the id from
    ''' the returned object. If user or client is Nothing, the property access throws and the Catch
    ''' returns Nothing.
    ''' </summary>
    Public Function adddebitnote() As debitnote
        Dim cmd As New MySqlCommand
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' connect() gates all the work. When it returns False the With block is skipped and
            ' control reaches the Return after End Try.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddebitnote1"
                    .Parameters.AddWithValue("pdebitnotedate", debitnotedate)
                    .Parameters.AddWithValue("pamount", debitnoteamount)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    ' pdebitnoteid is declared as an output parameter with no value. MySQL fills
                    ' it during ExecuteNonQuery, so it can only be read after that call.
                    .Parameters.Add("pdebitnoteid", MySqlDbType.Int32)
                    .Parameters("pdebitnoteid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()

                    ' The output value comes back as Object and is converted implicitly to the
                    ' Integer id. Every other field stays at its default.
                    Dim ms As New debitnote(.Parameters("pdebitnoteid").Value, Nothing, 0, Nothing, Nothing, Nothing, 0, 0)
                    Return ms
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs after success, an error or an early Return alike, so the connection is
            ' closed after every call and the next method has to go through connect() again.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' This line is reached only when connect() returns False. The caller therefore gets the
        ' same Nothing for no connection as for a failed command.
        Return Nothing
    End Function

    ''' <summary>
    ''' The sql argument is free search text, not SQL. It is split on spaces, and each word is bound
    ''' as a parameter and matched as a substring against the three filter columns, so no word is
    ''' pasted into the query text.
    ''' </summary>
    Public Function searchdebitnote(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim Outer As String = ""
                    Dim Inner As String = ""
                    Dim Sqlcom As String = ""
                    Dim filter() As String = {"debitnote", "debitnoteclientinvoice.clientinvoiceid", "debitnotefax"}
                    Dim n As Integer = 0
                    ' Blank or all-space text is replaced by one empty word, so the loop runs once
                    ' and the WHERE clause is never empty. A Nothing argument makes Trim throw,
                    ' which the Catch turns into a message and Nothing.
                    For Each s As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        Sqlcom = Sqlcom & Outer
                        Inner = ""
                        For Each Items As String In filter
                            ' Inner is empty before the first column of each word and " or " after
                            ' it, so the three column tests for one word are joined by or. Outer
                            ' does the same between words with ") or (".
                            Sqlcom = Sqlcom & Inner
                            Sqlcom = Sqlcom & Items & " like @s" & n
                            Inner = " or "
                        Next
                        ' Only a blank search gives an empty word and the pattern "%%", which
                        ' matches every non-null value. A "%" or "_" typed inside a word also acts
                        ' as a LIKE wildcard.
                        .Parameters.AddWithValue("@s" & n, "%" & s & "%")
                        n += 1
                        Outer = ") or ("
                    Next
                    ' For the text "abc 12" the clause becomes ((debitnote like @s0 or
                    ' debitnoteclientinvoice.clientinvoiceid like @s0 or debitnotefax like @s0) or
                    ' (debitnote like @s1 or debitnoteclientinvoice.clientinvoiceid like @s1 or
                    ' debitnotefax like @s1)), with @s0 = %abc% and @s1 = %12%. A row therefore
                    ' matches when any word appears in any of the three columns.
                    Sqlcom = "select * from debitnotes where ((" & Sqlcom & "))"
                    .CommandText = Sqlcom
                    .CommandType = CommandType.Text
                    Dim mylist As New ArrayList
                    Dim dr1 As MySqlDataReader = .ExecuteReader
                    While dr1.Read()
                        ' Only debitnoteId and debitnoteamount are copied from each row. Client,
                        ' invoice, user and date stay empty, and the list holds the objects in
                        ' reader order.
                        Dim dnote As New debitnote(dr1("debitnoteId"), Nothing, dr1("debitnoteamount"), Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr1.Close()
                    Return mylist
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
    ''' Lists the debit notes of client.clientid through selectclientDebitNote, so client must be
    ''' set first.
    ''' </summary>
    Public Function selectdebitnote() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientDebitNote"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    Dim dr1 As MySqlDataReader = .ExecuteReader()
                    Dim mylist As New ArrayList
                    While dr1.Read
                        ' Each row fills the id, amount and date, a client with only clientid and
                        ' clientname, and a User with only userid. The clientinvoice is a
                        ' placeholder built from defaults, not from the row. The long argument
                        ' lists follow the parameter order of the client, clientinvoice and User
                        ' constructors.
                        Dim dnote As New debitnote(dr1("debitnoteId"), New client(dr1("clientid"), dr1("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr1("debitnoteamount"), New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing), New User(dr1("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), dr1("debitnotedate"), 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr1.Close()
                    Return mylist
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
    ''' Runs totalInvoices with no parameters and reuses debitnote as a holder for two numbers:
    ''' houseinvoices goes into debitnoteid and debitnoteamount into debitnoteamount.
    ''' </summary>
    Public Function totalinvoice() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        ' A NULL column becomes 0 so the constructor receives a number. IIf
                        ' evaluates both of its branches, so each column is read from the reader
                        ' twice.
                        Dim dnote As New debitnote(IIf(dr("houseinvoices") Is DBNull.Value, 0, dr("houseinvoices")), Nothing, IIf(dr("debitnoteamount") Is DBNull.Value, 0, dr("debitnoteamount")), Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr.Close()
                    Return mylist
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
    ''' Returns the rows of selectopendebitnotes for client.clientid. Each row's invoiceId is stored
    ''' in debitnoteid, with debitnoteamount as the amount.
    ''' </summary>
    Public Function selectopendebitnote() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopendebitnotes"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        Dim dnote As New debitnote(dr("invoiceId"), Nothing, dr("debitnoteamount"), Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr.Close()
                    Return mylist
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
    ''' Asks checkinvoice_exist about client.clientid together with clientinvoice.clientinvoiceid,
    ''' so both objects must be set.
    ''' </summary>
    Public Function checkinvoice_exist() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_exist"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("phseid", Me.clientinvoice.clientinvoiceid)
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        ' Rows bring no data into the list: each one adds an empty debitnote. Only
                        ' the list's Count matters, with 0 meaning no matching rows and Nothing
                        ' meaning an error or no connection.
                        Dim dnote As New debitnote(0, Nothing, 0, Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr.Close()
                    Return mylist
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
    ''' Runs selectpackagedebitnote with no parameters and maps debitnoteId and the amount column
    ''' into each debitnote.
    ''' </summary>
    Public Function selectpackagedebitnote() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagedebitnote"
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        Dim dnote As New debitnote(dr("debitnoteId"), Nothing, dr("amount"), Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves the id, date, notes, amount and user.userid through editdebitnote1. The result is True
    ''' after the procedure runs and False after an error. It is also False when connect() fails,
    ''' because the function then ends without a Return and a Boolean defaults to False.
    ''' </summary>
    Public Function editdebitnote() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdebitnote1"
                    .Parameters.AddWithValue("pdebitnoteid", Me.debitnoteid)
                    .Parameters.AddWithValue("pdebitnotedate", Me.debitnotedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pdebitnoteamount", Me.debitnoteamount)
                    .Parameters.AddWithValue("puserid", user.userid)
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
    ''' Sends less than editdebitnote does: only the id, under the name pinvoiceid, plus the notes
    ''' and the amount. The date and user are not sent. A failed connect() gives the default False.
    ''' </summary>
    Public Function Updatedebitnote() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Updatedebitnote"
                    .Parameters.AddWithValue("pinvoiceid", Me.debitnoteid)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pdebitnoteamount", Me.debitnoteamount)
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
    ''' This overload of editdebitnote sends the same five values plus a currency id and rate to
    ''' editdebitnoteCurrency. Apart from curID and curRate, every value comes from the instance's
    ''' fields.
    ''' </summary>
    Public Function editdebitnote(ByVal curID As Integer, ByVal curRate As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdebitnoteCurrency"
                    .Parameters.AddWithValue("pdebitnoteid", Me.debitnoteid)
                    .Parameters.AddWithValue("pdebitnotedate", Me.debitnotedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pdebitnoteamount", Me.debitnoteamount)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)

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
    ''' Sets the supplementary flag for the record whose id is debitnoteid, which is passed as
    ''' pinvoiceid1. supp is sent as given, True or False.
    ''' </summary>
    Public Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"
                    .Parameters.AddWithValue("pinvoiceid1", Me.debitnoteid)
                    .Parameters.AddWithValue("psupplementary", supp)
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
    ''' Links clientinvoice.clientinvoiceid to debitnoteid through adddebitNoteInvoice. debitnoteid
    ''' must already hold a stored id, such as the one in the object adddebitnote returns.
    ''' </summary>
    Public Function adddebitNoteInvoice() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddebitNoteInvoice"
                    .Parameters.AddWithValue("pinvoiceid", Me.clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pdebitNoteid", Me.debitnoteid)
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
    ''' Looks up debit notes by bill of lading text. Only each row's debitnoteid is kept, and the
    ''' amount is left at 0.
    ''' </summary>
    Public Function selectdebitnotebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnotesbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim mylist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim dnote As New debitnote(dr("debitnoteid"), Nothing, 0, Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The argument order differs from the parameter order: ohid goes to pclientinvoiceid and sid
    ''' to pclientid. invtype is sent as a single character.
    ''' </summary>
    Public Function selectdebitnote(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnote"
                    .Parameters.AddWithValue("pclientinvoiceid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim mylist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' The row's amount is passed as the third constructor argument.
                        Dim dnote As New debitnote(dr("debitnoteId"), Nothing, dr("amount"), Nothing, Nothing, Nothing, 0, 0)
                        mylist.Add(dnote)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a flat list instead of objects. Each row appends five values in a fixed order:
    ''' freightcurrency, currencysymbol, currencyrate, invoicenumber and debitnotedate. For one row
    ''' these sit at indexes 0 to 4, so item 2 is the rate, and a second row would start at index 5.
    ''' Values keep the reader's types, including DBNull for NULL columns.
    ''' </summary>
    Public Function debitnoteCurrency() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "debitnoteCurrency"
                    .Parameters.AddWithValue("pinvoiceid", Me.debitnoteid)

                    Dim mylist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        mylist.Add(dr("freightcurrency"))
                        mylist.Add(dr("currencysymbol"))
                        mylist.Add(dr("currencyrate"))
                        mylist.Add(dr("invoicenumber"))
                        mylist.Add(dr("debitnotedate"))
                    End While
                    dr.Close()

                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the client invoices linked to debitnoteid through selectdebitnoteInvoices. It returns
    ''' clientinvoice objects, not debit notes.
    ''' </summary>
    Public Function selectDBInvoiceList() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnoteInvoices"
                    .Parameters.AddWithValue("pdebitNoteID", Me.debitnoteid)

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mlist As New ArrayList
                    While dr.Read
                        ' Each row becomes a clientinvoice whose norrarix, client and user carry
                        ' only the ids and the bill of lading from the row. Every other field is a
                        ' default.
                        Dim mselect As New clientinvoice(dr("invoiceId"), dr("invoiceamount"), New norrarix(dr("norrarixid"), Nothing, "", Nothing, dr("housebilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), New client(dr("clientid"), "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), dr("invoicenumber"), dr("invoicedate"), dr("invoicenotes"), dr("invoicestatus"), dr("totalamountpaid"), dr("amountdue"), "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
                        mlist.Add(mselect)
                    End While
                    dr.Close()
                    Return mlist
                End With
            End If
        Catch ex As Exception
            ' This Catch has no Return, so after an error control leaves the Try and reaches the
            ' final Return Nothing, which gives the same result as a failed connection.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs deleteinvoicecurrency for the id in debitnoteid. It returns 1 when the procedure runs
    ''' and 0 after an error. When connect() fails, the function ends without a Return and gives
    ''' Integer's default, 0.
    ''' </summary>
    Public Function deletedebitnote() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoicecurrency"
                    .Parameters.AddWithValue("pinvoiceid", Me.debitnoteid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
End Class
