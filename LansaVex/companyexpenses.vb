' Holds one company expense record (charge, amount, user, date, recipient, payment details and
' shipment links) and moves it to and from MySQL through stored procedures. Every data method
' follows one pattern: call connect(), point a stored-procedure command at _cn, bind current
' property values and arguments by name, execute, and close the connection in Finally. Write
' methods read members of nested objects such as expenseuser, recipient and cheque, so callers
' fill those properties before calling. Read methods rebuild companyexpenses objects from rows
' through the positional constructor. Errors are shown in a MsgBox and come back as False, 0 or
' Nothing instead of being thrown.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marks instances for .NET serialization; at run time that also requires every non-null field's
''' type to be serializable.
''' </summary>
<Serializable()>
Public Class companyexpenses
    ''' <summary>
    ''' Read by addexpenseTransport (id) and addChequeExpense (id and exchange rate); the first
    ''' addexpense overload takes the currency id as an argument and ignores this property.
    ''' </summary>
    Public Property Currency As freightcurrency
    Dim _companyexpensesid As Integer
    Dim _charge As charge
    Dim _expenseamount As Decimal
    Dim _user As User
    Dim _expensedate As DateTime
    Dim _recipient As employee
    Dim _client As client
    Dim _transtype As Integer

    ''' <summary>
    ''' Sent as paccount by the second addexpense overload, addChequeExpense and the editexpense
    ''' overloads that take arguments; the constructor defaults it to an empty string.
    ''' </summary>
    Private _account As String
    ''' <summary>
    ''' The constructor never sets this, so it stays 0 until a caller assigns oldamount; the
    ''' editexpense overloads and deleteChequetransaction send it as poldamount alongside the
    ''' current values.
    ''' </summary>
    Dim _oldamount As Decimal
    Dim _transClient As client
    Dim _BillofLading As String
    ''' <summary>
    ''' The list readers leave this empty and put the row's car number into ExpenseDriver instead;
    ''' only the first addexpense overload sends CarNum itself.
    ''' </summary>
    Dim _carnumber As String
    Dim _bank As bank
    Dim _paymode As String
    Dim _cheque As chequenumber
    ''' <summary>
    ''' Written only through DescribeExpense, so it holds upper-cased text once set.
    ''' </summary>
    Dim _describeexpense As String
    Dim _voucherNo As String

    Public Property myexpensedescription() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    Public Property abank() As bank
        Get
            Return _bank
        End Get
        Set(ByVal value As bank)
            _bank = value
        End Set
    End Property
    ''' <summary>
    ''' addChequeExpense sends its oceanmasterid and ExpensesDetails reads its containernumber; the
    ''' list readers store 0 as the id when the oceanmasterid column is null.
    ''' </summary>
    Public Property myoceanmaster As OceanMaster
    ''' <summary>
    ''' Read only by AddExpenseContainer (id and number); every reader in this class leaves it
    ''' Nothing.
    ''' </summary>
    Public Property Container As shipmentcontainer
    ''' <summary>
    ''' The list readers fill this with the row's Carnumber and Driver, and ExpensesDetails reads
    ''' both.
    ''' </summary>
    Public Property ExpenseDriver As expensedriver
    ''' <summary>
    ''' The list readers fill this with the credit account item name, type and account name, with
    ''' every id set to 0, so it carries labels rather than keys.
    ''' </summary>
    Public Property CrAccount As accountItem
    Public Property companyexpensesid() As Integer
        Get
            Return _companyexpensesid
        End Get
        Set(ByVal value As Integer)
            _companyexpensesid = value
        End Set
    End Property
    Public Property expenseamount() As Decimal
        Get
            Return _expenseamount
        End Get
        Set(ByVal value As Decimal)
            _expenseamount = value
        End Set
    End Property
    Public Property recipient() As employee
        Get
            Return _recipient
        End Get
        Set(ByVal value As employee)
            _recipient = value
        End Set
    End Property
    Public Property expenseuser() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property expensedate() As DateTime
        Get
            Return _expensedate
        End Get
        Set(ByVal value As DateTime)
            _expensedate = value
        End Set
    End Property
    ''' <summary>
    ''' Holds different values depending on the path: the list readers store the row's TransNo here
    ''' and checkDoubleContainerPayment stores 0. The add and edit overloads send it as ptranstype,
    ''' while editexpense() and deletecompanyexpenses send it as the transaction number.
    ''' </summary>
    Public Property transtype() As Integer
        Get
            Return _transtype
        End Get
        Set(ByVal value As Integer)
            _transtype = value
        End Set
    End Property
    Public Property paymode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property
    Public Property account() As String
        Get
            Return _account
        End Get
        Set(ByVal value As String)
            _account = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cases on both set and get, so "fuel cost" is stored and returned as "FUEL COST".
    ''' ToUpper is called on the value, so it must not be Nothing; the constructor passes an empty
    ''' string by default.
    ''' </summary>
    Public Property DescribeExpense As String
        Get
            Return _describeexpense.ToUpper()
        End Get
        Set(ByVal value As String)
            _describeexpense = value.ToUpper()
        End Set
    End Property

    Public Property BillofLading() As String
        Get
            Return _BillofLading
        End Get
        Set(ByVal value As String)
            _BillofLading = value
        End Set
    End Property
    Public Property CarNum() As String
        Get
            Return _carnumber
        End Get
        Set(ByVal value As String)
            _carnumber = value
        End Set
    End Property
    ''' <summary>
    ''' Read as clientid by the editexpense overloads with arguments and by addChequeExpense;
    ''' selectcompanyexpensescustomer fills this property, not TransCustomer.
    ''' </summary>
    Public Property customer() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property
    ''' <summary>
    ''' Every add method reads cheque.Number, so it must be set before any of them is called.
    ''' </summary>
    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(ByVal value As chequenumber)
            _cheque = value
        End Set
    End Property

    ''' <summary>
    ''' Read as clientid by both addexpense overloads and by addChequeExpense; selectExpensecustomer
    ''' fills this property, not customer.
    ''' </summary>
    Public Property TransCustomer() As client
        Get
            Return _transClient
        End Get
        Set(ByVal value As client)
            _transClient = value
        End Set
    End Property
    Public Property oldamount() As Decimal
        Get
            Return _oldamount
        End Get
        Set(ByVal value As Decimal)
            _oldamount = value
        End Set
    End Property
    ''' <summary>
    ''' Sent only by addChequeExpense as pVourcherNo; the list readers fill it from the VourcherNo
    ''' column.
    ''' </summary>
    Public Property VourcherNo() As String
        Get
            Return _voucherNo
        End Get
        Set(ByVal value As String)
            _voucherNo = value
        End Set
    End Property

    ''' <summary>
    ''' Joins four values with single spaces: chargename "FUEL", containernumber "C1", CarNumber
    ''' "K1" and Driver "D" give "FUEL C1 K1 D". myexpensedescription, myoceanmaster and
    ''' ExpenseDriver must all be set, or reading this throws.
    ''' </summary>
    Public ReadOnly Property ExpensesDetails As String
        Get
            Return myexpensedescription.chargename + " " + myoceanmaster.containernumber + " " + ExpenseDriver.CarNumber + " " + ExpenseDriver.Driver
        End Get
    End Property

    ''' <summary>
    ''' Every parameter is optional, so the readers can pass only the values a row provides.
    ''' Defaults follow VB rules: Nothing becomes 0 for the Integer and Decimal parameters and
    ''' DateTime.MinValue for the date, and string parameters default to "". oldamount is not a
    ''' parameter and starts at 0.
    ''' </summary>
    Public Sub New(Optional ByVal pcompanyexpensesid As Integer = 0, Optional ByVal pexpensedescription As charge = Nothing,
                   Optional ByVal pexpenseamount As Decimal = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal ptranstype As Integer = Nothing, Optional ByVal paccount As String = "",
                   Optional ByVal pexpensedate As DateTime = Nothing, Optional precipient As employee = Nothing,
                   Optional pcustomer As client = Nothing, Optional pTransCustomer As client = Nothing,
                Optional ByVal pBillofLading As String = "", Optional pCarNum As String = "", Optional pbank As bank = Nothing,
                Optional ppaymode As String = "", Optional pcheque As chequenumber = Nothing,
                Optional pDescribeExpense As String = "", Optional pVourcherNo As String = "",
                Optional pCurrency As freightcurrency = Nothing, Optional pOceanmaster As OceanMaster = Nothing, Optional pContainer As shipmentcontainer = Nothing, Optional pexpensedriver As expensedriver = Nothing, Optional pCrAccount As accountItem = Nothing)
        _companyexpensesid = pcompanyexpensesid
        _charge = pexpensedescription
        _expenseamount = pexpenseamount
        _user = puser
        _expensedate = pexpensedate
        _recipient = precipient
        _client = pcustomer
        ' Goes through the property setter. That setter only stores the value, so the effect is
        ' the same as writing _transtype.
        transtype = ptranstype
        _account = paccount
        _transClient = pTransCustomer
        _BillofLading = pBillofLading
        _carnumber = pCarNum
        _bank = pbank
        _paymode = ppaymode
        _cheque = pcheque
        ' Routed through the property so the upper-casing in the setter applies from construction
        ' on.
        Me.DescribeExpense = pDescribeExpense
        Me.VourcherNo = pVourcherNo
        Currency = pCurrency
        myoceanmaster = pOceanmaster
        Me.Container = pContainer
        Me.ExpenseDriver = pexpensedriver
        Me.CrAccount = pCrAccount
    End Sub
    ''' <summary>
    ''' Records an expense through addexpensetransaction with explicit debit and credit account ids,
    ''' item ids, names and types, a bank, an employee, and origin and destination ids. The currency
    ''' comes from CurId, not from Currency. myexpensedescription, expenseuser, recipient, cheque
    ''' and TransCustomer must all be set, because their members are read while binding.
    ''' </summary>
    Public Function addexpense(ByVal DrAccID As Integer, ByVal DrAccItemID As Short, ByVal DracctType As String, ByVal DrAccName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Short, ByVal CrAccName As String, ByVal CracctType As String, ByVal bnkID As Short, ByVal empID As Integer, ByVal Dest As Integer, ByVal Orig As Integer, ByVal CurId As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False nothing runs and the function returns False, the
            ' default value of a Boolean function.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addexpensetransaction"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    ' The debit account name is bound as pAccountName, not pDrAccountName. The
                    ' procedure's parameter is matched by this exact name.
                    .Parameters.AddWithValue("pAccountName", DrAccName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)

                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountName", CrAccName)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pcarnumber", CarNum)
                    .Parameters.AddWithValue("pemployeeid", empID)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pOriginID", Orig)
                    ' Reads the clientid of TransCustomer, not customer, so that property must be
                    ' filled before the call.
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pDescribeExpense", DescribeExpense)
                    .Parameters.AddWithValue("pCurrencyId", CurId)

                    .ExecuteNonQuery()
                End With
                ' True means only that ExecuteNonQuery finished without an exception; the affected
                ' row count is not checked.
                addexpense = True
            End If
        Catch ex As Exception
            ' Exceptions from binding (for example a Nothing nested object) and from the database
            ' both end here, so the caller sees only False.
            MsgBox(ex.Message)
            addexpense = False
        Finally
            ' Runs on success and on failure. cmd.Connection is Nothing only when connect() failed
            ' before the assignment above, so the check avoids a second exception in Finally.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Variant of the first addexpense for transport expenses: it calls
    ''' addexpensetransactionTransport with a container number and log id instead of bill of lading,
    ''' car, employee and route values. The currency id comes from Currency, which must therefore be
    ''' set, along with the same nested objects as addexpense.
    ''' </summary>
    Public Function addexpenseTransport(ByVal DrAccID As Integer, ByVal DrAccItemID As Short, ByVal DracctType As String,
                                        ByVal DrAccName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Short,
                                        ByVal CrAccName As String, ByVal CracctType As String, ByVal bnkID As Short,
                                        ByVal contNo As String, ByVal lgID As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addexpensetransactionTransport"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pAccountName", DrAccName)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)

                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountName", CrAccName)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    ' contNo and lgID are the same pair that checkDoubleContainerPayment looks up,
                    ' so callers can run that check before recording a payment.
                    .Parameters.AddWithValue("pContNo", contNo)
                    .Parameters.AddWithValue("pLogID", lgID)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)

                    .ExecuteNonQuery()
                End With
                addexpenseTransport = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addexpenseTransport = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Older-style insert through addcompanyexpenses1 that sends transtype, account, paymode and
    ''' abank.bankid from properties, and car number, employee and destination from arguments.
    ''' Unlike the first overload, destination is a string here. abank must be set, in addition to
    ''' the nested objects the other add methods need.
    ''' </summary>
    Public Function addexpense(ByVal carnum As String, ByVal empid As Integer, ByVal Dest As String, ByVal vndid As Integer, ByVal vndtype As Char) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcompanyexpenses1"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid)
                    .Parameters.AddWithValue("pdestination", Dest)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pbankid", abank.bankid)
                    .Parameters.AddWithValue("ppaymode", paymode)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .ExecuteNonQuery()
                End With
                addexpense = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addexpense = False
        Finally
            ' Clears the bound parameters before the connection is closed and the command
            ' disposed; the other methods only dispose.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Links a container to an expense by sending companyexpensesid with Container's id and number
    ''' to AddExpenseContainer. None of the add methods assign companyexpensesid, so the caller sets
    ''' it and Container first. Returns False on error or when connect() fails.
    ''' </summary>
    Public Function AddExpenseContainer() As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddExpenseContainer"
                    .Parameters.AddWithValue("pExpenseID", companyexpensesid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pContainerNumber", Container.containerNumber)
                    .ExecuteNonQuery()

                End With
                AddExpenseContainer = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            AddExpenseContainer = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Records a cheque payment through AddChequeTransaction2 and returns the new cheque
    ''' transaction id from the procedure's output parameter, or 0 on any error. It reads the widest
    ''' set of properties in the class: myexpensedescription, expenseuser, recipient, myoceanmaster,
    ''' TransCustomer, customer and Currency must all be set. The cheque number comes from CheqNo,
    ''' not from the cheque property.
    ''' </summary>
    Public Function addChequeExpense(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As employee, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, ByVal ydID As Integer, ByVal cntNo As String,
                                     ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal Orig As Short, ByVal CrAccID As Short, ByVal CrAccItemID As Short, ByVal CrAccName As String, ByVal CheqNo As String,
                                     ByVal bnkID As Integer, ByVal portcallID As Integer) As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddChequeTransaction2"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    ' myoceanmaster must be set; list readers give it an id of 0 when the source
                    ' column is null.
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pCompanyexpenseId", companyexpensesid)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)

                    .Parameters.AddWithValue("pDrAccID", DrAccID)
                    .Parameters.AddWithValue("pDrAccItemID", DrAccItemID)
                    .Parameters.AddWithValue("pCrAccID", CrAccID)
                    .Parameters.AddWithValue("pCrAccItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccName", CrAccName)
                    .Parameters.AddWithValue("pChequeNo", CheqNo)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    ' The upper-cased DescribeExpense text doubles as the cheque description.
                    .Parameters.AddWithValue("pChequeDescription", DescribeExpense)
                    .Parameters.AddWithValue("pYardID", ydID)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    ' The employee argument supplies both the id and, on the next line, its Name
                    ' as the driver.
                    .Parameters.AddWithValue("pemployeeid", empid.employeeid)
                    .Parameters.AddWithValue("pDriver", empid.Name)

                    .Parameters.AddWithValue("pContainerNumber", cntNo)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pOriginID", Orig)
                    .Parameters.AddWithValue("pVourcherNo", VourcherNo)
                    ' Reads customer here after TransCustomer above, so both client properties
                    ' must be filled for this call.
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)

                    .Parameters.AddWithValue("pCurrencyID", Currency.freightcurrencyid)
                    ' Sends the exchange rate held on Currency at call time; the rate is not
                    ' looked up again here.
                    .Parameters.AddWithValue("pCurrencyRate", Currency.exchangerate)
                    .Parameters.AddWithValue("pPortcallID", portcallID)

                    ' Declared as Int32 output with no input value. The procedure fills it, and it
                    ' is read back after execution.
                    .Parameters.Add("pChequeTransID", MySqlDbType.Int32)
                    .Parameters("pChequeTransID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' CInt converts the returned Object. If the procedure leaves it null, CInt
                    ' throws and the Catch returns 0, the same result a failure gives.
                    Dim newChequeTransID As Integer = CInt(.Parameters("pChequeTransID").Value)
                    addChequeExpense = newChequeTransID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' 0 doubles as the failure marker. When connect() fails the function also returns 0,
            ' the Integer default.
            addChequeExpense = 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Deletes a cheque transaction by number through deleteChequetransaction, sending oldamount
    ''' with it, so oldamount is set first. trnsNo has no declared type, so it arrives as Object and
    ''' AddWithValue infers the database type from the runtime value. Returns 1 on success and 0 on
    ''' error or when connect() fails.
    ''' </summary>
    Public Function deleteChequetransaction(ByVal trnsNo) As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteChequetransaction"
                    .Parameters.AddWithValue("pTransNo", trnsNo)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .ExecuteNonQuery()
                End With
                deleteChequetransaction = 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deleteChequetransaction = 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' Looks up the customer attached to one expense transaction. The result carries only the id,
    ''' TransCustomer (client name and number), and an OceanMaster holding the bill of lading and
    ''' container number.
    ''' </summary>
    Public Function selectExpensecustomer(ByVal ptransid As Integer) As companyexpenses
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpensecustomeraccountdetails"
                    .Parameters.AddWithValue("pExpensetransid", ptransid)
                    rd = .ExecuteReader
                    Dim mycol As New ArrayList
                    ' Starts as a default instance, so a transaction id with no rows returns an
                    ' object with id 0 and an empty client rather than Nothing.
                    Dim accItem As New companyexpenses
                    While rd.Read
                        ' Each row overwrites the previous one, so with several rows only the last
                        ' is returned. The client goes into the tenth constructor slot
                        ' (TransCustomer), and the bill of lading goes into OceanMaster, not
                        ' BillofLading.
                        accItem = New companyexpenses(rd.Item("Expensetransid"), Nothing, Nothing, Nothing, Nothing, , Nothing, Nothing, Nothing,
                                                      New client(Nothing, rd.Item("clientname"), , , , , , , , rd.Item("clientnumber")), , , Nothing, , Nothing, , , Nothing, New OceanMaster(Nothing, , , , rd.Item("billoflading"), , , , , , , , , , , , , , rd.Item("containernumber")), Nothing, Nothing, Nothing)
                    End While
                    rd.Close()
                    selectExpensecustomer = accItem
                    Return selectExpensecustomer
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Petty Cash Customer")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only after an exception or a failed connect(), so Nothing from this method means
        ' the lookup failed, not that no row matched.
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists expenses dated from adate1 to adate2 in one currency through
    ''' selectExpensesTransactions and returns one fully built companyexpenses per row. Returns
    ''' Nothing on error or when connect() fails, and an empty list when no rows match.
    ''' </summary>
    Public Function selectexpenseList(ByVal adate1 As Date, ByVal adate2 As Date, ByVal curId As Integer) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpensesTransactions"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    .Parameters.AddWithValue("pCurrencyId", curId)

                    rd = .ExecuteReader
                    Dim mycol1 As New ArrayList
                    Dim anExpense As companyexpenses
                    While rd.Read
                        ' The positional mapping is: TransNo goes into transtype,
                        ' housebilloflading into BillofLading, Carnumber and Driver into
                        ' ExpenseDriver, and the credit account columns into CrAccount. account,
                        ' CarNum, customer, TransCustomer and Container stay empty. The User flags
                        ' are fixed values, not read from the row. A null oceanmasterid becomes an
                        ' OceanMaster with id 0, through IIf, which evaluates both branches.
                        anExpense = New companyexpenses(rd.Item("expensestransid"),
                                                      New charge(rd.Item("chargeid"), rd.Item("chargename"), rd.Item("chargeType"), 0, Nothing, Nothing,
                                                                 Nothing, Nothing, Nothing, Nothing, New account(rd.Item("accountID"), rd.Item("accountName"))),
                                                      rd.Item("expenseamount"),
                                                      New User(rd.Item("expenseuserid"), rd.Item("username"), , , , Nothing, ,
                                                               True, True, True, True, True, True, False, False, False, False, False, False, False, False, False,
                                                               False, False, False, False, False, False, False, False, False, True, True, False, True, True, False,
                                                               False, False, False, False, False, False, False, False, False, False, False), rd.Item("TransNo"),
                                                      , CDate(rd.Item("expensedate")),
                                                      New employee(rd.Item("employeeid"), rd.Item("recipientname"), , , , , , Nothing, Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                      Nothing, Nothing, rd.Item("housebilloflading"), , New bank(rd.Item("Bankid"), rd.Item("Bankname")), rd.Item("Paymode"),
                                                      New chequenumber(Nothing, rd.Item("Number")), rd.Item("DescribeExpense"), rd.Item("VourcherNo"), New freightcurrency(rd.Item("CurrencyId"), , , rd.Item("currencySymbol")),
                                                      New OceanMaster(IIf(rd.Item("oceanmasterid") Is DBNull.Value, 0, rd.Item("oceanmasterid"))), Nothing, New expensedriver(Nothing, Nothing, rd.Item("Carnumber"), Nothing, rd.Item("Driver")),
                                                          New accountItem(0, rd.Item("CrAccountItemName"), rd.Item("CrAccountType"), 0, New account(0, rd.Item("CrAccountName"), rd.Item("CrAccountType"), 0, Nothing, Nothing, , , 0)))
                        ' mycol1 is created fresh on each call, so callers never share a list
                        ' between calls.
                        mycol1.Add(anExpense)
                    End While
                    rd.Close()
                    selectexpenseList = mycol1
                    Return selectexpenseList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Expense List")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing here signals an error, which callers can tell apart from an empty list of no
        ' matches.
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the expenses tied to one house id through selectBLExpensetransactions, built exactly
    ''' as in selectexpenseList, with one addition: the row's Containers column goes into the same
    ''' OceanMaster argument that selectExpensecustomer fills with containernumber. Nothing means an
    ''' error; an empty list means no rows.
    ''' </summary>
    Public Function SelectBLExpensetransactions(ByVal vHouseId As Integer) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLExpensetransactions"
                    .Parameters.AddWithValue("pHouseId", vHouseId)
                    rd = .ExecuteReader
                    Dim mycol1 As New ArrayList
                    Dim anExpense As companyexpenses
                    While rd.Read
                        ' Same slot order as in selectexpenseList. Any change to the constructor's
                        ' parameter order must be mirrored in all three list readers.
                        anExpense = New companyexpenses(rd.Item("expensestransid"),
                                                      New charge(rd.Item("chargeid"), rd.Item("chargename"), rd.Item("chargeType"), 0, Nothing, Nothing,
                                                                 Nothing, Nothing, Nothing, Nothing, New account(rd.Item("accountID"), rd.Item("accountName"))),
                                                      rd.Item("expenseamount"),
                                                      New User(rd.Item("expenseuserid"), rd.Item("username"), , , , Nothing, ,
                                                               True, True, True, True, True, True, False, False, False, False, False, False, False, False, False,
                                                               False, False, False, False, False, False, False, False, False, True, True, False, True, True, False,
                                                               False, False, False, False, False, False, False, False, False, False, False), rd.Item("TransNo"),
                                                      , CDate(rd.Item("expensedate")),
                                                      New employee(rd.Item("employeeid"), rd.Item("recipientname"), , , , , , Nothing, Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                      Nothing, Nothing, rd.Item("housebilloflading"), , New bank(rd.Item("Bankid"), rd.Item("Bankname")), rd.Item("Paymode"),
                                                      New chequenumber(Nothing, rd.Item("Number")), rd.Item("DescribeExpense"), rd.Item("VourcherNo"), New freightcurrency(rd.Item("CurrencyId"), , , rd.Item("currencySymbol")),
                                                      New OceanMaster(IIf(rd.Item("oceanmasterid") Is DBNull.Value, 0, rd.Item("oceanmasterid")), , , , , , , , , , , , , , , , , , rd.Item("Containers")), Nothing, New expensedriver(Nothing, Nothing, rd.Item("Carnumber"), Nothing, rd.Item("Driver")),
                                                          New accountItem(0, rd.Item("CrAccountItemName"), rd.Item("CrAccountType"), 0, New account(0, rd.Item("CrAccountName"), rd.Item("CrAccountType"), 0, Nothing, Nothing, , , 0)))
                        mycol1.Add(anExpense)
                    End While
                    rd.Close()
                    SelectBLExpensetransactions = mycol1
                    Return SelectBLExpensetransactions

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Expense List")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same row mapping as SelectBLExpensetransactions, including Containers. Only the procedure
    ''' and the filter (a client id) differ.
    ''' </summary>
    Public Function SelectClientExpensetransactions(ByVal vClientId As Integer) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientExpensetransactions"
                    .Parameters.AddWithValue("pClientId", vClientId)
                    rd = .ExecuteReader
                    Dim mycol1 As New ArrayList
                    Dim anExpense As companyexpenses
                    While rd.Read
                        ' Kept identical to the mapping in the two list readers above, so a column
                        ' renamed in one procedure has to be renamed in every one.
                        anExpense = New companyexpenses(rd.Item("expensestransid"),
                                                      New charge(rd.Item("chargeid"), rd.Item("chargename"), rd.Item("chargeType"), 0, Nothing, Nothing,
                                                                 Nothing, Nothing, Nothing, Nothing, New account(rd.Item("accountID"), rd.Item("accountName"))),
                                                      rd.Item("expenseamount"),
                                                      New User(rd.Item("expenseuserid"), rd.Item("username"), , , , Nothing, ,
                                                               True, True, True, True, True, True, False, False, False, False, False, False, False, False, False,
                                                               False, False, False, False, False, False, False, False, False, True, True, False, True, True, False,
                                                               False, False, False, False, False, False, False, False, False, False, False), rd.Item("TransNo"),
                                                      , CDate(rd.Item("expensedate")),
                                                      New employee(rd.Item("employeeid"), rd.Item("recipientname"), , , , , , Nothing, Nothing, "", rd.Item("employeeLastName"), rd.Item("employeeMiddleName")),
                                                      Nothing, Nothing, rd.Item("housebilloflading"), , New bank(rd.Item("Bankid"), rd.Item("Bankname")), rd.Item("Paymode"),
                                                      New chequenumber(Nothing, rd.Item("Number")), rd.Item("DescribeExpense"), rd.Item("VourcherNo"), New freightcurrency(rd.Item("CurrencyId"), , , rd.Item("currencySymbol")),
                                                      New OceanMaster(IIf(rd.Item("oceanmasterid") Is DBNull.Value, 0, rd.Item("oceanmasterid")), , , , , , , , , , , , , , , , , , rd.Item("Containers")), Nothing, New expensedriver(Nothing, Nothing, rd.Item("Carnumber"), Nothing, rd.Item("Driver")),
                                                          New accountItem(0, rd.Item("CrAccountItemName"), rd.Item("CrAccountType"), 0, New account(0, rd.Item("CrAccountName"), rd.Item("CrAccountType"), 0, Nothing, Nothing, , , 0)))

                        mycol1.Add(anExpense)
                    End While
                    rd.Close()
                    SelectClientExpensetransactions = mycol1
                    Return SelectClientExpensetransactions

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Expense List")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Finds earlier payments recorded for a log id and container number, so a caller can refuse to
    ''' pay the same container twice. It returns a list of lightweight records: an empty list means
    ''' none exist, and Nothing means the query failed.
    ''' </summary>
    Public Function checkDoubleContainerPayment(ByVal lgID As Integer, ByVal contNo As String) As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkDoubleContainerPayment"
                    .Parameters.AddWithValue("pLogID", lgID)
                    .Parameters.AddWithValue("pContNo", contNo)
                    rd = .ExecuteReader
                    Dim mycol1 As New ArrayList
                    Dim anExpense As companyexpenses
                    While rd.Read
                        ' Only the id, charge id, amount, user id, date and employee id and name
                        ' are read. transtype is forced to 0 and every later slot keeps its
                        ' default, so DescribeExpense is "" and the nested objects are Nothing.
                        anExpense = New companyexpenses(rd.Item("expensestransid"),
                                                      New charge(rd.Item("chargeid"), , , Nothing, Nothing, Nothing, Nothing, , , , Nothing),
                                                      rd.Item("expenseamount"),
                                                      New User(rd.Item("expenseuserid"), , , , , Nothing, , True, True, True, True, True, True, False, False, False, False, False,
                                                               False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, , , ,),
                                                       0,
                                                      , CDate(rd.Item("expensedate")),
                                                      New employee(rd.Item("employeeid"), rd.Item("employeename"), , , , , , , , ""),
                                                     , , , , , , , , , , ,)
                        mycol1.Add(anExpense)
                    End While
                    rd.Close()
                    ' Callers typically test the Count of this list; a non-empty result lists the
                    ' existing payments for that pair.
                    checkDoubleContainerPayment = mycol1
                    Return checkDoubleContainerPayment

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Expense List")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns transport details for the expense whose id is in companyexpensesid, so that property
    ''' is set before the call. The result is a flat untyped list rather than objects.
    ''' </summary>
    Public Function selectTransportExpenseList() As ArrayList
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportExpenseList"
                    ' The filter comes from the instance, not an argument, so a fresh default
                    ' instance queries id 0.
                    .Parameters.AddWithValue("pExpensetransid", companyexpensesid)
                    rd = .ExecuteReader
                    Dim mycol As New ArrayList
                    ' Rows are flattened into one list of nine entries per row, in this order:
                    ' carnumber, employeename, destination, clientid, BillofLading, client label,
                    ' origin, NorrarixID, OceanmasterID (the order the screens read). Entry k of
                    ' row r is at index r*9+k. Adding, removing or reordering an Add shifts every
                    ' index callers rely on.
                    While rd.Read
                        ' carnumber, employeename, clientid and BillofLading are added as read, so
                        ' a null column stays DBNull.Value in the list. destination, origin,
                        ' NorrarixID and OceanmasterID are turned into "" instead.
                        mycol.Add(rd.Item("carnumber"))
                        mycol.Add(rd.Item("employeename"))
                        mycol.Add(IIf(rd.Item("destination") Is DBNull.Value, "", rd.Item("destination")))
                        mycol.Add((rd.Item("clientid")))
                        mycol.Add(rd.Item("BillofLading"))
                        ' Builds the client label as name, space, number in brackets: name X and
                        ' number 12 give "X [12]".
                        mycol.Add(rd.Item("clientname") & " " & "[" & rd.Item("clientnumber") & "]")
                        mycol.Add(IIf(rd.Item("origin") Is DBNull.Value, "", rd.Item("origin")))
                        mycol.Add(IIf(rd.Item("NorrarixID") Is DBNull.Value, "", rd.Item("NorrarixID")))
                        mycol.Add(IIf(rd.Item("OceanmasterID") Is DBNull.Value, "", rd.Item("OceanmasterID")))
                    End While
                    rd.Close()
                    selectTransportExpenseList = mycol
                    Return selectTransportExpenseList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Expense List")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up the customer of one company expense by companyexpensesid. It differs from
    ''' selectExpensecustomer in its procedure and in putting the client into customer rather than
    ''' TransCustomer. With no rows it returns a default instance; with several rows it keeps the
    ''' last.
    ''' </summary>
    Public Function selectcompanyexpensescustomer(ByVal ptransid As Integer) As companyexpenses
        Dim rd As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcompanyexpensescustomeraccountdetails"
                    .Parameters.AddWithValue("pcompanyexpensesid", ptransid)
                    rd = .ExecuteReader
                    Dim mycol As New ArrayList
                    Dim companyexpenses As New companyexpenses
                    While rd.Read
                        ' Nine arguments are passed, so the client lands in the ninth slot,
                        ' customer. Every other field keeps its constructor default.
                        companyexpenses = New companyexpenses(rd.Item("companyexpensesid"), Nothing, Nothing,
                                                              Nothing, Nothing, , Nothing, Nothing, New client(Nothing, rd.Item("clientname"), , , , , , , , rd.Item("clientnumber")))
                    End While
                    rd.Close()
                    selectcompanyexpensescustomer = companyexpenses
                    Return selectcompanyexpensescustomer
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Petty Cash Customer")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the core fields of an expense through editcompanyexpenses, keyed by
    ''' companyexpensesid. It also sends oldamount and, as the transaction number, transtype, so
    ''' both must hold the values for that row. When the object came from a list reader, transtype
    ''' already holds the row's TransNo.
    ''' </summary>
    Public Function editexpense() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanyexpenses"
                    .Parameters.AddWithValue("pexpensestransid", companyexpensesid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    ' Sent together with the new expenseamount. oldamount is 0 unless the caller
                    ' copied the previous amount into it.
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("ptransNumber", transtype)
                    .Parameters.AddWithValue("pDescribeExpense", DescribeExpense)
                    .ExecuteNonQuery()
                End With
                editexpense = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editexpense = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Update variant through editcompanyexpenses1 that also changes the customer, type, account,
    ''' employee, car, destination, a client id argument and the bill of lading. customer must be
    ''' set, because its clientid is read.
    ''' </summary>
    Public Function editexpense(ByVal pempid As Integer, ByVal carnum As String, ByVal Dest As String, ByVal clid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanyexpenses1"
                    .Parameters.AddWithValue("pcompanyexpensesid", companyexpensesid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pemployeeid", pempid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pdestination", Dest)
                    ' clid is sent separately from customer.clientid above, so the procedure
                    ' receives two client ids that may differ.
                    .Parameters.AddWithValue("pclientid", clid)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .ExecuteNonQuery()
                End With
                editexpense = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editexpense = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Update variant through editcompanyexpenses that sends vendor id and type instead of the
    ''' client id and bill of lading of the four-argument overload. Like that overload, it needs
    ''' customer set and oldamount filled.
    ''' </summary>
    Public Function editexpense(ByVal pempid As Integer, ByVal carnum As String, ByVal Dest As String, ByVal vndid As Integer, ByVal vndtype As Char) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanyexpenses"
                    .Parameters.AddWithValue("pcompanyexpensesid", companyexpensesid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pemployeeid", pempid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pdestination", Dest)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .ExecuteNonQuery()
                End With
                editexpense = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editexpense = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Deletes the expense identified by companyexpensesid, passing transtype as the transaction
    ''' number. For list-read objects that is the row's TransNo. Returns 1 on success and 0 on error
    ''' or when connect() fails.
    ''' </summary>
    Public Function deletecompanyexpenses() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecompanyexpenses"
                    .Parameters.AddWithValue("pexpensestransid", companyexpensesid)
                    ' A default instance has transtype 0, so objects not built from list rows need
                    ' transtype assigned before the call.
                    .Parameters.AddWithValue("PtransNumber", transtype)
                    .ExecuteNonQuery()
                End With
                deletecompanyexpenses = 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deletecompanyexpenses = 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function
End Class
