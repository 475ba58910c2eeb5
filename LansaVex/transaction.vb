' Models one ledger transaction with a debit side and a credit side, and saves or loads it through
' MySQL stored procedures. A caller fills the properties (amount, date, description, account items
' or accounts, user, bank, numbers) through the constructor or the setters, then calls one write
' method, which copies those properties into procedure parameters and runs the procedure. The
' select methods instead run a reporting procedure and build a new transaction instance from each
' result row. Every database method first calls connect(), works on the shared connection _cn,
' shows any exception in a message box instead of throwing, and closes the connection in Finally.
' An instance shares one command object and one result list across its calls, so the order and
' repetition of calls on the same instance matter.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports MySql.Data.Types
''' <summary>
''' Plays two roles. As a value object it carries one transaction's data. As a gateway its methods
''' read that data for writes or fill a list with new instances for reads. Write methods return True
''' only after ExecuteNonQuery completes, and False after a caught exception or a failed connect().
''' </summary>
Public Class transaction
    Private _transactionID As Integer
    Private _transAmount As Decimal
    Private _transDate As Date
    Private _transDescription As String
    Private _DrAccountItem As accountItem
    Private _CrAccountItem As accountItem
    Private _User As User
    ''' <summary>
    ''' Holds whatever was passed in or set; it may be Nothing after a select that maps a null
    ''' column to Nothing.
    ''' </summary>
    Private _transNumber As String
    Private _bank As bank
    Private _receiptNumber As String
    ''' <summary>
    ''' Has no initializer, but the constructor always assigns it through TranStatus, so it is ""
    ''' unless a caller passes Nothing explicitly.
    ''' </summary>
    Private _Status As String
    ''' <summary>
    ''' Starts as "" so the upper-casing getter works before any mode is assigned.
    ''' </summary>
    Private _paymentmode As String = ""
    ''' <summary>
    ''' Set from the Checked column by SelectBankTransactionsChecked; the write methods take their
    ''' own chk argument instead of this field.
    ''' </summary>
    Private _checked As Boolean = False
    Public Property Checked() As Boolean
        Get
            Return _checked
        End Get

        Set(ByVal Value As Boolean)
            _checked = Value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased on both set and get, so "cash" and "CASH" are stored and sent the same way.
    ''' Assigning Nothing throws a NullReferenceException because the setter calls ToUpper.
    ''' </summary>
    Public Property PaymentMode() As String
        Get
            Return _paymentmode.ToUpper
        End Get

        Set(ByVal Value As String)
            _paymentmode = Value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Normalised to upper case like PaymentMode. It is set in the constructor but no database
    ''' method in this class sends it.
    ''' </summary>
    Public Property TranStatus() As String
        Get
            Return _Status.ToUpper
        End Get

        Set(ByVal Value As String)
            _Status = Value.ToUpper

        End Set
    End Property

    ''' <summary>
    ''' The getter upper-cases even when the constructor stored the raw argument, so callers always
    ''' see upper case. Deletetransaction and several writes send this value. If the stored value is
    ''' Nothing, reading it throws, so check rows loaded with a null number before reading.
    ''' </summary>
    Public Property transNumber() As String
        Get
            Return _transNumber.ToUpper
        End Get

        Set(ByVal Value As String)
            _transNumber = Value.ToUpper

        End Set
    End Property

    ''' <summary>
    ''' Zero when the constructor argument was omitted (Nothing for an Integer is 0).
    ''' Edittransaction and the posting methods identify the row by this value.
    ''' </summary>
    Public Property transactionID() As Integer
        Get
            Return _transactionID
        End Get
        Set(ByVal Value As Integer)
            _transactionID = Value
        End Set

    End Property
    ''' <summary>
    ''' When omitted in the constructor it keeps the default Date value, and the write methods send
    ''' it unchanged.
    ''' </summary>
    Public Property transDate() As Date
        Get
            Return _transDate
        End Get
        Set(ByVal Value As Date)
            _transDate = Value
        End Set

    End Property
    ''' <summary>
    ''' Select methods that pass Nothing for the amount leave it at 0, so rows from
    ''' Selecttransactions and SelectBankTransactionsChecked carry no amount.
    ''' </summary>
    Public Property transAmount() As Decimal
        Get
            Return _transAmount
        End Get
        Set(ByVal Value As Decimal)
            _transAmount = Value
        End Set

    End Property

    ''' <summary>
    ''' The constructor's default for the description is Nothing. Because the getter calls ToUpper,
    ''' an instance must be given a description before any write method reads this property.
    ''' </summary>
    Public Property transDescription() As String
        Get
            Return _transDescription.ToUpper
        End Get
        Set(ByVal Value As String)
            _transDescription = Value.ToUpper

        End Set

    End Property

    ''' <summary>
    ''' Write methods read DrAccountItem.Account.accountId and accountType, so both the item and its
    ''' Account must be set. A missing one raises an exception that the method catches, shows and
    ''' turns into False.
    ''' </summary>
    Public Property DrAccountItem() As accountItem
        Get
            Return _DrAccountItem
        End Get
        Set(ByVal Value As accountItem)
            _DrAccountItem = Value
        End Set

    End Property


    ''' <summary>
    ''' Mirrors DrAccountItem for the credit side, with the same requirement that Account is set
    ''' before any write.
    ''' </summary>
    Public Property CrAccountItem() As accountItem
        Get
            Return _CrAccountItem
        End Get
        Set(ByVal Value As accountItem)
            _CrAccountItem = Value
        End Set

    End Property

    ''' <summary>
    ''' Only AddtransactionPending, PostUnchecedToNextMonth and PostToNextMonth read bank.bankid.
    ''' The ledger selects fill it from the bankID and BankName columns.
    ''' </summary>
    Public Property bank() As bank
        Get
            Return _bank
        End Get
        Set(ByVal Value As bank)
            _bank = Value
        End Set

    End Property

    ''' <summary>
    ''' Most write methods send User.userid. PostToNextMonth does not read it, so User may be
    ''' Nothing there.
    ''' </summary>
    Public Property User() As User
        Get
            Return _User
        End Get
        Set(ByVal Value As User)
            _User = Value
        End Set

    End Property
    ''' <summary>
    ''' Not upper-cased, unlike the other text properties. Some procedures receive it as a receipt
    ''' number, AddtransactionBank sends it as pAccT, and the pending and posting methods send it as
    ''' pChequeNo.
    ''' </summary>
    Public Property receiptNumber() As String
        Get
            Return _receiptNumber
        End Get
        Set(ByVal Value As String)
            _receiptNumber = Value
        End Set

    End Property
    'Property added to resolve freight currency
    Public Property Currency As freightcurrency

    ''' <summary>
    ''' Read only by AdjustBankCashbook, which posts against whole accounts; every other write takes
    ''' the accounts from DrAccountItem.Account and CrAccountItem.Account.
    ''' </summary>
    Public Property DrAccount As account

    Public Property CrAccount As account

    ''' <summary>
    ''' Filled from the AccountNAme column by SelectVendorTransactions and not sent by any write
    ''' method.
    ''' </summary>
    Public Property AccountName As String
    ''' <summary>
    ''' Every select method passes its arguments by position, so reordering or inserting a parameter
    ''' here changes how every result row is mapped. Omitted numeric arguments become 0. Omitted
    ''' object arguments stay Nothing.
    ''' </summary>
    Sub New(Optional ByVal C_transactionID As Integer = Nothing, Optional ByVal C_transAmount As Decimal = Nothing, Optional ByVal C_transDate As Date = Nothing, _
            Optional ByVal C_transDescription As String = Nothing, Optional ByVal C_DrAccountItem As accountItem = Nothing, _
            Optional ByVal C_CrAccountItem As accountItem = Nothing, Optional ByVal C_User As User = Nothing, Optional ByVal C_transNumber As String = "", _
            Optional ByVal C_bank As bank = Nothing, Optional ByVal C_receiptNumber As String = "", Optional ByVal pStatus As String = "", _
            Optional ByVal pPaymentMode As String = "", Optional C_Checked As Boolean = False, _
            Optional pCurrency As freightcurrency = Nothing, Optional C_DrAccount As account = Nothing, Optional C_CrAccount As account = Nothing, _
            Optional ByVal C_AccountName As String = "")

        ' Assigns the field directly, so an explicit Nothing for a string is kept as is; the
        ' property getters then throw when it is read.
        _transactionID = C_transactionID
        _transAmount = C_transAmount
        _transDate = C_transDate
        _transDescription = C_transDescription
        ' Goes through the property setter, which stores the value unchanged, so this matches a
        ' direct field assignment.
        DrAccountItem = C_DrAccountItem
        CrAccountItem = C_CrAccountItem
        _User = C_User
        _transNumber = C_transNumber
        _bank = C_bank
        _receiptNumber = C_receiptNumber
        ' Goes through the setter, so the status and the payment mode are upper-cased here. An
        ' explicit Nothing for either argument would throw at this line.
        TranStatus = pStatus
        PaymentMode = pPaymentMode
        Checked = C_Checked
        ' Only SelectVendorTransactions supplies a currency; elsewhere it stays Nothing, and no
        ' write method reads it.
        Currency = pCurrency
        DrAccount = C_DrAccount
        CrAccount = C_CrAccount
        AccountName = C_AccountName

    End Sub
    ''' <summary>
    ''' Holds the reader of the most recent query on this instance. Select methods close it after
    ''' their loop ends normally.
    ''' </summary>
    Dim _Rd As MySqlDataReader
    ''' <summary>
    ''' All database methods except AdjustBankCashbook reuse this one command; each one that adds
    ''' parameters clears them first. The write methods dispose it in Finally. The select and delete
    ''' methods only close its connection.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Kept at instance level. Every select method appends to this same list and returns it, so two
    ''' selects on one instance return the rows of both. For example, 3 ledger rows followed by 2
    ''' vendor rows gives a list of 5. Use a fresh instance per query to get one result set.
    ''' </summary>
    Dim ArrList As New ArrayList
    ''' <summary>
    ''' Inserts a transaction through the Addtransaction procedure, sending both account items in
    ''' full plus the currency id and exchange rate passed in. It returns False when connect() fails
    ''' or any step throws.
    ''' </summary>
    Public Function Addtransaction(ByVal curId As Integer, ByVal curRate As Decimal) As Boolean

        Try
            ' When connect() returns False, no command is built and execution falls through to the
            ' final Return False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Addtransaction"
                    ' Clears parameters left by an earlier call on the shared command, so the
                    ' procedure gets only the names added below.
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    ' Each side needs its item and the item's Account, and the user must be set. A
                    ' Nothing here raises an exception that the Catch below turns into False.
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("puserid", User.userid)
                    ' The currency values come from the arguments, not from the Currency property,
                    ' so callers must pass them even when Currency is set.
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    .Parameters.AddWithValue("pErate", curRate)


                    .ExecuteNonQuery()

                    ' Returning inside Try still runs Finally first, so the connection is closed
                    ' and the command disposed on success as well.
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Errors reach the user only through this message box; the caller sees False.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs on every path. It empties the parameters, closes the connection if one was
            ' assigned, and disposes the shared command that later calls on this instance will
            ' reuse.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        ' Reached only when connect() returned False.
        Return False
    End Function
    ''' <summary>
    ''' Same flow and parameter set as the currency overload of Addtransaction, minus currency and
    ''' rate, but it calls addFreighttransaction; the Currency property is not sent.
    ''' </summary>
    Public Function AddFreighttransaction() As Boolean

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addFreighttransaction"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("puserid", User.userid)


                    ' A failure from the procedure becomes an exception caught below; no row count
                    ' is checked, so True means only that no exception was raised.
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Posts a transfer between two banks through AdjustBankCashbook. It uses a command created for
    ''' this call, so it neither clears nor disposes the shared _cm. The bank ids are Int16, so any
    ''' value above 32767 cannot be passed.
    ''' </summary>
    Public Function AdjustBankCashbook(ByVal bankidDr As Int16, ByVal bankidCr As Int16, ByVal CurId As Integer, ByVal Ref As String, ByVal CurRate As Decimal) As Boolean
        Dim cm As New MySqlCommand

        ' These two values are built but nothing in the method reads them.
        Dim cultureInfo As New CultureInfo("en-US", False)
        Dim texInfo As TextInfo = cultureInfo.TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AdjustBankCashbook"

                    ' The amount and date come from the instance. The reference, bank ids,
                    ' currency and rate come from the arguments.
                    .Parameters.AddWithValue("pamountpaid", transAmount)
                    .Parameters.AddWithValue("pdatepaid", transDate)
                    .Parameters.AddWithValue("puserid", User.userid)
                    .Parameters.AddWithValue("pbankIDDr", bankidDr)
                    .Parameters.AddWithValue("pbankIDCr", bankidCr)
                    .Parameters.AddWithValue("pRef", Ref)
                    ' Takes the sides from DrAccount and CrAccount rather than from the account
                    ' items, so those two properties must be set before calling.
                    .Parameters.AddWithValue("pDrAccountID", DrAccount.accountId)
                    ' Both item IDs are sent as 0; only the account fields below identify each
                    ' side.
                    .Parameters.AddWithValue("pDrAccountItemID", 0)
                    .Parameters.AddWithValue("pDrAccountType", DrAccount.accountType)
                    .Parameters.AddWithValue("pDrAccountName", DrAccount.accountName)
                    .Parameters.AddWithValue("pCrAccountID", CrAccount.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", 0)
                    .Parameters.AddWithValue("pCrAccountType", CrAccount.accountType)
                    .Parameters.AddWithValue("pCrAccountName", CrAccount.accountName)
                    .Parameters.AddWithValue("pCurrencyId", CurId)
                    .Parameters.AddWithValue("pExChangeRate", CurRate)


                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Closes and disposes only the local command; the shared command and its parameters
            ' are left as they were.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Calls the Addtransaction procedure through ExecuteReader and returns the lgID it reports.
    ''' The values sent come from the instance properties (amount, date, description, both item IDs,
    ''' user, transNumber, receiptNumber), not from the arguments.
    ''' </summary>
    Public Function Addtransaction(ByVal uid As Integer, ByVal DrAccountID As Integer, ByVal DrAccountItemID As Int16, _
                                   ByVal DrAccountName As String, ByVal DracctType As String, _
                                   ByVal CrAccountID As Integer, ByVal CrAccountItemID As Int16, _
                                   ByVal CrAccountName As String, ByVal CracctType As String) As Integer
        Dim lgid As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Addtransaction"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("PtransAmount", transAmount)
                    .Parameters.AddWithValue("PtransDate", transDate)
                    .Parameters.AddWithValue("PtransDescription", transDescription)
                    .Parameters.AddWithValue("PtransactionDrAccountItemID", DrAccountItem.AccountItemId)
                    ' The credit item's id is sent under the name PtransactionDestLocationID.
                    .Parameters.AddWithValue("PtransactionDestLocationID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("Puserid", User.userid)
                    .Parameters.AddWithValue("PtransNumber", transNumber)
                    .Parameters.AddWithValue("PreceiptNumber", receiptNumber)

                    ' The procedure must return a result set with an lgID column; reading a
                    ' missing column throws and the method returns 0.
                    _Rd = .ExecuteReader

                    ' Each row overwrites lgid, so the last row wins. For example, if rows with
                    ' lgID 41 and 42 come back, 42 is returned. With no rows the default 0 is
                    ' returned.
                    While _Rd.Read
                        lgid = _Rd("lgID")
                    End While
                    Return lgid

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A caught error also yields 0, so callers cannot tell a failure apart from a result
            ' with no rows.
            Return 0
        Finally

            ' Only closes the connection and disposes the command; parameters stay until the next
            ' method clears them.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Loads every row of the Selecttransaction procedure into new transaction instances, with no
    ''' filter. Rows carry an id, date, description, both items, user, number and receipt; the
    ''' amount is left at 0.
    ''' </summary>
    Public Function Selecttransactions() As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Selecttransaction"
                    .Parameters.Clear()

                    ' The reader is opened on the shared command; Parameters.Clear above ensures
                    ' no parameters from an earlier call are sent.
                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            ' A null Destination becomes Nothing before it reaches the credit
                            ' accountItem. IIf evaluates both branches, which is harmless here
                            ' because reading a null column returns DBNull.Value rather than
                            ' throwing. A null transNumber or receiptNumber column is not mapped
                            ' and would fail the conversion.
                            _trans = New transaction(_Rd("transactionID"), Nothing, _Rd("transDate"),
                                                    _Rd("transDescription"),
                                                     New accountItem(Nothing, _Rd("DrAccountItem"), "", Nothing, Nothing, ""),
                                                     New accountItem(Nothing, IIf(_Rd("Destination") Is DBNull.Value, Nothing, _Rd("Destination")), "", Nothing, Nothing, ""),
                                                    New User(_Rd("userid")),
                                                    _Rd("transNumber"),
                                                     Nothing, _Rd("receiptNumber"))
                            ' Appends to the instance-level list, so rows from earlier selects on
                            ' this instance stay in front.
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        ' Returns the shared list object itself, not a copy; later selects on this
                        ' instance add to the list the caller already holds.
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            ' After an error the list may hold the rows read so far, but the method returns
            ' Nothing.
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Returned after an error or a failed connect(); callers must test for Nothing, whereas an
        ' empty result still returns the (possibly empty) list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the GeneralLedger procedure for the range pdate1 to pdate2. Each row fills amount,
    ''' date, both sides with their names and Dr/Cr values, and a bank from bankID and BankName.
    ''' </summary>
    Public Function Selecttransactions(ByVal pdate1 As Date, ByVal pdate2 As Date) As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "GeneralLedger"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdateFrom", pdate1)
                    .Parameters.AddWithValue("pdateTo", pdate2)

                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            ' Columns are converted implicitly into typed constructor parameters.
                            ' A null AmountPaid or DatePaid therefore throws, is caught, and the
                            ' method returns Nothing.
                            _trans = New transaction(_Rd("transactionID"), _Rd("AmountPaid"), _Rd("DatePaid"),
                                                     _Rd("transactionDescription"),
                                                     New accountItem(Nothing, _Rd("DrName"), "", _Rd("Dr"), Nothing, ""),
                                                     New accountItem(Nothing, _Rd("CrName"), "", _Rd("Cr"), Nothing, ""),
                                                     New User(Nothing),
                                                      _Rd("transactionNumber"),
                                                      New bank(_Rd("bankID"), _Rd("BankName")), _Rd("receiptNumber"))
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads selectVendorTransactionsByPeriod for one vendor and date range, adding payment mode, a
    ''' currency that carries only its symbol, and the account name to each row.
    ''' </summary>
    Public Function SelectVendorTransactions(ByVal vendId As Integer, ByVal pdate1 As Date, ByVal pdate2 As Date) As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVendorTransactionsByPeriod"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdateFrom", pdate1)
                    .Parameters.AddWithValue("pdateTo", pdate2)
                    .Parameters.AddWithValue("pVendorId", vendId)

                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            ' Both account items are Nothing, so an instance from this list cannot
                            ' be passed to any write method that reads DrAccountItem or
                            ' CrAccountItem until they are set. Status is "" and Checked is False.
                            _trans = New transaction(_Rd("transactionID"), _Rd("AmountPaid"), _Rd("DatePaid"),
                                                     _Rd("transactionDescription"), Nothing, Nothing,
                                                      New User(Nothing),
                                                      _Rd("transactionNumber"),
                                                      Nothing, _Rd("receiptNumber"), "", _Rd("Paymentmode"), False, New freightcurrency(Nothing, "", Nothing, _Rd("CurrencySymbol")), Nothing, Nothing,
                                                      _Rd("AccountNAme"))
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Ledger for all banks over a date range through GeneralLedgerBank. The mapping is identical
    ''' to the GeneralLedger overload.
    ''' </summary>
    Public Function SelecttransactionsBank(ByVal pdate1 As Date, ByVal pdate2 As Date) As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure


                    .CommandText = "GeneralLedgerBank"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdateFrom", pdate1)
                    .Parameters.AddWithValue("pdateTo", pdate2)


                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            _trans = New transaction(_Rd("transactionID"), _Rd("AmountPaid"), _Rd("DatePaid"),
                                                     _Rd("transactionDescription"),
                                                     New accountItem(Nothing, _Rd("DrName"), "", _Rd("Dr"), Nothing, ""),
                                                     New accountItem(Nothing, _Rd("CrName"), "", _Rd("Cr"), Nothing, ""),
                                                     New User(Nothing),
                                                      _Rd("transactionNumber"),
                                                      New bank(_Rd("bankID"), _Rd("BankName")), _Rd("receiptNumber"))
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as the two-argument overload, but GeneralLedgerByBank limits the rows to the
    ''' bank given by BnkID, an Int16 bounded at 32767.
    ''' </summary>
    Public Function SelecttransactionsBank(ByVal pdate1 As Date, ByVal pdate2 As Date, ByVal BnkID As Int16) As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure


                    .CommandText = "GeneralLedgerByBank"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdateFrom", pdate1)
                    .Parameters.AddWithValue("pdateTo", pdate2)
                    .Parameters.AddWithValue("pBankID", BnkID)

                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            _trans = New transaction(_Rd("transactionID"), _Rd("AmountPaid"), _Rd("DatePaid"),
                                                     _Rd("transactionDescription"),
                                                     New accountItem(Nothing, _Rd("DrName"), "", _Rd("Dr"), Nothing, ""),
                                                     New accountItem(Nothing, _Rd("CrName"), "", _Rd("Cr"), Nothing, ""),
                                                     New User(Nothing),
                                                           _Rd("transactionNumber"),
                                                      New bank(_Rd("bankID"), _Rd("BankName")), _Rd("receiptNumber"))
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the same Selecttransaction procedure as the parameterless overload, but sends an
    ''' employee id and a date range.
    ''' </summary>
    Public Function Selecttransactions(ByVal d1 As Date, ByVal d2 As Date, ByVal empid As Integer) As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Selecttransaction"
                    .Parameters.Clear()
                    ' Parameter names must match the procedure's declared names; this overload
                    ' sends PemployeeID, PtransDate1 and PtransDate2.
                    .Parameters.AddWithValue("PemployeeID", empid)

                    .Parameters.AddWithValue("PtransDate1", d1)
                    .Parameters.AddWithValue("PtransDate2", d2)

                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            _trans = New transaction(_Rd("transactionID"), Nothing, _Rd("transDate"),
                                                    _Rd("transDescription"),
                                                     New accountItem(Nothing, _Rd("DrAccountItem"), "", Nothing, Nothing, ""),
                                                     New accountItem(Nothing, IIf(_Rd("Destination") Is DBNull.Value, Nothing, _Rd("Destination")), "", Nothing, Nothing, ""),
                                                     New User(_Rd("userid")),
                                                     IIf(_Rd("transNumber") Is DBNull.Value, Nothing, _Rd("transNumber")),
                                                     Nothing, _Rd("receiptNumber"))
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes through Deletetransactions, keyed only by the upper-cased transNumber, so that
    ''' property must be set first. It returns True when the procedure runs without error, even if
    ''' nothing matched.
    ''' </summary>
    Public Function Deletetransaction() As Boolean
        Dim transID As Integer = 0
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Deletetransactions"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("PTransactionNumber", transNumber)

                    ' ExecuteNonQuery's affected-row count is ignored.
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Loads a bank's transactions for reconciliation through GeneralLedgerByBankReconTrans,
    ''' carrying each row's Checked flag.
    ''' </summary>
    Public Function SelectBankTransactionsChecked(ByVal pdate1 As Date, ByVal pdate2 As Date, ByVal BnkID As Int16) As ArrayList
        Dim _trans As transaction
        Try
            If connect() Then
                With _cm

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure


                    .CommandText = "GeneralLedgerByBankReconTrans"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdateFrom", pdate1)
                    .Parameters.AddWithValue("pdateTo", pdate2)
                    .Parameters.AddWithValue("pBankID", BnkID)

                    _Rd = .ExecuteReader()
                    With _Rd
                        Do While .Read

                            ' Receipt, status and payment mode are given "", and Checked comes
                            ' from the column in the thirteenth position. The amount is left at 0
                            ' and the bank at Nothing.
                            _trans = New transaction(_Rd("TransactionID"), Nothing, _Rd("DatePaid"),
                                                     _Rd("TransactionDescription"),
                                                     New accountItem(Nothing, _Rd("DrName"), "", _Rd("Dr"), Nothing, ""),
                                                     New accountItem(Nothing, _Rd("CrName"), "", _Rd("Cr"), Nothing, ""),
                                                     New User(Nothing),
                                                           _Rd("transactionNumber"),
                                                      Nothing, "", "", "", _Rd("Checked"))
                            ArrList.Add(_trans)
                        Loop
                        _Rd.Close()
                        Return ArrList
                    End With

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row identified by transactionID with the instance's amount, date, description,
    ''' number and receipt.
    ''' </summary>
    Public Function Edittransaction() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Edittransaction"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("PtransactionID", transactionID)
                    .Parameters.AddWithValue("PtransAmount", transAmount)
                    .Parameters.AddWithValue("PtransDate", transDate)
                    .Parameters.AddWithValue("PtransDescription", transDescription)
                    .Parameters.AddWithValue("PtransNumber", transNumber)
                    .Parameters.AddWithValue("PreceiptNumber", receiptNumber)

                    ' Any error goes to the Catch below; the Finally then disposes the shared
                    ' command without clearing its parameters, which the next method clears before
                    ' use.
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ' Nothing in a Boolean function converts to False, so a failed edit or connect() returns
        ' False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends both account items plus the two bank ids to UpdateTransactionBank; the transaction
    ''' number and user must be set.
    ''' </summary>
    Public Function AddtransactionBank(ByVal Drbankid As Integer, ByVal Crbankid As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateTransactionBank"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pTransNo", transNumber)
                    .Parameters.AddWithValue("puserid", User.userid)
                    .Parameters.AddWithValue("pDrbankid", Drbankid)
                    .Parameters.AddWithValue("pCrbankid", Crbankid)
                    ' receiptNumber travels as pAccT here, not as a receipt.
                    .Parameters.AddWithValue("pAccT", receiptNumber)


                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Clears the parameters, closes the connection and disposes the shared command on
            ' every path.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function
    ''' <summary>
    ''' Records a pending transaction with payment mode, bank, cheque number, transaction type and a
    ''' checked flag, through AddtransactionPending.
    ''' </summary>
    Public Function AddtransactionPending(ByVal AccTDrCr As String, _
                                          ByVal TransactionType As String, ByVal chk As Boolean) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddtransactionPending"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pTransNo", transNumber)
                    .Parameters.AddWithValue("pPaymentmode", PaymentMode)
                    .Parameters.AddWithValue("puserid", User.userid)
                    ' Requires the bank property to be set, unlike AddtransactionBank, which takes
                    ' bank ids as arguments.
                    .Parameters.AddWithValue("pBankid", bank.bankid)
                    .Parameters.AddWithValue("pAccT", AccTDrCr)
                    ' receiptNumber is sent as the cheque number.
                    .Parameters.AddWithValue("pChequeNo", receiptNumber)
                    .Parameters.AddWithValue("pTransactionType", TransactionType)
                    ' The flag comes from chk, not from the instance's Checked property.
                    .Parameters.AddWithValue("pChecked", chk)
                    ' Sends the existing transactionID, so the instance should come from a select
                    ' that filled it. It is 0 when never set.
                    .Parameters.AddWithValue("pTransactionID", transactionID)


                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Sends the same twenty parameters as AddtransactionPending, but to PostUncheckedToNextMonth.
    ''' The procedure name differs in spelling from the method name and from PostUncheckToNextMonth,
    ''' which is a separate procedure.
    ''' </summary>
    Public Function PostUnchecedToNextMonth(ByVal AccTDrCr As String, ByVal TransactionType As String, ByVal chk As Boolean) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "PostUncheckedToNextMonth"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pTransNo", transNumber)
                    .Parameters.AddWithValue("pPaymentmode", PaymentMode)
                    .Parameters.AddWithValue("puserid", User.userid)
                    ' Needs bank set, as in AddtransactionPending.
                    .Parameters.AddWithValue("pBankid", bank.bankid)
                    .Parameters.AddWithValue("pAccT", AccTDrCr)
                    .Parameters.AddWithValue("pChequeNo", receiptNumber)
                    .Parameters.AddWithValue("pTransactionType", TransactionType)
                    .Parameters.AddWithValue("pChecked", chk)
                    .Parameters.AddWithValue("pTransactionID", transactionID)

                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Same as PostUnchecedToNextMonth but calls PostToNextMonth and sends no user id, so User may
    ''' be Nothing.
    ''' </summary>
    Public Function PostToNextMonth(ByVal AccTDrCr As String, ByVal TransactionType As String, ByVal chk As Boolean) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "PostToNextMonth"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pTransNo", transNumber)
                    .Parameters.AddWithValue("pPaymentmode", PaymentMode)
                    ' The bank still comes from the bank property and must be set.
                    .Parameters.AddWithValue("pBankid", bank.bankid)
                    .Parameters.AddWithValue("pAccT", AccTDrCr)
                    .Parameters.AddWithValue("pChequeNo", receiptNumber)
                    .Parameters.AddWithValue("pTransactionType", TransactionType)
                    .Parameters.AddWithValue("pChecked", chk)
                    .Parameters.AddWithValue("pTransactionID", transactionID)


                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Calls PostUncheckToNextMonth and takes the debit and credit bank ids as arguments instead of
    ''' reading the bank property, so bank may be Nothing here.
    ''' </summary>
    Public Function PostUncheckToNextMonth(ByVal Drbankid As Integer, ByVal Crbankid As Integer, ByVal AccTDrCr As String, ByVal TransactionType As String, ByVal chk As Boolean) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "PostUncheckToNextMonth"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("ptransAmount", transAmount)
                    .Parameters.AddWithValue("ptransDate", transDate)
                    .Parameters.AddWithValue("ptransDescription", transDescription)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountName", DrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pDrAccountType", DrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountItem.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccountItem.AccountItemName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountItem.Account.accountType)
                    .Parameters.AddWithValue("pTransNo", transNumber)
                    .Parameters.AddWithValue("pPaymentmode", PaymentMode)
                    .Parameters.AddWithValue("puserid", User.userid)
                    ' These replace the single pBankid sent by the other posting methods.
                    .Parameters.AddWithValue("pDrbankid", Drbankid)
                    .Parameters.AddWithValue("pCrbankid", Crbankid)
                    .Parameters.AddWithValue("pAccT", AccTDrCr)
                    .Parameters.AddWithValue("pChequeNo", receiptNumber)
                    .Parameters.AddWithValue("pTransactionType", TransactionType)
                    .Parameters.AddWithValue("pChecked", chk)
                    .Parameters.AddWithValue("pTransactionID", transactionID)


                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Same cleanup as the other write methods: parameters cleared, connection closed,
            ' shared command disposed.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try
        Return False
    End Function

End Class
