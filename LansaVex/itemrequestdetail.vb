' Represents one line of an item request and moves it to and from a MySQL database through stored
' procedures. Properties hold the line's product, quantities, store, receipt and project data.
' Each database method copies some of them into named parameters and runs one procedure on _cn
' once connect() returns True. It then closes the connection in Finally. Select methods build a
' new itemrequestdetail or itemrequest per row, with mostly empty arguments, so returned objects
' carry only the columns that procedure reads. Exceptions are shown in a message box and turned
' into False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Serializable lets instances go through .NET serialization; that only succeeds if the object
''' types held in the fields (itemrequest, productItem, LogBook, supplier, location, employee) are
''' serializable as well.
''' </summary>
<Serializable()> _
Public Class itemrequestdetail
    Private _itemrequestdetailid As Integer
    Private _chargeamount As Decimal
    ''' <summary>
    ''' Parent request of this line; nearly every database method reads its ItemRequestid, so it
    ''' must be set before those calls or they fail with a NullReferenceException that the Catch
    ''' reports.
    ''' </summary>
    Private _itemrequest As itemrequest
    ''' <summary>
    ''' Exposed as mycharge; its ProductItemid is the product key sent by the add, edit, supply,
    ''' confirm and check calls.
    ''' </summary>
    Private _charge As productItem
    Private _tax As Decimal
    ''' <summary>
    ''' Neither _itemrequestable nor _paid is set by the constructor, so both start False; only
    ''' edititemrequestdetail sends itemrequestable to the database.
    ''' </summary>
    Private _itemrequestable As Boolean
    Private _paid As Boolean
    Private _flagInfo As String
    Private _status As String
    Private _qty As Integer
    ''' <summary>
    ''' The four quantity fields are independent counters: issued, still to issue, in stock and to
    ''' bid. Most select methods fill only one or two of them and leave the rest at 0.
    ''' </summary>
    Private _QtyIssued As Integer
    Private _QtyToIssue As Integer
    Private _QtyInStock As Integer
    Private _QtyToBid As Integer
    Private _costPrice As Decimal
    Private _approved As Boolean
    ''' <summary>
    ''' Backing field of the logbook property; additemrequestdetail1 sends its LogID as pProjectID.
    ''' </summary>
    Private _project As LogBook
    'Vendor selection maybe
    Private _vendor As supplier
    ''' <summary>
    ''' Date is a value type, so a Nothing passed for any of the date fields becomes Date.MinValue
    ''' rather than an empty value.
    ''' </summary>
    Private _NeededByDate As Date
    Private _ItemStatus As String
    Private _Store As location
    ''' <summary>
    ''' SupplyItemDetail sends this value as the pSRANo parameter.
    ''' </summary>
    Private _WayBillRef As String
    Private _WorksOrderNo As String
    Private _TransactionDate As Date
    Private _TransactionRemarks As String
    ''' <summary>
    ''' Must be set before SupplyItemDetail, which reads its employeeid.
    ''' </summary>
    Private _ReceivedBy As employee
    Private _ReceivedDate As Date

    ''' <summary>
    ''' Property name and backing field differ: logbook reads and writes _project.
    ''' </summary>
    Public Property logbook() As LogBook
        Get
            Return _project
        End Get
        Set(ByVal Value As LogBook)
            _project = Value
        End Set
    End Property
    Public Property Approved() As Boolean
        Get
            Return _approved
        End Get
        Set(ByVal Value As Boolean)
            _approved = Value
        End Set
    End Property
    ''' <summary>
    ''' Both directions upper-case the text, so "open" is stored and returned as "OPEN"; a Nothing
    ''' value, or reading before any assignment, throws because ToUpper is called on Nothing.
    ''' </summary>
    Public Property Status() As String
        Get
            Return _status.ToUpper
        End Get
        Set(ByVal Value As String)
            _status = Value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Creates a new LansaVex.AmountInWords on every read and passes the whole-number Qty to its
    ''' Words_Money method, returning that method's text.
    ''' </summary>
    Public ReadOnly Property QtyInWords() As String
        Get
            Dim toWords As New LansaVex.AmountInWords

            Return toWords.Words_Money(Qty)
        End Get
    End Property
    ''' <summary>
    ''' Same as QtyInWords but converts QtyToBid.
    ''' </summary>
    Public ReadOnly Property QtyToBidInWords() As String
        Get
            Dim toWords As New LansaVex.AmountInWords

            Return toWords.Words_Money(QtyToBid)
        End Get
    End Property
    ''' <summary>
    ''' Upper-cased on both get and set like Status, with the same requirement that the value is not
    ''' Nothing.
    ''' </summary>
    Public Property FlagInfo() As String
        Get
            Return _flagInfo.ToUpper
        End Get
        Set(ByVal Value As String)
            _flagInfo = Value.ToUpper
        End Set
    End Property
    Public Property itemrequestable() As Boolean
        Get
            Return _itemrequestable
        End Get
        Set(ByVal Value As Boolean)
            _itemrequestable = Value
        End Set
    End Property
    Public Property Paid() As Boolean
        Get
            Return _paid
        End Get
        Set(ByVal Value As Boolean)
            _paid = Value
        End Set
    End Property
    Public Property itemrequestdetailid() As Integer
        Get
            Return _itemrequestdetailid
        End Get
        Set(ByVal Value As Integer)
            _itemrequestdetailid = Value
        End Set
    End Property
    ''' <summary>
    ''' The product of this line, stored in _charge; edititemrequestdetail also needs its taxTable
    ''' to be set.
    ''' </summary>
    Public Property mycharge() As productItem
        Get
            Return _charge
        End Get
        Set(ByVal Value As productItem)
            _charge = Value
        End Set
    End Property

    Public Property chargeamount() As Decimal
        Get
            Return _chargeamount
        End Get
        Set(ByVal Value As Decimal)
            _chargeamount = Value
        End Set
    End Property
    Public Property Qty() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal Value As Integer)
            _qty = Value
        End Set
    End Property
    Public Property CostPrice() As Decimal
        Get
            Return _costPrice
        End Get
        Set(ByVal Value As Decimal)
            _costPrice = Value
        End Set
    End Property
    Public Property itemrequest() As itemrequest
        Get
            Return _itemrequest
        End Get
        Set(ByVal Value As itemrequest)
            _itemrequest = Value
        End Set
    End Property
    Public Property Tax() As Decimal
        Get
            Return _tax
        End Get
        Set(ByVal Value As Decimal)
            _tax = Value
        End Set
    End Property
    Public Property NeededByDate As Date
        Get
            Return _NeededByDate
        End Get
        Set(value As Date)
            _NeededByDate = value
        End Set
    End Property
    Public Property ItemStatus As String
        Get
            Return _ItemStatus
        End Get
        Set(value As String)
            _ItemStatus = value
        End Set
    End Property
    Public Property Store As location
        Get
            Return _Store
        End Get
        Set(value As location)
            _Store = value
        End Set
    End Property
    Public Property WayBillRef As String
        Get
            Return _WayBillRef
        End Get
        Set(value As String)
            _WayBillRef = value
        End Set
    End Property
    Public Property WorksOrderNo As String
        Get
            Return _WorksOrderNo
        End Get
        Set(value As String)
            _WorksOrderNo = value
        End Set
    End Property
    Public Property TransactionDate As Date
        Get
            Return _TransactionDate
        End Get
        Set(value As Date)
            _TransactionDate = value
        End Set
    End Property
    Public Property TransactionRemarks As String
        Get
            Return _TransactionRemarks
        End Get
        Set(value As String)
            _TransactionRemarks = value
        End Set
    End Property
    Public Property ReceivedBy As employee
        Get
            Return _ReceivedBy
        End Get
        Set(value As employee)
            _ReceivedBy = value
        End Set
    End Property
    Public Property ReceivedDate As Date
        Get
            Return _ReceivedDate
        End Get
        Set(value As Date)
            _ReceivedDate = value
        End Set
    End Property
    Public Property QtyIssued As Integer
        Get
            Return _QtyIssued
        End Get
        Set(value As Integer)
            _QtyIssued = value
        End Set
    End Property
    Public Property QtyInStock As Integer
        Get
            Return _QtyInStock
        End Get
        Set(value As Integer)
            _QtyInStock = value
        End Set
    End Property
    Public Property QtyToBid As Integer
        Get
            Return _QtyToBid
        End Get
        Set(value As Integer)
            _QtyToBid = value
        End Set
    End Property
    Public Property QtyToIssue As Integer
        Get
            Return _QtyToIssue
        End Get
        Set(value As Integer)
            _QtyToIssue = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so the select methods call it positionally with 24 values and
    ''' fill only the slots their procedure returns. A Nothing given for a numeric slot becomes 0
    ''' and for a Date slot Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal pitemrequestdetailid As Integer = 0, Optional ByVal pchargeamount As Decimal = 0, _
                   Optional ByVal pitemrequest As itemrequest = Nothing, Optional ByVal pcharge As productItem = Nothing, Optional ByVal pTax As Decimal = 0, _
                   Optional ByVal pFlagInfo As String = "", Optional ByVal pStatus As String = "", Optional ByVal pQty As Integer = 0, Optional ByVal pCostPrice As Decimal = 0, _
                   Optional ByVal pApproved As Boolean = False, Optional ByVal pProject As LogBook = Nothing, _
                   Optional ByVal pNeededByDate As Date = Nothing, Optional ByVal pItemStatus As String = "", Optional ByVal pStore As location = Nothing, _
                   Optional ByVal pWayBillRef As String = "", Optional ByVal pWorksOrderNo As String = "", Optional ByVal pTransactionDate As Date = Nothing, _
                   Optional ByVal pTransactionRemarks As String = "", Optional ByVal pReceivedBy As employee = Nothing, Optional ByVal pReceivedDate As Date = Nothing, _
                   Optional ByVal pQtyIssued As Integer = 0, Optional ByVal pQtyToBid As Integer = 0, Optional ByVal pQtyInStock As Integer = 0, Optional ByVal pQtyToIssue As Integer = 0)
        ' The first four values go straight into fields; the rest pass through property setters,
        ' so Status and FlagInfo are upper-cased here and a Nothing for either throws.
        _itemrequestdetailid = pitemrequestdetailid
        _chargeamount = pchargeamount
        _itemrequest = pitemrequest
        _charge = pcharge
        Tax = pTax
        FlagInfo = pFlagInfo
        Status = pStatus


        CostPrice = pCostPrice
        Qty = pQty
        QtyIssued = pQtyIssued
        Approved = pApproved
        logbook = pProject
        NeededByDate = pNeededByDate
        ItemStatus = pItemStatus
        Store = pStore
        WayBillRef = pWayBillRef
        WorksOrderNo = pWorksOrderNo
        TransactionDate = pTransactionDate
        TransactionRemarks = pTransactionRemarks
        ReceivedBy = pReceivedBy
        ReceivedDate = pReceivedDate
        QtyToBid = pQtyToBid
        QtyInStock = pQtyInStock
        QtyToIssue = pQtyToIssue
    End Sub

    ''' <summary>
    ''' Inserts this line through additemrequestDetail using the product, amount, parent request,
    ''' status, project, quantity and cost price. It returns True once the procedure has run.
    ''' </summary>
    Public Function additemrequestdetail1() As Boolean
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mycom As New MySqlCommand
        Try
            ' When connect() returns False no command runs and the function ends with its default
            ' result, False.
            If connect() Then

                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "additemrequestDetail"
                    ' mycharge, itemrequest and logbook must all be set; any of them being Nothing
                    ' raises a NullReferenceException, which the Catch turns into a message box
                    ' and False.
                    .Parameters.AddWithValue("pproductitemid", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pitemrequestid", itemrequest.ItemRequestid)
                    .Parameters.AddWithValue("pStatus", Status)
                    .Parameters.AddWithValue("pProjectID", logbook.LogID)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return above, so the connection is closed on success and
            ' on exception. The IsNot Nothing test covers an exception raised before .Connection
            ' was assigned.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        mycom.Cancel()
    End Function
    ''' <summary>
    ''' Calls addItemRequestDetail with both the current request id and oldReqID plus this line's
    ''' id, product, works order number and quantity, so the procedure receives the old and current
    ''' request numbers together.
    ''' </summary>
    Public Function addItemRequestDetail(ByVal oldReqID As Integer) As Boolean
        'used for recovery
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mycom As New MySqlCommand
        Try
            If connect() Then

                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addItemRequestDetail"
                    .Parameters.AddWithValue("pproductitemid", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pItemRequestID", itemrequest.ItemRequestid)
                    .Parameters.AddWithValue("pItemRequestDetailID", itemrequestdetailid)
                    .Parameters.AddWithValue("pOldReqID", oldReqID)
                    .Parameters.AddWithValue("pWorksOrderNo", WorksOrderNo)
                    .Parameters.AddWithValue("pQty", Qty)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        mycom.Cancel()
    End Function

    ''' <summary>
    ''' Updates the stored line identified by itemrequestdetailid with the current product, tax
    ''' table, amount, tax, itemrequestable flag, quantity and cost price.
    ''' </summary>
    Public Function edititemrequestdetail() As Boolean
        Dim tInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mycom As New MySqlCommand
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edititemrequestdetail"
                    .Parameters.AddWithValue("pproductitemid", mycharge.ProductItemid)
                    ' Requires mycharge.taxTable to be non-Nothing; a product loaded without a tax
                    ' table makes this call fail into the Catch.
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pitemrequestdetailid", itemrequestdetailid)
                    .Parameters.AddWithValue("ptax", Tax)
                    .Parameters.AddWithValue("pitemrequestable", itemrequestable)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pCostPrice", CostPrice)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        mycom.Cancel()
    End Function
    ''' <summary>
    ''' Records supply against this line by running SupplyMetByRequestItemDetail with QtyToIssue as
    ''' the issued quantity and QtyToBid alongside it. It also sends the receiving employee, the
    ''' store and the waybill reference.
    ''' </summary>
    Public Function SupplyItemDetail() As Boolean
        Dim mycom As New MySqlCommand
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SupplyMetByRequestItemDetail"
                    .Parameters.AddWithValue("pRequestID", itemrequest.ItemRequestid)
                    ' The transaction date is taken from the parent request's ItemRequestDate, not
                    ' from this object's TransactionDate property.
                    .Parameters.AddWithValue("pTransactionDate", itemrequest.ItemRequestDate)
                    .Parameters.AddWithValue("pItemQty", QtyToIssue)
                    .Parameters.AddWithValue("pproductitemid", mycharge.ProductItemid)
                    .Parameters.AddWithValue("pQtyToBid", QtyToBid)
                    ' itemrequest.user, ReceivedBy and Store must all be set; any Nothing among
                    ' them ends in the Catch with False.
                    .Parameters.AddWithValue("puserid", itemrequest.user.userid)

                    .Parameters.AddWithValue("pSRANo", WayBillRef)
                    .Parameters.AddWithValue("pReceivedByID", ReceivedBy.employeeid)
                    .Parameters.AddWithValue("pStoreID", Store.locationid)

                    .Parameters.AddWithValue("pItemDetailID", itemrequestdetailid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Parameters are cleared before the connection is closed and the command disposed.
            mycom.Parameters.Clear()
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs ConfirmItemDetail for this line, sending QtyToBid as pBidQty together with the request,
    ''' product and the request's user id.
    ''' </summary>
    Public Function ConfirmItemDetail() As Boolean
        Dim mycom As New MySqlCommand
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ConfirmItemDetail"
                    .Parameters.AddWithValue("pRequestID", itemrequest.ItemRequestid)
                    .Parameters.AddWithValue("pBidQty", QtyToBid)
                    .Parameters.AddWithValue("pproductitemid", mycharge.ProductItemid)
                    .Parameters.AddWithValue("puserid", itemrequest.user.userid)
                    .Parameters.AddWithValue("pItemDetailID", itemrequestdetailid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            mycom.Parameters.Clear()
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends only itemrequestdetailid, so no other property needs to be set before this call.
    ''' </summary>
    Public Function itemrequestInvoiced() As Boolean
        Dim mycom As New MySqlCommand
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "itemrequestInvoiced"
                    .Parameters.AddWithValue("pitemrequestdetailID", itemrequestdetailid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        mycom.Cancel()
    End Function

    ''' <summary>
    ''' Sends only the line id; the parameter name pitemrequestsdetailid is kept exactly as written
    ''' because stored-procedure parameters are matched by name.
    ''' </summary>
    Public Function Approveitemrequest() As Boolean
        Dim mycom As New MySqlCommand
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Approveitemrequest"
                    .Parameters.AddWithValue("pitemrequestsdetailid", itemrequestdetailid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads the lines of the current request through selectitemrequestRequestdetails. It returns
    ''' an empty list when there are no rows and Nothing on connect failure or exception.
    ''' </summary>
    Public Function selectitemrequestRequestdetail() As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectitemrequestRequestdetails"
                    .Parameters.AddWithValue("pitemrequestID", itemrequest.ItemRequestid)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        ' Each row becomes a line with id, amount, tax, RequestStatus (upper-cased
                        ' by the Status setter), itemrequestQty as Qty and itemrequestCostPrice as
                        ' CostPrice. The parent request carries only its id, and the product
                        ' carries projectproductitemid, chargename, chargetype and a taxtable. A
                        ' NULL in any read column cannot convert and sends the whole call to the
                        ' Catch.
                        detail = New itemrequestdetail(myread.Item("itemrequestdetailid"), myread.Item("chargeamount"), New itemrequest(myread.Item("itemrequestid"), 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), New productItem(myread.Item("projectproductitemid"), myread.Item("chargename"), myread.Item("chargetype"), New taxtable(myread.Item("taxtableID"), "", Nothing), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing), myread.Item("Tax"), "", myread.Item("RequestStatus"), myread.Item("itemrequestQty"), myread.Item("itemrequestCostPrice"), False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                        clist.Add(detail)
                    Loop
                    ' The reader is closed before returning so that Finally can then close the
                    ' connection it used.
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the lines of the request being bid on; chargeamount, tax and cost price come back as 0
    ''' because Nothing is passed for them.
    ''' </summary>
    Public Function selectRequestBidItems() As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectRequestBidItems"
                    .Parameters.AddWithValue("prequestID", itemrequest.ItemRequestid)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        ' QtyRequested goes into the Qty slot (8th argument) and QtyToBid into the
                        ' 22nd; QtyIssued, QtyInStock and QtyToIssue are fixed at 0.
                        detail = New itemrequestdetail(myread.Item("itemrequestdetailid"), Nothing, _
                               New itemrequest(myread.Item("itemrequestid"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), _
                               New productItem(myread.Item("productitemid"), myread.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing), _
                               Nothing, "", "", myread.Item("QtyRequested"), Nothing, False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, _
                               0, myread.Item("QtyToBid"), 0, 0)
                        clist.Add(detail)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row shape as selectitemrequestRequestdetail but from selectitemrequestdetails, using
    ''' the Description column as the product name and leaving Status and Tax empty.
    ''' </summary>
    Public Function selectitemrequestdetailByitemrequest() As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectitemrequestdetails"
                    .Parameters.AddWithValue("pitemrequestID", itemrequest.ItemRequestid)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        ' Product here has no tax table (Nothing), so objects from this list
                        ' cannot be passed straight to edititemrequestdetail.
                        detail = New itemrequestdetail(myread.Item("itemrequestdetailid"), myread.Item("chargeamount"), New itemrequest(myread.Item("itemrequestid"), 0, 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), New productItem(myread.Item("productitemid"), myread.Item("Description"), myread.Item("chargetype"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing), 0, "", "", myread.Item("itemrequestQty"), myread.Item("itemrequestCostPrice"), False, Nothing, Nothing, "", Nothing, "", "", Nothing, "", Nothing, Nothing, 0, 0, 0, 0)
                        clist.Add(detail)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the itemrequestExist value reported for this product by checkitemrequestCharge.
    ''' </summary>
    Public Function checkitemrequestCharge() As Integer
        Dim myread As MySqlDataReader
        Dim myint As Integer
        Dim mycom As New MySqlCommand
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkitemrequestCharge"
                    .Parameters.AddWithValue("pproductitemid", mycharge.ProductItemid)
                    myread = .ExecuteReader
                    ' Every row overwrites myint, so only the last row's value is returned; with
                    ' no rows the result stays 0.
                    Do While myread.Read
                        myint = myread.Item("itemrequestExist")
                    Loop
                    myread.Close()
                    Return myint
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing converts to 0 for an Integer result, so an exception and an empty result
            ' both return 0.
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads the lines of the current request with requested and issued quantities and the works
    ''' order number. The unitMeasure column is wrapped in a chargeunitmeasure on the product.
    ''' </summary>
    Public Function selectItemRequestDetails() As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemRequestDetails"
                    .Parameters.AddWithValue("pItemRequestID", itemrequest.ItemRequestid)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        ' QtyRequested fills Qty, WorksOrderNo fills the 16th slot and QtyIssued
                        ' the 21st; amount, tax and cost price are 0.
                        detail = New itemrequestdetail(myread.Item("ItemRequestDetailID"), Nothing, _
                               New itemrequest(myread.Item("ItemRequestID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), _
                               New productItem(myread.Item("productitemid"), myread.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, New chargeunitmeasure(myread.Item("unitMeasure"), ""), Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing), _
                               Nothing, "", "", myread.Item("QtyRequested"), Nothing, False, Nothing, Nothing, "", Nothing, "", myread.Item("WorksOrderNo"), Nothing, "", Nothing, Nothing, _
                               myread.Item("QtyIssued"), 0, 0, 0)
                        clist.Add(detail)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the same objects as selectItemRequestDetails but from selectItemRequestDetailsNew and
    ''' without a unit measure on the product.
    ''' </summary>
    Public Function selectItemRequestDetailsNew() As ArrayList
        'Modified for new requests , not using received by and sra number
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemRequestDetailsNew"
                    .Parameters.AddWithValue("pItemRequestID", itemrequest.ItemRequestid)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        detail = New itemrequestdetail(myread.Item("ItemRequestDetailID"), Nothing, _
                               New itemrequest(myread.Item("ItemRequestID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), _
                               New productItem(myread.Item("productitemid"), myread.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing), _
                               Nothing, "", "", myread.Item("QtyRequested"), Nothing, False, Nothing, Nothing, "", Nothing, "", myread.Item("WorksOrderNo"), Nothing, "", Nothing, Nothing, _
                               myread.Item("QtyIssued"), 0, 0, 0)
                        clist.Add(detail)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Like selectItemRequestDetails but filtered by vStoreID as well as the current request.
    ''' </summary>
    Public Function selectItemRequestDetailsByStoreID(vStoreID As Integer) As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemRequestDetailsByStoreID"
                    .Parameters.AddWithValue("pItemRequestID", itemrequest.ItemRequestid)
                    .Parameters.AddWithValue("pStoreID", vStoreID)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        ' The StoreQty column is carried on the product inside a new inventory
                        ' object rather than in any quantity property of this line.
                        detail = New itemrequestdetail(myread.Item("ItemRequestDetailID"), Nothing, _
                               New itemrequest(myread.Item("ItemRequestID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), _
                               New productItem(myread.Item("productitemid"), myread.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", _
                                               New inventory(0, Nothing, myread.Item("StoreQty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Nothing, 0, 0), _
                                               False, Nothing, "", Nothing), _
                               Nothing, "", "", myread.Item("QtyRequested"), Nothing, False, Nothing, Nothing, "", Nothing, "", myread.Item("WorksOrderNo"), Nothing, "", Nothing, Nothing, _
                               myread.Item("QtyIssued"), 0, 0, 0)
                        clist.Add(detail)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The fullest load of a request's lines: besides requested and issued quantities it also fills
    ''' QtyToBid, QtyInStock and QtyToIssue, plus StoreQty on the product's inventory.
    ''' </summary>
    Public Function selectItemRequestDetailsStock() As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemRequestDetailsStock"
                    .Parameters.AddWithValue("pItemRequestID", itemrequest.ItemRequestid)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim detail As itemrequestdetail
                    Do While myread.Read

                        ' The four quantity columns map to the last four constructor slots in the
                        ' order issued, to bid, in stock, to issue.
                        detail = New itemrequestdetail(myread.Item("ItemRequestDetailID"), Nothing, _
                               New itemrequest(myread.Item("ItemRequestID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), _
                               New productItem(myread.Item("productitemid"), myread.Item("chargename"), "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", _
                                               New inventory(0, Nothing, myread.Item("StoreQty"), Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Nothing, 0, 0), _
                                               False, Nothing, "", Nothing), _
                               Nothing, "", "", myread.Item("QtyRequested"), Nothing, False, Nothing, Nothing, "", Nothing, "", myread.Item("WorksOrderNo"), Nothing, "", Nothing, Nothing, _
                               myread.Item("QtyIssued"), myread.Item("QtyToBid"), myread.Item("QtyInStock"), myread.Item("QtyToIssue"))
                        clist.Add(detail)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function

        ''' <summary>
        ''' Takes no parameters and returns itemrequest objects, not itemrequestdetail objects, one
        ''' per row of selectpackageitemrequest.
        ''' </summary>
        Public Function selectpackageitemrequest() As ArrayList
            Dim mycom As New MySqlCommand
            Dim myread As MySqlDataReader
            Try
                If connect() Then
                    With mycom
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "selectpackageitemrequest"
                        myread = .ExecuteReader
                        Dim clist As ArrayList = New ArrayList
                        Dim request As itemrequest
                        Do While myread.Read
                            ' Seven columns, including norrarix.norrarixid and clientid, fill the
                            ' first seven itemrequest constructor slots; the remaining slots are
                            ' fixed empty values.
                            request = New itemrequest(myread.Item("itemrequestdetailid"), myread.Item("chargedescription"), myread.Item("chargeamount"), myread.Item("norrarix.norrarixid"), myread.Item("clientid"), myread.Item("chargetax"), myread.Item("chargetype"), "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
                            clist.Add(request)

                        Loop
                        myread.Close()
                        Return clist
                    End With
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return Nothing
            Finally
                If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
                mycom.Dispose()
            End Try
            Return Nothing
        End Function
    ''' <summary>
    ''' Runs selectitemrequestListbyInterval with the two dates as pdate1 and pdate2.
    ''' </summary>
    Public Function selectitemrequestList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim mycom As New MySqlCommand
        Dim myread As MySqlDataReader
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectitemrequestListbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    myread = .ExecuteReader
                    Dim clist As ArrayList = New ArrayList
                    Dim request As itemrequest
                    Do While myread.Read
                        ' No column is read; each row adds an itemrequest built from fixed values,
                        ' so only the list's length reflects the rows returned.
                        request = New itemrequest(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, Nothing, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
                        clist.Add(request)
                    Loop
                    myread.Close()
                    Return clist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes this line by itemrequestdetailid. It returns 1 once the procedure runs, whatever
    ''' number of rows it affected, and 0 on exception or when connect() fails.
    ''' </summary>
    Public Function deleteitemrequestDetail() As Integer
        Dim mycom As New MySqlCommand
        Dim count As Integer
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteitemrequestdetail"
                    .Parameters.AddWithValue("pitemrequestdetailid", itemrequestdetailid)
                    .ExecuteNonQuery()
                    count = 1
                    Return count
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs ReturnProduct for this line with Qty as the returned quantity, rDate as pDatePaid and
    ''' userID. It returns 1 on completion and 0 otherwise.
    ''' </summary>
    Public Function ReturnProduct(rDate As Date, userID As Integer) As Integer
        Dim mycom As New MySqlCommand
        Dim count As Integer
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReturnProduct"
                    .Parameters.AddWithValue("pitemrequestdetailid", itemrequestdetailid)
                    .Parameters.AddWithValue("pReturnQty", Qty)
                    .Parameters.AddWithValue("pDatePaid", rDate)

                    .Parameters.AddWithValue("pUserID", userID)
                    .ExecuteNonQuery()
                    count = 1
                    Return count
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends this object's itemrequestdetailid as pOrderdetailid to deleteOrderDetail; results
    ''' follow the same 1/0 rule as deleteitemrequestDetail.
    ''' </summary>
    Public Function deleteOrderDetail() As Integer
        Dim mycom As New MySqlCommand
        Dim count As Integer
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteOrderDetail"
                    .Parameters.AddWithValue("pOrderdetailid", itemrequestdetailid)
                    .ExecuteNonQuery()
                    count = 1
                    Return count
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as deleteitemrequestDetail but runs deleteitemrequestRequestdetail; it returns
    ''' 1 after the call and 0 on exception or connect failure.
    ''' </summary>
    Public Function deleteitemrequestRequestDetail() As Integer
        Dim mycom As New MySqlCommand
        Dim count As Integer
        Try
            If connect() Then
                With mycom
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteitemrequestRequestdetail"
                    .Parameters.AddWithValue("pitemrequestdetailid", itemrequestdetailid)
                    .ExecuteNonQuery()
                    count = 1
                    Return count
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Function


End Class
