' Represents a credit note and carries its database operations. Each operation calls connect(),
' sets up a MySqlCommand on the shared _cn connection, runs one stored procedure or a built query,
' and closes the connection in Finally. An instance is both a data holder and the source of
' parameters: callers first fill properties such as client, user, clientinvoice and creditnoteid,
' and each method reads them to fill the procedure parameters. Read methods turn each row into a
' new creditnote1 (or clientinvoice) holding only the columns that procedure returns, with the
' rest left at defaults or placeholders, and collect them in an ArrayList. Errors are shown with
' MsgBox and turned into Nothing, False or 0 rather than thrown, so callers must check the return
' value.
Imports MySql.Data.MySqlClient
<Serializable()> Public Class creditnote1
    Dim _creditnoteid As Integer

    ''' <summary>
    ''' The client, user and clientinvoice members are read by the data methods to fill procedure
    ''' parameters, so whichever of them a method dereferences must be set before that call.
    ''' </summary>
    Dim _clientinvoice As clientinvoice
    Dim _creditnoteamount As Decimal
    Dim _totalamountpaid As Decimal
    Dim _creditnotedate As DateTime
    Dim _user As User
    Dim _notes As String
    Dim _amountdue As Decimal
    Dim _client As client


    Public Property creditnoteid As Integer

        Get
            Return _creditnoteid
        End Get

        Set(value As Integer)
            _creditnoteid = value
        End Set

    End Property

    Public Property clientinvoice As clientinvoice

        Get
            Return _clientinvoice
        End Get
        Set(value As clientinvoice)
            _clientinvoice = value
        End Set
    End Property

    Public Property creditnoteamount As Decimal

        Get
            Return _creditnoteamount
        End Get
        Set(value As Decimal)
            _creditnoteamount = value
        End Set
    End Property
    Public Property client As client
        Get
            Return _client
        End Get
        Set(value As client)
            _client = value
        End Set
    End Property

    Public Property totalamountpaid As Decimal

        Get
            Return _totalamountpaid
        End Get
        Set(value As Decimal)
            _totalamountpaid = value
        End Set
    End Property

    Public Property user As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property


    Public Property creditnotedate As DateTime

        Get
            Return _creditnotedate
        End Get
        Set(value As DateTime)
            _creditnotedate = value
        End Set
    End Property

    Property notes As String
        Get
            Return _notes
        End Get
        Set(value As String)
            _notes = value
        End Set
    End Property
    ''' <summary>
    ''' The backing field is set only through the constructor's pamountdue argument. There is no
    ''' setter, so the value cannot change through this property after construction.
    ''' </summary>
    ReadOnly Property amoundue As Decimal
        Get
            Return _amountdue
        End Get

    End Property

    ''' <summary>
    ''' Every parameter is optional, so calls pass only a leading prefix. Nothing for the Integer
    ''' and Decimal parameters yields 0, and Nothing for pcreditnotedate yields DateTime.MinValue.
    ''' notes is not a parameter, so a new instance starts with notes set to Nothing. For example,
    ''' New creditnote1(7) gives id 7, amount 0 and a null client, invoice and user.
    ''' </summary>
    Public Sub New(Optional ByVal pcreditnoteid As Integer = Nothing, Optional ByVal pclient As client = Nothing, Optional ByVal pcreditnoteamount As Decimal = Nothing,
                   Optional ByVal pclientinvoice As clientinvoice = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal pcreditnotedate As DateTime = Nothing, Optional ByVal ptotalamountpaid As Decimal = 0,
                   Optional ByVal pamountdue As Decimal = 0)
        _creditnoteid = pcreditnoteid
        _creditnoteamount = pcreditnoteamount
        _clientinvoice = pclientinvoice
        _user = puser
        _creditnotedate = pcreditnotedate
        _totalamountpaid = ptotalamountpaid
        _creditnoteamount = pcreditnoteamount
        _amountdue = pamountdue
        _client = pclient
    End Sub

    Function addcreditnote() As creditnote1
        Dim cm As New MySqlCommand
        Dim cinfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False nothing runs, and control falls through to the final
            ' Return Nothing after the Try.
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcreditnote1"
                    .Parameters.AddWithValue("pcreditnotedate", creditnotedate)
                    .Parameters.AddWithValue("pamount", creditnoteamount)
                    ' user and client must be set beforehand. If either is null, an exception is
                    ' raised here, and the Catch turns it into a message box and a Nothing result.
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    ' The procedure writes the new key into this output parameter, which is read
                    ' back after ExecuteNonQuery.
                    .Parameters.Add("pcreditnoteid", MySqlDbType.Int32)
                    .Parameters("pcreditnoteid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' The returned object carries only the new id. Amount, date, client and user
                    ' are not copied from this instance, so callers that need them must keep using
                    ' the original object.
                    Return New creditnote1(CInt(.Parameters("pcreditnoteid").Value))
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs even after a Return inside Try. The connection is therefore closed and
            ' the command disposed on success, on failure and on the connect()-false path alike.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Splits sql on spaces and tests each word against three columns, OR-ing all the tests, so a
    ''' row comes back when any word appears in any of those columns. A null sql makes Trim throw,
    ''' which ends in Nothing.
    ''' </summary>
    Function searchcreditnote(sql As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim innerjoin As String = ""
                    Dim tempjoin As String = ""
                    Dim strsql As String = ""
                    Dim wordindex As Integer = 0

                    ' Each word is tested against every name in this array, so adding a column
                    ' here widens every word's test.
                    Dim arycolumn() = {"creditnote", "creditnoteclientinvoice.clientinvoiceid", "creditnotefax"}

                    ' RemoveEmptyEntries drops runs of spaces, so "ab  cd" yields two words. For
                    ' "ab cd" the loop builds the three like tests on @word0, then ") or (", then
                    ' the same three tests on @word1. The final statement wraps this as where
                    ' ((...@word0) or (...@word1)), with @word0 set to %ab% and @word1 to %cd%.
                    For Each word In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        strsql += innerjoin
                        ' tempjoin is reset for each word so that the first column test in each
                        ' group has no leading " or ".
                        tempjoin = ""
                        For Each column In arycolumn
                            ' All three tests for one word share the same @wordN name, so a single
                            ' parameter per word serves every column.
                            strsql += tempjoin + column + " like @word" + CStr(wordindex)
                            tempjoin = " or "
                        Next
                        ' The word reaches the query only as a parameter value wrapped in %
                        ' wildcards; the SQL text holds just the @wordN names. Only an empty
                        ' search string produces an empty word, whose value is "%%", which matches
                        ' every non-null value in those columns.
                        .Parameters.AddWithValue("@word" + CStr(wordindex), "%" + word + "%")
                        wordindex += 1
                        ' Set only after the first word, so later groups are prefixed by ") or (",
                        ' which closes the previous group and opens the next one.
                        innerjoin = ") or ("
                    Next
                    strsql = "select * from creditnotes where ((" + strsql + "))"

                    .CommandText = strsql
                    .CommandType = CommandType.Text
                    Dim creditnoteList As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader

                    While dr.Read
                        Dim creditnote1 As creditnote1
                        ' Only id and amount are read, and client, invoice, user and date stay
                        ' Nothing. These results suit listing, but not calling methods that
                        ' dereference those members.
                        creditnote1 = New creditnote1(CInt(dr("creditnoteId")), Nothing, CType(dr("creditnoteamount"), Decimal),
                                              Nothing, Nothing, Nothing, 0, 0)
                        creditnoteList.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnoteList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the credit notes of the client set on this instance, so client must be non-null before
    ''' the call.
    ''' </summary>
    Function selectcreditnote() As ArrayList
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientcreditnote"
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    dr = .ExecuteReader
                    Dim creditnote1list As New ArrayList
                    While dr.Read
                        ' In each creditnote1, the client holds the row's clientid and clientname,
                        ' the user holds only the row's userid, and the clientinvoice is built
                        ' entirely from fixed placeholder values. Only those ids, the name, the
                        ' amount and the date are real data.
                        Dim creditnote1 As New creditnote1(CInt(dr("creditnoteId")), New client(CInt(dr("clientid")), CStr(dr("clientname")), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", DateTime.MinValue, 0),
                                              CType(dr("creditnoteamount"), Decimal),
                                              New clientinvoice(0, 0, Nothing, Nothing, Nothing, "", DateTime.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, DateTime.MinValue, 0, Nothing, Nothing, 0, 0, DateTime.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing),
                                              New User(CInt(dr("userid")), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                              CDate(dr("creditnotedate")), 0, 0)
                        creditnote1list.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnote1list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs totalInvoices without parameters and reuses creditnote1 as a two-value holder:
    ''' creditnoteid carries the houseinvoices column and creditnoteamount carries the
    ''' creditnoteamount column.
    ''' </summary>
    Function totalinvoice() As ArrayList
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"
                    dr = .ExecuteReader
                    Dim creditnote1list As New ArrayList
                    While dr.Read
                        ' IIf evaluates both branches before choosing, but neither branch converts
                        ' anything, so CInt and CDec never see DBNull. A row with null
                        ' houseinvoices and a creditnoteamount of 12.50 yields creditnoteid 0 and
                        ' amount 12.50.
                        Dim creditnote1 As New creditnote1(CInt(IIf(dr("houseinvoices") Is DBNull.Value, 0, dr("houseinvoices"))),
                                              Nothing, CDec(IIf(dr("creditnoteamount") Is DBNull.Value, 0, dr("creditnoteamount"))),
                                              Nothing, Nothing, Nothing, 0, 0)
                        creditnote1list.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnote1list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' For the client set on this instance, returns holders whose creditnoteid slot carries the
    ''' row's invoiceId and whose amount is creditnoteamount. There is no DBNull handling here, so a
    ''' null in either column makes the cast throw, and the method returns Nothing instead of a
    ''' partial list.
    ''' </summary>
    Function selectopencreditnote() As ArrayList
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopencreditnotes"
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    dr = .ExecuteReader
                    Dim creditnote1list As New ArrayList
                    While dr.Read
                        Dim creditnote1 As New creditnote1(CInt(dr("invoiceId")), Nothing, CDec(dr("creditnoteamount")), Nothing, Nothing, Nothing, 0, 0)
                        creditnote1list.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnote1list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Needs both client and clientinvoice set. Each row adds one empty creditnote1 with no column
    ''' data, so only the list's Count is meaningful. An empty list means no rows came back, while
    ''' Nothing means an error occurred.
    ''' </summary>
    Function checkinvoice_exist() As ArrayList
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_exist"
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    ' The invoice id is sent in the phseid parameter.
                    .Parameters.AddWithValue("phseid", clientinvoice.clientinvoiceid)
                    dr = .ExecuteReader
                    Dim creditnote1list As New ArrayList
                    While dr.Read
                        Dim creditnote1 As New creditnote1(0, Nothing, 0, Nothing, Nothing, Nothing, 0, 0)
                        creditnote1list.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnote1list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes no parameters, so no properties need to be set. Each row gives a holder with
    ''' creditnoteId and the amount column.
    ''' </summary>
    Function selectpackagecreditnote() As ArrayList
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagecreditnote"
                    dr = .ExecuteReader
                    Dim creditnote1list As New ArrayList
                    While dr.Read
                        Dim creditnote1 As New creditnote1(CInt(dr("creditnoteId")), Nothing, CDec(dr("amount")),
                                              Nothing, Nothing, Nothing, 0, 0)
                        creditnote1list.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnote1list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Writes the date, notes, amount and user of this instance to the row identified by
    ''' creditnoteid, so user must be set. There is no Return after the Try, so when connect()
    ''' returns False the Function ends with the Boolean default, False, the same result as a
    ''' failure.
    ''' </summary>
    Function editcreditnote() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcreditnote1"
                    .Parameters.AddWithValue("pcreditnoteid", creditnoteid)
                    .Parameters.AddWithValue("pcreditnotedate", creditnotedate)
                    ' The constructor does not set notes, so assign it before this call, or the
                    ' procedure receives whatever notes currently holds.
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pcreditnoteamount", creditnoteamount)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends only id, notes and amount, so this call does not pass date or user. The id travels in
    ''' a parameter named pinvoiceid. As with editcreditnote, the result is False when connect()
    ''' fails.
    ''' </summary>
    Function Updatecreditnote() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Updatecreditnote"
                    .Parameters.AddWithValue("pinvoiceid", creditnoteid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pcreditnoteamount", creditnoteamount)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Sends the same values as editcreditnote() plus a currency id and rate, to
    ''' editcreditnoteCurrency. curID and curRate come from the caller; every other value comes from
    ''' this instance's properties.
    ''' </summary>
    Function editcreditnote(ByVal curID As Integer, ByVal curRate As Decimal) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcreditnoteCurrency"
                    .Parameters.AddWithValue("pcreditnoteid", creditnoteid)
                    .Parameters.AddWithValue("pcreditnotedate", creditnotedate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pcreditnoteamount", creditnoteamount)
                    .Parameters.AddWithValue("puserid", user.userid)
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
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Passes creditnoteid, as pinvoiceid1, together with the supp flag. Returns True only once the
    ''' procedure has run without an exception.
    ''' </summary>
    Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"
                    .Parameters.AddWithValue("pinvoiceid1", creditnoteid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Links this credit note to an invoice by sending clientinvoice.clientinvoiceid with
    ''' creditnoteid. clientinvoice must be set, and creditnoteid should be a saved id, such as the
    ''' one returned by addcreditnote.
    ''' </summary>
    Function addcreditnoteInvoice() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcreditnoteInvoice"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoice.clientinvoiceid)
                    .Parameters.AddWithValue("pcreditnoteid", creditnoteid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Looks up credit notes by a bill of lading string supplied by the caller, not read from this
    ''' instance.
    ''' </summary>
    Function selectcreditnotebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcreditnotesbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim creditnoteList As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        ' The raw column value is converted to Integer implicitly by the call, and
                        ' only the id is filled.
                        Dim creditnote1 As New creditnote1(dr("creditnoteid"))
                        creditnoteList.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnoteList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Driven only by its arguments: ohid goes to pclientinvoiceid, sid to pclientid and invtype to
    ''' pinvoicetype. Each row gives a holder with the id and the amount column, and the omitted
    ''' constructor arguments take their defaults.
    ''' </summary>
    Function selectcreditnote(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcreditnote"
                    .Parameters.AddWithValue("pclientinvoiceid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim creditnoteList As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        Dim creditnote1 As New creditnote1(CInt(dr("creditnoteId")), Nothing, CDec(dr("amount")))
                        creditnoteList.Add(creditnote1)
                    End While
                    dr.Close()
                    Return creditnoteList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Flattens each row into five consecutive entries in a fixed order: symbol, rate, invoice
    ''' number, date, freight currency. With one row, indexes 0 to 4 hold those values, and a second
    ''' row continues at 5 to 9. Values are added as read, so a null column appears as DBNull.Value.
    ''' </summary>
    Function creditnoteCurrency() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "creditnoteCurrency"
                    .Parameters.AddWithValue("pinvoiceid", creditnoteid)
                    Dim invoiceList As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        invoiceList.Add(dr("currencysymbol"))
                        invoiceList.Add(dr("currencyrate"))
                        invoiceList.Add(dr("invoicenumber"))
                        invoiceList.Add(dr("creditnotedate"))
                        invoiceList.Add(dr("freightcurrency"))
                    End While
                    dr.Close()
                    Return invoiceList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the invoices linked to this instance's creditnoteid as clientinvoice objects rather
    ''' than credit notes. The Catch has no Return, so an error falls through to the Return Nothing
    ''' after the Try.
    ''' </summary>
    Public Function selectDBInvoiceList() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                Dim dr As MySqlDataReader
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcreditnoteInvoices"
                    .Parameters.AddWithValue("pcreditnoteID", creditnoteid)
                    dr = .ExecuteReader

                    Dim invoiceList As New ArrayList

                    While dr.Read
                        ' Only the ids, housebilloflading and the invoice's own columns come from
                        ' the row. Everything else in the norrarix, client and user is a fixed
                        ' placeholder.
                        Dim invoice As New clientinvoice(CInt(dr("invoiceId")), CType(dr("invoiceamount"), Decimal),
                                                    New norrarix(CInt(dr("norrarixid")), Nothing, "", Nothing, CStr(dr("housebilloflading")), 0, 0, "", "", Nothing, DateTime.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, DateTime.MinValue, DateTime.MinValue, Nothing, "PREPAID", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                    New client((dr("clientid")), "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", DateTime.MinValue, 0),
                                                    New User((dr("userid")), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                    dr("invoicenumber"), dr("invoicedate"), dr("invoicenotes"), CStr(dr("invoicestatus")), dr("totalamountpaid"), dr("amountdue"),
                                                    "", 0, 0, Nothing, Nothing, Nothing, DateTime.MinValue, 0, Nothing, Nothing, 0, 0, DateTime.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing)
                        invoiceList.Add(invoice)
                    End While
                    dr.Close()

                    Return invoiceList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Runs deleteinvoicecurrency for this creditnoteid and reports 1 on success and 0 on an
    ''' exception. When connect() returns False, the Function ends without a Return and yields the
    ''' Integer default 0, so callers cannot tell that case from a failure.
    ''' </summary>
    Public Function deletecreditnote() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoicecurrency"
                    ' The credit note id is sent in the parameter named pinvoiceid.
                    .Parameters.AddWithValue("pinvoiceid", creditnoteid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function


End Class
