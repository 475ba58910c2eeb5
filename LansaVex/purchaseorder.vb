' Wraps supplier bills, purchase orders and stock issues in one serializable data object, with
' properties filled either by the caller before a write or from reader rows after a read. Each
' database method first checks connect() and points a command at _cn. It then loads parameters
' from the object's properties, runs a stored procedure or a text query, and closes the connection
' in a Finally block. Writes return True or 1, or a new purchaseorder that carries only the id
' read from an output parameter. Reads build one new purchaseorder per row through the positional
' constructor and collect them in an ArrayList. Errors are shown in a message box and come back as
' Nothing, False or 0, and many methods share _cm, so its command type and parameters can carry
' over from one call to the next on the same instance.
Imports System.Globalization
Imports MySql.Data.MySqlClient
''' <summary>
''' One type serves purchase orders, supplier bills and stock issues. What a field means depends on
''' the method: Billid holds a bill id, an order id or a stock issue id, and BillInvoicenumber holds
''' an invoice number, an order number, or an SIV or SRA number. Every database call goes through a
''' stored procedure except searchbill, which builds a text query.
''' </summary>
<Serializable()> _
Public Class purchaseorder
    ''' <summary>
    ''' Every single-record call sends this as its key, under the name pBillID, pOrderID, pIssueID
    ''' or pOldOrderID. It must therefore hold a real id before any approve, reject, convert, edit,
    ''' receive, supply or delete call. When it is not set, the constructor default of 0 is sent
    ''' unchanged.
    ''' </summary>
    Private _billid As Integer
    ''' <summary>
    ''' Sent under a different name for each procedure: pbillamount for bills, pOrderAmount,
    ''' pOrderAmt or pOrderamount for orders, and pCost for a stock issue line. Readers fill it from
    ''' billamount, Orderamount or Cost.
    ''' </summary>
    Private _billamount As Decimal
    ''' <summary>
    ''' Besides carrying the bill, order or SIV number out of readers, this is also an input filter.
    ''' selectStockIssuesBySIV and selectStockIssuesBySIVObj send it as pSIV, so it must hold the
    ''' SIV to look up before either is called.
    ''' </summary>
    Private _billInvoicenumber As String
    ''' <summary>
    ''' Several writes reuse this one date for different purposes. ApproveBill and UnApproveBill
    ''' send it as pDate, and ReceiveOrder, ReceivePastOrder, SupplyOrder and AddItemIssueDetail
    ''' send it as pTransactionDate. The caller should therefore set it to the date of the action
    ''' itself, not only to the document date.
    ''' </summary>
    Private _billDate As Date
    ''' <summary>
    ''' Objects returned by readers such as selectunpaidbills or selectAllUnpaidOrders have this set
    ''' to Nothing. Assign a user before using such an object for any write that reads user.userid.
    ''' Otherwise that write stops with a NullReferenceException, which the Catch turns into a
    ''' message and a Nothing or False result.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Only addbill and editbill(oQty) send this, as pBillPayByDate. Readers that pass Nothing for
    ''' it, such as selectAllUnpaidbills, leave it at 01/01/0001 rather than an empty value, because
    ''' a Date cannot be Nothing.
    ''' </summary>
    Private _billPayByDate As Date
    ''' <summary>
    ''' Readers other than selectApprovedOrders build this supplier with supplierid 0. If such an
    ''' object is passed back to a method that sends Supplier.supplierid (selectunpaidbills,
    ''' editOrder, receiveOrder and others), 0 goes out unless the supplier is replaced first.
    ''' </summary>
    Private _Supplier As supplier
    ''' <summary>
    ''' addbill reads its chargeid, Account and accountItem, editbill(oQty) reads only chargeid, and
    ''' the parameterless selectbillbyid sends its chargeid as the lookup value. Readers rebuild the
    ''' charge from chargeid and the charge name, with the other charge arguments set to 0, "" or
    ''' Nothing.
    ''' </summary>
    Private _billchargetype As charge
    ''' <summary>
    ''' This field is only ever written through the Billdescription setter, so the stored text is
    ''' already upper-case. For example, "office chairs" is kept as "OFFICE CHAIRS" and goes out
    ''' that way as pDescription or pTransactionRemarks.
    ''' </summary>
    Private _billdescription As String
    ''' <summary>
    ''' Readers fill this from billbalance or Orderbalance. No method in this class sends it to a
    ''' procedure.
    ''' </summary>
    Private _billbalance As Decimal
    ''' <summary>
    ''' Sent as pTaxPaid by addbill and as pOrderTaxPaid by AdditbillExcel and editOrder. Order
    ''' readers fill it from OrderTaxPaid, and bill readers fill it from billTaxPaid where they read
    ''' that column.
    ''' </summary>
    Private _taxpaid As Decimal
    ''' <summary>
    ''' Declared Decimal while its property is typed Object. The CDec in the setter keeps this field
    ''' numeric whatever value a reader hands over. No method sends it.
    ''' </summary>
    Private _billtotalpaid As Decimal
    ''' <summary>
    ''' No method in this class sends Account or reads it from a row. Readers pass Nothing in its
    ''' constructor slot, so it holds only what a caller assigns.
    ''' </summary>
    Private _Account As account
    ''' <summary>
    ''' AddItemIssueDetail sends this as pQty, SupplyOrder as pRequestQty and ReceiveOrder as
    ''' pOrderQty. editbill(oQty) sends it as the new quantity next to the old one. Readers fill it
    ''' only where a quantity column is read.
    ''' </summary>
    Private _qty As Integer
    ''' <summary>
    ''' Sent as pTotalDiscount by addbill, editbill(oQty), AdditbillExcel and editOrder. Order
    ''' readers fill it from TotalDiscount, and addbill's returned rows fill it from
    ''' BillTotalDiscount.
    ''' </summary>
    Private _TotalDiscount As Decimal
    ''' <summary>
    ''' Sent as pTotalLevy only by AdditbillExcel and editOrder. No reader fills it, so it stays 0
    ''' on objects read back.
    ''' </summary>
    Private _TotalLevy As Decimal
    ''' <summary>
    ''' Only the editbill overload with bank arguments reads this, through cheque.Number. Readers
    ''' leave it Nothing, so it must be assigned before that call.
    ''' </summary>
    Private _cheque As chequenumber
    Private _approved As Boolean
    ''' <summary>
    ''' Sent as pCurrencyID by addbill and the bank editbill overload, and as pCurID by
    ''' selectpaidunpaidbills and selectPurchaseOrders. Readers that fill it build a freightcurrency
    ''' from the CurrencyID and currencysymbol columns only.
    ''' </summary>
    Private _cur As freightcurrency
    ''' <summary>
    ''' Readers fill this from BillStatus on bill rows and from OrderStatus on order rows. editOrder
    ''' sends it as pOrderStatus, and the bank editbill overload sends it as pBillStatus.
    ''' </summary>
    Private _billStatus As String
    Private _whtax As Decimal
    Private _StatusDate As Date
    ''' <summary>
    ''' Sent as pPurchaseOrderType by AdditbillExcel and editOrder. Order readers fill it back from
    ''' the PurchaseOrderType column, while bill readers leave it "".
    ''' </summary>
    Private _PurchaseOrderType As String
    Private _BillTo As supplier
    ''' <summary>
    ''' Readers fill both terms from PaymentTermID and DeliveryTermID, with names where the row has
    ''' them. No write in this class sends either term.
    ''' </summary>
    Private _DeliveryTerm, _PaymentTerm As clientinvoiceterm
    ''' <summary>
    ''' The four order status calls send this as pOrderStatusRemarks, and order readers fill it from
    ''' OrderStatusRemarks. The same field is both the note written with a status change and the
    ''' note read back afterwards.
    ''' </summary>
    Private _BillStatusRemarks As String
    ''' <summary>
    ''' addOrder reads Request.ItemRequestid. AdditbillExcel reads its number, date, Department,
    ''' Station, Employee and ItemRequestedBy. The dated selectReceivedOrders overload fills it with
    ''' an itemrequest that carries only a station name.
    ''' </summary>
    Private _Request As itemrequest
    ''' <summary>
    ''' Filled only by SelectApprovedOrdersByOption, SelectOrdersByOption and the parameterless
    ''' selectReceivedOrders, each of which wraps an itemrequest inside it. No method sends it.
    ''' </summary>
    Private _bid As bid
    ''' <summary>
    ''' One command object shared by every method that does not create its own. Parameters a method
    ''' adds stay on it until some method clears them, so they are still attached when the next call
    ''' on the same instance reuses it. Methods that build a local cm never touch this one.
    ''' </summary>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' Sent only by AdditbillExcel, as pShipTo. Order readers that read the ShipTo column fill it,
    ''' and the others pass "".
    ''' </summary>
    Private _shipTo As String
    ''' <summary>
    ''' AddItemIssueDetail and SupplyOrder send Station.locationid as pStationID, so both need this
    ''' set. The stock issue readers fill it from StationID and locationname.
    ''' </summary>
    Private _Station As location
    ''' <summary>
    ''' Only SupplyOrder sends this, as pDeptID. AddItemIssueDetail takes the department from
    ''' Employee.Dept instead, so the two methods need different properties set.
    ''' </summary>
    Private _Department As dept
    ''' <summary>
    ''' AddItemIssueDetail and SupplyOrder send Employee.employeeid. selectStockIssuesBySIVObj fills
    ''' it from the row with the real employeeID, which Parties then reads for the full name.
    ''' </summary>
    Private _employee As employee

    Public Property ShipTo() As String
        Get
            Return _shipTo
        End Get
        Set(ByVal value As String)
            _shipTo = value
        End Set
    End Property
    ''' <summary>
    ''' Serves both as a filter in selectOrderStatusByDate and as a value written by editOrder and
    ''' editbill.
    ''' </summary>
    Public Property BillStatus() As String
        Get
            Return _billStatus
        End Get
        Set(ByVal value As String)
            _billStatus = value
        End Set
    End Property
    ''' <summary>
    ''' Only addbill sends this value. No reader in this class sets it, so it is False on every
    ''' object built from a row.
    ''' </summary>
    Public Property Approved() As Boolean
        Get
            Return _approved
        End Get
        Set(ByVal value As Boolean)
            _approved = value
        End Set
    End Property
    Public Property BillCurrency() As freightcurrency
        Get
            Return _cur
        End Get
        Set(ByVal value As freightcurrency)
            _cur = value
        End Set
    End Property
    ''' <summary>
    ''' The description is upper-cased both on the way in and on the way out, using the current
    ''' culture. The constructor always assigns it and the setter throws on Nothing, so a
    ''' constructed object never returns an unset description.
    ''' </summary>
    Public Property Billdescription() As String
        Get
            Return _billdescription.ToUpper
        End Get
        Set(ByVal value As String)
            _billdescription = value.ToUpper
        End Set
    End Property
    Public Property Billid() As Integer
        Get
            Return _billid
        End Get
        Set(ByVal value As Integer)
            _billid = value
        End Set
    End Property
    Public Property BillTotalDiscount() As Decimal
        Get
            Return _TotalDiscount
        End Get
        Set(ByVal value As Decimal)
            _TotalDiscount = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from WithholdingTaxPayable by selectpaidunpaidbills. No method in this class sends
    ''' it.
    ''' </summary>
    Public Property Whtax() As Decimal
        Get
            Return _whtax
        End Get
        Set(ByVal value As Decimal)
            _whtax = value
        End Set
    End Property
    Public Property BillQty() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal value As Integer)
            _qty = value
        End Set
    End Property
    Public Property Billamount() As Decimal
        Get
            Return _billamount
        End Get
        Set(ByVal value As Decimal)
            _billamount = value
        End Set
    End Property
    Public Property BillBalance() As Decimal
        Get
            Return _billbalance
        End Get
        Set(ByVal value As Decimal)
            _billbalance = value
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
    Public Property Billchargetype() As charge
        Get
            Return _billchargetype
        End Get
        Set(ByVal value As charge)
            _billchargetype = value
        End Set
    End Property
    ''' <summary>
    ''' Only the editbill overload that takes bank arguments reads this. addbill takes the cheque
    ''' number as an argument instead.
    ''' </summary>
    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(ByVal value As chequenumber)
            _cheque = value
        End Set
    End Property
    Public Property BillPayByDate() As Date
        Get
            Return _billPayByDate
        End Get
        Set(ByVal value As Date)
            _billPayByDate = value
        End Set
    End Property
    ''' <summary>
    ''' Typed as Object so a raw reader value can be assigned directly. CDec converts it on the way
    ''' in, so the field always holds a Decimal. CDec turns Nothing into 0 but throws on DBNull or
    ''' non-numeric text, and the getter returns a boxed Decimal that callers must cast.
    ''' </summary>
    Public Property BillTotalPaid() As Object
        Get
            Return _billtotalpaid
        End Get
        Set(ByVal value As Object)
            _billtotalpaid = CDec(value)
        End Set
    End Property
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property BillInvoicenumber() As String
        Get
            Return _billInvoicenumber
        End Get
        Set(ByVal value As String)
            _billInvoicenumber = value
        End Set
    End Property
    Public Property BillDate() As Date
        Get
            Return _billDate
        End Get
        Set(ByVal value As Date)
            _billDate = value
        End Set
    End Property
    Public Property Supplier() As supplier
        Get
            Return _Supplier
        End Get
        Set(ByVal value As supplier)
            _Supplier = value
        End Set
    End Property
    ''' <summary>
    ''' Display text for supplier lists. It throws NullReferenceException when Supplier is Nothing.
    ''' </summary>
    Public ReadOnly Property comboSupplier() As String
        Get
            Return _Supplier.name
        End Get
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
    ''' Sent as pStatusDate by the four order status calls. No reader in this class fills it.
    ''' </summary>
    Public Property StatusDate() As Date
        Get
            Return _StatusDate
        End Get
        Set(ByVal value As Date)
            _StatusDate = value
        End Set
    End Property
    Public Property PurchaseOrderType() As String
        Get
            Return _PurchaseOrderType
        End Get
        Set(ByVal value As String)
            _PurchaseOrderType = value
        End Set
    End Property
    Public Property DeliveryTerm() As clientinvoiceterm
        Get
            Return _DeliveryTerm
        End Get
        Set(ByVal value As clientinvoiceterm)
            _DeliveryTerm = value
        End Set
    End Property
    Public Property PaymentTerm() As clientinvoiceterm
        Get
            Return _PaymentTerm
        End Get
        Set(ByVal value As clientinvoiceterm)
            _PaymentTerm = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the funding source in the readers that fill it. AdditbillExcel sends its supplierid as
    ''' pBillToID.
    ''' </summary>
    Public Property BillTo() As supplier
        Get
            Return _BillTo
        End Get
        Set(ByVal value As supplier)
            _BillTo = value
        End Set
    End Property
    ''' <summary>
    ''' Joins the employee full name, department name and station name, in that order, with " | ".
    ''' Employee, Department and Station must all be set, or this throws.
    ''' </summary>
    Public ReadOnly Property Parties() As String
        Get
            ' With Employee.Fullname "A B C", Department.name "STORES" and Station.name "MAIN",
            ' this returns "A B C | STORES | MAIN". No separator is skipped when a part is an
            ' empty string.
            Return Employee.Fullname & " | " & Department.name & " | " & Station.name
        End Get
    End Property
    Public Property BillStatusRemarks() As String
        Get
            Return _BillStatusRemarks
        End Get
        Set(ByVal value As String)
            _BillStatusRemarks = value
        End Set
    End Property
    Public Property Request() As itemrequest
        Get
            Return _Request
        End Get
        Set(ByVal value As itemrequest)
            _Request = value
        End Set
    End Property
    Public Property TotalLevy() As Decimal
        Get
            Return _TotalLevy
        End Get
        Set(ByVal value As Decimal)
            _TotalLevy = value
        End Set
    End Property
    Public Property Bid() As bid
        Get
            Return _bid
        End Get
        Set(ByVal value As bid)
            _bid = value
        End Set
    End Property
    Public Property Station() As location
        Get
            Return _Station
        End Get
        Set(ByVal value As location)
            _Station = value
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
    ''' Positional callers throughout this class depend on this exact parameter order, which is not
    ''' the field order: total paid comes before balance, and payment term before delivery term.
    ''' Moving or inserting a parameter silently shifts every positional call below. Date parameters
    ''' left out default to Nothing, which for Date is 01/01/0001 00:00:00, so an unset BillDate,
    ''' BillPayByDate or StatusDate is sent as that value by any method that passes it on.
    ''' </summary>
    Public Sub New(Optional ByVal pbillid As Integer = 0,
                   Optional ByVal pbillamount As Decimal = 0,
                   Optional ByVal pbilltotalpaid As Decimal = 0,
                   Optional ByVal pbillbalance As Decimal = 0,
                   Optional ByVal pSupplier As supplier = Nothing,
                   Optional ByVal pbillchargetype As charge = Nothing,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal pbillInvoicenumber As String = "",
                   Optional ByVal pbillDate As Date = Nothing,
                   Optional ByVal pDescription As String = "",
                   Optional ByVal pBillPayByDate As Date = Nothing,
                   Optional ByVal pTaxPaid As Decimal = 0,
                   Optional ByVal pAccount As account = Nothing,
                   Optional ByVal pQty As Integer = 0,
                   Optional ByVal pTotalDiscount As Decimal = 0,
                   Optional ByVal pCheque As chequenumber = Nothing,
                   Optional ByVal pCur As freightcurrency = Nothing,
                   Optional ByVal pBillStatus As String = "",
                   Optional ByVal pShipTo As String = "",
                   Optional ByVal pWhtax As Decimal = 0,
                   Optional ByVal pPaymentTerm As clientinvoiceterm = Nothing,
                   Optional ByVal pDeliveryTerm As clientinvoiceterm = Nothing,
                   Optional ByVal pPurchaseOrderType As String = "",
                   Optional ByVal pBillTo As supplier = Nothing,
                   Optional ByVal pStatusDate As Date = Nothing,
                   Optional ByVal pBillStatusRemarks As String = "",
                   Optional ByVal pRequest As itemrequest = Nothing,
                   Optional ByVal pTotalLevy As Decimal = 0,
                   Optional ByVal pBid As bid = Nothing,
                   Optional ByVal pStation As location = Nothing,
                   Optional ByVal pDepartment As dept = Nothing,
                   Optional ByVal pemployee As employee = Nothing)
        ' The constructor only copies arguments and never touches the database. A new object has
        ' Billid 0 unless pbillid is given, and every reference property that is not passed stays
        ' Nothing.
        Me.Billid = pbillid
        Me.Billamount = pbillamount
        Me.Supplier = pSupplier
        Me.Billchargetype = pbillchargetype
        Me.user = puser
        Me.BillInvoicenumber = pbillInvoicenumber
        Me.BillDate = pbillDate
        ' pbilltotalpaid is already Decimal, so the CDec in the setter leaves it unchanged.
        ' Readers that pass an Object here, such as a raw dr.Item value, have it converted to
        ' Decimal at the call, before the setter runs.
        Me.BillTotalPaid = pbilltotalpaid
        Me.BillBalance = pbillbalance
        ' This goes through the property so the stored description is upper-cased. Passing Nothing
        ' throws here, because the setter calls ToUpper on it.
        Me.Billdescription = pDescription
        Me.BillPayByDate = pBillPayByDate
        Me.TaxPaid = pTaxPaid
        Me.Account = pAccount
        Me.BillQty = pQty
        Me.BillTotalDiscount = pTotalDiscount
        Me.cheque = pCheque
        ' StatusDate is the twenty-fifth parameter but is assigned here. The order of these
        ' assignments has no effect, because each setter stores only its own field, apart from
        ' Billdescription, which can throw and stop construction part way.
        Me.StatusDate = pStatusDate
        Me.BillCurrency = pCur
        Me.BillStatus = pBillStatus
        Me.ShipTo = pShipTo
        Me.Whtax = pWhtax
        Me.PurchaseOrderType = pPurchaseOrderType
        Me.DeliveryTerm = pDeliveryTerm
        Me.PaymentTerm = pPaymentTerm
        Me.BillTo = pBillTo
        BillStatusRemarks = pBillStatusRemarks
        Request = pRequest
        TotalLevy = pTotalLevy
        Bid = pBid
        Me.Station = pStation
        Me.Department = pDepartment
        Employee = pemployee
    End Sub

    ''' <summary>
    ''' Records a supplier bill. The debit side comes from the charge type's account and account
    ''' item. The credit account, bank, cheque number and tax table come from the arguments.
    ''' Supplier, user, Billchargetype with its Account and accountItem, and BillCurrency must all
    ''' be set, or building the parameters throws before anything is sent. Returns the rows the
    ''' procedure sends back as new objects, an empty list when it sends none, and Nothing when
    ''' connect() returns False or an error was shown.
    ''' </summary>
    Public Function addbill(ByVal txTableID As Short, ByVal CrAccID As Integer, ByVal CrAccItemID As Short, ByVal CrAccName As String, ByVal CracctType As String, ByVal bnkID As Short, ByVal chqNo As String) As ArrayList
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        ' Any exception inside this Try, including a NullReferenceException from an unset
        ' Supplier, user, charge or currency, is caught below. The caller therefore sees Nothing
        ' rather than an exception and must check for it.
        Try
            If connect() Then
                ' _cm is the shared command. Its Connection, CommandType and CommandText are all
                ' reset here, so only its parameter collection can still carry values from an
                ' earlier call.
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbill"
                    ' Clearing before adding ensures that only the names added below are sent to
                    ' addbill, whatever an earlier method on this instance left on _cm.
                    .Parameters.Clear()
                    ' Every value is read from a property at this moment, so each property used
                    ' below must be set on this instance before the call. An unset BillDate or
                    ' BillPayByDate goes out as 01/01/0001.
                    .Parameters.AddWithValue("pbillamount", Me.Billamount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pInvoicenumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pbillDate", Me.BillDate)
                    .Parameters.AddWithValue("pchargeid", Me.Billchargetype.chargeid)
                    .Parameters.AddWithValue("pDescription", Me.Billdescription)
                    .Parameters.AddWithValue("pBillPayByDate", Me.BillPayByDate)
                    ' Debit account id, item, type and name are all read through the charge, so a
                    ' charge built without an Account or accountItem throws here.
                    .Parameters.AddWithValue("pDrAccountID", Me.Billchargetype.Account.accountId)
                    .Parameters.AddWithValue("pDrAccountItemID", Me.Billchargetype.accountItem.AccountItemId)
                    .Parameters.AddWithValue("pDrAccountType", Me.Billchargetype.Account.accountType)
                    .Parameters.AddWithValue("pDrAccountName", Me.Billchargetype.Account.accountName)
                    ' The whole credit side comes from the arguments, so a caller chooses the
                    ' paying account, bank and tax table per call, while the debit side is fixed
                    ' by the bill's charge.
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountName", CrAccName)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    ' The remaining properties are never Nothing-checked and are value types, so
                    ' unset ones go out as 0 or False rather than failing. Only BillCurrency can
                    ' still throw after this point.
                    .Parameters.AddWithValue("pTaxPaid", TaxPaid)
                    .Parameters.AddWithValue("pTaxTableID", txTableID)
                    .Parameters.AddWithValue("pQty", BillQty)
                    .Parameters.AddWithValue("pTotalDiscount", BillTotalDiscount)
                    .Parameters.AddWithValue("pChequeNumber", chqNo)
                    .Parameters.AddWithValue("pApproved", Approved)
                    ' BillCurrency is the last reference read. A Nothing currency throws only
                    ' after every earlier parameter has been built, but nothing has been sent to
                    ' the server at that point.
                    .Parameters.AddWithValue("pCurrencyID", BillCurrency.freightcurrencyid)
                    Dim dr As MySqlDataReader
                    ' ExecuteReader runs the procedure and opens whatever rows it selects. The
                    ' loop below reads all of them into the returned list.
                    dr = .ExecuteReader
                    ' The list is created only after the procedure has run, so an error during
                    ' execution never produces a partially filled list. The Catch returns Nothing
                    ' instead.
                    Dim mybills As New ArrayList
                    Dim Apurchaseorder As purchaseorder
                    Do While dr.Read
                        ' Rows map by position: amount, total paid, balance, a supplier with only
                        ' its name, then charge id, name and type. User and account stay Nothing,
                        ' and the supplier id is 0.
                        Apurchaseorder = New purchaseorder(CInt(dr.Item("billid")),
                                                           CDec(dr.Item("billamount")),
                                                           CDec(dr.Item("billtotalpaid")),
                                                           CDec(dr.Item("billbalance")),
                                                           New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                           New charge(CInt(dr.Item("chargeid")), dr.Item("chargename"), dr.Item("chargeType"), 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing),
                                                           Nothing,
                                                           dr.Item("billinvoicenumber"),
                                                           CDate(dr.Item("billdate")),
                                                           dr.Item("billDescription"),
                                                          CDate(dr.Item("billPayBydate")),
                                                          CDec(dr.Item("billTaxPaid")),
                                                           Nothing, CInt(dr.Item("BillQty")), CDec(dr.Item("BillTotalDiscount")))
                        mybills.Add(Apurchaseorder)
                    Loop
                    ' The reader is closed before Return, so Finally can close the connection and
                    ' _cm can open a new reader on a later call. An open reader would block
                    ' another command on the same connection.
                    dr.Close()
                    Return mybills
                End With
            End If
        Catch ex As Exception
            ' After the message the method falls through to the final Return Nothing.
            MsgBox(ex.Message)
        Finally
            ' Finally runs on every path, including a Return inside the Try. The IsNot Nothing
            ' test covers a _cm whose Connection was never set, because connect() returned False
            ' on its first use.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached when connect() returns False or after the Catch has shown the message.
        Return Nothing
    End Function
    ''' <summary>
    ''' The approval is dated with BillDate, not the current time, and is recorded against user,
    ''' which must be set. True only means the procedure raised no error.
    ''' </summary>
    Public Function ApproveBill() As Boolean

        ' A local command disposed in Finally, so this call never shares parameters with _cm.
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                ' Only the id, BillDate and user go out. Amount, supplier and charge on this
                ' instance have no effect on the approval.
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ApproveBillDetail"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    .Parameters.AddWithValue("pDate", Me.BillDate)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    ' The affected-row count from ExecuteNonQuery is discarded, so a Billid that
                    ' matches no row still leads to the True below.
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returning from the Catch still runs Finally, which closes the connection and
            ' disposes cm.
            Return False
        Finally
            ' cm.Connection is Nothing only when connect() returned False, because the connection
            ' is assigned as the first step inside the If.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            ' Disposing is possible here because the local command never leaves this method and no
            ' other member holds it.
            cm.Dispose()
        End Try
        ' Reached only when connect() returns False, so False here means no attempt was made.
        Return False
    End Function
    ''' <summary>
    ''' Mirror of ApproveBill, with the same BillDate and user requirements.
    ''' </summary>
    Public Function UnApproveBill() As Boolean

        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The parameters are the same as in ApproveBill and only the procedure name
                    ' differs. If either procedure's parameter list changes, both methods have to
                    ' be changed together.
                    .CommandText = "UnApproveBillDetail"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    .Parameters.AddWithValue("pDate", Me.BillDate)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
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
        Return False
    End Function
    ''' <summary>
    ''' The four order status calls (RejectOrder, QueryOrder, ApproveOrder, UnApproveOrder) send the
    ''' same three values. Set StatusDate and BillStatusRemarks first, because an unset StatusDate
    ''' goes out as 01/01/0001. True only means the procedure ran without raising an error.
    ''' </summary>
    Public Function RejectOrder() As Boolean
        ' Using a local command keeps order status changes independent of _cm. Whatever these
        ' calls add is disposed with cm and never reaches another method.
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "RejectOrder"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    ' StatusDate, not BillDate, dates the status change, unlike ApproveBill, which
                    ' sends BillDate. Reading an order with a list method leaves StatusDate at
                    ' 01/01/0001.
                    .Parameters.AddWithValue("pStatusDate", StatusDate)
                    ' The remarks travel with every status change. Reusing an object after one
                    ' call sends the same remarks again unless BillStatusRemarks is reset.
                    .Parameters.AddWithValue("pOrderStatusRemarks", BillStatusRemarks)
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
        Return False
    End Function
    ''' <summary>
    ''' Same contract as RejectOrder: StatusDate and BillStatusRemarks must be set beforehand.
    ''' </summary>
    Public Function QueryOrder() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The parameters match RejectOrder exactly, so the procedure name is the only
                    ' thing that separates a query from a rejection.
                    .CommandText = "QueryOrder"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    .Parameters.AddWithValue("pStatusDate", StatusDate)
                    .Parameters.AddWithValue("pOrderStatusRemarks", BillStatusRemarks)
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
        Return False
    End Function
    ''' <summary>
    ''' Same contract as RejectOrder: StatusDate and BillStatusRemarks must be set beforehand.
    ''' </summary>
    Public Function ApproveOrder() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same three parameters as RejectOrder. An order approved here can be reversed
                    ' through UnApproveOrder, which sends the identical values.
                    .CommandText = "ApproveOrder"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    .Parameters.AddWithValue("pStatusDate", StatusDate)
                    .Parameters.AddWithValue("pOrderStatusRemarks", BillStatusRemarks)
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
        Return False
    End Function
    ''' <summary>
    ''' Same contract as RejectOrder: StatusDate and BillStatusRemarks must be set beforehand.
    ''' </summary>
    Public Function UnApproveOrder() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same three parameters as ApproveOrder, so a caller can undo an approval by
                    ' calling this on the same object, with StatusDate changed to the date of the
                    ' reversal.
                    .CommandText = "UnApproveOrder"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    .Parameters.AddWithValue("pStatusDate", StatusDate)
                    .Parameters.AddWithValue("pOrderStatusRemarks", BillStatusRemarks)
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
        Return False
    End Function


    ''' <summary>
    ''' Creates a bill header from supplier, user, invoice number and date. The returned object
    ''' carries only the new id from the pBillID output, and every other field is at its default.
    ''' </summary>
    Public Function addbill1() As purchaseorder
        Try
            If connect() Then
                ' Uses the shared _cm. Finally here only closes the connection, so pBillID and the
                ' four inputs stay on _cm until the next method clears them.
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbill1"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pInvoicenumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pbillDate", Me.BillDate)
                    ' Add with only a type creates an empty slot that the procedure writes into.
                    .Parameters.Add("pBillID", MySqlDbType.Int32)
                    ' The output direction makes the procedure's value readable from .Parameters
                    ' after ExecuteNonQuery. It is not part of any result set.
                    .Parameters("pBillID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' If the procedure leaves pBillID unset, the value is DBNull, which CInt
                    ' cannot convert. The method then shows the error and returns Nothing. The
                    ' one-argument constructor gives the result an empty description and dates of
                    ' 01/01/0001.
                    Dim Abill As New purchaseorder(CInt(.Parameters("pBillID").Value))
                    Return Abill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Any failure, whether an unset Supplier or user or a procedure error, comes back as
            ' Nothing, the same as when connect() returns False.
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Converts order Billid into a bill through ConvertOrderToBill, recorded against user. True
    ''' means no error was raised.
    ''' </summary>
    Public Function ConvertToBill() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ConvertOrderToBill"
                    .Parameters.Clear()
                    ' Only the user and the order id go out. Amounts, supplier and dates set on
                    ' this instance are not sent.
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pOrderID", Me.Billid)

                    .ExecuteNonQuery()
                    ' True is returned before Finally runs, and Finally then clears _cm's
                    ' parameters and closes the connection.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Clearing here means the next method that uses _cm starts without this call's two
            ' parameters.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Needs Supplier, user and Request set. The procedure returns both the new order id and its
    ''' generated order number, which come back in Billid and BillInvoicenumber of a new object.
    ''' </summary>
    Public Function addOrder() As purchaseorder
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOrder"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pInvoicenumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pbillDate", Me.BillDate)
                    ' ItemRequestid is the only field of Request this method reads.
                    .Parameters.AddWithValue("pRequestID", Me.Request.ItemRequestid)
                    .Parameters.Add("pOrderID", MySqlDbType.Int32)
                    .Parameters("pOrderID").Direction = ParameterDirection.Output
                    .Parameters.Add("pOrderNumber", MySqlDbType.VarChar)
                    .Parameters("pOrderNumber").Direction = ParameterDirection.Output
                    ' Both output values are readable from .Parameters only after ExecuteNonQuery
                    ' has returned.
                    .ExecuteNonQuery()
                    ' The named argument puts the order number into BillInvoicenumber without
                    ' spelling out the positional defaults in between.
                    Dim Abill As New purchaseorder(CInt(.Parameters("pOrderID").Value), pbillInvoicenumber:=CStr(.Parameters("pOrderNumber").Value))
                    ' If the procedure sets pOrderID to 42 and pOrderNumber to "PO42", the result
                    ' has Billid 42 and BillInvoicenumber "PO42", and every other property stays
                    ' at its constructor default.
                    Return Abill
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
    ''' Free-text search over bills joined to their projects. Each space-separated word becomes one
    ''' OR group of LIKE tests, and the query runs as plain text rather than through a stored
    ''' procedure.
    ''' </summary>
    Public Function searchbill(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' bdOR starts empty so that the first group gets no joiner. It becomes ") or
                    ' (" after the first word.
                    Dim bdOR As String = ""
                    ' orLike holds the joiner placed before each column test. It is reset for
                    ' every word, so the first test in a group has no leading "or".
                    Dim orLike As String = ""
                    ' searchst collects only the filter part. The select, the join and the outer
                    ' brackets are added around it after the loop.
                    Dim searchst As String = ""
                    ' Every word is tested against each of these three column names, so adding a
                    ' name here widens the test for every word. The names go into the SQL text as
                    ' written, while the words only ever travel as parameters.
                    Dim abilllstproperties() As String = {"billbalance", "om.projectDescription", "Supplier"}
                    ' Empty words from repeated or trailing spaces are dropped. An empty search
                    ' string yields one empty word, whose pattern "%%" matches any non-null value
                    ' in the three columns.
                    Dim wordst() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' wordIndex gives each word its own parameter name, @word0, @word1 and so on,
                    ' so no two words share a parameter.
                    Dim wordIndex As Integer = 0
                    ' _cm may still hold parameters from an earlier call on this instance. The
                    ' @word parameters added below must be the only ones on this text command.
                    .Parameters.Clear()
                    ' For a single word the loop runs once and bdOR stays empty, so the filter is
                    ' one bracketed group of three LIKE tests on @word0.
                    For Each word In wordst
                        ' For the second and later words this closes the previous group and opens
                        ' the next, so the groups are joined by OR. A row matches when any word
                        ' matches any of the columns.
                        searchst &= bdOR
                        orLike = ""
                        For Each Prop In abilllstproperties
                            searchst &= orLike
                            searchst &= Prop & " like @word" & wordIndex
                            orLike = " or "
                        Next
                        ' The percent signs make each word a substring match. The word is bound as
                        ' a value, so quotes inside it stay part of the searched text.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        ' The index is incremented after the parameter is added, so the names used
                        ' in the SQL and in .Parameters stay in step.
                        wordIndex += 1
                        bdOR = ") or ("
                    Next
                    ' With the search text "acme 500" the filter becomes ((billbalance like @word0
                    ' or om.projectDescription like @word0 or Supplier like @word0) or
                    ' (billbalance like @word1 or om.projectDescription like @word1 or Supplier
                    ' like @word1)), where @word0 = "%acme%" and @word1 = "%500%". The outer
                    ' brackets keep the OR groups from loosening the join condition
                    ' bl.projectid=om.projectid.
                    searchst = "select * from bills bl,projects om where bl.projectid=om.projectid and ((" & searchst & "))"
                    ' The finished text is set only after the loop, so CommandText always matches
                    ' the parameters already added.
                    .CommandText = searchst
                    ' CommandType must be switched here, because an earlier call on this instance
                    ' can have left _cm set to StoredProcedure.
                    .CommandType = CommandType.Text
                    Dim dr As MySqlDataReader
                    Dim mybills As New ArrayList
                    Dim Abill As purchaseorder
                    dr = .ExecuteReader
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("billid")), CDec(dr.Item("billbalance")), CDec(dr.Item("billamount")), CDec(dr.Item("Supplier")), IIf(dr.Item("billtotalpaid") Is DBNull.Value, 0.0, dr.Item("billtotalpaid")), dr.Item("billchargetype"), dr.Item("billtotalamountpaid"))
                        mybills.Add(Abill)
                    Loop
                    dr.Close()
                    Return mybills
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Clearing the @word parameters here keeps them from being sent with the next stored
            ' procedure call on _cm, such as selectbillbyproject, which adds and clears none of
            ' its own.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' Lists bills with supplier name and charge id and name. billdate is passed without CDate and
    ''' is converted implicitly when it binds to the Date parameter.
    ''' </summary>
    Public Function selectbillbyproject() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                ' This method adds no parameters and clears none, so it relies on the previous
                ' call on this instance having left _cm's parameter collection empty.
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillbyproject"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mybills As New ArrayList
                    Do While dr.Read
                        ' The supplier carries only the name with id 0, and the charge carries
                        ' only its id and the "charge" column as its name. The user is Nothing,
                        ' and the pay-by date and later arguments stay at their defaults.
                        Abill = New purchaseorder(CInt(dr.Item("billid")), _
                            CDec(dr.Item("billamount")), _
                            CDec(dr.Item("billtotalpaid")), _
                            CDec(dr.Item("billbalance")), _
                            New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""), _
                            New charge(CInt(dr.Item("chargeid")), dr.Item("charge"), "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing), Nothing, dr.Item("billinvoicenumber"), dr.Item("billdate"))
                        mybills.Add(Abill)
                    Loop
                    dr.Close()
                    Return mybills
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
    ''' Lists every unpaid bill with its currency id, currency symbol and BillStatus. Charge, user
    ''' and pay-by date are not filled.
    ''' </summary>
    Public Function selectAllUnpaidbills() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                ' No parameters are added or cleared here, so this call also depends on _cm being
                ' empty of parameters from earlier calls.
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllunpaidbills"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mybills As New ArrayList
                    Do While dr.Read
                        ' Argument 17 is the currency built from CurrencyID and currencysymbol,
                        ' and argument 18 is BillStatus. ShipTo is "" and Whtax is 0, and the
                        ' Nothing at argument 11 leaves the pay-by date at 01/01/0001.
                        Abill = New purchaseorder(CInt(dr.Item("billid")),
                                                  CDec(dr.Item("billamount")),
                                                  CDec(dr.Item("billtotalpaid")),
                                                  CDec(dr.Item("billbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("billinvoicenumber"),
                                                  CDate(dr.Item("billdate")), dr.Item("billDescription"),
                                                  Nothing, 0, Nothing, 0, 0, Nothing, New freightcurrency(CInt(dr.Item("CurrencyID")), "", 0, dr.Item("currencysymbol"), Nothing, Nothing, "", ""), dr.Item("BillStatus"), "", 0)
                        mybills.Add(Abill)
                    Loop
                    dr.Close()
                    Return mybills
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
    ''' Same shape as the bill lists, but it reads Order* columns. Billid holds Orderid,
    ''' BillInvoicenumber holds the order number, and BillStatusRemarks holds the order status
    ''' remarks.
    ''' </summary>
    Public Function selectAllUnpaidOrders() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added, so the procedure takes none. The parameters are
                    ' cleared in Finally, so this call leaves _cm empty for the next one.
                    .CommandText = "selectAllunpaidOrders"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' After PurchaseOrderType at argument 23, arguments 24 and 25 are Nothing
                        ' for BillTo and StatusDate, and argument 26 is OrderStatusRemarks.
                        ' Currency, charge and user stay Nothing.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), "", 0, Nothing, Nothing, dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Records one stock issue line. Billid is sent as the issue id, Billamount as the cost,
    ''' BillQty as the quantity and BillInvoicenumber as the SRA number. The department comes from
    ''' Employee.Dept rather than the Department property, so Employee with its Dept, and Station,
    ''' must be set. The returned object holds only the new stock issue id.
    ''' </summary>
    Public Function AddItemIssueDetail(ByVal strID As Integer) As purchaseorder
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddItemIssueDetail"
                    ' Clearing first ensures that leftover parameters from an earlier call on _cm
                    ' are not sent with this stock issue.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pQty", Me.BillQty)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pIssueID", Me.Billid)
                    .Parameters.AddWithValue("pCost", Me.Billamount)
                    .Parameters.AddWithValue("pTransactionDate", Me.BillDate)
                    ' The store comes from the strID argument. No property on this object holds a
                    ' store.
                    .Parameters.AddWithValue("pStoreID", strID)
                    .Parameters.AddWithValue("pEmployeeID", Me.Employee.employeeid)
                    ' Department and station are both looked up through references, and a Nothing
                    ' Employee, Employee.Dept or Station throws before ExecuteNonQuery.
                    .Parameters.AddWithValue("pDeptID", Me.Employee.Dept.deptid)
                    .Parameters.AddWithValue("pStationID", Me.Station.locationid)
                    .Parameters.AddWithValue("pSRANo", Me.BillInvoicenumber)
                    ' Same output pattern as addbill1. The new stock issue id can be read only
                    ' after the call.
                    .Parameters.Add("pStockIssueID", MySqlDbType.Int32)
                    .Parameters("pStockIssueID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' A DBNull pStockIssueID cannot pass through CInt and ends in the Catch as
                    ' Nothing.
                    Dim Abill As New purchaseorder(CInt(.Parameters("pStockIssueID").Value))
                    Return Abill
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
    ''' Fetches the order whose id is Billid. BillTo is filled with the funding source, built from
    ''' FundingSourceID and FundingSource. The supplier also carries its address, which the other
    ''' order lists leave blank.
    ''' </summary>
    Public Function selectAllUnpaidOrdersByID() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllunpaidOrdersByOrderID"
                    .Parameters.Clear()
                    ' Billid is the only input, so set it to the order id before calling.
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' Argument 19 is ShipTo and argument 24 is the funding source built from
                        ' FundingSourceID and FundingSource. The FundingSourceID value is passed
                        ' without CInt and converted when it binds to the supplier id argument.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), dr.Item("Supplieraddress"), "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0, Nothing, Nothing, dr.Item("PurchaseOrderType"),
                                                  New supplier(dr.Item("FundingSourceID"), dr.Item("FundingSource"), "", "", "", "", "", "", "", 0, ""), Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Clearing pOrderID here keeps it off the next call that uses _cm.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same query as selectAllUnpaidOrdersByID, but it keeps a single object. Each row overwrites
    ''' Abill, so with several rows the last one wins. With no rows the result is Nothing, because
    ''' Abill starts as Nothing.
    ''' </summary>
    Public Function selectAllUnpaidOrdersByIDObj() As purchaseorder
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllunpaidOrdersByOrderID"
                    .Parameters.Clear()
                    ' The input and the procedure are the same as in selectAllUnpaidOrdersByID, so
                    ' both forms see the same rows for the same Billid.
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Abill = Nothing
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), dr.Item("Supplieraddress"), "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0, Nothing, Nothing, dr.Item("PurchaseOrderType"),
                                                  New supplier(dr.Item("FundingSourceID"), dr.Item("FundingSource"), "", "", "", "", "", "", "", 0, ""), Nothing, dr.Item("OrderStatusRemarks"))

                    Loop
                    dr.Close()
                    ' The single object, or Nothing, is returned before Finally clears pOrderID
                    ' and closes the connection.
                    Return Abill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Orders for Supplier.supplierid, so Supplier must be set. Both dates are passed unchanged.
    ''' </summary>
    Public Function selectOrdersBySupplier(datefrm As Date, dateto As Date) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOrdersBySupplier"
                    .Parameters.Clear()
                    ' Supplier.supplierid must be the real id. A supplier taken from most readers
                    ' carries 0.
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("pDateFrom", datefrm)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), "", 0, Nothing, Nothing, dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally does not clear the parameters, so pSupplierID and the two dates remain on
            ' _cm until a later method clears them.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Filters by the BillStatus property, so set it to the wanted status before calling.
    ''' </summary>
    Public Function selectOrderStatusByDate(datefrm As Date, dateto As Date) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOrderStatusByDate"
                    .Parameters.Clear()
                    ' BillStatus goes out unchanged. An empty status sends "", which filters on
                    ' that value and does not mean any status.
                    .Parameters.AddWithValue("pStatus", BillStatus)
                    .Parameters.AddWithValue("pDateFrom", datefrm)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), "", 0, Nothing, Nothing, dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Sends only the date range and applies no status filter. The rows map the same way as in
    ''' selectOrderStatusByDate, with no ShipTo, terms or funding source.
    ''' </summary>
    Public Function selectOrdersByDate(datefrm As Date, dateto As Date) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOrdersByDate"
                    .Parameters.Clear()
                    ' The dates are passed as given. Whether the end date is included is decided
                    ' by the selectOrdersByDate procedure.
                    .Parameters.AddWithValue("pDateFrom", datefrm)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), "", 0, Nothing, Nothing, dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Payment and delivery terms come back with their ids only, and their names stay blank. ShipTo
    ''' is read here, unlike selectOrdersByDate.
    ''' </summary>
    Public Function selectApprovedOrdersByDate(datefrm As Date, dateto As Date) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectApprovedOrdersByDate"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pDateFrom", datefrm)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' Argument 19 is ShipTo and arguments 21 and 22 are the two terms. BillTo
                        ' stays Nothing here, unlike the by-option lists.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0,
                                                  New clientinvoiceterm(CInt(dr.Item("PaymentTermID")), "", "", 0, 0, 0),
                                                  New clientinvoiceterm(CInt(dr.Item("DeliveryTermID")), "", "", 0, 0, 0),
                                                  dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Unlike the other order lists, this one keeps the real SupplierID on each supplier, so a
    ''' result can be used to look the supplier up again.
    ''' </summary>
    Public Function selectApprovedOrders() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added or cleared, so this call also depends on _cm holding
                    ' none from an earlier call.
                    .CommandText = "SelectApprovedOrders"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' The supplier's first argument is CInt of SupplierID rather than 0, which
                        ' is what makes the supplier reusable for methods that send
                        ' Supplier.supplierid.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(CInt(dr.Item("SupplierID")), dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), "", 0, Nothing, Nothing, dr.Item("PurchaseOrderType"), Nothing, Nothing, dr.Item("OrderStatusRemarks"))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' pOption is passed to the procedure unchanged. The station name, request number and request
    ''' description are packed into a new itemrequest inside a new bid, together with BidReference,
    ''' while the Request property itself stays Nothing. PaymentTerm and DeliveryTerm carry both id
    ''' and name, and BillTo holds the funding source.
    ''' </summary>
    Public Function SelectApprovedOrdersByOption(ByVal pOption As String) As ArrayList

        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectApprovedOrdersByOption"
                    .Parameters.Clear()
                    ' pOption is the only parameter.
                    .Parameters.AddWithValue("pOption", pOption)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' In the nested itemrequest, argument 5 is the location built from
                        ' locationname, argument 8 is ItemRequestNumber and argument 10 is
                        ' RequestDescription. The bid's fifth argument is that itemrequest and its
                        ' sixth is BidReference.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0,
                                                  New clientinvoiceterm(CInt(dr.Item("PaymentTermID")), dr.Item("PaymentTerm"), "", 0, 0, 0),
                                                  New clientinvoiceterm(CInt(dr.Item("DeliveryTermID")), dr.Item("DeliveryTerm"), "", 0, 0, 0),
                                                  dr.Item("PurchaseOrderType"), New supplier(dr.Item("FundingSourceID"), dr.Item("FundingSource"), "", "", "", "", "", "", "", 0, ""), Nothing, dr.Item("OrderStatusRemarks"), Nothing, 0,
                                                  New bid(0, Nothing, "", Nothing, New itemrequest(0, 0, 0, 0, New location(0, dr.Item("locationname"), False, False), Nothing, Nothing, dr.Item("ItemRequestNumber"), Nothing, dr.Item("RequestDescription"), Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), dr.Item("BidReference")))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Same row mapping as SelectApprovedOrdersByOption, run against the SelectOrdersByOption
    ''' procedure.
    ''' </summary>
    Public Function SelectOrdersByOption(ByVal pOption As String) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Identical to SelectApprovedOrdersByOption apart from the procedure name, so
                    ' any change to the row mapping has to be made in both methods.
                    .CommandText = "SelectOrdersByOption"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pOption", pOption)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0,
                                                  New clientinvoiceterm(CInt(dr.Item("PaymentTermID")), dr.Item("PaymentTerm"), "", 0, 0, 0),
                                                  New clientinvoiceterm(CInt(dr.Item("DeliveryTermID")), dr.Item("DeliveryTerm"), "", 0, 0, 0),
                                                  dr.Item("PurchaseOrderType"), New supplier(dr.Item("FundingSourceID"), dr.Item("FundingSource"), "", "", "", "", "", "", "", 0, ""), Nothing, dr.Item("OrderStatusRemarks"), Nothing, 0,
                                                  New bid(0, Nothing, "", Nothing, New itemrequest(0, 0, 0, 0, New location(0, dr.Item("locationname"), False, False), Nothing, Nothing, dr.Item("ItemRequestNumber"), Nothing, dr.Item("RequestDescription"), Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), dr.Item("BidReference")))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Received orders. The itemrequest nested in the bid also carries the department name, the
    ''' request date and the requesting employee. The employee status is fixed to "ON DUTY" here
    ''' rather than read from the row, and the bid reference is left empty.
    ''' </summary>
    Public Function selectReceivedOrders() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added or cleared here, so this call also depends on _cm
                    ' holding none.
                    .CommandText = "SelectReceivedOrders"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' In the nested itemrequest, argument 6 is the department from deptname,
                        ' argument 9 is ItemRequestDate and argument 16 is the employee with id 0.
                        ' The employee's name parts and Salutation come from the row.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0,
                                                  New clientinvoiceterm(CInt(dr.Item("PaymentTermID")), dr.Item("PaymentTerm"), "", 0, 0, 0),
                                                  New clientinvoiceterm(CInt(dr.Item("DeliveryTermID")), dr.Item("DeliveryTerm"), "", 0, 0, 0),
                                                  dr.Item("PurchaseOrderType"), New supplier(dr.Item("FundingSourceID"), dr.Item("FundingSource"), "", "", "", "", "", "", "", 0, ""), Nothing, dr.Item("OrderStatusRemarks"), Nothing, 0,
                                                  New bid(0, Nothing, "", Nothing, New itemrequest(0, 0, 0, 0, New location(0, dr.Item("locationname"), False, False), New dept(0, dr.Item("deptname"), Nothing), Nothing, dr.Item("ItemRequestNumber"), CDate(dr.Item("ItemRequestDate")), dr.Item("RequestDescription"), Nothing, 0, Nothing, 0, 0,
                                                                                         New employee(0, dr.Item("employeeName"), "", "", "", "", "", Nothing, Nothing, "", dr.Item("employeeLastName"), dr.Item("EmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", dr.Item("Salutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                                                         Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), ""))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Overload by date range. Here BillDate is the TransactionDate of the receipt, not the order
    ''' date. The station name goes directly into Request, while Bid stays Nothing.
    ''' </summary>
    Public Function selectReceivedOrders(pfrm As Date, pTo As Date) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Like the other overload this calls a stored procedure, but it adds the two
                    ' date parameters first.
                    .CommandText = "SelectReceivedOrdersByDate"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pDateFrom", pfrm)
                    .Parameters.AddWithValue("pDateTo", pTo)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim myOrders As New ArrayList
                    Do While dr.Read
                        ' Argument 27 is the station-only itemrequest passed as pRequest.
                        ' TotalLevy and the later arguments stay at their defaults, so Bid,
                        ' Station, Department and Employee are Nothing.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("TransactionDate")), dr.Item("OrderDescription"),
                                                  Nothing, CDec(dr.Item("OrderTaxPaid")), Nothing, 0, CDec(dr.Item("TotalDiscount")), Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"), 0,
                                                  New clientinvoiceterm(CInt(dr.Item("PaymentTermID")), dr.Item("PaymentTerm"), "", 0, 0, 0),
                                                  New clientinvoiceterm(CInt(dr.Item("DeliveryTermID")), dr.Item("DeliveryTerm"), "", 0, 0, 0),
                                                  dr.Item("PurchaseOrderType"), New supplier(dr.Item("FundingSourceID"), dr.Item("FundingSource"), "", "", "", "", "", "", "", 0, ""), Nothing, dr.Item("OrderStatusRemarks"),
                                                  New itemrequest(0, 0, 0, 0, New location(0, dr.Item("locationname"), False, False), Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing))
                        myOrders.Add(Abill)
                    Loop
                    dr.Close()
                    Return myOrders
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
    ''' Lists stock issues whose SIV equals BillInvoicenumber. Each object holds StockIssueID in
    ''' Billid, SIV in BillInvoicenumber, IssueDate in BillDate and quantity in BillQty. The funding
    ''' source goes into BillTo and the station into Station.
    ''' </summary>
    Public Function selectStockIssuesBySIV() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectStockIssuesBySIV"
                    .Parameters.Clear()
                    ' The SIV is sent as BillInvoicenumber holds it, with no trimming or case
                    ' change.
                    .Parameters.AddWithValue("pSIV", BillInvoicenumber)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mystockissues As New ArrayList
                    Do While dr.Read
                        ' The named arguments skip StatusDate through TotalLevy. The funding
                        ' source supplier takes its name from the Suppliername column, and the
                        ' station takes its id from StationID.
                        Abill = New purchaseorder(CInt(dr.Item("StockIssueID")), 0, 0, 0, Nothing, Nothing, Nothing,
                                                  dr.Item("SIV"), CDate(dr.Item("IssueDate")), "", Nothing, 0, Nothing, CInt(dr.Item("quantity")), 0, Nothing, Nothing, "", "",
                                                  0, Nothing, Nothing, "", pBillTo:=New supplier(dr.Item("FundingSourceID"), dr.Item("Suppliername"), "", "", "", "", "", "", "", 0, ""), pStation:=New location(dr.Item("StationID"), dr.Item("locationname"), False, False))
                        mystockissues.Add(Abill)
                    Loop
                    dr.Close()
                    Return mystockissues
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
    ''' Single-object form of selectStockIssuesBySIV. The last row wins, and the result is Nothing
    ''' when the SIV has no rows. Unlike the list form, it also fills Billamount from Cost and sets
    ''' Station, Department and Employee, so Parties can be read on the result.
    ''' </summary>
    Public Function selectStockIssuesBySIVObj() As purchaseorder
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectStockIssuesBySIV"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pSIV", BillInvoicenumber)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    ' Set here so that the no-row case reaches Return with Nothing rather than an
                    ' unassigned variable.
                    Abill = Nothing
                    Do While dr.Read
                        ' Unlike the parameterless selectReceivedOrders, the employee's id comes
                        ' from employeeID. The department here has id 0, and BillTo is not set.
                        Abill = New purchaseorder(CInt(dr.Item("StockIssueID")),
                                                  CDec(dr.Item("Cost")),
                                                  0,
                                                  0,
                                                  Nothing,
                                                  Nothing,
                                                  Nothing,
                                                  dr.Item("SIV"),
                                                  CDate(dr.Item("IssueDate")),
                                                  "",
                                                  Nothing,
                                                  0,
                                                  Nothing,
                                                  CInt(dr.Item("quantity")),
                                                  0,
                                                  Nothing, Nothing, "", "",
                                                  0,
                                                  Nothing, Nothing, "",
                                                  pStation:=New location(dr.Item("StationID"), dr.Item("locationname"), False, False),
                                                  pDepartment:=New dept(0, dr.Item("deptname"), Nothing),
                                                  pemployee:=New employee(dr.Item("employeeID"), dr.Item("employeename"), "", "", "", "", "", Nothing, Nothing, "", dr.Item("employeeLastname"), dr.Item("employeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False))

                    Loop
                    dr.Close()
                    Return Abill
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
    ''' Supplies items against order Billid. pRequestAmt is always 0 from here. Department, Station,
    ''' Employee and user must be set, or parameter building throws before the call.
    ''' </summary>
    Public Function SupplyOrder(ByVal SRANo As String, ByVal ReceivedByID As Integer, ByVal StoreID As Integer) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SupplyItem"
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    .Parameters.AddWithValue("pTransactionDate", Me.BillDate)
                    .Parameters.AddWithValue("pRequestQty", Me.BillQty)
                    ' Only the quantity goes out, as pRequestQty. Billamount on this instance is
                    ' not sent by this method.
                    .Parameters.AddWithValue("pRequestAmt", 0)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pSRANo", SRANo)
                    .Parameters.AddWithValue("pReceivedByID", ReceivedByID)
                    .Parameters.AddWithValue("pStoreID", StoreID)
                    ' Department comes from the Department property here, while AddItemIssueDetail
                    ' uses Employee.Dept. A caller switching between the two methods has to set
                    ' both.
                    .Parameters.AddWithValue("pDeptID", Me.Department.deptid)
                    .Parameters.AddWithValue("pStationID", Me.Station.locationid)
                    .Parameters.AddWithValue("pEmployeeID", Me.Employee.employeeid)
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
        Return False
    End Function
    ''' <summary>
    ''' Beyond the basic amounts, only OrderStatus and ShipTo are read. Tax, discount and quantity
    ''' stay at 0.
    ''' </summary>
    Public Function selectOrdersByStatus() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Sends no status or other parameter and clears none, so which statuses come
                    ' back is decided entirely by the procedure.
                    .CommandText = "SelectOrdersByStatus"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mypurchaseorder As New ArrayList
                    Do While dr.Read
                        ' The argument list stops at argument 19, ShipTo. Whtax, terms, type and
                        ' remarks stay at their defaults, and the Nothing at argument 11 leaves
                        ' the pay-by date at 01/01/0001.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")), CDec(dr.Item("Orderamount")), CDec(dr.Item("Ordertotalpaid")), CDec(dr.Item("Orderbalance")), New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""), Nothing, Nothing, dr.Item("Orderinvoicenumber"), CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"), Nothing, 0, Nothing, 0, 0, Nothing, Nothing, dr.Item("OrderStatus"), dr.Item("ShipTo"))
                        mypurchaseorder.Add(Abill)
                    Loop
                    dr.Close()
                    Return mypurchaseorder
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
    ''' Returns the IssueNo of the last row read. It is "" when the procedure returns no rows, and
    ''' Nothing when an error was shown.
    ''' </summary>
    Public Function selectStockIssueNo() As String
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectStockIssueNo"
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    ' Starts as "" so that the no-row case differs from the error case, which
                    ' returns Nothing.
                    Dim myString As String = ""
                    Do While dr.Read
                        ' The Object from dr.Item is converted to String on assignment. A DBNull
                        ' IssueNo throws here and ends in the Catch.
                        myString = dr.Item("IssueNo")
                    Loop
                    dr.Close()
                    Return myString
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
    ''' Unpaid bills for Supplier.supplierid, with charge id, name and type, pay-by date and tax
    ''' paid.
    ''' </summary>
    Public Function selectunpaidbills() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidbills"
                    .Parameters.Clear()
                    ' Supplier.supplierid must be the real id. The readers in this class, apart
                    ' from selectApprovedOrders, build suppliers with id 0.
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mybills As New ArrayList
                    Do While dr.Read
                        ' Argument 11 is CDate of billPayBydate and argument 12 is billTaxPaid.
                        ' Quantity and discount are passed as 0, and the final Nothing leaves
                        ' cheque unset.
                        Abill = New purchaseorder(CInt(dr.Item("billid")),
                                                  CDec(dr.Item("billamount")),
                                                  CDec(dr.Item("billtotalpaid")),
                                                  CDec(dr.Item("billbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  New charge(CInt(dr.Item("chargeid")), dr.Item("chargename"), dr.Item("chargeType"), 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing),
                                                  Nothing, dr.Item("billinvoicenumber"),
                                                  CDate(dr.Item("billdate")), dr.Item("billDescription"),
                                                  CDate(dr.Item("billPayBydate")), CDec(dr.Item("billTaxPaid")), Nothing, 0, 0, Nothing)
                        mybills.Add(Abill)
                    Loop
                    dr.Close()
                    Return mybills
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
    ''' Applies withholding tax payable to bill Billid for Supplier. Supplier and user must be set.
    ''' </summary>
    Public Function ApplyWHTPayable() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyWithHoldingTaxPayable"
                    ' Billid, Supplier.supplierid and user.userid are the only values sent.
                    ' Amounts and Whtax on this instance are not used.
                    .Parameters.AddWithValue("pBillid", Me.Billid)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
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
        Return False
    End Function
    ''' <summary>
    ''' Filters by supplier and currency, so Supplier and BillCurrency must be set.
    ''' WithholdingTaxPayable lands in Whtax.
    ''' </summary>
    Public Function selectpaidunpaidbills() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpaidunpaidbills"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    ' Both filters are reference reads, so an unset Supplier or BillCurrency
                    ' throws before the call.
                    .Parameters.AddWithValue("pCurID", Me.BillCurrency.freightcurrencyid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mybills As New ArrayList
                    Do While dr.Read
                        ' Argument 20 is CDec of WithholdingTaxPayable, which throws on a DBNull
                        ' value and ends in the Catch with Nothing.
                        Abill = New purchaseorder(CInt(dr.Item("billid")),
                                                  CDec(dr.Item("billamount")),
                                                  CDec(dr.Item("billtotalpaid")),
                                                  CDec(dr.Item("billbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing,
                                                  Nothing, dr.Item("billinvoicenumber"),
                                                  CDate(dr.Item("billdate")), dr.Item("billDescription"),
                                                  Nothing, 0, Nothing, 0, 0, Nothing, New freightcurrency(CInt(dr.Item("CurrencyID")), "", 0, dr.Item("currencysymbol"), Nothing, Nothing, "", ""), dr.Item("BillStatus"), "", CDec(dr.Item("WithholdingTaxPayable")))
                        mybills.Add(Abill)
                    Loop
                    dr.Close()
                    Return mybills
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
    ''' Same supplier and currency filter as selectpaidunpaidbills, but over orders. Whtax is 0
    ''' here.
    ''' </summary>
    Public Function selectPurchaseOrders() As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPurchaseOrders"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    ' Same two filters as selectpaidunpaidbills.
                    .Parameters.AddWithValue("pCurID", Me.BillCurrency.freightcurrencyid)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    Do While dr.Read
                        ' Argument 18 is OrderStatus and argument 17 is the currency. Tax,
                        ' quantity and discount are passed as 0, so those totals are not available
                        ' from this list.
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, 0, Nothing, 0, 0, Nothing, New freightcurrency(CInt(dr.Item("CurrencyID")), "", 0, dr.Item("currencysymbol"), Nothing, Nothing, "", ""), dr.Item("OrderStatus"), "", 0)
                        mylist.Add(Abill)
                    Loop
                    dr.Close()
                    Return mylist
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
    ''' Orders between the two dates, each with its currency id and symbol and OrderStatus.
    ''' </summary>
    Public Function selectPurchaseOrdersByDate(ByVal dat1 As Date, ByVal dat2 As Date) As ArrayList
        Try
            Dim Abill As purchaseorder
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPurchaseOrdersByDate"
                    .Parameters.Clear()
                    ' Named pDate1 and pDate2, unlike the pDateFrom and pDateTo used by the other
                    ' dated order lists.
                    .Parameters.AddWithValue("pDate1", dat1)
                    .Parameters.AddWithValue("pDate2", dat2)

                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("Orderid")),
                                                  CDec(dr.Item("Orderamount")),
                                                  CDec(dr.Item("Ordertotalpaid")),
                                                  CDec(dr.Item("Orderbalance")),
                                                  New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                  Nothing, Nothing, dr.Item("Orderinvoicenumber"),
                                                  CDate(dr.Item("Orderdate")), dr.Item("OrderDescription"),
                                                  Nothing, 0, Nothing, 0, 0, Nothing, New freightcurrency(CInt(dr.Item("CurrencyID")), "", 0, dr.Item("currencysymbol"), Nothing, Nothing, "", ""), dr.Item("OrderStatus"), "", 0)
                        mylist.Add(Abill)
                    Loop
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Clearing here leaves _cm empty for the next call.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectbillList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbillList"


                    ' Clearing first means only pdatefrom and pdateto are sent with this call.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)

                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mybills As New ArrayList
                    Dim Abill As purchaseorder
                    Do While dr.Read
                        Abill = New purchaseorder(CInt(dr.Item("billid")),
                                                  CDec(dr.Item("billbalance")),
                                                  CDec(dr.Item("billamount")),
                                                  CDec(dr.Item("Supplier")),
                                                  CType(dr.Item("Suppliertype"), supplier))
                        mybills.Add(Abill)
                    Loop
                    dr.Close()
                    Return mybills
                End With
            End If
        Catch ex As Exception
            ' The message box carries a title, and the method then falls through to Return
            ' Nothing.
            MsgBox(ex.Message, , "purchaseorder List")

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Each item wraps only a supplier name with supplierid 0. comboSupplier reads that name back
    ''' for display.
    ''' </summary>
    Public Function selectSuppliers4payment() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectSuppliers4payment"

                    Dim dr As MySqlDataReader

                    dr = .ExecuteReader
                    Dim mysupplier As New ArrayList
                    Dim Asupplier As purchaseorder
                    Do While dr.Read
                        ' The named pSupplier argument skips the four numeric arguments before it,
                        ' so Billid and all amounts stay 0 and the supplier is the only content.
                        Asupplier = New purchaseorder(pSupplier:=New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""))

                        mysupplier.Add(Asupplier)
                    Loop
                    dr.Close()
                    Return mysupplier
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
    ''' Sends both the new BillQty and the quantity held before the edit as pOldQty. Returns the
    ''' rows the procedure sends back, with description and pay-by date left blank.
    ''' </summary>
    Public Function editbill(ByVal oQty As Integer) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbill"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbillid", Me.Billid)
                    .Parameters.AddWithValue("pbillamount", Me.Billamount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pInvoicenumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pbillDate", Me.BillDate)
                    .Parameters.AddWithValue("pchargeid", Me.Billchargetype.chargeid)
                    .Parameters.AddWithValue("pDescription", Me.Billdescription)
                    .Parameters.AddWithValue("pBillPayByDate", Me.BillPayByDate)
                    .Parameters.AddWithValue("pQty", Me.BillQty)
                    ' With BillQty 8 and oQty 5, pQty 8 and pOldQty 5 are sent. No difference is
                    ' computed here.
                    .Parameters.AddWithValue("pOldQty", oQty)
                    .Parameters.AddWithValue("pTotalDiscount", Me.BillTotalDiscount)
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim mybills As New ArrayList
                    Dim Apurchaseorder As purchaseorder
                    Do While dr.Read
                        ' Only id, amounts, supplier, charge, invoice number and date come from
                        ' the row. The charge name comes from the "charge" column, and the charge
                        ' type is "".
                        Apurchaseorder = New purchaseorder(CInt(dr.Item("billid")),
                                                           CDec(dr.Item("billamount")),
                                                           CDec(dr.Item("billtotalpaid")),
                                                           CDec(dr.Item("billbalance")),
                                                           New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                                           New charge(CInt(dr.Item("chargeid")), dr.Item("charge"), "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing),
                                                           Nothing,
                                                           dr.Item("billinvoicenumber"),
                                                            CDate(dr.Item("billdate")), "", Nothing, 0, Nothing, 0, 0)
                        mybills.Add(Apurchaseorder)
                    Loop
                    dr.Close()
                    Return mybills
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
    ''' Creates an order from imported data, sending Billid as pOldOrderID. Besides Supplier and
    ''' user, it needs BillTo and a Request with Department, Station, Employee and ItemRequestedBy.
    ''' The returned object holds only the new order id.
    ''' </summary>
    Public Function AdditbillExcel(ByVal strID As Integer) As purchaseorder
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPurchaseOrderExcel"
                    .Parameters.Clear()
                    ' Billid goes out as pOldOrderID, so for a new order it is whatever this
                    ' object holds, 0 by default.
                    .Parameters.AddWithValue("pOldOrderID", Me.Billid)
                    .Parameters.AddWithValue("pTotalDiscount", Me.BillTotalDiscount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    ' The supplier's name, address and phone are sent as well as its id, so the
                    ' supplier object needs those fields as well as supplierid.
                    .Parameters.AddWithValue("pSupplierName", Me.Supplier.name)
                    .Parameters.AddWithValue("pSupplierAddress", Me.Supplier.address)
                    .Parameters.AddWithValue("pSupplierContacts", Me.Supplier.phone)
                    .Parameters.AddWithValue("pPoNumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pReqNumber", Me.Request.ItemRequestNumber)
                    .Parameters.AddWithValue("pOrderDate", Me.BillDate)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pDescription", Me.Billdescription)
                    ' ItemRequestDate goes out as held on the Request, with the same 01/01/0001
                    ' result if it was never set.
                    .Parameters.AddWithValue("pItemRequestdate", Me.Request.ItemRequestDate)
                    .Parameters.AddWithValue("pDeptID", Me.Request.Department.deptid)
                    .Parameters.AddWithValue("pStationID", Me.Request.Station.locationid)
                    .Parameters.AddWithValue("pEmployeeID", Me.Request.Employee.employeeid)
                    ' Employee and ItemRequestedBy are separate references on the Request, and
                    ' both are read.
                    .Parameters.AddWithValue("pRequestedByID", Me.Request.ItemRequestedBy.employeeid)
                    .Parameters.AddWithValue("pShipTo", Me.ShipTo)
                    .Parameters.AddWithValue("pStoreID", strID)
                    .Parameters.AddWithValue("pPurchaseOrderType", Me.PurchaseOrderType)
                    ' BillTo must be set, since its supplierid goes out as pBillToID. Readers fill
                    ' BillTo with the funding source.
                    .Parameters.AddWithValue("pBillToID", Me.BillTo.supplierid)
                    .Parameters.AddWithValue("pOrderamount", Me.Billamount)
                    .Parameters.AddWithValue("pOrderTaxPaid", Me.TaxPaid)
                    .Parameters.AddWithValue("pTotalLevy", Me.TotalLevy)
                    .Parameters.Add("pOrderID", MySqlDbType.Int32)
                    .Parameters("pOrderID").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    ' Only the new order id comes back. pPoNumber and the other inputs are not
                    ' read back into the result.
                    Dim Abill As New purchaseorder(CInt(.Parameters("pOrderID").Value))
                    Return Abill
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
    ''' Updates order Billid through a local command, so _cm is untouched. Supplier and user must be
    ''' set.
    ''' </summary>
    Public Function editOrder() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMainOrder"
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    .Parameters.AddWithValue("pOrderdate", Me.BillDate)
                    .Parameters.AddWithValue("pDescription", Me.Billdescription)
                    .Parameters.AddWithValue("pOrderInvoiceNumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pOrderAmount", Me.Billamount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    ' BillStatus is written as sent, so an empty status sends "".
                    .Parameters.AddWithValue("pOrderStatus", Me.BillStatus)
                    .Parameters.AddWithValue("pPurchaseOrderType", Me.PurchaseOrderType)
                    ' TaxPaid and BillTotalDiscount are read without Me., which is the same
                    ' property access as the other lines.
                    .Parameters.AddWithValue("pOrderTaxPaid", TaxPaid)
                    .Parameters.AddWithValue("pTotalLevy", Me.TotalLevy)
                    .Parameters.AddWithValue("pTotalDiscount", BillTotalDiscount)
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
        Return False
    End Function
    ''' <summary>
    ''' The SRA and waybill numbers are upper-cased before sending, so neither may be Nothing.
    ''' Billdescription goes out as the transaction remarks.
    ''' </summary>
    Public Function ReceiveOrder(ByVal waybillNo As String, ByVal ReceivedByID As Integer, ByVal StoreID As Integer, ByVal vSRANo As String) As Boolean

        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "receiveOrder"
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    .Parameters.AddWithValue("pTransactionDate", Me.BillDate)
                    .Parameters.AddWithValue("pOrderQty", Me.BillQty)
                    .Parameters.AddWithValue("pOrderAmt", Me.Billamount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pTransactionRemarks", Me.Billdescription)
                    .Parameters.AddWithValue("pReceivedByID", ReceivedByID)
                    .Parameters.AddWithValue("pStoreID", StoreID)
                    ' "sra/12" goes out as "SRA/12". A Nothing argument throws on ToUpper, before
                    ' the call is made.
                    .Parameters.AddWithValue("pSRANo", vSRANo.ToUpper)
                    .Parameters.AddWithValue("pWaybillNo", waybillNo.ToUpper)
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

        Return False
    End Function
    ''' <summary>
    ''' Receives order Billid with only date, amount, supplier and user. No quantity, store or SRA
    ''' number is sent.
    ''' </summary>
    Public Function ReceivePastOrder() As Boolean

        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Only five values go out.
                    .CommandText = "receivePastOrder"
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    .Parameters.AddWithValue("pTransactionDate", Me.BillDate)
                    .Parameters.AddWithValue("pOrderAmt", Me.Billamount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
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

        Return False
    End Function
    ''' <summary>
    ''' cheque must be set, since its Number is read. BillCurrency, Supplier and user must be set
    ''' too.
    ''' </summary>
    Public Function editbill(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String) As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editMainBill"
                    .Parameters.AddWithValue("pBillID", Me.Billid)
                    .Parameters.AddWithValue("pbilldate", Me.BillDate)
                    .Parameters.AddWithValue("pDescription", Me.Billdescription)
                    .Parameters.AddWithValue("pBillInvoiceNumber", Me.BillInvoicenumber)
                    .Parameters.AddWithValue("pBillAmount", Me.Billamount)
                    .Parameters.AddWithValue("pSupplierID", Me.Supplier.supplierid)
                    ' cheque.Number is read here and not an argument. The order overloads of this
                    ' class take no cheque at all.
                    .Parameters.AddWithValue("pChequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    ' BillStatus is sent as is, so a status read from a bill list is written back
                    ' unchanged unless the caller changes it.
                    .Parameters.AddWithValue("pBillStatus", BillStatus)
                    .Parameters.AddWithValue("pCurrencyID", Me.BillCurrency.freightcurrencyid)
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

        Return False
    End Function
    Public Function billAnalysis(ByVal agentid As Integer, ByVal hseid As Integer) As purchaseorder
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "billanalysis"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pagentid", agentid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.Add("billtotalamountpaid", MySqlDbType.Decimal)
                    .Parameters("billtotalamountpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output
                    .Parameters.Add("?agentprofit", MySqlDbType.Decimal)
                    .Parameters("?agentprofit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalchargebilltotalpaid", MySqlDbType.Decimal)
                    .Parameters("totalchargebilltotalpaid").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output
                    Dim mylist As New ArrayList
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
    Public Function selectbillbyid(ByVal mySupplier As String, ByVal omid As Integer, ByVal invDate As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectSupplierbill"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.Clear()
                    ' The inner With works on _cm.Parameters, so these three calls add the
                    ' supplier, project id and invoice date to the shared command.
                    With .Parameters
                        .AddWithValue("pSupplier", mySupplier)
                        .AddWithValue("pprojectid", omid)
                        .AddWithValue("pInvoiceDate", invDate)
                    End With
                    Dim mybillList As New ArrayList
                    Dim dr As MySqlDataReader
                    Dim thebill As purchaseorder
                    dr = .ExecuteReader
                    Do While dr.Read
                        thebill = New purchaseorder(CInt(dr.Item("billid")),
                                               CDec(dr.Item("billbalance")),
                                               CDec(dr.Item("billamount")),
                                                CDec(dr.Item("Supplier")), Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0)
                        mybillList.Add(thebill)
                    Loop
                    dr.Close()
                    Return mybillList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    Public Function selectbillbyid() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectPettyCashBill"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.Clear()
                    With .Parameters
                        ' Billchargetype must be set, and its chargeid is sent under the name
                        ' pbillid.
                        .AddWithValue("pbillid", Billchargetype.chargeid)
                    End With
                    Dim mybillList As New ArrayList
                    Dim dr As MySqlDataReader
                    Dim thebill As purchaseorder
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' The charge is built with id 0 and only chargename, and the invoice
                        ' number is "". The date comes from billdate through CDate.
                        thebill = New purchaseorder(CInt(dr.Item("billid")),
                                               CDec(dr.Item("billamount")),
                                               CDec(dr.Item("billtotalpaid")),
                                               CDec(dr.Item("billbalance")), New supplier(0, dr.Item("SupplierName"), "", "", "", "", "", "", "", 0, ""),
                                               New charge(0, dr.Item("chargename"), "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing), Nothing, "", CDate(dr.Item("billdate")))
                        mybillList.Add(thebill)
                    Loop
                    dr.Close()
                    Return mybillList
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
    ''' Returns 1 on success and 0 when an error was shown. When connect() returns False, it reaches
    ''' End Function and returns 0, the Integer default.
    ''' </summary>
    Public Function deletebill() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletePurchaseOrder"
                    .Parameters.Clear()
                    ' Only Billid is sent.
                    .Parameters.AddWithValue("pOrderID", Me.Billid)
                    .ExecuteNonQuery()
                    ' 1 is returned as soon as ExecuteNonQuery returns, without looking at the
                    ' affected-row count.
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
    ''' Calls the same procedure as deletebill and has the same return values.
    ''' </summary>
    Public Function deleteOrder() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletePurchaseOrder"
                    .Parameters.Clear()
                    ' The procedure is the same as in deletebill.
                    .Parameters.AddWithValue("pOrderid", Me.Billid)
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
    ''' Reads four counts from output parameters. The list order is pending orders, approved orders,
    ''' pending bills, approved bills, which is not the order the parameters are declared in, and
    ''' callers index the list by position. Each entry is the raw Object value of its parameter.
    ''' </summary>
    Public Function PendingPurchaseOrders() As ArrayList

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingPurchaseOrdersBills"
                    .Parameters.Clear()
                    ' All four outputs are typed Int32.
                    .Parameters.Add("approvedOrders", MySqlDbType.Int32)
                    .Parameters("approvedOrders").Direction = ParameterDirection.Output
                    .Parameters.Add("pendingOrders", MySqlDbType.Int32)
                    .Parameters("pendingOrders").Direction = ParameterDirection.Output
                    .Parameters.Add("approvedBills", MySqlDbType.Int32)
                    .Parameters("approvedBills").Direction = ParameterDirection.Output
                    .Parameters.Add("pendingBills", MySqlDbType.Int32)
                    .Parameters("pendingBills").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()
                    Dim myList As New ArrayList
                    ' If the procedure sets approvedOrders to 4 and pendingOrders to 7, the list
                    ' starts 7, 4, so index 0 is always the pending order count.
                    myList.Add(.Parameters("pendingOrders").Value)
                    myList.Add(.Parameters("approvedOrders").Value)
                    myList.Add(.Parameters("pendingBills").Value)
                    myList.Add(.Parameters("approvedBills").Value)
                    Return myList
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
