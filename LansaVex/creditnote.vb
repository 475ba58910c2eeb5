' Holds the values of one credit note in memory and carries out credit-note, invoice, debit-note,
' balance and withholding-tax operations through MySQL stored procedures, plus one ad-hoc search
' query. Callers first set the properties a method reads, such as Clientinvoice, client, norrarix,
' user, LogBook or Currency, and then call that method. Each database method builds its own
' MySqlCommand on _cn once connect() returns True, binds those property values as named
' parameters, and then either executes the command or reads rows. Read methods turn each row into
' a clientinvoice, or a similar object, through positional constructor arguments and collect the
' results in an ArrayList. Each database method catches its own exceptions, shows the message in a
' MsgBox, answers Nothing, False or 0, and closes the connection in Finally.
Imports MySql.Data.MySqlClient
Imports System.Globalization


''' <summary>
''' Wraps a credit note together with the invoice operations around it, all carried out through
''' stored procedures on _cn. The class is marked Serializable, so for binary serialization of a
''' creditnote to succeed, every object it references must be serializable too. That covers
''' norrarix, client, User, LogBook, account, clientinvoiceterm, estimate, freightcurrency and the
''' Clientinvoice auto-property.
''' </summary>
<Serializable>
Public Class creditnote
    ''' <summary>
    ''' Backing fields for the properties below. The database methods read them through those
    ''' properties when they bind stored-procedure parameters, so a field that is left unset is sent
    ''' with its default value.
    ''' </summary>
    Private _norrarix As norrarix
    Private _client As client
    ''' <summary>
    ''' Sent as pinvoiceamount by the edit and update methods and as pAmt by ResetInvoiceBalances.
    ''' totalamount and totalamountcurrency also subtract _discount from it.
    ''' </summary>
    Private _invoiceamount As Decimal
    Private _totalamountpaid As Decimal
    Private _invoicenumber As String
    Private _invoicedate As DateTime
    Private _user As User
    ''' <summary>
    ''' The constructor writes this field directly, so it holds the text exactly as passed, while
    ''' the property setter stores it in uppercase. The getter uppercases on read either way, so it
    ''' must not be Nothing when read, or ToUpper throws.
    ''' </summary>
    Private _invoicestatus As String
    ''' <summary>
    ''' Always written through the notes property, including from the constructor, so the stored
    ''' text is already uppercase. The getter calls ToUpper again, which is harmless because the
    ''' text is already uppercase.
    ''' </summary>
    Private _notes As String
    Private _amountdue As Decimal
    ''' <summary>
    ''' The invoicetype property is read-only, so this field can only be given a value through the
    ''' constructor's pinvoicetype argument.
    ''' </summary>
    Private _invoicetype As String
    Private _totaltax As Decimal
    Private _netamountdue As Decimal
    ''' <summary>
    ''' At class level, Dim declares a private field, just like the Private lines around it. It
    ''' holds the LogBook whose LogID, Export and Customer the transport methods send.
    ''' </summary>
    Dim _logbook As LogBook
    Private _Account As account
    Private _term As clientinvoiceterm
    ''' <summary>
    ''' The date that ApplyWHT sends as pDate. When no value is given it holds DateTime.MinValue,
    ''' because the constructor's default of Nothing becomes that value for a DateTime.
    ''' </summary>
    Private _payDate As DateTime
    ''' <summary>
    ''' The withholding-tax amount that ApplyWHT sends as pWHTAmount. The constructor's default
    ''' gives 0.
    ''' </summary>
    Private _wht As Decimal
    Private _estimate As estimate
    Private _currency As freightcurrency
    ''' <summary>
    ''' Subtracted from the invoice amount by totalamount and totalamountcurrency. A Decimal
    ''' argument of Nothing makes this 0.
    ''' </summary>
    Private _discount As Decimal
    ''' <summary>
    ''' Sent as ptotalLevy by both editclientinvoice overloads and used nowhere else in this class.
    ''' </summary>
    Private _TotalLevy As Decimal

#Region "Constructors"
    ''' <summary>
    ''' Every parameter is optional, so callers name only what they have; for example,
    ''' addclientinvoice passes just the id and the invoice number. A Decimal default of Nothing
    ''' becomes 0, a DateTime default of Nothing becomes DateTime.MinValue, and the String defaults
    ''' are empty strings. The arguments are matched by position, so a call that skips a comma
    ''' shifts every later value into the wrong parameter.
    ''' </summary>
    Public Sub New(Optional ByVal pCreditNoteId As Integer = 0,
                   Optional ByVal pclientinvoice As clientinvoice = Nothing,
                   Optional ByVal pinvoiceamount As Decimal = Nothing, Optional ByVal pnorrarix As norrarix = Nothing,
                   Optional ByVal pclient As client = Nothing,
                   Optional ByVal puser As User = Nothing, Optional ByVal pinvoicenumber As String = "",
                   Optional ByVal pinvoicedate As DateTime = Nothing, Optional ByVal pnotes As String = "",
                   Optional ByVal pinvoicestatus As String = "", Optional ByVal ptotalamountpaid As Decimal = Nothing,
                   Optional ByVal pamountdue As Decimal = Nothing, Optional ByVal pinvoicetype As String = "",
                   Optional ByVal ptotaltax As Decimal = Nothing, Optional ByVal pnetamountdue As Decimal = Nothing,
                   Optional pLogbook As LogBook = Nothing,
                   Optional ByVal pAccount As account = Nothing, Optional ByVal pterm As clientinvoiceterm = Nothing,
                   Optional ByVal pPayDate As DateTime = Nothing, Optional ByVal pWHT As Decimal = 0.0,
                   Optional ByVal pCurrency As freightcurrency = Nothing, Optional ByVal pEstimate As estimate = Nothing,
                   Optional ByVal pDiscount As Decimal = Nothing, Optional ByVal pTotalLevy As Decimal = Nothing,
                   Optional ByVal pDueDate As DateTime = Nothing)

        CreditNoteId = pCreditNoteId
        Clientinvoice = pclientinvoice
        ' The amounts, number, date, status and type are written straight to their backing fields
        ' and bypass the property setters. Because of this, pinvoicestatus is kept with its
        ' original casing, and the uppercase form appears only when the property is read.
        _invoiceamount = pinvoiceamount
        _norrarix = pnorrarix
        _client = pclient
        _user = puser
        _invoicenumber = pinvoicenumber
        _invoicedate = pinvoicedate
        _totalamountpaid = ptotalamountpaid
        _invoicestatus = pinvoicestatus
        _amountdue = pamountdue
        _invoicetype = pinvoicetype
        _totaltax = ptotaltax
        _netamountdue = pnetamountdue
        ' This goes through the notes setter, which uppercases the text. Passing Nothing for
        ' pnotes therefore throws here, because the setter calls ToUpper on the value.
        notes = pnotes
        ' The remaining values go through their property setters, which here only store the value,
        ' so doing this through the properties or the fields gives the same result.
        LogBook = pLogbook
        Account = pAccount
        Term = pterm
        PayDate = pPayDate
        wht = pWHT
        Estimate = pEstimate
        Currency = pCurrency
        Discount = pDiscount
        TotalLevy = pTotalLevy
        ' DueDate is an auto-property, so this assigns its hidden backing field. The value is
        ' DateTime.MinValue when the caller leaves it out.
        DueDate = pDueDate
    End Sub

    ''' <summary>
    ''' addclientinvoice fills this from the procedure's pCreditNoteId output. The account overload
    ''' of editclientinvoice sends it back as pCreditNoteId, so it must identify an existing credit
    ''' note before an edit.
    ''' </summary>
    Property CreditNoteId As Integer
    ''' <summary>
    ''' Only the constructor sets this value, and no query below sends it to a procedure.
    ''' </summary>
    Public Property DueDate As Date

    ''' <summary>
    ''' Read by totalamount and totalamountcurrency. It is not sent to any procedure in this class.
    ''' </summary>
    Public Property Discount As Decimal
        Get
            Return _discount
        End Get
        Set(ByVal value As Decimal)
            _discount = value
        End Set
    End Property

    ''' <summary>
    ''' Must be set before ResetInvoiceBalances, selectopenclientinvoice,
    ''' selectopenclientinvoiceByHouseID, selectopenclientinvoiceByDate and the account overload of
    ''' editclientinvoice, which read freightcurrencyid from it. It must also be set before
    ''' totalamountcurrency is read, since that property divides by its exchangerate.
    ''' </summary>
    Public Property Currency As freightcurrency
        Get
            Return _currency
        End Get
        Set
            _currency = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned unchanged. No method in this class reads it.
    ''' </summary>
    Public Property Estimate As estimate
        Get
            Return _estimate
        End Get
        Set
            _estimate = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned unchanged. No method in this class sends it to a procedure.
    ''' </summary>
    Public Property Term As clientinvoiceterm
        Get
            Return _term
        End Get
        Set
            _term = Value
        End Set
    End Property

    ''' <summary>
    ''' The amount that ApplyWHT posts. Inside the account overload of editclientinvoice, the
    ''' parameter with the same name hides this property, so the name wht there means the argument.
    ''' </summary>
    Public Property wht As Decimal
        Get
            Return _wht
        End Get
        Set
            _wht = Value
        End Set
    End Property

    ''' <summary>
    ''' The posting date that ApplyWHT sends. It stays DateTime.MinValue unless the caller sets it.
    ''' </summary>
    Public Property PayDate As DateTime
        Get
            Return _payDate
        End Get
        Set
            _payDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Stored and returned unchanged. No procedure call in this class reads it.
    ''' </summary>
    Public Property Account As account
        Get
            Return _Account
        End Get
        Set
            _Account = Value
        End Set
    End Property
    ''' <summary>
    ''' addclientinvoiceTransport, editclientinvoice1, the two transport open-invoice queries and
    ''' checkinvoice_existTransport read LogID, Export or Customer.clientid from this object. It,
    ''' and its Customer, must be set before any of those methods runs.
    ''' </summary>
    Public Property LogBook As LogBook
        Get
            Return _logbook
        End Get
        Set
            _logbook = Value
        End Set

    End Property

    ''' <summary>
    ''' An auto-property whose clientinvoiceid is the invoice id sent by addclientinvoice, the edit,
    ''' update, delete, supplementary, debit-note and withholding-tax methods,
    ''' ClientinvoiceCurrency, and the ByInvID and ByHouseID queries.
    ''' </summary>
    Public Property Clientinvoice As clientinvoice

    ''' <summary>
    ''' Its clientid filters selectclientinvoice, the open-invoice queries, selectNewClientInvoice
    ''' and checkinvoice_exist. ResetInvoiceBalances, ApplyWHT and ApplyWHTIncome take the client
    ''' from norrarix.consignee instead, and the transport methods take it from LogBook.Customer, so
    ''' setting only this property does not cover them.
    ''' </summary>
    Public Property client As client
        Get
            Return _client
        End Get
        Set
            _client = Value
        End Set
    End Property

    ''' <summary>
    ''' The methods read three values through this property: norrarixid for addclientinvoice,
    ''' checkinvoice_exist and checkAmountDue; consignee.clientid for ResetInvoiceBalances and both
    ''' withholding-tax methods; and oceanmaster.oceanmasterid for totalinvoice.
    ''' </summary>
    Public Property norrarix As norrarix
        Get
            Return _norrarix
        End Get
        Set
            _norrarix = Value
        End Set
    End Property

    Public Property invoiceamount As Decimal
        Get
            Return _invoiceamount
        End Get
        Set
            _invoiceamount = Value
        End Set
    End Property

    Public Property totalamountpaid As Decimal
        Get
            Return _totalamountpaid
        End Get
        Set
            _totalamountpaid = Value
        End Set
    End Property

    Public Property user As User
        Get
            Return _user
        End Get
        Set
            _user = Value
        End Set
    End Property

    Public Property invoicenumber As String
        Get
            Return _invoicenumber
        End Get
        Set
            _invoicenumber = Value
        End Set
    End Property

    Public Property invoicedate As DateTime
        Get
            Return _invoicedate
        End Get
        Set
            _invoicedate = Value
        End Set
    End Property

    ''' <summary>
    ''' Both the getter and the setter uppercase the value, so "open" is stored and returned as
    ''' "OPEN". Assigning Nothing throws in the setter, because ToUpper is called on the value.
    ''' </summary>
    Public Property invoicestatus As String
        Get
            Return _invoicestatus.ToUpper
        End Get
        Set
            _invoicestatus = Value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' The text is uppercased when written and again when read, so "paid in part" is sent to
    ''' editClientInvoiceTransport, editCreditNote, editclientinvoiceCurrencyBnk and
    ''' Updateclientinvoice as "PAID IN PART".
    ''' </summary>
    Public Property notes As String
        Get
            Return _notes.ToUpper
        End Get
        Set
            _notes = Value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _amountdue, which the constructor fills from pamountdue. No method in this
    ''' class sends it to a procedure.
    ''' </summary>
    Public Property amoundue As Decimal
        Get
            Return _amountdue
        End Get
        Set
            _amountdue = Value
        End Set
    End Property
    ''' <summary>
    ''' Tax and levy are not included. For example, an invoiceamount of 1000 with a Discount of 150
    ''' gives 850.
    ''' </summary>
    Public ReadOnly Property totalamount As Decimal
        Get
            Return (invoiceamount - _discount)
        End Get
    End Property

    ''' <summary>
    ''' Uses the same difference as totalamount, divided by the currency's exchangerate. With 1000
    ''' minus 150 and a rate of 2.5, the result is 850 / 2.5 = 340. Currency must be set, with a
    ''' non-zero rate, before this is read.
    ''' </summary>
    Public ReadOnly Property totalamountcurrency As Decimal
        Get
            Return ((invoiceamount - _discount) / Currency.exchangerate)
        End Get
    End Property

    ''' <summary>
    ''' Has no setter, so the type is fixed by the constructor argument for the life of the object.
    ''' </summary>
    Public ReadOnly Property invoicetype As String
        Get
            Return _invoicetype
        End Get

    End Property

    ''' <summary>
    ''' Sent as ptotaltax by editclientinvoice1, UpdateClientinvoice and both editclientinvoice
    ''' overloads.
    ''' </summary>
    Public Property totaltax As Decimal
        Get
            Return _totaltax
        End Get
        Set
            _totaltax = Value
        End Set
    End Property

    Public Property netamountdue As Decimal
        Get
            Return _netamountdue
        End Get
        Set
            _netamountdue = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent only by the two editclientinvoice overloads, as ptotalLevy.
    ''' </summary>
    Public Property TotalLevy As Decimal
        Get
            Return _TotalLevy
        End Get
        Set(ByVal value As Decimal)
            _TotalLevy = value
        End Set
    End Property
#End Region

#Region "Methods"
    ''' <summary>
    ''' Creates a credit note against Clientinvoice through addCreditNote. Clientinvoice,
    ''' norrarix, client and user must all be set; if one is Nothing, the exception is caught and
    ''' the method returns Nothing. The returned creditnote holds only the new id and the number
    ''' produced by the procedure, and every other field keeps its default.
    ''' </summary>
    Public Function addclientinvoice() As creditnote
        ' Each database method creates its own command, so one call never sees the parameters left
        ' behind by another.
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' The work runs only when connect() returns True. Otherwise control skips to the
            ' Return Nothing below, and cmd.Connection stays Nothing, so Finally skips the Close.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addCreditNote"

                    ' These lines read Clientinvoice, norrarix, client and user. If any of them is
                    ' Nothing, the exception is raised before ExecuteNonQuery runs, so the
                    ' procedure is never called and nothing is written.
                    .Parameters.AddWithValue("pinvoiceId", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("phouseid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    ' These output parameters are added with a type but no value. The connector
                    ' fills their Value when the call returns, which is why they are read only
                    ' after ExecuteNonQuery.
                    .Parameters.Add("pinvoicenumber", MySqlDbType.VarChar)
                    .Parameters("pinvoicenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pCreditNoteId", MySqlDbType.Int32)
                    .Parameters("pCreditNoteId").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()
                    ' The output values come back as Object and are converted implicitly to the
                    ' constructor's parameter types. A DBNull id cannot become an Integer, so it
                    ' ends in the Catch and the method returns Nothing.
                    Return New creditnote(.Parameters("pCreditNoteId").Value, Nothing, Nothing, Nothing, Nothing, Nothing,
                                          .Parameters("pinvoicenumber").Value)
                End With
            End If
            Return Nothing

        Catch ex As Exception
            ' The error reaches the user only through this message box. The caller sees Nothing
            ' and cannot tell a failure from an unavailable connection.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs after the Return inside Try, so the connection is closed after the
            ' return value is built but before the caller receives it. The Nothing check covers
            ' the case where connect() failed and the command never got a connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Creates an invoice for a LogBook entry through addclientInvoiceTransport. LogBook,
    ''' LogBook.Customer and user must be set. The procedure's pinvoiceid and pinvoicenumber outputs
    ''' are passed as the first and sixth constructor arguments of the returned clientinvoice. The
    ''' method returns Nothing when connect() fails or an exception is caught.
    ''' </summary>
    Public Function addclientinvoiceTransport() As clientinvoice
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientInvoiceTransport"
                    .Parameters.AddWithValue("plogID", Me.LogBook.LogID)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pClientID", Me.LogBook.Customer.clientid)
                    ' Export is taken from the LogBook as it stands and passed through unchanged.
                    .Parameters.AddWithValue("pExport", Me.LogBook.Export)

                    .Parameters.Add("pinvoicenumber", MySqlDbType.VarChar)
                    .Parameters("pinvoicenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    ' The empty argument slots between the id and the number leave those
                    ' constructor parameters at their defaults, so only these two values reach the
                    ' new object.
                    Return New clientinvoice(.Parameters("pinvoiceid").Value, , , , , .Parameters("pinvoicenumber").Value)
                End With
            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Records an opening balance for a client. The client id is taken from norrarix.consignee,
    ''' not from the client property, so norrarix and its consignee must be set. invoicedate,
    ''' invoiceamount, user and Currency supply the other values.
    ''' </summary>
    Public Function ResetInvoiceBalances() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ClientOpeningBalances"
                    ' The client id is read through norrarix, so a credit note that has only
                    ' client set throws here, and the method returns False.
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pinvoicedate", Me.invoicedate)
                    .Parameters.AddWithValue("pAmt", Me.invoiceamount)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pCurrencyID", Me.Currency.freightcurrencyid)

                    .ExecuteNonQuery()
                    ' True means only that ExecuteNonQuery finished without an exception. The
                    ' number of rows affected is not checked.
                    Return True
                End With
            End If

            ' This is reached only when connect() returns False.
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads balances through SelectInvoiceBalances with no parameter, so the result is not
    ''' filtered by client. Each row becomes a clientinvoice that carries the client's id and name
    ''' inside a norrarix with id 0, the amountdue, and a currency built from its id and symbol. The
    ''' Catch has no Return, so after an error the function falls through and returns Nothing.
    ''' </summary>
    Function SelectInvoiceBalances() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim Mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectInvoiceBalances"
                    ' The reader stays open while the loop runs and is closed before the list is
                    ' returned. Finally then closes the connection.
                    Mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While Mydata.Read
                        Dim oClientinvoice As clientinvoice

                        ' The arguments are positional. The amountdue and the freightcurrency sit
                        ' in the same slots that selectopenclientinvoice uses for them, so the
                        ' commas between must stay in step with clientinvoice's constructor.
                        oClientinvoice = New clientinvoice(Nothing, Nothing,
                                                           New norrarix(0,
                                                                          New client(Mydata.Item("ClientID"),
                                                                                     Mydata.Item("Clientname"))),
                                                           Nothing,
                                                           Nothing,
                                                           ,
                                                           Nothing, , ,
                                                           Nothing,
                                                           Mydata.Item("amountdue"), , Nothing, Nothing, Nothing, Nothing,
                                                           Nothing,
                                                           Nothing, Nothing,
                                                           New freightcurrency(Mydata.Item("CurrencyID"),
                                                                        "",
                                                                        Nothing,
                                                                        Mydata.Item("CurrencySymbol")))
                        listclientinvoice.Add(oClientinvoice)

                    End While
                    Mydata.Close()
                    Return listclientinvoice
                End With
            End If

            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Builds an ad-hoc SELECT from the words in sql. Each space-separated word becomes one
    ''' bracketed OR group over three columns, and the groups are joined with OR, so a row matches
    ''' when any word appears in any of the three columns. The words are bound as parameters; only
    ''' the fixed field names are joined into the text.
    ''' </summary>
    Public Function searchclientinvoice(ByVal sql As String) As ArrayList

        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim lrec As String = ""
                    Dim ldiv As String = ""
                    Dim lsql As String = ""
                    Dim lindex As Integer = 0

                    ' The field names are concatenated into the SQL text, so each entry must be a
                    ' valid column expression for the clientinvoices query.
                    Dim lfields As String() = {"clientinvoice",
                                               "clientinvoicenorrarix.norrarixid",
                                               "clientinvoicefax"}

                    ' The split is on a single space, so "a  b" yields "a", "", "b". The empty
                    ' word becomes "%%", which LIKE matches against any non-NULL value, so empty
                    ' input or doubled spaces return every row with a non-NULL value in one of the
                    ' three columns.
                    For Each lrec In sql.Split(CType(" ", Char))
                        ' On the first word ldiv is still empty, and on later words it is ") or
                        ' (", so the group separator is added only between words.
                        lsql &= ldiv

                        ' The separator was just appended, so it is reset here. Otherwise the
                        ' first field of the group would be prefixed with ") or (" a second time
                        ' by the inner loop.
                        ldiv = ""

                        For Each lfld As String In lfields
                            lsql &= ldiv
                            ' All three fields in one group share the same parameter name, so one
                            ' value is bound per word, not per field. For the input "abc 12" the
                            ' loop builds "clientinvoice like @p0 or
                            ' clientinvoicenorrarix.norrarixid like @p0 or clientinvoicefax
                            ' like @p0) or (clientinvoice like @p1 or
                            ' clientinvoicenorrarix.norrarixid like @p1 or clientinvoicefax
                            ' like @p1".
                            lsql &= lfld & " like @p" & lindex
                            ' After the first field, the remaining fields in the same group are
                            ' joined with " or ".
                            ldiv = " or "
                        Next

                        ' One parameter is bound per word and numbered by lindex, with % on both
                        ' sides for a substring match. For example, the word "abc" is bound to @p0
                        ' as "%abc%".
                        .Parameters.AddWithValue("@p" & lindex, "%" & lrec & "%")
                        lindex += 1

                        ' This prepares the separator that the next outer iteration appends before
                        ' its own group.
                        ldiv = ") or ("

                    Next

                    ' The outer parentheses close the groups. One word gives "((f1 like @p0 or f2
                    ' like @p0 or f3 like @p0))", and two words give "((...@p0) or (...@p1))".
                    lsql = "select * from clientinvoices where ((" & lsql & "))"

                    .CommandText = lsql

                    ' The command type is Text because the statement is built here rather than
                    ' stored as a procedure.
                    .CommandType = CommandType.Text

                    Dim listinvoice As New ArrayList

                    Dim myData As MySqlDataReader = .ExecuteReader

                    While myData.Read

                        ' A DBNull client id or tax is replaced by a single-space string before it
                        ' reaches the constructor. IIf evaluates both branches, and here the extra
                        ' evaluation only reads the same column again.
                        Dim oinvoice = New clientinvoice(myData.Item("clientinvoiceId"), myData.Item("clientinvoicechargedescription"),
                                                   myData.Item("clientinvoiceamount"),
                                                   myData.Item("clientinvoicenorrarix.norrarixid"),
                                                   IIf(myData.Item("clientinvoiceclientid") Is System.DBNull.Value,
                                                       " ",
                                                       myData.Item("clientinvoiceclientid")),
                                                   IIf(myData.Item("clientinvoicetax") Is System.DBNull.Value,
                                                       " ",
                                                       myData.Item("clientinvoicetax")),
                                                   myData.Item("clientinvoicechargetype"))

                        listinvoice.Add(oinvoice)
                    End While
                    myData.Close()
                    Return listinvoice
                End With

            End If
            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Lists every invoice that selectclientinvoice returns for client.clientid. Each row is built
    ''' with its house (id and house bill of lading), client id, user id, number, date, notes,
    ''' status, amount paid, amount due and type. The overload further down calls a procedure with
    ''' the same name but sends different parameters.
    ''' </summary>
    Public Function selectclientinvoice() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    ' client must be set. A Nothing client throws here, and the method returns
                    ' Nothing.
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        ' The columns go straight into the constructor with no DBNull check,
                        ' unlike totalinvoice and checkinvoice_exist, so a NULL column relies on
                        ' the constructor's parameter type to accept it.
                        oClientinvoice = New clientinvoice(mydata.Item("clientinvoiceId"), mydata.Item("invoiceamount"),
                                                   New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                  mydata.Item("housebilloflading")),
                                                   New client(mydata.Item("clientid")),
                                                   New User(mydata.Item("userid")),
                                                   mydata.Item("invoicenumber"),
                                                   mydata.Item("invoicedate"),
                                                   mydata.Item("invoicenotes"),
                                                   mydata.Item("invoicestatus"),
                                                   mydata.Item("totalamountpaid"),
                                                   mydata.Item("amountdue"),
                                                   mydata.Item("invoicetype"))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Totals for every house under norrarix.oceanmaster, so both must be set. DBNull totals are
    ''' turned into 0 before they reach clientinvoice.
    ''' </summary>
    Public Function totalinvoice() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"
                    ' The master id is read through norrarix.oceanmaster. If either is Nothing,
                    ' the method ends in the Catch and returns Nothing.
                    .Parameters.AddWithValue("pmasterid", Me.norrarix.oceanmaster.oceanmasterid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        ' Each of the four totals is checked for DBNull on its own. For example, a
                        ' row with a NULL amountdue still yields a clientinvoice whose amountdue
                        ' slot holds 0. The literal "" and 0 arguments fill the slots between
                        ' them.
                        oClientinvoice = New clientinvoice(IIf(mydata.Item("houseinvoices") Is System.DBNull.Value, 0, mydata.Item("houseinvoices")),
                                                           IIf(mydata.Item("invoiceamount") Is System.DBNull.Value, 0, mydata.Item("invoiceamount")),
                                                           Nothing, Nothing, Nothing, "", Nothing, "", "", 0,
                                                           IIf(mydata.Item("amountdue") Is System.DBNull.Value, 0, mydata.Item("amountdue")),
                                                           "", IIf(mydata.Item("totaltax") Is System.DBNull.Value, 0, mydata.Item("totaltax")))
                        listclientinvoice.Add(oClientinvoice)

                    End While
                    mydata.Close()
                    Return listclientinvoice
                End With
            End If
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Runs GenerateInvoiceNumber with no parameters. Each returned row's invoicenumber is wrapped
    ''' in a clientinvoice as its sixth constructor argument, and the list is empty when the
    ''' procedure returns no rows.
    ''' </summary>
    Public Function GenerateInvoiceNumber() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "GenerateInvoiceNumber"
                    mydata = .ExecuteReader

                    Dim listinvoiceno As ArrayList = New ArrayList
                    While mydata.Read
                        Dim oClientinvoice As clientinvoice
                        oClientinvoice = New clientinvoice(, , , , , mydata.Item("invoicenumber"))
                        listinvoiceno.Add(oClientinvoice)
                    End While
                    mydata.Close()
                    Return listinvoiceno

                End With

            End If
            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Saves the date, uppercased notes, number, amount, tax, user and LogBook link of
    ''' Clientinvoice through editClientInvoiceTransport. Clientinvoice, user, LogBook and
    ''' LogBook.Customer must all be set. True means only that the call completed without an
    ''' exception.
    ''' </summary>
    Public Function editclientinvoice1() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editClientInvoiceTransport"

                    .Parameters.AddWithValue("pclientinvoiceid", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", Me.invoicedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pinvoicenumber", Me.invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", Me.invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", Me.totaltax)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    ' The client is taken from the LogBook's Customer, not from the client
                    ' property.
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("plogID", Me.LogBook.LogID)

                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the open invoices of client.clientid in the currency Currency.freightcurrencyid, so
    ''' both properties must be set. Each row carries the house, client, user, amounts,
    ''' WithholdingTax, discountamount and a freightcurrency built from the id, name and symbol
    ''' columns.
    ''' </summary>
    Public Function selectopenclientinvoice() As ArrayList
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoices1"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("pCurrencyId", Me.Currency.freightcurrencyid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        ' The arguments are positional, with WithholdingTax, the currency and
                        ' discountamount in the slots after the Nothing run. A missing or extra
                        ' comma moves each of them into a different constructor parameter.
                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, mydata.Item("WithholdingTax"), New freightcurrency(mydata.Item("CurrencyId"), mydata.Item("freightcurrency"), Nothing, mydata.Item("CurrencySymbol")), Nothing,
                                                           mydata.Item("discountamount"),, )
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Reads open invoices for client.clientid, narrowed to Clientinvoice.clientinvoiceid. No
    ''' currency object is built; the omitted slots keep the constructor's defaults, while
    ''' WithholdingTax and discountamount are still carried.
    ''' </summary>
    Public Function selectopenclientinvoiceByInvID() As ArrayList
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoiceID"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("pInvoiceID", Me.Clientinvoice.clientinvoiceid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, mydata.Item("WithholdingTax"),,, mydata.Item("discountamount"),, )
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Reads open invoices by house and currency. The value sent as pHouseID is read from
    ''' Clientinvoice.clientinvoiceid, so to filter on a house, that property must hold the house's
    ''' id. Currency must also be set.
    ''' </summary>
    Public Function selectopenclientinvoiceByHouseID() As ArrayList
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOpenInvoicesHouseID"
                    .Parameters.AddWithValue("pCurrencyId", Me.Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pHouseID", Me.Clientinvoice.clientinvoiceid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, mydata.Item("WithholdingTax"),,, mydata.Item("discountamount"),, )
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Reads open invoices for client.clientid in Currency as of invoicedate, which is sent as
    ''' pDate. An unset invoicedate is sent as DateTime.MinValue. Each row carries a freightcurrency
    ''' built from the row's columns.
    ''' </summary>
    Public Function selectopenclientinvoiceByDate() As ArrayList
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoicesByDate"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("pDate", Me.invoicedate)
                    .Parameters.AddWithValue("pCurrencyId", Me.Currency.freightcurrencyid)

                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, mydata.Item("WithholdingTax"), New freightcurrency(mydata.Item("CurrencyId"), mydata.Item("freightcurrency"), Nothing, mydata.Item("CurrencySymbol")), Nothing, mydata.Item("discountamount"),, )
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Each row read overwrites oClientinvoice, so the method returns the object built from the
    ''' last row. It returns Nothing when the procedure returns no rows.
    ''' </summary>
    Public Function selectopenclientinvoiceObjects() As clientinvoice
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoices1"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    mydata = .ExecuteReader
                    Dim oClientinvoice As clientinvoice = Nothing

                    While mydata.Read


                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, mydata.Item("WithholdingTax"),,, mydata.Item("discountamount"),, )

                    End While
                    mydata.Close()

                    Return oClientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Posts withholding tax on Clientinvoice. The amount is wht, the date is PayDate and the
    ''' client comes from norrarix.consignee; the four Cr arguments name the credit account. An
    ''' unset PayDate is sent as DateTime.MinValue.
    ''' </summary>
    Public Function ApplyWHT(ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            ' If connect() fails, the If ends without a Return, and the function gives the Boolean
            ' default of False, the same answer as after an exception.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyInvoiceWithHoldingTax"

                    .Parameters.AddWithValue("pinvoiceid", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pDate", Me.PayDate)
                    .Parameters.AddWithValue("pWHTAmount", Me.wht)
                    ' The four credit-account values are passed through exactly as the caller
                    ' gives them. This method reads no account property.
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)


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
    ''' Posts the withholding-tax income for Clientinvoice and the consignee of norrarix. Neither
    ''' an amount nor a date is sent.
    ''' </summary>
    Public Function ApplyWHTIncome() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            ' When connect() fails, no Return is reached and the result is the Boolean default of
            ' False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyWithHoldingTaxIncome"

                    .Parameters.AddWithValue("pinvoiceid", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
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
    ''' Lists open transport invoices for LogBook.Customer.clientid. Each row keeps the amounts,
    ''' number, date, notes and status, and wraps the logID and destination name in a new LogBook.
    ''' The house, client and user slots are left empty.
    ''' </summary>
    Public Function selectopenTransportClientinvoice() As ArrayList
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportOpenclientinvoices"
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        ' The empty slots after the amount skip the house, client and user
                        ' positions, so the invoice number stays in the sixth position as in the
                        ' other builders.
                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           ,,,
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, New LogBook(mydata.Item("logID"), ,
                                                            , , , , , New destination(, mydata.Item("destination")),
                                                            , , , ))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Calls the same procedure with the same parameter as selectopenTransportClientinvoice. It
    ''' differs only by filling the client slot with a client built from the row's ClientID.
    ''' </summary>
    Public Function selectTransportOpenclientinvoice() As ArrayList
        'open clientinvoices are client invoices that are not paid hence invoicestatus is open
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportOpenclientinvoices"
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           ,
                                                           New client(mydata.Item("ClientID")),
                                                           ,
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", Nothing, Nothing, New LogBook(mydata.Item("logID"), ,
                                                            , , , , , New destination(, mydata.Item("destination")),
                                                            , , , ))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Lists invoices that selectNewclientinvoices returns for client.clientid. The client is built
    ''' with both id and name. The argument list stops at amountdue, so later constructor parameters
    ''' keep their defaults.
    ''' </summary>
    Public Function selectNewClientInvoice() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewclientinvoices"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid"), mydata.Item("clientname")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice
                End With

            End If

            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Function

    ''' <summary>
    ''' Invoice totals for one client and one house, so client and norrarix must be set. DBNull
    ''' amounts become 0, and only the amount, amount paid and amount due are filled.
    ''' </summary>
    Public Function checkinvoice_exist() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_exist"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    ' The house filter comes from norrarix.norrarixid, so norrarix must be set
                    ' along with client.
                    .Parameters.AddWithValue("phseid", Me.norrarix.norrarixid)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        ' Only the second, tenth and eleventh constructor slots are given, with
                        ' the amount, the amount paid and the amount due. Each is turned into 0 on
                        ' its own when its column is DBNull.
                        oClientinvoice = New clientinvoice(, IIf(mydata.Item("invoiceamount") Is System.DBNull.Value, 0, mydata.Item("invoiceamount")),
                                                , , , , , , ,
                                                 IIf(mydata.Item("totalamountpaid") Is System.DBNull.Value, 0, mydata.Item("totalamountpaid")),
                                                IIf(mydata.Item("amountdue") Is System.DBNull.Value, 0, mydata.Item("amountdue")))
                        listclientinvoice.Add(oClientinvoice)
                    End While
                    mydata.Close()
                    Return listclientinvoice
                End With

            End If
            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Returns the same three totals as checkinvoice_exist, keyed by LogBook.Customer.clientid and
    ''' LogBook.LogID instead of client and house, with DBNull values again turned into 0.
    ''' </summary>
    Public Function checkinvoice_existTransport() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_existTransport"
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("plogid", Me.LogBook.LogID)
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(, IIf(mydata.Item("invoiceamount") Is System.DBNull.Value, 0, mydata.Item("invoiceamount")),
                                                , , , , , , ,
                                                 IIf(mydata.Item("totalamountpaid") Is System.DBNull.Value, 0, mydata.Item("totalamountpaid")),
                                                IIf(mydata.Item("amountdue") Is System.DBNull.Value, 0, mydata.Item("amountdue")))
                        listclientinvoice.Add(oClientinvoice)
                    End While
                    mydata.Close()
                    Return listclientinvoice

                End With

            End If
            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Runs selectpackageclientinvoice with no parameters. Each row's seven columns go to the
    ''' constructor as read, including the column named exactly "norrarix.norrarixid".
    ''' </summary>
    Public Function selectpackageclientinvoice() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclientinvoice"
                    mydata = .ExecuteReader
                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice

                        oClientinvoice = New clientinvoice(mydata.Item("clientinvoiceId"),
                                                           mydata.Item("chargedescription"),
                                                           mydata.Item("amount"),
                                                           mydata.Item("norrarix.norrarixid"),
                                                           mydata.Item("clientid"),
                                                           mydata.Item("tax"),
                                                           mydata.Item("chargetype"))
                        listclientinvoice.Add(oClientinvoice)
                    End While
                    mydata.Close()
                    Return listclientinvoice
                End With

            End If
            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

        End Try

    End Function

    ''' <summary>
    ''' Updates a credit note through editCreditNote, keyed by Clientinvoice.clientinvoiceid and
    ''' CreditNoteId, and sends the date, uppercased notes, number, amount, tax, levy, user and
    ''' Currency.freightcurrencyid. The debit and credit account arguments are passed through
    ''' unchanged. Clientinvoice, user and Currency must be set.
    ''' </summary>
    Public Function editclientinvoice(ByVal wht As Decimal, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This overload has nine parameters and takes a Decimal first, so a call with
                    ' nine arguments resolves here, while the eight-argument form resolves to the
                    ' currency overload below.
                    .CommandText = "editCreditNote"

                    .Parameters.AddWithValue("pInvoiceId", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pCreditNoteId", Me.CreditNoteId)
                    .Parameters.AddWithValue("pinvoicedate", Me.invoicedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pinvoicenumber", Me.invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", Me.invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", Me.totaltax)
                    .Parameters.AddWithValue("ptotalLevy", Me.TotalLevy)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pCurrencyId", Me.Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)

                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Writes the uppercased notes, the amount and the tax of Clientinvoice through
    ''' Updateclientinvoice. Clientinvoice must be set. The method returns False when connect()
    ''' fails or an exception is caught.
    ''' </summary>
    Public Function UpdateClientinvoice() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Updateclientinvoice"

                    .Parameters.AddWithValue("pinvoiceid", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pinvoiceamount", Me.invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", Me.totaltax)

                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Lists the invoices that selectdebitnoteInvoices returns for the given debit note id, each
    ''' built the same way as in selectNewClientInvoice but without a client name. The Catch has no
    ''' Return, so after an error control reaches the Return Nothing after the Try.
    ''' </summary>
    Public Function selectDBInvoiceList(ByVal debitnoteid As Integer) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnoteInvoices"
                    .Parameters.AddWithValue("pdebitNoteID", debitnoteid)

                    Dim mydata As MySqlDataReader = .ExecuteReader()
                    Dim listcreditnote As ArrayList = New ArrayList

                    While mydata.Read
                        Dim ocreditnote As clientinvoice = New clientinvoice(mydata.Item("invoiceId"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid")),
                                                           New User(mydata.Item("userid")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("invoicenotes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"))
                        listcreditnote.Add(ocreditnote)
                    End While
                    mydata.Close()
                    Return listcreditnote
                End With

            End If
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Edits Clientinvoice through editclientinvoiceCurrencyBnk. The currency id and rate come from
    ''' the arguments, not from the Currency property, and they are sent alongside the withholding
    ''' tax, the bank charge rate and one debit account. user and Clientinvoice must be set.
    ''' </summary>
    Public Function editclientinvoice(ByVal curID As Integer, ByVal curRate As Decimal, ByVal whtax As Decimal, ByVal bnkchrgr As Decimal, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientinvoiceCurrencyBnk"

                    .Parameters.AddWithValue("pclientinvoiceid", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", Me.invoicedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pinvoicenumber", Me.invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", Me.invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", Me.totaltax)
                    .Parameters.AddWithValue("ptotalLevy", Me.TotalLevy)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)
                    .Parameters.AddWithValue("pwht", whtax)
                    .Parameters.AddWithValue("pBankChargeRate", bnkchrgr)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)

                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Sends Clientinvoice.clientinvoiceid and the supp flag to addsupplementaryinvoice. True means
    ''' only that the call completed without an exception.
    ''' </summary>
    Public Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"

                    .Parameters.AddWithValue("pinvoiceid1", Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' The transport version of addSupplementaryinvoice. It sends the same two values, but the id
    ''' parameter is named pinvoiceid instead of pinvoiceid1.
    ''' </summary>
    Public Function addSupplementaryinvoiceTransport(ByVal supp As Boolean) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoiceTransport"

                    .Parameters.AddWithValue("pinvoiceid", Me.Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Sends Clientinvoice.clientinvoiceid and the deb flag to addDebitNote. The result follows the
    ''' same True and False rules as the supplementary methods.
    ''' </summary>
    Public Function addDebitNote(ByVal deb As Boolean) As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addDebitNote"

                    .Parameters.AddWithValue("pinvoiceid1", Clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pdebitNote", deb)
                    .ExecuteNonQuery()
                    Return True

                End With

            End If
            Return False

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Lists invoices by house bill of lading. Each result is a clientinvoice built from its id
    ''' alone, so a caller that needs other fields must load them separately.
    ''' </summary>
    Public Function selectclientinvoicebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoicesbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim myreader As MySqlDataReader
                    Dim listclientinv As ArrayList = New ArrayList()

                    myreader = .ExecuteReader
                    While myreader.Read
                        Dim oclientinv As clientinvoice = New clientinvoice(
                            myreader.Item("clientinvoiceid"))
                        listclientinv.Add(oclientinv)
                    End While
                    myreader.Close()
                    Return listclientinv
                End With
            End If
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Calls clientinvoiceanalysis with a client, a house and a one-character invoice type, and
    ''' reads the results from ten output parameters.
    ''' </summary>
    Public Function clientinvoiceAnalysis(ByVal clientid As Integer, ByVal hseid As Integer,
                                          ByVal invtype As Char) As clientinvoice
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientinvoiceanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    .Parameters.Add("totalcharges", MySqlDbType.Decimal)
                    .Parameters("totalcharges").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output
                    ' The name of this output carries a "?" prefix, and it is looked up further
                    ' down by the same string, so both places must keep the same spelling.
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
                    .Parameters.Add("totalmastercharges", MySqlDbType.Decimal)
                    .Parameters("totalmastercharges").Direction = ParameterDirection.Output
                    .Parameters.Add("invoiceamount", MySqlDbType.Decimal)
                    .Parameters("invoiceamount").Direction = ParameterDirection.Output
                    .Parameters.Add("invoiceamounttax", MySqlDbType.Decimal)
                    .Parameters("invoiceamounttax").Direction = ParameterDirection.Output
                    Dim fromexpensed As New ArrayList
                    .ExecuteNonQuery()


                    ' The returned object fills constructor slots six to ten with total charges,
                    ' total disbursements, client profit, disbursement tax and charge tax, in that
                    ' order. Each value is turned into 0.0 on its own when it is DBNull; for
                    ' example, a NULL totalcharges gives 0.0 in slot six.
                    Return New clientinvoice(, , , , , IIf(.Parameters("totalcharges").Value Is System.DBNull.Value, 0.0, .Parameters("totalcharges").Value),
                                             IIf(.Parameters("totaldisbursements").Value Is System.DBNull.Value, 0.0, .Parameters("totaldisbursements").Value),
                                             IIf(.Parameters("?clientprofit").Value Is System.DBNull.Value, 0.0, .Parameters("?clientprofit").Value),
                                             IIf(.Parameters("totaldisbursementTax").Value Is System.DBNull.Value, 0.0, .Parameters("totaldisbursementTax").Value),
                                             IIf(.Parameters("totalchargetax").Value Is System.DBNull.Value, 0.0, .Parameters("totalchargetax").Value))

                End With

            End If
            Return Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

        End Try

    End Function

    ''' <summary>
    ''' Overload that calls a procedure with the same name as the parameterless selectclientinvoice,
    ''' passing a house id, a client id and an invoice type. Each row yields the id, amount, house
    ''' id, client id, tax and totalamount.
    ''' </summary>
    Public Function selectclientinvoice(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)

                    Dim listclientinv As ArrayList = New ArrayList()

                    Dim myreader As MySqlDataReader = .ExecuteReader
                    While myreader.Read
                        listclientinv.Add(
                        New clientinvoice(myreader.Item("clientinvoiceId"), myreader.Item("amount"),
                                          New norrarix(myreader.Item("norrarixid")),
                                          New client(myreader.Item("clientid")), myreader.Item("tax"),
                                          myreader.Item("totalamount")))
                    End While
                    myreader.Close()
                    Return listclientinv
                End With

            End If
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Returns a flat ArrayList with five items per row, in the fixed order currency name, symbol,
    ''' rate, invoice number and invoice date. With two rows the list holds 10 items, and the second
    ''' row starts at index 5.
    ''' </summary>
    Public Function ClientinvoiceCurrency() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientinvoiceCurrency"
                    ' Clientinvoice must be set, because its id is the only filter.
                    .Parameters.AddWithValue("pinvoiceid", Clientinvoice.clientinvoiceid)

                    Dim listclientinv As ArrayList = New ArrayList()

                    Dim myreader As MySqlDataReader = .ExecuteReader
                    While myreader.Read
                        listclientinv.Add(myreader.Item("freightcurrency"))
                        listclientinv.Add(myreader.Item("currencysymbol"))
                        listclientinv.Add(myreader.Item("currencyrate"))
                        listclientinv.Add(myreader.Item("invoicenumber"))
                        listclientinv.Add(myreader.Item("invoicedate"))
                    End While
                    myreader.Close()
                    Return listclientinv
                End With

            End If
            Return Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists the invoices dated within the given interval through selectInvoicesbyInterval. For
    ''' each row, an OceanMaster is built positionally from the bill of lading, the literal
    ''' "Expected", the container number and 7, and attached to the norrarix together with the house
    ''' bill of lading and the ContainerStatus.
    ''' </summary>
    Public Function selectInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectInvoicesbyInterval"

                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    Dim mydata As MySqlDataReader = .ExecuteReader

                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice
                        ' The OceanMaster arguments are positional across dozens of slots, so the
                        ' commas must stay in step with its constructor for each value to land
                        ' where it belongs.
                        Dim oceanMaster As New OceanMaster(,, , ,
                                                           mydata.Item("billoflading"), , , , , , , , , , , "Expected", , , mydata.Item("containernumber"), , , , , , , , , , ,
                                                           , , , , , , , , , ,
                                                           , , , , , , , , 7)

                        ' The invoice type is derived from the row: a supplementary value of 0
                        ' gives "Invoice", and any other value, such as 1, gives "Supplementary".
                        oClientinvoice = New clientinvoice(mydata.Item("invoiceid"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", oceanMaster,
                                                                          mydata.Item("housebilloflading"), , , , , , , , , mydata.Item("ContainerStatus")),
                                                           New client(mydata.Item("clientid"), mydata.Item("clientname")),
                                                           New User(mydata.Item("UserID")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("notes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           IIf(mydata.Item("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , mydata.Item("WithholdingTax"))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' The warehouse version of selectInvoiceList. It takes the same two dates, builds no user, and
    ''' carries totaltax, WithholdingTax, Discount and a freightcurrency built from only the rate
    ''' and symbol columns.
    ''' </summary>
    Public Function selectInvoiceListWarehouse(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectInvoicesbyIntervalCurrencyWarehouse"

                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    Dim mydata As MySqlDataReader = .ExecuteReader

                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice


                        oClientinvoice = New clientinvoice(mydata.Item("invoiceid"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", Nothing,
                                                                          mydata.Item("housebilloflading")),
                                                           New client(mydata.Item("clientid"), mydata.Item("clientname")),
                                                           Nothing,
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("notes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           "", mydata.Item("totaltax"),
                                                           , , , , , mydata.Item("WithholdingTax"), New freightcurrency(, , mydata.Item("Currencyrate"), mydata.Item("Currencysymbol")), , mydata.Item("Discount"))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Same row handling as selectInvoiceList, with pClientID added as a third filter.
    ''' </summary>
    Public Function selectInvoiceListClient(ByVal adate1 As Date, ByVal adate2 As Date,
                                            ByVal clID As Integer) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectInvoicesbyIntervalClient"

                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    .Parameters.AddWithValue("pClientID", clID)

                    Dim mydata As MySqlDataReader = .ExecuteReader

                    Dim listclientinvoice As ArrayList = New ArrayList

                    While mydata.Read
                        Dim oClientinvoice As clientinvoice
                        Dim oceanMaster As New OceanMaster(
                            ,,,,
                            mydata.Item("billoflading"),
                            ,,,,,,,,,,
                            "Expected",, ,
                            mydata.Item("containernumber"),,,,,,,,,,,
                            ,,,,,,,,,,
                            ,,,,,,,,7)

                        oClientinvoice = New clientinvoice(mydata.Item("invoiceid"), mydata.Item("invoiceamount"),
                                                           New norrarix(mydata.Item("norrarixid"), Nothing, "", oceanMaster,
                                                                          mydata.Item("housebilloflading"),,,,,,,,,mydata.Item("ContainerStatus")),
                                                           New client(mydata.Item("clientid"), mydata.Item("clientname")),
                                                           New User(mydata.Item("UserID")),
                                                           mydata.Item("invoicenumber"),
                                                           mydata.Item("invoicedate"),
                                                           mydata.Item("notes"),
                                                           mydata.Item("invoicestatus"),
                                                           mydata.Item("totalamountpaid"),
                                                           mydata.Item("amountdue"),
                                                           IIf(mydata.Item("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , mydata.Item("withholdingTax"))
                        listclientinvoice.Add(oClientinvoice)

                    End While

                    mydata.Close()

                    Return listclientinvoice

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the amount due for norrarix, which must be set. When connect() fails or an
    ''' exception is caught, the function ends without a Return and gives the Decimal default of 0.
    ''' A result of 0 therefore does not by itself show that nothing is owed; an error is only
    ''' visible through the message box.
    ''' </summary>
    Public Function checkAmountDue() As Decimal
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim vamountdue As Decimal
        Dim Mydata As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "checkCustomerPayment"
                    .Parameters.AddWithValue("phouseID", Me.norrarix.norrarixid)

                    Mydata = .ExecuteReader

                    ' Each row overwrites vamountdue, so when several rows come back the last one
                    ' wins. When no rows come back, the result is the Decimal default of 0.
                    While Mydata.Read
                        vamountdue = Mydata.Item("amountdue")

                    End While
                    Mydata.Close()
                    Return vamountdue

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The parameters are cleared before the connection is closed and the command disposed.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Returns 1 whenever connect() succeeds and no exception is raised, including the case where
    ''' the id is not positive and no procedure is called. It returns 0 after an exception, and also
    ''' when connect() fails, since no Return is reached and the Integer default applies.
    ''' </summary>
    Public Function deleteclientinvoice() As Integer
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoice"
                    ' An id of 0, the default for a new clientinvoice, skips the call, so nothing
                    ' is deleted.
                    If Me.Clientinvoice.clientinvoiceid > 0 Then
                        .Parameters.AddWithValue("pinvoiceid", Me.Clientinvoice.clientinvoiceid)
                        .ExecuteNonQuery()
                    End If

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

    ''' <summary>
    ''' The transport version of deleteclientinvoice. It calls deleteinvoiceTransport with the same
    ''' id guard and the same 1 and 0 results.
    ''' </summary>
    Public Function deleteclientinvoiceTransport() As Integer
        Dim cmd As MySqlCommand = New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoiceTransport"
                    If Me.Clientinvoice.clientinvoiceid > 0 Then
                        .Parameters.AddWithValue("pinvoiceid", Me.Clientinvoice.clientinvoiceid)
                        .ExecuteNonQuery()
                    End If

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
#End Region

End Class
