' Represents one ledger account and also acts as the data-access layer for accounts, running MySQL
' stored procedures and a few plain SQL queries over the shared connection _cn once connect()
' succeeds. The writers (add_account, edit_account, deleteaccount, CreateSubAccount,
' AddOpeningBalances) send this instance's fields or their own arguments and return True when no
' exception occurred. Most readers turn each row into a new account, or into an accountItem whose
' parent is an account, and return an untyped ArrayList: Nothing after an error or a failed
' connection, and an empty list when nothing matches. Several methods take this instance's
' accountId, accountCategory or Currency as inputs, so a caller fills those before the call. Each
' database call builds its own command, and its Finally closes the connection and disposes that
' command, so the connection is not held open between calls.
Imports System.Globalization
Imports MySql.Data.MySqlClient
''' <summary>
''' Holds one ledger account, with the database calls that read and write it. It is also used as a
''' row for transaction history (see the Dr/Cr fields). Binary serialization walks every field, so
''' accountcategory and freightcurrency must also be serializable for it to succeed.
''' </summary>
<Serializable()>
Public Class account
    Inherits accountItem
    ''' <summary>
    ''' The key that edit_account, deleteaccount and both transaction readers send to pick the row.
    ''' It is 0 on new account() and in every row built by the transaction readers, because they
    ''' pass 0 for the id.
    ''' </summary>
    Private _accountId As Int32
    Private _accountName As String
    Private _accountType As String
    ''' <summary>
    ''' add_account, edit_account and AddOpeningBalances send this as paccountBalance. Objects from
    ''' the transaction readers hold the row's balance column here, not an account total, so what it
    ''' means depends on which reader built the object.
    ''' </summary>
    Private _accountBalance As Decimal
    ''' <summary>
    ''' Nothing unless a caller or a reader sets it. The list readers build it from the row's
    ''' accountCategoryid and an empty string only. SelectAccountItemList and the bank-account
    ''' readers leave it Nothing, and edit_account, add_account, AddOpeningBalances and
    ''' selectCategoryAccount then fail on it.
    ''' </summary>
    Private _accountCategory As accountcategory
    ''' <summary>
    ''' May be Nothing. Several readers leave it unset, and AccountComboCurrency reads it.
    ''' </summary>
    Public Property Currency As freightcurrency
    Public Property accountId() As Int32
        Get
            Return _accountId
        End Get
        Set(ByVal value As Int32)
            _accountId = value
        End Set
    End Property
    Public Property accountName() As String
        Get
            Return _accountName
        End Get
        Set(ByVal value As String)
            _accountName = value
        End Set
    End Property
    Public Property accountType() As String
        Get
            Return _accountType
        End Get
        Set(ByVal value As String)
            _accountType = value
        End Set
    End Property
    ''' <summary>
    ''' add_account and edit_account send this as psubaccountType. Among the readers only
    ''' selectaccounts(curid) fills it, so an account loaded any other way and passed to
    ''' edit_account writes "" over the stored value.
    ''' </summary>
    Public Property SubAccountType As String

    Public Property accountBalance() As Decimal
        Get
            Return _accountBalance
        End Get
        Set(ByVal value As Decimal)
            _accountBalance = value
        End Set
    End Property
    Public Property accountCategory As accountcategory
        Get
            Return _accountCategory
        End Get
        Set(value As accountcategory)
            _accountCategory = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only by selectaccounts(curid) and selectaccounts(curid, accId). The other readers
    ''' leave it "", which add_account and edit_account then send unchanged.
    ''' </summary>
    Public Property AccountNumber As String
    ''' <summary>
    ''' Also carries TransactionDescription in rows from the two transaction readers, so its meaning
    ''' depends on which reader created the object.
    ''' </summary>
    Public Property AccountDescription As String
    ''' <summary>
    ''' DrBalance, CrBalance, AccountDate, DrName and CrName are filled only by the transaction
    ''' readers. Account-list readers leave them at 0, Date.MinValue and "".
    ''' </summary>
    Public Property DrBalance As Decimal
    Public Property CrBalance As Decimal
    Public Property AccountDate As Date
    Public Property DrName As String
    Public Property CrName As String

    ''' <summary>
    ''' Puts the type before the name, e.g. type "Asset" and name "Cash" give "Asset : Cash".
    ''' </summary>
    Public ReadOnly Property AccountNameCombo As String
        Get
            ' VB string concatenation treats a Nothing String as empty, so this never throws. For
            ' example, type Nothing and name "Cash" give " : Cash".
            Return accountType + " : " + accountName
        End Get
    End Property
    ''' <summary>
    ''' Puts the name before the type, then a space and the currency symbol, e.g. "Cash : Asset $".
    ''' Currency must not be Nothing.
    ''' </summary>
    Public ReadOnly Property AccountComboCurrency As String
        Get
            ' Currency is set by SelectOnlyAccounts, all three selectaccounts overloads, and
            ' SelectAccountItemList when its result has a CurrencyId column. Objects from
            ' selectCategoryAccount, SelectIncomeAccount and the other category-only readers have
            ' no Currency, so reading this property on them raises NullReferenceException.
            Return accountName + " : " + accountType + " " + Currency.currencysymbol
        End Get
    End Property
    ''' <summary>
    ''' Plain concatenation with no separator, e.g. DrName "Bank" and CrName "Sales" give
    ''' "BankSales".
    ''' </summary>
    Public ReadOnly Property JoinedAccountName As String
        Get
            ' The transaction readers fill both names through CStr, so neither is Nothing there.
            ' For objects from the list readers both stay "" and the result is "".
            Return DrName + CrName
        End Get
    End Property
    ''' <summary>
    ''' Every argument is optional. New account() therefore yields id 0, empty strings, zero
    ''' balances, Nothing category and currency, and an AccountDate of Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal paccountId As Int32 = 0, Optional ByVal paccountName As String = "",
                   Optional ByVal paccountType As String = "",
                   Optional ByVal paccountBalance As Decimal = 0,
                   Optional ByVal paccountCategory As accountcategory = Nothing,
                   Optional ByVal pCurrency As freightcurrency = Nothing,
                   Optional ByVal pAccountNumber As String = "",
                   Optional ByVal pDescription As String = "",
                   Optional ByVal pDrBalance As Decimal = 0D,
                   Optional ByVal pCrBalance As Decimal = 0D,
                   Optional ByVal pAccountDate As Date = Nothing, Optional ByVal pDrName As String = "", Optional ByVal pCrName As String = "", Optional ByVal pSubAccountType As String = "")
        ' Most readers pass arguments by position (id, name, type, balance, category, currency,
        ' number, description, Dr, Cr, date, DrName, CrName). Inserting a new optional parameter
        ' before the end shifts those calls. selectaccounts(curid) passes pSubAccountType by name,
        ' so that parameter name must not change.
        _accountId = paccountId
        _accountType = paccountType
        SubAccountType = pSubAccountType
        _accountBalance = paccountBalance
        _accountName = paccountName
        _accountCategory = paccountCategory
        Currency = pCurrency
        AccountNumber = pAccountNumber
        AccountDescription = pDescription
        DrBalance = pDrBalance
        CrBalance = pCrBalance
        AccountDate = pAccountDate
        DrName = pDrName
        CrName = pCrName
    End Sub

    ''' <summary>
    ''' Inserts this instance through addaccount. accountCategory and Currency must be set: a
    ''' Nothing in either throws inside the Try, the message is shown and False is returned. No
    ''' accountId is sent; edit_account is the call that passes one.
    ''' </summary>
    Function add_account() As Boolean
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        ' One command per call. Its Connection is set to _cn only after connect() succeeds, and
        ' the Finally test relies on that: when the connection was never assigned, Finally only
        ' disposes.
        Dim dbcmd As New MySqlCommand
        Try
            ' When connect() returns False nothing is sent, no message is shown, and execution
            ' falls to the final Return False.
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addaccount"
                    ' With CommandType.StoredProcedure, each parameter name here must equal the
                    ' procedure's parameter name. Renaming either side breaks the call.
                    .Parameters.AddWithValue("paccountCategoryid", accountCategory.accountcategoryid)
                    .Parameters.AddWithValue("paccountType", accountType)
                    .Parameters.AddWithValue("psubaccountType", SubAccountType)
                    .Parameters.AddWithValue("paccountName", accountName)
                    .Parameters.AddWithValue("paccountBalance", accountBalance)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pAccountNumber", AccountNumber)
                    .Parameters.AddWithValue("pAccountDescription", AccountDescription)

                    ' Runs the insert. The new row's id is not read back, so this instance's
                    ' accountId keeps what it held before, 0 for a new account(), until the
                    ' account is read again.
                    .ExecuteNonQuery()
                End With
                ' True only means the procedure ran without an error. The row count from
                ' ExecuteNonQuery is not checked.
                Return True
            End If
        Catch ex As Exception
            ' The message box is the only report of the error; the caller sees just False.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after every Return inside the Try as well, so the connection, if one was
            ' assigned, is closed and the command disposed on each call.
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached only when connect() returned False, because every path inside the Try returns.
        Return False
    End Function
    ''' <summary>
    ''' Returns account objects whose category holds only its id and whose currency holds only its
    ''' id and symbol. An error yields Nothing; no rows yields an empty list.
    ''' </summary>
    Public Function SelectOnlyAccounts() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            ' A failed connect() skips straight to Return Nothing with no message, so the caller
            ' gets the same result as after an error.
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOnlyAccounts"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' The category's second argument is left empty and the currency's other
                        ' fields are "" and 0.0. Callers must not rely on anything beyond the ids
                        ' and symbol.
                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""),
                                                                             New freightcurrency(CInt(rdr.Item("CurrencyId")), "", 0.0, rdr.Item("CurrencySymbol"))
                                                   )
                        slist.Add(Acc)
                    End While
                    ' Closing the reader before Return frees the connection. Finally closes the
                    ' connection afterwards.
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after a caught error or a failed connection. Callers must test for Nothing
        ' before looping, since an empty result comes back as an empty list instead.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns True once the procedure runs. An error is shown and returns False.
    ''' </summary>
    Public Function CreateSubAccount(accId As Integer, SubAccId As Integer) As Boolean
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        ' Both ids go straight to the procedure. Nothing here checks that they exist or differ;
        ' any such check happens in the procedure, and a failure it raises arrives as an
        ' exception.
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CreateSubAccount"
                    .Parameters.AddWithValue("pAccountId", accId)
                    .Parameters.AddWithValue("pSubAccountId", SubAccId)
                    ' Any error raised by the procedure is caught below, shown in a message box,
                    ' and turned into False.
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached only when connect() returned False.
        Return False
    End Function
    ''' <summary>
    ''' Returns accountItem objects, not account objects. Each parent account carries only id, name,
    ''' type and balance, with no category or currency.
    ''' </summary>
    Public Function selectBankAccountAccounts(curId As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBankAccountAccount"
                    ' curId filters by currency. SelectCheckingAccount runs the same procedure
                    ' with the same parameter, so both depend on its column list.
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' Item fields come from the accountItem... columns and parent fields from
                        ' the account... columns, so the procedure must return both sets. A
                        ' missing column or a DBNull that cannot convert throws, and the whole
                        ' call returns Nothing after the message.
                        Dim aItem As New accountItem(rdr.Item("accountItemId"),
                                                     rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                     rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                                                        rdr.Item("accountBalance"))
                                                     )
                        slist.Add(aItem)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection; no rows gives an empty list instead.
        Return Nothing

    End Function
    ''' <summary>
    ''' Updates the row picked by accountId with every field of this instance. Any field left at its
    ''' constructor default overwrites the stored value, so load the account fully before editing.
    ''' The preconditions are the same as for add_account.
    ''' </summary>
    Public Function edit_account() As Boolean
        Dim dbcmd As New MySqlCommand

        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editaccount"
                    ' accountCategory and Currency are both dereferenced while the parameters are
                    ' built, so a Nothing in either stops the update before anything reaches the
                    ' database.
                    .Parameters.AddWithValue("paccountCategoryid", accountCategory.accountcategoryid)
                    .Parameters.AddWithValue("paccountType", accountType)
                    .Parameters.AddWithValue("psubaccountType", SubAccountType)
                    .Parameters.AddWithValue("paccountName", accountName)
                    .Parameters.AddWithValue("paccountBalance", accountBalance)
                    ' accountId picks the row to update. An id that matches nothing still returns
                    ' True, because the affected row count is not checked.
                    .Parameters.AddWithValue("paccountid", accountId)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pAccountNumber", AccountNumber)
                    .Parameters.AddWithValue("pAccountDescription", AccountDescription)
                    .ExecuteNonQuery()
                End With
                ' True means only that no exception occurred, not that a row changed.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes by accountId only. A failure returns False without a message, so the caller must
    ''' report it.
    ''' </summary>
    Public Function deleteaccount() As Boolean
        ' When connect() fails, control reaches End Function with no Return, so the result is
        ' Boolean's default False, the same value an error gives.
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteaccount"
                    ' Only accountId is sent and every other field is ignored, so new
                    ' account(5).deleteaccount() is enough to delete the row with id 5.
                    .Parameters.AddWithValue("paccountid", accountId)
                    .ExecuteNonQuery()
                End With
                ' True only says the procedure ran; a missing id still returns True because the
                ' row count is not read.
                Return True
            End If
        Catch ex As Exception

            Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try


    End Function
    ''' <summary>
    ''' Reads the journal lines of this instance's account, so accountId must be set before the
    ''' call. Errors are discarded without a message and the caller gets Nothing. A DBNull in
    ''' balance, Dr, Cr, datepaid, DrName or CrName makes its conversion throw, so one such row
    ''' drops the whole list.
    ''' </summary>
    Public Function SelectChartAccountTransactionJournalDetails(datfrm As Date, datTo As Date) As ArrayList
        Dim dbcmd As New MySqlCommand
        ' rdr starts as Nothing here, while the list readers leave it unassigned. It is closed
        ' only on the success path, before the Return.
        Dim rdr As MySqlDataReader = Nothing

        Try
            If connect() Then

                With dbcmd
                    .Connection = _cn
                    .CommandText = "selectAccountTransactionsJournal"
                    .CommandType = CommandType.StoredProcedure
                    ' Both dates go as Date values, time part included. Whether each end of the
                    ' range is inclusive is decided by the procedure.
                    .Parameters.AddWithValue("pdatefrom", datfrm)
                    .Parameters.AddWithValue("pdateto", datTo)
                    ' The account is taken from this instance, so a new account() with id 0 is
                    ' sent as id 0.
                    .Parameters.AddWithValue("pAccID", Me.accountId)
                    rdr = .ExecuteReader
                    Dim itemlist As New ArrayList
                    While rdr.Read()
                        ' Transaction rows are carried in account objects. Balance goes to
                        ' accountBalance, TransactionDescription to AccountDescription, Dr and Cr
                        ' to DrBalance and CrBalance, and datepaid to AccountDate. Id, name, type,
                        ' category and currency stay empty.
                        Dim ac As New account(0, "", "", CDec(rdr.Item("balance")), Nothing, Nothing, "",
                                   rdr.Item("TransactionDescription"),
                       CDec(rdr.Item("Dr")), CDec(rdr.Item("Cr")), CDate(rdr.Item("datepaid")), CStr(rdr.Item("DrName")), CStr(rdr.Item("CrName")))
                        ' Rows are added in reader order, so the list keeps the procedure's
                        ' ordering. TransactionDescription is converted implicitly to the String
                        ' parameter, so a DBNull there also throws and empties the result, like
                        ' the columns named above.
                        itemlist.Add(ac)
                    End While
                    rdr.Close()
                    Return itemlist
                End With
            End If
        Catch ex As Exception
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try

        ' Reached after an error or a failed connection, with no message. A period with no
        ' transactions gives an empty list instead.
        Return Nothing
    End Function
    ''' <summary>
    ''' Works like SelectChartAccountTransactionJournalDetails but calls selectAccountTransactions.
    ''' The two differ only in the procedure name and map rows identically, so change both together.
    ''' </summary>
    Public Function SelectChartAccountTransactions(datfrm As Date, datTo As Date) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader = Nothing

        Try
            If connect() Then

                With dbcmd
                    .Connection = _cn
                    .CommandText = "selectAccountTransactions"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datfrm)
                    .Parameters.AddWithValue("pdateto", datTo)
                    ' As in the journal variant, this instance's accountId chooses the account, so
                    ' set it before calling.
                    .Parameters.AddWithValue("pAccID", Me.accountId)
                    rdr = .ExecuteReader
                    Dim itemlist As New ArrayList
                    While rdr.Read()
                        Dim ac As New account(0, "", "", CDec(rdr.Item("balance")), Nothing, Nothing, "",
                                   rdr.Item("TransactionDescription"),
                       CDec(rdr.Item("Dr")), CDec(rdr.Item("Cr")), CDate(rdr.Item("datepaid")), CStr(rdr.Item("DrName")), CStr(rdr.Item("CrName")))
                        ' Same row mapping as the journal variant: rows are added in reader order,
                        ' and any DBNull in a converted column drops the whole list.
                        itemlist.Add(ac)
                    End While
                    rdr.Close()
                    Return itemlist
                End With
            End If
        Catch ex As Exception
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try

        ' The Catch in this method is empty, so an error shows no message and ends here with
        ' Nothing.
        Return Nothing
    End Function

    'SelectExpensesAccount
    Public Function SelectExpensesAccount() As ArrayList
        ' Returns accountItem objects whose parent account holds id, name, type, balance and a
        ' category with only its id. Currency is passed as Nothing, so AccountComboCurrency fails
        ' on these parents. selectExpensesAccounts also reaches this method.
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectExpensesAccount"
                    ' No currency or other filter is sent; the procedure alone decides which rows
                    ' come back.
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""),
                                             Nothing)
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection; no rows gives an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends this instance's category id, category name, balance and name along with both sides of
    ''' the entry, so accountCategory must be set. Errors are caught without any message and return
    ''' False, unlike add_account, so the caller has to report them.
    ''' </summary>
    Public Function AddOpeningBalances(vDate As Date, vDrAccountID As Integer, vDrAccountItemID As Short, vCrAccountID As Integer, vCrAccountItemID As Short, DracctType As String, CracctType As String) As Boolean
        ' As in deleteaccount, a failed connect() leaves the function without a Return, so it
        ' yields Boolean's default False.
        Dim dbcmd As New MySqlCommand
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOpeningBalances"
                    .Parameters.AddWithValue("paccountCategoryid", accountCategory.accountcategoryid)
                    .Parameters.AddWithValue("paccountBalance", accountBalance)
                    .Parameters.AddWithValue("paccountName", accountName)
                    ' The category name comes from this instance's category object. A category
                    ' built by a list reader holds only its id and whatever its constructor made
                    ' of "", so load the full category before this call.
                    .Parameters.AddWithValue("paccountCategoryName", accountCategory.accountCategoryName)
                    ' Each side of the entry needs both an account id and an account item id. The
                    ' item ids are Short, so values above 32767 cannot be passed in.
                    .Parameters.AddWithValue("pDrAccountID", vDrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", vDrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountID", vCrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", vCrAccountItemID)
                    .Parameters.AddWithValue("pDate", vDate)

                    ' The two type strings pass through unchanged. Nothing here checks that they
                    ' agree with the accounts named by the Dr and Cr ids.
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)

                    .ExecuteNonQuery()
                End With
                ' True means the procedure raised no error; the row count is not checked.
                Return True
            End If

        Catch ex As Exception
            Return False
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' This is the unfiltered overload. Its rows carry no AccountNumber, AccountDescription or
    ''' SubAccountType, which stay "".
    ''' </summary>
    Public Function selectaccounts() As ArrayList
        ' Each row becomes an account with id, name, type, balance, a category holding its id, and
        ' a currency built from CurrencyId and the symbol, with "" and 0.0 for its other two
        ' arguments.
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectaccounts"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' Only CurrencyId goes through CInt. Id, name, type, balance and the
                        ' symbol rely on implicit conversion, so a DBNull in any of them throws,
                        ' and the call shows the message and returns Nothing.
                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("accountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""),
                                                                             New freightcurrency(CInt(rdr.Item("CurrencyId")), "", 0.0, rdr.Item("currencysymbol"))
                                                   )

                        slist.Add(Acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection; no rows gives an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by currency id. This is the only selectaccounts overload that fills SubAccountType.
    ''' </summary>
    Public Function selectaccounts(curid As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAccountsByCurrency"
                    ' curid narrows the accounts to one currency id.
                    .Parameters.AddWithValue("pCurrencyId", curid)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' AccountNumber and AccountDescription go by position, then
                        ' pSubAccountType by name, which skips the Dr, Cr, date and name arguments
                        ' so they keep their defaults. A DBNull in AccountNumber,
                        ' AccountDescription or SubAccountType fails the conversion and empties
                        ' the result.
                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("accountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""),
                                                                             New freightcurrency(CInt(rdr.Item("CurrencyId")), "", 0.0, rdr.Item("currencysymbol")),
                                              rdr.Item("AccountNumber"), rdr.Item("AccountDescription"), pSubAccountType:=rdr.Item("SubAccountType"))
                        slist.Add(Acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection.
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by currency id and account id. SubAccountType is not read here and stays "".
    ''' </summary>
    Public Function selectaccounts(curid As Integer, accId As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAccountsByCurrencyByAccountId"
                    ' Both filters are sent, yet the result is still a list. Callers index into it
                    ' and must handle an empty list when the pair matches nothing.
                    .Parameters.AddWithValue("pCurrencyId", curid)
                    .Parameters.AddWithValue("pAccountId", accId)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' Same mapping as the curid overload but without SubAccountType. An object
                        ' from here passed to edit_account therefore sends "" for that field.
                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("accountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""),
                                                                             New freightcurrency(CInt(rdr.Item("CurrencyId")), "", 0.0, rdr.Item("currencysymbol")),
                                              rdr.Item("AccountNumber"), rdr.Item("AccountDescription"))
                        slist.Add(Acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns one account instead of a list, built from the first row whose name equals a fixed
    ''' text. It holds id, name, type, balance and a category id but no currency, so
    ''' AccountComboCurrency fails on it.
    ''' </summary>
    Public Function selectFreightExpenseAccounts() As account
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    ' Plain SQL text run directly against acc_accounts, not a stored procedure
                    ' like most of this class.
                    .CommandType = CommandType.Text
                    ' Matches one fixed account name. If that account is renamed in the data, this
                    ' method returns Nothing.
                    .CommandText = "select * from acc_accounts where accountName = 'Freight Sterling Expenses'"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read

                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("accountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                        ' Only the first row is used. The reader is closed and the account
                        ' returned inside the loop, so further rows with the same name are
                        ' ignored.
                        rdr.Close()
                        Return Acc
                    End While

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after the Return inside the loop as well, so the connection is closed even when
            ' a row was found.
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached when no row matches or when an error was caught.
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by this instance's accountCategory, which must be set before the call or the Try
    ''' fails and Nothing is returned.
    ''' </summary>
    Public Function selectCategoryAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCategoryAccount"
                    ' The category id is read inside the Try, so a Nothing accountCategory shows a
                    ' message and returns Nothing instead of an error reaching the caller.
                    .Parameters.AddWithValue("paccountCategoryid", accountCategory.accountcategoryid)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        ' Each row's category is rebuilt from that row's accountCategoryid, not
                        ' copied from this instance's category object. No currency is set on the
                        ' results.
                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("accountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                        slist.Add(Acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection; a category with no accounts gives an
        ' empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns accountItem objects whose parent account holds id, name, type, balance and a
    ''' category id, with no currency. It sends no currency filter, while
    ''' selectIncomeAccounts(curId) calls a different procedure through SelectAccountItemList.
    ''' </summary>
    Public Function SelectIncomeAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIncomeAccounts"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Every matching row overwrites the previous one, so if names are duplicated the id of the
    ''' last row wins. If no row matches, foundAccountId stays 0. An error falls through to Return
    ''' Nothing, which is also 0 for Int16, so callers cannot tell "not found" from "failed" by the
    ''' value.
    ''' </summary>
    Public Function EmployeeReimbursementID() As Int16
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                ' Declared inside the If, so it starts at 0 on every call, and a name with no
                ' matching row returns that 0.
                Dim foundAccountId As Int16
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The account name is fixed in the SQL text, so renaming the account in the
                    ' data makes this return 0 with no message.
                    .CommandText = "select accountID from acc_accounts where accountName = 'Employee Reimbursements Payable'"
                    rdr = .ExecuteReader()
                    While rdr.Read
                        ' The Object value is narrowed to Int16 implicitly. An id above 32767
                        ' raises OverflowException, which is caught and shown, and the function
                        ' then returns 0.
                        foundAccountId = rdr.Item("AccountID")
                    End While
                    rdr.Close()
                    ' Returned before Finally runs; Finally still closes the connection and
                    ' disposes the command.
                    Return foundAccountId
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Follows the same rules as EmployeeReimbursementID: the last matching row wins, and 0 means
    ''' either no match or an error. The name is bound as a parameter, so it is matched as a value
    ''' and never spliced into the SQL text.
    ''' </summary>
    Public Function GetAccountID(accName As String) As Int16
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                Dim foundAccountId As Int16
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select accountID from acc_accounts where accountName = @accName"
                    ' The name given here must equal the @accName placeholder in the SQL text, or
                    ' the query fails and shows a message.
                    .Parameters.AddWithValue("@accName", accName)
                    rdr = .ExecuteReader()
                    While rdr.Read
                        ' Narrowed to Int16 as in EmployeeReimbursementID. Ids above 32767 end in
                        ' a caught OverflowException and a 0 result.
                        foundAccountId = rdr.Item("AccountID")
                    End While
                    rdr.Close()
                    ' For example, a name matched by rows with ids 7 and 9 returns whichever of
                    ' them the reader yields last, since each row overwrites foundAccountId.
                    Return foundAccountId
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls SelectIncomeExpensesLiabilityAccount, whose name also includes Liability, filtered by
    ''' the given currency id.
    ''' </summary>
    Public Function SelectIncomeExpensesAccount(curId As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIncomeExpensesLiabilityAccount"
                    ' curId is the only filter sent; which account types make up the list is
                    ' decided by the procedure.
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        ' Parents carry a category id but no currency, like the other accountItem
                        ' readers in this class.
                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection; no rows gives an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns account objects directly, not accountItem wrappers, each with id, name, type,
    ''' balance and a category id but no currency. No filter is sent.
    ''' </summary>
    Public Function SelectOtherIncomeExpensesAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOtherIncomeExpensesAccount"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()
                        Dim Acc As New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                                   rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))

                        slist.Add(Acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns accountItem objects whose parents hold a category id and no currency. No filter is
    ''' sent, so the procedure alone decides the rows.
    ''' </summary>
    Public Function SelectLiabilityAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectLiabilityAccount"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by this instance's Currency, which must be set. A Nothing Currency throws inside the
    ''' Try; the message is shown and Nothing is returned.
    ''' </summary>
    Public Function SelectAccountsPayableAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectAccountsPayableAccount"
                    ' Only the currency id is read from Currency, so a freightcurrency built from
                    ' just an id is enough as input.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        ' The rows are filtered by this instance's currency, yet the parents built
                        ' here hold no Currency. A caller that needs AccountComboCurrency on them
                        ' must set it itself.
                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The currency is sent as a string here, whereas the other currency filters send a currency
    ''' id.
    ''' </summary>
    Public Function SelectFreightAssetsAccount(curr As String) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFreightAssetsAccount"
                    ' The parameterless overload sends the default freight currency's
                    ' currencysymbol to this same parameter, so the procedure expects a symbol in
                    ' that form, not an id or a name.
                    .Parameters.AddWithValue("pcurrency", curr)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes the same text parameter and uses the same row mapping as
    ''' SelectFreightAssetsAccount(curr) but runs a separate procedure. That procedure must return
    ''' both the accountItem and the account columns.
    ''' </summary>
    Public Function SelectFreightAssetsAccountNoLocal(curr As String) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFreightAssetsAccountNoLocal"
                    .Parameters.AddWithValue("pcurrency", curr)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' No parameter is sent. The rows map exactly as in the other freight asset readers, to
    ''' accountItem objects whose parents hold a category id and no currency.
    ''' </summary>
    Public Function SelectFreightAssetsAccountLocal() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFreightAssetsAccountLocal"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The overload taking curr, for the default freight currency (Freight Setup), whose symbol the
    ''' freight screens pass there. With no default set, the message is shown and Nothing is returned.
    ''' </summary>
    Public Function SelectFreightAssetsAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFreightAssetsAccount"
                    ' Apart from where the symbol comes from, the procedure and the row mapping
                    ' match the curr overload, so keep the two in step.
                    .Parameters.AddWithValue("pcurrency", New freightcurrency().DefaultFreightSetUpCurrency.currencysymbol)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' No parameter is sent. The result is accountItem objects whose parents hold a category id and
    ''' no currency; Nothing after an error, an empty list when no rows come back.
    ''' </summary>
    Public Function SelectFreightCashAssets() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFreightCashAssets"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same shape as SelectFreightCashAssets with a different procedure: no filter, and accountItem
    ''' objects with category-id-only parents and no currency.
    ''' </summary>
    Public Function SelectSavingsAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectSavingsAccount"
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the same procedure as selectBankAccountAccounts, but this one also fills the parent
    ''' account's category id. Keep both in step if the procedure's columns change.
    ''' </summary>
    Public Function SelectCheckingAccount(curId As Integer) As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBankAccountAccount"
                    ' curId filters by currency exactly as in selectBankAccountAccounts, which
                    ' shares this procedure.
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        ' Unlike selectBankAccountAccounts, this reads accountCategoryid. If the
                        ' procedure ever stops returning that column, every call here ends in a
                        ' message and Nothing while the other method keeps working.
                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns accountItem objects filtered by this instance's Currency. Their parents hold a
    ''' category id and no currency.
    ''' </summary>
    Public Function SelectEquityCurrentAssetsAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEquityCurrentAssetsAccount"
                    ' This instance's Currency must be set before the call, as in
                    ' SelectAccountsPayableAccount.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same pattern as SelectEquityCurrentAssetsAccount: filtered by this instance's Currency,
    ''' returning accountItem objects with category-id-only parents.
    ''' </summary>
    Public Function SelectFixedAssetDepreciationAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFixedAssetDepreciationAccount"
                    ' This instance's Currency must be set before the call, as in
                    ' SelectAccountsPayableAccount.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Filtered by this instance's Currency. The procedure it calls is named
    ''' selectFixedAssetsAccount, plural, so search for that name when tracing it in the database.
    ''' </summary>
    Public Function SelectFixedAssetAccount() As ArrayList
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectFixedAssetsAccount"
                    ' This instance's Currency must be set before the call, as in
                    ' SelectAccountsPayableAccount.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    While rdr.Read()

                        Dim acc As New accountItem(rdr.Item("accountItemId"),
                                                  rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                               rdr.Item("accountBalance"), New accountcategory(rdr.Item("accountCategoryid"), ""))
                                                  )
                        slist.Add(acc)
                    End While
                    rdr.Close()
                    Return slist
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs one of the account list procedures below with the name/value pairs given and returns
    ''' its rows as accountItem objects whose parent account carries id, name, type and balance, as
    ''' selectBankAccountAccounts does. Nothing on failure.
    ''' </summary>
    Private Function SelectAccountItemList(ByVal procedure As String, ByVal ParamArray nameValues() As Object) As ArrayList
        ' All the one-line list methods below run through this helper, so a change to its mapping
        ' affects every one of them at once.
        Dim dbcmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With dbcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    ' The ParamArray holds name/value pairs. For example ("pCurrencyId", 3) has
                    ' length 2, so only i = 0 runs and one parameter is added. An empty array
                    ' gives 0 To -2 and adds none; with an odd count the trailing name is ignored.
                    For i As Integer = 0 To nameValues.Length - 2 Step 2
                        .Parameters.AddWithValue(CStr(nameValues(i)), nameValues(i + 1))
                    Next
                    rdr = .ExecuteReader()
                    Dim slist As New ArrayList
                    ' Lists whose procedure also returns the account's currency carry it, as the payment screens read it.
                    Dim hasCur As Boolean = False : For i As Integer = 0 To rdr.FieldCount - 1 : If rdr.GetName(i) = "CurrencyId" Then hasCur = True
                    Next
                    ' hasCur is set once from the result's column names before any row is read.
                    ' When CurrencyId is present, the exchangerate and currencysymbol columns must
                    ' be too, and non-null, or the first row throws and the call returns Nothing.
                    While rdr.Read()
                        ' Parents always get Nothing for their category here, so edit_account,
                        ' add_account or AddOpeningBalances called on such a parent throws until a
                        ' category is set. Their Currency is set only when hasCur is True.
                        slist.Add(New accountItem(rdr.Item("accountItemId"), rdr.Item("accountItemName"), rdr.Item("accountItemType"),
                                                  rdr.Item("accountItemBalance"), New account(rdr.Item("accountid"), rdr.Item("accountName"), rdr.Item("AccountType"),
                                                                                              rdr.Item("accountBalance"), Nothing, If(hasCur, New freightcurrency(CInt(rdr.Item("CurrencyId")), "", CDec(rdr.Item("exchangerate")), CStr(rdr.Item("currencysymbol"))), Nothing))))
                    End While
                    ' Closed before the Return; Finally then closes the connection and disposes
                    ' the command.
                    rdr.Close()
                    Return slist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If dbcmd.Connection IsNot Nothing Then dbcmd.Connection.Close()
            dbcmd.Dispose()
        End Try
        ' Reached after an error or a failed connection; a procedure returning no rows gives an
        ' empty list instead.
        Return Nothing
    End Function

    ' Account lists for the combos; each returns accountItem objects (see SelectAccountItemList).
    Public Function selectIncomeAccounts(curId As Integer) As ArrayList
        ' curId is sent as pCurrencyId, so only that currency's accounts are listed.
        Return SelectAccountItemList("SelectIncomeAccountsByCurrencyId", "pCurrencyId", curId)
    End Function
    Public Function selectAssetAccounts() As ArrayList
        ' No pairs are passed, so the helper's parameter loop does not run and the procedure gets
        ' no arguments.
        Return SelectAccountItemList("selectAssetAccounts")
    End Function
    Public Function selectExpensesAccounts() As ArrayList
        ' Does not use SelectAccountItemList. It hands off to SelectExpensesAccount, whose parents
        ' carry a category id and never a currency.
        Return SelectExpensesAccount()
    End Function
    Public Function selectAssetIncomeAccounts() As ArrayList
        ' Sends no parameters; rows map through the shared helper.
        Return SelectAccountItemList("selectAssetIncomeAccounts")
    End Function
    Public Function SelectReconciliationAccount() As ArrayList
        ' Sends no parameters; parents get a currency only if the procedure returns a CurrencyId
        ' column.
        Return SelectAccountItemList("SelectReconciliationAccount")
    End Function
    Public Function SelectWithholdingAccountsByCurrencyId(curId As Integer) As ArrayList
        ' Filtered by currency id through pCurrencyId, like the other ...ByCurrencyId wrappers
        ' below.
        Return SelectAccountItemList("SelectWithholdingAccountsByCurrencyId", "pCurrencyId", curId)
    End Function
    Public Function SelectDiscountAccountByCurrencyId(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectDiscountAccountByCurrencyId", "pCurrencyId", curId)
    End Function
    Public Function SelectPettyCashAccountsByCurrencyId(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectPettyCashAccountsByCurrencyId", "pCurrencyId", curId)
    End Function
    Public Function SelectCashAccountsByCurrencyId(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectCashAccountsByCurrencyId", "pCurrencyId", curId)
    End Function
    Public Function SelectCustomerDepositAccount(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectCustomerDepositAccount", "pCurrencyId", curId)
    End Function
    Public Function SelectTransferToAccount(curId As Integer) As ArrayList
        ' Uses the same parameter as SelectTransferToAccountNoLiability below; the two differ only
        ' in which procedure runs.
        Return SelectAccountItemList("SelectTransferToAccount", "pCurrencyId", curId)
    End Function
    Public Function SelectTransferToAccountNoLiability(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectTransferToAccountNoLiability", "pCurrencyId", curId)
    End Function
    Public Function SelectFreightTransferToAccount() As ArrayList
        ' Sends no currency filter, unlike SelectTransferToAccount; the procedure alone chooses
        ' the rows.
        Return SelectAccountItemList("SelectFreightTransferToAccount")
    End Function
    Public Function SelectContainerDepositAccount(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectContainerDepositAccount", "pCurrencyId", curId)
    End Function
    Public Function SelectFreightTransferFromAccount() As ArrayList
        ' No parameters; this pairs with SelectFreightTransferToAccount as the source side of a
        ' freight transfer list.
        Return SelectAccountItemList("SelectFreightTransferFromAccount")
    End Function
    Public Function CurrentAssetsAndEquityAccount(curId As Integer) As ArrayList
        ' Filtered by currency id; the helper fills each parent's Currency only if this procedure
        ' also returns CurrencyId, exchangerate and currencysymbol.
        Return SelectAccountItemList("CurrentAssetsAndEquityAccount", "pCurrencyId", curId)
    End Function
    ''' <summary>
    ''' The tax liability accounts of every currency, or of one currency when curId is given.
    ''' </summary>
    Public Function SelectLiabilitiesTaxAccounts() As ArrayList
        ' Without curId no parameters are sent; the overload below picks a different procedure
        ' instead of passing a value to this one.
        Return SelectAccountItemList("SelectLiabilitiesTaxAccounts")
    End Function
    Public Function SelectLiabilitiesTaxAccounts(curId As Integer) As ArrayList
        ' Same result shape as the parameterless overload but runs the ...ByCurrencyId procedure
        ' with pCurrencyId.
        Return SelectAccountItemList("SelectLiabilitiesTaxAccountsByCurrencyId", "pCurrencyId", curId)
    End Function
    Public Function SelectCurrentAssetsAccount(curId As Integer) As ArrayList
        Return SelectAccountItemList("SelectCurrentAssetsAccount", "pCurrencyId", curId)
    End Function
    Public Function SelectTransactionAccount(curId As Integer) As ArrayList
        ' Filtered by currency id through the shared helper.
        Return SelectAccountItemList("SelectTransactionAccount", "pCurrencyId", curId)
    End Function
    Public Function SelectFreightTransactionAccount() As ArrayList
        ' No parameters; the freight counterpart of SelectTransactionAccount without a currency
        ' filter.
        Return SelectAccountItemList("SelectFreightTransactionAccount")
    End Function
    Public Function selectItemaccounts() As ArrayList
        ' Sends no parameters; rows come back as accountItem objects from the shared helper, with
        ' Nothing after an error.
        Return SelectAccountItemList("selectItemaccounts")
    End Function
End Class
