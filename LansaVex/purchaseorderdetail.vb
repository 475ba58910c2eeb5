' Models one line of a purchase order, and also serves as the row type for bill details, stock
' lookups, goods receipts and item issues. Every database method follows one path: call connect(),
' bind a MySqlCommand to the shared _cn connection, fill parameters from this instance and its
' linked purchaseorder, productItem, location and employee objects, run one stored procedure, then
' close the connection in Finally. Write methods report success as True or 1. Read methods turn
' each reader row into a new purchaseorderdetail through the long positional constructor and
' collect them in an ArrayList. Errors are never rethrown: they are shown with MsgBox and become
' False, 0 or Nothing, so callers must check the result and set the linked objects a method reads
' before calling it.
Imports MySql.Data.MySqlClient

''' <summary>
''' Marked serializable so instances can be serialized with all their fields; the runtime then
''' requires every referenced field type to be serializable as well.
''' </summary>
<Serializable()>
Public Class purchaseorderdetail
    ''' <summary>
    ''' Holds whichever row key the loading query supplied: an order detail id, a bill detail id, or
    ''' an item transfer id for issued-item rows. Every update, delete, approve and dispatch method
    ''' sends it as the key, so it must come from the matching kind of row.
    ''' </summary>
    Dim _billdetailid As Integer
    Dim _chargeamount As Decimal

    ''' <summary>
    ''' Parent order, exposed as the purchaseorder property; many methods read Billid, BillDate,
    ''' user, Station, Department or Employee from it.
    ''' </summary>
    Dim _bill As purchaseorder
    ''' <summary>
    ''' Item being ordered or issued, exposed as mycharge; almost every write sends its
    ''' ProductItemid.
    ''' </summary>
    Dim _charge As productItem
    Dim _tax As Decimal


    Dim _billable As Boolean
    Dim _paid As Boolean
    Dim _flagInfo As String
    Dim _status As String
    ''' <summary>
    ''' The only quantity kept as Double; QtyLeft, QtyInStock, QtyIssued and QtyReceived are
    ''' Integer, so fractional counts survive only here.
    ''' </summary>
    Dim _qty As Double
    Dim _qtyLeft As Integer
    Dim _costPrice As Decimal
    Dim _approved As Boolean
    ''' <summary>
    ''' Exposed as the logbook property; addbilldetail sends its LogID as pProjectID.
    ''' </summary>
    Private _project As LogBook
    Private _vendor As supplier
    Private _NeededByDate As Date
    Private _ItemStatus As String

    Private _Store As location

    Private _waybill As String
    Private _SRANo As String
    Private _TransactionDate As Date
    Private _TransactionRemarks As String

    Private _ReceivedBy As employee
    Private _ReceivedDate As Date

    Private _QtyInStock As Integer

    Private _QtyIssued As Integer

    Private _QtyReceived As Integer
    Private _Warranty As warranty

    ''' <summary>
    ''' Free text passed unchanged to receiveOrderDetail as pWar; unlike Waybill or SRANo it is
    ''' never uppercased.
    ''' </summary>
    Private _war As String
    Property logbook() As LogBook
        Set(ByVal value As LogBook)
            _project = value
        End Set
        Get
            Return _project
        End Get
    End Property
    Property Approved() As Boolean
        Set(ByVal value As Boolean)
            _approved = value
        End Set
        Get
            Return _approved
        End Get
    End Property

    ''' <summary>
    ''' Both setter and getter uppercase, so "pending" is stored and returned as "PENDING". Setting
    ''' Nothing throws NullReferenceException at ToUpper; the constructor passes "" by default, so
    ''' this only happens when a caller supplies Nothing explicitly.
    ''' </summary>
    Property Status() As String
        Set(ByVal value As String)
            _status = value.ToUpper()
        End Set
        Get
            Return _status.ToUpper()
        End Get
    End Property

    ''' <summary>
    ''' Same uppercase rule as Status: "urgent" is stored and read back as "URGENT", and an explicit
    ''' Nothing throws at ToUpper.
    ''' </summary>
    Property FlagInfo() As String
        Set(ByVal value As String)
            _flagInfo = value.ToUpper()
        End Set
        Get
            Return _flagInfo.ToUpper()
        End Get
    End Property
    ''' <summary>
    ''' Not a constructor parameter, so it stays False until set; editbilldetail is the method here
    ''' that sends it, as pbillable.
    ''' </summary>
    Property Billable() As Boolean
        Set(ByVal value As Boolean)
            _billable = value
        End Set
        Get
            Return _billable
        End Get
    End Property

    ''' <summary>
    ''' Not a constructor parameter either, so every constructed instance starts with False.
    ''' </summary>
    Property Paid() As Boolean
        Set(ByVal value As Boolean)
            _paid = value
        End Set
        Get
            Return _paid
        End Get
    End Property

    ''' <summary>
    ''' Row key used by the write and delete methods; see _billdetailid for which kind of id it may
    ''' hold after a load.
    ''' </summary>
    Property billdetailid() As Integer
        Set(ByVal value As Integer)
            _billdetailid = value
        End Set
        Get
            Return _billdetailid
        End Get
    End Property

    ''' <summary>
    ''' Must be set before calling any method that reads ProductItemid, chargename, taxTable or
    ''' Inventory from it; a Nothing value surfaces as a NullReferenceException caught and shown by
    ''' that method.
    ''' </summary>
    Property mycharge() As productItem
        Set(ByVal value As productItem)
            _charge = value
        End Set
        Get
            Return _charge
        End Get
    End Property

    ''' <summary>
    ''' Line amount sent as pchargeamount or pOrderAmt. The select methods fill it from chargeamount
    ''' or Issueamount, and leave it 0 where they pass Nothing.
    ''' </summary>
    Property chargeamount() As Decimal
        Set(ByVal value As Decimal)
            _chargeamount = value
        End Set
        Get
            Return _chargeamount
        End Get
    End Property

    ''' <summary>
    ''' Sent under different procedure names depending on the method: pQty, pOrderQty, pItemQty or
    ''' pReturnQty.
    ''' </summary>
    Property Qty() As Double
        Set(ByVal value As Double)
            _qty = value
        End Set
        Get
            Return _qty
        End Get
    End Property
    ''' <summary>
    ''' Unit cost sent as pCostPrice or pOrderCostPrice; the stock lookups fill it from the
    ''' CostPrice or IssueCostPrice column.
    ''' </summary>
    Property CostPrice() As Decimal
        Set(ByVal value As Decimal)
            _costPrice = value
        End Set
        Get
            Return _costPrice
        End Get
    End Property

    ''' <summary>
    ''' Property named after its own type. Stock-lookup and issued-by-SIV rows are built with
    ''' Nothing here, so calling an order-based method on them fails inside its Try and returns the
    ''' failure value.
    ''' </summary>
    Property purchaseorder() As purchaseorder
        Set(ByVal value As purchaseorder)
            _bill = value
        End Set
        Get
            Return _bill
        End Get
    End Property
    ''' <summary>
    ''' Decimal tax figure; editbilldetail is the method here that sends it, as ptax.
    ''' </summary>
    Property Tax() As Decimal
        Set(ByVal value As Decimal)
            _tax = value
        End Set
        Get
            Return _tax
        End Get
    End Property
    ''' <summary>
    ''' Never set by the constructor default beyond Date's zero value, 1/1/0001 12:00 AM;
    ''' addOrderDetail sends whatever is here, including that default.
    ''' </summary>
    Property NeededByDate() As Date
        Get
            Return _NeededByDate
        End Get
        Set(ByVal value As Date)
            _NeededByDate = value
        End Set
    End Property
    ''' <summary>
    ''' Not uppercased, unlike Status. The stock and issue loaders put the row's status column here
    ''' rather than in Status, which they leave as "".
    ''' </summary>
    Property ItemStatus() As String
        Get
            Return _ItemStatus
        End Get
        Set(ByVal value As String)
            _ItemStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Location whose locationid is sent as pStoreID by the receive, supply, issue and return
    ''' methods.
    ''' </summary>
    Property Store() As location
        Get
            Return _Store
        End Get
        Set(ByVal value As location)
            _Store = value
        End Set
    End Property
    ''' <summary>
    ''' Stored and returned uppercase, so "wb-12" becomes "WB-12". ReverseReceivedOrder sends it to
    ''' find the receipt, so it should hold the value loaded from selectReceivedOrderdetailByOrder.
    ''' </summary>
    Property Waybill() As String
        Get
            Return _waybill.ToUpper()
        End Get
        Set(ByVal value As String)
            _waybill = value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' Uppercased like Waybill. Issued-item rows store their SIV number here as well as in the
    ''' parent order.
    ''' </summary>
    Property SRANo() As String
        Get
            Return _SRANo.ToUpper()
        End Get
        Set(ByVal value As String)
            _SRANo = value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' Filled by the received and issued loaders from TransactionDate or DateIssued.
    ''' ReceiveOrderDetail sends ReceivedDate, not this property, as pTransactionDate.
    ''' </summary>
    Property TransactionDate() As Date
        Get
            Return _TransactionDate
        End Get
        Set(ByVal value As Date)
            _TransactionDate = value
        End Set
    End Property
    ''' <summary>
    ''' Uppercased on both set and get; an explicit Nothing throws at ToUpper.
    ''' </summary>
    Property TransactionRemarks() As String
        Get
            Return _TransactionRemarks.ToUpper()
        End Get
        Set(ByVal value As String)
            _TransactionRemarks = value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' Employee whose employeeid is sent as pReceivedByID by ReceiveOrderDetail and
    ''' SupplyItemDetail; it must be set before those calls.
    ''' </summary>
    Property ReceivedBy() As employee
        Get
            Return _ReceivedBy
        End Get
        Set(ByVal value As employee)
            _ReceivedBy = value
        End Set
    End Property
    ''' <summary>
    ''' Sent by ReceiveOrderDetail as the transaction date of the receipt.
    ''' </summary>
    Property ReceivedDate() As Date
        Get
            Return _ReceivedDate
        End Get
        Set(ByVal value As Date)
            _ReceivedDate = value
        End Set
    End Property
    ''' <summary>
    ''' Integer, so a reader value such as 2.5 passed into the constructor is rounded to the nearest
    ''' even number, giving 2; likewise 3.5 becomes 4.
    ''' </summary>
    Property QtyLeft() As Integer
        Get
            Return _qtyLeft
        End Get
        Set(ByVal value As Integer)
            _qtyLeft = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from QtyInStock by selectPurchaseOrderDetailStock and SelectReceivedItems; every
    ''' other loader passes 0.
    ''' </summary>
    Property QtyInStock() As Integer
        Get
            Return _QtyInStock
        End Get
        Set(ByVal value As Integer)
            _QtyInStock = value
        End Set
    End Property
    ''' <summary>
    ''' Issue loaders copy the row's quantity here and into Qty, so both hold the same number for
    ''' issued items.
    ''' </summary>
    Property QtyIssued() As Integer
        Get
            Return _QtyIssued
        End Get
        Set(ByVal value As Integer)
            _QtyIssued = value
        End Set
    End Property
    ''' <summary>
    ''' Received quantity from the order loaders. SupplyStockItemIssueDetail sends it as pOldQty, so
    ''' it must hold the earlier quantity before that call.
    ''' </summary>
    Property QtyReceived() As Integer
        Get
            Return _QtyReceived
        End Get
        Set(ByVal value As Integer)
            _QtyReceived = value
        End Set
    End Property
    Property Warranty() As warranty
        Get
            Return _Warranty
        End Get
        Set(ByVal value As warranty)
            _Warranty = value
        End Set
    End Property
    Property War() As String
        Get
            Return _war
        End Get
        Set(ByVal value As String)
            _war = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional and positional, and the loaders below depend on that order. A
    ''' value-type argument given as Nothing becomes 0, False or 1/1/0001 12:00 AM. Billable and
    ''' Paid have no parameter.
    ''' </summary>
    Public Sub New(Optional ByVal pbilldetailid As Integer = Nothing,
        Optional ByVal pchargeamount As Decimal = Nothing,
        Optional ByVal pbill As purchaseorder = Nothing,
        Optional ByVal pcharge As productItem = Nothing,
        Optional ByVal pTax As Decimal = Nothing,
        Optional ByVal pFlagInfo As String = "",
        Optional ByVal pStatus As String = "",
        Optional ByVal pQty As Double = Nothing,
        Optional ByVal pCostPrice As Decimal = Nothing,
        Optional ByVal pApproved As Boolean = False,
        Optional ByVal pProject As LogBook = Nothing,
        Optional ByVal pNeededByDate As Date = Nothing,
        Optional ByVal pItemStatus As String = "",
        Optional ByVal pStore As location = Nothing,
        Optional ByVal pWaybill As String = "",
        Optional ByVal pSRANo As String = "",
        Optional ByVal pTransactionDate As Date = Nothing,
        Optional ByVal pTransactionRemarks As String = "",
        Optional ByVal pReceivedBy As employee = Nothing,
        Optional ByVal pReceivedDate As Date = Nothing,
    Optional ByVal pQtyLeft As Integer = Nothing,
    Optional ByVal pQtyInStock As Integer = Nothing,
    Optional ByVal pQtyIssued As Integer = Nothing,
   Optional ByVal pQtyReceived As Integer = Nothing,
    Optional ByVal pWarranty As warranty = Nothing,
    Optional ByVal pWar As String = ""
    )
        ' The first four values go straight to fields. The rest go through the properties, so the
        ' uppercase rules for Status, FlagInfo, Waybill, SRANo and TransactionRemarks apply to
        ' constructed rows too.
        _billdetailid = pbilldetailid
        _chargeamount = pchargeamount
        _bill = pbill
        _charge = pcharge
        Tax = pTax
        FlagInfo = pFlagInfo
        Status = pStatus
        CostPrice = pCostPrice
        Qty = pQty
        QtyLeft = pQtyLeft
        Approved = pApproved
        logbook = pProject
        NeededByDate = pNeededByDate
        ItemStatus = pItemStatus
        Store = pStore
        Waybill = pWaybill
        SRANo = pSRANo
        TransactionDate = pTransactionDate
        TransactionRemarks = pTransactionRemarks
        ReceivedBy = pReceivedBy
        ReceivedDate = pReceivedDate
        QtyInStock = pQtyInStock
        QtyIssued = pQtyIssued
        QtyReceived = pQtyReceived
        Warranty = pWarranty
        War = pWar
    End Sub
    ''' <summary>
    ''' Inserts a bill line through addbillDetail, sending charge id, amount, parent Billid, Status,
    ''' project LogID, Qty and CostPrice. No row id is sent, and mycharge, purchaseorder and logbook
    ''' must all be set.
    ''' </summary>
    Function addbilldetail() As Boolean
        Dim ti As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Dim objcheck As New MySqlCommand

        Try
            ' Nothing runs unless connect() reports a usable _cn.
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbillDetail"
                    ' AddWithValue infers each MySQL type from the .NET value, and each name must
                    ' match a parameter of the stored procedure.
                    .Parameters.AddWithValue("pchargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pbillid", purchaseorder.Billid)
                    .Parameters.AddWithValue("pStatus", Status)
                    .Parameters.AddWithValue("pProjectID", logbook.LogID)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .ExecuteNonQuery()
                    ' Success means only that ExecuteNonQuery did not throw; the affected row
                    ' count is not checked. Finally still runs after this Return.
                    Return True
                End With


            End If
        Catch ex As Exception
            ' Any exception lands here, including a NullReferenceException from an unset linked
            ' object while parameters are being built.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Closes the shared connection after every call, so each method must pass through
            ' connect() again before it uses _cn.
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        objcheck.Cancel()
    End Function

    ''' <summary>
    ''' Same as addbilldetail but for order lines: it also sends billdetailid as pOrderDetailID and
    ''' NeededByDate, uses pOrderID for the parent, and sends no project id, so logbook need not be
    ''' set.
    ''' </summary>
    Function addOrderDetail() As Boolean
        Dim ti As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOrderDetail"
                    .Parameters.AddWithValue("pchargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)
                    .Parameters.AddWithValue("pOrderDetailID", billdetailid)
                    .Parameters.AddWithValue("pNeededByDate", NeededByDate)
                    .Parameters.AddWithValue("pStatus", Status)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        objcheck.Cancel()
    End Function
    ''' <summary>
    ''' Variant of addOrderDetail that also sends mycharge.chargename as pChargeName, giving the
    ''' procedure the item name alongside its id.
    ''' </summary>
    Function addOrderDetailExcel() As Boolean
        Dim ti As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOrderDetailExcel"
                    .Parameters.AddWithValue("pchargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pChargeName", mycharge.chargename)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)
                    .Parameters.AddWithValue("pOrderDetailID", billdetailid)
                    .Parameters.AddWithValue("pNeededByDate", NeededByDate)
                    .Parameters.AddWithValue("pStatus", Status)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        objcheck.Cancel()
    End Function

    ''' <summary>
    ''' Updates an existing bill line keyed by billdetailid. It also sends the item's tax table id,
    ''' so mycharge.taxTable must be non-Nothing as well as mycharge itself, along with Tax and
    ''' Billable.
    ''' </summary>
    Function editbilldetail() As Boolean
        Dim ti As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbilldetail"

                    .Parameters.AddWithValue("pchargeid", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)

                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pbilldetailid", billdetailid)
                    .Parameters.AddWithValue("ptax", Tax)
                    .Parameters.AddWithValue("pbillable", Billable)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        objcheck.Cancel()
    End Function
    ''' <summary>
    ''' Records receipt of one order line. It gathers data from this line, its order's Supplier and
    ''' user, ReceivedBy and Store, and every one of these objects must be set. Waybill, SRANo and
    ''' TransactionRemarks arrive already uppercased. If connect() fails, nothing runs and the
    ''' function returns False.
    ''' </summary>
    Function ReceiveOrderDetail() As Boolean
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "receiveOrderDetail"
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)
                    ' The receipt is dated by ReceivedDate rather than TransactionDate.
                    .Parameters.AddWithValue("pTransactionDate", ReceivedDate)
                    .Parameters.AddWithValue("pOrderQty", Qty)
                    .Parameters.AddWithValue("pOrderCostPrice", CostPrice)
                    .Parameters.AddWithValue("pOrderAmt", chargeamount)
                    ' The supplier comes from the parent order, not from a field of this line.
                    .Parameters.AddWithValue("pSupplierID", purchaseorder.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", purchaseorder.user.userid)
                    .Parameters.AddWithValue("pTransactionRemarks", TransactionRemarks)
                    .Parameters.AddWithValue("pWayBillNo", Waybill)
                    .Parameters.AddWithValue("pReceivedByID", ReceivedBy.employeeid)
                    .Parameters.AddWithValue("pStoreID", Store.locationid)
                    .Parameters.AddWithValue("pOrderDetailID", billdetailid)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pWar", War)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Clears the parameter collection before the connection is closed and the command
            ' disposed.
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Calls billInvoiced with only billdetailid, so no other property needs to be set.
    ''' </summary>
    Function billInvoiced() As Boolean
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "billInvoiced"
                    .Parameters.AddWithValue("pbilldetailID", billdetailid)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        objcheck.Cancel()
    End Function
    ''' <summary>
    ''' Approves one line by sending billdetailid under the procedure name pbillsdetailid. When
    ''' connect() fails, the function falls through and returns False.
    ''' </summary>
    Function Approvebill() As Boolean

        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Approvebill"
                    .Parameters.AddWithValue("pbillsdetailid", billdetailid)
                    .ExecuteNonQuery()
                    Return True

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Posts a supply of an item from a store against an order line. It needs the parent order's
    ''' user, Department, Station and Employee, plus ReceivedBy, Store and mycharge.Inventory, all
    ''' set beforehand.
    ''' </summary>
    Function SupplyItemDetail() As Boolean
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SupplyItemDetail"
                    ' The parent order's BillDate is used as the transaction date.
                    .Parameters.AddWithValue("pTransactionDate", purchaseorder.BillDate)
                    .Parameters.AddWithValue("pItemQty", Qty)
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)
                    ' Sends the item's current store quantity alongside the requested quantity,
                    ' Qty.
                    .Parameters.AddWithValue("pStoreQty", mycharge.Inventory.Qty)
                    .Parameters.AddWithValue("puserid", purchaseorder.user.userid)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .Parameters.AddWithValue("pReceivedByID", ReceivedBy.employeeid)
                    .Parameters.AddWithValue("pStoreID", Store.locationid)
                    .Parameters.AddWithValue("pOrderDetailID", billdetailid)
                    .Parameters.AddWithValue("pDeptID", purchaseorder.Department.deptid)
                    .Parameters.AddWithValue("pStationID", purchaseorder.Station.locationid)
                    .Parameters.AddWithValue("pEmployeeID", purchaseorder.Employee.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Posts one line of a stock issue. The parent order's Request must be set so its
    ''' ItemRequestNumber can be sent as pReq.
    ''' </summary>
    Function SupplyStockItemIssueDetail() As Boolean

        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SupplyStockItemIssueDetail"
                    .Parameters.AddWithValue("pTransactionDate", purchaseorder.BillDate)
                    .Parameters.AddWithValue("pItemQty", Qty)
                    ' QtyReceived is sent as the previous quantity next to Qty as the new one, so
                    ' both must be set before the call.
                    .Parameters.AddWithValue("pOldQty", QtyReceived)
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("puserid", purchaseorder.user.userid)
                    .Parameters.AddWithValue("pReq", purchaseorder.Request.ItemRequestNumber)
                    ' Two ids come from different places: the parent's Billid is the issue id, and
                    ' billdetailid below is the item line id.
                    .Parameters.AddWithValue("pIssueDetailID", purchaseorder.Billid)
                    .Parameters.AddWithValue("pEmployeeID", purchaseorder.Employee.employeeid)

                    .Parameters.AddWithValue("pDeptID", purchaseorder.Department.deptid)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .Parameters.AddWithValue("pStoreID", Store.locationid)

                    .Parameters.AddWithValue("pItemDetailID", billdetailid)
                    .Parameters.AddWithValue("pStationID", purchaseorder.Station.locationid)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Posts an item return using the item, quantity, store, the order's station and user, and the
    ''' order's BillDate. No line id is sent.
    ''' </summary>
    Function ItemReturnsDetail() As Boolean

        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ItemReturnsDetail"
                    .Parameters.AddWithValue("pTransactionDate", purchaseorder.BillDate)
                    .Parameters.AddWithValue("pItemQty", Qty)
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("puserid", purchaseorder.user.userid)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .Parameters.AddWithValue("pStoreID", Store.locationid)
                    .Parameters.AddWithValue("pStationID", purchaseorder.Station.locationid)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads request lines for the parent Billid. Each row keeps its tax table on the item and its
    ''' RequestStatus in Status, where the setter uppercases it.
    ''' </summary>
    Function selectbillRequestdetail() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillRequestdetails"
                    .Parameters.AddWithValue("pbillID", purchaseorder.Billid)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        ' Only the first nine constructor arguments are given; the rest take their
                        ' defaults, so dates are 1/1/0001 and the other quantities are 0.
                        Dim cfc_value As New purchaseorderdetail(dr.Item("billdetailid"), dr.Item("chargeamount"), New purchaseorder(dr.Item("billid")),
                        New productItem(dr.Item("projectchargeid"), dr.Item("chargename"), dr.Item("chargetype"), New taxtable(dr.Item("taxtableID"))), dr.Item("Tax"), "", dr.Item("RequestStatus"), dr.Item("billQty"), dr.Item("billCostPrice"))
                        cfc_array.Add(cfc_value)

                    End While
                    ' An order with no lines gives an empty list, while a failure or a failed
                    ' connect() gives Nothing, so callers can tell the two apart.
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads bill lines for the parent Billid. The item name comes from the Description column, no
    ''' tax table is attached, and Tax is set to 0.
    ''' </summary>
    Function selectbilldetailByBill() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbilldetails"
                    .Parameters.AddWithValue("pBillID", purchaseorder.Billid)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        ' A NULL in a numeric or date column cannot be converted to the parameter
                        ' type. It throws here, and the whole list is discarded in favour of
                        ' Nothing.
                        Dim cfc_value As New purchaseorderdetail(dr.Item("billdetailid"), dr.Item("chargeamount"), New purchaseorder(dr.Item("billid")),
                       New productItem(dr.Item("productitemid"), dr.Item("Description"), dr.Item("chargetype")), 0, "", "", dr.Item("billQty"), dr.Item("billCostPrice"))
                        cfc_array.Add(cfc_value)
                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the BillExist value checkbillCharge reports for mycharge. With several rows the last
    ''' one wins, and with none the result stays 0.
    ''' </summary>
    Function checkbillCharge() As Integer
        Dim objcheck As New MySqlCommand
        Dim savedCharges As Integer
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkbillCharge"
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)
                    dr = .ExecuteReader

                    While dr.Read
                        savedCharges = dr("BillExist")
                    End While
                    dr.Close()
                    Return savedCharges
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' An error also gives 0, the same as when nothing exists, so callers cannot tell the
            ' two apart from the value.
            Return 0
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Loads order lines for the parent Billid. It fills quantity, cost, NeededByDate, ItemStatus,
    ''' QtyLeft and QtyReceived, and attaches a unit of measure to each item.
    ''' </summary>
    Function selectOrderdetailByOrder() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOrderdetails"
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        ' Positional mapping: OrderQty goes to Qty, OrderCostPrice to CostPrice,
                        ' ItemStatus to ItemStatus, OrderQtyLeft to QtyLeft and QtyReceived to
                        ' QtyReceived. Each row gets a new warranty rather than Nothing.
                        Dim cfc_value As New purchaseorderdetail(dr.Item("Orderdetailid"), dr.Item("chargeamount"), New purchaseorder(dr.Item("Orderid")),
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), dr.Item("chargetype"), Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("chargeunitmeasure"))), 0, "", "", dr.Item("OrderQty"), dr.Item("OrderCostPrice"), False, Nothing,
                                       dr.Item("NeededByDate"), dr.Item("ItemStatus"), Nothing, "", "", Nothing, "", Nothing, Nothing, dr.Item("OrderQtyLeft"), 0, 0, dr.Item("QtyReceived"),
                                       New warranty(), "")
                        cfc_array.Add(cfc_value)

                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the receipts posted against the parent order. Qty and CostPrice are left 0; the
    ''' received amount is in QtyReceived, and the receipt's waybill, SRA number and date go into
    ''' Waybill, SRANo and TransactionDate.
    ''' </summary>
    Function selectReceivedOrderdetailByOrder() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectReceivedOrderdetails"
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        Dim cfc_value As New purchaseorderdetail(dr.Item("Orderdetailid"), dr.Item("chargeamount"), New purchaseorder(dr.Item("Orderid")),
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), ""), 0, "", "", 0, 0, False, Nothing,
                                       Nothing, "", Nothing, dr.Item("WaybillNo"), dr.Item("SRANo"), dr.Item("TransactionDate"), "", Nothing, Nothing, 0, 0, 0, dr.Item("QtyReceived"), Nothing, "")
                        cfc_array.Add(cfc_value)

                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reverses a receipt identified by order id, line id, item id, waybill and SRA number, so a
    ''' row from selectReceivedOrderdetailByOrder carries everything it needs.
    ''' </summary>
    Function ReverseReceivedOrder() As Boolean
        Dim objcheck As New MySqlCommand

        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReverseReceivedOrder"
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)
                    .Parameters.AddWithValue("pOrderDetailID", billdetailid)
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pWaybill", Waybill)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .ExecuteNonQuery()
                    Return True
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads order lines with stock figures for the parent Billid. The item's inventory carries
    ''' StoreQty, and the row's Status column goes into ItemStatus while Status stays "".
    ''' </summary>
    Function selectPurchaseOrderDetailStock() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPurchaseOrderDetailStock"
                    .Parameters.AddWithValue("pOrderID", purchaseorder.Billid)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        ' The amount, tax and cost are passed as Nothing and so become 0.
                        ' QtyInStock and QtyIssued come from the row, and QtyReceived is 0.
                        Dim cfc_value As New purchaseorderdetail(dr.Item("Orderdetailid"), Nothing, New purchaseorder(dr.Item("Orderid")),
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("unitmeasure")), Nothing, Nothing, "",
                                       New inventory(0, 0, dr.Item("StoreQty"))), Nothing, "", "", dr.Item("OrderQty"), Nothing,
                                       False, Nothing,
                                       dr.Item("NeededByDate"), dr.Item("Status"), Nothing, "", "", Nothing, "", Nothing, Nothing, dr.Item("OrderQtyLeft"), dr.Item("QtyInStock"), dr.Item("QtyIssued"), 0, Nothing, "")
                        cfc_array.Add(cfc_value)

                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike most loaders, this one is keyed by the ReqNo argument rather than by instance state.
    ''' Its rows have no purchaseorder and no row id; the cost price is stored both on the inventory
    ''' and in CostPrice.
    ''' </summary>
    Function selectItemStockByRequestNo(ReqNo As String) As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemStockByRequestNo"
                    .Parameters.AddWithValue("pReqNo", ReqNo)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        Dim cfc_value As New purchaseorderdetail(0, Nothing, Nothing,
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("chargeunitmeasure")), Nothing, Nothing, "",
                                       New inventory(0, 0, dr.Item("StoreQty"), Nothing, Nothing, Nothing, "", 1, False, New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("CostPrice"))), Nothing, "", "", Nothing, dr.Item("CostPrice"),
                                       False, Nothing,
                                       Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
                        cfc_array.Add(cfc_value)

                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row shape as selectItemStockByRequestNo, but keyed by mycharge.ProductItemid, so
    ''' mycharge must be set.
    ''' </summary>
    Function selectItemStockDetails() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemStockDetails"
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        Dim cfc_value As New purchaseorderdetail(0, Nothing, Nothing,
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("chargeunitmeasure")), Nothing, Nothing, "",
                                       New inventory(0, 0, dr.Item("StoreQty"), Nothing, Nothing, Nothing, "", 1, False, New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("CostPrice"))), Nothing, "", "", Nothing, dr.Item("CostPrice"),
                                       False, Nothing,
                                       Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
                        cfc_array.Add(cfc_value)

                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads issued lines for the parent's BillInvoicenumber used as the SIV. ItemTransferID goes
    ''' into billdetailid, Issueamount into chargeamount, and QtyIssueD into Qty, while QtyIssued
    ''' itself stays 0.
    ''' </summary>
    Function selectIssuedItemsBySIV() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectIssuedItemsBySIV"
                    .Parameters.AddWithValue("pSIV", purchaseorder.BillInvoicenumber)

                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        Dim cfc_value As New purchaseorderdetail(dr.Item("ItemTransferID"), dr.Item("Issueamount"), Nothing,
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("chargeunitmeasure")), Nothing, Nothing, "",
                                       New inventory(0, 0, dr.Item("StoreQty"), Nothing, Nothing, Nothing, "", 1, False, New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("IssueCostPrice"))), Nothing, "", "", dr.Item("QtyIssueD"), dr.Item("IssueCostPrice"),
                                       False, Nothing,
                                       Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")
                        cfc_array.Add(cfc_value)

                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Single-object form of selectItemStockDetails that also takes QtyToIssue into Qty.
    ''' </summary>
    Function selectItemStockDetailsObject() As purchaseorderdetail
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemStockDetails"
                    .Parameters.AddWithValue("pChargeID", mycharge.ProductItemid)

                    dr = .ExecuteReader
                    Dim cfc_value As purchaseorderdetail = Nothing
                    ' Each row overwrites the previous one, so with several rows the last is
                    ' returned, and with none the result is Nothing.
                    While dr.Read
                        cfc_value = New purchaseorderdetail(0, Nothing, Nothing,
                       New productItem(dr.Item("productitemid"), dr.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("chargeunitmeasure")), Nothing, Nothing, "",
                                       New inventory(0, 0, dr.Item("StoreQty"), Nothing, Nothing, Nothing, "", 1, False, New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("CostPrice"))), Nothing, "", "", dr.Item("QtyToIssue"), dr.Item("CostPrice"),
                                       False, Nothing,
                                       Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0, Nothing, "")


                    End While
                    dr.Close()
                    Return cfc_value
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            objcheck.Parameters.Clear()
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no parameters and returns every row the procedure yields. Each row becomes a line
    ''' whose parent order is built with its supplier name and a bid, which holds the request with
    ''' its location, department, requesting employee name parts and request number.
    ''' </summary>
    Function SelectReceivedItems() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectReceivedItems"
                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        ' OrderDetailID becomes the row key; the order carries amount, paid,
                        ' balance, tax, discount, status and type figures taken straight from the
                        ' row.
                        Dim cfc_value As New purchaseorderdetail(dr.Item("OrderDetailID"), Nothing,
                            New purchaseorder(dr.Item("Orderid"), dr.Item("Orderamount"), dr.Item("Ordertotalpaid"), dr.Item("Orderbalance"),
                                        New supplier(Nothing, dr.Item("SupplierName")),
                                        Nothing, Nothing, dr.Item("Orderinvoicenumber"), dr.Item("Orderdate"), dr.Item("OrderDescription"), Nothing, dr.Item("OrderTaxPaid"), Nothing, Nothing, dr.Item("TotalDiscount"), Nothing, Nothing, dr.Item("OrderStatus"), "", Nothing, Nothing, Nothing, dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"), Nothing, Nothing,
                                        New bid(Nothing, Nothing, "", Nothing,
                                                   New itemrequest(Nothing, Nothing, Nothing, Nothing,
                                                                   New location(Nothing, dr.Item("locationname")),
                                                                   New dept(Nothing, dr.Item("deptName")), Nothing, dr.Item("ItemRequestNumber"), Nothing, dr.Item("RequestDescription"), Nothing, Nothing,
                                                                         Nothing, Nothing, Nothing,
                                                                         New employee(0, dr.Item("Employeename"), "", "", "", "", "", Nothing, Nothing, "",
                                                                                      dr.Item("EmployeeLastName"),
                                                                                      dr.Item("EmployeeMiddleName")),
                                                                         Nothing, "", ""
                                                                   ), ""
                                        ), Nothing, Nothing, Nothing),
                            New productItem(0, dr.Item("Chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("Chargeunitmeasure")), Nothing, Nothing, "", Nothing, False,
                                     New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("ProductCode"),
                                     New chargeExtraDescription(0, dr.Item("ExtraDescription"))), 0, "", "", dr.Item("OrderQty"), Nothing, False,
                                       Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, dr.Item("OrderQtyLeft"), dr.Item("QtyInStock"), dr.Item("QtyIssued"), 0, Nothing, "")


                        cfc_array.Add(cfc_value)


                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads all issued items. The transfer id goes into billdetailid; the SIV goes both into the
    ''' order and into SRANo; DateIssued goes into TransactionDate; and quantity goes into both Qty
    ''' and QtyIssued.
    ''' </summary>
    Function SelectIssuedItems() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIssuedItems"
                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        ' The parent order built here has id 0 and only the SIV, issue date and
                        ' station set, so methods that need its Billid, user or Department will
                        ' not work on these rows.
                        Dim cfc_value As New purchaseorderdetail(dr.Item("ItemTransferid"), Nothing,
                            New purchaseorder(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, dr.Item("SIV"), dr.Item("IssueDate"), "", Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing,
                                              New location(dr.Item("StationID"), dr.Item("LocationName")), Nothing, Nothing
                            ),
                            New productItem(0, dr.Item("Chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("Chargeunitmeasure")), Nothing, Nothing, "", Nothing, False,
                                    New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("ProductCode"),
                                    New chargeExtraDescription(0, dr.Item("ExtraDescription"))), 0, "", "", dr.Item("quantity"), Nothing, False,
                            Nothing, Nothing, dr.Item("Status"), Nothing, "", dr.Item("SIV"), dr.Item("DateIssued"), "", Nothing,
                            Nothing, 0, 0, dr.Item("quantity"), 0, Nothing, "")
                        cfc_array.Add(cfc_value)
                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row shape as SelectIssuedItems, restricted to the dateFrom to dateto interval. Each
    ''' parent order also gets the department name and the issuing employee with id and name parts.
    ''' </summary>
    Function SelectIssuedItemsByDate(ByVal dateFrom As Date, ByVal dateto As Date) As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIssuedItemsByDate"
                    .Parameters.AddWithValue("pdatefrom", dateFrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        Dim cfc_value As New purchaseorderdetail(dr.Item("ItemTransferid"), Nothing,
                            New purchaseorder(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, dr.Item("SIV"), dr.Item("IssueDate"), "", Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing,
                                              New location(dr.Item("StationID"), dr.Item("LocationName")),
                                              New dept(Nothing, dr.Item("deptname")),
                                              New employee(dr.Item("employeeID"), dr.Item("employeename"), "", "", "", "", "", Nothing, Nothing, "",
                                                            dr.Item("employeeLastName"),
                                                            dr.Item("employeeMiddleName")
                            )
                            ),
                            New productItem(0, dr.Item("Chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("Chargeunitmeasure")), Nothing, Nothing, "", Nothing, False,
                                    New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("ProductCode"),
                                    New chargeExtraDescription(0, dr.Item("ExtraDescription"))), 0, "", "", dr.Item("quantity"), Nothing, False,
                            Nothing, Nothing, dr.Item("Status"), Nothing, "", dr.Item("SIV"), dr.Item("DateIssued"), "", Nothing,
                            Nothing, 0, 0, dr.Item("quantity"), 0, Nothing, "")
                        cfc_array.Add(cfc_value)
                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row shape as SelectIssuedItems, limited to the SIV in the parent's BillInvoicenumber,
    ''' so purchaseorder must be set.
    ''' </summary>
    Function SelectIssuedItemsAndDetailsBySIV() As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectIssuedItemsAndDetailsBySIV"
                    .Parameters.AddWithValue("pSIV", purchaseorder.BillInvoicenumber)
                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read
                        Dim cfc_value As New purchaseorderdetail(dr.Item("ItemTransferid"), Nothing,
                            New purchaseorder(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, dr.Item("SIV"), dr.Item("IssueDate"), "", Nothing, Nothing, Nothing, 0, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing,
                                              New location(dr.Item("StationID"), dr.Item("LocationName")), Nothing, Nothing
                            ),
                            New productItem(0, dr.Item("Chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(0, dr.Item("Chargeunitmeasure")), Nothing, Nothing, "", Nothing, False,
                                    New itemcategory(0, dr.Item("ItemCategoryName")), dr.Item("ProductCode"),
                                    New chargeExtraDescription(0, dr.Item("ExtraDescription"))), 0, "", "", dr.Item("quantity"), Nothing, False,
                            Nothing, Nothing, dr.Item("Status"), Nothing, "", dr.Item("SIV"), dr.Item("DateIssued"), "", Nothing,
                            Nothing, 0, 0, dr.Item("quantity"), 0, Nothing, "")
                        cfc_array.Add(cfc_value)
                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectbillListbyInterval for the two dates. The list gets one new purchaseorder per row
    ''' returned, built from no row data, so only its length reflects the query.
    ''' </summary>
    Function selectbillList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim objcheck As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With objcheck
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillListbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    dr = .ExecuteReader
                    Dim cfc_array As New ArrayList
                    While dr.Read

                        Dim cfc_value As New purchaseorder()
                        cfc_array.Add(cfc_value)
                    End While
                    dr.Close()
                    Return cfc_array
                End With
            End If
        Catch ex As Exception
            ' There is no Return in this Catch, so execution reaches the final Return Nothing
            ' after Finally.
            MsgBox(ex.Message)
        Finally
            If objcheck.Connection IsNot Nothing Then objcheck.Connection.Close()
            objcheck.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the bill line keyed by billdetailid and returns 1 on success. If connect() fails,
    ''' returnValue keeps its default of 0, the same value an exception gives.
    ''' </summary>
    Function deletebillDetail() As Integer
        Dim returnValue As Integer
        Dim check As New MySqlCommand
        Try
            If connect() Then
                With check
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebilldetail"
                    .Parameters.AddWithValue("pbilldetailid", billdetailid)
                    .ExecuteNonQuery()
                    returnValue = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            returnValue = 0
        Finally
            If check.Connection IsNot Nothing Then check.Connection.Close()
            check.Dispose()
        End Try
        Return returnValue
    End Function
    ''' <summary>
    ''' Deletes an issue record using billdetailid as pItemIssueID, which suits rows from the issue
    ''' loaders where that field holds ItemTransferid.
    ''' </summary>
    Function DeleteItemIssueID() As Integer
        Dim returnValue As Integer
        Dim check As New MySqlCommand
        Try
            If connect() Then
                With check
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteItemIssue"
                    .Parameters.AddWithValue("pItemIssueID", billdetailid)
                    .ExecuteNonQuery()
                    returnValue = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            returnValue = 0
        Finally
            If check.Connection IsNot Nothing Then check.Connection.Close()
            check.Dispose()
        End Try
        Return returnValue
    End Function
    ''' <summary>
    ''' Returns Qty units of the line keyed by billdetailid. rDate is sent as pDatePaid and userID
    ''' as the acting user; the result is 1 on success and 0 otherwise.
    ''' </summary>
    Function ReturnProduct(ByVal rDate As Date, ByVal userID As Integer) As Integer
        Dim returnValue As Integer
        Dim check As New MySqlCommand
        Try
            If connect() Then
                With check
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReturnProduct"
                    .Parameters.AddWithValue("pbilldetailid", billdetailid)
                    .Parameters.AddWithValue("pReturnQty", Qty)
                    .Parameters.AddWithValue("pDatePaid", rDate)
                    .Parameters.AddWithValue("pUserID", userID)

                    .ExecuteNonQuery()
                    returnValue = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            returnValue = 0
        Finally
            If check.Connection IsNot Nothing Then check.Connection.Close()
            check.Dispose()
        End Try
        Return returnValue
    End Function
    ''' <summary>
    ''' Marks a transfer dispatched on dDate, sending billdetailid as pTransferID, so the instance
    ''' should come from an issued-item loader.
    ''' </summary>
    Function ItemDispatched(ByVal dDate As Date) As Integer
        Dim returnValue As Integer
        Dim check As New MySqlCommand
        Try
            If connect() Then
                With check
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ItemDispatched"
                    .Parameters.AddWithValue("pTransferID", billdetailid)
                    .Parameters.AddWithValue("pDateDispatched", dDate)

                    .ExecuteNonQuery()
                    returnValue = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            returnValue = 0
        Finally
            If check.Connection IsNot Nothing Then check.Connection.Close()
            check.Dispose()
        End Try
        Return returnValue
    End Function
    ''' <summary>
    ''' Deletes the order line keyed by billdetailid through deleteOrderDetail, returning 1 on
    ''' success and 0 on error or a failed connect().
    ''' </summary>
    Function deleteOrderDetail() As Integer
        Dim returnValue As Integer
        Dim check As New MySqlCommand
        Try
            If connect() Then
                With check
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteOrderDetail"
                    .Parameters.AddWithValue("pOrderdetailid", billdetailid)
                    .ExecuteNonQuery()
                    returnValue = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            returnValue = 0
        Finally
            If check.Connection IsNot Nothing Then check.Connection.Close()
            check.Dispose()
        End Try
        Return returnValue
    End Function
    ''' <summary>
    ''' Deletes a request line through deletebillRequestdetail, keyed by billdetailid as loaded by
    ''' selectbillRequestdetail; the result is 1 or 0, as in the other delete methods.
    ''' </summary>
    Function deletebillRequestDetail() As Integer
        Dim returnValue As Integer
        Dim check As New MySqlCommand
        Try
            If connect() Then
                With check
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebillRequestdetail"
                    .Parameters.AddWithValue("pbilldetailid", billdetailid)
                    .ExecuteNonQuery()
                    returnValue = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            returnValue = 0
        Finally
            If check.Connection IsNot Nothing Then check.Connection.Close()
            check.Dispose()
        End Try
        Return returnValue
    End Function
End Class
