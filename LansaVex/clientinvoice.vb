' Wraps client invoices and the MySQL stored procedures behind them. It creates invoices and
' invoice numbers, edits and updates them, and lists them by client, house, date, transaction,
' debit note or interval. It also posts withholding tax, flags supplementary invoices and debit
' notes, and deletes invoices. Three groups share the class: ocean invoices keyed through norrarix
' and client, transport invoices keyed through LogBook and its Customer, and report lists that
' take their filters as arguments. A caller fills properties, a method copies them into procedure
' parameters, and list methods turn each returned row into a new, partly filled clientinvoice
' through the positional constructor. Which fields a list fills decides which computed amounts and
' later edit calls will work on the objects it returns.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports System.Data.Common

''' <summary>
''' One object is both the invoice record and its data gateway. Each method builds its procedure
''' parameters from this object's own properties, so whatever a method reads has to be set before
''' the call. That can include client, norrarix, LogBook, user, Term, Currency, ContactPerson or
''' Bank; if it is Nothing, the parameter line throws a NullReferenceException. Every method
''' connects through connect() and closes the connection in Finally. Any exception is shown in a
''' message box and swallowed, and the method then returns Nothing, False or 0, so callers have to
''' test the return value. Because the class is Serializable, every type held in its fields has to
''' be serializable as well.
''' </summary>
<Serializable()> Public Class clientinvoice
    Property CreditNoteId As Integer

    ''' <summary>
    ''' Callers in this class pass arguments by position with empty slots; for example, the amount
    ''' due is the eleventh argument and the currency the twentieth. Inserting, removing or
    ''' reordering a parameter silently shifts those values into other fields. Reader values arrive
    ''' as Object and are converted at this call, so a DBNull column passed without a check throws
    ''' InvalidCastException. The default dates are midnight on 1 January 0001, which is
    ''' Date.MinValue, and an unset invoice, pay or due date holds that value.
    ''' </summary>
    Public Sub New(Optional ByVal pclientinvoiceid As Integer = 0,
                    Optional ByVal pinvoiceamount As Decimal = 0.0, Optional ByVal pnorrarix As norrarix = Nothing,
                    Optional ByVal pclient As client = Nothing,
                    Optional ByVal puser As User = Nothing,
                    Optional ByVal pinvoicenumber As String = "",
                    Optional ByVal pinvoicedate As Date = #12:00:00 AM#,
                    Optional ByVal pnotes As String = "",
                    Optional ByVal pinvoicestatus As String = "",
                    Optional ByVal ptotalamountpaid As Decimal = 0.0,
                    Optional ByVal pamountdue As Decimal = 0.0,
                    Optional ByVal pinvoicetype As String = "",
                     Optional ByVal ptotaltax As Decimal = 0.0,
                     Optional ByVal pnetamountdue As Decimal = 0.0,
                     Optional ByVal pLogbook As LogBook = Nothing,
                    Optional ByVal pAccount As account = Nothing,
                     Optional ByVal pterm As clientinvoiceterm = Nothing, Optional ByVal pPayDate As Date = #12:00:00 AM#,
                    Optional ByVal pWHT As Decimal = 0.0,
                    Optional ByVal pCurrency As freightcurrency = Nothing,
                     Optional ByVal pEstimate As estimate = Nothing,
                    Optional ByVal pDiscount As Decimal = 0.0,
                    Optional ByVal pTotalLevy As Decimal = 0.0,
                    Optional ByVal pDueDate As Date = #12:00:00 AM#,
                    Optional ByVal pCredit As clientcreditpayment = Nothing,
                    Optional pInvoiceDiscount As Decimal = 0.0,
                    Optional pContactPerson As clientcontactperson = Nothing,
                    Optional pTermsOfSale As String = "",
                    Optional pPaymentTransNo As Integer = 0,
                     Optional pQtyInvoice As Boolean = False,
                    Optional pBank As bank = Nothing)
        ' Each argument is stored as given, with no check. Any argument left out keeps the default
        ' in the signature: 0 for numbers, empty text, Date.MinValue for dates and Nothing for
        ' objects.
        QtyInvoice = pQtyInvoice
        ' With the default 0, every by-id method sends 0 to its procedure. Only the two delete
        ' methods test the id before sending it.
        _clientinvoiceid = pclientinvoiceid
        _invoiceamount = pinvoiceamount
        _norrarix = pnorrarix
        _client = pclient
        _user = puser
        _invoicenumber = pinvoicenumber
        ' invoicedate goes through its property, which stores the value unchanged. With the
        ' default, Date.MinValue is what the edit, withholding and opening-balance calls post when
        ' the caller sets no date.
        invoicedate = pinvoicedate
        _totalamountpaid = ptotalamountpaid
        ' This assigns the field directly, so the upper-casing setter is bypassed; the getter
        ' still upper-cases on every read. A Nothing argument would make every later read of
        ' invoicestatus throw.
        _invoicestatus = pinvoicestatus
        _invoiceamount = pinvoiceamount
        ' amoundue holds the amount due as read from the database. It is never recomputed from
        ' invoiceamount, totalamountpaid or Discount, so it can differ from InvoiceAmountDue once
        ' any of those change in memory.
        amoundue = pamountdue
        ' InvoiceType uses a plain auto property and keeps its case, unlike invoicestatus and
        ' notes.
        InvoiceType = pinvoicetype
        _totaltax = ptotaltax
        _netamountdue = pnetamountdue
        ' notes goes through the property setter, so a Nothing argument throws here. The default
        ' empty string does not.
        notes = pnotes
        ' The object references from here on are stored as given, and Nothing is accepted. A
        ' missing object only shows up later, when a method or computed property reads through it
        ' and throws a NullReferenceException.
        Me.LogBook = pLogbook
        Me.Account = pAccount
        Me.Term = pterm
        Me.PayDate = pPayDate
        Me.wht = pWHT
        Me.Estimate = pEstimate
        ' Whether Currency arrives with an exchange rate depends on the list that built it, and
        ' that decides whether totalamountcurrency can be read on the object.
        Me.Currency = pCurrency
        Me.Discount = pDiscount
        Me.TotalLevy = pTotalLevy
        Me.DueDate = pDueDate
        ' Credit is the only source of the credit term in TotalAmountDue. When no
        ' clientcreditpayment is passed it stays Nothing.
        Me.Credit = pCredit
        Me.InvoiceDiscount = pInvoiceDiscount
        Me.ContactPerson = pContactPerson
        Me.TermsOfSale = pTermsOfSale
        Me.PaymentTransactionNo = pPaymentTransNo
        ' Only the two eight-argument edit methods read Bank, and they send Bank.bankid.
        ' selectInvoiceByInvoiceId fills Bank with a name and no id.
        Me.Bank = pBank
    End Sub

    ''' <summary>
    ''' Backs clientinvoiceid. selectopenclientinvoiceByHouseID sends this same value as the house
    ''' id, so its meaning depends on the call that follows.
    ''' </summary>
    Private _clientinvoiceid As Integer
    ''' <summary>
    ''' Backs norrarix. Different methods read norrarixid, consignee or oceanmaster through it, so
    ''' each one needs a different part of the object filled.
    ''' </summary>
    Private _norrarix As norrarix
    Private _client As client
    Private _invoiceamount As Decimal
    Private _totalamountpaid As Decimal
    Private _invoicenumber As String
    Private _invoicedate As Date
    Private _user As User
    Private _invoicestatus As String
    Private _notes As String
    Private _amountdue As Decimal
    Private _totaltax As Decimal
    Private _netamountdue As Decimal
    ''' <summary>
    ''' Backs LogBook, which supplies the client and log id for every transport method.
    ''' </summary>
    Private _logbook As LogBook
    Private _Account As account
    Private _term As clientinvoiceterm
    Private _payDate As Date
    ''' <summary>
    ''' Backs wht. Most open-invoice and interval lists fill it from the WithholdingTax column.
    ''' </summary>
    Private _wht As Decimal
    Private _estimate As estimate
    Private _currency As freightcurrency
    ''' <summary>
    ''' Backs both Discount and the discount term in totalamount. The lists fill it from a
    ''' discountamount, DiscountAmount or Discount column, depending on the procedure.
    ''' </summary>
    Private _discount As Decimal
    ''' <summary>
    ''' Backs TotalLevy. Every edit sends it as ptotalLevy, but no list here fills it. An invoice
    ''' loaded from the database therefore carries 0 until the caller sets it.
    ''' </summary>
    Private _TotalLevy As Decimal
    ''' <summary>
    ''' Auto property whose default is Date.MinValue. All five edit and update methods send it, yet
    ''' no list fills it, selectInvoiceByInvoiceId included. A reloaded invoice therefore sends
    ''' Date.MinValue as its due date unless DueDate is set first.
    ''' </summary>
    Property DueDate As Date
    ''' <summary>
    ''' The in-memory discount used by InvoiceAmountDue and TotalAmountDue. It is filled by the
    ''' lists when they load a row, not fetched on demand the way Discount1 is.
    ''' </summary>
    Public Property Discount() As Decimal
        Get
            Return _discount
        End Get
        Set(ByVal value As Decimal)
            _discount = value
        End Set
    End Property

    Public ReadOnly Property Discount1() As Decimal
        Get
            ' Every read of this property runs a database query through clientdiscount for the
            ' current clientinvoiceid. It costs a round trip each time and can differ from the
            ' Discount value held in memory.
            Dim apDisc As New clientdiscount
            ' The instance created above only serves to make the call. The value returned comes
            ' from the object that selecttotalinvoicediscounts hands back, which replaces apDisc.
            apDisc = apDisc.selecttotalinvoicediscounts(clientinvoiceid)
            Return apDisc.discountamount
        End Get
    End Property
    ''' <summary>
    ''' Lists differ in what they put here. selectopenclientinvoice, selectopenclientinvoiceByDate
    ''' and selectInvoiceByInvoiceId pass TransExchangeRate, and selectInvoiceListWarehouse passes
    ''' Currencyrate with id 0. The house, transaction, balance and interval lists pass only an id
    ''' with a name or symbol.
    ''' </summary>
    Public Property Currency() As freightcurrency
        Get
            Return _currency
        End Get
        Set(ByVal value As freightcurrency)
            _currency = value
        End Set
    End Property
    Public Property Estimate() As estimate
        Get
            Return _estimate
        End Get
        Set(ByVal value As estimate)
            _estimate = value
        End Set
    End Property

    ''' <summary>
    ''' All five edit and update methods send Term.clientinvoicetermid. A missing Term therefore
    ''' throws while the parameters are built, before anything reaches the database.
    ''' </summary>
    Public Property Term() As clientinvoiceterm
        Get
            Return _term
        End Get
        Set(ByVal value As clientinvoiceterm)
            _term = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from the WithholdingTax column and kept for reading. No method in this class sends
    ''' this property to the database.
    ''' </summary>
    Public Property wht() As Decimal
        Get
            Return _wht
        End Get
        Set(ByVal value As Decimal)
            _wht = value
        End Set
    End Property

    Public Property PayDate() As Date
        Get
            Return _payDate
        End Get
        Set(ByVal value As Date)
            _payDate = value
        End Set
    End Property


    Public Property Account() As account
        Get
            Return _Account
        End Get
        Set(ByVal value As account)
            _Account = value
        End Set
    End Property
    ''' <summary>
    ''' Transport methods read LogBook.Customer.clientid and LogBook.LogID, and
    ''' addclientinvoiceTransport also reads LogBook.Export. The transport lists build a LogBook
    ''' from the row's log id and destination.
    ''' </summary>
    Public Property LogBook() As LogBook
        Get
            Return _logbook
        End Get
        Set(ByVal value As LogBook)
            _logbook = value
        End Set
    End Property
    ''' <summary>
    ''' selectclientinvoicebybilloflading returns objects with only this property set. That is
    ''' enough for the methods that send nothing else: the two delete methods, the two supplementary
    ''' calls, addDebitNote, ClientinvoiceCurrency and selectInvoiceByInvoiceId.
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
    ''' Read as client.clientid by addclientinvoice, the parameterless selectclientinvoice, and the
    ''' open-invoice lists except selectopenclientinvoiceByHouseID. selectTotalAmountDue,
    ''' selectNewClientInvoice and checkinvoice_exist read it too.
    ''' </summary>
    Public Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property

    ''' <summary>
    ''' norrarixid is read by addclientinvoice, selectHouseClientInvoices, checkinvoice_exist and
    ''' checkAmountDue. consignee is read by ResetInvoiceBalances, ReverseWHT, ApplyWHT,
    ''' ApplyWHTMulti and ApplyWHTIncome, and oceanmaster by totalinvoice.
    ''' </summary>
    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property

    ''' <summary>
    ''' Every edit method sends this as pinvoiceamount. Loading another figure into it for a
    ''' withholding or opening-balance call and then editing the same object would save that figure
    ''' as the invoice amount.
    ''' </summary>
    Public Property invoiceamount() As Decimal
        Get
            Return _invoiceamount
        End Get
        Set(ByVal value As Decimal)
            _invoiceamount = value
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
    ''' Almost every write sends user.userid. The exceptions are the supplementary, debit-note and
    ''' delete calls, which send only the id.
    ''' </summary>
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    ''' <summary>
    ''' The add methods return the number the procedure produced, and every edit method sends this
    ''' value back unchanged. GenerateInvoiceNumber returns its numbers in separate objects and
    ''' leaves this one alone.
    ''' </summary>
    Public Property invoicenumber() As String
        Get
            Return _invoicenumber
        End Get
        Set(ByVal value As String)
            _invoicenumber = value
        End Set
    End Property

    ''' <summary>
    ''' Besides being the invoice date, this is the posting date for the withholding and
    ''' opening-balance calls and the filter date for selectopenclientinvoiceByDate.
    ''' </summary>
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
            ' Status is returned in upper case, so compare it against upper-case text. Assigning
            ' Nothing throws in the setter.
            Return _invoicestatus.ToUpper
        End Get
        Set(ByVal value As String)
            _invoicestatus = value.ToUpper
        End Set
    End Property
    Public Property notes() As String
        Get
            ' Notes are upper-cased both when stored and when read. Every edit method sends this
            ' upper-cased text, so mixed case does not survive a save.
            Return _notes.ToUpper
        End Get
        Set(ByVal value As String)
            _notes = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' The amount due as stored, read from an amountdue column or, in selectTotalAmountDue, from
    ''' TotalAmountDue. No method sends it back to the database.
    ''' </summary>
    Public Property amoundue() As Decimal
        Get
            Return _amountdue
        End Get
        Set(ByVal value As Decimal)
            _amountdue = value
        End Set
    End Property

    Public ReadOnly Property InvoiceAmountDue() As Decimal
        Get
            ' Same sum as TotalAmountDue but without the credit, so it needs no Credit object.
            ' Discount here is the value held in memory, not the database total from Discount1.
            ' Example: amount 1000, paid 400, discount 50 gives 550.
            Return _invoiceamount - _totalamountpaid - Discount
        End Get

    End Property

    Public ReadOnly Property TotalAmountDue() As Decimal
        Get
            ' Credit defaults to Nothing. It is filled only by lists that build a
            ' clientcreditpayment: selectopenclientinvoice, selectInvoiceList,
            ' selectInvoiceListClient and the three async lists. On any other instance this throws
            ' a NullReferenceException. Example: amount 1000, paid 400, discount 50, credit 100
            ' gives 450.
            Return _invoiceamount - _totalamountpaid - Discount - Credit.amountpaid
        End Get

    End Property

    Public ReadOnly Property totalamount() As Decimal
        Get
            ' Only the discount is taken off, not payments, so this figure stays the same as
            ' payments come in. Example: 1000 with a 50 discount gives 950.
            Return _invoiceamount - _discount
        End Get
    End Property

    Public ReadOnly Property totalamountcurrency() As Decimal
        Get
            ' Divides the discounted amount by Currency.exchangerate. Currency must be set and its
            ' rate non-zero, because a zero rate makes the division throw. Rows from
            ' selectopenclientinvoiceByInvID, selectopenclientinvoiceByHouseID and
            ' selectopenclientinvoiceObjects have no Currency at all. Example: (1000 - 50) / 2
            ' gives 475.
            Return (_invoiceamount - _discount) / Currency.exchangerate
        End Get

    End Property

    ''' <summary>
    ''' Every edit sends this as ptotaltax. Only totalinvoice, searchclientinvoice,
    ''' selectpackageclientinvoice, the three-argument selectclientinvoice and
    ''' selectInvoiceListWarehouse fill it. An invoice loaded with selectInvoiceByInvoiceId
    ''' therefore sends 0 unless it is set.
    ''' </summary>
    Public Property totaltax() As Decimal
        Get
            Return _totaltax
        End Get
        Set(ByVal value As Decimal)
            _totaltax = value
        End Set
    End Property

    ''' <summary>
    ''' Filled only by the three-argument selectclientinvoice, from its totalamount column. No
    ''' method sends it.
    ''' </summary>
    Public Property netamountdue() As Decimal
        Get
            Return _netamountdue
        End Get
        Set(ByVal value As Decimal)
            _netamountdue = value
        End Set
    End Property

    Public Property TotalLevy() As Decimal
        Get
            Return _TotalLevy
        End Get
        Set(ByVal Value As Decimal)
            _TotalLevy = Value
        End Set
    End Property
    Public Property Credit As clientcreditpayment
    ''' <summary>
    ''' Filled only by selectopenclientinvoice. The computed amount properties use Discount, not
    ''' this value.
    ''' </summary>
    Public Property InvoiceDiscount As Decimal
    ''' <summary>
    ''' The five-argument editclientinvoice and UpdateClientinvoice send this. The interval and
    ''' pending lists put the text Invoice or Supplementary here, while searchclientinvoice and
    ''' selectpackageclientinvoice put a charge type.
    ''' </summary>
    Public Property InvoiceType As String
    ''' <summary>
    ''' The five-argument editclientinvoice and UpdateClientinvoice send its contactpersonid.
    ''' selectInvoiceByInvoiceId fills it with a name only.
    ''' </summary>
    Public Property ContactPerson As clientcontactperson
    Public Property TermsOfSale As String
    Public Property PaymentTransactionNo As Integer
    ''' <summary>
    ''' The eight-argument editclientinvoice and editclientinvoiceEditing send this. The interval,
    ''' search and pending lists fill it from the QtyInvoice column.
    ''' </summary>
    Public Property QtyInvoice As Boolean
    Public Property Bank As bank

    ''' <summary>
    ''' Creates an invoice through addclientinvoice and returns a new object holding only the
    ''' generated id and number. Me itself is not updated, so the caller must copy clientinvoiceid
    ''' from the result before calling any by-id method on Me. norrarix, client and user must be
    ''' set.
    ''' </summary>
    Public Function addclientinvoice(ByVal edit As Boolean) As clientinvoice
        Dim addinvCmd As New MySqlCommand

        Dim textinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' Everything inside runs only when connect() returns True. Otherwise control skips to
            ' the final Return Nothing, with no message from this method.
            If connect() Then

                With addinvCmd
                    ' _cn is attached only after connect() has succeeded. The Finally block relies
                    ' on this to tell whether there is a connection to close.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoice"
                    .Parameters.AddWithValue("phouseid", Me.norrarix.norrarixid)
                    ' edit is passed through as pEdit. This method does nothing else with it.
                    .Parameters.AddWithValue("pEdit", edit)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    ' Output parameters are added empty and read back only after ExecuteNonQuery.
                    ' Their names must match the OUT parameters the procedure declares.
                    .Parameters.Add("pinvoicenumber", MySqlDbType.VarString)
                    .Parameters("pinvoicenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output
                    ' Output values are available on the parameters only after this call
                    ' completes, so the constructor below must come after it.
                    .ExecuteNonQuery()


                    ' The returned invoice holds only the id and number the procedure produced,
                    ' and every other field is at its default. Both output values are converted
                    ' implicitly, so a DBNull from the procedure throws InvalidCastException here.
                    Dim inv As New clientinvoice(.Parameters("pinvoiceid").Value, 0.0, Nothing, Nothing, Nothing, .Parameters("pinvoicenumber").Value)
                    Return inv
                End With
            End If

        Catch ex As Exception
            ' The message box is the only sign of failure. The caller receives Nothing, the same
            ' result as a failed connection.
            MsgBox(ex.Message)
            Return Nothing

        Finally
            ' Connection is still Nothing when connect() failed, so this test avoids calling Close
            ' on Nothing. It also runs after each Return above, because Finally executes before
            ' the method leaves.
            If addinvCmd.Connection IsNot Nothing Then addinvCmd.Connection.Close()
            addinvCmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because every other path returns inside the
        ' Try or the Catch.
        Return Nothing

    End Function
    ''' <summary>
    ''' Transport counterpart of addclientinvoice, keyed by LogBook instead of norrarix and client.
    ''' As there, the result carries only the new id and number, and Me is left unchanged.
    ''' </summary>
    Public Function addclientinvoiceTransport() As clientinvoice
        Dim addinvCmd As New MySqlCommand

        Dim textinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then

                With addinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientInvoiceTransport"
                    ' The client comes from LogBook.Customer, not from the client property, so
                    ' LogBook and its Customer must be set. norrarix is not used.
                    .Parameters.AddWithValue("plogID", Me.LogBook.LogID)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pClientID", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("pExport", Me.LogBook.Export)
                    .Parameters.Add("pinvoicenumber", MySqlDbType.VarString)
                    .Parameters("pinvoicenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pinvoiceid", MySqlDbType.Int32)
                    .Parameters("pinvoiceid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()

                    ' Arguments three to five are Nothing, so the returned object has no norrarix,
                    ' client or user. Set them before passing it to methods that read them.
                    Dim inv As New clientinvoice(.Parameters("pinvoiceid").Value, 0.0,
                                                 Nothing,
                                                 Nothing,
                                                 Nothing,
                                                 .Parameters("pinvoicenumber").Value)
                    Return inv
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If addinvCmd.Connection IsNot Nothing Then addinvCmd.Connection.Close()
            addinvCmd.Dispose()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Posts an opening balance for one client through ClientOpeningBalances. Returns True once the
    ''' procedure has run, and False on any exception or when connect() returns False.
    ''' </summary>
    Public Function ResetInvoiceBalances() As Boolean
        Dim addinvCmd As New MySqlCommand
        Try
            If connect() Then
                With addinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ClientOpeningBalances"
                    ' The amount is posted for the consignee of norrarix, dated invoicedate,
                    ' with invoiceamount as pAmt and the id from Currency. All of these, plus
                    ' user, must be set.
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)
                    .Parameters.AddWithValue("pAmt", invoiceamount)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pCurrencyID", Currency.freightcurrencyid)
                    .ExecuteNonQuery()
                    ' True means only that the procedure ran without an exception, and no row
                    ' count is checked. The same holds for every Boolean write method here.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If addinvCmd.Connection IsNot Nothing Then addinvCmd.Connection.Close()
            addinvCmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Lists balances from SelectInvoiceBalances. It sends no parameters and reads nothing from Me.
    ''' </summary>
    Public Function SelectInvoiceBalances() As ArrayList
        Dim addinvCmd As New MySqlCommand
        Try
            If connect() Then
                With addinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectInvoiceBalances"
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim layaways As New ArrayList
                    Dim layaway As clientinvoice
                    Do While rd.Read
                        ' Each row becomes a light invoice. The client id and name ride on a new
                        ' norrarix with id 0 rather than on the client property, amountdue fills
                        ' amoundue, and the currency carries only its id and symbol.
                        layaway = New clientinvoice(0.0, 0.0, New norrarix(0, New client(rd("ClientID"), rd("Clientname"))),,,,,,,, rd("amountdue"), , , , , , , , , New freightcurrency(rd("CurrencyID"), , , rd("CurrencySymbol")))
                        layaways.Add(layaway)
                    Loop
                    ' The list is fully built and the reader closed before Finally closes the
                    ' connection, so nothing returned depends on an open reader. The same holds
                    ' for every list method here.
                    rd.Close()
                    Return layaways
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If addinvCmd.Connection IsNot Nothing Then addinvCmd.Connection.Close()
            addinvCmd.Dispose()
        End Try
        ' Reached after a failed connection and also after a caught exception, because this Catch
        ' has no Return of its own. The same applies to every list whose Catch only shows the
        ' message.
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a dynamic LIKE query over the clientinvoices table from the words in sql. Only fixed
    ''' column names go into the text, and the words travel as parameters. A Nothing sql throws at
    ''' Trim, which is caught and gives Nothing.
    ''' </summary>
    Public Function searchclientinvoice(ByVal sql As String) As ArrayList
        Dim searchinvCmd As New MySqlCommand

        Try
            If connect() Then
                With searchinvCmd
                    .Connection = _cn
                    ' krit1 is the separator put before each word group after the first, krit2 the
                    ' separator before each column test inside a group, and krit3 the growing
                    ' condition text.
                    Dim krit1 As String = ""
                    Dim krit2 As String = ""
                    Dim krit3 As String = ""
                    Dim kriteria() As String = {"clientinvoice", "clientinvoicenorrarix.norrarixid", "clientinvoicefax"}
                    ' Extra spaces are dropped. Only a blank search string leaves one empty word,
                    ' whose pattern is "%%", and that matches every non-null value in the three
                    ' columns.
                    Dim arsql As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordNo As Integer = 0
                    For Each St In arsql
                        ' For the first word krit1 is still empty, so nothing is prepended. From
                        ' the second word on, this adds ") or (", which closes the previous group
                        ' and opens the next.
                        krit3 += krit1
                        ' Resetting krit2 for each word keeps the first column test of every group
                        ' from starting with "or".
                        krit2 = ""
                        ' Each word goes in as its own parameter, @word0, @word1 and so on,
                        ' wrapped in % on both sides. Any % or _ inside a word still acts as a
                        ' LIKE wildcard.
                        .Parameters.AddWithValue("@word" & wordNo, "%" & St & "%")
                        For Each kr In kriteria
                            krit3 += krit2 & kr & " like @word" & wordNo
                            krit2 = " or "
                        Next
                        ' Groups are joined with OR, so a row matches when any one word is found
                        ' in any of the three columns, not only when all words are.
                        krit1 = ") or ("
                        ' wordNo gives each word its own parameter name, so a repeated word still
                        ' gets a separate parameter.
                        wordNo += 1
                    Next
                    ' For the search "abc 12" this becomes: select * from clientinvoices where
                    ' ((clientinvoice like @word0 or clientinvoicenorrarix.norrarixid like
                    ' @word0 or clientinvoicefax like @word0) or (clientinvoice like @word1 or
                    ' clientinvoicenorrarix.norrarixid like @word1 or clientinvoicefax like
                    ' @word1)). The names in kriteria are joined in verbatim, so that array must
                    ' hold only fixed column names.
                    krit3 = "select * from clientinvoices where ((" & krit3 & "))"
                    .CommandText = krit3
                    ' The command type is set only after the text is built. This is the only
                    ' method in the class that runs plain SQL instead of a stored procedure.
                    .CommandType = CommandType.Text
                    Dim invoices As New ArrayList
                    Dim rdr As MySqlDataReader = .ExecuteReader
                    Dim invoice As clientinvoice
                    Do While rdr.Read

                        ' Rows map the charge description into notes, where it is upper-cased, the
                        ' charge type into InvoiceType and the tax into totaltax. A NULL client id
                        ' becomes client 0 and a NULL tax becomes 0. The other columns are
                        ' converted without a check.
                        invoice = New clientinvoice(rdr("clientinvoiceId"), rdr("clientinvoiceamount"), New norrarix(rdr("clientinvoicenorrarix.norrarixid")), New client(IIf(rdr("clientinvoiceclientid") Is DBNull.Value, 0, rdr("clientinvoiceclientid"))), , , , rdr("clientinvoicechargedescription"), , , , rdr("clientinvoicechargetype"), IIf(rdr("clientinvoicetax") Is DBNull.Value, 0, rdr("clientinvoicetax")))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If searchinvCmd.Connection IsNot Nothing Then searchinvCmd.Connection.Close()
            searchinvCmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reverses withholding tax for one invoice. No Return follows the Try block, so when connect()
    ''' returns False the function ends with the Boolean default, False.
    ''' </summary>
    Public Function ReverseWHT() As Boolean
        Dim editinvCmd As New MySqlCommand

        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReverseInvoiceWithHoldingTax"
                    ' Needs norrarix.consignee and user set; the invoice is identified by
                    ' clientinvoiceid.
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try
    End Function
    'selectclientinvoice
    Public Function selectclientinvoice() As ArrayList
        ' Lists a client's invoices through selectclientinvoice, sending only pclientid. The
        ' three-argument overload names the same procedure with a different parameter set and row
        ' layout. Rows fill only the first twelve constructor slots, so Discount, Currency and
        ' Credit stay at their defaults.
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        invoice = New clientinvoice(rdr("clientinvoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    rdr("invoicetype"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns per-row totals for one ocean master through totalInvoices.
    ''' </summary>
    Public Function totalinvoice() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalInvoices"
                    ' The procedure is keyed by the master id, not the house id, so
                    ' norrarix.oceanmaster must be set.
                    .Parameters.AddWithValue("pmasterid", Me.norrarix.oceanmaster.oceanmasterid)
                    rdr = .ExecuteReader

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    ' DBNull columns are turned into 0 before they reach the constructor. IIf
                    ' evaluates both branches, which is harmless here because reading a column
                    ' twice has no side effect.
                    Do While rdr.Read
                        ' The houseinvoices column lands in clientinvoiceid, the first constructor
                        ' slot, so that property holds this column on these objects. Slots three
                        ' to ten stay at their defaults.
                        invoice = New clientinvoice(IIf(rdr("houseinvoices") Is DBNull.Value, 0, rdr("houseinvoices")), IIf(rdr("invoiceamount") Is DBNull.Value, 0, rdr("invoiceamount")), , , ,
                                                    , , , , , IIf(rdr("amountdue") Is DBNull.Value, 0, rdr("amountdue")), , IIf(rdr("totaltax") Is DBNull.Value, 0, rdr("totaltax")))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices


                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls GenerateInvoiceNumber with no parameters and reads nothing from Me. Here the number
    ''' comes back as a row, whereas addclientinvoice receives it as an output parameter.
    ''' </summary>
    Public Function GenerateInvoiceNumber() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "GenerateInvoiceNumber"
                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' Each row yields only an invoice number, held in an otherwise empty
                        ' invoice with id 0.
                        invoice = New clientinvoice(0, 0.0, , , , rdr("invoicenumber"))
                        invoices.Add(invoice)
                    Loop

                    rdr.Close()

                    Return invoices


                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Despite its name, this calls the transport procedure editClientInvoiceTransport. The
    ''' five-argument editclientinvoice is the one that calls the procedure editclientinvoice1. The
    ''' four arguments are debit account details passed through unchanged.
    ''' </summary>
    Public Function editclientinvoice1(ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean

        Dim editinvCmd As New MySqlCommand
        Try
            If connect() Then
                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editClientInvoiceTransport"
                    ' The transport edit takes the client and log from LogBook, so
                    ' LogBook.Customer must be set. It sends no withholding tax, currency, contact
                    ' person or invoice type.
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)

                    .Parameters.AddWithValue("pTermId", Term.clientinvoicetermid)
                    .Parameters.AddWithValue("pDueDate", DueDate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)

                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("plogID", Me.LogBook.LogID)
                    ' The debit account arguments go out as the pDrAccount parameters, and this
                    ' method does not check them.
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)

                    .ExecuteNonQuery()

                    Return True

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function


    ''' <summary>
    ''' Reads open invoices for client.clientid through selectopenclientinvoices1 and returns all of
    ''' them. This is the fullest of the open-invoice lists; the by-id, by-house, by-date and
    ''' single-object variants each leave out some of its fields.
    ''' </summary>
    Public Function selectopenclientinvoice() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoices1"
                    ' Only client.clientid is sent. Each row builds its own client object rather
                    ' than reusing Me.client.
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' The same procedure feeds selectopenclientinvoiceObjects. These rows
                        ' carry withholding tax, a currency with its rate, the discount, a credit
                        ' object and the invoice discount, so every computed amount property works
                        ' on them.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    New freightcurrency(rdr("CurrencyId"), rdr("freightcurrency"), rdr("TransExchangeRate"), rdr("CurrencySymbol")),, rdr("discountamount"), , , New clientcreditpayment(, rdr("credit")),
                                                    rdr("InvoiceDiscount"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists invoices for the house in norrarix.norrarixid. client is not read.
    ''' </summary>
    Public Function selectHouseClientInvoices() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHouseClientInvoices"
                    .Parameters.AddWithValue("phouseId", Me.norrarix.norrarixid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' The currency gets no rate from this row and no Credit is built, so
                        ' TotalAmountDue throws on these rows.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    New freightcurrency(rdr("CurrencyId"), rdr("freightcurrency"), , rdr("CurrencySymbol")),, rdr("discountamount"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists invoices tied to one payment transaction. The currency name comes from a CurrencyName
    ''' column here, not from freightcurrency as in the open-invoice lists.
    ''' </summary>
    Public Function SelectTransactionInvoices() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectTransactionInvoices"
                    ' Rows are looked up by PaymentTransactionNo, which must be set first; the
                    ' constructor default is 0.
                    .Parameters.AddWithValue("pTransNo", PaymentTransactionNo)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' As with the house list, no rate and no Credit are filled here.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    New freightcurrency(rdr("CurrencyId"), rdr("CurrencyName"), , rdr("CurrencySymbol")),, rdr("discountamount"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Filters by both client and invoice id, so client and clientinvoiceid must both be set.
    ''' </summary>
    Public Function selectopenclientinvoiceByInvID() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoiceID"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("pInvoiceID", clientinvoiceid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' No currency or credit is passed, so Currency and Credit stay Nothing.
                        ' totalamountcurrency and TotalAmountDue throw on these rows.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    ,, rdr("discountamount"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectopenclientinvoiceByHouseID() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOpenInvoicesHouseID"
                    ' pCurrencyId comes from Currency, which must be set before the call.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    ' The house id is taken from clientinvoiceid, so the caller has to store the
                    ' house id in that property before this call. Afterwards clientinvoiceid still
                    ' holds the house id, not an invoice id.
                    .Parameters.AddWithValue("pHouseID", clientinvoiceid)
                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' As in selectopenclientinvoiceByInvID, Currency and Credit stay Nothing
                        ' on these rows.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    ,, rdr("discountamount"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Rows keep a currency with its rate but get no Credit, so totalamountcurrency can be read on
    ''' them and TotalAmountDue cannot.
    ''' </summary>
    Public Function selectopenclientinvoiceByDate() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoicesByDate"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    ' Filters by client, date and currency, so client and Currency must both be
                    ' set. Rows include the exchange rate.
                    .Parameters.AddWithValue("pDate", invoicedate)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    New freightcurrency(rdr("CurrencyId"), rdr("freightcurrency"), rdr("TransExchangeRate"), rdr("CurrencySymbol")),, rdr("discountamount"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectopenclientinvoiceObjects() As clientinvoice
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenclientinvoices1"
                    ' Sends the same client filter as selectopenclientinvoice and so sees the same
                    ' rows. Unlike that method, it builds no currency, credit or invoice discount.
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    rdr = .ExecuteReader
                    Dim invoice As clientinvoice = Nothing
                    Do While rdr.Read
                        ' The invoice is replaced on every row. The method returns the last row
                        ' the procedure sends back, or Nothing when there is none. It uses the
                        ' same procedure as selectopenclientinvoice but keeps only one result.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"),
                                                    , , , , , , , rdr("WithholdingTax"),
                                                    , , rdr("discountamount"))

                    Loop
                    rdr.Close()
                    Return invoice
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    'selectInvoiceByInvoiceId
    Public Function selectInvoiceByInvoiceId() As clientinvoice
        ' Loads one invoice by clientinvoiceid into a new object and leaves Me unchanged. DueDate,
        ' totaltax, TotalLevy and Credit stay at their defaults. An edit sent from the result
        ' saves Date.MinValue, 0 and 0 for the first three unless the caller sets them.
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectInvoiceByInvoiceId"
                    ' Only clientinvoiceid is sent; nothing else on Me needs to be set.
                    .Parameters.AddWithValue("pInvoiceId", clientinvoiceid)

                    rdr = .ExecuteReader
                    Dim invoice As clientinvoice = Nothing
                    Do While rdr.Read
                        ' The same last-row rule applies, and the result is Nothing when the id
                        ' matches no row. Term, contact person and bank are built from their names
                        ' only, with no ids read. Set real Term, ContactPerson and Bank objects
                        ' before passing this object to an edit method that sends their ids.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid"), rdr("clientname")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"), rdr("InvoiceType"),
                                                    , ,
                                                    , ,
                                                    New clientinvoiceterm(, rdr("TermName")),
                                                    , rdr("WithholdingTax"),
                                                    New freightcurrency(rdr("CurrencyId"), , rdr("TransExchangeRate"), rdr("CurrencySymbol")), , rdr("discountamount"), , , , ,
                                                    New clientcontactperson(, rdr("ContactName")),
                                                    rdr("TermsOfSale"), ,,
                                                    New bank(, rdr("BankName")))
                    Loop
                    rdr.Close()
                    Return invoice
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectTotalAmountDue() As clientinvoice
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientTotalAmountDue"
                    .Parameters.AddWithValue("pClientId", Me.client.clientid)


                    rdr = .ExecuteReader
                    Dim invoice As clientinvoice = Nothing
                    Do While rdr.Read
                        ' The total lands in amoundue as the eleventh constructor argument. The
                        ' TotalAmountDue property on the returned object is a separate computed
                        ' figure and throws here because Credit is not set. The result is Nothing
                        ' when the procedure returns no row, and the last row wins if it returns
                        ' several.
                        invoice = New clientinvoice(, , , , , , , , , , rdr("TotalAmountDue"))
                    Loop
                    rdr.Close()
                    Return invoice
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Posts withholding tax for one invoice. It takes a withholding debit account and a credit
    ''' account, each given as id, item id, type and name. The Dr arguments go to the pDr...WHT
    ''' parameters and the Cr arguments to the pCr parameters.
    ''' </summary>
    Public Function ApplyWHT(ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal DraccName As String, _
                             ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String, ByVal vExchRate As Decimal, ByVal vCurId As Integer) As Boolean
        Dim editinvCmd As New MySqlCommand

        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyInvoiceWithHoldingTax"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pDate", invoicedate)
                    ' The withholding amount reaches the procedure from invoiceamount, not from
                    ' wht. A caller has to load the amount to withhold into invoiceamount before
                    ' calling. The posting date is invoicedate and the client is the consignee of
                    ' norrarix, so norrarix.consignee and user must both be set or the
                    ' parameter lines throw before anything is sent.
                    .Parameters.AddWithValue("pWHTAmount", invoiceamount)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)
                    .Parameters.AddWithValue("pDrAccountIDWHT", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemIDWHT", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountTypeWHT", DraccType)
                    .Parameters.AddWithValue("pDrAccountNameWHT", DraccName)
                    ' The exchange rate and currency id come from the arguments, not from the
                    ' Currency property, so they can differ from the currency the invoice itself
                    ' holds.
                    .Parameters.AddWithValue("pExchangeRate", vExchRate)
                    .Parameters.AddWithValue("pCurrencyId", vCurId)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Same argument list and parameter order as ApplyWHT, sent to the transport procedure.
    ''' </summary>
    Public Function ApplyWHTTransport(ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal DraccName As String, _
                             ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String, ByVal vExchRate As Decimal, ByVal vCurId As Integer) As Boolean
        Dim editinvCmd As New MySqlCommand

        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyInvoiceWithHoldingTaxTransport"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pClientID", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pDate", invoicedate)
                    ' As in ApplyWHT, pWHTAmount is taken from invoiceamount. Here the client
                    ' comes from LogBook.Customer instead of the ocean house, so LogBook and its
                    ' Customer must be set.
                    .Parameters.AddWithValue("pWHTAmount", invoiceamount)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)
                    .Parameters.AddWithValue("pDrAccountIDWHT", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemIDWHT", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountTypeWHT", DraccType)
                    .Parameters.AddWithValue("pDrAccountNameWHT", DraccName)
                    .Parameters.AddWithValue("pExchangeRate", vExchRate)
                    .Parameters.AddWithValue("pCurrencyId", vCurId)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' clientinvoiceid is not read. Only norrarix.consignee, user, invoicedate and invoiceamount
    ''' need to be set on Me, together with the arguments.
    ''' </summary>
    Public Function ApplyWHTMulti(ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal DraccName As String, _
                             ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String, ByVal vExchRate As Decimal, ByVal vCurId As Integer) As Boolean
        Dim editinvCmd As New MySqlCommand

        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyInvoiceWithHoldingTaxMulti"
                    ' No invoice id is sent, so the procedure gets only the client, date, amount,
                    ' accounts and currency. The amount again comes from invoiceamount and the
                    ' client from norrarix.consignee.
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pDate", invoicedate)
                    .Parameters.AddWithValue("pWHTAmount", invoiceamount)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)
                    .Parameters.AddWithValue("pDrAccountIDWHT", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemIDWHT", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountTypeWHT", DraccType)
                    .Parameters.AddWithValue("pDrAccountNameWHT", DraccName)
                    .Parameters.AddWithValue("pExchangeRate", vExchRate)
                    .Parameters.AddWithValue("pCurrencyId", vCurId)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Needs clientinvoiceid, norrarix.consignee and user set on Me.
    ''' </summary>
    Public Function ApplyWHTIncome() As Boolean
        Dim editinvCmd As New MySqlCommand

        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyWithHoldingTaxIncome"
                    ' Only the invoice, consignee and user are sent; no amount or account goes
                    ' with them.
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pClientID", Me.norrarix.consignee.clientid)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function

    Public Function selectopenTransportClientinvoice() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportOpenclientinvoices"
                    ' Keyed by LogBook.Customer, so Me needs a LogBook with a customer even though
                    ' the objects returned carry no client.
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' Transport rows have no norrarix, client or user. Only LogBook is
                        ' filled, with its id and destination, so methods that read norrarix or
                        ' client fail on these objects.
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    Nothing,
                                                    Nothing,
                                                    Nothing,
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"), , , ,
                                                    New LogBook(rdr("logID"),
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                New destination(, rdr("destination"))))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectTransportOpenclientinvoice() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportOpenclientinvoices"
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' Same procedure as selectopenTransportClientinvoice; the only difference
                        ' is that client is filled from ClientID here.
                        invoice = New clientinvoice(rdr("invoiceId"), rdr("invoiceamount"), Nothing, New client(rdr("ClientID")), Nothing, rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"), , , ,
                                                    New LogBook(rdr("logID"),
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                Nothing,
                                                                New destination(, rdr("destination"))))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists invoices from selectNewclientinvoices for client.clientid. Rows include the client
    ''' name but no withholding tax, currency, discount or credit, so both totalamountcurrency and
    ''' TotalAmountDue throw on them.
    ''' </summary>
    Public Function selectNewClientInvoice() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNewclientinvoices"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid"), rdr("clientname")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function checkinvoice_exist() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_exist"
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    ' Both client and norrarix must be set; the procedure receives pclientid and
                    ' phseid.
                    .Parameters.AddWithValue("phseid", Me.norrarix.norrarixid)

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' Null columns become 0. An empty list means the procedure returned no row
                        ' for this client and house.
                        invoice = New clientinvoice(, IIf(rdr("invoiceamount") Is DBNull.Value, 0, rdr("invoiceamount")), , , , , , , , IIf(rdr("totalamountpaid") Is DBNull.Value, 0, rdr("totalamountpaid")), IIf(rdr("amountdue") Is DBNull.Value, 0, rdr("amountdue")))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function checkinvoice_existTransport() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkinvoice_existTransport"
                    .Parameters.AddWithValue("pclientid", Me.LogBook.Customer.clientid)
                    .Parameters.AddWithValue("plogid", Me.LogBook.LogID)
                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        ' Same as checkinvoice_exist, keyed by the customer and log id from
                        ' LogBook.
                        invoice = New clientinvoice(, IIf(rdr("invoiceamount") Is DBNull.Value, 0, rdr("invoiceamount")), , , , , , , , IIf(rdr("totalamountpaid") Is DBNull.Value, 0, rdr("totalamountpaid")), IIf(rdr("amountdue") Is DBNull.Value, 0, rdr("amountdue")))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
            selectinvCmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads every row of selectpackageclientinvoice, with no parameters and nothing read from Me.
    ''' The mapping matches searchclientinvoice: charge description into notes, charge type into
    ''' InvoiceType and tax into totaltax, here with no NULL checks.
    ''' </summary>
    Public Function selectpackageclientinvoice() As ArrayList
        Dim selectinvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With selectinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclientinvoice"

                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        invoice = New clientinvoice(rdr("clientinvoiceId"),
                                                    rdr("amount"),
                                                    New norrarix(rdr("norrarix.norrarixid")),
                                                    New client(rdr("clientid")), , , ,
                                                    rdr("chargedescription"), , , ,
                                                    rdr("chargetype"),
                                                    rdr("tax"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvCmd.Connection IsNot Nothing Then selectinvCmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Saves the header fields, withholding tax, currency, contact person, invoice type and terms
    ''' of sale through the procedure editclientinvoice1. One debit account goes with them, given as
    ''' id, item id, type and name.
    ''' </summary>
    Public Function editclientinvoice(ByVal wht As Decimal, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean

        Dim editinvCmd As New MySqlCommand
        Try
            If connect() Then
                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientinvoice1"
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)

                    .Parameters.AddWithValue("pTermId", Term.clientinvoicetermid)
                    .Parameters.AddWithValue("pDueDate", DueDate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)
                    .Parameters.AddWithValue("puserid", user.userid)

                    ' Inside this method the parameter wht hides the wht property. pWHT carries
                    ' the argument the caller passes, and Me.wht is neither read nor changed.
                    .Parameters.AddWithValue("pWHT", wht)
                    ' Only the currency id is sent, not the exchange rate held on Currency. The
                    ' eight-argument overload takes a rate as an argument instead.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)
                    ' ContactPerson, Term, Currency and user must all be set here, because their
                    ' ids are sent.
                    .Parameters.AddWithValue("pContactPersonId", ContactPerson.contactpersonid)
                    .Parameters.AddWithValue("pInvoiceType", InvoiceType)
                    .Parameters.AddWithValue("pTermsOfSale", TermsOfSale)
                    .ExecuteNonQuery()

                    Return True

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function

    Public Function UpdateClientinvoice(ByVal wht As Decimal, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean

        Dim editinvCmd As New MySqlCommand
        Try
            If connect() Then
                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Sends exactly the same parameters as the five-argument editclientinvoice;
                    ' only the procedure differs, so keep the two lists in step.
                    .CommandText = "Updateclientinvoice1"
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)

                    .Parameters.AddWithValue("pTermId", Term.clientinvoicetermid)
                    .Parameters.AddWithValue("pDueDate", DueDate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)
                    .Parameters.AddWithValue("puserid", user.userid)

                    ' The wht parameter hides the property here too, so pWHT carries the argument
                    ' and Me.wht plays no part.
                    .Parameters.AddWithValue("pWHT", wht)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)
                    .Parameters.AddWithValue("pContactPersonId", ContactPerson.contactpersonid)
                    .Parameters.AddWithValue("pInvoiceType", InvoiceType)
                    .Parameters.AddWithValue("pTermsOfSale", TermsOfSale)
                    .ExecuteNonQuery()

                    Return True

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Lists the invoices linked to one debit note. The id comes from the argument and nothing is
    ''' read from Me. Rows fill only the first eleven constructor slots.
    ''' </summary>
    Public Function selectDBInvoiceList(ByVal debitnoteid As Integer) As ArrayList
        Dim selectInvCmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then

                With selectInvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdebitnoteInvoices"
                    .Parameters.AddWithValue("pdebitNoteID", debitnoteid)
                    rdr = .ExecuteReader
                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice
                    Do While rdr.Read
                        invoice = New clientinvoice(rdr("invoiceId"),
                                                    rdr("invoiceamount"),
                                                    New norrarix(rdr("norrarixid"), , , , rdr("housebilloflading")),
                                                    New client(rdr("clientid")),
                                                    New User(rdr("userid")),
                                                    rdr("invoicenumber"),
                                                    rdr("invoicedate"),
                                                    rdr("invoicenotes"),
                                                    rdr("invoicestatus"),
                                                    rdr("totalamountpaid"),
                                                    rdr("amountdue"))
                        invoices.Add(invoice)
                    Loop
                    rdr.Close()
                    Return invoices
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If selectInvCmd.Connection IsNot Nothing Then selectInvCmd.Connection.Close()
            selectInvCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' This overload is told apart from the five-argument editclientinvoice by its argument list.
    ''' Currency id and rate come from the arguments, not from Currency. Bank must be set because
    ''' its id is sent.
    ''' </summary>
    Public Function editclientinvoice(ByVal curID As Integer, ByVal curRate As Decimal, ByVal whtax As Decimal, ByVal bnkchrgr As Decimal,
                                      ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean
        Dim editinvCmd As New MySqlCommand
        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientinvoiceCurrencyBnk"
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)
                    .Parameters.AddWithValue("pinvoiceduedate", DueDate)
                    .Parameters.AddWithValue("ptermid", Term.clientinvoicetermid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)
                    .Parameters.AddWithValue("puserid", user.userid)

                    ' curRate goes out as pcurrencyRate, whtax as pwht and bnkchrgr as
                    ' pBankChargeRate. Unlike the five-argument form, no contact person, invoice
                    ' type or terms of sale is sent.
                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)
                    .Parameters.AddWithValue("pwht", whtax)
                    .Parameters.AddWithValue("pBankChargeRate", bnkchrgr)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)
                    .Parameters.AddWithValue("pQtyInvoice", QtyInvoice)
                    .Parameters.AddWithValue("pBankId", Bank.bankid)
                    .ExecuteNonQuery()

                    Return True

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function

    Public Function editclientinvoiceEditing(ByVal curID As Integer, ByVal curRate As Decimal, ByVal whtax As Decimal, ByVal bnkchrgr As Decimal,
                                      ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean
        Dim editinvCmd As New MySqlCommand
        Try
            If connect() Then

                With editinvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same parameter list as the eight-argument editclientinvoice with a different
                    ' procedure; keep the two lists in step when either procedure changes.
                    .CommandText = "editclientinvoiceCurrencyBnkEditing"
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedate", invoicedate)
                    .Parameters.AddWithValue("pinvoiceduedate", DueDate)
                    .Parameters.AddWithValue("ptermid", Term.clientinvoicetermid)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    .Parameters.AddWithValue("pinvoiceamount", invoiceamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)
                    .Parameters.AddWithValue("puserid", user.userid)

                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)
                    .Parameters.AddWithValue("pwht", whtax)
                    .Parameters.AddWithValue("pBankChargeRate", bnkchrgr)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", accName)
                    .Parameters.AddWithValue("pQtyInvoice", QtyInvoice)
                    .Parameters.AddWithValue("pBankId", Bank.bankid)
                    .ExecuteNonQuery()

                    Return True

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If editinvCmd.Connection IsNot Nothing Then editinvCmd.Connection.Close()
            editinvCmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Sends only clientinvoiceid and the flag, so an object holding just an id is enough.
    ''' </summary>
    Public Function addSupplementaryinvoice(ByVal supp As Boolean) As Boolean
        Dim add As New MySqlCommand
        Try
            If connect() Then
                With add
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoice"
                    ' Connector/NET binds stored procedure parameters by name, so each name must
                    ' match the procedure exactly: pinvoiceid1 here, while the transport variant
                    ' uses pinvoiceid.
                    .Parameters.AddWithValue("pinvoiceid1", clientinvoiceid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If add.Connection IsNot Nothing Then add.Connection.Close()
            add.Dispose()
        End Try
    End Function

    Public Function addSupplementaryinvoiceTransport(ByVal supp As Boolean) As Boolean
        Dim add As New MySqlCommand
        Try
            If connect() Then
                With add
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryinvoiceTransport"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    .Parameters.AddWithValue("psupplementary", supp)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If add.Connection IsNot Nothing Then add.Connection.Close()
            add.Dispose()
        End Try
    End Function

    Public Function addDebitNote(ByVal deb As Boolean) As Boolean
        Dim add As New MySqlCommand
        Try
            If connect() Then
                With add
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addDebitNote"
                    ' Uses the same pinvoiceid1 name as the supplementary call, with the flag sent
                    ' as pdebitNote.
                    .Parameters.AddWithValue("pinvoiceid1", clientinvoiceid)
                    .Parameters.AddWithValue("pdebitNote", deb)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If add.Connection IsNot Nothing Then add.Connection.Close()
            add.Dispose()
        End Try
    End Function
    Public Function selectclientinvoicebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim select1Cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select1Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoicesbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim invoices As New ArrayList
                    rd = .ExecuteReader
                    Dim invoice As clientinvoice
                    Do While rd.Read
                        ' Only clientinvoiceid is filled; load the rest with
                        ' selectInvoiceByInvoiceId.
                        invoice = New clientinvoice(rd("clientinvoiceid"))
                        invoices.Add(invoice)

                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If select1Cmd.Connection IsNot Nothing Then select1Cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' All three inputs come from the arguments, so nothing has to be set on Me before this call.
    ''' </summary>
    Public Function clientinvoiceAnalysis(ByVal clientid As Integer, ByVal hseid As Integer, ByVal invtype As Char) As clientinvoice

        Dim selectinvcmd As New MySqlCommand
        Try
            If connect() Then
                With selectinvcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientinvoiceanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    ' All OUT parameters are declared here before the call and read afterwards.
                    ' Any of them can come back as DBNull, which is why each is checked.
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

                    .Parameters.Add("invoiceamount", MySqlDbType.Decimal)
                    .Parameters("invoiceamount").Direction = ParameterDirection.Output
                    .Parameters.Add("invoiceamounttax", MySqlDbType.Decimal)
                    .Parameters("invoiceamounttax").Direction = ParameterDirection.Output
                    Dim invoices As New ArrayList

                    .ExecuteNonQuery()
                    Dim invoice As New clientinvoice(, , , , , IIf(.Parameters("totalcharges").Value Is DBNull.Value, 0.0, .Parameters("totalcharges").Value), IIf(.Parameters("totaldisbursements").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursements").Value), IIf(.Parameters("?clientprofit").Value Is DBNull.Value, 0.0, .Parameters("?clientprofit").Value), IIf(.Parameters("totaldisbursementTax").Value Is DBNull.Value, 0.0, .Parameters("totaldisbursementTax").Value), IIf(.Parameters("totalchargetax").Value Is DBNull.Value, 0.0, .Parameters("totalchargetax").Value))
                    Return invoice


                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If selectinvcmd.Connection IsNot Nothing Then selectinvcmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    'selectclientinvoice
    Public Function selectclientinvoice(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        ' Lists invoice lines for one house, client and invoice type, all taken from the
        ' arguments. The amount and tax columns fill invoiceamount and totaltax, and totalamount
        ' goes into netamountdue, the fourteenth slot.
        Dim select1cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select1cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    ' ohid goes out as pnorrarixid and sid as pclientid; neither is read from Me.
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim invoices As New ArrayList
                    rd = .ExecuteReader
                    Dim invoice As clientinvoice
                    Do While rd.Read
                        invoice = New clientinvoice(rd("clientinvoiceId"), rd("amount"),
                                                     New norrarix(rd("norrarixid")),
                                                     New client(rd("clientid")), , , , , , , , , rd("tax"), rd("totalamount"))
                        invoices.Add(invoice)

                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If select1cmd.Connection IsNot Nothing Then select1cmd.Connection.Close()
        End Try
        Return Nothing
    End Function


    Public Function ClientinvoiceCurrency() As ArrayList
        Dim select1cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select1cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientinvoiceCurrency"
                    .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                    Dim invoices As New ArrayList
                    rd = .ExecuteReader

                    ' The result is a flat list of five values per row in a fixed order: currency
                    ' name, symbol, rate, invoice number and invoice date. Callers read them by
                    ' index, so for one row they sit at 0 to 4. Adding a value here shifts every
                    ' later index.
                    Do While rd.Read
                        invoices.Add(rd("freightcurrency"))
                        invoices.Add(rd("currencysymbol"))
                        invoices.Add(rd("currencyrate"))
                        invoices.Add(rd("invoicenumber"))
                        ' With two rows, the second row's values sit at indexes 5 to 9, so row k
                        ' starts at index 5 × k.
                        invoices.Add(rd("invoicedate"))
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If select1cmd.Connection IsNot Nothing Then select1cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists invoices between the two dates through selectInvoicesbyInterval. Each row builds a
    ''' norrarix carrying an OceanMaster with the bill of lading and container number, plus the
    ''' house bill of lading and container status.
    ''' </summary>
    Public Function selectInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim select2Cmd As New MySqlCommand

        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select2Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyInterval"
                    ' Both dates are sent unchanged, including any time of day they hold.
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    rd = .ExecuteReader

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice

                    Do While rd.Read
                        ' InvoiceType is derived from the supplementary column: 0 gives "Invoice"
                        ' and any other value gives "Supplementary". Credit and QtyInvoice are
                        ' filled, so TotalAmountDue works on these rows.
                        invoice = New clientinvoice(rd("invoiceid"), rd("invoiceamount"), New norrarix(rd("norrarixid"), , , New OceanMaster(, , , , rd("billoflading"), , , , , , , , , , , , , , rd("containernumber")), rd("housebilloflading"), , , , , , , , , rd("ContainerStatus")), New client(rd("clientid"), rd("clientname")), New User(rd("UserID")), rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), IIf(rd("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , rd("WithholdingTax"), New freightcurrency(rd("CurrencyId"), , , rd("CurrencySymbol")), , rd("DiscountAmount"), , , New clientcreditpayment(, rd("Credit")), , , , , rd("QtyInvoice"))
                        invoices.Add(invoice)
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If select2Cmd.Connection IsNot Nothing Then select2Cmd.Connection.Close()
            select2Cmd.Dispose()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Fills a different field set from selectInvoiceList: totaltax and a rated currency, but no
    ''' invoice type, user, credit or QtyInvoice. TotalAmountDue throws on these rows, while
    ''' totalamountcurrency works when the rate is non-zero.
    ''' </summary>
    Public Function selectInvoiceListWarehouse(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim select2Cmd As New MySqlCommand

        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select2Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrencyWarehouse"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    rd = .ExecuteReader

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice

                    Do While rd.Read
                        ' CType on WithholdingTax and Discount throws InvalidCastException if
                        ' either column is NULL. The currency is built with id 0 and only its rate
                        ' and symbol, and no user is set.
                        invoice = New clientinvoice(rd("invoiceid"), rd("invoiceamount"), New norrarix(rd("norrarixid"), , , , rd("housebilloflading")), New client(rd("clientid"), rd("clientname")), , rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), , rd("totaltax"), , , , , , CType(rd("WithholdingTax"), Decimal), New freightcurrency(0, , rd("Currencyrate"), rd("Currencysymbol")), , CType(rd("Discount"), Decimal))
                        invoices.Add(invoice)
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If select2Cmd.Connection IsNot Nothing Then select2Cmd.Connection.Close()
            select2Cmd.Dispose()
        End Try
        Return Nothing

    End Function

    Public Function selectInvoiceListClient(ByVal adate1 As Date, ByVal adate2 As Date, ByVal clID As Integer) As ArrayList
        Dim select2Cmd As New MySqlCommand

        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select2Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalClient"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    ' clID narrows the list; Me.client is not read.
                    .Parameters.AddWithValue("pClientID", clID)
                    rd = .ExecuteReader

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice

                    Do While rd.Read
                        ' Same row mapping as selectInvoiceList, narrowed to one client.
                        invoice = New clientinvoice(rd("invoiceid"), rd("invoiceamount"), New norrarix(rd("norrarixid"), , , New OceanMaster(, , , , rd("billoflading"), , , , , , , , , , , , , , rd("containernumber")), rd("housebilloflading"), , , , , , , , , rd("ContainerStatus")), New client(rd("clientid"), rd("clientname")), New User(rd("UserID")), rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), IIf(rd("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , rd("WithholdingTax"), New freightcurrency(rd("CurrencyId"), , , rd("CurrencySymbol")), , rd("DiscountAmount"), , , New clientcreditpayment(, rd("Credit")), , , , , rd("QtyInvoice"))
                        invoices.Add(invoice)
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If select2Cmd.Connection IsNot Nothing Then select2Cmd.Connection.Close()
            select2Cmd.Dispose()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Reads the amount due for the house in norrarix.norrarixid from checkCustomerPayment.
    ''' Example: rows returning 300 and then 120 give 120.
    ''' </summary>
    Public Function checkAmountDue() As Decimal
        Dim selInvCmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Dim amtDue As Decimal
        Try
            If connect() Then
                With selInvCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkCustomerPayment"
                    .Parameters.AddWithValue("phouseID", Me.norrarix.norrarixid)
                    rd = .ExecuteReader
                    Do While rd.Read
                        ' amtDue keeps the value from the last row. With no rows, or after an
                        ' exception that has been shown, the method returns 0. A result of 0
                        ' therefore covers no rows, a zero balance and a failure alike.
                        amtDue = rd("amountdue")
                    Loop
                    rd.Close()
                    Return amtDue
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Parameters are cleared before the command is disposed. This is the only method in
            ' the class that clears them.
            selInvCmd.Parameters.Clear()
            If selInvCmd.Connection IsNot Nothing Then selInvCmd.Connection.Close()
            selInvCmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Returns an Integer, not a Boolean. The result is 1 after the call or the skip, and 0 after
    ''' an exception. No Return follows the Try block, so when connect() returns False the result is
    ''' the Integer default, 0. Example: an id of -1 sends nothing and returns 1.
    ''' </summary>
    Public Function deleteclientinvoice() As Integer
        Dim deleteinvoicecmd As New MySqlCommand
        Try
            If connect() Then
                With deleteinvoicecmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoice"
                    If clientinvoiceid > 0 Then
                        .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                        .ExecuteNonQuery()
                    End If
                    ' When clientinvoiceid is 0 or less nothing is executed, yet 1 is still
                    ' returned. Only an exception gives 0.
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If deleteinvoicecmd.Connection IsNot Nothing Then deleteinvoicecmd.Connection.Close()
            deleteinvoicecmd.Dispose()
        End Try
    End Function
    Public Function deleteclientinvoiceTransport() As Integer
        Dim deleteinvoicecmd As New MySqlCommand
        Try
            If connect() Then
                With deleteinvoicecmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoiceTransport"
                    If clientinvoiceid > 0 Then
                        .Parameters.AddWithValue("pinvoiceid", clientinvoiceid)
                        .ExecuteNonQuery()
                    End If
                    ' Same rule as deleteclientinvoice: an id of 0 or less skips the call and
                    ' still returns 1.
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If deleteinvoicecmd.Connection IsNot Nothing Then deleteinvoicecmd.Connection.Close()
            deleteinvoicecmd.Dispose()
        End Try
    End Function
    'selectInvoiceListAsync
    Public Async Function selectInvoiceListAsync(ByVal adate1 As Date, ByVal adate2 As Date) As Task(Of ArrayList)


        ' Asynchronous form of selectInvoiceList, with the same procedure, parameters and row
        ' mapping. Because exceptions are caught inside, the Task completes with Nothing on
        ' failure instead of faulting.
        Dim select2Cmd As New MySqlCommand

        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select2Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    ' Only opening the reader is awaited. The rows are then read with the
                    ' synchronous Read, and Finally closes the connection after the await has
                    ' resumed.
                    rd = Await .ExecuteReaderAsync

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice

                    Do While rd.Read
                        ' Same row mapping as selectInvoiceList, so discount, credit and
                        ' QtyInvoice are filled.
                        invoice = New clientinvoice(rd("invoiceid"), rd("invoiceamount"), New norrarix(rd("norrarixid"), , , New OceanMaster(, , , , rd("billoflading"), , , , , , , , , , , , , , rd("containernumber")), rd("housebilloflading"), , , , , , , , , rd("ContainerStatus")), New client(rd("clientid"), rd("clientname")), New User(rd("UserID")), rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), IIf(rd("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , rd("WithholdingTax"), New freightcurrency(rd("CurrencyId"), , , rd("CurrencySymbol")), , rd("DiscountAmount"), , , New clientcreditpayment(, rd("Credit")), , , , , rd("QtyInvoice"))
                        invoices.Add(invoice)
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If select2Cmd.Connection IsNot Nothing Then select2Cmd.Connection.Close()
            select2Cmd.Dispose()

        End Try
        Return Nothing

    End Function

    'selectInvoiceListByStrAsync
    Public Async Function selectInvoiceListByStrAsync(ByVal srchStr As String) As Task(Of ArrayList)


        ' Passes the search text unchanged to selectInvoicesbyStr, so the matching is done by the
        ' procedure, not by this method.
        Dim select2Cmd As New MySqlCommand

        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select2Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyStr"
                    .Parameters.AddWithValue("pSrchStr", srchStr)


                    rd = Await .ExecuteReaderAsync

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice

                    Do While rd.Read
                        ' Unlike the interval lists, this one passes no discount. Discount is 0 on
                        ' these rows, so none of the computed amount properties is reduced by a
                        ' discount.
                        invoice = New clientinvoice(rd("invoiceid"), rd("invoiceamount"), New norrarix(rd("norrarixid"), , , New OceanMaster(, , , , rd("billoflading"), , , , , , , , , , , , , , rd("containernumber")), rd("housebilloflading"), , , , , , , , , rd("ContainerStatus")), New client(rd("clientid"), rd("clientname")), New User(rd("UserID")), rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), IIf(rd("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , rd("WithholdingTax"), New freightcurrency(rd("CurrencyId"), , , rd("CurrencySymbol")), , , , , New clientcreditpayment(, rd("Credit")), , , , , rd("QtyInvoice"))
                        invoices.Add(invoice)
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If select2Cmd.Connection IsNot Nothing Then select2Cmd.Connection.Close()
            select2Cmd.Dispose()

        End Try
        Return Nothing

    End Function

    Public Async Function selectPendingInvoices() As Task(Of ArrayList)


        ' Takes no filter; selectPendingInvoices decides which rows come back. The row mapping is
        ' the same as in selectInvoiceList.
        Dim select2Cmd As New MySqlCommand

        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With select2Cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingInvoices"


                    rd = Await .ExecuteReaderAsync

                    Dim invoices As New ArrayList
                    Dim invoice As clientinvoice

                    Do While rd.Read
                        invoice = New clientinvoice(rd("invoiceid"), rd("invoiceamount"), New norrarix(rd("norrarixid"), , , New OceanMaster(, , , , rd("billoflading"), , , , , , , , , , , , , , rd("containernumber")), rd("housebilloflading"), , , , , , , , , rd("ContainerStatus")), New client(rd("clientid"), rd("clientname")), New User(rd("UserID")), rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), IIf(rd("supplementary") = 0, "Invoice", "Supplementary"), , , , , , , rd("WithholdingTax"), New freightcurrency(rd("CurrencyId"), , , rd("CurrencySymbol")), , rd("DiscountAmount"), , , New clientcreditpayment(, rd("Credit")), , , , , rd("QtyInvoice"))
                        invoices.Add(invoice)
                    Loop
                    rd.Close()
                    Return invoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If select2Cmd.Connection IsNot Nothing Then select2Cmd.Connection.Close()
            select2Cmd.Dispose()

        End Try
        Return Nothing

    End Function


End Class
