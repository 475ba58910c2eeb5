' Maps item requests and purchase orders onto MySQL stored procedures and rebuilds request objects
' from the rows those procedures return. Each instance is both the data holder and the gateway.
' The caller fills its properties, then calls a method, which copies those properties into command
' parameters, runs the procedure over _cn once connect() returns True, and closes that connection
' in its Finally block. Readers turn each row into a new itemrequest through the long positional
' constructor, so every row mapping depends on the constructor's slot order. Most calls reuse the
' instance command _cm, while a few build a local command and dispose it. Exceptions are caught
' and shown in a message box, and the method then returns Nothing, False or 0.
Imports MySql.Data.MySqlClient
''' <summary>
''' One object carries both the request or order fields and the database calls. Each call reads its
''' inputs from this instance's properties, so those must be set first.
''' </summary>
<Serializable()>
Public Class itemrequest
    ''' <summary>
    ''' Backs ItemRequestid, the key sent by the approve, unapprove, reject, supply, convert, edit,
    ''' delete and by-id calls. addRequisition sends it as pOldRequestID. Readers fill it from the
    ''' ItemRequestid or Orderid column, so an order and a request share this one field.
    ''' </summary>
    Private _ItemRequestid As Integer
    ''' <summary>
    ''' Sent only by the editItemRequest overload that takes store arguments, as pItemRequestAmount.
    ''' Readers fill it from ItemRequestamount or Orderamount, and it is 0 when a reader skips that
    ''' slot.
    ''' </summary>
    Private _ItemRequestamount As Decimal
    ''' <summary>
    ''' Always holds an upper-cased string once constructed, because the constructor assigns it
    ''' through the setter with a default of "". A Nothing passed to the setter throws
    ''' NullReferenceException at ToUpper before anything is stored.
    ''' </summary>
    Private _ItemRequestNumber As String
    ''' <summary>
    ''' Backs ItemRequestDate, which six calls send: as the request date when adding or editing, as
    ''' pDate when approving or unapproving a detail, and as pTransactionDate in the three-argument
    ''' SupplyOrder. If it was never set it holds Date.MinValue.
    ''' </summary>
    Private _ItemRequestDate As Date
    ''' <summary>
    ''' Supplies userid to the add, edit, approve-detail, unapprove, convert, requisition and
    ''' stock-supply calls. Readers other than searchItemRequest leave it Nothing, so a row read
    ''' back needs user set before it can be passed to any of those calls.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Filled from the ItemRequestPayBydate column by addItemRequest's rows and by
    ''' selectunpaidItemRequests. No call in this class sends it to the database.
    ''' </summary>
    Private _ItemRequestPayByDate As Date
    ''' <summary>
    ''' Supplies locationid to addItemRequest and editItemRequest, and its name to RequestCombo and
    ''' comboSupplier. Most readers build it with id 0 and only a name. selectPendingItemRequests,
    ''' selectPurchaseOrderRequests and the by-id and by-number lookups fill the real StationID.
    ''' </summary>
    Private _Station As location
    ''' <summary>
    ''' Supplies deptid to addItemRequest, addRequisition and the parameterless editItemRequest. The
    ''' pending and lookup readers build it with id 0 and only a name, while addItemRequest,
    ''' selectItemRequestbyproject, selectunpaidItemRequests and selectPurchaseOrderRequests fill a
    ''' real id.
    ''' </summary>
    Private _Department As dept
    ''' <summary>
    ''' Backs the Employee property, whose employeeid addItemRequest and the parameterless
    ''' editItemRequest send as pEmployeeID. The pending and lookup readers place the requesting
    ''' employee here, and selectPurchaseOrderRequests places the EmployeeName columns here.
    ''' </summary>
    Private _employee As employee
    Private _Store As location
    Public Property ShipTo As String
    ''' <summary>
    ''' Backs ItemRequestStatus. The constructor gives it "" by default, and readers fill it from
    ''' the ItemRequestStatus or OrderStatus column.
    ''' </summary>
    Private _ItemRequestStatus As String
    ''' <summary>
    ''' Sent as pItemRequestStatus by both editItemRequest overloads, UpdateRequestMade and
    ''' ApproveRequest, so whatever string is here at call time becomes the stored status.
    ''' </summary>
    Public Property ItemRequestStatus() As String
        Get
            Return _ItemRequestStatus
        End Get
        Set(ByVal value As String)
            _ItemRequestStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pRequestStatusDate by UpdateRequestMade and ApproveRequest. The pending,
    ''' purchase-order and lookup readers fill it from the StatusDate column.
    ''' </summary>
    Private _RequestStatusDate As Date
    ''' <summary>
    ''' Sent only by addItemRequest, as pRequestedByID. selectPurchaseOrderRequests fills it from
    ''' the Req-prefixed employee columns, with id 0.
    ''' </summary>
    Private _ItemRequestedBy As employee
    ''' <summary>
    ''' Filled through the pApprovedBy constructor slot. selectAllUnpaidItemRequests supplies it
    ''' from ApprovedByrency columns, and selectPurchaseOrderRequests from the Approver-prefixed
    ''' columns.
    ''' </summary>
    Private _ApprovedBy As employee
    ''' <summary>
    ''' Filled by selectAllUnpaidOrders from ReceivedByID and ReceivedBy, and by
    ''' selectPurchaseOrderRequests with id 0. The three-argument SupplyOrder takes its own
    ''' ReceivedByID argument and does not read this field.
    ''' </summary>
    Private _ReceivedBy As employee
    ''' <summary>
    ''' Sent as pDispatchDate by RejectOrder and the parameterless SupplyOrder.
    ''' selectPurchaseOrderRequests fills it from the DispatchDate column.
    ''' </summary>
    Private _DispatchDate As Date
    ''' <summary>
    ''' Sent only by ApproveItemRequest. It stays Date.MinValue unless a caller or the pDateApproved
    ''' constructor slot sets it.
    ''' </summary>
    Private _DateApproved As Date
    ''' <summary>
    ''' Neither the constructor nor any reader in this class sets it, so it stays False until a
    ''' caller assigns it.
    ''' </summary>
    Public Property Approved As Boolean
    ''' <summary>
    ''' Backed by _ApprovedBy. The editItemRequest overload that takes store arguments sends its
    ''' employeeid as pApprovedByrencyID, so it must be set before that call.
    ''' </summary>
    Public Property ItemRequestApprovedByrency As employee
        Get
            Return _ApprovedBy
        End Get
        Set(ByVal value As employee)
            _ApprovedBy = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the upper-cased description that addItemRequest and both editItemRequest overloads
    ''' send as pDescription, and that RequestCombo appends.
    ''' </summary>
    Private _ItemRequestdescription As String
    Public Property ItemRequestdescription() As String
        Get
            ' The value is upper-cased on both set and get. Setting it to a DBNull column value
            ' fails the conversion to String before ToUpper is reached.
            Return _ItemRequestdescription.ToUpper
        End Get
        Set(ByVal value As String)
            _ItemRequestdescription = value.ToUpper
        End Set
    End Property
    Public Property ItemRequestid() As Integer
        Get
            Return _ItemRequestid
        End Get
        Set(ByVal value As Integer)
            _ItemRequestid = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from the ItemRequestbalance or Orderbalance column by the readers. No call in this
    ''' class sends it.
    ''' </summary>
    Private _ItemRequestbalance As Decimal
    ''' <summary>
    ''' Filled from ItemRequestTaxPaid or OrderTaxPaid. Readers that pass Nothing in the twelfth
    ''' slot leave it 0.
    ''' </summary>
    Private _taxpaid As Decimal
    ''' <summary>
    ''' Decimal store behind the untyped ItemRequestedBytalPaid property. Whatever that property is
    ''' given is converted to Decimal when assigned here.
    ''' </summary>
    Private _ItemRequestedBytalpaid As Decimal
    ''' <summary>
    ''' Backed by _TotalDiscount. The constructor fills it from pTotalDiscount, and the order
    ''' readers fill it from the TotalDiscount column.
    ''' </summary>
    Public Property ItemRequestedBytalDiscount() As Decimal
        Get
            Return _TotalDiscount
        End Get
        Set(ByVal value As Decimal)
            _TotalDiscount = value
        End Set
    End Property
    ''' <summary>
    ''' Backs ItemRequestQty. Among the readers, only addItemRequest's row mapping fills it, from
    ''' the ItemRequestQty column.
    ''' </summary>
    Private _qty As Integer
    ''' <summary>
    ''' This declaration sits below the property that uses it. VB resolves class members regardless
    ''' of their order, so moving it is harmless.
    ''' </summary>
    Private _TotalDiscount As Decimal
    ''' <summary>
    ''' Set only through the pWhtax constructor slot, which none of the readers here supply, so it
    ''' stays 0 on objects read back. Its field _whtax is declared a few lines below.
    ''' </summary>
    Public Property Whtax() As Decimal
        Get
            Return _whtax
        End Get
        Set(ByVal value As Decimal)
            _whtax = value
        End Set
    End Property
    Private _whtax As Decimal
    ''' <summary>
    ''' Sent as pRequestQty by the three-argument SupplyOrder. A request read by any reader other
    ''' than addItemRequest carries 0 here until the caller sets it.
    ''' </summary>
    Public Property ItemRequestQty() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal value As Integer)
            _qty = value
        End Set
    End Property
    Public Property ItemRequestamount() As Decimal
        Get
            Return _ItemRequestamount
        End Get
        Set(ByVal value As Decimal)
            _ItemRequestamount = value
        End Set
    End Property
    Public Property ItemRequestBalance() As Decimal
        Get
            Return _ItemRequestbalance
        End Get
        Set(ByVal value As Decimal)
            _ItemRequestbalance = value
        End Set
    End Property
    Public Property TaxPaid() As Decimal
        Get
            Return _taxpaid
        End Get
        Set(ByVal value As Decimal)
            _taxpaid = value
        End Set
    End Property
    Public Property Department() As dept
        Get
            Return _Department
        End Get
        Set(ByVal value As dept)
            _Department = value
        End Set
    End Property
    Public Property Employee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only by selectAllUnpaidOrders, from the PurchaseOrderType column, and defaults to ""
    ''' from the constructor.
    ''' </summary>
    Public Property PurchaseOrderType As String
    Public Property ReceivedBy As employee
        Get
            Return _ReceivedBy
        End Get
        Set(ByVal value As employee)
            _ReceivedBy = value
        End Set
    End Property
    ''' <summary>
    ''' Typed as employee. selectAllUnpaidOrders fills it from the PaymentTermID and PaymentTerm
    ''' columns.
    ''' </summary>
    Public Property PaymentTerm As employee
    ''' <summary>
    ''' Backed by _ItemRequestPayByDate. The constructor's Nothing default leaves it at
    ''' Date.MinValue.
    ''' </summary>
    Public Property ItemRequestPayByDate() As Date
        Get
            Return _ItemRequestPayByDate
        End Get
        Set(ByVal value As Date)
            _ItemRequestPayByDate = value
        End Set
    End Property
    ''' <summary>
    ''' This property has no declared type, so a value of any type is accepted here and converted to
    ''' Decimal on assignment. A value that cannot convert throws InvalidCastException at this
    ''' point.
    ''' </summary>
    Public Property ItemRequestedBytalPaid
        Get
            Return _ItemRequestedBytalpaid
        End Get
        Set(ByVal value)
            _ItemRequestedBytalpaid = value
        End Set
    End Property
    ''' <summary>
    ''' Typed as User, and its userid is read directly by the calls that send puserid or pUserID.
    ''' Leaving it Nothing makes those calls fail with a message box.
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
    ''' The number is always held and sent to the database in upper case. For example, "ir-12" is
    ''' stored and sent as "IR-12", including as the lookup key in selectItemRequestbyReqNo.
    ''' </summary>
    Public Property ItemRequestNumber() As String
        Get
            Return _ItemRequestNumber.ToUpper
        End Get
        Set(ByVal value As String)
            _ItemRequestNumber = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Backed by _ItemRequestedBy, which the constructor fills from pItemRequestedBy, the
    ''' twenty-fourth slot.
    ''' </summary>
    Public Property ItemRequestedBy As employee
        Get
            Return _ItemRequestedBy
        End Get
        Set(value As employee)
            _ItemRequestedBy = value
        End Set
    End Property
    ''' <summary>
    ''' Defaults to "" from the constructor. RejectOrder is the only call that sends it.
    ''' </summary>
    Public Property ItemRequestStatusRemarks As String
    ''' <summary>
    ''' Needs Station to be set; a Nothing station throws NullReferenceException. A request "IR-7"
    ''' at a station named "Main" gives "IR-7 | Main | " followed by the upper-cased description.
    ''' </summary>
    Public ReadOnly Property RequestCombo As String
        Get
            Return ItemRequestNumber & " | " & Station.name & " | " & ItemRequestdescription
        End Get
    End Property
    ''' <summary>
    ''' Backed by _ItemRequestDate. The constructor's Nothing default becomes Date.MinValue, and
    ''' that value would be sent as is by any call that reads it.
    ''' </summary>
    Public Property ItemRequestDate() As Date
        Get
            Return _ItemRequestDate
        End Get
        Set(ByVal value As Date)
            _ItemRequestDate = value
        End Set
    End Property
    ''' <summary>
    ''' Backed by _Station. RequestCombo, comboSupplier, addItemRequest and the parameterless
    ''' editItemRequest all dereference it, so none of them work while it is Nothing.
    ''' </summary>
    Public Property Station() As location
        Get
            Return _Station
        End Get
        Set(ByVal value As location)
            _Station = value
        End Set
    End Property
    ''' <summary>
    ''' Returns the station's name, which the order readers below fill from the SupplierName column.
    ''' </summary>
    Public ReadOnly Property comboSupplier() As String
        Get
            ' Like RequestCombo, this throws NullReferenceException while Station is Nothing, as
            ' it is on an object built with the constructor's defaults.
            Return _Station.name
        End Get
    End Property
    ''' <summary>
    ''' Backed by _Store and set only through the pStore constructor slot. None of the readers here
    ''' supply it.
    ''' </summary>
    Public Property Store() As location
        Get
            Return _Store
        End Get
        Set(ByVal value As location)
            _Store = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by _DispatchDate. It is Date.MinValue unless set, and RejectOrder and the
    ''' parameterless SupplyOrder send it in that state too.
    ''' </summary>
    Public Property DispatchDate() As Date
        Get
            Return _DispatchDate
        End Get
        Set(ByVal value As Date)
            _DispatchDate = value
        End Set
    End Property
    Public Property DateApproved() As Date
        Get
            Return _DateApproved
        End Get
        Set(ByVal value As Date)
            _DateApproved = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only by selectPurchaseOrderRequests, from the Assigned-prefixed columns, with
    ''' employee id 0.
    ''' </summary>
    Public Property AssignedTo As employee
    ''' <summary>
    ''' Filled only by selectPurchaseOrderRequests, from the RequestReportByDate column. Its field
    ''' _RequestReportByDate is declared below.
    ''' </summary>
    Public Property RequestReportByDate() As Date
        Get
            Return _RequestReportByDate
        End Get
        Set(ByVal value As Date)
            _RequestReportByDate = value
        End Set
    End Property
    ''' <summary>
    ''' Backed by _RequestStatusDate. UpdateRequestMade and ApproveRequest send it, so it must hold
    ''' the intended date before either call.
    ''' </summary>
    Public Property RequestStatusDate() As Date
        Get
            Return _RequestStatusDate
        End Get
        Set(ByVal value As Date)
            _RequestStatusDate = value
        End Set
    End Property
    Private _RequestReportByDate As Date
    ''' <summary>
    ''' Most methods below share this one command, so its parameter collection persists on the
    ''' instance between calls; each method that adds parameters clears it first. Methods that build
    ''' their own local command start with an empty collection each time.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Filled only by selectPurchaseOrderRequests, as a supplier with id 0 and the Suppliername
    ''' column as its name.
    ''' </summary>
    Private _Supplier As supplier
    Public Property Supplier() As supplier
        Get
            Return _Supplier
        End Get
        Set(ByVal value As supplier)
            _Supplier = value
        End Set
    End Property
    ''' <summary>
    ''' Readers throughout this class call this constructor positionally, often with bare commas for
    ''' skipped slots. Inserting or reordering a parameter silently shifts every row mapping below.
    ''' A Decimal slot passed Nothing becomes 0, and a Date slot passed Nothing becomes
    ''' Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal pItemRequestid As Integer = 0, Optional ByVal pItemRequestamount As Decimal = 0,
                   Optional ByVal pItemRequestedBytalpaid As Decimal = 0, Optional ByVal pItemRequestbalance As Decimal = 0,
                   Optional ByVal pStation As location = Nothing, Optional ByVal pDepartment As dept = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal pItemRequestNumber As String = "", Optional ByVal pItemRequestDate As Date = Nothing,
                   Optional ByVal pDescription As String = "", Optional ByVal pItemRequestPayByDate As Date = Nothing, Optional ByVal pTaxPaid As Decimal = 0,
                   Optional ByVal pStore As location = Nothing, Optional ByVal pQty As Integer = 0, Optional ByVal pTotalDiscount As Decimal = 0, Optional pemployee As employee = Nothing,
                   Optional ByVal pApprovedBy As employee = Nothing, Optional ByVal pItemRequestStatus As String = "", Optional ByVal pShipTo As String = "", Optional ByVal pWhtax As Decimal = 0,
                   Optional ByVal pPaymentTerm As employee = Nothing, Optional ByVal pReceivedBy As employee = Nothing, Optional ByVal pPurchaseOrderType As String = "",
                   Optional ByVal pItemRequestedBy As employee = Nothing, Optional pDispatchDate As Date = Nothing, Optional pItemRequestStatusRemarks As String = "", Optional pDateApproved As Date = Nothing,
                   Optional ByVal pAssignedTo As employee = Nothing, Optional ByVal pRequestReportByDate As Date = Nothing, Optional ByVal pRequestStatusDate As Date = Nothing, Optional pSupplier As supplier = Nothing)

        ' The assignments go through the properties, so the number and description setters
        ' upper-case their values here. A Nothing or DBNull passed for either slot fails before
        ' the object is returned.
        ItemRequestid = pItemRequestid
        ItemRequestamount = pItemRequestamount
        Station = pStation
        Department = pDepartment
        user = puser
        ItemRequestNumber = pItemRequestNumber
        ItemRequestDate = pItemRequestDate
        ' The Decimal parameter goes into the untyped property as Object and is converted back to
        ' Decimal in its setter. For example, 12.5D is stored as 12.5.
        ItemRequestedBytalPaid = pItemRequestedBytalpaid
        ItemRequestBalance = pItemRequestbalance
        ItemRequestdescription = pDescription
        ItemRequestPayByDate = pItemRequestPayByDate
        TaxPaid = pTaxPaid
        Store = pStore
        ItemRequestQty = pQty
        ItemRequestedBytalDiscount = pTotalDiscount
        Employee = pemployee
        DispatchDate = pDispatchDate

        ' ItemRequestApprovedByrency is the only property over _ApprovedBy, so the approver is
        ' stored through it.
        ItemRequestApprovedByrency = pApprovedBy
        ItemRequestStatus = pItemRequestStatus
        ShipTo = pShipTo
        Whtax = pWhtax
        PurchaseOrderType = pPurchaseOrderType
        ReceivedBy = pReceivedBy
        ' PaymentTerm is typed employee, so selectAllUnpaidOrders passes an employee built from
        ' the payment-term columns into this slot.
        PaymentTerm = pPaymentTerm
        ItemRequestedBy = pItemRequestedBy
        ItemRequestStatusRemarks = pItemRequestStatusRemarks
        DateApproved = pDateApproved
        AssignedTo = pAssignedTo
        RequestReportByDate = pRequestReportByDate
        ' The order of these assignments does not matter, because no setter reads another
        ' property. Only the slot order of the parameter list ties the readers to this
        ' constructor.
        RequestStatusDate = pRequestStatusDate
        Supplier = pSupplier
    End Sub
    ''' <summary>
    ''' Calls addItemRequest and rebuilds request objects from the rows it returns. Station, user,
    ''' Department, ItemRequestedBy and Employee must all be set, or the NullReferenceException is
    ''' shown in a message box and Nothing is returned.
    ''' </summary>
    Public Function addItemRequest(ByVal txTableID As Short, ByVal CrAccID As Integer, ByVal CrAccItemID As Short,
                                       ByVal CrAccName As String, ByVal CracctType As String, ByVal bnkID As Short, ByVal chqNo As String) As ArrayList

        Dim myTI As System.Globalization.TextInfo =
        New System.Globalization.CultureInfo("en-US", False).TextInfo

        ' The Try also covers connect(), so any failure from it lands in the Catch. If connect()
        ' returns False, no procedure runs and control reaches the Return Nothing at the end.
        Try
            If connect() Then
                With _cm
                    ' _cn is attached to the shared command here, and the Finally closes it
                    ' through _cm.Connection after each call.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addItemRequest"
                    .Parameters.Clear()

                    ' Station, user, Department, ItemRequestedBy and Employee are dereferenced in
                    ' this order. The first of them that is Nothing throws before ExecuteReader,
                    ' so the procedure never runs.
                    .Parameters.AddWithValue("pStationID", Station.locationid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pItemRequestNumber", ItemRequestNumber)
                    .Parameters.AddWithValue("pItemRequestDate", ItemRequestDate)
                    .Parameters.AddWithValue("pDeptID", Department.deptid)
                    .Parameters.AddWithValue("pDescription", ItemRequestdescription)
                    .Parameters.AddWithValue("pRequestedByID", ItemRequestedBy.employeeid)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)

                    ' The reader is fully read and closed before the Finally below closes the
                    ' connection.
                    Dim rd = .ExecuteReader

                    Dim addedItemRequest As New ArrayList
                    Dim aItemRequest As itemrequest
                    ' Each row becomes a new object with Nothing in the user, Store, Employee and
                    ' approver slots and a station id of 0. A returned object therefore needs
                    ' those set again before it can be sent back through addItemRequest or
                    ' editItemRequest.
                    While rd.Read
                        ' The location id is given as 0 because the procedure returns only the
                        ' location name.
                        aItemRequest = New itemrequest(rd("ItemRequestid"), rd("ItemRequestamount"), rd("ItemRequestedBytalpaid"), rd("ItemRequestbalance"),
                                    New location(0, rd("LocationName")), New dept(rd("DeptID"), rd("DeptName")), Nothing, rd("ItemRequestNumber"), rd("ItemRequestdate"), rd("ItemRequestDescription"),
                                    rd("ItemRequestPayBydate"), rd("ItemRequestTaxPaid"), Nothing, rd("ItemRequestQty"), rd("ItemRequestedBytalDiscount"), Nothing, Nothing)

                        addedItemRequest.Add(aItemRequest)
                    End While
                    rd.Close()
                    ' The Finally block still runs after this Return, closing the connection.
                    Return addedItemRequest
                End With
            End If
        Catch ex As Exception
            ' A missing column or a DBNull in a non-nullable slot also lands here. The rows read
            ' before the failure are discarded, and Nothing is returned.
            MsgBox(ex.Message)
        Finally
            ' On a fresh instance whose connect() returned False, _cm.Connection was never
            ' assigned, and this check skips the Close.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a fresh command, so nothing left on _cm is sent with it. If connect() returns False,
    ''' the function ends without a Return and yields False, the Boolean default.
    ''' </summary>
    Public Function ApproveItemRequestDetail() As Boolean
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApproveItemRequestDetail"
                    .Parameters.AddWithValue("pItemRequestID", ItemRequestid)
                    ' ItemRequestDate is sent as the approval date, and user must be set for
                    ' pUserID.
                    .Parameters.AddWithValue("pDate", ItemRequestDate)
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' This closes the shared _cn that the command was attached to. Disposing the local
            ' command afterwards leaves _cm untouched.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Mirrors ApproveItemRequestDetail, sending the same id, ItemRequestDate and userid to
    ''' UnApproveItemRequestDetail. The same need for user holds, and it returns False when
    ''' connect() fails.
    ''' </summary>
    Public Function UnApproveItemRequest() As Boolean
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UnApproveItemRequestDetail"
                    .Parameters.AddWithValue("pItemRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pDate", ItemRequestDate)
                    .Parameters.AddWithValue("pUserID", user.userid)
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
    ''' DispatchDate is sent as the date of the rejection, and ItemRequestStatusRemarks as its
    ''' reason.
    ''' </summary>
    Public Function RejectOrder() As Boolean
        ' ItemRequestStatusRemarks defaults to "" from the constructor. A rejection sent without
        ' setting it therefore carries an empty reason rather than Nothing.
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RejectOrder"
                    .Parameters.AddWithValue("pItemRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pDispatchDate", DispatchDate)
                    .Parameters.AddWithValue("pRequestStatusRemarks", ItemRequestStatusRemarks)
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
    ''' This parameterless SupplyOrder sends only the id and DispatchDate to the SupplyOrder
    ''' procedure. The three-argument overload further down runs a different procedure with
    ''' quantity, store and receiver.
    ''' </summary>
    Public Function SupplyOrder() As Boolean
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SupplyOrder"
                    .Parameters.AddWithValue("pItemRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pDispatchDate", DispatchDate)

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
    ''' DateApproved is sent as the approval date. If it was never set it holds Date.MinValue.
    ''' </summary>
    Public Function ApproveItemRequest() As Boolean
        ' Differs from ApproveRequest, which sends RequestStatusDate and ItemRequestStatus through
        ' the shared command. This call sends only the id and DateApproved, on a local command.
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApproveItemRequest"
                    .Parameters.AddWithValue("pItemRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pDateApproved", DateApproved)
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
    ''' The Finally below clears the parameters, so a repeat call on this instance sends only
    ''' pUserID and pRequestID.
    ''' </summary>
    Public Function ConvertToItemRequest() As Boolean
        ' Needs user set, because its userid is read before the id. The shared command's
        ' CommandType is set on each call, so an earlier text query does not carry over.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ConvertOrderToItemRequest"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pRequestID", ItemRequestid)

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
        End Try
        ' Reached only when connect() returns False, since the success path and the Catch both
        ' return earlier.
        Return False
    End Function
    ''' <summary>
    ''' Asks addRequisition to create a new request from the one whose id this instance holds, in
    ''' this instance's Department. It returns a separate object carrying only the new id and
    ''' number.
    ''' </summary>
    Public Function addRequisition() As itemrequest
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addRequisition"
                    .Parameters.Clear()

                    ' user and Department are both dereferenced here. If either is Nothing the
                    ' call throws before execution, the message is shown and Nothing is returned.
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pOldRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pDeptID", Department.deptid)

                    ' The new request's id and number come back through these output parameters,
                    ' not through a result set. They are therefore read after ExecuteNonQuery.
                    .Parameters.Add("pItemRequestID", MySqlDbType.Int32)
                    .Parameters("pItemRequestID").Direction = ParameterDirection.Output

                    .Parameters.Add("pItemRequestNumber", MySqlDbType.VarChar)
                    .Parameters("pItemRequestNumber").Direction = ParameterDirection.Output

                    ' ExecuteNonQuery is needed before the output parameters are read, because
                    ' their Value is filled only when the procedure completes.
                    .ExecuteNonQuery()

                    ' Only the id and number are filled from the output parameters. The
                    ' description is passed as "" so its upper-casing getter has a string to work
                    ' on, and the Decimal and Date slots take their defaults.
                    Dim oItemRequest As New itemrequest(.Parameters("pItemRequestID").Value, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                              .Parameters("pItemRequestNumber").Value, Nothing, "", Nothing, Nothing,
                                              Nothing, Nothing, Nothing, Nothing)

                    ' This instance keeps the old id, so further calls on it still act on the
                    ' original request, not the new one.
                    Return oItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a plain SQL text query from the search words and runs it on the shared command,
    ''' instead of calling a procedure like the other readers.
    ''' </summary>
    Public Function searchItemRequest(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn

                    Dim p1 As String = ""
                    Dim p2 As String = ""
                    Dim s As String = ""
                    Dim columns() As String

                    ' Every word is tested against these three columns, in this order. Adding a
                    ' column here widens every word's OR group.
                    columns = {"ItemRequestbalance", "om.projectDescription", "Supplier"}

                    ' The text is split on single spaces only, so two spaces in a row produce an
                    ' empty word. Its pattern "%%" matches every non-null value, and an empty
                    ' search string likewise returns every row that joins to a project.
                    Dim aWords As String() = sql.Split(New [Char]() {" "c})
                    ' wordIndex numbers the parameters @word0, @word1 and so on, one per split
                    ' word, including any empty word produced by a double space.
                    Dim wordIndex As Integer = 0
                    ' Cleared before the loop so no parameters left on the shared command by an
                    ' earlier call are sent with this text query.
                    .Parameters.Clear()

                    ' Each word becomes one bracketed OR group across the three columns, and the
                    ' groups are OR-ed together. For example, "pipe steel" gives
                    ' ((ItemRequestbalance like @word0 or om.projectDescription like @word0 or
                    ' Supplier like @word0) or (ItemRequestbalance like @word1 or
                    ' om.projectDescription like @word1 or Supplier like @word1)).
                    For Each w As String In aWords

                        s &= p1
                        p2 = ""

                        For Each c As String In columns
                            ' p2 is empty for the first column of each group and " or "
                            ' afterwards, so columns inside one group are OR-ed without a leading
                            ' "or".
                            s &= p2
                            s &= c & " like @word" & wordIndex
                            p2 = " or "
                        Next
                        ' Each word is wrapped in % so it matches anywhere inside the column. Only
                        ' the fixed column names go into the SQL text; the words themselves travel
                        ' as the @wordN parameters.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & w & "%")
                        wordIndex += 1
                        ' The group separator is set only after the first word, so the built
                        ' string opens with the first condition and the two brackets added below
                        ' close the first and last groups.
                        p1 = ") or ("
                    Next

                    ' Rows without a matching project are excluded by the join on projectid.
                    s = "select * from ItemRequests bl,projects om where bl.projectid=om.projectid and ((" & s & "))"

                    ' CommandType is set to Text on each run, because the other calls leave the
                    ' shared command as StoredProcedure.
                    .CommandText = s
                    .CommandType = CommandType.Text

                    Dim alItemRequest As New ArrayList
                    Dim rd = .ExecuteReader
                    Dim aItemRequest As itemrequest
                    While rd.Read
                        ' IIf evaluates both branches, so the ItemRequestedBytalpaid column is
                        ' read twice. A DBNull value becomes 0.0 before it reaches the
                        ' constructor.
                        aItemRequest = New itemrequest(rd("ItemRequestid"), rd("ItemRequestbalance"), rd("ItemRequestamount"), rd("Supplier"),
                                                       IIf(rd("ItemRequestedBytalpaid") Is DBNull.Value, 0.0, rd("ItemRequestedBytalpaid")), rd("Department"), rd("ItemRequestedBytalamountpaid"))
                        alItemRequest.Add(aItemRequest)
                    End While
                    rd.Close()
                    ' Clearing the @word parameters here keeps the next call on this instance from
                    ' finding them on _cm.
                    .Parameters.Clear()
                    Return alItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectItemRequestbyproject with no parameters added here. Each row gives a request
    ''' whose station holds only SupplierName and whose department takes its name from the charge
    ''' column.
    ''' </summary>
    Public Function selectItemRequestbyproject() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemRequestbyproject"
                    Dim rd = .ExecuteReader

                    Dim alItemRequest As New ArrayList
                    Dim aItemRequest As itemrequest

                    While rd.Read
                        ' rd!Name is VB's dictionary access and reads the same column as
                        ' rd("Name").
                        aItemRequest = New itemrequest(rd!ItemRequestid, rd!ItemRequestamount, rd!ItemRequestedBytalpaid, rd!ItemRequestbalance,
                                                       New location(0, rd!SupplierName), New dept(rd!DeptID, rd!charge), Nothing, rd!ItemRequestNumber, rd!ItemRequestdate)

                        alItemRequest.Add(aItemRequest)
                    End While
                    rd.Close()
                    Return alItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns one request per row of selectAllunpaidItemRequests, with number, date, description
    ''' and status filled. Department, user and pay-by date keep their defaults.
    ''' </summary>
    Public Function selectAllUnpaidItemRequests() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllunpaidItemRequests"
                    Dim rd = .ExecuteReader

                    Dim alItemRequest As New ArrayList
                    Dim aItemRequest As itemrequest
                    While rd.Read
                        ' The employee built from ApprovedByrencyID and ApprovedByrencysymbol
                        ' lands in the pApprovedBy slot, the seventeenth argument.
                        aItemRequest = New itemrequest(rd!ItemRequestid, rd!ItemRequestamount,
                                                       rd!ItemRequestedBytalpaid, rd!ItemRequestbalance,
                                                       New location(0, rd!SupplierName), Nothing, Nothing, rd!ItemRequestNumber, rd!ItemRequestdate, rd!ItemRequestDescription, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                                        New employee(rd!ApprovedByrencyID,,, rd!ApprovedByrencysymbol), rd!ItemRequestStatus)

                        alItemRequest.Add(aItemRequest)
                    End While
                    rd.Close()
                    Return alItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads order rows rather than request rows. Orderid becomes ItemRequestid, and the order
    ''' amount, total paid and balance fill the request amount slots, so one class carries both
    ''' kinds of record.
    ''' </summary>
    Public Function selectAllUnpaidOrders() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllunpaidOrders"
                    Dim rd = .ExecuteReader

                    Dim alOrder As New ArrayList
                    Dim aOrder As itemrequest
                    While rd.Read
                        ' Positional arguments come first and named ones follow.
                        ' Orderinvoicenumber lands in ItemRequestNumber and is upper-cased.
                        aOrder = New itemrequest(rd!Orderid, rd!Orderamount, rd!Ordertotalpaid, rd!Orderbalance, New location(0, rd!SupplierName),
                        Nothing, Nothing, rd!Orderinvoicenumber, rd!Orderdate, rd!OrderDescription, Nothing, rd!OrderTaxPaid, Nothing, Nothing, rd!TotalDiscount, Nothing, Nothing, rd!OrderStatus, rd!ShipTo,
                        pPaymentTerm:=New employee(rd!PaymentTermID, rd!PaymentTerm), pReceivedBy:=New employee(rd!ReceivedByID, rd!ReceivedBy), pPurchaseOrderType:=rd!PurchaseOrderType)
                        alOrder.Add(aOrder)
                    End While
                    rd.Close()
                    Return alOrder
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping as selectAllUnpaidOrders, except that tax paid, discount, payment term,
    ''' receiver and order type keep their defaults.
    ''' </summary>
    Public Function selectApprovedOrders() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectApprovedOrders"
                    Dim rd = .ExecuteReader

                    Dim alOrder As New ArrayList
                    Dim aOrder As itemrequest
                    While rd.Read
                        aOrder = New itemrequest(rd!Orderid, rd!Orderamount, rd!Ordertotalpaid, rd!Orderbalance, New location(0, rd!SupplierName),
                        Nothing, Nothing, rd!Orderinvoicenumber, rd!Orderdate, rd!OrderDescription, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, rd!OrderStatus, rd!ShipTo)
                        alOrder.Add(aOrder)
                    End While
                    rd.Close()
                    Return alOrder
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the same shape of order object as selectApprovedOrders from the rows that
    ''' SelectOrdersByStatus returns, with no parameters added here.
    ''' </summary>
    Public Function selectOrdersByStatus() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOrdersByStatus"
                    Dim rd = .ExecuteReader

                    Dim alOrder As New ArrayList
                    Dim aOrder As itemrequest
                    While rd.Read
                        ' Reads the column under the name LocationrName, as the
                        ' SelectOrdersByStatus procedure returns it.
                        aOrder = New itemrequest(rd!Orderid, rd!Orderamount, rd!Ordertotalpaid, rd!Orderbalance, New location(0, rd!LocationrName),
                        Nothing, Nothing, rd!Orderinvoicenumber, rd!Orderdate, rd!OrderDescription, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, rd!OrderStatus, rd!ShipTo)
                        alOrder.Add(aOrder)
                    End While
                    rd.Close()
                    Return alOrder
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike selectAllUnpaidItemRequests, this fills a three-argument department with its charge
    ''' type, the pay-by date and the tax paid. Status and approver keep their defaults.
    ''' </summary>
    Public Function selectunpaidItemRequests() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidItemRequests"
                    Dim rd = .ExecuteReader

                    Dim alItemRequest As New ArrayList
                    Dim aItemRequest As itemrequest
                    While rd.Read
                        aItemRequest = New itemrequest(rd!ItemRequestid, rd!ItemRequestamount,
                                                       rd!ItemRequestedBytalpaid, rd!ItemRequestbalance, New location(0, rd!SupplierName),
                                                       New dept(rd!DeptID, rd!DeptName, rd!chargeType), Nothing, rd!ItemRequestNumber, rd!ItemRequestdate, rd!ItemRequestDescription, rd!ItemRequestPayBydate,
                                                       rd!ItemRequestTaxPaid)
                        alItemRequest.Add(aItemRequest)
                    End While
                    rd.Close()
                    Return alItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' On error this shows a message titled "ItemRequest List" and then returns Nothing.
    ''' </summary>
    Public Function selectItemRequestList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        ' Unlike most readers here, the Catch has no Return of its own. After the message, control
        ' falls to the Return Nothing below.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemRequestList"
                    .Parameters.Clear()

                    ' Both dates are passed as given, with no check that adate1 precedes adate2.
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)

                    Dim rd = .ExecuteReader
                    Dim alItemRequest As New ArrayList
                    Dim aItemRequest As itemrequest

                    While rd.Read
                        ' The paid slot is skipped with a bare comma, so ItemRequestedBytalPaid
                        ' stays 0. Only the id, amount, balance and a station named from the
                        ' Supplier column are filled.
                        aItemRequest = New itemrequest(rd!ItemRequestid, rd!ItemRequestamount,
                                                       , rd!ItemRequestbalance, New location(0, rd!Supplier))
                        alItemRequest.Add(aItemRequest)
                    End While
                    rd.Close()
                    Return alItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly, "ItemRequest List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the requests that selectPendingItemRequests lists, each with its real StationID and
    ''' station name and a department carrying only its name.
    ''' </summary>
    Public Function selectPendingItemRequests() As ArrayList

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingItemRequests"

                    Dim rd = .ExecuteReader
                    Dim alItemRequests As New ArrayList
                    Dim aItemRequest As itemrequest
                    While rd.Read
                        ' The requester lands in the Employee slot, the sixteenth argument.
                        ' StatusDate fills RequestStatusDate, the last date slot.
                        aItemRequest = New itemrequest(rd!ItemRequestid, , , , New location(rd!StationID, rd!Locationname), New dept(0, rd!deptname), Nothing, rd!ItemRequestNumber, rd!ItemRequestDate,
                                                     rd!Requestdescription, , ,
                                                     , , , New employee(rd!reqEmployeeID,
                                                               rd!reqEmployeename,
                                                               , , , , , , , , rd!reqEmployeeLastName, rd!reqEmployeeLastName) _
                                                             , , rd!ItemRequestStatus, , , , , , , , , , , , rd!StatusDate)
                        alItemRequests.Add(aItemRequest)

                    End While
                    rd.Close()
                    Return alItemRequests

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Gives the fullest mapping in this class: station, department, dispatch, report-by and status
    ''' dates, supplier name, and five named employees.
    ''' </summary>
    Public Function selectPurchaseOrderRequests() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPurchaseOrderRequests"

                    Dim rd = .ExecuteReader
                    Dim alItemRequests As New ArrayList
                    Dim aItemRequest As itemrequest
                    While rd.Read
                        ' Five employees are built here with id Nothing, which gives 0. In slot
                        ' order they become Employee, ApprovedBy, ReceivedBy, ItemRequestedBy and
                        ' AssignedTo. The supplier also gets id 0, with only its name filled.
                        aItemRequest = New itemrequest(rd!ItemRequestid, ,,,
                                            New location(rd!StationID, rd!Locationname),
                                            New dept(rd!DepartmentID, rd!deptname),
                                            Nothing, rd!ItemRequestNumber, rd!ItemRequestDate,
                                            rd!Requestdescription,
                                            ,, ,, ,
                                            New employee(Nothing, rd!EmployeeName, , , , , , , , , rd!EmployeeLastName, rd!EmployeeMiddleName,
                                                     , , , , , ,
                                                     , , , , , ,
                                                     , , , , , , rd!Salutation),
                                            New employee(Nothing, rd!ApproverEmployeeName, , , , , , , , , rd!ApproverEmployeeLastName, rd!ApproverEmployeeMiddleName,
                                                     , , , , , ,
                                                     , , , , , ,
                                                     , , , , , , rd!ApproverSalutation), rd!ItemRequestStatus,
                                            , , , New employee(Nothing, rd!RecEmployeeName, , , , , , , , , rd!RecEmployeeLastName, rd!RecEmployeeMiddleName,
                                                     , , , , , ,
                                                     , , , , , ,
                                                     , , , , , , rd!RecSalutation),
                                            , New employee(Nothing, rd!ReqEmployeeName, , , , , , , , , rd!ReqEmployeeLastName, rd!ReqEmployeeMiddleName,
                                                     , , , , , ,
                                                     , , , , , ,
                                                     , , , , , , rd!ReqSalutation),
                                            rd!DispatchDate, , , New employee(Nothing, rd!AssignedEmployeeName, , , , , , , , , rd!AssignedEmployeeLastName, rd!AssignedEmployeeMiddleName,
                                                     , , , , , ,
                                                     , , , , , ,
                                                     , , , , , , rd!AssignedSalutation),
                                            rd!RequestReportByDate, rd!StatusDate,
                                            New supplier(0, rd!Suppliername))
                        alItemRequests.Add(aItemRequest)
                    End While
                    rd.Close()
                    Return alItemRequests

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Sends the editable request fields to editRequest. Station, user, Department and Employee
    ''' must all be set, while ItemRequestedBy and the amount are not sent.
    ''' </summary>
    Public Function editItemRequest() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editRequest"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pItemRequestid", ItemRequestid)

                    .Parameters.AddWithValue("pStationID", Station.locationid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pItemRequestNumber", ItemRequestNumber)
                    .Parameters.AddWithValue("pItemRequestDate", ItemRequestDate)
                    .Parameters.AddWithValue("pDeptID", Department.deptid)
                    .Parameters.AddWithValue("pDescription", ItemRequestdescription)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    .Parameters.AddWithValue("pItemRequestStatus", ItemRequestStatus)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Uses the same editRequest procedure as editItemRequest but sends only the id, the status
    ''' date and the status.
    ''' </summary>
    Public Function UpdateRequestMade() As Boolean
        ' Runs the same shared-command pattern as editItemRequest. Nothing here checks that
        ' RequestStatusDate was set, so a Date.MinValue would be sent as is.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editRequest"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pItemRequestid", ItemRequestid)

                    .Parameters.AddWithValue("pRequestStatusDate", RequestStatusDate)

                    .Parameters.AddWithValue("pItemRequestStatus", ItemRequestStatus)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' The status value sent is whatever ItemRequestStatus holds. RequestStatusDate and
    ''' ItemRequestStatus must be set before the call.
    ''' </summary>
    Public Function ApproveRequest() As Boolean
        ' Sends the same three values as UpdateRequestMade, but to the ApproveRequest procedure
        ' instead of editRequest.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApproveRequest"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pItemRequestid", ItemRequestid)

                    .Parameters.AddWithValue("pRequestStatusDate", RequestStatusDate)

                    .Parameters.AddWithValue("pItemRequestStatus", ItemRequestStatus)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' This overload runs SupplyMetByStockItem rather than SupplyOrder. It uses ItemRequestDate as
    ''' the transaction date and ItemRequestQty as the quantity.
    ''' </summary>
    Public Function SupplyOrder(SRANo As String, ReceivedByID As Integer, StoreID As Integer) As Boolean
        ' A fresh local command is built for each call, so no parameters from other calls on _cm
        ' reach SupplyMetByStockItem.
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SupplyMetByStockItem"
                    ' The id goes out here as pRequestID, not as pItemRequestID as in the
                    ' parameterless SupplyOrder.
                    .Parameters.AddWithValue("pRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pTransactionDate", ItemRequestDate)
                    .Parameters.AddWithValue("pRequestQty", ItemRequestQty)
                    ' The amount is always sent as 0 from here.
                    .Parameters.AddWithValue("pRequestAmt", 0)
                    ' user is read after four parameters have been added. A Nothing user still
                    ' throws before ExecuteNonQuery, so the procedure never runs.
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .Parameters.AddWithValue("pReceivedByID", ReceivedByID)
                    .Parameters.AddWithValue("pStoreID", StoreID)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command is local, so clearing and disposing it here does not touch the shared
            ' _cm.
            cm.Parameters.Clear()
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends the store and bank arguments alongside the request fields. ItemRequestApprovedByrency
    ''' must be set for the approver id.
    ''' </summary>
    Public Function editItemRequest(ByVal vbankid As Integer, ByVal CrStoreID As Integer, ByVal CrStoreItemID As Integer,
                                        ByVal CrStoreType As String, ByVal StoreName As String) As Boolean
        ' Runs editMainItemRequest rather than editRequest. It adds the amount, bank and store
        ' values that the parameterless overload leaves out, and it does not send Station,
        ' Department or Employee.
        Dim cm = New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMainItemRequest"

                    .Parameters.AddWithValue("pItemRequestID", ItemRequestid)
                    .Parameters.AddWithValue("pItemRequestdate", ItemRequestDate)
                    .Parameters.AddWithValue("pDescription", ItemRequestdescription)
                    .Parameters.AddWithValue("pItemRequestNumber", ItemRequestNumber)
                    .Parameters.AddWithValue("pItemRequestAmount", ItemRequestamount)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pCrStoreID", CrStoreID)
                    .Parameters.AddWithValue("pCrStoreItemID", CrStoreItemID)
                    .Parameters.AddWithValue("pCrStoreType", CrStoreType)
                    .Parameters.AddWithValue("pStoreName", StoreName)
                    .Parameters.AddWithValue("pItemRequestStatus", ItemRequestStatus)
                    .Parameters.AddWithValue("pApprovedByrencyID", ItemRequestApprovedByrency.employeeid)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cm.Parameters.Clear()
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends agentid and hseid and declares five Decimal output parameters on the shared command.
    ''' Their values remain in _cm's parameter collection after the call.
    ''' </summary>
    Public Function ItemRequestAnalysis(ByVal agentid As Integer, ByVal hseid As Integer) As itemrequest
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ItemRequestanalysis"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pagentid", agentid)
                    .Parameters.AddWithValue("phouseid", hseid)

                    ' The output parameters carry no input value. The procedure fills them during
                    ' ExecuteNonQuery.
                    .Parameters.Add("ItemRequestedBytalamountpaid", MySqlDbType.Decimal)
                    .Parameters("ItemRequestedBytalamountpaid").Direction = ParameterDirection.Output

                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output

                    .Parameters.Add("?agentprofit", MySqlDbType.Decimal)
                    .Parameters("?agentprofit").Direction = ParameterDirection.Output

                    .Parameters.Add("totalchargeItemRequestedBytalpaid", MySqlDbType.Decimal)
                    .Parameters("totalchargeItemRequestedBytalpaid").Direction = ParameterDirection.Output

                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output

                    Dim analysisItemRequest As New ArrayList
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up the request whose id this instance holds and returns a new object. This instance's
    ''' own properties are left unchanged.
    ''' </summary>
    Public Function selectItemRequestbyid() As itemrequest
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectItemRequestByID"
                    .Parameters.Clear()
                    ' CommandType is set after the parameters are cleared. The order does not
                    ' matter, since nothing runs until ExecuteReader.
                    .CommandType = CommandType.StoredProcedure

                    With .Parameters
                        .AddWithValue("pItemRequestid", ItemRequestid)

                    End With
                    Dim aItemRequest As itemrequest = Nothing
                    Dim rd = .ExecuteReader

                    ' If the procedure returns several rows, the last one wins. With no row,
                    ' Nothing is returned.
                    While rd.Read
                        aItemRequest = New itemrequest(rd!ItemRequestid, , , , New location(rd!StationID, rd!Locationname), New dept(0, rd!deptname),
                                                     Nothing, rd!ItemRequestNumber, rd!ItemRequestDate,
                                                     rd!Requestdescription, , ,
                                                     , , , New employee(rd!reqEmployeeID,
                                                               rd!reqEmployeename,
                                                               , , , , , , , , rd!reqEmployeeLastName, rd!reqEmployeeLastName) _
                                                             , , rd!ItemRequestStatus, , , , , , , , , , , , rd!StatusDate)
                    End While
                    rd.Close()
                    Return aItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectItemRequestbyid, keyed on the number instead of the id.
    ''' </summary>
    Public Function selectItemRequestbyReqNo() As itemrequest
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectItemRequestByReqNo"
                    .Parameters.Clear()
                    .CommandType = CommandType.StoredProcedure

                    With .Parameters
                        .AddWithValue("pItemRequestNo", ItemRequestNumber)

                    End With
                    Dim aItemRequest As itemrequest = Nothing
                    Dim rd = .ExecuteReader

                    ' The lookup key is the upper-cased ItemRequestNumber. If no row matches,
                    ' Nothing is returned.
                    While rd.Read
                        aItemRequest = New itemrequest(rd!ItemRequestid, , , , New location(rd!StationID, rd!Locationname), New dept(0, rd!deptname),
                                                     Nothing, rd!ItemRequestNumber, rd!ItemRequestDate,
                                                     rd!Requestdescription, , ,
                                                     , , , New employee(rd!reqEmployeeID,
                                                               rd!reqEmployeename,
                                                               , , , , , , , , rd!reqEmployeeLastName, rd!reqEmployeeLastName) _
                                                             , , rd!ItemRequestStatus, , , , , , , , , , , , rd!StatusDate)
                    End While
                    rd.Close()
                    Return aItemRequest

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 after the procedure runs and 0 when it throws; the error is shown in a message
    ''' box.
    ''' </summary>
    Public Function deleteItemRequest() As Integer

        ' If connect() returns False, the function ends without a Return and yields 0, the Integer
        ' default, the same value a failure gives.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteItemRequest"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pItemRequestid", ItemRequestid)
                    .ExecuteNonQuery()

                    Return 1

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Passes the order id under the parameter name pRequestid.
    ''' </summary>
    Public Function deleteOrder() As Integer

        ' Follows the same flow as deleteItemRequest against the deleteOrder procedure. It also
        ' yields 0 when connect() returns False.
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteOrder"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pRequestid", ItemRequestid)
                    .ExecuteNonQuery()

                    Return 1

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns four counts in an ArrayList rather than request objects. The procedure takes no
    ''' input values from this instance.
    ''' </summary>
    Public Function PendingPurchaseOrders() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingPurchaseOrdersItemRequests"
                    .Parameters.Clear()

                    ' These four are output parameters filled by the procedure. Their values are
                    ' read only after ExecuteNonQuery returns.
                    .Parameters.Add("approvedOrders", MySqlDbType.Int32)
                    .Parameters("approvedOrders").Direction = ParameterDirection.Output

                    .Parameters.Add("pendingOrders", MySqlDbType.Int32)
                    .Parameters("pendingOrders").Direction = ParameterDirection.Output

                    .Parameters.Add("approvedItemRequests", MySqlDbType.Int32)
                    .Parameters("approvedItemRequests").Direction = ParameterDirection.Output

                    .Parameters.Add("pendingItemRequests", MySqlDbType.Int32)
                    .Parameters("pendingItemRequests").Direction = ParameterDirection.Output

                    .ExecuteNonQuery()

                    Dim alList As New ArrayList
                    ' The list order (pending orders, approved orders, pending requests, approved
                    ' requests) differs from the order the output parameters are declared. Callers
                    ' read the counts by this position.
                    alList.Add(.Parameters("pendingOrders").Value)
                    alList.Add(.Parameters("approvedOrders").Value)
                    alList.Add(.Parameters("pendingItemRequests").Value)
                    alList.Add(.Parameters("approvedItemRequests").Value)
                    ' The elements are the parameter Value objects as returned, so callers convert
                    ' each count when reading it by position.
                    Return alList

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

End Class
