' Models one bank account (name, branch, SWIFT code, account number, balance, linked ledger
' accountItem and currency) and moves it to and from a MySQL database. Every data method follows
' one pattern: call connect(), attach the shared _cn connection to a new command, run a stored
' procedure or text query, then close that connection and dispose the command in Finally. The list
' readers turn each row into a new bank through the positional constructor and return them in an
' ArrayList, or Nothing when connect() returns False or an exception is caught. addbank, editbank,
' deletebank, selectbankBalance and the currency lookups read their inputs from the current
' instance, so its properties must be filled before the call.
Imports System.Globalization
Imports System.Threading.Tasks
Imports MySql.Data.MySqlClient
<Serializable>
Public Class bank
    Private _bankid As Integer
    Private _name As String
    Private _branch As String
    Private _swiftcode As String
    ''' <summary>
    ''' ShowOnInvoice is stored and sent to the database as given; only selectbank,
    ''' selectbankByCurrency and its async form read it back from a row, the other readers pass
    ''' False.
    ''' </summary>
    Private _showOnInvoice As Boolean
    Private _accounttype As String
    ''' <summary>
    ''' Account number, branch and SWIFT code are held upper-cased, because their setters convert
    ''' the text before storing it.
    ''' </summary>
    Private _accountNo As String
    ''' <summary>
    ''' Filled from the AccountBalance column by the readers; nothing in this class recalculates it.
    ''' </summary>
    Private _accountBalance As Decimal
    ''' <summary>
    ''' addbank and editbank read both AccountItem.AccountItemId and AccountItem.Account.accountId,
    ''' so for those calls the item and its Account must be set.
    ''' </summary>
    Private _accountItem As accountItem
    ''' <summary>
    ''' addbank, editbank, selectbankByCurrency and its async form read Currency.freightcurrencyid;
    ''' selectSterlingBank and selectDollarBank leave it Nothing on the banks they return.
    ''' </summary>
    Private _currency As freightcurrency
    Private _BankBusinessName As String
    Private _BankCountry As String
    ''' <summary>
    ''' Both accessors call ToUpper with the current culture's rules, so "gb12ab" is stored and
    ''' returned as "GB12AB"; the value must not be Nothing, because ToUpper is called on it
    ''' directly.
    ''' </summary>
    Public Property AccountNo As String
        Get
            Return _accountNo.ToUpper
        End Get
        Set(value As String)
            _accountNo = value.ToUpper
        End Set
    End Property
    Public Property bankid() As Integer
        Get
            Return _bankid
        End Get
        Set(ByVal value As Integer)
            _bankid = value
        End Set
    End Property
    Public Property ShowOnInvoice() As Boolean
        Get
            Return _showOnInvoice
        End Get
        Set(ByVal value As Boolean)
            _showOnInvoice = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased on set and on get like AccountNo, with the same need for a non-Nothing value.
    ''' </summary>
    Public Property Branch() As String
        Get
            Return _branch.ToUpper
        End Get
        Set(ByVal value As String)
            _branch = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Same upper-casing as AccountNo; readers that don't load this column pass "" so the setter
    ''' has a string to convert.
    ''' </summary>
    Public Property SwiftCode() As String
        Get
            Return _swiftcode.ToUpper
        End Get
        Set(ByVal value As String)
            _swiftcode = value.ToUpper
        End Set
    End Property
    Public Property Accounttype() As String
        Get
            Return _accounttype
        End Get
        Set(ByVal value As String)
            _accounttype = value
        End Set
    End Property
    Public Property Currency() As freightcurrency
        Get
            Return _currency
        End Get
        Set(ByVal value As freightcurrency)
            _currency = value
        End Set
    End Property
    Public Property Name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    Public Property AccountItem() As accountItem
        Get
            Return _accountItem
        End Get
        Set(ByVal value As accountItem)
            _accountItem = value
        End Set
    End Property
    Public Property AccountBalance() As Decimal
        Get
            Return _accountBalance
        End Get
        Set(ByVal value As Decimal)
            _accountBalance = value
        End Set
    End Property
    Public Property BankBusinessName() As String
        Get
            Return _BankBusinessName
        End Get
        Set(value As String)
            _BankBusinessName = value
        End Set
    End Property
    Public Property BankCountry() As String
        Get
            Return _BankCountry
        End Get
        Set(value As String)
            _BankCountry = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New bank() yields id 0, empty strings, zero balance,
    ''' ShowOnInvoice False and Nothing for AccountItem and Currency. The readers below call it
    ''' positionally, so the order (id, name, account type, balance, account item, account number,
    ''' currency, branch, SWIFT code, show-on-invoice, business name, country) must stay as it is.
    ''' </summary>
    Public Sub New(Optional ByVal pbankid As Integer = 0, Optional ByVal pname As String = "",
                   Optional ByVal paccounttype As String = "", Optional ByVal pAccountBalance As Decimal = 0,
                   Optional ByVal paccountItem As accountItem = Nothing,
                   Optional ByVal pAccountNo As String = "", Optional ByVal pCurrency As freightcurrency = Nothing,
                   Optional ByVal pBranch As String = "", Optional ByVal pSwiftCode As String = "",
                   Optional ByVal pShowOnInvoice As Boolean = False, Optional ByVal pBusinessName As String = "",
                   Optional ByVal pBankCountry As String = "")
        ' Assigning through the properties instead of the fields means account number, branch and
        ' SWIFT code are upper-cased here too, and a Nothing passed for any of them fails in its
        ' setter.
        bankid = pbankid
        Name = pname
        Accounttype = paccounttype
        AccountNo = pAccountNo
        AccountBalance = pAccountBalance
        AccountItem = paccountItem
        Currency = pCurrency
        Branch = pBranch
        SwiftCode = pSwiftCode
        ShowOnInvoice = pShowOnInvoice
        BankBusinessName = pBusinessName
        BankCountry = pBankCountry
    End Sub
    ''' <summary>
    ''' Inserts the current instance through the addbank procedure. It returns True once the
    ''' procedure runs, False if connect() returns False or any step throws; a thrown error is also
    ''' shown in a message box. AccountItem, its Account and Currency must all be set beforehand,
    ''' since their ids are read while the parameters are built.
    ''' </summary>
    Function addbank() As Boolean
        Dim cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbank"

                    ' Only the name is upper-cased on the way out; the properties already
                    ' upper-case account number, branch and SWIFT code, and editbank sends the
                    ' name unchanged.
                    .Parameters.AddWithValue("pname", Name.ToUpper)
                    .Parameters.AddWithValue("paccounttype", Accounttype)
                    .Parameters.AddWithValue("paccountNo", AccountNo)
                    .Parameters.AddWithValue("pAccID", AccountItem.Account.accountId)
                    .Parameters.AddWithValue("pAccItemID", AccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCurrencyID", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pBranch", Branch)
                    .Parameters.AddWithValue("pSwiftCode", SwiftCode)
                    .Parameters.AddWithValue("pShowOnInvoice", ShowOnInvoice)
                    .Parameters.AddWithValue("pBusinessName", BankBusinessName)
                    .Parameters.AddWithValue("pBankCountry", BankCountry)
                    ' The row count from ExecuteNonQuery is not checked, so True means the
                    ' procedure ran without error, not that a row was inserted.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch h As Exception
            MsgBox(h.Message)
            Return False
        Finally
            ' The connection is tested first because when connect() returns False the command was
            ' never given one; when it was, the shared connection is closed after every call,
            ' success or failure.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Asks the SelectBankPeriodBalance procedure for the balance of the bank in Me.bankid between
    ''' fromDate and toDate, and returns the value the procedure writes into pBalance. A failed
    ''' connect() returns 0 silently; a thrown error shows its message and also returns 0.
    ''' </summary>
    Function SelectBankPeriodBalance(ByVal fromDate As DateTime, ByVal toDate As DateTime) As Decimal
        Dim cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectBankPeriodBalance"
                    .Parameters.AddWithValue("pBankID", bankid)
                    .Parameters.AddWithValue("dat1", fromDate)
                    .Parameters.AddWithValue("dat2", toDate)
                    ' pBalance is declared as an output Decimal with no value; the procedure fills
                    ' it, and it is read only after ExecuteNonQuery returns.
                    .Parameters.Add("pBalance", MySqlDbType.Decimal)
                    .Parameters.Item("pBalance").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim balance As Decimal = 0.0
                    ' The Object value is converted to Decimal implicitly; a DBNull output would
                    ' throw here and end in the Catch, which returns 0.
                    balance = .Parameters.Item("pBalance").Value
                    Return balance
                End With

            End If

        Catch h As Exception
            MsgBox(h.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Looks up the balance of the bank whose id is in Me.bankid and returns it in a new bank that
    ''' carries only that balance and a currency id and symbol; every other field keeps its
    ''' constructor default. If several rows come back, each replaces the last, so the final row
    ''' wins; no rows returns Nothing, as does a failure after its message box.
    ''' </summary>
    Function selectbankBalance() As bank
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankBalance"
                    .Parameters.AddWithValue("pbankid", Me.bankid)
                    rd = .ExecuteReader
                    Dim x As bank = Nothing
                    While rd.Read
                        ' The accountItem built from zeros and empty strings keeps AccountItem
                        ' from being Nothing on the result; the freightcurrency takes its id and
                        ' symbol from the row, with 0 and "" for its other two arguments.
                        x = New bank(0, "", "", rd("Bankbalance"), New accountItem(0, "", "", 0, Nothing, ""), "",
                                     New freightcurrency(rd("CurrencyID"), "", 0, rd("currencySymbol"))
                                     )
                    End While
                    rd.Close()
                    Return x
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
    ''' Despite its name, sql is a search phrase, not SQL text: its words are bound as parameters,
    ''' never spliced into the query. Returns banks whose name contains any word, each with only id,
    ''' name and account number set, or Nothing on any failure, which is swallowed without a
    ''' message.
    ''' </summary>
    Function searchbank(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim orstr As String = ""
                    Dim orstr2 As String = ""
                    Dim sqlstr As String = ""
                    ' Listing the searched columns in fields lets one word test several columns;
                    ' with only bankname, each word produces exactly one LIKE.
                    Dim fields(0) As String
                    fields(0) = "bankname"
                    ' Each space-separated word becomes its own LIKE test, and the words are ORed,
                    ' so a bank matches if its name contains any one word. For "first national"
                    ' the condition is "((bankname like @p0) or (bankname like @p1))", with @p0 =
                    ' "%first%" and @p1 = "%national%". Doubled spaces are dropped. Only a blank
                    ' search string gives an empty word, whose pattern "%%" matches every name.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' paramIndex counts across every word and field, so parameter names stay
                    ' unique: with two fields and three words they would run @p0 to @p5.
                    Dim paramIndex As Integer = 0
                    For Each it As String In words
                        sqlstr &= orstr
                        orstr2 = ""
                        For Each item As String In fields
                            Dim paramName As String = "@p" & paramIndex
                            sqlstr &= orstr2 & item & " like " & paramName
                            .Parameters.AddWithValue(paramName, "%" & it & "%")
                            paramIndex += 1
                            ' orstr2 joins the fields tested for one word and is reset per word;
                            ' orstr, set after the first word, puts ") or (" between word groups,
                            ' which the outer "((" and "))" balance.
                            orstr2 = " or "
                        Next
                        orstr = ") or ("
                    Next
                    ' The inner join to shippinglines means a bank whose shippinglineid has no
                    ' matching row is never returned, whatever its name.
                    sqlstr = "select * from banks v, shippinglines s where s.shippinglineid = v.shippinglineid and (" & "(" & sqlstr & "))"
                    .CommandText = sqlstr
                    .CommandType = CommandType.Text
                    Dim arl As New ArrayList
                    Dim rd1 As MySqlDataReader = .ExecuteReader
                    While rd1.Read
                        ' The account number is read from the column named pAccountNo; account
                        ' type, balance, account item and currency keep their constructor
                        ' defaults.
                        Dim bk As New bank(rd1("bankid"), rd1("bankname"), "", 0, Nothing, rd1("pAccountNo"))
                        arl.Add(bk)
                    End While
                    rd1.Close()
                    Return arl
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
    ''' Returns every bank the selectForeignbank procedure yields, with its account item and account
    ''' filled, a currency holding id and symbol with 0 where selectbank passes the exchange rate,
    ''' and branch, SWIFT code, business name and country left empty.
    ''' </summary>
    Function selectForeignbank() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectForeignbank"
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemID"), rd("AccountItemName"), "", 0, New account(rd("AccountID"), rd("AccountName"), rd("AccType"))),
                                     rd("AccountNo"),
                                     New freightcurrency(rd("CurrencyID"), "", 0, rd("currencySymbol")),
                                     "", "", False
                                     )
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Loads every bank the selectbank procedure returns with all fields mapped, including exchange
    ''' rate, branch, SWIFT code, invoice flag, business name and country. Each rd(...) name must
    ''' exist in the result set; a missing column or a value the target can't take throws, and the
    ''' Catch then discards the rows read so far and returns Nothing.
    ''' </summary>
    Function selectbank() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbank"
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemID"), rd("AccountItemName"), "", 0, New account(rd("AccountID"), rd("AccountName"), rd("AccType"))),
                                     rd("AccountNo"),
                                     New freightcurrency(rd("CurrencyID"), "", rd("exchangerate"), rd("currencySymbol")),
                                     rd("Branch"), rd("SwiftCode"), rd("ShowOnInvoice"), rd("BusinessName"),
                                     rd("BankCountry")
                                     )
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Same mapping as selectbank but filtered to Me.Currency.freightcurrencyid, so Currency must
    ''' be set first; with Currency Nothing the call throws inside the Try and returns Nothing.
    ''' </summary>
    Function selectbankByCurrency() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankByCurrency"
                    .Parameters.AddWithValue("pCurrencyid", Me.Currency.freightcurrencyid)
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemID"), rd("AccountItemName"), "", 0, New account(rd("AccountID"), rd("AccountName"), rd("accounttype"))),
                                     rd("AccountNo"),
                                     New freightcurrency(rd("CurrencyID"), "", rd("exchangerate"), rd("currencySymbol")),
                                     rd("Branch"), rd("SwiftCode"), rd("ShowOnInvoice"), rd("BusinessName"),
                                     rd("BankCountry")
                                     )
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Calls the selectbankType procedure, filtered by account, account item and currency ids. Each
    ''' result has only its id, name, type, balance, the item's id and a currency with exchange rate
    ''' and symbol; account number, branch and the rest are empty.
    ''' </summary>
    Function selectCheckingbank(ByVal CurrId As Integer, ByVal AcId As Integer, ByVal AcItemId As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankType"
                    .Parameters.AddWithValue("pAccountId", AcId)
                    .Parameters.AddWithValue("pAccountItemId", AcItemId)
                    .Parameters.AddWithValue("pCurrencyId", CurrId)
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemId"), "", "", 0, Nothing, ""),
                                     "",
                                     New freightcurrency(rd("CurrencyID"), "", rd("ExchangeRate"), rd("CurrencySymbol")),
                                     "", "", False, "", "")
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' This overload uses inline SQL with the 'Freight' type fixed in the text; the inner join
    ''' drops banks whose CurrencyID has no freightcurrencies row, and the currency id is read from
    ''' the joined table's freightcurrencyID column.
    ''' </summary>
    Function selectFreightBank() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT * FROM banks b INNER JOIN freightcurrencies fc ON (b.CurrencyID = fc.freightcurrencyid) WHERE accounttype = 'Freight'"
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemId"), "", "", 0, Nothing, ""),
                                     "",
                                     New freightcurrency(rd("freightcurrencyID"), "", rd("exchangeRate"), rd("CurrencySymbol")),
                                     "", "", False, "", "")
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Filters through the SelectFreightBank procedure by account id; accID is Int16, so ids above
    ''' 32767 can't be passed. Unlike the parameterless overload, the account item carries its
    ''' account.
    ''' </summary>
    Function selectFreightBank(ByVal accID As Int16) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectFreightBank"
                    .Parameters.AddWithValue("pAccountID", accID)
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemId"), "", "", 0, New account(rd("AccountID"), rd("AccountName"), rd("AccType")), ""),
                                     "",
                                     New freightcurrency(rd("freightcurrencyID"), "", rd("exchangeRate"), rd("CurrencySymbol")),
                                     "", "", False, "", "")
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Returns banks from selectSterlingBanks with Currency left Nothing, so callers that read
    ''' Currency on these results, or call selectbankByCurrency on one, need to set it first.
    ''' </summary>
    Function selectSterlingBank() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectSterlingBanks"
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemId"), "", "", 0, Nothing, ""),
                                     "", Nothing, "", "", False, "", "")
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Same shape as selectSterlingBank over the selectDollarBanks procedure, with Currency
    ''' likewise Nothing.
    ''' </summary>
    Function selectDollarBank() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDollarBanks"
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemId"), "", "", 0, Nothing, ""),
                                     "", Nothing, "", "", False, "", "")
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Each bank carries its currency, as the checking banks do, since callers read it.
    ''' </summary>
    Function selectSavingsbank(ByVal CurrId) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectSavingsbank"
                    ' The procedure gets the account type "Saving" fixed here, so only the
                    ' currency id varies between calls; CurrId has no declared type and is passed
                    ' as given.
                    .Parameters.AddWithValue("pType", "Saving")
                    .Parameters.AddWithValue("pCurrencyId", CurrId)
                    rd = .ExecuteReader
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemId"), "", "", 0, Nothing, ""),
                                     "", New freightcurrency(rd("CurrencyID"), "", rd("ExchangeRate"), rd("CurrencySymbol")), "", "", False, "", "")
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
    ''' Updates the row keyed by bankid with every other field of this instance, needing the same
    ''' AccountItem, Account and Currency as addbank. Unlike addbank, the name is sent unchanged and
    ''' a failure returns False without showing a message.
    ''' </summary>
    Function editbank() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbank"
                    .Parameters.AddWithValue("pbankid", bankid)
                    .Parameters.AddWithValue("pname", Name)
                    .Parameters.AddWithValue("paccounttype", Accounttype)
                    .Parameters.AddWithValue("paccountNo", AccountNo)
                    .Parameters.AddWithValue("pAccID", AccountItem.Account.accountId)
                    .Parameters.AddWithValue("pAccItemID", AccountItem.AccountItemId)
                    .Parameters.AddWithValue("pCurrencyID", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pBranch", Branch)
                    .Parameters.AddWithValue("pSwiftCode", SwiftCode)
                    .Parameters.AddWithValue("pShowOnInvoice", ShowOnInvoice)
                    .Parameters.AddWithValue("pBusinessName", BankBusinessName)
                    .Parameters.AddWithValue("pBankCountry", BankCountry)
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
        Return False
    End Function
    ''' <summary>
    ''' Deletes the row keyed by bankid. Returns 1 once the procedure runs without error, whether or
    ''' not a row matched, and 0 when connect() returns False or the call throws; only the throw
    ''' shows a message.
    ''' </summary>
    Function deletebank() As Int32
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebank"
                    .Parameters.AddWithValue("pbankid", bankid)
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
    ''' Async form of selectbankByCurrency with the same parameter and mapping. Only opening the
    ''' reader is awaited; the rows are then read synchronously with Read, and Finally closes the
    ''' connection once the whole method has finished.
    ''' </summary>
    Async Function selectbankByCurrencyAsync() As Task(Of ArrayList)
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankByCurrency"
                    .Parameters.AddWithValue("pCurrencyid", Me.Currency.freightcurrencyid)
                    rd = Await .ExecuteReaderAsync
                    Dim arr As New ArrayList
                    Dim x As bank
                    While rd.Read
                        x = New bank(rd("bankid"), rd("bankname"), rd("accounttype"), rd("AccountBalance"),
                                     New accountItem(rd("accountItemID"), rd("AccountItemName"), "", 0, New account(rd("AccountID"), rd("AccountName"), rd("accounttype"))),
                                     rd("AccountNo"),
                                     New freightcurrency(rd("CurrencyID"), "", rd("exchangerate"), rd("currencySymbol")),
                                     rd("Branch"), rd("SwiftCode"), rd("ShowOnInvoice"), rd("BusinessName"),
                                     rd("BankCountry")
                                     )
                        arr.Add(x)
                    End While
                    rd.Close()
                    Return arr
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
