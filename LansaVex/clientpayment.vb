' Loads and saves client payments for ocean house shipments in MySQL, mostly through stored
' procedures, and turns each result row into a clientpayment. The related norrarix, client, User,
' OceanMaster and chequenumber objects get only the columns that query returns. Callers first set
' the properties a method reads, such as paynorrarix, myclient, userdetail or status, then call it
' on that instance. The select methods return new objects instead of changing the instance they
' run on. No database method lets an exception reach the caller: each either shows it in a message
' box or drops it, and then returns False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Payment record for one client against one ocean house shipment, plus the data-access methods
''' that load and save it. Because of &lt;Serializable()&gt;, any norrarix, client, User or
''' chequenumber held here must also be serializable when the object is binary-serialized with those
''' references set. Each method opens the shared connection through connect(), uses _cn, and closes
''' it in Finally.
''' </summary>
<Serializable()>
Public Class clientpayment
    ''' <summary>
    ''' Key of the payment row; editamountpaid and deleteclientpayment find the row by it, so it
    ''' must hold a loaded id rather than the default 0.
    ''' </summary>
    Private _clientpaymentid As Integer
    ''' <summary>
    ''' How much of this object is filled depends on the loader. Some pass only norrarixid, some add
    ''' an OceanMaster and house bill of lading, and the payment lists add the consignee.
    ''' </summary>
    Private _norrarix As norrarix
    ''' <summary>
    ''' Subtracted from _totalamount to give amoundue. editamountpaid sends it exactly as held.
    ''' </summary>
    Private _totalamountpaid As Decimal
    ''' <summary>
    ''' Sent as ptotalamount by addclientpayment, editclientpayment and editclientpayment_delete.
    ''' </summary>
    Private _totalamount As Decimal
    ''' <summary>
    ''' Sent by editamountpaid together with totalamountpaid. Neither value is derived from the
    ''' other anywhere in this class.
    ''' </summary>
    Private _amountpaid As Decimal
    ''' <summary>
    ''' Stored as read from the balance column and never recalculated, so it can differ from
    ''' amoundue.
    ''' </summary>
    Private _balance As Decimal
    ''' <summary>
    ''' Defaults to midnight on 1 January of year 1 when not supplied. Both selectPaymentList
    ''' overloads leave it at that value.
    ''' </summary>
    Private _datepaid As DateTime
    ''' <summary>
    ''' Loaders build it from clientid. selectInvoices, selectInvoiceList and the selectPaymentList
    ''' overloads also fill the name, and the payment lists add address and contact fields.
    ''' </summary>
    Private _client As client
    ''' <summary>
    ''' Built from userid or paymentuserid depending on the loader, and left Nothing by both
    ''' selectPaymentList overloads. The add and edit methods read userdetail.userid, so it must be
    ''' set before calling them.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' In most loaders a NULL paymentmode column becomes an empty string. selectInvoices and
    ''' selectInvoiceList always set it to an empty string.
    ''' </summary>
    Private _paymode As String
    ''' <summary>
    ''' Filled only by selectchequepaymentdetails; every other loader passes Nothing.
    ''' </summary>
    Private _cheque As chequenumber
    Private _invoicenumber As String
    Private _amountdue As Decimal
    ''' <summary>
    ''' Sent by addclientpayment, changeInvoiceStatus, EnterInvoiceNumber and both edit procedures.
    ''' SelectStatus fills it from the invoicestatus column.
    ''' </summary>
    Private _status As String


    Public Property clientpaymentid() As Integer
        Get
            Return _clientpaymentid
        End Get
        Set(value As Integer)
            _clientpaymentid = value
        End Set
    End Property
    Public Property totalamount() As Decimal
        Get
            Return _totalamount
        End Get
        Set(value As Decimal)
            _totalamount = value
        End Set
    End Property
    Public Property paynorrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(value As norrarix)
            _norrarix = value
        End Set
    End Property
    ''' <summary>
    ''' Computed on every read instead of stored, so it follows any change to either total. For
    ''' example, a total of 1500 with 400 paid gives 1100.
    ''' </summary>
    Public ReadOnly Property amoundue As Decimal
        Get
            Return _totalamount - _totalamountpaid
        End Get

    End Property
    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(value As Decimal)
            _amountpaid = value
        End Set
    End Property
    Public Property totalamountpaid() As Decimal
        Get
            Return _totalamountpaid
        End Get
        Set(value As Decimal)
            _totalamountpaid = value
        End Set
    End Property
    Public Property balance() As Decimal
        Get
            Return _balance
        End Get
        Set(value As Decimal)
            _balance = value
        End Set
    End Property
    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(value As Date)
            _datepaid = value
        End Set
    End Property
    Public Property myclient() As client
        Get
            Return _client
        End Get
        Set(value As client)
            _client = value
        End Set
    End Property
    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(value As String)
            _paymode = value
        End Set
    End Property
    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(value As chequenumber)
            _cheque = value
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
    Public Property status() As String
        Get
            Return _status
        End Get
        Set(value As String)
            _status = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so loaders pass a positional prefix and name later ones, as
    ''' SelectStatus does with pstatus. pamountdue is accepted but assigned to no field, so it never
    ''' affects amoundue.
    ''' </summary>
    Public Sub New(Optional pclientpaymentid As Integer = 0, Optional pnorrarix As norrarix = Nothing, Optional ptotalamount As Decimal = 0.0,
                   Optional pamountpaid As Decimal = 0.0, Optional pbalance As Decimal = 0.0, Optional pdatepaid As Date = #12:00:00 AM#,
                   Optional pclient As client = Nothing, Optional puser As User = Nothing, Optional ptotalamountpaid As Decimal = 0.0,
                   Optional ppaymentmode As String = "", Optional pcheque As chequenumber = Nothing, Optional pinvoicenumber As String = "", Optional pamountdue As Decimal = 0.0, Optional pstatus As String = "")
        _clientpaymentid = pclientpaymentid
        _totalamount = ptotalamount
        _totalamountpaid = ptotalamountpaid
        _norrarix = pnorrarix
        _amountpaid = pamountpaid
        _balance = pbalance
        _datepaid = pdatepaid
        _client = pclient
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _invoicenumber = pinvoicenumber
        _status = pstatus
    End Sub
    ''' <summary>
    ''' Requires paynorrarix, myclient and userdetail to be set. A missing one throws inside Try,
    ''' is shown in a message box, and returns False. Only the total, the ids and the status are
    ''' sent, and paid amounts are not part of the insert.
    ''' </summary>
    Function addclientpayment() As Boolean
        Dim sql As String = "insert into clientpayment"
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mytxinfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False, nothing is sent and control falls through to the final
            ' Return False without any message.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientpayment"
                    ' AddWithValue names must match the stored procedure's declared parameter
                    ' names, because values bind by name rather than by position.
                    .Parameters.AddWithValue("ptotalamount", totalamount)
                    .Parameters.AddWithValue("pnorrarixid", paynorrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pstatus", status)

                    ' The affected-row count is ignored, so True means only that no exception was
                    ' raised.
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally first, so the connection is closed
                    ' before the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            With cmd

                ' When connect() failed, .Connection was never assigned, so this guard skips
                ' Close. Otherwise it closes the shared _cn, and the next method reopens it
                ' through connect().
                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With

        End Try
        Return False

    End Function
    ''' <summary>
    ''' Sets the status for the row identified by the paynorrarix and myclient pair, so status and
    ''' both objects must be set first. A missing object raises, the message is shown, and the
    ''' method returns False.
    ''' </summary>
    Function changeInvoiceStatus() As Boolean
        Dim mytxinfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As MySqlCommand = New MySqlCommand
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "changeInvoiceStatus"
                    .Parameters.AddWithValue("pstatus", status)
                    .Parameters.AddWithValue("pnorrarixid", paynorrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)

                    ' As with the insert, True is returned even if the procedure matched no row.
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
        Return False
    End Function
    ''' <summary>
    ''' Returns lightweight objects carrying only clientpaymentid and invoicestatus for the
    ''' paynorrarix and myclient pair. No rows gives an empty list. An error shows its message and
    ''' returns Nothing.
    ''' </summary>
    Public Function SelectStatus() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mytxinfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectStatus"
                    .Parameters.AddWithValue("pnorrarixid", paynorrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    Dim dbdata As MySqlDataReader
                    Dim statusList As New ArrayList

                    dbdata = .ExecuteReader

                    While (dbdata.Read)
                        ' The first argument fills clientpaymentid by position. Naming pstatus
                        ' keeps every argument in between at its default.
                        Dim myclientpayment As New clientpayment(dbdata("clientpaymentid"), pstatus:=dbdata("invoicestatus"))
                        statusList.Add(myclientpayment)
                    End While
                    ' The reader must be closed before returning, because Finally then closes the
                    ' connection the reader is using.
                    dbdata.Close()

                    Return statusList
                End With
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
        Return Nothing
    End Function
    ''' <summary>
    ''' The user id, norrarix, client and User objects are built from ids alone. The payment mode,
    ''' cheque and invoice number are left at their defaults.
    ''' </summary>
    Public Function searchclientpayment(sql As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' sepand is empty for the first word and ") or (" afterwards. Each later
                    ' word's clause therefore closes the previous group and opens its own.
                    Dim sepand As String = ""
                    Dim sepor As String = ""
                    Dim cfilter As String = ""

                    ' The search text is compared against only these three columns of
                    ' clientpayments.
                    Dim fields As String() = {"amountpaid", "paymentmode", "clientname"}
                    ' Extra spaces are dropped. Only a blank search leaves one empty word, and
                    ' its pattern "%%" matches every non-null value in the three fields.
                    Dim sqlsplit As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' wordindex gives each word its own placeholder, shared by all three field
                    ' comparisons for that word.
                    Dim wordindex As Integer = 0

                    For Each searchword In sqlsplit
                        cfilter &= sepand
                        sepor = ""
                        For Each myfield In fields
                            cfilter &= sepor & myfield & " like @searchword" & wordindex
                            sepor = " or "
                        Next
                        ' The wildcards go into the parameter value, not into the SQL text. Each
                        ' word matches as a substring anywhere in a field, and characters such as
                        ' quotes stay data.
                        .Parameters.AddWithValue("@searchword" & wordindex, "%" & searchword & "%")
                        wordindex += 1
                        sepand = ") or ("
                    Next

                    ' For "ann 50" the query becomes select * from clientpayments where
                    ' ((amountpaid like @searchword0 or paymentmode like @searchword0 or
                    ' clientname like @searchword0) or (amountpaid like @searchword1 or ...)),
                    ' with %ann% and %50%. A row matches when any word hits any field.
                    cfilter = "select * from clientpayments where ((" & cfilter & "))"

                    .CommandText = cfilter
                    .CommandType = CommandType.Text
                    Dim myclientpayments As New ArrayList
                    Dim dbdata As MySqlDataReader
                    dbdata = .ExecuteReader
                    While (dbdata.Read)
                        ' Reads the userid column, while the stored-procedure loaders read
                        ' paymentuserid.
                        Dim myclientpayment As New clientpayment(dbdata("clientpaymentid"), New norrarix(dbdata("norrarixid")), dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                               dbdata("datepaid"),
                                                               New client(dbdata("clientid")),
                                                               New User(dbdata("userid")), dbdata("totalamountpaid"))
                        myclientpayments.Add(myclientpayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        ' Reached when connect() fails or after any exception, including a Nothing search string
        ' failing at Trim. Either way the caller gets Nothing and no message.
        Return Nothing
    End Function
    ''' <summary>
    ''' Requires myclient and paynorrarix to be set. The cheque stays Nothing, and a NULL payment
    ''' mode becomes an empty string.
    ''' </summary>
    Public Function selectclientpayment() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientpayments"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("pnorrarixid", paynorrarix.norrarixid)
                    ' Only myclient and paynorrarix are sent, so userdetail may be Nothing when
                    ' calling this method.
                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)

                        ' IIf evaluates both branches, but reading a DBNull column does not throw,
                        ' so only the test decides the value. invoiceno is read without a NULL
                        ' check.
                        Dim myclientpayment As New clientpayment(dbdata("clientpaymentid"), New norrarix(dbdata("norrarixid")), dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                  dbdata("datepaid"),
                                                                  New client(dbdata("clientid")),
                                                                  New User(dbdata("paymentuserid")),
                                                                  dbdata("totalamountpaid"),
                                                                  IIf(dbdata("paymentmode") Is DBNull.Value, "", dbdata("paymentmode")),
                                                                  Nothing, dbdata("invoiceno"), Nothing)
                        myclientpayments.Add(myclientpayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        ' Nothing means a failed connection or a swallowed exception, while an empty list means no
        ' matching rows.
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by client only. Each result gets an OceanMaster filled from the bill of lading,
    ''' container number, seal number and container type columns, wrapped in an norrarix that
    ''' carries the house bill of lading.
    ''' </summary>
    Public Function selectclientamountdue() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    ' Only the client id is sent, so paynorrarix may be Nothing when this method
                    ' is called.
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)
                        Dim myoceanmaster As New OceanMaster(0, Nothing, "", 0, dbdata("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, dbdata("containernumber"), "", Nothing, "", dbdata("sealnumber"), dbdata("containertype"), Nothing)
                        Dim mynorrarix As New norrarix(dbdata("norrarixid"), Nothing, "", myoceanmaster, dbdata("housebilloflading"))
                        ' The User is built from paymentuserid, and the cheque and status keep
                        ' their defaults.
                        Dim myclientpayment As New clientpayment(dbdata("clientpaymentid"), mynorrarix, dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                  dbdata("datepaid"),
                                                                  New client(dbdata("clientid")),
                                                                  New User(dbdata("paymentuserid")),
                                                                  dbdata("totalamountpaid"),
                                                                  IIf(dbdata("paymentmode") Is DBNull.Value, "", dbdata("paymentmode")),
                                                                  Nothing, dbdata("invoiceno"), Nothing)

                        myclientpayments.Add(myclientpayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        ' Reached on a failed connection or a silently caught exception.
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the rows the selectchequepaymentdetails procedure returns for myclient and attaches a
    ''' chequenumber to each. The invoice number and status keep their defaults.
    ''' </summary>
    Public Function selectchequepaymentdetails() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)
                        ' The cheque is built from the chequenumberid, Number and Bank columns of
                        ' the same row.
                        Dim mychequenumber As New chequenumber(dbdata("chequenumberid"), dbdata("Number"), dbdata("Bank"))
                        Dim myclientpayment As New clientpayment(dbdata("clientpaymentid"), New norrarix(dbdata("norrarixid")), dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                 dbdata("datepaid"),
                                                                 New client(dbdata("clientid")),
                                                                 New User(dbdata("paymentuserid")),
                                                                 dbdata("totalamountpaid"),
                                                                 dbdata("paymentmode"),
                                                                 mychequenumber)
                        myclientpayments.Add(myclientpayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads every row of invoicenumbers but keeps only the last one, because each iteration
    ''' replaces myclientpayment. The query has no ORDER BY, so which row is last depends on the
    ''' order the server returns.
    ''' </summary>
    Public Function selectInvoiceNumber() As clientpayment
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoicenumber from invoicenumbers"
                    dbdata = .ExecuteReader
                    ' Starting with a blank object means an empty table still returns an object,
                    ' whose invoicenumber is the constructor default. Nothing comes back only on
                    ' error or a failed connection.
                    Dim myclientpayment = New clientpayment
                    While (dbdata.Read)

                        myclientpayment = New clientpayment(pinvoicenumber:=dbdata("invoicenumber"))

                    End While
                    dbdata.Close()
                    Return myclientpayment

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Writes invoicenumber and status for the paynorrarix and myclient pair through
    ''' editclientpaymentinvoice. Errors and a failed connection return False without any message.
    ''' </summary>
    Public Function EnterInvoiceNumber() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientpaymentinvoice"
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pnorrarixid", paynorrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("pstatus", status)
                    ' ExecuteNonQuery reports the affected-row count, so unlike the other writers
                    ' this method returns False when the driver reports no changed rows.
                    Dim myResult = .ExecuteNonQuery()
                    If myResult = 0 Then
                        Return False
                    Else
                        Return True
                    End If
                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates the row for the paynorrarix and myclient pair with the total, payment mode, user and
    ''' status; paynorrarix, myclient and userdetail must be set. No Return follows the Try, so a
    ''' failed connect() ends the function with Boolean's default, False.
    ''' </summary>
    Public Function editclientpayment() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientpayment"
                    .Parameters.AddWithValue("pnorrarixid", paynorrarix.norrarixid)
                    .Parameters.AddWithValue("ptotalamount", totalamount)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pstatus", status)

                    .ExecuteNonQuery()
                    Return True

                End With
            End If

        Catch ex As Exception

            ' The exception is dropped without a message, so the caller sees only False.
            Return False
        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function
    ''' <summary>
    ''' Sends the same values as editclientpayment to a different procedure. The parameter names
    ''' carry a trailing 1 and must match that procedure's declared names.
    ''' </summary>
    Public Function editclientpayment_delete() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientpayment_delete"

                    .Parameters.AddWithValue("pnorrarixid1", paynorrarix.norrarixid)
                    .Parameters.AddWithValue("ptotalamount1", totalamount)
                    .Parameters.AddWithValue("ppaymentmode1", paymentmode)
                    .Parameters.AddWithValue("pclientid1", myclient.clientid)
                    .Parameters.AddWithValue("puserid1", userdetail.userid)
                    .Parameters.AddWithValue("pstatus1", status)

                    .ExecuteNonQuery()
                    Return True

                End With
            End If

        Catch ex As Exception

            ' Errors return False silently. A failed connect() also gives False, as Boolean's
            ' default.
            Return False
        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try

    End Function
    ''' <summary>
    ''' Updates one row found by clientpaymentid with amountpaid, payment mode, totalamountpaid,
    ''' user and date. Nothing here adds amountpaid into totalamountpaid; both are sent as currently
    ''' set.
    ''' </summary>
    Public Function editamountpaid() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("pclientpaymentid", clientpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("ptotalamountpaid", totalamountpaid)
                    ' A Nothing userdetail raises here, the message is shown, and the method
                    ' returns False.
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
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
    Public Function selectclientpaymentbyid(sid As Integer) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The StoredProcedure type set just above is replaced by Text before
                    ' execution, so this string runs as a parameterized SQL query.
                    .CommandText = "select * from clientpayments where id = @sid"
                    .Parameters.AddWithValue("@sid", sid)
                    .CommandType = CommandType.Text
                    Dim myMyclientpayments As New ArrayList
                    Dim dbdata As MySqlDataReader
                    dbdata = .ExecuteReader
                    While (dbdata.Read)
                        ' Reads userid and leaves totalamountpaid at 0, so amoundue on these
                        ' objects equals totalamount: a total of 900 gives 900.
                        Dim myclientpayments As New clientpayment(dbdata("clientpaymentid"), New norrarix(dbdata("norrarixid")), dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                 dbdata("datepaid"), New client(dbdata("clientid")),
                                                                 New User(dbdata("userid")))
                        myMyclientpayments.Add(myclientpayments)
                    End While
                    dbdata.Close()
                    Return myMyclientpayments
                End With
            End If
        Catch ex As Exception
            ' Errors return Nothing without a message, the same result as a failed connection.
            Return Nothing
        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes by clientpaymentid and returns 1 when no exception occurs, so 1 does not confirm a
    ''' row existed. It returns 0 on an exception, which is shown with an exclamation icon, or on a
    ''' failed connection, which is silent.
    ''' </summary>
    Public Function deleteclientpayment() As Integer
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientpayment"
                    .Parameters.AddWithValue("pclientpaymentid", clientpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Loads invoice rows for a year, sent to the procedure as the given string. Each row gets an
    ''' OceanMaster with id, ETA, voyage, bill of lading and container number, wrapped in an
    ''' norrarix with the house bill of lading. The client carries its id and name.
    ''' </summary>
    Public Function selectInvoices(year As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoices"
                    .Parameters.AddWithValue("pyear", year)

                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)
                        Dim myOceanMaster As New OceanMaster(dbdata("oceanmasterid"), dbdata("eta"), dbdata("voyage"), 0,
                                                             dbdata("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, dbdata("containernumber"), "")
                        Dim myNorraRix As New norrarix(dbdata("norrarixid"), Nothing, "", myOceanMaster, dbdata("housebilloflading"))
                        ' The payment mode is forced to an empty string and the cheque to Nothing.
                        ' invoiceno fills invoicenumber.
                        Dim myClientPayment As New clientpayment(dbdata("clientpaymentid"), myNorraRix, dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                 dbdata("datepaid"),
                                                                 New client(dbdata("clientid"), dbdata("clientname")),
                                                                 New User(dbdata("paymentuserid")),
                                                                 dbdata("totalamountpaid"), "", Nothing, dbdata("invoiceno"))
                        myclientpayments.Add(myClientPayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        ' Reached on a failed connection or a silently caught exception.
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same row mapping as selectInvoices but narrows by both year and month. Both strings
    ''' are sent unchanged, so their format must suit the procedure.
    ''' </summary>
    Public Function selectInvoiceList(ayear As String, amonth As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceList"
                    .Parameters.AddWithValue("pyear", ayear)
                    .Parameters.AddWithValue("pmonth", amonth)
                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)
                        Dim myOceanMaster As New OceanMaster(dbdata("oceanmasterid"), dbdata("eta"), dbdata("voyage"), 0,
                                                             dbdata("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, dbdata("containernumber"), "")
                        Dim myNorraRix As New norrarix(dbdata("norrarixid"), Nothing, "", myOceanMaster, dbdata("housebilloflading"))
                        Dim myClientPayment As New clientpayment(dbdata("clientpaymentid"), myNorraRix, dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                 dbdata("datepaid"),
                                                                 New client(dbdata("clientid"), dbdata("clientname")),
                                                                 New User(dbdata("paymentuserid")),
                                                                 dbdata("totalamountpaid"), "", Nothing, dbdata("invoiceno"))
                        myclientpayments.Add(myClientPayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

                End With
            End If

        Catch ex As Exception

        Finally
            With cmd

                If .Connection IsNot Nothing Then .Connection.Close()
                .Dispose()
            End With
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists payments for a month and year, taking month first, the reverse of selectInvoiceList.
    ''' Both values are strings passed straight through.
    ''' </summary>
    Public Function selectPaymentList(month As String, year As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)

                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)

                        ' A NULL consignee becomes an empty string, and this norrarix carries no
                        ' OceanMaster.
                        Dim myNorraRix As New norrarix(dbdata("norrarixid"), IIf(dbdata("consignee") Is DBNull.Value, "", dbdata("consignee")),
                                                           "", Nothing, dbdata("housebilloflading"))
                        ' datepaid is Nothing, which for Date means midnight on 1 January of year
                        ' 1. userdetail stays Nothing, so the add and edit methods would fail at
                        ' userdetail.userid on these objects. The client gets name, address, city,
                        ' phone, country and a client number, with NULL turned into an empty
                        ' string.
                        Dim myClientPayment As New clientpayment(dbdata("clientpaymentid"), myNorraRix, dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                 Nothing,
                                                                 New client(dbdata("clientid"), dbdata("clientname"), dbdata("clientaddress"), dbdata("clientcity"), "", "", dbdata("clientphone"), "", dbdata("clientcountry"), IIf(dbdata("clientnumber") Is DBNull.Value, "", dbdata("clientnumber"))),
                                                                 Nothing,
                                                                 dbdata("totalamountpaid"),
                                                                 IIf(dbdata("paymentmode") Is DBNull.Value, "", dbdata("paymentmode")), Nothing, dbdata("invoiceno"))
                        myclientpayments.Add(myClientPayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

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
        ' Reached after an exception has been shown or when connect() fails.
        Return Nothing
    End Function
    ''' <summary>
    ''' This overload takes a date range and runs selectPaymentListInterval with the same mapping as
    ''' the month version. The dates are sent as Date parameters, so no string format is involved,
    ''' and this overload is chosen only when both arguments are Date.
    ''' </summary>
    Public Function selectPaymentList(datefrom As Date, dateto As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim dbdata As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentListInterval"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)

                    dbdata = .ExecuteReader
                    Dim myclientpayments As New ArrayList
                    While (dbdata.Read)

                        Dim myNorraRix As New norrarix(dbdata("norrarixid"), IIf(dbdata("consignee") Is DBNull.Value, "", dbdata("consignee")),
                                                           "", Nothing, dbdata("housebilloflading"))
                        Dim myClientPayment As New clientpayment(dbdata("clientpaymentid"), myNorraRix, dbdata("totalamount"), dbdata("amountpaid"), dbdata("balance"),
                                                                 Nothing,
                                                                 New client(dbdata("clientid"), dbdata("clientname"), dbdata("clientaddress"), dbdata("clientcity"), "", "", dbdata("clientphone"), "", dbdata("clientcountry"), IIf(dbdata("clientnumber") Is DBNull.Value, "", dbdata("clientnumber"))),
                                                                 Nothing,
                                                                 dbdata("totalamountpaid"),
                                                                 IIf(dbdata("paymentmode") Is DBNull.Value, "", dbdata("paymentmode")), Nothing, dbdata("invoiceno"))
                        myclientpayments.Add(myClientPayment)
                    End While
                    dbdata.Close()
                    Return myclientpayments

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


End Class
