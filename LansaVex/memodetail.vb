' Holds one memo line (a charge with its amount, tax, quantity, cost price, vendor and status
' flags) and moves it to and from MySQL through stored procedures. Callers fill the properties,
' either directly or through the constructor, and then call one action method. Each database
' method calls connect() and, only when it returns True, binds properties as named parameters on a
' command tied to _cn and runs one procedure. Any exception is shown in a message box and turned
' into False, 0 or Nothing. The select methods turn each result row into new memodetail objects
' with nested memo, charge, project, taxtable, account and shippingagent objects.
Imports MySql.Data.MySqlClient

''' <summary>
''' Marks the class for runtime serialization. Serializing an instance also walks the memo, charge
''' and shippingagent it references, so those types must be serializable as well.
''' </summary>
<Serializable()>
Public Class memodetail
    Private _memodetailid As Integer
    Private _projectchargeamount As Decimal
    Private _memo As memo
    Private _charge As charge
    Private _chargeDescription As String
    Private _tax As Decimal
    Private _billable As Boolean
    Private _paid As Boolean
    ''' <summary>
    ''' Stored in upper case because the FlagInfo setter converts it. It stays Nothing until the
    ''' constructor or the setter assigns it.
    ''' </summary>
    Private _flagInfo As String
    ''' <summary>
    ''' Stored in upper case because the Status setter converts it. It has the same
    ''' Nothing-until-assigned rule as _flagInfo.
    ''' </summary>
    Private _status As String
    Private _qty As Decimal
    Private _costPrice As Decimal
    ''' <summary>
    ''' The vendor, kept as a shippingagent. Only its shippingagentid is sent to the database, and
    ''' loaded rows also fill its name.
    ''' </summary>
    Private _vendor As shippingagent
    Private _Approved As Boolean
    Private _transactionNo As Decimal
    Private _whtax As Decimal
    Public Property ChargeDescription() As String
        Get
            Return _chargeDescription
        End Get

        Set(ByVal value As String)
            _chargeDescription = value
        End Set
    End Property
    Public Property Whtax() As Decimal
        Get
            Return _whtax
        End Get

        Set(ByVal value As Decimal)
            _whtax = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes _Approved. Every select method in this class passes False for it, so loaded
    ''' rows never come back approved, whatever the database holds.
    ''' </summary>
    Public Property Aproved() As Boolean
        Get
            Return _Approved
        End Get

        Set(ByVal value As Boolean)
            _Approved = value
        End Set
    End Property
    ''' <summary>
    ''' Several methods read Vendor.shippingagentid: the add, approve, withholding-tax and
    ''' by-project-by-date methods. For those calls this property must not be Nothing, or the access
    ''' throws inside the Try and the call fails.
    ''' </summary>
    Public Property Vendor() As shippingagent
        Get
            Return _vendor
        End Get

        Set(ByVal value As shippingagent)
            _vendor = value
        End Set
    End Property
    Public Property transactionNo() As Decimal
        Get
            Return _transactionNo
        End Get

        Set(ByVal value As Decimal)
            _transactionNo = value
        End Set
    End Property
    ''' <summary>
    ''' Both accessors call ToUpper, so assigning Nothing or reading while _status is Nothing throws
    ''' a NullReferenceException. The constructor's default of "" keeps a newly built object
    ''' readable.
    ''' </summary>
    Public Property Status() As String
        Get
            Return _status.ToUpper
        End Get

        Set(ByVal value As String)
            _status = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Works the same way as Status: a value such as "late" is stored and returned as "LATE", and
    ''' Nothing is not accepted.
    ''' </summary>
    Public Property FlagInfo() As String
        Get
            Return _flagInfo.ToUpper
        End Get
        Set(ByVal value As String)
            _flagInfo = value.ToUpper
        End Set
    End Property
    Public Property Billable() As Boolean
        Get
            Return _billable
        End Get
        Set(ByVal value As Boolean)
            _billable = value
        End Set
    End Property
    Public Property Paid() As Boolean
        Get
            Return _paid
        End Get
        Set(ByVal value As Boolean)
            _paid = value
        End Set
    End Property
    ''' <summary>
    ''' The key of the memo line. The edit, delete, approve, invoice and withholding-tax methods all
    ''' use it to find the row.
    ''' </summary>
    Public Property memodetailid() As Integer
        Get
            Return _memodetailid
        End Get
        Set(ByVal value As Integer)
            _memodetailid = value
        End Set
    End Property
    Public Property mycharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    Public Property projectchargeamount() As Decimal
        Get
            Return _projectchargeamount
        End Get
        Set(ByVal value As Decimal)
            _projectchargeamount = value
        End Set
    End Property
    Public Property Qty() As Decimal
        Get
            Return _qty
        End Get
        Set(ByVal value As Decimal)
            _qty = value
        End Set
    End Property
    Public Property CostPrice() As Decimal
        Get
            Return _costPrice
        End Get
        Set(ByVal value As Decimal)
            _costPrice = value
        End Set
    End Property
    Public Property memo() As memo
        Get
            Return _memo
        End Get
        Set(ByVal value As memo)
            _memo = value
        End Set
    End Property

    Public Property Tax As Decimal
        Get
            Return _tax
        End Get
        Set(ByVal value As Decimal)
            _tax = value
        End Set
    End Property

    ''' <summary>
    ''' The first four values are written straight to their fields. The rest go through the
    ''' properties, so pStatus "open" becomes "OPEN". Passing Nothing for pStatus or pFlagInfo
    ''' throws in the setter, although the optional defaults of "" do not.
    ''' </summary>
    Sub New(Optional ByVal pmemodetailid As Integer = 0, Optional ByVal pprojectchargeamount As Decimal = 0, Optional ByVal pmemo As memo = Nothing, Optional ByVal pcharge As charge = Nothing, Optional ByVal pTax As Decimal = 0, Optional ByVal pBillable As Boolean = False, Optional ByVal pPaid As Boolean = False, Optional ByVal pFlagInfo As String = "", Optional ByVal pStatus As String = "", Optional ByVal pQty As Decimal = 0, Optional ByVal pCostPrice As Decimal = 0, Optional ByVal pApproved As Boolean = False, Optional ByVal pVendor As shippingagent = Nothing, Optional ByVal ptransactionNo As Decimal = 0, Optional ByVal pWhtax As Decimal = 0, Optional ByVal pChargeDescription As String = "")
        _memodetailid = pmemodetailid
        _projectchargeamount = pprojectchargeamount
        _memo = pmemo
        _charge = pcharge
        ' Assigning through the property here is why the uppercase conversion applies at
        ' construction time as well as later.
        Me.Tax = pTax
        Billable = pBillable
        Me.Paid = pPaid
        Me.FlagInfo = pFlagInfo
        Me.Status = pStatus
        Me.CostPrice = pCostPrice
        Me.Qty = pQty
        Me.Aproved = pApproved
        Me.Vendor = pVendor
        Me.transactionNo = ptransactionNo
        Me.Whtax = pWhtax
        Me.ChargeDescription = pChargeDescription
    End Sub
    ''' <summary>
    ''' Inserts the line through the addmemodetailApproval procedure. It needs mycharge,
    ''' mycharge.taxTable, memo, memo.project and Vendor to be set. expStatus and ExpType are only
    ''' passed through to the procedure and are never stored on the object.
    ''' </summary>
    Function addmemodetail(ByVal expStatus As String, ByVal ExpType As String) As Boolean
        Dim mytextinfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US", False)
        Dim mytext As System.Globalization.TextInfo = mytextinfo.TextInfo
        Dim mysqlCmd As New MySqlCommand
        Try
            ' When connect() returns False, no command runs and control reaches the end of the
            ' function without a Return, so the result is the Boolean default, False.
            If connect() Then
                With mysqlCmd
                    ' Connection is assigned only on this path. The Finally block relies on that
                    ' to know whether there is anything to close.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmemodetailApproval"
                    ' This chain dereferences mycharge and then its taxTable. If either is
                    ' Nothing, a NullReferenceException goes to the Catch below and the method
                    ' returns False.
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pTaxTableID", Me.mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargeamount", Me.projectchargeamount)
                    .Parameters.AddWithValue("pmemoid", Me.memo.MemoID)
                    .Parameters.AddWithValue("ptax", Me.Tax)
                    .Parameters.AddWithValue("pbillable", Me.Billable)
                    .Parameters.AddWithValue("pProjectID", Me.memo.project.projectid)
                    ' The memo's date is the value sent as the paid date. Changing memo.memodate
                    ' before the call changes what the procedure stores.
                    .Parameters.AddWithValue("pDatePaid", Me.memo.memodate)
                    .Parameters.AddWithValue("pStatus", expStatus)
                    ' The line's own id is sent even on insert, so the procedure receives whatever
                    ' memodetailid holds, which is 0 for an object built with defaults.
                    .Parameters.AddWithValue("pmemoDetailID", Me.memodetailid)
                    .Parameters.AddWithValue("pmemoType", ExpType)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    .Parameters.AddWithValue("pCostPrice", Me.CostPrice)
                    .Parameters.AddWithValue("pVendorID", Me.Vendor.shippingagentid)
                    .Parameters.AddWithValue("pchargeDescription", Me.ChargeDescription)

                    .ExecuteNonQuery()
                    ' Returning from inside the Try still runs the Finally block first, so the
                    ' connection is closed before the caller sees True.
                    Return True
                End With

            End If
        Catch ex As Exception
            ' Every failure ends here and is reported only through a message box: a missing
            ' object, a failed parameter or a procedure error. The caller just receives False.
            MsgBox(ex.Message)
            Return False
        Finally
            ' The guard skips Close when connect() failed and Connection was never set. Otherwise
            ' this closes the same connection object held in _cn, not a copy.
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        mysqlCmd.Cancel()
    End Function
    ''' <summary>
    ''' Binds the same values as addmemodetail but calls addmemodetailDebtor. It sends no charge
    ''' description, and the vendor id goes under the name pshippingagentID. Parameter names must
    ''' match the procedure's own, because the provider binds them by name.
    ''' </summary>
    Function addmemodetailDebtor(ByVal expStatus As String, ByVal ExpType As String) As Boolean
        Dim mytextinfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US", False)
        Dim mytext As System.Globalization.TextInfo = mytextinfo.TextInfo
        Dim mysqlCmd As New MySqlCommand
        Try
            ' If connect() returns False, the function ends without a Return and gives False.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmemodetailDebtor"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pTaxTableID", Me.mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargeamount", Me.projectchargeamount)
                    .Parameters.AddWithValue("pmemoid", Me.memo.MemoID)
                    .Parameters.AddWithValue("ptax", Me.Tax)
                    .Parameters.AddWithValue("pbillable", Me.Billable)
                    .Parameters.AddWithValue("pProjectID", Me.memo.project.projectid)
                    .Parameters.AddWithValue("pDatePaid", Me.memo.memodate)
                    .Parameters.AddWithValue("pStatus", expStatus)
                    .Parameters.AddWithValue("pmemoDetailID", Me.memodetailid)
                    .Parameters.AddWithValue("pmemoType", ExpType)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    .Parameters.AddWithValue("pCostPrice", Me.CostPrice)
                    ' The vendor is the same Vendor property as in addmemodetail, but the
                    ' parameter name differs. Vendor must still be non-Nothing.
                    .Parameters.AddWithValue("pshippingagentID", Me.Vendor.shippingagentid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            ' Errors are shown and converted to False, exactly as in addmemodetail.
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        mysqlCmd.Cancel()
    End Function
    ''' <summary>
    ''' Calls Aprovememodetail with the line's charge, tax, amount, memo, project, date, quantity,
    ''' cost and vendor. It sends no status or type. Its preconditions on non-Nothing objects are
    ''' the same as for addmemodetail.
    ''' </summary>
    Function Aprovememodetail() As Boolean
        Dim mytextinfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US", False)
        Dim mytext As System.Globalization.TextInfo = mytextinfo.TextInfo
        Dim mysqlCmd As New MySqlCommand
        Try
            ' A failed connect() produces the default False, because no Return is reached.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Aprovememodetail"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pTaxTableID", Me.mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargeamount", Me.projectchargeamount)
                    .Parameters.AddWithValue("pmemoid", Me.memo.MemoID)
                    .Parameters.AddWithValue("ptax", Me.Tax)
                    .Parameters.AddWithValue("pbillable", Me.Billable)
                    .Parameters.AddWithValue("pProjectID", Me.memo.project.projectid)
                    .Parameters.AddWithValue("pDatePaid", Me.memo.memodate)
                    .Parameters.AddWithValue("pmemoDetailID", Me.memodetailid)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    .Parameters.AddWithValue("pCostPrice", Me.CostPrice)
                    .Parameters.AddWithValue("pVendorID", Me.Vendor.shippingagentid)

                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        mysqlCmd.Cancel()
    End Function
    ''' <summary>
    ''' Mirror of Aprovememodetail: it sends an identical parameter set but runs UnAprovememodetail.
    ''' Changing the parameters of one usually means changing both.
    ''' </summary>
    Function UnAprovememodetail() As Boolean
        Dim mytextinfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US", False)
        Dim mytext As System.Globalization.TextInfo = mytextinfo.TextInfo
        Dim mysqlCmd As New MySqlCommand
        Try
            ' As in the other actions, False comes back both when connect() fails and when the
            ' command throws.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UnAprovememodetail"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pTaxTableID", Me.mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargeamount", Me.projectchargeamount)
                    .Parameters.AddWithValue("pmemoid", Me.memo.MemoID)
                    .Parameters.AddWithValue("ptax", Me.Tax)
                    .Parameters.AddWithValue("pbillable", Me.Billable)
                    .Parameters.AddWithValue("pProjectID", Me.memo.project.projectid)
                    .Parameters.AddWithValue("pDatePaid", Me.memo.memodate)
                    .Parameters.AddWithValue("pmemoDetailID", Me.memodetailid)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    .Parameters.AddWithValue("pCostPrice", Me.CostPrice)
                    .Parameters.AddWithValue("pVendorID", Me.Vendor.shippingagentid)

                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        mysqlCmd.Cancel()
    End Function
    ''' <summary>
    ''' Runs applyWithHoldingmemoDetails for this line and vendor, recording pUserID as the acting
    ''' user. Only memodetailid and Vendor need to be set; charge and memo are not read.
    ''' </summary>
    Public Function ApplyWHTPayable(ByVal pUserID As Integer) As Boolean
        Dim mysqlCmd As New MySqlCommand
        Try
            ' No Return follows the If, so a False from connect() yields False.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "applyWithHoldingmemoDetails"

                    .Parameters.AddWithValue("pmemoDetailID", Me.memodetailid)
                    .Parameters.AddWithValue("pVendorID", Me.Vendor.shippingagentid)
                    .Parameters.AddWithValue("pUserID", pUserID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Inverse of ApplyWHTPayable, with the same three parameters, running
    ''' ReverseWithHoldingmemoDetails. Calling it for a line never applied depends entirely on what
    ''' the procedure does.
    ''' </summary>
    Public Function ReverseWHTPayable(ByVal pUserID As Integer) As Boolean
        Dim mysqlCmd As New MySqlCommand
        Try
            ' As in ApplyWHTPayable, a False from connect() ends the function with the Boolean
            ' default.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ReverseWithHoldingmemoDetails"

                    .Parameters.AddWithValue("pmemoDetailID", Me.memodetailid)
                    .Parameters.AddWithValue("pVendorID", Me.Vendor.shippingagentid)
                    .Parameters.AddWithValue("pUserID", pUserID)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates an existing line found by memodetailid. Only charge, tax table, amount, tax,
    ''' billable, quantity and cost price are sent. Memo, project and Vendor are not read, so they
    ''' may be Nothing for this call.
    ''' </summary>
    Function editmemodetail() As Boolean
        Dim mytextinfo As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US", False)
        Dim mytext As System.Globalization.TextInfo = mytextinfo.TextInfo
        Dim mysqlCmd As New MySqlCommand
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmemodetail"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    ' mycharge and its taxTable must be set even for an edit, because their ids
                    ' are always sent.
                    .Parameters.AddWithValue("pTaxTableID", Me.mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pchargeamount", Me.projectchargeamount)
                    .Parameters.AddWithValue("pmemodetailid", Me.memodetailid)
                    .Parameters.AddWithValue("ptax", Me.Tax)
                    .Parameters.AddWithValue("pbillable", Me.Billable)
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    .Parameters.AddWithValue("pCostPrice", Me.CostPrice)

                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        mysqlCmd.Cancel()
    End Function
    ''' <summary>
    ''' Runs memoInvoiced with only the line id. No other property needs to be filled.
    ''' </summary>
    Function memoInvoiced() As Boolean

        Dim mysqlCmd As New MySqlCommand
        Try
            ' A False from connect() returns False without contacting the database.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "memoInvoiced"
                    .Parameters.AddWithValue("pmemodetailID", Me.memodetailid)

                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        mysqlCmd.Cancel()
    End Function
    ''' <summary>
    ''' Runs Approvememo keyed only on memodetailid, which is sent under the parameter name
    ''' pmemosdetailid.
    ''' </summary>
    Public Function Approvememo() As Boolean

        Dim mysqlCmd As New MySqlCommand
        Try
            ' A False from connect() gives the default False, because no Return is reached.
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "Approvememo"

                    .Parameters.AddWithValue("pmemosdetailid", Me.memodetailid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Loads every line of the memo whose id is in memo.MemoID. Only that value is read from Me.
    ''' The result is an ArrayList of new memodetail objects, or Nothing on failure.
    ''' </summary>
    Function selectmemoRequestdetail() As ArrayList

        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoRequestdetails"
                    .Parameters.AddWithValue("pmemoID", Me.memo.MemoID)
                    ' The reader keeps the connection busy until it is closed, so rows are
                    ' consumed fully before dr.Close and the return.
                    dr = .ExecuteReader
                    myArray = New ArrayList
                    ' Each row becomes one object, so an empty result gives an empty list, not
                    ' Nothing.
                    Do While dr.Read
                        ' Columns map to constructor positions in order: id, amount, memo (id,
                        ' project from prjID, memoDate), charge (with taxtable and account), Tax,
                        ' billable, Paid = False, FlagInfo, memoStatus, qty, cost, Approved =
                        ' False, vendor, transaction number, withholding tax, description. A NULL
                        ' or missing column throws, so the whole call returns Nothing rather than
                        ' a partial list.
                        myArray.Add(New memodetail(dr("memodetailid"), dr("projectchargeamount"), New memo(dr("memoid"), 0, _
                                                                     New project(dr("prjID")), Nothing, Nothing, dr("memoDate"), , _
                                                                     , , , , , , Nothing, , , , False), _
                                                   New charge(dr("projectchargeid"), dr("chargename"), dr("chargetype"), 0, 0, Nothing, 0, New taxtable(dr("taxtableID")), Nothing, Nothing, New account(0, dr("AccountName"), dr("AccountType")), dr("Unit")), _
                                                  dr("Tax"), dr("billable"), False, dr("FlagInfo"), dr("memoStatus"), dr("memoQty"), dr("memoCostPrice"), False, New shippingagent(dr("VendorID"), dr("VendorName")), dr("memotransactionNo"), dr("WithholdingTaxPayable"), dr("memoDescription")))
                    Loop
                    ' The reader is closed before returning. The Finally block then closes the
                    ' connection.
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' Any failure, including a bad column conversion partway through the rows, discards
            ' the rows already built and returns Nothing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads lines for one vendor, taken from memo.vendor.shippingagentid and not from this
    ''' object's Vendor property. So memo and memo.vendor must be set, while Me.Vendor may be
    ''' Nothing.
    ''' </summary>
    Function selectmemoRequestdetailByVendor() As ArrayList

        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoRequestdetailsByVendor"
                    ' The only filter is the vendor id. Rows from any memo of that vendor are
                    ' returned.
                    .Parameters.AddWithValue("pVendorID", Me.memo.vendor.shippingagentid)
                    dr = .ExecuteReader
                    myArray = New ArrayList
                    Do While dr.Read
                        ' Row mapping is identical to selectmemoRequestdetail, so Paid and Aproved
                        ' always come back False.
                        myArray.Add(New memodetail(dr("memodetailid"), dr("projectchargeamount"), New memo(dr("memoid"), 0, _
                                                                     New project(dr("prjID")), Nothing, Nothing, dr("memoDate"), , _
                                                                     , , , , , , Nothing, , , , False), _
                                                   New charge(dr("projectchargeid"), dr("chargename"), dr("chargetype"), 0, 0, Nothing, 0, New taxtable(dr("taxtableID")), Nothing, Nothing, New account(0, dr("AccountName"), dr("AccountType")), dr("Unit")), _
                                                  dr("Tax"), dr("billable"), False, dr("FlagInfo"), dr("memoStatus"), dr("memoQty"), dr("memoCostPrice"), False, New shippingagent(dr("VendorID"), dr("VendorName")), dr("memotransactionNo"), dr("WithholdingTaxPayable"), dr("memoDescription")))
                    Loop
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' On failure the list built so far is dropped and Nothing is returned.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as selectmemoRequestdetailByVendor, with an extra date window. pdate1 and pdate2 are
    ''' passed unchanged as pDateFrom and pDateTo. Their order and inclusiveness are decided by the
    ''' procedure.
    ''' </summary>
    Function selectmemoRequestdetailByVendorByDate(ByVal pdate1 As Date, ByVal pdate2 As Date) As ArrayList

        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoRequestdetailsByVendorByDate"
                    .Parameters.AddWithValue("pVendorID", Me.memo.vendor.shippingagentid)
                    .Parameters.AddWithValue("pDateFrom", pdate1)
                    .Parameters.AddWithValue("pDateTo", pdate2)
                    dr = .ExecuteReader
                    myArray = New ArrayList
                    Do While dr.Read
                        ' Same mapping as the other request-detail selects: every object gets Paid
                        ' and Aproved False and the vendor from the row.
                        myArray.Add(New memodetail(dr("memodetailid"), dr("projectchargeamount"), New memo(dr("memoid"), 0, _
                                                                     New project(dr("prjID")), Nothing, Nothing, dr("memoDate"), , _
                                                                     , , , , , , Nothing, , , , False), _
                                                   New charge(dr("projectchargeid"), dr("chargename"), dr("chargetype"), 0, 0, Nothing, 0, New taxtable(dr("taxtableID")), Nothing, Nothing, New account(0, dr("AccountName"), dr("AccountType")), dr("Unit")), _
                                                  dr("Tax"), dr("billable"), False, dr("FlagInfo"), dr("memoStatus"), dr("memoQty"), dr("memoCostPrice"), False, New shippingagent(dr("VendorID"), dr("VendorName")), dr("memotransactionNo"), dr("WithholdingTaxPayable"), dr("memoDescription")))
                    Loop
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' A failure returns Nothing instead of a partial list.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads lines for memo.project.projectid. The objects it builds are lighter than the
    ''' request-detail ones: the project has id 0 and only a title, the charge has no account, and
    ''' the vendor has id 0 and only a name.
    ''' </summary>
    Function selectmemodetailByProject() As ArrayList
        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemodetailByProject"
                    ' memo and memo.project must be set, or this throws and the method returns
                    ' Nothing.
                    .Parameters.AddWithValue("pprojectID", Me.memo.project.projectid)
                    dr = .ExecuteReader
                    myArray = New ArrayList
                    Do While dr.Read

                        ' The zeros in the Billable and Paid positions convert to False. FlagInfo
                        ' and Status become "", transaction number and withholding tax become 0,
                        ' and the description takes the default "". Objects from this list
                        ' therefore lack the ids that the action methods send.
                        myArray.Add(New memodetail(dr("memodetailid"), dr("projectchargeamount"), New memo(dr("memoid"), 0, _
                                                                       New project(0, dr("projectTitle")), Nothing, Nothing, dr("memoDate"), , _
                                                                       , , , , , , Nothing, , , , False), _
                                                     New charge(dr("projectchargeid"), dr("chargename"), dr("chargetype"), 0, 0, Nothing, 0, New taxtable(dr("taxtableID")), Nothing, Nothing, Nothing, dr("unit")), _
                                                   dr("tax"), 0, 0, "", "", dr("memoQty"), dr("memoCostPrice"), False, New shippingagent(0, dr("vendorname")), 0, 0))

                    Loop
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' A failure during loading returns Nothing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same result shape as selectmemodetailByProject, filtered by a date window and by a vendor.
    ''' Both memo.project and this object's Vendor must be set.
    ''' </summary>
    Function selectmemodetailByProjectByDate(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemodetailByProjectByDate"
                    .Parameters.AddWithValue("pprojectID", Me.memo.project.projectid)
                    .Parameters.AddWithValue("pDatefrom", datefrom)
                    .Parameters.AddWithValue("pDateTo", dateto)
                    ' This object's own Vendor id is sent as pPaidVendorID, so its value narrows
                    ' the rows the procedure returns.
                    .Parameters.AddWithValue("pPaidVendorID", Me.Vendor.shippingagentid)

                    dr = .ExecuteReader
                    myArray = New ArrayList
                    Do While dr.Read
                        ' The mapping matches selectmemodetailByProject: the project id, vendor
                        ' id, flags and transaction values are not loaded.
                        myArray.Add(New memodetail(dr("memodetailid"), dr("projectchargeamount"), New memo(dr("memoid"), 0, _
                                                                       New project(0, dr("projectTitle")), Nothing, Nothing, dr("memoDate"), , _
                                                                       , , , , , , Nothing, , , , False), _
                                                     New charge(dr("projectchargeid"), dr("chargename"), dr("chargetype"), 0, 0, Nothing, 0, New taxtable(dr("taxtableID")), Nothing, Nothing, Nothing, dr("unit")), _
                                                   dr("tax"), 0, 0, "", "", dr("memoQty"), dr("memoCostPrice"), False, New shippingagent(0, dr("vendorname")), 0, 0))

                    Loop
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' Any failure returns Nothing rather than the rows read so far.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no input from this object and returns an ArrayList of memo objects, not memodetail
    ''' objects. Each memo is built from seven columns of the selectpackagememo result.
    ''' </summary>
    Function selectpackagememo() As ArrayList
        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagememo"
                    dr = .ExecuteReader
                    myArray = New ArrayList
                    Do While dr.Read
                        ' The reader column is looked up under the qualified name
                        ' "norrarix.norrarixid". The procedure must return a column with
                        ' exactly that name, or the lookup throws and the call returns Nothing.
                        myArray.Add(New memo(dr("memodetailid"), dr("chargedescription"), dr("projectchargeamount"), dr("norrarix.norrarixid"), dr("clientid"), dr("chargetax"), dr("chargetype")))
                    Loop
                    ' The reader is closed before the list is returned. The connection is closed
                    ' in Finally.
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' Any failure while reading returns Nothing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes adate1 and adate2 to selectmemoListbyInterval. For each row it adds a memo built with
    ''' no arguments, so the list length equals the row count.
    ''' </summary>
    Function selectmemoList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim mysqlCmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim myArray As ArrayList

        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemoListbyInterval"

                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    dr = .ExecuteReader
                    myArray = New ArrayList
                    ' An empty result gives an empty list, not Nothing.
                    Do While dr.Read
                        myArray.Add(New memo)
                    Loop
                    dr.Close()
                    Return myArray
                End With

            End If
        Catch ex As Exception
            ' This Catch has no Return, so after the message box execution falls through to the
            ' final Return Nothing.
            MsgBox(ex.Message)
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes through deletememodetail by memodetailid. It returns 1 when the command runs and 0
    ''' when it throws. If connect() returns False, the function ends without a Return and yields
    ''' the Integer default, 0.
    ''' </summary>
    Function deletememoDetail() As Integer

        Dim mysqlCmd As New MySqlCommand
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletememodetail"
                    .Parameters.AddWithValue("pmemodetailid", Me.memodetailid)

                    .ExecuteNonQuery()
                    Return 1
                End With

            End If
        Catch ex As Exception
            ' Shown with an exclamation icon and an empty title. The caller sees only the 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try

    End Function


    ''' <summary>
    ''' Same contract as deletememoDetail (1 on success, 0 on an exception or a failed connect()),
    ''' but runs deletememoRequestdetail.
    ''' </summary>
    Function deletememoRequestDetail() As Integer

        Dim mysqlCmd As New MySqlCommand
        Try
            If connect() Then
                With mysqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletememoRequestdetail"
                    .Parameters.AddWithValue("pmemodetailid", Me.memodetailid)

                    .ExecuteNonQuery()
                    Return 1
                End With

            End If
        Catch ex As Exception
            ' The error is shown with an exclamation icon and an empty title, and the method
            ' returns 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try

    End Function

End Class
