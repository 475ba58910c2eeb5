' Represents one client payment in memory and moves it to and from a MySQL database through stored
' procedures and one text query. Every data method follows the same path: connect() must return
' True, the command is bound to _cn, and fields of this object and of its related User,
' clientinvoice, chequenumber, client and freightcurrency objects are copied into named
' parameters. The Finally block then closes the connection and disposes the command. Write methods
' report success as True, 1 or a returned number, and failure as False or 0. Read methods turn
' each row into a new clientpaymentmade and return an ArrayList, or Nothing on failure. Before
' calling a method, set every related object it reads, since a missing one raises an exception
' that the method catches.
Imports MySql.Data.MySqlClient
''' <summary>
''' One customer payment, plus the stored procedure calls that save, edit, delete and list payments.
''' Each call opens through connect(), runs one command on _cn and closes it in Finally. The class
''' is marked Serializable, so every field type held here (User, chequenumber, clientinvoice,
''' norrarix, freightcurrency, client) must itself be serializable for binary serialization to
''' succeed.
''' </summary>
<Serializable()> Public Class clientpaymentmade
    ''' <summary>
    ''' Database key of the payment. editclientpaymentDate, editamountpaid and deleteclientpayment
    ''' use it to pick the row, and a payment built with no arguments carries 0.
    ''' </summary>
    Private _clientpaymentid As Integer
    ''' <summary>
    ''' Money values are Decimal so amounts stay exact. balance is only filled from query rows; no
    ''' write method sends it.
    ''' </summary>
    Private _amountpaid, _amountdue, _balance As Decimal
    ''' <summary>
    ''' Left at the Date default when the constructor gets no date, and sent unchanged as pdatepaid
    ''' by the writers that use it.
    ''' </summary>
    Private _datepaid As Date
    ''' <summary>
    ''' Most writers send only userdetail.userid, so the User needs little more than its id.
    ''' addclientWithHoldingTax takes the user from invoice.user instead.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Sent as ppaymentmode by the first addclientpayment overload, addclientTransportpayment,
    ''' addclientcreditNote, PaymentOnAccount and editamountpaid; the other writers ignore it.
    ''' </summary>
    Private _paymode As String
    ''' <summary>
    ''' Writers read cheque.Number, and only the first addclientpayment overload also sends
    ''' cheque.Bank. The cheque object must exist for those writers even when no cheque was used.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Most writers need invoice.clientinvoiceid. addclientWithHoldingTax, PaymentOnAccount and
    ''' selectclientpayment reach further, into invoice.client.clientid.
    ''' </summary>
    Private _invoice As clientinvoice
    ''' <summary>
    ''' Sent as the previous-deposit parameter by both addclientpayment overloads and
    ''' addclientcreditNote. AccountInvoiceUpdates passes its own pHseCredit argument in that slot
    ''' instead.
    ''' </summary>
    Private _depositpayment As Decimal
    ''' <summary>
    ''' Sent only by the first addclientpayment overload, as pCashSave.
    ''' </summary>
    Private _cashSave As String
    Private _notes As String
    ''' <summary>
    ''' Sent under three different parameter names: pWith_holdingTax by the first addclientpayment
    ''' overload, pWithholdingAmount by addMultiInvoicepayment and pWithHoldingTax by
    ''' addWithholdingTax.
    ''' </summary>
    Private _withholdingtax As Decimal
    Public Property clientpaymentid As Integer
        Get
            Return _clientpaymentid
        End Get
        Set(value As Integer)
            _clientpaymentid = value
        End Set
    End Property

    Public Property amountpaid As Decimal
        Get
            Return _amountpaid
        End Get
        Set(value As Decimal)
            _amountpaid = value
        End Set
    End Property

    Public Property amountdue As Decimal
        Get
            Return _amountdue
        End Get
        Set(value As Decimal)
            _amountdue = value
        End Set
    End Property

    Public Property depositpayment As Decimal
        Get
            Return _depositpayment
        End Get
        Set(value As Decimal)
            _depositpayment = value
        End Set
    End Property


    Public Property balance As Decimal
        Get
            Return _balance
        End Get
        Set(value As Decimal)
            _balance = value
        End Set
    End Property

    Public Property WithHoldingTax As Decimal
        Get
            Return _withholdingtax
        End Get
        Set(value As Decimal)
            _withholdingtax = value
        End Set
    End Property

    Public Property datepaid As Date
        Get
            Return _datepaid
        End Get
        Set(value As Date)
            _datepaid = value
        End Set
    End Property


    Public Property userdetail As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property


    Public Property paymentmode As String
        Get
            Return _paymode
        End Get
        Set(value As String)
            _paymode = value
        End Set
    End Property


    Public Property cheque As chequenumber
        Get
            Return _cheque
        End Get
        Set(value As chequenumber)
            _cheque = value
        End Set
    End Property

    Public Property invoice As clientinvoice
        Get
            Return _invoice
        End Get
        Set(value As clientinvoice)
            _invoice = value
        End Set
    End Property


    Public Property cashSave As String
        Get
            Return _cashSave
        End Get
        Set(value As String)
            _cashSave = value
        End Set
    End Property

    Public Property Notes As String
        Get
            Return _notes
        End Get
        Set(value As String)
            _notes = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional so each reader can pass just the columns it has, mostly by
    ''' position. Amount due comes second and amount paid third, so positional calls must keep that
    ''' order or the two values swap. Object arguments default to Nothing, so a payment built from
    ''' an id alone has no user, cheque, invoice, currency or client. Any writer that reads one of
    ''' them then fails inside its Try and returns its failure value. Passing Nothing for a Decimal
    ''' or Integer argument gives 0.
    ''' </summary>
    Public Sub New(
                   Optional ByVal pclientpaymentid As Integer = 0,
                   Optional ByVal pamountdue As Decimal = 0,
                   Optional ByVal pamountpaid As Decimal = 0,
                   Optional ByVal pbalance As Decimal = 0,
                   Optional ByVal pdatepaid As Date = Nothing,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal ppaymentmode As String = "",
                   Optional ByVal pcheque As chequenumber = Nothing,
                   Optional ByVal pinvoice As clientinvoice = Nothing,
                   Optional ByVal pdepositpayment As Decimal = 0,
                   Optional ByVal pcashSave As String = "",
                   Optional ByVal pNotes As String = "", Optional ByVal pWithHoldingTax As Decimal = 0,
                   Optional ByVal pReceiptNumber As String = "", Optional ByVal pHouse As norrarix = Nothing,
                   Optional ByVal pTransNo As String = "", Optional ByVal pCurrency As freightcurrency = Nothing,
                   Optional pClient As client = Nothing,
                   Optional ByVal pTransype As String = "")

        ' Values go through the property setters, which store them as given; nothing is checked or
        ' trimmed here.
        clientpaymentid = pclientpaymentid
        amountpaid = pamountpaid
        balance = pbalance
        datepaid = pdatepaid
        userdetail = puser
        paymentmode = ppaymentmode
        cheque = pcheque
        invoice = pinvoice
        amountdue = pamountdue
        depositpayment = pdepositpayment
        cashSave = pcashSave
        Notes = pNotes
        WithHoldingTax = pWithHoldingTax
        ' These six targets are the auto-properties declared near the end of the class.
        Receiptnumber = pReceiptNumber
        House = pHouse
        TransNo = pTransNo
        Currency = pCurrency
        Client = pClient
        Transype = pTransype
    End Sub

    ''' <summary>
    ''' Saves a payment through addclientpayment2, passing the bank choice for cheque and cash as
    ''' two Short flags. Returns True once ExecuteNonQuery raises no error, whatever the number of
    ''' affected rows. Returns False when connect() fails or any exception occurs, including a
    ''' Nothing userdetail, invoice or cheque.
    ''' </summary>
    Public Function addclientpayment(bankIntoCheque As Short, bankIntoCash As Short) As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() returns False nothing inside runs, cmd.Connection stays Nothing, and
            ' control falls through to the final Return False.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter names added below must match the parameter names of the stored
                    ' procedure, so renaming one here requires the same rename in the procedure.
                    .CommandText = "addclientpayment2"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("ppaymentmode", Me.paymentmode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("pBank", Me.cheque.Bank)
                    .Parameters.AddWithValue("pPrevdeposit", Me.depositpayment)
                    .Parameters.AddWithValue("pCashSave", Me.cashSave)
                    .Parameters.AddWithValue("pbankIntoCheque", bankIntoCheque)
                    .Parameters.AddWithValue("pbankIntoCash", bankIntoCash)
                    .Parameters.AddWithValue("pNotes", Me.Notes)
                    .Parameters.AddWithValue("pWith_holdingTax", Me.WithHoldingTax)
                    .ExecuteNonQuery()
                    ' Return inside Try still runs the Finally block, so the connection is closed
                    ' before the caller sees True.
                    Return True
                End With

            End If
        Catch ex As Exception
            ' The error is shown to the user in a message box and then turned into False, so
            ' callers get no exception to handle.
            MsgBox(ex.Message)
            Return False
        Finally
            ' The check skips Close when connect() failed, because Connection is only assigned
            ' after a successful connect().
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False.
        Return False
    End Function
    ''' <summary>
    ''' Second overload, sent to the procedure addclientpayment. Besides the payment it passes a
    ''' debit account, a second debit account with the _dep suffix, a credit account, two currency
    ''' ids and two exchange rates, all from the caller. The bank comes as an argument while the
    ''' cheque still supplies its number, so cheque must be set.
    ''' </summary>
    Public Function addclientpayment(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String,
                                    CrAccID As Integer, CrAccItemID As Integer, CraccType As String, CraccName As String, CurId As Integer,
                                     DrAccID_dep As Integer, DrAccItemID_dep As Integer, DraccType_dep As String, accName_dep As String,
                                     DrCurId As Integer, DrCurRate As Decimal, CrCurRate As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientpayment"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pNotes", Me.Notes)

                    ' Each account is described by four values (id, item id, type and name), sent
                    ' as separate parameters for the debit, deposit-debit and credit sides.
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

                    ' pPrevDeposit comes from this object's depositpayment, not from an argument.
                    .Parameters.AddWithValue("pPrevDeposit", Me.depositpayment)
                    .Parameters.AddWithValue("pDrAccountID_dep", DrAccID_dep)
                    .Parameters.AddWithValue("pDrAccountItemID_dep", DrAccItemID_dep)
                    .Parameters.AddWithValue("pDrAccountType_dep", DraccType_dep)
                    .Parameters.AddWithValue("pAccountName_dep", accName_dep)

                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)

                    .Parameters.AddWithValue("pCurrencyId", CurId)
                    .Parameters.AddWithValue("pDrCurrencyId", DrCurId)
                    ' The signature lists DrCurRate before CrCurRate, but each is bound by name,
                    ' so CrCurRate lands in pCrExChangeRate and DrCurRate in pDrExChangeRate.
                    .Parameters.AddWithValue("pCrExChangeRate", CrCurRate)
                    .Parameters.AddWithValue("pDrExChangeRate", DrCurRate)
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
        Return False
    End Function
    ''' <summary>
    ''' Saves a payment through addclientPaymentUpdateMultiInvoices1, taking the transaction number
    ''' from TransNo and the currency id and exchange rate from Currency, so both must be set first.
    ''' A Nothing Currency makes the call show a message and return False. WithHoldingTax is sent as
    ''' pWithholdingAmount.
    ''' </summary>
    Public Function addMultiInvoicepayment() As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientPaymentUpdateMultiInvoices1"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("pTransNo", Me.TransNo)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pCurrencyId", Me.Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pWithholdingAmount", Me.WithHoldingTax)
                    .Parameters.AddWithValue("pExchangeRate", Me.Currency.exchangerate)
                    .Parameters.AddWithValue("pNotes", Me.Notes)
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
        Return False
    End Function
    ''' <summary>
    ''' Posts a payment against a client with caller-supplied debit and credit accounts and currency
    ''' data. The client is identified through Client.clientid rather than an invoice. Returns the
    ''' transaction number that the procedure writes to its pTransNo output parameter; 0 means
    ''' connect() failed or an exception was shown.
    ''' </summary>
    Public Function addclientMultiDrCrAccounts(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String,
                                    CrAccID As Integer, CrAccItemID As Integer, CraccType As String, CraccName As String, CurId As Integer,
                                     DrCurId As Integer, DrCurRate As Decimal, CrCurRate As Decimal) As Integer
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientpaymentMultiDrCrAccounts1"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pClientid", Me.Client.clientid)
                    .Parameters.AddWithValue("pchequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pNotes", Me.Notes)

                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)

                    .Parameters.AddWithValue("pCurrencyId", CurId)
                    .Parameters.AddWithValue("pDrCurrencyId", DrCurId)
                    .Parameters.AddWithValue("pCrExChangeRate", CrCurRate)
                    .Parameters.AddWithValue("pDrExChangeRate", DrCurRate)
                    ' The output parameter must be added before ExecuteNonQuery; its Value is
                    ' filled by the procedure once the call completes.
                    Dim param As New MySqlParameter("pTransNo", MySqlDbType.Int32)
                    param.Direction = ParameterDirection.Output
                    .Parameters.Add(param)
                    ' After this call param.Value holds the procedure's pTransNo: for example 57
                    ' makes the method return 57. If the procedure leaves it NULL, converting
                    ' DBNull throws, the Catch shows the message and the method returns 0.
                    .ExecuteNonQuery()
                    'return transNo
                    Return Convert.ToInt32(param.Value)
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Saves a transport payment through addClientTransportPayment with one debit and one credit
    ''' account from the caller. Unlike the second addclientpayment overload it sends the payment
    ''' mode, and no deposit, currency or exchange-rate data.
    ''' </summary>
    Public Function addclientTransportpayment(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String,
                                   CrAccID As Integer, CrAccItemID As Integer, CraccType As String, CraccName As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientTransportPayment"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("ppaymentmode", Me.paymentmode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pNotes", Me.Notes)

                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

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
        Return False
    End Function

    ''' <summary>
    ''' Records a credit note through addclientcreditnote using only this object's amounts, date,
    ''' mode, user, invoice, previous deposit and notes. No cheque or bank is read, so cheque may be
    ''' Nothing here.
    ''' </summary>
    Public Function addclientcreditNote() As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcreditnote"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("ppaymentmode", Me.paymentmode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pPrevdeposit", Me.depositpayment)
                    .Parameters.AddWithValue("pNotes", Me.Notes)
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
        Return False
    End Function
    ''' <summary>
    ''' Records a withholding-tax payment through addClientWHTPayment. Client and user both come
    ''' from the invoice object, not from userdetail or Client, so invoice.client and invoice.user
    ''' must be set.
    ''' </summary>
    Public Function addclientWithHoldingTax() As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addClientWHTPayment"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("pclientid", Me.invoice.client.clientid)
                    .Parameters.AddWithValue("puserid", Me.invoice.user.userid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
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
        Return False
    End Function
    ''' <summary>
    ''' Applies withholding tax for a client through applyInvoiceWithHoldingTaxMulti. The debit
    ''' account goes in the parameters suffixed DWHT and the credit account in the plain ones. The
    ''' client comes from Client and the user from userdetail. transNo is taken as Decimal and
    ''' passed as is.
    ''' </summary>
    Public Function addclientWithHoldingTaxMulti(DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String,
                                     CrAccID As Integer, CrAccItemID As Integer, CraccType As String, CraccName As String, CurId As Integer,
                                     DrCurId As Integer, DrCurRate As Decimal, transNo As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyInvoiceWithHoldingTaxMulti"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("pclientid", Me.Client.clientid)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pDrAccountIDDWHT", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemIDDWHT", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountTypeDWHT", DraccType)
                    .Parameters.AddWithValue("pDrAccountNameDWHT", accName)

                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)

                    .Parameters.AddWithValue("pCurrencyId", CurId)
                    .Parameters.AddWithValue("pTransNo", transNo)
                    .Parameters.AddWithValue("pDrExChangeRate", DrCurRate)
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
        Return False
    End Function
    ''' <summary>
    ''' Posts an invoice update through addclientAccountInvoiceUpdatesNew. The cheque number,
    ''' transaction number and previous-deposit amount come from arguments rather than from cheque
    ''' or depositpayment, and pGenCredit is 0 when omitted. If connect() returns False the function
    ''' reaches its end without a Return and yields False, the Boolean default.
    ''' </summary>
    Public Function AccountInvoiceUpdates(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String, trnsNo As Integer, chqNo As String,
                                   pHseCredit As Decimal, Optional pGenCredit As Decimal = 0) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientAccountInvoiceUpdatesNew"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pUserID", Me.userdetail.userid)

                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pTransNo", trnsNo)
                    .Parameters.AddWithValue("pchequeNumber", chqNo)
                    ' datepaid and Notes without Me still refer to this object's properties.
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pPrevDeposit", pHseCredit)
                    .Parameters.AddWithValue("pNotes", Notes)
                    .Parameters.AddWithValue("pGenCredit", pGenCredit)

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
    ''' Posts a deposit balance through addDepositclientPaymentBalance for the client whose id the
    ''' caller passes, with one debit and one credit account and a currency id. From this object
    ''' only amountpaid, userdetail and datepaid are read. A failed connect() yields False as the
    ''' Boolean default.
    ''' </summary>
    Public Function DepositBalanceUpdates(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String, chqNo As String,
                                   vClientID As Integer, curId As Integer, CrAccID As Integer, CrAccItemID As Integer, CraccType As String, CraccName As String) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addDepositclientPaymentBalance"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pClientID", vClientID)
                    .Parameters.AddWithValue("pUserID", Me.userdetail.userid)

                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pchequeNumber", chqNo)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pCurrencyId", curId)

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
    ''' Shorter overload that calls a different procedure, addclientAccountInvoiceUpdates, with only
    ''' amount, invoice, user and transaction number.
    ''' </summary>
    Public Function AccountInvoiceUpdates(trnsNo As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientAccountInvoiceUpdates"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pUserID", Me.userdetail.userid)
                    .Parameters.AddWithValue("pTransNo", trnsNo)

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
    ''' Records a payment on account through addclientAccountpayment. No invoice id is sent, yet the
    ''' client id is read from invoice.client, so an invoice object holding a client is still
    ''' required. A Nothing invoice ends in a message and False.
    ''' </summary>
    Public Function PaymentOnAccount(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, accName As String, trnsNo As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientAccountpayment"
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .Parameters.AddWithValue("pamountdue", Me.amountdue)
                    .Parameters.AddWithValue("ppaymentmode", Me.paymentmode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pchequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("pNotes", Me.Notes)
                    .Parameters.AddWithValue("pclientid", Me.invoice.client.clientid)

                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pTransNo", trnsNo)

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
    ''' Sends only WithHoldingTax to addWithHoldingTax; no id of a payment, invoice or client goes
    ''' with it.
    ''' </summary>
    Public Function addWithholdingTax() As Boolean
        Dim cmd As New MySqlCommand
        Dim info As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addWithHoldingTax"
                    .Parameters.AddWithValue("pWithHoldingTax", Me.WithHoldingTax)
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
        Return False
    End Function
    ''' <summary>
    ''' Text search over the clientpayments table. The argument is search text, not SQL: it is split
    ''' into words, each word becomes one parameter, and a row matches when any word appears in
    ''' amountpaid, paymentmode or clientname. Only clientpaymentid is read from each row, so the
    ''' results carry ids and default values for everything else. Any exception is swallowed and
    ''' Nothing is returned.
    ''' </summary>
    Public Function searchclientpayment(ByVal sql As String) As ArrayList
        Dim strSQL As String
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' strOr starts empty so the first word's group has no leading separator.
                    ' strAnd is reset per word so each group starts with a bare condition.
                    Dim strOr As String = ""
                    Dim strAnd As String = ""
                    strSQL = ""

                    ' Field names are fixed here and concatenated into the SQL; only the user's
                    ' words go through parameters.
                    Dim SearchFields As String() = New String() _
                    {"amountpaid", "paymentmode", "clientname"}

                    ' Extra spaces are dropped. Only an empty text yields an empty word, whose
                    ' pattern %% matches every non-null value in the three fields.
                    Dim SearchValues As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                    Dim paramIndex As Integer = 0
                    For Each value As String In SearchValues
                        strSQL += strOr
                        strAnd = ""
                        For Each field In SearchFields
                            strSQL += strAnd
                            ' All three fields of one word share the same parameter name, so one
                            ' value is bound per word. For the text cash 500 the body becomes
                            ' amountpaid like @search0 or paymentmode like @search0 or clientname
                            ' like @search0) or (amountpaid like @search1 or paymentmode like
                            ' @search1 or clientname like @search1.
                            strSQL += field & " like @search" & paramIndex
                            strAnd = " or "
                        Next
                        ' The word is wrapped in % for a contains match; % or _ typed by the user
                        ' remain LIKE wildcards.
                        .Parameters.AddWithValue("@search" & paramIndex, "%" & value & "%")
                        paramIndex += 1
                        strOr = ") or ("
                    Next

                    ' The outer (( and )) balance the ) or ( separators. Two words give where
                    ' ((... @search0) or (... @search1)), and one word gives where ((...
                    ' @search0)).
                    strSQL = "select * from clientpayments where ((" & strSQL & "))"

                    .CommandText = strSQL
                    .CommandType = CommandType.Text
                    Dim arlist As New ArrayList
                    Dim pd As clientpaymentmade
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only the id column is read; dr.Item returns Object and is converted to
                        ' the Integer argument at run time.
                        pd = New clientpaymentmade(dr.Item("clientpaymentid"))
                        'insert the details in arraylist
                        arlist.Add(pd)
                    End While
                    'close the database connection
                    dr.Close()
                    Return arlist
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists payments of the client in invoice.client through selectclientpayments. Each payment is
    ''' rebuilt with its user, cheque and full invoice, including the invoice's house record, client
    ''' and user. chequeid, number and invoicenotes may be NULL and are replaced by 0, empty and
    ''' empty. A NULL in any other column read here raises a conversion error, which is swallowed
    ''' and makes the method return Nothing.
    ''' </summary>
    Public Function selectclientpayment() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientpayments"
                    .Parameters.AddWithValue("pclientid", Me.invoice.client.clientid)
                    dr = .ExecuteReader
                    Dim arlist As New ArrayList
                    Dim il As clientpaymentmade
                    While dr.Read
                        ' IIf evaluates both branches before choosing, which is harmless here
                        ' because both only read the current row. The final 0 sets the deposit of
                        ' every listed payment.
                        il = New clientpaymentmade(dr.Item("paymentid"), dr.Item("paymentamountdue"), dr.Item("amountpaid"), dr.Item("balance"), dr.Item("datepaid"), New User(dr.Item("paymentuserid")), dr.Item("paymentmode"), New chequenumber(IIf(dr.Item("chequeid") Is DBNull.Value, "0", dr.Item("chequeid")), IIf(dr.Item("number") Is DBNull.Value, "", dr.Item("number"))), New clientinvoice(dr.Item("invoiceid"), dr.Item("invoiceamount"), New norrarix(dr.Item("norrarixid"), , , , dr.Item("housebilloflading")), New client(dr.Item("clientid")), New User(dr.Item("invoiceuserid")), dr.Item("invoicenumber"), dr.Item("invoicedate"), IIf(dr.Item("invoicenotes") Is DBNull.Value, "", dr.Item("invoicenotes")), dr.Item("invoicestatus"), dr.Item("totalamountpaid"), dr.Item("amountdue")), 0)
                        'insert the details in arraylist
                        arlist.Add(il)
                    End While
                    'close the database connection
                    dr.Close()
                    Return arlist
                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectchequepaymentdetails without parameters and returns payments holding only
    ''' clientpaymentid; failures return Nothing without a message.
    ''' </summary>
    Public Function selectchequepaymentdetails() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    dr = .ExecuteReader
                    Dim arlist As New ArrayList
                    Dim il As clientpaymentmade
                    While dr.Read
                        il = New clientpaymentmade(dr.Item("clientpaymentid"))
                        arlist.Add(il)
                    End While
                    'close the database connection
                    dr.Close()
                    Return arlist
                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the with_holdingtax values that checkWHT gives for invoice.clientinvoiceid, one per
    ''' row. NULL becomes the Integer 0 while other rows keep the column's own type. Two rows of
    ''' 150.00 and NULL give a list of 150.00 and 0 of different types, so convert before adding
    ''' them up.
    ''' </summary>
    Public Function checkWHT() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkWHT"
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    dr = .ExecuteReader
                    Dim arlist As New ArrayList
                    While dr.Read
                        'insert the details in arraylist
                        arlist.Add(IIf(dr.Item("with_holdingtax") Is DBNull.Value, 0, dr.Item("with_holdingtax")))
                    End While
                    'close the database connection
                    dr.Close()
                    Return arlist
                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads every invoiceid from invoiceids and keeps only the last row read, since each row
    ''' replaces il. With no rows it returns a payment with id 0 and no invoice; Nothing comes back
    ''' only on failure. Without ORDER BY the database decides which row is last.
    ''' </summary>
    Public Function selectinvoiceid() As clientpaymentmade
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoiceid from invoiceids"
                    dr = .ExecuteReader
                    Dim il As New clientpaymentmade(0)
                    While dr.Read
                        il = New clientpaymentmade(0, , , , , , , , New clientinvoice(dr.Item("invoiceid")))
                    End While
                    'close the database connection
                    dr.Close()
                    Return il
                End With

            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Calls editclientpaymentinvoice with invoice.clientinvoiceid and returns the affected-row
    ''' count converted to Boolean: 0 becomes False and any other count True. Exceptions are
    ''' swallowed and give False.
    ''' </summary>
    Public Function Enterinvoiceid() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientpaymentinvoice"
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.clientinvoiceid)
                    Return .ExecuteNonQuery
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Changes the stored date of the payment named by clientpaymentid to datepaid. Errors return
    ''' False with no message, and a failed connect() yields False as the Boolean default.
    ''' </summary>
    Public Function editclientpaymentDate() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientpaymentmadeDate"
                    .Parameters.AddWithValue("ppaymentid", Me.clientpaymentid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Rewrites the amount, payment mode, user and date of the payment named by clientpaymentid
    ''' through editamountpaid. Errors are shown and return False, and a failed connect() yields the
    ''' Boolean default False.
    ''' </summary>
    Public Function editamountpaid() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("pclientpaymentid", Me.clientpaymentid)
                    .Parameters.AddWithValue("pamountpaid", Me.amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", Me.paymentmode)
                    .Parameters.AddWithValue("puserid", Me.userdetail.userid)
                    .Parameters.AddWithValue("pdatepaid", Me.datepaid)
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
    ''' Deletes the payment named by clientpaymentid and returns 1 on success and 0 on failure, as
    ''' an Integer rather than a Boolean. The error message box uses the exclamation icon and an
    ''' empty title.
    ''' </summary>
    Public Function deleteclientpayment() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientpayment"
                    .Parameters.AddWithValue("ppaymentid", Me.clientpaymentid)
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
        Return 0
    End Function

    ''' <summary>
    ''' Calls the procedure selectPaymentList with pmonth and pyear as strings; selectPaymentList
    ''' below calls the same procedure name with pdatefrom and pdateto. No column here is guarded
    ''' against DBNull, so one NULL among the columns read makes the conversion throw, the message
    ''' is shown and Nothing is returned.
    ''' </summary>
    Public Function selectPaymentList1(ByVal month As String, ByVal year As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    Dim pc As clientpaymentmade
                    While dr.Read
                        ' invoicetype is passed to the invoice as one more trailing argument,
                        ' which the other list readers do not read.
                        pc = New clientpaymentmade(dr.Item("clientpaymentid"), dr.Item("paymentamountdue"), dr.Item("amountpaid"), dr.Item("balance"), dr.Item("datepaid"), dr.Item("paymentuserid"), dr.Item("paymentmode"), New chequenumber(dr.Item("chequeid"), dr.Item("number")), New clientinvoice(dr.Item("invoiceid"), dr.Item("invoiceamount"), New norrarix(dr.Item("norrarixid"), , , , dr.Item("housebilloflading")), New client(dr.Item("clientid")), New User(dr.Item("userid")), dr.Item("invoicenumber"), dr.Item("invoicedate"), dr.Item("notes"), dr.Item("invoicestatus"), dr.Item("totalamountpaid"), dr.Item("amountdue"), dr.Item("invoicetype")))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' Lists payments dated between datefrom and dateto. Each row fills notes, withholding tax,
    ''' receipt number, a currency holding only its symbol, and a client with id, name, address and
    ''' number. The invoice gets the house bill of lading through a norrarix, plus the payment
    ''' transaction number. House stays Nothing and TransNo empty. NULL is handled only for
    ''' chequeid, number and invoicenotes.
    ''' </summary>
    Public Function selectPaymentList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    Dim pc As clientpaymentmade
                    While dr.Read
                        ' Position matters. After the invoice come deposit (left at 0), cashSave,
                        ' Notes, WithHoldingTax, ReceiptNumber, House, TransNo, Currency and
                        ' Client, in the constructor's order.
                        pc = New clientpaymentmade(dr.Item("paymentid"), dr.Item("paymentamountdue"), dr.Item("amountpaid"), dr.Item("balance"), dr.Item("datepaid"), New User(dr.Item("paymentuserid")), dr.Item("paymentmode"), New chequenumber(IIf(dr.Item("chequeid") Is DBNull.Value, "0", dr.Item("chequeid")), IIf(dr.Item("number") Is DBNull.Value, "", dr.Item("number"))), New clientinvoice(dr.Item("invoiceid"), dr.Item("invoiceamount"), New norrarix(, , , , dr.Item("housebilloflading")), , New User(0), dr.Item("invoicenumber"), dr.Item("invoicedate"), IIf(dr.Item("invoicenotes") Is DBNull.Value, "", dr.Item("invoicenotes")), dr.Item("invoicestatus"), dr.Item("totalamountpaid"), dr.Item("amountdue"), , , , , , , , , , , , , , , , , , dr.Item("PaymentTransNo")), , "", dr.Item("Notes"), dr.Item("WithholdingTax"), dr.Item("ReceiptNumber"), Nothing, "", New freightcurrency(Nothing, "", Nothing, dr.Item("CurrencySymbol"), Nothing, Nothing), New client(dr.Item("clientid"), dr.Item("clientname"), dr.Item("clientaddress"), , , , , , , dr.Item("clientnumber")))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' Same row mapping as selectPaymentList, but the rows come from selectpaymentlistBySearch with
    ''' pSrch passed unchanged. On failure the shown message gets No Records appended and Nothing is
    ''' returned.
    ''' </summary>
    Public Function selectPaymentBySearch(pSrch As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpaymentlistBySearch"
                    .Parameters.AddWithValue("pSearch", pSrch)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    Dim pc As clientpaymentmade
                    While dr.Read
                        pc = New clientpaymentmade(dr.Item("paymentid"), dr.Item("paymentamountdue"), dr.Item("amountpaid"), dr.Item("balance"), dr.Item("datepaid"), New User(dr.Item("paymentuserid")), dr.Item("paymentmode"), New chequenumber(IIf(dr.Item("chequeid") Is DBNull.Value, "0", dr.Item("chequeid")), IIf(dr.Item("number") Is DBNull.Value, "", dr.Item("number"))), New clientinvoice(dr.Item("invoiceid"), dr.Item("invoiceamount"), New norrarix(, , , , dr.Item("housebilloflading")), , New User(0), dr.Item("invoicenumber"), dr.Item("invoicedate"), IIf(dr.Item("invoicenotes") Is DBNull.Value, "", dr.Item("invoicenotes")), dr.Item("invoicestatus"), dr.Item("totalamountpaid"), dr.Item("amountdue"), , , , , , , , , , , , , , , , , , dr.Item("PaymentTransNo")), , "", dr.Item("Notes"), dr.Item("WithholdingTax"), dr.Item("ReceiptNumber"), Nothing, "", New freightcurrency(Nothing, "", Nothing, dr.Item("CurrencySymbol"), Nothing, Nothing), New client(dr.Item("clientid"), dr.Item("clientname"), dr.Item("clientaddress"), , , , , , , dr.Item("clientnumber")))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message & " No Records")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Transport variant of selectPaymentList. The invoice carries a LogBook with its id,
    ''' destination and bill of lading instead of a norrarix, and the cheque carries only its
    ''' number. Currency stays Nothing, so callers must not read Currency from these results.
    ''' </summary>
    Public Function selectPaymentListTransport(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentListTransport"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    Dim pc As clientpaymentmade
                    While dr.Read
                        pc = New clientpaymentmade(dr.Item("paymentid"), dr.Item("paymentamountdue"), dr.Item("amountpaid"), dr.Item("balance"), dr.Item("datepaid"), New User(dr.Item("paymentuserid")), dr.Item("paymentmode"), New chequenumber(, IIf(dr.Item("number") Is DBNull.Value, "", dr.Item("number"))), New clientinvoice(dr.Item("invoiceid"), dr.Item("invoiceamount"), , , New User(dr.Item("invoiceuserid")), dr.Item("invoicenumber"), dr.Item("invoicedate"), IIf(dr.Item("invoicenotes") Is DBNull.Value, "", dr.Item("invoicenotes")), dr.Item("invoicestatus"), dr.Item("totalamountpaid"), dr.Item("amountdue"), , , , New LogBook(dr.Item("LogId"), , , , , , , New destination(, dr.Item("Destination")), , , dr.Item("Billoflading")), , , , , , , , , , , , , , dr.Item("PaymentTransNo")), , "", dr.Item("Notes"), dr.Item("WithholdingTax"), dr.Item("ReceiptNumber"), Nothing, "", Nothing, New client(dr.Item("clientid"), dr.Item("clientname"), dr.Item("clientaddress"), , , , , , , dr.Item("clientnumber")))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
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
    ''' Auto-properties set by the constructor. TransNo and Currency are sent by
    ''' addMultiInvoicepayment, and Client by addclientMultiDrCrAccounts and
    ''' addclientWithHoldingTaxMulti. Receiptnumber, House and Transype are filled by readers and
    ''' sent by no writer.
    ''' </summary>
    Public Property Receiptnumber As String

    Public Property House As norrarix

    Public Property TransNo As String

    Public Property Transype As String

    Public Property Currency As freightcurrency

    Public Property Client As client
    ''' <summary>
    ''' Lists all transactions of the client in Client through SelectTransactionsByClient. The
    ''' reader is opened with ExecuteReaderAsync, but rows are then read with the synchronous Read.
    ''' TransactionType lands in Transype, and the receipt number goes onto both the payment and its
    ''' invoice. The connection is closed in Finally after the awaited call, and any exception makes
    ''' the task's result Nothing without a message.
    ''' </summary>
    Public Async Function SelectTransactionsByClientAsync() As Task(Of ArrayList)
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectTransactionsByClient"
                    ' Client must be set before the call; a Nothing Client throws here and the
                    ' task returns Nothing.
                    .Parameters.AddWithValue("pClientId", Client.clientid)
                    Dim dr As MySqlDataReader = Await .ExecuteReaderAsync
                    Dim list As New ArrayList
                    Dim pc As clientpaymentmade
                    While dr.Read
                        ' Passing Nothing for the id, amount due, balance, deposit and withholding
                        ' tax gives 0 for each, so only the columns named here carry data.
                        pc = New clientpaymentmade(Nothing, Nothing, dr.Item("amountpaid"), Nothing, dr.Item("datepaid"), New User(Nothing, dr.Item("fullname")), "", Nothing, New clientinvoice(Nothing, , , New client(dr.Item("clientid")), , dr.Item("receiptnumber")), Nothing, "", dr.Item("Notes"), Nothing, dr.Item("ReceiptNumber"), New norrarix(dr.Item("houseID"), , , , dr.Item("HouseBillofLading")), dr.Item("TransNo"), New freightcurrency(Nothing, "", Nothing, dr.Item("CurrencySymbol")), New client(dr.Item("ClientId")), dr.Item("TransactionType"))
                        list.Add(pc)
                    End While
                    dr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
End Class
