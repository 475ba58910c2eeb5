' Holds one freight invoice and moves invoice data to and from a MySQL database through stored
' procedures and one query built in code. Each database method calls connect(), attaches the
' connection in _cn to a fresh MySqlCommand, and takes its inputs from this instance's properties
' or from its own arguments. The connection is closed in a Finally block. Readers turn each row
' into a new freightinvoice through the positional constructor and return the rows in an
' ArrayList. Writers return a new object carrying the generated id, or True, or 1. Errors are
' shown with MsgBox and turned into Nothing, False or 0, so a caller learns of a failure only
' through those return values.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Serializing an instance also serializes its norrarix, client, User and Freight references.
''' Those types must be serializable too, or binary serialization throws.
''' </summary>
<Serializable()>
Public Class freightinvoice
    ''' <summary>
    ''' Database id of the invoice. Most readers fill it from an invoiceid or freightinvoiceId
    ''' column, but totalinvoice stores its houseinvoices column here instead.
    ''' </summary>
    Dim _freightinvoiceid As Integer
    Dim _norrarix As norrarix
    Dim _client As client

    ''' <summary>
    ''' Main invoice amount in most readers, which pass their invoiceamount or freightcharge column
    ''' as the constructor's second argument. selectUKAdminInvoiceList leaves it 0 and puts the
    ''' amount in _amount, so code reading amounts must know which method built the object.
    ''' </summary>
    Dim _freightcharge As Decimal
    ''' <summary>
    ''' Set only through the constructor, because the freightchargepaid property has no setter. List
    ''' readers pass their totalamountpaid column here.
    ''' </summary>
    Dim _freightchargepaid As Decimal
    Dim _invoicenumber As String
    Dim _invoicedate As Date
    Dim _user As User
    Dim _invoicestatus As String
    Dim _notes As String
    ''' <summary>
    ''' Exposed only through the read-only amoundue property, so like the paid total it is fixed
    ''' once the object is built. Readers fill it from amountdue or freightchargedue.
    ''' </summary>
    Dim _freightchargedue As Decimal
    Dim _invoicetype As String
    Dim _totaltax As Decimal
    ''' <summary>
    ''' Used here only to hold a freightcurrency, so list rows can carry the currency id, name, rate
    ''' and symbol of each amount.
    ''' </summary>
    Dim _freight As Freight
    ''' <summary>
    ''' Sent as the invoice amount by addAdminfreightinvoice. Filled from invoiceamount by
    ''' selectUKAdminInvoiceList and from totalamount by the three-argument selectfreightinvoice.
    ''' </summary>
    Dim _amount As Decimal
    Dim _totalamountpaid As Decimal
    Public Property totalamountpaid() As Decimal
        Get
            Return _totalamountpaid
        End Get
        Set(ByVal value As Decimal)
            _totalamountpaid = value
        End Set
    End Property
    Public Property Freight() As Freight
        Get
            Return _freight
        End Get
        Set(value As Freight)
            _freight = value
        End Set
    End Property
    Public Property freightinvoiceid() As Integer
        Get
            Return _freightinvoiceid
        End Get
        Set(ByVal value As Integer)
            _freightinvoiceid = value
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
    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property
    Public Property freightcharge() As Decimal
        Get
            Return _freightcharge
        End Get
        Set(ByVal value As Decimal)
            _freightcharge = value
        End Set
    End Property
    Public ReadOnly Property freightchargepaid() As Decimal
        Get
            Return _freightchargepaid
        End Get
    End Property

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
        Set(ByVal value As String)
            _invoicenumber = value
        End Set
    End Property
    Public Property Amount() As Decimal
        Get
            Return _amount
        End Get
        Set(ByVal value As Decimal)
            _amount = value
        End Set
    End Property
    Public Property invoicedate() As Date
        Get
            Return _invoicedate
        End Get
        Set(ByVal value As Date)
            _invoicedate = value
        End Set
    End Property
    Public Property invoicestatus() As String
        Get
            Return _invoicestatus
        End Get
        Set(ByVal value As String)
            _invoicestatus = value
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
    Public ReadOnly Property amoundue() As Decimal
        Get
            Return _freightchargedue
        End Get

    End Property
    Public Property invoicetype() As String
        Get
            Return _invoicetype
        End Get
        Set(ByVal value As String)
            _invoicetype = value
        End Set
    End Property
    Public Property totaltax() As Decimal
        Get
            Return _totaltax
        End Get
        Set(ByVal value As Decimal)
            _totaltax = value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional, and the reader methods pass many of them by position, so the
    ''' parameter order is a contract. Moving one parameter shifts row values into the wrong fields,
    ''' and no error is raised where the types still convert. pinvoicedate defaults to Nothing,
    ''' which for a Date is Date.MinValue rather than a missing value. No argument is checked, so
    ''' Nothing references such as client can be stored and later dereferenced by the database
    ''' methods.
    ''' </summary>
    Public Sub New(Optional ByVal pfreightinvoiceid As Integer = 0, Optional ByVal pfreightcharge As Decimal = 0, Optional ByVal pnorrarix As norrarix = Nothing, Optional ByVal pclient As client = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pinvoicenumber As String = "", Optional ByVal pinvoicedate As Date = Nothing, Optional ByVal pnotes As String = "", Optional ByVal pinvoicestatus As String = "", Optional ByVal pfreightchargepaid As Decimal = 0, Optional ByVal pfreightchargedue As Decimal = 0, Optional ByVal pinvoicetype As String = "", Optional ByVal ptotaltax As Decimal = 0, Optional ByVal pFreight As Freight = Nothing, Optional ByVal pAmount As Decimal = 0, Optional ByVal ptotalamountpaid As Decimal = 0)
        _freightinvoiceid = pfreightinvoiceid
        _freightcharge = pfreightcharge
        _norrarix = pnorrarix
        _client = pclient
        _user = puser
        _invoicenumber = pinvoicenumber
        _invoicedate = pinvoicedate
        _freightchargepaid = pfreightchargepaid
        _invoicestatus = pinvoicestatus
        _freightcharge = pfreightcharge
        _freightchargedue = pfreightchargedue
        _invoicetype = pinvoicetype
        _totaltax = ptotaltax
        ' These last four go through the public setters, which only store the field, so the effect
        ' is the same as direct assignment.
        Me.Freight = pFreight
        Me.Amount = pAmount
        Me.totalamountpaid = ptotalamountpaid
        Me.notes = pnotes
    End Sub

    ''' <summary>
    ''' Requires norrarix, client and user to be set. If any is Nothing, the exception is caught,
    ''' shown with MsgBox, and the method returns Nothing. The procedure reports the new invoice's
    ''' id and number through output parameters.
    ''' </summary>
    Public Function addfreightinvoice() As freightinvoice
        Dim cm As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightinvoice"
                    .Parameters.AddWithValue("phouseid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    ' Output parameters must be registered with their direction before
                    ' ExecuteNonQuery, so the connector can fill their Value after the call.
                    .Parameters.Add("pinvoicenumber", MySqlDbType.VarChar)
                    .Parameters("pinvoicenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' The result is a new object holding only the generated id and invoice number,
                    ' and Me itself is not updated. A null output id cannot convert to Integer, so
                    ' the conversion throws and the Catch returns Nothing.
                    Return New freightinvoice(.Parameters("pinvoiceid").Value, 0, Nothing, Nothing, Nothing, .Parameters("pinvoicenumber").Value, Nothing, "", "", 0, 0.0, "")
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' cm.Connection is set only after connect() succeeds, so nothing is closed when no
            ' connection was attached. Every method calls connect() again before its next use of
            ' _cn.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached only when connect() returns False, so a failed connection and a failed procedure
        ' both give Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' The caller sets invoicedate, notes, invoicestatus, client, user, Amount and invoicetype
    ''' first. dt is sent separately as pFeeDate, so the invoice date and the fee date may differ.
    ''' Only the new id comes back, in a fresh object.
    ''' </summary>
    Public Function addAdminfreightinvoice(ByVal dt As Date) As freightinvoice
        Dim cm As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightAdminFeeInvoice"
                    .Parameters.AddWithValue("pinvoicedate", Me.invoicedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pinvoicestatus", Me.invoicestatus)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pInvoiceAmount", Me.Amount)
                    .Parameters.AddWithValue("pInvoiceType", Me.invoicetype)
                    .Parameters.AddWithValue("pFeeDate", dt)
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Return New freightinvoice(.Parameters("pinvoiceid").Value, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0.0, "")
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
    ''' Looks up the invoice id for Me.invoicetype and the date dt through an output parameter and
    ''' wraps it in a new object. A null pinvoiceid cannot convert to Integer, so that case ends in
    ''' the Catch with a message box and Nothing.
    ''' </summary>
    Public Function checkAdminfreightinvoice(ByVal dt As Date) As freightinvoice
        Dim cm As New MySqlCommand
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkUKAdminInvoice"
                    .Parameters.AddWithValue("pInvType", Me.invoicetype)
                    .Parameters.AddWithValue("pDate", dt)
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Return New freightinvoice(.Parameters("pinvoiceid").Value, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0.0, "")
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
    ''' Builds a text query from the words in sql. The column names are literal SQL text, while each
    ''' word is passed as its own parameter.
    ''' </summary>
    Public Function searchfreightinvoice(ByVal sql As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim prexx As String = ""
                    Dim prexc As String = ""
                    Dim wstr As String = ""
                    Dim prex As String = ""
                    Dim pno As Integer = 0
                    ' These three names are pasted into the SQL text unchanged, so each must be a
                    ' column reference that the select below can resolve.
                    Dim flds As String() = {"freightinvoice", "freightinvoicenorrarix.norrarixid", "freightinvoicefax"}
                    ' Extra spaces are dropped. Only a blank search leaves one empty word, whose
                    ' pattern "%%" matches every non-null value in the three columns.
                    For Each st As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' prex is empty before the first word and ") or (" afterwards, so groups
                        ' are joined only between words. prexc does the same for the " or "
                        ' between the columns inside one group.
                        wstr += prex
                        prexc = ""
                        For Each fld As String In flds
                            wstr += prexc
                            wstr += fld & " like @p" & pno
                            prexc = " or "
                        Next
                        ' The word is wrapped in % on both sides for a substring match. A % or _
                        ' typed by the user keeps its LIKE meaning, since nothing escapes it.
                        .Parameters.AddWithValue("@p" & pno, "%" & st & "%")
                        ' pno numbers the parameters @p0, @p1 and so on in step with the words, so
                        ' each group compares only against its own word.
                        pno += 1
                        prex = ") or ("
                    Next
                    ' Worked example: input "abc 12" gives where ((freightinvoice like @p0 or
                    ' freightinvoicenorrarix.norrarixid like @p0 or freightinvoicefax like
                    ' @p0) or (freightinvoice like @p1 or freightinvoicenorrarix.norrarixid
                    ' like @p1 or freightinvoicefax like @p1)), with @p0 = "%abc%" and @p1 =
                    ' "%12%". A row that matches any one word in any of the three columns is
                    ' returned.
                    wstr = "select * from freightinvoices where ((" & wstr & "))"
                    .CommandText = wstr
                    .CommandType = CommandType.Text
                    Dim ar As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only id, charge, norrarix, client, notes, tax and type are filled. A
                        ' null client id gives a Nothing client and a null tax gives 0. A null id,
                        ' charge, description or charge type fails conversion and ends the whole
                        ' search in the Catch.
                        Dim fr As New freightinvoice(dr("freightinvoiceId"), dr("freightfreightcharge"), New norrarix(dr("freightinvoicenorrarix.norrarixid")), If(dr("freightinvoiceclientid") Is DBNull.Value, Nothing, New client(dr("freightinvoiceclientid"))), pnotes:=dr("freightinvoicechargedescription"), ptotaltax:=IIf(dr("freightinvoicetax") Is DBNull.Value, 0, dr("freightinvoicetax")), pinvoicetype:=dr("freightinvoicechargetype"))
                        ar.Add(fr)
                    End While
                    ' The reader is closed before returning, and the Finally then closes the
                    ' connection.
                    dr.Close()
                    Return ar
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
    ''' Lists invoices for Me.client, which must be set. Each row fills, by position, the id,
    ''' charge, norrarix (id and house bill of lading), client, user, number, date, notes, status,
    ''' paid, due and type. Tax, Freight, Amount and totalamountpaid stay 0 or Nothing. A null in a
    ''' column bound to a String, Date or Decimal parameter throws, and the method returns Nothing.
    ''' </summary>
    Public Function selectfreightinvoice() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightinvoice"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        Dim fr As New freightinvoice(dr("freightinvoiceId"), dr("freightcharge"), New norrarix(dr("norrarixid"), Nothing, "", Nothing, dr("housebilloflading")), New client(dr("clientid")), New User(dr("userid")), dr("invoicenumber"), dr("invoicedate"), dr("invoicenotes"), dr("invoicestatus"), dr("freightchargepaid"), dr("freightchargedue"), dr("invoicetype"), 0.0, Nothing, 0.0, 0.0)
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Totals for the house invoices under Me.norrarix.oceanmaster, which must be set.
    ''' </summary>
    Public Function totalinvoice() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"
                    ' Me.norrarix and its oceanmaster must both be set. Otherwise the
                    ' NullReferenceException lands in the Catch and the method returns Nothing.
                    .Parameters.AddWithValue("pmasterid", Me.norrarix.oceanmaster.oceanmasterid)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        ' Every column is null-checked, so an empty total reads as 0.
                        ' houseinvoices goes into the id slot, freightcharge into freightcharge,
                        ' freightchargedue into the due slot and totaltax into totaltax. The paid
                        ' total is fixed at 0.0.
                        Dim fr As New freightinvoice(IIf(dr("houseinvoices") Is DBNull.Value, 0, dr("houseinvoices")), IIf(dr("freightcharge") Is DBNull.Value, 0, dr("freightcharge")), Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, IIf(dr("freightchargedue") Is DBNull.Value, 0, dr("freightchargedue")), "", IIf(dr("totaltax") Is DBNull.Value, 0, dr("totaltax")))
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Lists open invoices for Me.client, which must be set.
    ''' </summary>
    Public Function selectopenfreightinvoice() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    Dim dr As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenfreightinvoices"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    dr = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        ' invoiceamount becomes freightcharge, totalamountpaid becomes the paid
                        ' total and amountdue becomes the due total. The booking number is kept on
                        ' a new OceanMaster inside the norrarix. The row's currency id, name, rate
                        ' and symbol go on a Freight, so each amount travels with its currency.
                        ' invoicetype is left empty.
                        Dim fr As New freightinvoice(dr("invoiceId"), dr("invoiceamount"), New norrarix(dr("norrarixid"), Nothing, "",
                                                                                                         New OceanMaster(0, Nothing, "", 0, "", dr("BookingNumber")),
                                                                                                         dr("housebilloflading")),
                                                                                                         New client(dr("clientid")), New User(dr("userid")), dr("invoicenumber"),
                                                                                                         dr("invoicedate"), dr("invoicenotes"), dr("invoicestatus"),
                                                                                                         dr("totalamountpaid"), dr("amountdue"), "", 0.0,
                                                                                                         New Freight(0, 0, New freightcurrency(dr("freightCurrencyID"), dr("freightCurrency"), dr("exchangeRate"), dr("Currencysymbol"), Nothing, Nothing, "", "")), 0.0, 0.0)
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Same row shape as selectopenfreightinvoice, but keyed on the booking number of
    ''' Me.norrarix.oceanmaster. It also fills the client's name and number.
    ''' </summary>
    Public Function selectopenfreightinvoiceDocNo() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    Dim dr As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenfreightinvoiceDocNo"
                    ' Only the booking number is sent. If Me.norrarix or its oceanmaster is
                    ' Nothing, the call throws and the method returns Nothing.
                    .Parameters.AddWithValue("pDocNo", Me.norrarix.oceanmaster.bookingnumber)
                    dr = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        Dim fr As New freightinvoice(dr("invoiceId"), dr("invoiceamount"), New norrarix(dr("norrarixid"), Nothing, "",
                                                                                                         New OceanMaster(0, Nothing, "", 0, "", dr("BookingNumber")),
                                                                                                         dr("housebilloflading")),
                                                                                                         New client(dr("clientid"), dr("clientName"), "", "", "", "", "", "", "", dr("clientNumber")), New User(dr("userid")), dr("invoicenumber"),
                                                                                                         dr("invoicedate"), dr("invoicenotes"), dr("invoicestatus"),
                                                                                                         dr("totalamountpaid"), dr("amountdue"), "", 0.0,
                                                                                                         New Freight(0, 0, New freightcurrency(dr("freightCurrencyID"), dr("freightCurrency"), dr("exchangeRate"), dr("Currencysymbol"), Nothing, Nothing, "", "")), 0.0, 0.0)
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Takes no filter. Each row is built without a norrarix but with the client's name and number,
    ''' the user, and the currency on a Freight.
    ''' </summary>
    Public Function selectOpenfreightFesInvoices() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    Dim dr As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOpenfreightFesInvoices"
                    dr = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        ' The notes field is built as invoicemonth, then " / ", then invoiceyear.
                        ' The invoiceType column is passed in the invoicestatus position, so it is
                        ' read back through invoicestatus while invoicetype stays empty.
                        Dim fr As New freightinvoice(dr("invoiceId"), dr("invoiceamount"), Nothing,
                                                                                     New client(dr("clientid"), dr("clientName"), "", "", "", "", "", "", "", dr("clientNumber")), New User(dr("userid")), dr("invoicenumber"),
                                                                                     dr("invoicedate"), dr("invoicemonth") & " / " & dr("invoiceyear"), dr("invoiceType"),
                                                                                     dr("totalamountpaid"), dr("amountdue"), "", 0.0,
                                                                                   New Freight(0, 0, New freightcurrency(dr("freightCurrencyID"), dr("freightCurrency"), dr("exchangeRate"), dr("Currencysymbol"), Nothing, Nothing, "", "")), 0.0, 0.0)
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Returns the amount, paid and due totals for Me.client and Me.norrarix. Every row has id 0,
    ''' and a null amount, paid or due column becomes 0.
    ''' </summary>
    Public Function checkfreightinvoice_exist() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    Dim dr As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkfreightinvoice_exist"
                    ' Both Me.client and Me.norrarix must be set. phseid takes the norrarix id.
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("phseid", Me.norrarix.norrarixid)
                    dr = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        Dim fr As New freightinvoice(0, IIf(dr("invoiceamount") Is DBNull.Value, 0, dr("invoiceamount")), Nothing,
                                                                                     Nothing, Nothing, "",
                                                                                     Nothing, "", "", IIf(dr("totalamountpaid") Is DBNull.Value, 0, dr("totalamountpaid")), IIf(dr("amountdue") Is DBNull.Value, 0, dr("amountdue")), "", 0.0, Nothing, 0.0, 0.0)
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Takes no parameters and returns every row the procedure yields. Values are passed by name
    ''' here, so only id, amount, norrarix, client, notes, tax and type are filled.
    ''' </summary>
    Public Function selectpackagefreightinvoice() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    Dim dr As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagefreightinvoice"
                    dr = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        ' tax is used without a null check, unlike in searchfreightinvoice, so a
                        ' null tax throws and the whole list becomes Nothing.
                        Dim fr As New freightinvoice(dr("freightinvoiceId"), dr("amount"), New norrarix(dr("norrarix.norrarixid")), New client(dr("clientid")), pnotes:=dr("chargedescription"), ptotaltax:=dr("tax"), pinvoicetype:=dr("chargetype"))
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Saves date, notes, number and freight charge for this invoice id together with the master
    ''' id, so Me.norrarix.oceanmaster must be set. True means the call raised no error, not that
    ''' a row changed. If connect() fails, the function ends without a Return and yields False.
    ''' </summary>
    Public Function editfreightinvoice() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightinvoice"
                    .Parameters.AddWithValue("pfreightinvoiceid", Me.freightinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", Me.invoicedate)
                    .Parameters.AddWithValue("pnotes", Me.notes)
                    .Parameters.AddWithValue("pinvoicenumber", Me.invoicenumber)
                    .Parameters.AddWithValue("pfreightcharge", Me.freightcharge)
                    ' All six values come from Me, so the caller loads the invoice and sets its
                    ' norrarix and oceanmaster before calling.
                    .Parameters.AddWithValue("pmasterid", Me.norrarix.oceanmaster.oceanmasterid)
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
    ''' Sends Me.freightinvoiceid with the supp flag. True means only that no exception was raised.
    ''' When connect() returns False, the function ends without a Return and yields False, the same
    ''' as an error.
    ''' </summary>
    Public Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryfreightinvoice"
                    .Parameters.AddWithValue("pinvoiceid1", Me.freightinvoiceid)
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
        End Try
    End Function
    ''' <summary>
    ''' Each returned object holds only its id. Every other field keeps the constructor defaults
    ''' (empty strings, 0, Nothing, Date.MinValue), so details have to be loaded by another call.
    ''' </summary>
    Public Function selectfreightinvoicebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightinvoicesbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim ar As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim fr As New freightinvoice(dr("freightinvoiceid"))
                        ar.Add(fr)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Runs the analysis for the given client, house and invoice type. It reads the results only
    ''' from the output parameters, not from any result set.
    ''' </summary>
    Public Function freightinvoiceAnalysis(ByVal clientid As Integer, ByVal hseid As Integer, ByVal invtype As Char) As freightinvoice
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "freightinvoiceanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    ' Each output is registered with its type and its Output direction before
                    ' ExecuteNonQuery. The connector fills only parameters that exist on the
                    ' command at that point.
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
                    .Parameters.Add("totalmastercharges", MySqlDbType.Decimal)
                    .Parameters("totalmastercharges").Direction = ParameterDirection.Output
                    .Parameters.Add("freightcharge", MySqlDbType.Decimal)
                    .Parameters("freightcharge").Direction = ParameterDirection.Output
                    .Parameters.Add("freightchargetax", MySqlDbType.Decimal)
                    .Parameters("freightchargetax").Direction = ParameterDirection.Output
                    Dim ar As New ArrayList
                    .ExecuteNonQuery()
                    ' A null output value is replaced by 0.0 before being handed to the
                    ' constructor, so the returned object never receives DBNull from these five
                    ' values.
                    Dim freightinvoice As New freightinvoice(0, 0, Nothing, Nothing, Nothing, IIf(.Parameters("totalcharges").Value Is DBNull.Value, 0.0, .Parameters("totalcharges").Value), IIf(.Parameters("totaldisbursements").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursements").Value), IIf(.Parameters("?clientprofit").Value Is DBNull.Value, 0.0, .Parameters("?clientprofit").Value), IIf(.Parameters("totaldisbursementTax").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursementTax").Value), IIf(.Parameters("totalchargetax").Value Is DBNull.Value, 0.0, .Parameters("totalchargetax").Value), 0, "")
                    Return freightinvoice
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
    ''' Calls the same procedure name as the parameterless overload, but sends norrarix id, client
    ''' id and invoice type. Rows fill the id, amount (into freightcharge), norrarix, client, tax,
    ''' and totalamount (into Amount).
    ''' </summary>
    Public Function selectfreightinvoice(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightinvoice"
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim ar As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim frinvoice As New freightinvoice(dr("freightinvoiceId"), dr("amount"), New norrarix(dr("norrarixid")), New client(dr("clientid")), ptotaltax:=dr("tax"), pAmount:=dr("totalamount"))
                        ar.Add(frinvoice)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Returns the invoices the procedure selects for the range adate1 to adate2. The Catch has no
    ''' Return, so an error and a failed connect() both reach the final Return Nothing.
    ''' </summary>
    Public Function selectFreightInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightInvoicesbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        ' The type is derived, not read. A null supplementary column gives
                        ' "Invoice", and any other value, even 0, gives "Supplementary". The user
                        ' stays Nothing. The OceanMaster carries the bill of lading, booking
                        ' number and container number.
                        Dim frinvoice As New freightinvoice(dr("invoiceid"), dr("invoiceamount"), New norrarix(dr("norrarixid"), Nothing, "",
                                                                                                                 New OceanMaster(0, Nothing, "", 0, dr("billoflading"), dr("BookingNumber"), Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber")),
                                                                                                                 dr("housebilloflading")),
                                                            New client(dr("clientid"), dr("clientname")),
                                                            Nothing, dr("invoicenumber"),
                                                            dr("invoicedate"),
                                                            dr("notes"),
                                                            dr("invoicestatus"),
                                                            dr("totalamountpaid"),
                                                            dr("amountdue"),
                                                            IIf(dr("supplementary") Is DBNull.Value, "Invoice", "Supplementary"))
                        ar.Add(frinvoice)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Admin fee invoices between adate1 and adate2, with the same error path as
    ''' selectFreightInvoiceList.
    ''' </summary>
    Public Function selectUKAdminInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectUKAdminInvoiceList"
                    .Parameters.AddWithValue("pdateFrom", adate1)
                    .Parameters.AddWithValue("pdateTo", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        ' Here the invoice amount goes into Amount (the last argument) and
                        ' freightcharge is 0, unlike the other lists. Period fills notes,
                        ' InvoiceType fills invoicetype, and the Freight carries only the currency
                        ' symbol.
                        Dim frinvoice As New freightinvoice(dr("invoiceid"), 0, Nothing,
                                                            New client(dr("clientid"), dr("clientname")),
                                                            New User(dr("userID"), dr("username")), dr("invoicenumber"),
                                                            dr("invoicedate"),
                                                            dr("Period"),
                                                            dr("invoicestatus"),
                                                            dr("totalamountpaid"),
                                                            dr("amountdue"),
                                                            dr("InvoiceType"),
                                                            0, New Freight(0, 0, New freightcurrency(0, "", 0, dr("CurrencySymbol"), Nothing, Nothing, "", "")), dr("invoiceamount"))
                        ar.Add(frinvoice)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Same row shape as selectFreightInvoiceList, filtered by the booking number of
    ''' Me.norrarix.oceanmaster instead of a date range.
    ''' </summary>
    Public Function selectFreightInvoiceDocNo() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFreightInvoicesbyDocNo"
                    ' Me.norrarix and its oceanmaster must be set, and only bookingnumber is sent.
                    ' The Catch has no Return, so every failure ends at the final Return Nothing.
                    .Parameters.AddWithValue("pDocNo", Me.norrarix.oceanmaster.bookingnumber)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While dr.Read
                        Dim frinvoice As New freightinvoice(dr("invoiceid"), dr("invoiceamount"), New norrarix(dr("norrarixid"), Nothing, "",
                                                                                                                 New OceanMaster(0, Nothing, "", 0, dr("billoflading"), dr("BookingNumber"), Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber")),
                                                                                                                 dr("housebilloflading")),
                                                            New client(dr("clientid"), dr("clientname")),
                                                            Nothing, dr("invoicenumber"),
                                                            dr("invoicedate"),
                                                            dr("notes"),
                                                            dr("invoicestatus"),
                                                            dr("totalamountpaid"),
                                                            dr("amountdue"),
                                                            IIf(dr("supplementary") Is DBNull.Value, "Invoice", "Supplementary"))
                        ar.Add(frinvoice)
                    End While
                    dr.Close()
                    Return ar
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
    ''' Returns 1 when the procedure ran without error and 0 after an error. When connect() returns
    ''' False, the function ends without a Return and gives the Integer default 0, so callers can't
    ''' tell that case from an error.
    ''' </summary>
    Public Function deletefreightinvoice() As Integer
        Dim lcommand As New MySqlCommand
        Try
            If connect() Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightinvoice"
                    .Parameters.AddWithValue("pinvoiceid", Me.freightinvoiceid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same return rules as deletefreightinvoice; only the procedure differs, and it takes
    ''' Me.freightinvoiceid as pinvoiceid.
    ''' </summary>
    Public Function deleteUKAdminFeeInvoice() As Integer
        Dim lcommand As New MySqlCommand
        Try
            If connect() Then
                With lcommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteUKAdminFeeInvoice"
                    .Parameters.AddWithValue("pinvoiceid", Me.freightinvoiceid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If lcommand.Connection IsNot Nothing Then lcommand.Connection.Close()
            lcommand.Dispose()
        End Try
    End Function
End Class
