' Each instance is filled through the all-optional constructor or its properties, and is then
' passed to one write method per tracking stage. Every write method follows the same path:
' connect() must return True, the command is bound to _cn, the stored procedure gets values taken
' from the current properties, and the connection is closed in Finally whatever happens. Ocnhse
' supplies the house key for every write, and most writes also need User, so both must be set
' first. selecttrackingblbill runs the other way, turning result rows into new trackingBLBill
' objects that hold only the columns the query returns.
Imports MySql.Data.MySqlClient
''' <summary>
''' Holds the billing-tracking state of one ocean house bill and saves each stage through its own
''' stored procedure. Because the class is marked Serializable, every field type, including
''' norrarix, employee, freightcurrency and User, must also be serializable for binary
''' serialization to succeed.
''' </summary>
<Serializable()> Public Class trackingBLBill
    ''' <summary>
    ''' Its norrarixid is the key sent to every stored procedure in this class, so a Nothing here
    ''' makes each write method raise a NullReferenceException inside its Try block and report
    ''' failure.
    ''' </summary>
    Private _ocnhse As norrarix
    Private _Billed As Boolean
    Private _Employee As employee
    Private _AccountsFileReceived As Boolean
    Private _AccountsDateFileReceived As Date
    Private _Dispatched As Boolean
    Private _DateDispatched As Date
    Private _BillDelivered As Boolean
    Private _DateBillDelivered As Date
    Private _BillReceivedBy As String
    Private _AccountsRemarks As String
    Private _BilledRemarks As String
    Private _PaymentRemarks As String
    Private _DispatchedRemarks As String
    Private _DeliverdRemarks As String
    Private _ReceivedRemarks As String
    Private _BillAmount As Decimal
    Private _BillNumber As String
    Private _BillCurrency As freightcurrency
    Private _BillStatus As String
    ''' <summary>
    ''' Its userid is sent as pUserID by addtrackingBLBill and by the edittrackingBLBill,
    ''' edittrackingBLBillFilesReceived, Billed, Dispatched, Payment and Cleared calls, so those
    ''' calls need it set.
    ''' </summary>
    Private _user As User

    Private _fullPaid As Boolean
    Private _dateFullPaid As Date
    Private _partialPaid As Boolean
    Private _datePartialPaid As Date
    Private _BillDate As Date
    Private _tax As Decimal
    Private _BillLevy As Decimal
    Private _BillAmountPaid As Decimal
    Private _billAmountDue As Decimal
    Private _BillWithholdingTax As Decimal
    ''' <summary>
    ''' edittrackingBLBillDispatched reads its employeeid, so this field must be set before that
    ''' stage is saved.
    ''' </summary>
    Private _BillDeliveredBy As employee
    Private _ServiceCharge As Decimal
    Private _otherCharges As Decimal
    Public Property Ocnhse() As norrarix
        Get
            Return _ocnhse
        End Get
        Set(ByVal value As norrarix)
            _ocnhse = value
        End Set
    End Property
    ''' <summary>
    ''' The value is uppercased both when stored and when read, so "ab12" and "AB12" are saved and
    ''' returned as "AB12".
    ''' </summary>
    Public Property BillNumber() As String
        Get
            Return _BillNumber.ToUpper
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing throws a NullReferenceException here, because ToUpper is called on
            ' the value; the constructor passes its "" default through this setter, so a fresh
            ' instance never holds Nothing.
            _BillNumber = value.ToUpper
        End Set
    End Property
    Public Property BillAmount() As Decimal
        Get
            Return _BillAmount
        End Get
        Set(ByVal value As Decimal)
            _BillAmount = value
        End Set
    End Property
    Public Property BillCurrency() As freightcurrency
        Get
            Return _BillCurrency
        End Get
        Set(ByVal value As freightcurrency)
            _BillCurrency = value
        End Set
    End Property
    Public Property BillStatus() As String
        Get
            Return _BillStatus
        End Get
        Set(ByVal value As String)
            _BillStatus = value
        End Set
    End Property
    Public Property Billed() As Boolean
        Get
            Return _Billed
        End Get
        Set(ByVal value As Boolean)
            _Billed = value
        End Set
    End Property
    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property Employee() As employee
        Get
            Return _Employee
        End Get
        Set(ByVal value As employee)
            _Employee = value
        End Set
    End Property
    Public Property AccountsFileReceived() As Boolean
        Get
            Return _AccountsFileReceived
        End Get
        Set(ByVal value As Boolean)
            _AccountsFileReceived = value
        End Set
    End Property
    Public Property AccountsRemarks() As String
        Get
            Return _AccountsRemarks
        End Get
        Set(ByVal value As String)
            _AccountsRemarks = value
        End Set
    End Property
    Public Property BilledRemarks() As String
        Get
            Return _BilledRemarks
        End Get
        Set(ByVal value As String)
            _BilledRemarks = value
        End Set
    End Property
    Public Property PaymentRemarks() As String
        Get
            Return _PaymentRemarks
        End Get
        Set(ByVal value As String)
            _PaymentRemarks = value
        End Set
    End Property
    Public Property DispatchedRemarks() As String
        Get
            Return _DispatchedRemarks
        End Get
        Set(ByVal value As String)
            _DispatchedRemarks = value
        End Set
    End Property
    Public Property AccountsDateFileReceived() As Date
        Get
            Return _AccountsDateFileReceived
        End Get
        Set(ByVal value As Date)
            _AccountsDateFileReceived = value
        End Set
    End Property
    Public Property Dispatched() As Boolean
        Get
            Return _Dispatched
        End Get
        Set(ByVal value As Boolean)
            _Dispatched = value
        End Set
    End Property
    Public Property DateDispatched() As Date
        Get
            Return _DateDispatched
        End Get
        Set(ByVal value As Date)
            _DateDispatched = value
        End Set
    End Property
    Public Property BillDelivered() As Boolean
        Get
            Return _BillDelivered
        End Get
        Set(ByVal value As Boolean)
            _BillDelivered = value
        End Set
    End Property
    Public Property DateBillDelivered() As Date
        Get
            Return _DateBillDelivered
        End Get
        Set(ByVal value As Date)
            _DateBillDelivered = value
        End Set
    End Property
    Public Property DeliverdRemarks() As String
        Get
            Return _DeliverdRemarks
        End Get
        Set(ByVal value As String)
            _DeliverdRemarks = value
        End Set
    End Property
    Public Property ReceivedRemarks() As String
        Get
            Return _ReceivedRemarks
        End Get
        Set(ByVal value As String)
            _ReceivedRemarks = value
        End Set
    End Property
    Public Property BillDate() As Date
        Get
            Return _BillDate
        End Get
        Set(ByVal value As Date)
            _BillDate = value
        End Set
    End Property
    Public Property BillReceivedBy As String
        Get
            Return _BillReceivedBy
        End Get
        Set(value As String)
            _BillReceivedBy = value
        End Set
    End Property
    Public Property DateFullPaid() As Date
        Get
            Return _dateFullPaid
        End Get
        Set(ByVal value As Date)
            _dateFullPaid = value
        End Set
    End Property
    Public Property PartialPaid() As Boolean
        Get
            Return _partialPaid
        End Get
        Set(ByVal value As Boolean)
            _partialPaid = value
        End Set
    End Property
    Public Property DatePartialPaid() As Date
        Get
            Return _datePartialPaid
        End Get
        Set(ByVal value As Date)
            _datePartialPaid = value
        End Set
    End Property
    Public Property FullPaid() As Boolean
        Get
            Return _fullPaid
        End Get
        Set(ByVal value As Boolean)
            _fullPaid = value
        End Set
    End Property
    Public Property Tax() As Decimal
        Get
            Return _tax
        End Get
        Set(ByVal value As Decimal)
            _tax = value
        End Set
    End Property
    Public Property BillLevy() As Decimal
        Get
            Return _BillLevy
        End Get
        Set(ByVal value As Decimal)
            _BillLevy = value
        End Set
    End Property
    Public Property BillAmountPaid() As Decimal
        Get
            Return _BillAmountPaid
        End Get
        Set(ByVal value As Decimal)
            _BillAmountPaid = value
        End Set
    End Property
    Public Property BillAmountDue() As Decimal
        Get
            Return _billAmountDue
        End Get
        Set(ByVal value As Decimal)
            _billAmountDue = value
        End Set
    End Property
    Public Property BillWithholdingTax() As Decimal
        Get
            Return _BillWithholdingTax
        End Get
        Set(ByVal value As Decimal)
            _BillWithholdingTax = value
        End Set
    End Property
    Public Property BillDeliveredBy As employee
        Get
            Return _BillDeliveredBy
        End Get
        Set(ByVal value As employee)
            _BillDeliveredBy = value
        End Set
    End Property
    Public Property ServiceCharge() As Decimal
        Get
            Return _ServiceCharge
        End Get
        Set(ByVal value As Decimal)
            _ServiceCharge = value
        End Set
    End Property

    Public Property OtherCharges() As Decimal
        Get
            Return _otherCharges
        End Get
        Set(ByVal value As Decimal)
            _otherCharges = value
        End Set
    End Property

    ''' <summary>
    ''' All parameters are optional and positional callers depend on this exact order; unset Date
    ''' parameters become Date.MinValue, and the default reference-type values stay Nothing until a
    ''' caller assigns them.
    ''' </summary>
    Public Sub New(Optional ByVal pocnhse As norrarix = Nothing, Optional ByVal pBillAmount As Decimal = 0, Optional ByVal pBillNumber As String = "",
              Optional ByVal pBillCurrency As freightcurrency = Nothing, Optional ByVal pBillStatus As String = "",
              Optional ByVal pBilled As Boolean = False, Optional ByVal pBillDate As Date = Nothing,
              Optional ByVal pUser As User = Nothing,
              Optional ByVal pEmployee As employee = Nothing, Optional ByVal pAccountsFileReceived As Boolean = False,
              Optional ByVal pAccountsRemarks As String = "", Optional ByVal pAccountsDateFileReceived As Date = Nothing,
              Optional ByVal pDispatched As Boolean = False, Optional ByVal pDateDispatched As Date = Nothing,
              Optional ByVal pBillDelivered As Boolean = False, Optional ByVal pDateBillDelivered As Date = Nothing,
              Optional ByVal pBillReceivedBy As String = "",
              Optional ByVal pfullPaid As Boolean = False, Optional ByVal pdateFullPaid As Date = Nothing, Optional ByVal ppartialPaid As Boolean = False,
              Optional ByVal pdatePartialPaid As Date = Nothing, Optional ByVal pTax As Decimal = 0,
              Optional ByVal pBillLevy As Decimal = 0, Optional ByVal pBillDeliveredBy As employee = Nothing, Optional ByVal pBillServiceCharge As Decimal = 0,
              Optional ByVal pOthercharges As Decimal = 0, Optional ByVal pBillWithholdingTax As Decimal = 0, Optional ByVal pBillAmountPaid As Decimal = 0,
              Optional ByVal pBillAmountDue As Decimal = 0, Optional ByVal pReceivedRemarks As String = "",
              Optional ByVal pBilledRemarks As String = "", Optional ByVal pDispatchedRemarks As String = "",
              Optional ByVal pPaymentRemarks As String = "", Optional ByVal pDeliveredRemarks As String = "")
        ' Each value is assigned through its property rather than its field, so any setter logic
        ' also runs during construction, such as the uppercasing in BillNumber.
        BilledRemarks = pBilledRemarks
        PaymentRemarks = pPaymentRemarks
        DispatchedRemarks = pDispatchedRemarks
        ReceivedRemarks = pReceivedRemarks
        BillLevy = pBillLevy
        BillDeliveredBy = pBillDeliveredBy
        ServiceCharge = pBillServiceCharge
        OtherCharges = pOthercharges
        BillWithholdingTax = pBillWithholdingTax
        BillAmountPaid = pBillAmountPaid
        BillAmountDue = pBillAmountDue
        Ocnhse = pocnhse
        BillAmount = pBillAmount
        ' A caller that passes Nothing for pBillNumber gets a NullReferenceException from the
        ' BillNumber setter, which leaves the object unconstructed.
        BillNumber = pBillNumber
        BillCurrency = pBillCurrency
        BillStatus = pBillStatus
        Billed = pBilled
        User = pUser
        Employee = pEmployee
        AccountsFileReceived = pAccountsFileReceived
        AccountsRemarks = pAccountsRemarks
        AccountsDateFileReceived = pAccountsDateFileReceived
        Dispatched = pDispatched
        DateDispatched = pDateDispatched
        BillDelivered = pBillDelivered
        DateBillDelivered = pDateBillDelivered
        BillDate = pBillDate
        BillReceivedBy = pBillReceivedBy
        FullPaid = pfullPaid
        DateFullPaid = pdateFullPaid
        PartialPaid = ppartialPaid
        DatePartialPaid = pdatePartialPaid
        Tax = pTax
        DeliverdRemarks = pDeliveredRemarks
    End Sub
    ''' <summary>
    ''' Writes the first, full tracking record for the house: amount, number, currency, status and
    ''' the accounts, dispatch and delivery flags with their dates. It returns False if connect()
    ''' fails, and it also returns False after showing the message if the call throws.
    ''' </summary>
    Public Function addtrackingBLBill() As Boolean
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False the With block is skipped, and the function ends with
            ' Boolean's default value of False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingBLBill"
                    ' Ocnhse, BillCurrency and User are all dereferenced while the parameters are
                    ' built, so any of them being Nothing throws here, before the procedure runs.
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBillAmount", BillAmount)
                    .Parameters.AddWithValue("pBillNumber", BillNumber)
                    .Parameters.AddWithValue("pBillCurrencyID", BillCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pBillStatus", BillStatus)
                    .Parameters.AddWithValue("pBilled", Billed)
                    .Parameters.AddWithValue("pAccountsFileReceived", AccountsFileReceived)
                    .Parameters.AddWithValue("pAccountsRemarks", AccountsRemarks)
                    .Parameters.AddWithValue("pAccountsDateFileReceived", AccountsDateFileReceived)
                    .Parameters.AddWithValue("pDispatched", Dispatched)
                    .Parameters.AddWithValue("pDateDispatched", DateDispatched)
                    .Parameters.AddWithValue("pBillDelivered", BillDelivered)
                    .Parameters.AddWithValue("pDateBillDelivered", DateBillDelivered)
                    .Parameters.AddWithValue("pBillReceivedBy", BillReceivedBy)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pBillDate", BillDate)
                    ' ExecuteNonQuery ignores any result set, so success means only that the
                    ' procedure ran without raising an error.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' This is the only boolean write method that shows the error text to the user; the
            ' other edit methods return False without any message.
            MsgBox(ex.Message)
            Return False
        Finally
            ' The Connection check is needed because the command is never bound to _cn when
            ' connect() fails, and it prevents a NullReferenceException inside Finally.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs the rptInvoiceBillAmountStatus procedure for this house and returns True once it
    ''' completes, using only Ocnhse.norrarixid as input.
    ''' </summary>
    Public Function addInvoiceDeliver() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "rptInvoiceBillAmountStatus"
                    .Parameters.AddWithValue("phouseid", Ocnhse.norrarixid)
                    ' Any rows the procedure returns are discarded, because ExecuteNonQuery only
                    ' reports a count of affected rows.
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
    ''' Loads every tracking row for the given house id into an ArrayList of trackingBLBill objects.
    ''' The function returns Nothing when connect() fails or when any step throws, and it returns an
    ''' empty list when there are no rows.
    ''' </summary>
    Public Function selecttrackingblbill(ByVal pocnhseid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingblbill"
                    .Parameters.AddWithValue("pNorrarixID", pocnhseid)
                    ' The reader stays open on _cn until dr.Close below, so this connection can
                    ' run no other command while the loop is reading.
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim tracingblbill As New ArrayList
                    While dr.Read
                        ' The arguments are positional and match the constructor order. After
                        ' BillReceivedBy come the paid flags and dates, then six literals for Tax,
                        ' BillLevy, BillDeliveredBy, ServiceCharge, OtherCharges and
                        ' BillWithholdingTax, then amounts and remarks, with DeliverdRemarks set
                        ' to "". The norrarix carries only the row's norrarixid, the currency
                        ' carries only its id and symbol, and the User is built from constants
                        ' only.
                        Dim tblb As New trackingBLBill(New norrarix(CInt(dr("norrarixid")), Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                       CDec(dr("BillAmount")), CStr(dr("BillNumber")),
                                                       New freightcurrency(CInt(dr("BillCurrencyID")), "", 0D, CStr(dr("CurrencySymbol")), Nothing, Date.MinValue, "", ""),
                                                       CStr(dr("BillStatus")), CBool(dr("Billed")), CDate(dr("BillDateUpdated")),
                                                       New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                       Nothing, CBool(dr("AccountsFileReceived")), CStr(dr("AccountsRemarks")), CDate(dr("AccountsDateFileReceived")),
                                                       CBool(dr("Dispatched")), CDate(dr("DateDispatched")), CBool(dr("BillDelivered")), CDate(dr("DateBillDelivered")),
                                                       CStr(dr("BillReceivedBy")), CBool(dr("FullPaid")), CDate(dr("DateFullPaid")), CBool(dr("PartialPaid")), CDate(dr("DatePartialPaid")),
                                                       0D, 0D, Nothing, 0D, 0D, 0D,
                                                       CDec(dr("BillAmountPaid")), CDec(dr("BillAmountDue")), CStr(dr("ReceivedRemarks")), CStr(dr("BilledRemarks")),
                                                       CStr(dr("DispatchedRemarks")), CStr(dr("PaymentRemarks")), "")
                        tracingblbill.Add(tblb)
                    End While
                    dr.Close()
                    ' The connection is closed before Return, and Finally closes it again on the
                    ' same path, because a Return inside Try still runs the Finally block.
                    cmd.Connection.Close()
                    Return tracingblbill
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Saves the accounts stage: status plus the file-received flag and date, keyed by house and
    ''' user. It returns False on failure without a message.
    ''' </summary>
    Public Function edittrackingBLBill() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingBLBill"
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBillStatus", BillStatus)
                    .Parameters.AddWithValue("pAccountsDateFileReceived", AccountsDateFileReceived)
                    .Parameters.AddWithValue("pAccountsFileReceived", AccountsFileReceived)
                    ' The pAccountsRemarks parameter is filled from ReceivedRemarks, so callers
                    ' set ReceivedRemarks to change the remark this stage saves.
                    .Parameters.AddWithValue("pAccountsRemarks", ReceivedRemarks)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .ExecuteNonQuery()
                    ' The explicit Close comes before Return True, and the Finally block still
                    ' runs afterwards.
                    .Connection.Close()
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
    ''' Saves the billing figures: amount, number, currency, status, billed flag, bill date, tax,
    ''' levy, service and other charges. txTblID is passed through unchanged as ptaxTableID.
    ''' </summary>
    Public Function edittrackingBLBillFilesReceived(ByVal txTblID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingBLBillFilesReceivedInvoiced"
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBillAmount", BillAmount)
                    .Parameters.AddWithValue("pBillNumber", BillNumber)
                    ' The currency id is read from BillCurrency, so a Nothing BillCurrency throws
                    ' here and the method returns False.
                    .Parameters.AddWithValue("pBillCurrencyID", BillCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pBillStatus", BillStatus)
                    .Parameters.AddWithValue("pBilled", Billed)
                    ' BilledRemarks, not AccountsRemarks, is the value sent under pAccountsRemarks
                    ' for this stage.
                    .Parameters.AddWithValue("pAccountsRemarks", BilledRemarks)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pBillDate", BillDate)
                    ' The Tax property is sent under the name ptotaltax, and the procedure
                    ' receives it as one total figure.
                    .Parameters.AddWithValue("ptotaltax", Tax)
                    .Parameters.AddWithValue("pBillLevy", BillLevy)
                    .Parameters.AddWithValue("pServiceCharge", ServiceCharge)
                    .Parameters.AddWithValue("pOtherCharges", OtherCharges)
                    .Parameters.AddWithValue("ptaxTableID", txTblID)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Sends the dispatch flag and dispatch date together with status and user, keyed by house.
    ''' Failure returns False with no message.
    ''' </summary>
    Public Function edittrackingBLBillBilled() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingBLBillBilled"
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBillStatus", BillStatus)
                    ' DispatchedRemarks is the remark sent under pAccountsRemarks for this call.
                    .Parameters.AddWithValue("pAccountsRemarks", DispatchedRemarks)
                    .Parameters.AddWithValue("pDispatched", Dispatched)
                    .Parameters.AddWithValue("pDateDispatched", DateDispatched)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Sends the delivery flag and date, the receiver's name and the delivering employee's id,
    ''' keyed by house and user.
    ''' </summary>
    Public Function edittrackingBLBillDispatched() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingBLBillDispatched"
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBillStatus", BillStatus)
                    ' DeliverdRemarks fills the pAccountsRemarks parameter here; objects built by
                    ' selecttrackingblbill carry "" in this property.
                    .Parameters.AddWithValue("pAccountsRemarks", DeliverdRemarks)
                    .Parameters.AddWithValue("pBillDelivered", BillDelivered)
                    .Parameters.AddWithValue("pDateBillDelivered", DateBillDelivered)
                    ' ToUpper throws on a Nothing BillReceivedBy, which makes the method return
                    ' False; the constructor default of "" avoids that.
                    .Parameters.AddWithValue("pBillReceivedBy", BillReceivedBy.ToUpper)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    ' Objects returned by selecttrackingblbill have BillDeliveredBy set to
                    ' Nothing, so this line throws for them unless the caller assigns an employee
                    ' first.
                    .Parameters.AddWithValue("pDeliveredByID", BillDeliveredBy.employeeid)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Saves the payment stage: PaymentRemarks plus the full and partial paid flags and their
    ''' dates, keyed by house and user. The amount fields are not sent.
    ''' </summary>
    Public Function edittrackingBLBillPayment() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingBLBillPayment"
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pAccountRemarks", PaymentRemarks)
                    .Parameters.AddWithValue("pfullPaid", FullPaid)
                    ' An unset payment date is sent as Date.MinValue, because Date properties
                    ' default to that value and never hold Nothing.
                    .Parameters.AddWithValue("pdateFullPaid", DateFullPaid)
                    .Parameters.AddWithValue("ppartialPaid", PartialPaid)
                    .Parameters.AddWithValue("pdatePartialPaid", DatePartialPaid)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Runs edittrackingBLCleared with only the house id and user id, so no other property has to
    ''' be set for this call.
    ''' </summary>
    Public Function EdittrackingBLCleared() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingBLCleared"
                    .Parameters.AddWithValue("pOceanhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Sends only the house id and the Billed flag to editReleaseShipmentBilled; it needs neither
    ''' User nor any remark.
    ''' </summary>
    Public Function editReleaseShipmentBilled() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editReleaseShipmentBilled"
                    .Parameters.AddWithValue("pocnhseid", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBilled", Billed)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Sends the billed, accounts, dispatch and delivery flags and dates in one call, together with
    ''' AccountsRemarks. Unlike the other write methods it sends no user id.
    ''' </summary>
    Public Function ShipmentBillingUpdates() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ShipmentBillingUpdates"
                    ' The house id goes under the name HouseID, which has no p prefix, and the
                    ' procedure must declare a parameter with that exact name.
                    .Parameters.AddWithValue("HouseID", Ocnhse.norrarixid)
                    .Parameters.AddWithValue("pBilled", Billed)
                    .Parameters.AddWithValue("pAccountsFileReceived", AccountsFileReceived)
                    .Parameters.AddWithValue("pAccountsRemarks", AccountsRemarks)
                    .Parameters.AddWithValue("pAccountsDateFileReceived", AccountsDateFileReceived)
                    .Parameters.AddWithValue("pDispatched", Dispatched)
                    .Parameters.AddWithValue("pDateDispatched", DateDispatched)
                    .Parameters.AddWithValue("pBillDelivered", BillDelivered)
                    .Parameters.AddWithValue("pDateBillDelivered", DateBillDelivered)
                    .ExecuteNonQuery()
                    .Connection.Close()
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
    ''' Deletes the tracking record for this house. It returns 1 on success and 0 on any failure,
    ''' including when connect() returns False, because the Integer default is 0.
    ''' </summary>
    Public Function deletetrackingidf() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingidf"
                    .Parameters.AddWithValue("pocnhseid", Ocnhse.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch myerror As MySqlException
            ' 1451 is MySQL's error for a row still referenced by a foreign key. Any other
            ' MySqlException number is caught without a message, and the function still returns 0.
            If myerror.Number = 1451 Then
                MsgBox("trackingidf in use", vbCritical, "Cannot delete")
            End If
        Catch ex As Exception
            ' Errors that are not MySqlException, such as a Nothing Ocnhse, are shown with their
            ' message text before 0 is returned.
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
End Class
