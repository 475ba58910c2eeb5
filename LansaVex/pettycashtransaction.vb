' Keeps one petty-cash record in memory and moves it to and from a MySQL database, mostly through
' stored procedures. The database methods share one sequence: call connect(), attach a new
' MySqlCommand to the shared _cn, bind the object's current property values plus the method's own
' arguments, execute, and close the connection in Finally. All of them except
' CheckPettyCashPendingRequests catch exceptions and show them in a message box. The write methods
' read nested objects such as the charge, user, recipient, ocean master, customers, Currency and
' CrAccount, so those must be set first; if one is Nothing, the call fails inside Try and returns
' False, 0 or Nothing. The Integer-returning inserts hand back the new ID from an output parameter
' without storing it, while the container-link, lookup, approval and delete methods key on
' pettycashtransid, so callers copy that ID across in between. The list methods turn rows into new
' instances or into flat ArrayLists that are read by position.
Imports System.Data
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' One petty-cash row, which may be an expense, a cheque expense or a payment request, together
''' with the database calls that add, edit, approve, list and delete it. Because the class is marked
''' Serializable, every field type (charge, employee, client, OceanMaster, shippingagent,
''' shipmentcontainer, freightcurrency, accountItem, expensedriver, norrarix) must also be
''' serializable. If one is not, serializing an instance throws.
''' </summary>
<Serializable()> Public Class pettycashtransaction
    ''' <summary>
    ''' Row key. The approve, container-link, lookup and delete methods act on the row with this ID,
    ''' and several inserts send it on as pRequestID or pCompanyexpenseId. The list methods fill it
    ''' from pettycashtransid, or from pettycashRequestid for request rows, so the same field holds
    ''' IDs from two kinds of row.
    ''' </summary>
    Private _pettycashtransid As Integer
    ''' <summary>
    ''' Charge of the expense. Every add and edit method reads its chargeid, so it must be set
    ''' before those calls; if it is Nothing, they show a message box and return their failure
    ''' value.
    ''' </summary>
    Private _expensedescription As charge
    Private _recipient As employee
    Private _expenseamount As Decimal
    ''' <summary>
    ''' Ocean master link. The add and edit methods send its oceanmasterid, and the list methods
    ''' build it with ID 0 when the column is DBNull, so an ID of 0 here marks a row without one.
    ''' </summary>
    Private _oceanmaster As OceanMaster
    ''' <summary>
    ''' Client sent as pcustomerid by the add and edit methods. The lists build it from
    ''' pettycashcustomerid and turn DBNull into client ID 0.
    ''' </summary>
    Private _client As client
    ''' <summary>
    ''' Second client, kept apart from _client. The write methods send its clientid as
    ''' pTransCustomerid, while _client goes out as pcustomerid; the request lists fill it from
    ''' TransCustID.
    ''' </summary>
    Private _transClient As client
    Private _transtype As String
    ''' <summary>
    ''' Free-text account sent as paccount. It is separate from the account objects inside the
    ''' charge and inside CrAccount.
    ''' </summary>
    Private _account As String
    ''' <summary>
    ''' Entering user. Every add and edit method sends its userid, and the lists rebuild it from
    ''' expenseuserid and username.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Stays at Date's default value, the first day of year 1, unless it is set. The add, edit and
    ''' delete methods send it as it is.
    ''' </summary>
    Private _expensedate As Date
    ''' <summary>
    ''' Amount before an edit or delete, sent as poldamount. Only its setter changes it: neither the
    ''' constructor nor any list method fills it, so it is 0 unless the caller assigns it.
    ''' </summary>
    Private _oldamount As Decimal
    Private _BillofLading As String
    ''' <summary>
    ''' Car number. It is filled by selectTruckBLByContainerNo and by both request lists from their
    ''' Carnumber column.
    ''' </summary>
    Private _carnumber As String
    Private _pettyCashDescription As String
    Private _requestStatus As String
    ''' <summary>
    ''' Filled only by the request lists, which build a shippingagent from the row's DriverID.
    ''' </summary>
    Private _vendor As shippingagent
    ''' <summary>
    ''' The initializer and the constructor's default both leave this as an empty string, which the
    ''' upper-casing FlagInfo getter needs in order to run.
    ''' </summary>
    Private _flagInfo As String = ""
    ''' <summary>
    ''' Read by the four container-link methods, which use its shipmentcontainerid, its
    ''' containerNumber or both. If it is Nothing, each of them fails into its Catch and returns
    ''' False.
    ''' </summary>
    Private _Container As shipmentcontainer
    ''' <summary>
    ''' Voucher number, sent as pVourcherNo by the full insert, cheque, currency and second request
    ''' methods and by the fullest editexpense. selectexpenseList reads it back from VourcherNo, and
    ''' the request lists read it from VoucherNo.
    ''' </summary>
    Private _PVNumber As String
    ''' <summary>
    ''' Required as a filter by selectexpenseList and both selectexpenseRequestList overloads, which
    ''' send its ID. The full insert, cheque and second request methods also read its exchangerate,
    ''' so it must be set before any of these.
    ''' </summary>
    Private _Currency As freightcurrency
    Private _Interchange As String = ""
    Private _TransNo As Integer
    ''' <summary>
    ''' Credit account item. Only the addpettycashtransaction3 overload of addexpense reads it,
    ''' taking the ID, name and type from its nested Account, so both it and that Account must be
    ''' set for that call.
    ''' </summary>
    Private _CrAccount As accountItem
    Public Property Vendor() As shippingagent
        Get
            Return _vendor
        End Get
        Set(ByVal value As shippingagent)
            _vendor = value
        End Set
    End Property
    Public Property RequestStatus() As String
        Get
            Return _requestStatus
        End Get
        Set(ByVal value As String)
            _requestStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Stored and returned in upper case, so a value set as "fuel advance" reads back as "FUEL
    ''' ADVANCE". Both accessors call ToUpper, so assigning Nothing throws NullReferenceException in
    ''' the setter.
    ''' </summary>
    Public Property PettyCashDescription() As String
        Get
            Return _pettyCashDescription.ToUpper
        End Get
        Set(ByVal value As String)
            _pettyCashDescription = value.ToUpper
        End Set
    End Property
    Public Property pettycashtransid() As Integer
        Get
            Return _pettycashtransid
        End Get
        Set(ByVal value As Integer)
            _pettycashtransid = value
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
    Public Property myexpensedescription() As charge
        Get
            Return _expensedescription
        End Get
        Set(ByVal value As charge)
            _expensedescription = value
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
    Public Property expensedate() As Date
        Get
            Return _expensedate
        End Get
        Set(ByVal value As Date)
            _expensedate = value
        End Set
    End Property
    Public Property myoceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property
    Public Property transtype() As String
        Get
            Return _transtype
        End Get
        Set(ByVal value As String)
            _transtype = value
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
    Public Property customer() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property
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
    ''' Upper-cased on both set and get, like PettyCashDescription. The lists fill it from the
    ''' FlagInfo column through CStr, which throws on DBNull before the property is reached.
    ''' </summary>
    Public Property FlagInfo() As String
        Get
            Return _flagInfo.ToUpper
        End Get
        Set(ByVal value As String)
            _flagInfo = value.ToUpper
        End Set
    End Property
    Public Property Container() As shipmentcontainer
        Get
            Return _Container
        End Get
        Set(ByVal value As shipmentcontainer)
            _Container = value
        End Set
    End Property
    Public Property PVNumber() As String
        Get
            Return _PVNumber
        End Get
        Set(ByVal value As String)
            _PVNumber = value
        End Set
    End Property
    Public Property Currency() As freightcurrency
        Get
            Return _Currency
        End Get
        Set(ByVal value As freightcurrency)
            _Currency = value
        End Set
    End Property
    Public Property Interchange() As String
        Get
            Return _Interchange
        End Get
        Set(ByVal value As String)
            _Interchange = value
        End Set
    End Property
    Public Property TransNo As Integer
        Get
            Return _TransNo
        End Get
        Set(value As Integer)
            _TransNo = value
        End Set
    End Property
    Public Property CrAccount As accountItem
        Get
            Return _CrAccount
        End Get
        Set(value As accountItem)
            _CrAccount = value
        End Set
    End Property
    ''' <summary>
    ''' Auto-implemented. selectexpenseList fills it with the car number and driver of each row;
    ''' that method leaves CarNum empty.
    ''' </summary>
    Public Property ExpenseDriver As expensedriver
    ''' <summary>
    ''' Auto-implemented. Only the request lists fill it, with the consignee's name and number and
    ''' the house bill of lading of the row.
    ''' </summary>
    Public Property Norrarix As norrarix
    Public Property Remarks As String
    ''' <summary>
    ''' Every parameter is optional, so New pettycashtransaction(0) gives a usable empty object:
    ''' references are Nothing, numbers are 0, strings are empty and RequestStatus is "Pending".
    ''' Value-type parameters that default to Nothing take their type's zero value. The order is not
    ''' the field order: the ocean master comes fourth and the user fifth. The list methods in this
    ''' class pass up to all 25 arguments by position, so inserting or reordering a parameter here
    ''' silently shifts every one of those calls.
    ''' </summary>
    Public Sub New(Optional ByVal ppettycashtransid As Integer = Nothing,
                   Optional ByVal pexpensedescription As charge = Nothing,
                   Optional ByVal pexpenseamount As Decimal = Nothing,
                   Optional ByVal poceanmaster As OceanMaster = Nothing,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal ptranstype As String = "",
                   Optional ByVal paccount As String = "",
                   Optional ByVal pexpensedate As Date = Nothing,
                   Optional ByVal precipient As employee = Nothing,
                   Optional ByVal pcustomer As client = Nothing, Optional ByVal pTransCustomer As client = Nothing, Optional ByVal pBillofLading As String = "", Optional ByVal pCarNum As String = "", Optional ByVal pPettyCashDescription As String = "",
                   Optional ByVal pRequestStatus As String = "Pending",
                   Optional ByVal pVendor As shippingagent = Nothing,
                   Optional ByVal pFlagInfo As String = "",
                   Optional ByVal pContainer As shipmentcontainer = Nothing,
                   Optional ByVal pPVNumber As String = "",
                   Optional ByVal pCurrency As freightcurrency = Nothing,
                   Optional ByVal pInterchange As String = "",
                   Optional ByVal pTransNo As Integer = 0,
                   Optional ByVal pCrAccount As accountItem = Nothing,
                   Optional ByVal pexpensedriver As expensedriver = Nothing,
                   Optional ByVal pNorrarix As norrarix = Nothing)
        Me.pettycashtransid = ppettycashtransid
        Me.myexpensedescription = pexpensedescription
        Me.expenseamount = pexpenseamount
        Me.expenseuser = puser
        Me.expensedate = pexpensedate
        Me.recipient = precipient
        Me.myoceanmaster = poceanmaster
        Me.customer = pcustomer
        Me._transtype = ptranstype
        Me.account = paccount
        Me.TransCustomer = pTransCustomer
        Me.BillofLading = pBillofLading
        Me.CarNum = pCarNum
        ' Goes through the property, so the stored text is upper-cased here. Passing Nothing
        ' instead of the default empty string throws.
        Me.PettyCashDescription = pPettyCashDescription
        Me.RequestStatus = pRequestStatus
        Me.Vendor = pVendor
        ' Upper-cased by the property in the same way, with the same need for a non-Nothing value.
        Me.FlagInfo = pFlagInfo
        Me.Container = pContainer
        Me.PVNumber = pPVNumber
        Me.Currency = pCurrency
        Me.Interchange = pInterchange
        Me.TransNo = pTransNo
        Me.CrAccount = pCrAccount
        Me.ExpenseDriver = pexpensedriver
        Me.Norrarix = pNorrarix
    End Sub
    ''' <summary>
    ''' Simplest insert. It sends only amount, user, date, transtype and account to
    ''' addsalarypaymentPettyCash, so the charge, recipient and both customers may stay Nothing for
    ''' this call. It returns True once ExecuteNonQuery completes and False after any exception.
    ''' </summary>
    Function addexpense() As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            ' The With block runs only when connect() reports success. Otherwise the function
            ' returns Boolean's default, False, and shows no message.
            If connect() Then
                With command
                    .Connection = _cn
                    ' In StoredProcedure mode CommandText is a procedure name, and the connector
                    ' binds parameters to the procedure's parameters by name. Each name below,
                    ' spelling included, must therefore match the procedure's.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsalarypaymentPettyCash"
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    ' expenseuser must be set. If it is Nothing, this line throws inside Try and
                    ' the call ends with a message box and False.
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .ExecuteNonQuery()
                    addexpense = True
                End With
            End If
        Catch ex As Exception
            ' Errors reach the user only as a modal message box. The caller sees just the False
            ' result, never the exception.
            MsgBox(ex.Message)
            addexpense = False
        Finally
            ' Connection is assigned only after connect() succeeds, so this check skips Close when
            ' there was none. Otherwise it closes the shared _cn, and the next method must connect
            ' again.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Insert with transport details through addpettycashtransaction. The destination goes as free
    ''' text in pdestination, whereas the later overloads send a destination ID. It reads charge,
    ''' user, recipient, ocean master, customer and TransCustomer, so all six must be set.
    ''' </summary>
    Function addexpense(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As Integer, ByVal Dest As String) As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashtransaction"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid)
                    .Parameters.AddWithValue("pdestination", Dest)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .ExecuteNonQuery()
                    addexpense = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addexpense = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same transport insert as the overload above, through addpettycashtransaction1, with vendor
    ''' ID and type, bill of lading, debit account and description added and the destination sent as
    ''' an ID. pettycashtransid goes as pRequestID, so whatever it holds at call time, 0 for a
    ''' default-built object, reaches the procedure.
    ''' </summary>
    Function addexpense(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As Integer, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, ByVal DrAccID As Short, ByVal DrAccItemID As Short) As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashtransaction1"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pDrAccID", DrAccID)
                    .Parameters.AddWithValue("pDrAccItemID", DrAccItemID)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pRequestID", pettycashtransid)
                    .ExecuteNonQuery()
                    addexpense = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addexpense = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fullest insert, through addpettycashtransaction3, returning the new row's ID instead of a
    ''' Boolean. Beyond the overloads above it sends yard, container number, origin, voucher,
    ''' interchange, port call, currency and the credit account, so Currency and CrAccount with its
    ''' Account must be set as well. The driver's ID and name both come from the empid employee.
    ''' </summary>
    Function addexpense(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As employee, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, ByVal ydID As Integer, ByVal cntNo As String, ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal Orig As Short, Optional ByVal pInterchange As String = "", Optional ByVal pPortCallID As Integer = Nothing, Optional ByVal curId As Integer = 1) As Integer
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashtransaction3"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .Parameters.AddWithValue("pDrAccID", DrAccID)
                    .Parameters.AddWithValue("pDrAccItemID", DrAccItemID)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pRequestID", pettycashtransid)
                    .Parameters.AddWithValue("pYardID", ydID)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid.employeeid)
                    .Parameters.AddWithValue("pDriver", empid.Name)
                    .Parameters.AddWithValue("pContainerNumber", cntNo)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pOriginID", Orig)
                    .Parameters.AddWithValue("pVourcherNo", PVNumber)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("pInterchange", pInterchange)
                    ' pPortCallID defaults to Nothing, which for Integer is 0, so leaving it out
                    ' sends 0 rather than a database NULL.
                    .Parameters.AddWithValue("pPortCallID", pPortCallID)
                    ' Both the currency ID and its rate are read from Currency at call time. If
                    ' Currency is Nothing, the call throws here, before ExecuteNonQuery, so
                    ' nothing is written.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pCurrencyRate", Currency.exchangerate)
                    ' CrAccount.Account supplies the credit account's ID, name and type, and
                    ' CrAccount itself supplies the item ID.
                    .Parameters.AddWithValue("pCrAccountId", CrAccount.Account.accountId)
                    .Parameters.AddWithValue("pCrAccountItemId", CrAccount.AccountItemId)
                    .Parameters.AddWithValue("pCrAccountName", CrAccount.Account.accountName)
                    .Parameters.AddWithValue("pCrAccountType", CrAccount.Account.accountType)

                    ' Output parameter added after all the inputs. It is read back by this same
                    ' name after execution, so the name here, the one below and the procedure's
                    ' must agree.
                    .Parameters.Add("pPettycasshTransID", MySqlDbType.Int32)
                    .Parameters("pPettycasshTransID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' CInt throws if the procedure leaves the output NULL, and that also lands in
                    ' the Catch. The function therefore returns 0 whenever the call, the
                    ' conversion or connect() fails; for example, an output of 4711 returns 4711.
                    Dim TransID = CInt(.Parameters("pPettycasshTransID").Value)
                    addexpense = TransID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addexpense = Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Cheque variant of the full insert, through AddChequeTransaction2. The credit side arrives as
    ''' explicit CrAccID, CrAccItemID and CrAccName arguments rather than from CrAccount, and a
    ''' cheque number and bank ID are added. pettycashtransid goes as pCompanyexpenseId and
    ''' PettyCashDescription as pChequeDescription. It returns the ID from pChequeTransID, or 0 on
    ''' any failure.
    ''' </summary>
    Function addChequeExpense(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As employee, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, ByVal ydID As Integer, ByVal cntNo As String, ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal Orig As Short, ByVal CrAccID As Short, ByVal CrAccItemID As Short, ByVal CrAccName As String, ByVal CheqNo As String, ByVal bnkID As Integer, ByVal portcallID As Integer) As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddChequeTransaction2"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pCompanyexpenseId", pettycashtransid)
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
                    .Parameters.AddWithValue("pChequeDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pYardID", ydID)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid.employeeid)
                    .Parameters.AddWithValue("pDriver", empid.Name)
                    .Parameters.AddWithValue("pContainerNumber", cntNo)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pOriginID", Orig)
                    .Parameters.AddWithValue("pVourcherNo", PVNumber)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    ' Currency must be set here too. If it is Nothing, the call throws before
                    ' execution and the result is 0.
                    .Parameters.AddWithValue("pCurrencyID", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pCurrencyRate", Currency.exchangerate)
                    .Parameters.AddWithValue("pPortcallID", portcallID)
                    .Parameters.Add("pChequeTransID", MySqlDbType.Int32)
                    .Parameters("pChequeTransID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' Read from pChequeTransID, not from the pPettycasshTransID used by the other
                    ' inserts.
                    Dim TransID = CInt(.Parameters("pChequeTransID").Value)
                    addChequeExpense = TransID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addChequeExpense = Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs the same parameter list as the full addexpense overload up to pcustomerid, but through
    ''' addpettycashtransactionCurrency. It sends no interchange, port call, currency or credit
    ''' account, and it reads neither Currency nor CrAccount, so both may be Nothing here. It
    ''' returns the new ID, or 0 on failure.
    ''' </summary>
    Function addexpenseCurrency(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As employee, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, ByVal ydID As Integer, ByVal cntNo As String, ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal Orig As Short) As Integer
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashtransactionCurrency"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .Parameters.AddWithValue("pDrAccID", DrAccID)
                    .Parameters.AddWithValue("pDrAccItemID", DrAccItemID)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pRequestID", pettycashtransid)
                    .Parameters.AddWithValue("pYardID", ydID)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid.employeeid)
                    .Parameters.AddWithValue("pDriver", empid.Name)
                    .Parameters.AddWithValue("pContainerNumber", cntNo)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pOriginID", Orig)
                    .Parameters.AddWithValue("pVourcherNo", PVNumber)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.Add("pPettycasshTransID", MySqlDbType.Int32)
                    .Parameters("pPettycasshTransID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim TransID = CInt(.Parameters("pPettycasshTransID").Value)
                    addexpenseCurrency = TransID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addexpenseCurrency = Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Records a request through addpettyCashRequest and returns its new ID, or 0 on failure. empid
    ''' here is a plain employee ID, so no driver name is sent; the overload below takes an employee
    ''' and also sends its Name as pDriver.
    ''' </summary>
    Function addRequest(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As Integer, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, Optional ByVal pInterchange As String = "") As Integer
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettyCashRequest"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    ' The interchange comes from the pInterchange argument, which defaults to an
                    ' empty string. The Interchange property is not read here.
                    .Parameters.AddWithValue("pInterchange", pInterchange)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.Add("pPettycasshTransID", MySqlDbType.Int32)
                    .Parameters("pPettycasshTransID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim TransID = CInt(.Parameters("pPettycasshTransID").Value)
                    addRequest = TransID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addRequest = Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Request insert through addpettyCashRequest2, extending the overload above with container
    ''' number, origin, voucher number and Currency's ID and rate, so Currency must be set. empid is
    ''' an employee object whose ID and Name are both sent.
    ''' </summary>
    Function addRequest(ByVal hseid As Integer, ByVal carnum As String, ByVal empid As employee, ByVal Dest As Integer, ByVal vndid As Integer, ByVal vndtype As Char, ByVal ydID As Integer, ByVal cntNo As String, ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal Orig As Short, Optional ByVal pInterchange As String = "") As Integer
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettyCashRequest2"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pemployeeid", empid.employeeid)
                    .Parameters.AddWithValue("pDriver", empid.Name)
                    .Parameters.AddWithValue("pContainerNumber", cntNo)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pTransCustomerid", TransCustomer.clientid)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pOriginID", Orig)
                    .Parameters.AddWithValue("pVourcherNo", PVNumber)
                    .Parameters.AddWithValue("pInterchange", pInterchange)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .Parameters.AddWithValue("pCurrencyRate", Currency.exchangerate)
                    .Parameters.Add("pPettycasshTransID", MySqlDbType.Int32)
                    .Parameters("pPettycasshTransID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim TransID = CInt(.Parameters("pPettycasshTransID").Value)
                    ' On success this is the new request's ID, which the caller can store in
                    ' pettycashtransid before calling AddPettyCashRequestContainer or
                    ' AddPettyCashContainerNumberRequest.
                    addRequest = TransID
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addRequest = Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Counts pending requests by reading every matching row rather than asking the database for a
    ''' count. There is no Catch here, so connection or query errors reach the caller instead of a
    ''' message box. Returns 0 when connect() fails.
    ''' </summary>
    Function CheckPettyCashPendingRequests() As Integer
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Dim TotalPendRequests As Integer = 0
        Try
        If connect() Then
            With command
                .Connection = _cn
                .CommandType = CommandType.Text
                ' A plain SQL statement rather than a stored procedure, so the table and column
                ' names here depend directly on the schema.
                .CommandText = "SELECT * FROM pettycashrequests WHERE RequestStatus = 'PENDING'"
                myreader = .ExecuteReader()
                While myreader.Read()
                    ' Each row's status is converted with CStr and upper-cased before counting, so
                    ' the loop tests the same condition as the WHERE clause without regard to
                    ' letter case.
                    If CStr(myreader("RequestStatus")).ToUpper = "PENDING" Then
                        TotalPendRequests = TotalPendRequests + 1
                    End If
                End While
                myreader.Close()
                CheckPettyCashPendingRequests = TotalPendRequests
            End With
        Else
        End If
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Links the container with shipmentcontainerid to the row pettycashtransid through
    ''' AddPettyCashContainer. The add methods return the new ID without storing it, so the caller
    ''' must assign pettycashtransid and Container before calling.
    ''' </summary>
    Function aAddPettyCashContainer() As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPettyCashContainer"
                    .Parameters.AddWithValue("pPettyCashID", pettycashtransid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .ExecuteNonQuery()
                    aAddPettyCashContainer = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            aAddPettyCashContainer = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Like aAddPettyCashContainer, but through AddExpenseContainer, and it sends the container
    ''' number as well. Container must therefore carry both its ID and its containerNumber.
    ''' </summary>
    Function AddExpenseContainer() As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddExpenseContainer"
                    .Parameters.AddWithValue("pPettyCashID", pettycashtransid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pContainerNumber", Container.containerNumber)
                    .ExecuteNonQuery()
                    AddExpenseContainer = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            AddExpenseContainer = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends only the container number, not its ID, so it suits a container known only by number.
    ''' Container must still be a non-Nothing object to hold that number.
    ''' </summary>
    Function AddPettyCashContainerNumber() As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPettyCashContainerNumber"
                    .Parameters.AddWithValue("pPettyCashID", pettycashtransid)
                    .Parameters.AddWithValue("pContainerNumber", Container.containerNumber)
                    .ExecuteNonQuery()
                    AddPettyCashContainerNumber = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            AddPettyCashContainerNumber = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Request-side twin of AddPettyCashContainerNumber, sending the same two values to
    ''' AddPettyCashContainerNumberRequest. pettycashtransid must hold a request ID here, as
    ''' returned by addRequest.
    ''' </summary>
    Function AddPettyCashContainerNumberRequest() As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPettyCashContainerNumberRequest"
                    .Parameters.AddWithValue("pPettyCashID", pettycashtransid)
                    .Parameters.AddWithValue("pContainerNumber", Container.containerNumber)
                    .ExecuteNonQuery()
                    AddPettyCashContainerNumberRequest = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            AddPettyCashContainerNumberRequest = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Request-side twin of aAddPettyCashContainer, linking by container ID to the request in
    ''' pettycashtransid.
    ''' </summary>
    Function AddPettyCashRequestContainer() As Boolean
        Dim _culture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPettyCashRequestContainer"
                    .Parameters.AddWithValue("pPettyCashID", pettycashtransid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .ExecuteNonQuery()
                    AddPettyCashRequestContainer = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            AddPettyCashRequestContainer = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads up to 200 rows of otherexpenses and returns them as otherexpense objects rather than
    ''' as pettycashtransaction. There is no ORDER BY, so which 200 rows come back is left to the
    ''' database. It returns Nothing when a read or conversion fails and when connect() does not
    ''' succeed.
    ''' </summary>
    Function selectexpense() As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from otherexpenses limit 200"
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' Each column is converted directly, so a DBNull in any of them throws and
                        ' the whole list is lost. CChar keeps only the first character of the
                        ' oceanmaster column, and the description object gets an empty text and
                        ' the code "n"c.
                        Dim newexpense As New otherexpense(CInt(myreader("pettycashtransid")), New expensesdescription(CInt(myreader("expensedescriptionid")), pdescription:="", pcustAcc:="n"c), CDec(myreader("expenseamount")), CChar(myreader("oceanmaster")), New User(puserid:=CInt(myreader("expenseuserid"))), CDate(myreader("expensedate")), CStr(myreader("recipient")))
                        myarray.Add(newexpense)
                    End While
                    myreader.Close()
                    selectexpense = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            selectexpense = Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists expenses dated between adate1 and adate2 for the currency in Currency, one
    ''' pettycashtransaction per row. On any failure the "Expense List" message box appears and the
    ''' rows already read are discarded.
    ''' </summary>
    Function selectexpenseList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashtransactions"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    ' Currency must be set before the call. If it is Nothing, this line throws and
                    ' the list comes back Nothing.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' Positional arguments, in constructor order: ID, a charge with its
                        ' account name, amount, OceanMaster (DBNull ID becomes 0), user,
                        ' transtype, account, date, recipient with full name, customer (DBNull
                        ' becomes 0), no TransCustomer, empty bill of lading and car number,
                        ' Description, "Pending", no vendor, FlagInfo, no container, VourcherNo,
                        ' no Currency, empty interchange, TransNo 0, the credit account item and
                        ' an expensedriver. The results carry no Currency, and RequestStatus is
                        ' always "Pending".
                        Dim newExpense As New pettycashtransaction(CInt(myreader("pettycashtransid")), New charge(CInt(myreader("chargeid")), CStr(myreader("chargeName")), CStr(myreader("chargeType")), pAccount:=New account(paccountName:=CStr(myreader("accountName")))), CDec(myreader("expenseAmount")), New OceanMaster(CInt(IIf(myreader("oceanmasterid") Is System.DBNull.Value, 0, myreader("oceanmasterid"))), pbilloflading:=CStr(myreader("houseBillofLading"))),
                                                                   New User(CInt(myreader("expenseuserid")), CStr(myreader("username"))), CStr(myreader("transtype")), CStr(myreader("account")), CDate(myreader("expensedate")), New employee(CInt(myreader("employeeid")), CStr(myreader("recipientname")), pLastName:=CStr(myreader("RecipientLastName")), pMiddleName:=CStr(myreader("RecipientMiddleName"))), New client(pclientid:=CInt(IIf(myreader("pettycashcustomerid") Is System.DBNull.Value, 0, myreader("pettycashcustomerid")))), Nothing, "", "", CStr(myreader("Description")), "Pending", Nothing, CStr(myreader("FlagInfo")), Nothing, CStr(myreader("VourcherNo")), Nothing, "", 0, New accountItem(0, CStr(myreader("CrAccountItemName")), CStr(myreader("CrAccountType")), , New account(paccountName:=CStr(myreader("CrAccountName")), paccountType:=CStr(myreader("CrAccountType"))), ""), New expensedriver(pCarNumber:=CStr(myreader("Carnumber")), pDriver:=CStr(myreader("Driver"))))
                        myarray.Add(newExpense)
                    End While
                    myreader.Close()
                    selectexpenseList = myarray
                End With
            End If
        Catch ex As Exception
            ' This Catch assigns nothing, so the function returns Nothing after the message. The
            ' Boolean and Integer methods set their failure value explicitly instead.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Expenses booked against one house ID. Each result has a charge with only its ID and name, no
    ''' OceanMaster or customers, and an empty account and description. It also gets a
    ''' freightcurrency with the row's currency ID and symbol, so unlike the results of
    ''' selectexpenseList its items do carry a Currency.
    ''' </summary>
    Function selectBLexpenseList(ByVal vHouseId As Integer) As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLExpensetransactions"
                    .Parameters.AddWithValue("pHouseId", vHouseId)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' The commas left empty inside the freightcurrency call skip that
                        ' constructor's second and third optional parameters. The Nothing and
                        ' empty values between recipient and currency fill the constructor slots
                        ' from customer to PVNumber.
                        Dim newExpense As New pettycashtransaction(CInt(myreader("pettycashtransid")), New charge(CInt(myreader("chargeid")), CStr(myreader("chargeName"))), CDec(myreader("expenseAmount")), Nothing,
                                                                   New User(CInt(myreader("expenseuserid")), CStr(myreader("username"))), CStr(myreader("transtype")), "", CDate(myreader("expensedate")), New employee(CInt(myreader("employeeid")), CStr(myreader("recipientname")), pLastName:=CStr(myreader("RecipientLastName")), pMiddleName:=CStr(myreader("RecipientMiddleName"))), Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", New freightcurrency(CInt(myreader("CurrencyId")), , , CStr(myreader("CurrencySymbol"))))
                        myarray.Add(newExpense)
                    End While
                    myreader.Close()
                    selectBLexpenseList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Request rows between two dates for the currency in Currency, which must be set. Unlike
    ''' selectexpenseList, it takes RequestStatus, TransNo, TransCustomer, bill of lading, car
    ''' number, vendor, container, interchange, payment account and Norrarix from the row.
    ''' ExpenseDriver is left Nothing, and Currency is not filled in.
    ''' </summary>
    Function selectexpenseRequestList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashRequests"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' pettycashRequestid fills the pettycashtransid slot, so later calls such
                        ' as deletepettycashRequest or selectpettycashRequestcustomer act on the
                        ' request. DriverID becomes the vendor's shippingagent ID, and
                        ' hbilloflading goes both to OceanMaster as pbookingnumber and to norrarix
                        ' as pbilloflading.
                        Dim newExpense As New pettycashtransaction(CInt(myreader("pettycashRequestid")), New charge(CInt(myreader("chargeid")), CStr(myreader("chargeName")), CStr(myreader("chargeType")), pAccount:=New account(CInt(myreader("accountID")), CStr(myreader("AccountName"))), paccountItem:=New accountItem(CInt(myreader("accountItemID")))),
                                                                   CDec(myreader("expenseAmount")), New OceanMaster(CInt(IIf(myreader("oceanmasterid") Is System.DBNull.Value, 0, myreader("oceanmasterid"))), pbilloflading:=CStr(myreader("BillofLading")), pbookingnumber:=CStr(myreader("hbilloflading"))),
                                                                   New User(CInt(myreader("expenseuserid")), CStr(myreader("username"))), CStr(myreader("transtype")), CStr(myreader("account")), CDate(myreader("expensedate")), New employee(CInt(myreader("employeeid")), CStr(myreader("recipientname")), pLastName:=CStr(myreader("recipientLname")), pMiddleName:=CStr(myreader("recipientMname"))), New client(pclientid:=CInt(IIf(myreader("pettycashcustomerid") Is System.DBNull.Value, 0, myreader("pettycashcustomerid")))),
                                                                   New client(pclientid:=CInt(myreader("TransCustID"))), CStr(myreader("TransBLNo")), CStr(myreader("Carnumber")), CStr(myreader("Description")), CStr(myreader("RequestStatus")), New shippingagent(CInt(myreader("DriverID"))), CStr(myreader("FlagInfo")), New shipmentcontainer(CInt(myreader("ContainerID")), , CStr(myreader("ContainerNumber"))), CStr(myreader("VoucherNo")), Nothing, CStr(myreader("Interchange")), CInt(myreader("TransNo")), New accountItem(CInt(myreader("PaymentAccountItemId")), CStr(myreader("PaymentAccountItemName")), , , New account(CInt(myreader("PaymentAccountId")), CStr(myreader("PaymentAccountName")))), Nothing,
                                                                   New norrarix(CInt(myreader("NorrarixId")), pconsignee:=New client(pname:=CStr(myreader("BLClientName")), pclientnumber:=CStr(myreader("BLClientNumber"))), pbilloflading:=CStr(myreader("hbilloflading")), pClientBLReference:=CStr(myreader("ReferenceNumber"))))
                        myarray.Add(newExpense)
                    End While
                    myreader.Close()
                    selectexpenseRequestList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The same request list restricted to user usID through selectpettycashRequestsByUserID;
    ''' Currency is still required as a filter.
    ''' </summary>
    Function selectexpenseRequestList(ByVal adate1 As Date, ByVal adate2 As Date, ByVal usID As Integer) As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashRequestsByUserID"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    .Parameters.AddWithValue("pUserID", usID)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' Unlike the overload above, TransNo is fixed at 0. A row from this list
                        ' therefore cannot be deleted with deletepettycashtransactionByTransNo
                        ' without first setting TransNo. Recipient gets no last or middle name,
                        ' and norrarix gets no reference number.
                        Dim newExpense As New pettycashtransaction(CInt(myreader("pettycashRequestid")), New charge(CInt(myreader("chargeid")), CStr(myreader("chargeName")), CStr(myreader("chargeType")), pAccount:=New account(CInt(myreader("accountID")), CStr(myreader("AccountName"))), paccountItem:=New accountItem(CInt(myreader("accountItemID")))),
                                                                   CDec(myreader("expenseAmount")), New OceanMaster(CInt(IIf(myreader("oceanmasterid") Is System.DBNull.Value, 0, myreader("oceanmasterid"))), pbilloflading:=CStr(myreader("BillofLading"))),
                                                                   New User(CInt(myreader("expenseuserid")), CStr(myreader("username"))), CStr(myreader("transtype")), CStr(myreader("account")), CDate(myreader("expensedate")), New employee(CInt(myreader("employeeid")), CStr(myreader("recipientname"))), New client(pclientid:=CInt(IIf(myreader("pettycashcustomerid") Is System.DBNull.Value, 0, myreader("pettycashcustomerid")))),
                                                                   New client(pclientid:=CInt(myreader("TransCustID"))), CStr(myreader("TransBLNo")), CStr(myreader("Carnumber")), CStr(myreader("Description")), CStr(myreader("RequestStatus")), New shippingagent(CInt(myreader("DriverID"))), CStr(myreader("FlagInfo")), New shipmentcontainer(CInt(myreader("ContainerID")), , CStr(myreader("ContainerNumber"))), CStr(myreader("VoucherNo")), Nothing, CStr(myreader("Interchange")), 0, New accountItem(CInt(myreader("PaymentAccountItemId")), CStr(myreader("PaymentAccountItemName")), , , New account(CInt(myreader("PaymentAccountId")), CStr(myreader("PaymentAccountName")))), Nothing,
                                                                   New norrarix(CInt(myreader("NorrarixId")), pconsignee:=New client(pname:=CStr(myreader("BLClientName")), pclientnumber:=CStr(myreader("BLClientNumber"))), pbilloflading:=CStr(myreader("hbilloflading"))))
                        myarray.Add(newExpense)
                    End While
                    myreader.Close()
                    selectexpenseRequestList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads at most one charge name, because of LIMIT 1, and wraps it in a pettycashtransaction
    ''' whose charge has only a name. The list therefore holds zero or one element: an empty charges
    ''' table gives an empty list, and a failure gives Nothing.
    ''' </summary>
    Function ForMultiList() As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT chargename FROM charges LIMIT 1"
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' The named argument lets every other constructor parameter keep its
                        ' default, so the object has ID 0 and status "Pending".
                        Dim newExpense As New pettycashtransaction(pexpensedescription:=New charge(pname:=CStr(myreader("chargename"))))
                        myarray.Add(newExpense)
                    End While
                    myreader.Close()
                    ForMultiList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns the transport details of expense pettycashtransid as a flat ArrayList of nine values
    ''' per row: employee name, destination, client ID, bill of lading, client label, origin,
    ''' Norrarix ID, OceanMaster ID and car number. Rows follow one another, so row k starts at
    ''' index 9k. Callers read by position, so adding or moving a value shifts every index after it.
    ''' </summary>
    Function selectTransportExpenseList() As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportExpenseList"
                    .Parameters.AddWithValue("pExpensetransid", pettycashtransid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        ' Values are added straight from the reader without conversion, so each
                        ' slot keeps the database's type.
                        myarray.Add(myreader("employeename"))
                        ' DBNull becomes an empty string for destination, origin and both IDs, so
                        ' those slots hold either a database value or "".
                        myarray.Add(IIf(myreader("destination") Is System.DBNull.Value, "", myreader("destination")))
                        myarray.Add(myreader("clientid"))
                        myarray.Add(myreader("BillofLading"))
                        ' Name and number are joined as a label; for example, a client named
                        ' "North" with number "42" becomes "North [42]".
                        myarray.Add(myreader("clientname") & " " & "[" & myreader("clientnumber") & "]")
                        myarray.Add(IIf(myreader("origin") Is System.DBNull.Value, "", myreader("origin")))
                        myarray.Add(IIf(myreader("NorrarixID") Is System.DBNull.Value, "", myreader("NorrarixID")))
                        myarray.Add(IIf(myreader("OceanmasterID") Is System.DBNull.Value, "", myreader("OceanmasterID")))
                        myarray.Add(myreader("carnumber"))
                    End While
                    myreader.Close()
                    selectTransportExpenseList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Petty-cash counterpart with ten values per row: the nine of selectTransportExpenseList with
    ''' Interchange inserted before the car number. The car number moves from index 8 to index 9,
    ''' and row k starts at index 10k.
    ''' </summary>
    Function selectTransportPettyCashList() As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportPettycashList"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        myarray.Add(myreader("employeename"))
                        myarray.Add(IIf(myreader("destination") Is System.DBNull.Value, "", myreader("destination")))
                        myarray.Add(myreader("clientid"))
                        myarray.Add(myreader("BillofLading"))
                        myarray.Add(myreader("clientname") & " " & "[" & myreader("clientnumber") & "]")
                        myarray.Add(IIf(myreader("origin") Is System.DBNull.Value, "", myreader("origin")))
                        myarray.Add(IIf(myreader("NorrarixID") Is System.DBNull.Value, "", myreader("NorrarixID")))
                        myarray.Add(IIf(myreader("OceanmasterID") Is System.DBNull.Value, "", myreader("OceanmasterID")))
                        myarray.Add(myreader("Interchange"))
                        myarray.Add(myreader("carnumber"))
                    End While
                    myreader.Close()
                    selectTransportPettyCashList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same ten-value layout as selectTransportPettyCashList, but pettycashtransid is sent as a
    ''' request ID in ppettycashRequestid, so the object must hold one.
    ''' </summary>
    Function selectTransportRequestExpenseList() As ArrayList
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportRequestExpenseList"
                    .Parameters.AddWithValue("ppettycashRequestid", pettycashtransid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    While myreader.Read()
                        myarray.Add(myreader("employeename"))
                        myarray.Add(IIf(myreader("destination") Is System.DBNull.Value, "", myreader("destination")))
                        myarray.Add(myreader("clientid"))
                        myarray.Add(myreader("BillofLading"))
                        myarray.Add(myreader("clientname") & " " & "[" & myreader("clientnumber") & "]")
                        myarray.Add(IIf(myreader("origin") Is System.DBNull.Value, "", myreader("origin")))
                        myarray.Add(IIf(myreader("NorrarixID") Is System.DBNull.Value, "", myreader("NorrarixID")))
                        myarray.Add(IIf(myreader("OceanmasterID") Is System.DBNull.Value, "", myreader("OceanmasterID")))
                        myarray.Add(myreader("Interchange"))
                        myarray.Add(myreader("carnumber"))
                    End While
                    myreader.Close()
                    selectTransportRequestExpenseList = myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Expense List")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Looks up client and bill-of-lading details for petty-cash row ptransid. result starts as an
    ''' empty object with ID 0 and each row read replaces it, so the last row wins and no rows
    ''' yields that ID-0 object rather than Nothing. It returns Nothing only on failure or when
    ''' connect() does not succeed.
    ''' </summary>
    Function selectpettycashcustomer(ByVal ptransid As Integer) As pettycashtransaction
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashcustomeraccountdetails"
                    .Parameters.AddWithValue("ppettycashtransid", ptransid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    Dim result As New pettycashtransaction(0)
                    While myreader.Read()
                        ' Positional: ID, no charge, amount 0, an OceanMaster with the bill of
                        ' lading and container number, no user, empty transtype and account, the
                        ' default date, no recipient, and a client with name and number.
                        result = New pettycashtransaction(
                            CInt(myreader("pettycashtransid")),
                            Nothing, 0D,
                            New OceanMaster(pbilloflading:=CStr(myreader("billoflading")), pcontainernumber:=CStr(myreader("containernumber"))),
                            Nothing, "", "", Nothing, Nothing,
                            New client(pname:=CStr(myreader("clientname")), pclientnumber:=CStr(myreader("clientnumber"))))
                    End While
                    myreader.Close()
                    selectpettycashcustomer = result
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Petty Cash Customer")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Expense twin of selectpettycashcustomer with the same result shape. It calls
    ''' selectExpensecustomeraccountdetails and reads the ID from the Expensetransid column.
    ''' </summary>
    Function selectExpensecustomer(ByVal ptransid As Integer) As pettycashtransaction
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpensecustomeraccountdetails"
                    .Parameters.AddWithValue("pExpensetransid", ptransid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    Dim result As New pettycashtransaction(0)
                    While myreader.Read()
                        result = New pettycashtransaction(
                            CInt(myreader("Expensetransid")),
                            Nothing, 0D,
                            New OceanMaster(pbilloflading:=CStr(myreader("billoflading")), pcontainernumber:=CStr(myreader("containernumber"))),
                            Nothing, "", "", Nothing, Nothing,
                            New client(pname:=CStr(myreader("clientname")), pclientnumber:=CStr(myreader("clientnumber"))))
                    End While
                    myreader.Close()
                    selectExpensecustomer = result
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Petty Cash Customer")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Finds the bill of lading and car number for a container number. The result keeps ID 0 even
    ''' when a row is found. The bill of lading is stored twice, inside OceanMaster and in
    ''' BillofLading, and the car number goes into CarNum.
    ''' </summary>
    Function selectTruckBLByContainerNo(ByVal pContainerNo As String) As pettycashtransaction
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectTruckBLByContainerNumber"
                    .Parameters.AddWithValue("pContainerNumber", pContainerNo)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    Dim result As New pettycashtransaction(0)
                    While myreader.Read()
                        result = New pettycashtransaction(0,
                            Nothing, 0D, New OceanMaster(pbilloflading:=CStr(myreader("billoflading")), pcontainernumber:=CStr(myreader("containernumber"))),
                            Nothing, "", "", Nothing, Nothing, Nothing, Nothing, CStr(myreader("BillOfLading")), CStr(myreader("CarNumber")))
                    End While
                    myreader.Close()
                    selectTruckBLByContainerNo = result
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Petty Cash Customer")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Request twin of selectpettycashcustomer, except that the key comes from this object's
    ''' pettycashtransid instead of an argument, so that field must be set first.
    ''' </summary>
    Function selectpettycashRequestcustomer() As pettycashtransaction
        Dim command As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashRequestcustomer"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    myreader = .ExecuteReader()
                    Dim myarray As New ArrayList
                    Dim result As New pettycashtransaction(0)
                    While myreader.Read()
                        result = New pettycashtransaction(
                            CInt(myreader("pettycashRequestID")), Nothing, 0D,
                            New OceanMaster(pbilloflading:=CStr(myreader("billoflading")), pcontainernumber:=CStr(myreader("containernumber"))),
                            Nothing, "", "", Nothing, Nothing,
                            New client(pname:=CStr(myreader("clientname")), pclientnumber:=CStr(myreader("clientnumber"))))
                    End While
                    myreader.Close()
                    selectpettycashRequestcustomer = result
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Petty Cash Request Customer")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads the vendor of row pettycashtransid through two output parameters and returns a
    ''' two-element list, with the name at index 0 and the type at index 1. The values are taken
    ''' exactly as returned, so either may be DBNull.
    ''' </summary>
    Function selectpettyRequestVendor() As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPettyCashVendor"
                    .Parameters.AddWithValue("pTransID", pettycashtransid)
                    .Parameters.Add("vName", MySqlDbType.VarChar)
                    .Parameters("vName").Direction = ParameterDirection.Output
                    .Parameters.Add("VType", MySqlDbType.VarChar)
                    .Parameters("VType").Direction = ParameterDirection.Output
                    ' Output parameters carry the values back without a result set, so
                    ' ExecuteNonQuery is enough.
                    .ExecuteNonQuery()

                    Dim rpar As New ArrayList
                    rpar.Add(.Parameters("vName").Value)
                    rpar.Add(.Parameters("VType").Value)

                    ' Returning from inside Try still runs Finally, so the connection is closed
                    ' before the caller receives the list.
                    Return rpar
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Petty Cash Vendor")
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        ' Reached only when connect() fails or after the Catch has shown the error.
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates row pettycashtransid through editpettycashtransaction, sending every core field plus
    ''' oldamount, the driver ID, the car number and the destination text. Charge, user, recipient,
    ''' ocean master and customer are all read, so the object must be loaded with the full row, not
    ''' only the changed fields.
    ''' </summary>
    Function editexpense(ByVal pempid As Integer, ByVal carnum As String, ByVal Dest As String) As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashtransaction"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    ' Example: editing an amount from 150 to 120 means expenseamount is 120 and
                    ' oldamount is 150, both assigned by the caller beforehand. Leaving oldamount
                    ' unset sends 0.
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pemployeeid", pempid)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pdestination", Dest)
                    .ExecuteNonQuery()
                    editexpense = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editexpense = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends only pettycashtransid to ApprovePettyCash. True means the procedure ran without error,
    ''' not that a row matched, and an ID of 0 is sent as it is.
    ''' </summary>
    Function ApprovePettyCash() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApprovePettyCash"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .ExecuteNonQuery()
                    ApprovePettyCash = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ApprovePettyCash = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reverse call to ApprovePettyCash, with the same single key and the same meaning of True and
    ''' False.
    ''' </summary>
    Function UnApprovePettyCash() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UnApprovePettyCash"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .ExecuteNonQuery()
                    UnApprovePettyCash = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            UnApprovePettyCash = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same single-key call, to AuthorizePettyCash. This class does not enforce any order between
    ''' the approve and authorize calls.
    ''' </summary>
    Function AuthorizePettyCash() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AuthorizePettyCash"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .ExecuteNonQuery()
                    AuthorizePettyCash = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            AuthorizePettyCash = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reverse call to AuthorizePettyCash, keyed on pettycashtransid alone.
    ''' </summary>
    Function UnAuthorizePettyCash() As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UnAuthorizePettyCash"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .ExecuteNonQuery()
                    UnAuthorizePettyCash = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            UnAuthorizePettyCash = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Fuller edit through editpettycashtransaction1. Destination and origin go as IDs, the client
    ''' is sent as clid next to customer.clientid, and bill of lading, debit account, description,
    ''' voucher number and interchange are added. The driver employee supplies both its ID and its
    ''' Name.
    ''' </summary>
    Function editexpense(ByVal pempid As employee, ByVal carnum As String, ByVal Dest As Integer, ByVal clid As Integer, ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal orig As Integer, Optional ByVal pInterchange As String = "") As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashtransaction1"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pemployeeid", pempid.employeeid)
                    .Parameters.AddWithValue("pDriver", pempid.Name)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pdestinationID", Dest)
                    .Parameters.AddWithValue("pclientid", clid)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pDrAccID", DrAccID)
                    .Parameters.AddWithValue("pDrAccItemID", DrAccItemID)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pVourcherNo", PVNumber)
                    .Parameters.AddWithValue("poriginID", orig)
                    .Parameters.AddWithValue("pInterchange", pInterchange)
                    .ExecuteNonQuery()
                    editexpense = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editexpense = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Edits request pettycashtransid through editpettycashRequest. Like editexpense it sends
    ''' oldamount, and it adds vendor ID and type. Destination is text here, and the driver
    ''' employee's ID and Name are both sent.
    ''' </summary>
    Function editRequest(ByVal empid As employee, ByVal carnum As String, ByVal Dest As String, ByVal clid As Integer, ByVal vndid As Integer, ByVal vndtype As Char, Optional ByVal pInterchange As String = "") As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashRequest"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", account)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pemployeeid", empid.employeeid)
                    .Parameters.AddWithValue("pDriver", empid.Name)
                    .Parameters.AddWithValue("pcarnumber", carnum)
                    .Parameters.AddWithValue("pdestination", Dest)
                    .Parameters.AddWithValue("pclientid", clid)
                    .Parameters.AddWithValue("pBillofLading", BillofLading)
                    .Parameters.AddWithValue("pPettyCashDescription", PettyCashDescription)
                    .Parameters.AddWithValue("pvendorid", vndid)
                    .Parameters.AddWithValue("pvendortype", vndtype)
                    .Parameters.AddWithValue("pInterchange", pInterchange)
                    .ExecuteNonQuery()
                    editRequest = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editRequest = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Edit with vendor details: driver ID, car number and destination text as in the first
    ''' editexpense, plus vndid and vndtype.
    ''' </summary>
    Function editexpense(ByVal pempid As Integer, ByVal carnum As String, ByVal Dest As String, ByVal vndid As Integer, ByVal vndtype As Char) As Boolean
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashtransaction1"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.chargeid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.employeeid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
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
                    editexpense = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            editexpense = False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Deletes a cheque transaction by its number. trnsNo is typed Object and handed to
    ''' AddWithValue unchanged, so the parameter's type follows whatever value the caller passes. It
    ''' returns 1 on success, and 0 on failure or when connect() does not succeed.
    ''' </summary>
    Function deleteChequetransaction(ByVal trnsNo As Object) As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteChequetransaction"
                    .Parameters.AddWithValue("pTransNo", trnsNo)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .ExecuteNonQuery()
                    deleteChequetransaction = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deleteChequetransaction = 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Deletes row pettycashtransid, sending oldamount, expensedate and the recipient's employee ID
    ''' with the key, so all three must be loaded; oldamount is 0 unless it has been assigned.
    ''' Returns 1 or 0 like the other deletes.
    ''' </summary>
    Function deletepettycashtransaction() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepettycashtransaction"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    ' recipient is read here, so if it is Nothing this line throws and the method
                    ' returns 0 after the message box.
                    .Parameters.AddWithValue("pemployeeid", recipient.employeeid)
                    .ExecuteNonQuery()
                    deletepettycashtransaction = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deletepettycashtransaction = 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Deletes the payment TransNo of request pettycashtransid. TransNo is 0 unless the object came
    ''' from the date-range request list or was set by hand.
    ''' </summary>
    Function deletepettycashtransactionByTransNo() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepettycashtransactionByTransNo"
                    .Parameters.AddWithValue("pTransNo", TransNo)
                    ' pettycashtransid goes as pRequestID, so the object must hold the request's
                    ' ID, as objects from the request lists do.
                    .Parameters.AddWithValue("pRequestID", pettycashtransid)
                    .ExecuteNonQuery()
                    deletepettycashtransactionByTransNo = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deletepettycashtransactionByTransNo = 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Request counterpart of deletepettycashtransaction, sending the same four values to
    ''' deletepettycashRequest. pettycashtransid must hold a request ID, as it does for objects from
    ''' selectexpenseRequestList.
    ''' </summary>
    Function deletepettycashRequest() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepettycashRequest"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("pemployeeid", recipient.employeeid)
                    .ExecuteNonQuery()
                    deletepettycashRequest = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deletepettycashRequest = 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
        End Try
    End Function
End Class
