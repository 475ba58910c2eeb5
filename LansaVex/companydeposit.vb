' Records a container deposit and runs its save, edit, delete, refund request and refund approval,
' and lists deposits not yet refunded, all through stored procedures. The add and edit calls read
' the instance's properties and linked objects (user, cheque, vendor, house, recipient, currency)
' and send their ids as procedure parameters, together with ledger account ids supplied by the
' caller. Delete and the two refund-state calls share one helper that sends a single deposit id.
' Both listing calls share one helper that rebuilds instances from reader rows. Failures are shown
' in a message box and become False, or Nothing for lists, rather than being rethrown.
Imports MySql.Data.MySqlClient
''' <summary>
''' A container deposit the company paid to a shipping line or agent for a bill of lading, and the
''' state of its refund (requested, approved, refunded). Each call opens the shared connection _cn
''' and closes it in Finally.
''' </summary>
<Serializable()>
Public Class companydeposit
    ''' <summary>
    ''' Key of the deposit row: edit, delete and the list mapping use it, while add does not send
    ''' it.
    ''' </summary>
    Private _depositpaymentid As Integer
    Private _amountpaid As Decimal
    Private _datepaid As Date
    ''' <summary>
    ''' Only userid is sent, and listing builds a User from the userid column alone.
    ''' </summary>
    Private _user As User
    Private _paymode As String
    ''' <summary>
    ''' Only its Number is sent. A listed row with a NULL cheque number gets a chequenumber whose
    ''' number is an empty string.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Only the character "s" is treated specially, by VendorID when saving and by SelectDeposits
    ''' when listing.
    ''' </summary>
    Private _vendortype As Char
    ''' <summary>
    ''' Holds a shippingline when vendortype is "s", else a shippingagent.
    ''' </summary>
    Private _vendor As Object
    ''' <summary>
    ''' SelectDeposits always fills this with an empty string, since no column is read for it.
    ''' </summary>
    Private _cashSave As String
    Private _BillofLading As String
    Private _RefundDueDate As Date
    Private _RefundRequested As Boolean
    Private _Refunded As Boolean
    Private _RefundApproved As Boolean
    Private _Refund As companyRefund
    Private _Norrarix As norrarix
    Private _Recpnt As employee
    Private _Cur As freightcurrency
    ''' <summary>
    ''' Filled from the consigneepaid column when listing. The add and edit calls send their
    ''' pConsignee argument instead of this field.
    ''' </summary>
    Private _ConsigneePaid As Boolean

    Public Property Depositpaymentid() As Integer
        Get
            Return _depositpaymentid
        End Get
        Set(ByVal value As Integer)
            _depositpaymentid = value
        End Set
    End Property
    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal value As Decimal)
            _amountpaid = value
        End Set
    End Property
    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal value As Date)
            _datepaid = value
        End Set
    End Property
    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property
    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(ByVal value As chequenumber)
            _cheque = value
        End Set
    End Property
    Public Property vendortype() As Char
        Get
            Return _vendortype
        End Get
        Set(ByVal value As Char)
            _vendortype = value
        End Set
    End Property
    Public Property vendor() As Object
        Get
            Return _vendor
        End Get
        Set(ByVal value As Object)
            _vendor = value
        End Set
    End Property
    Public Property cashSave() As String
        Get
            Return _cashSave
        End Get
        Set(ByVal value As String)
            _cashSave = value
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
    Public Property RefundDueDate() As Date
        Get
            Return _RefundDueDate
        End Get
        Set(ByVal value As Date)
            _RefundDueDate = value
        End Set
    End Property
    Public Property RefundRequested() As Boolean
        Get
            Return _RefundRequested
        End Get
        Set(ByVal value As Boolean)
            _RefundRequested = value
        End Set
    End Property
    Public Property Refunded() As Boolean
        Get
            Return _Refunded
        End Get
        Set(ByVal value As Boolean)
            _Refunded = value
        End Set
    End Property
    Public Property RefundApproved() As Boolean
        Get
            Return _RefundApproved
        End Get
        Set(ByVal value As Boolean)
            _RefundApproved = value
        End Set
    End Property
    ''' <summary>
    ''' The refund paid back on this deposit: its amount and cheque.
    ''' </summary>
    Public Property Refund() As companyRefund
        Get
            Return _Refund
        End Get
        Set(ByVal value As companyRefund)
            _Refund = value
        End Set
    End Property
    Public Property Norrarix() As norrarix
        Get
            Return _Norrarix
        End Get
        Set(ByVal value As norrarix)
            _Norrarix = value
        End Set
    End Property
    ''' <summary>
    ''' The employee who took the deposit to the vendor.
    ''' </summary>
    Public Property Recpnt() As employee
        Get
            Return _Recpnt
        End Get
        Set(ByVal value As employee)
            _Recpnt = value
        End Set
    End Property
    Public Property Cur() As freightcurrency
        Get
            Return _Cur
        End Get
        Set(ByVal value As freightcurrency)
            _Cur = value
        End Set
    End Property
    Public Property ConsigneePaid() As Boolean
        Get
            Return _ConsigneePaid
        End Get
        Set(ByVal value As Boolean)
            _ConsigneePaid = value
        End Set
    End Property
    ''' <summary>
    ''' Days after payment a deposit is due for refund, as set in companyrefunddays.
    ''' </summary>
    Public ReadOnly Property DepositDuration() As Integer
        Get
            ' Nothing is cached: every read builds a new companyRefund and calls selectRefundDays
            ' again.
            Return New companyRefund().selectRefundDays()
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional. An omitted pvendortype becomes Chr(0) and omitted dates become
    ''' Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal pdepositpaymentid As Integer = 0, Optional ByVal pamountpaid As Decimal = 0,
                   Optional ByVal pdatepaid As Date = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing,
                   Optional ByVal pvendortype As Char = Nothing, Optional ByVal pvendor As Object = Nothing,
                   Optional ByVal pcashSave As String = "", Optional ByVal pBillofLading As String = "",
                   Optional ByVal pRefundDueDate As Date = Nothing, Optional ByVal pRefundRequested As Boolean = False,
                   Optional ByVal pRefunded As Boolean = False, Optional ByVal pRefundApproved As Boolean = False,
                   Optional ByVal pRefund As companyRefund = Nothing, Optional ByVal pNorrarix As norrarix = Nothing,
                   Optional ByVal pRecpnt As employee = Nothing, Optional ByVal pCur As freightcurrency = Nothing,
                   Optional ByVal pConsigneePaid As Boolean = False)
        ' Fields are assigned directly with no checks, so a deposit built from defaults has no
        ' vendor, user or cheque, and these must be set before the add and edit calls.
        _depositpaymentid = pdepositpaymentid
        _amountpaid = pamountpaid
        _datepaid = pdatepaid
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _vendortype = pvendortype
        _vendor = pvendor
        _cashSave = pcashSave
        _BillofLading = pBillofLading
        _RefundDueDate = pRefundDueDate
        _RefundRequested = pRefundRequested
        _Refunded = pRefunded
        _RefundApproved = pRefundApproved
        _Refund = pRefund
        _Norrarix = pNorrarix
        _Recpnt = pRecpnt
        _Cur = pCur
        _ConsigneePaid = pConsigneePaid
    End Sub

    Private Function VendorID() As Integer
        ' A vendortype of "s" means vendor holds a shippingline; any other value a shippingagent.
        If vendortype = "s" Then
            ' vendor is cast, not converted. A vendortype of "s" with a shippingagent stored in
            ' vendor throws InvalidCastException; inside the add or edit call that reaches their
            ' Catch, shows the message and returns False before anything is executed.
            Return CType(vendor, shippingline).shippinglineid
        Else
            ' Chr(0), the constructor's default vendortype, also reaches this branch.
            Return CType(vendor, shippingagent).shippingagentid
        End If
    End Function

    ''' <summary>
    ''' Saves the deposit through addcompanydeposit, crediting the paying account (CrAccID/CrAccItemID)
    ''' and debiting the deposit account (DrAccID/DrAccItemID). The refund falls due Duration days
    ''' after datepaid. vendor, userdetail, cheque, Norrarix, Recpnt and Cur must be set.
    ''' </summary>
    Public Function addcompanyDeposit(ByVal CrAccID As Short, ByVal CrAccItemID As Short, ByVal vAccountName As String, ByVal vCrAccType As String,
                                      ByVal bnkID As Short, ByVal Duration As Integer, ByVal pConsignee As Boolean,
                                      ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal vDrAccType As String, ByVal vDrAccountName As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcompanydeposit"
                    ' MySqlCommand matches stored procedure arguments by name, so these names must
                    ' match the parameters declared by addcompanydeposit.
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    ' userdetail, cheque, Norrarix, Recpnt and Cur are dereferenced while the
                    ' parameters are built. If any of them is Nothing, a NullReferenceException is
                    ' raised before ExecuteNonQuery, and the Catch shows it and returns False.
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .Parameters.AddWithValue("pvendortype", vendortype)
                    .Parameters.AddWithValue("pvendorid", VendorID())
                    .Parameters.AddWithValue("pbilloflading", BillofLading)
                    .Parameters.AddWithValue("phouseid", Norrarix.norrarixid)
                    .Parameters.AddWithValue("precipientid", Recpnt.employeeid)
                    .Parameters.AddWithValue("pcurrencyid", Cur.freightcurrencyid)
                    ' Duration comes from the caller; this method does not read DepositDuration.
                    .Parameters.AddWithValue("pduration", Duration)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pAccountName", vAccountName)
                    .Parameters.AddWithValue("pCrAccountType", vCrAccType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pConsignee", pConsignee)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", vDrAccType)
                    .Parameters.AddWithValue("pDrAccountName", vDrAccountName)
                    .ExecuteNonQuery()
                    ' Returning here still runs Finally, which closes the connection and disposes
                    ' the command.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, so nothing was sent.
        Return False
    End Function

    ''' <summary>
    ''' Updates the deposit Depositpaymentid through editcompanydeposit with the same payment values
    ''' addcompanyDeposit sends, except the house, recipient and currency.
    ''' </summary>
    Public Function editcompanyDeposit(ByVal CrAccID As Short, ByVal CrAccItemID As Short, ByVal vAccountName As String, ByVal vCrAccType As String,
                                       ByVal bnkID As Short, ByVal Duration As Integer, ByVal pConsignee As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanydeposit"
                    ' Depositpaymentid selects the row, so it must hold the id of a saved deposit,
                    ' such as one returned by the list calls.
                    .Parameters.AddWithValue("pdepositpaymentid", Depositpaymentid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .Parameters.AddWithValue("pvendortype", vendortype)
                    .Parameters.AddWithValue("pvendorid", VendorID())
                    .Parameters.AddWithValue("pbilloflading", BillofLading)
                    ' No debit account arguments are sent here, only the credit side, the bank and
                    ' the consignee flag.
                    .Parameters.AddWithValue("pduration", Duration)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pAccountName", vAccountName)
                    .Parameters.AddWithValue("pCrAccountType", vCrAccType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pConsignee", pConsignee)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes the deposit Depositpaymentid.
    ''' </summary>
    Public Function deletecompanyDeposit() As Boolean
        ' Uses the instance's id, whereas requestRefund and approveRefund take the id as an
        ' argument and ignore Depositpaymentid.
        Return RunForDeposit("deletecompanydeposit", Depositpaymentid)
    End Function

    ''' <summary>
    ''' Marks the deposit as having its refund requested.
    ''' </summary>
    Public Function requestRefund(ByVal depositid As Integer) As Boolean
        Return RunForDeposit("requestcompanydepositrefund", depositid)
    End Function

    ''' <summary>
    ''' Marks the refund of the deposit as approved.
    ''' </summary>
    Public Function approveRefund(ByVal depositid As Integer) As Boolean
        Return RunForDeposit("approvecompanydepositrefund", depositid)
    End Function

    ''' <summary>
    ''' Shared by delete, requestRefund and approveRefund. The procedure receives only
    ''' pdepositpaymentid, so the instance's other properties play no part.
    ''' </summary>
    Private Function RunForDeposit(ByVal procedure As String, ByVal depositid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddWithValue("pdepositpaymentid", depositid)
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
        Return False
    End Function

    ''' <summary>
    ''' Deposits not yet refunded, oldest refund due date first.
    ''' </summary>
    Public Function selectDepositNotRefunded() As ArrayList
        Return SelectDeposits("selectcompanydepositnotrefunded")
    End Function

    ''' <summary>
    ''' Deposits not yet refunded that were paid from datefrom to dateto.
    ''' </summary>
    Public Function selectDepositNotRefundedbyDate(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Return SelectDeposits("selectcompanydepositnotrefundedbydate", datefrom, dateto)
    End Function

    ''' <summary>
    ''' Optional dates default to Nothing, which for Date is Date.MinValue.
    ''' </summary>
    Private Function SelectDeposits(ByVal procedure As String, Optional ByVal datefrom As Date = Nothing, Optional ByVal dateto As Date = Nothing) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    ' Date parameters are added only when datefrom differs from Date.MinValue.
                    ' selectDepositNotRefunded passes no dates and sends no parameters, while a
                    ' by-date call with any real datefrom sends both. dateto is not checked, so it
                    ' is sent even when left at its default.
                    If datefrom <> Nothing Then
                        .Parameters.AddWithValue("pdatefrom", datefrom)
                        .Parameters.AddWithValue("pdateto", dateto)
                    End If
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim al As New ArrayList
                    While rd.Read
                        ' CChar takes the first character of the vendortype column, so "s" gives a
                        ' shippingline and anything else a shippingagent, matching VendorID.
                        Dim vtype As Char = CChar(rd("vendortype"))
                        Dim dvendor As Object
                        If vtype = "s" Then
                            ' The vendor object is built from vendorid alone.
                            dvendor = New shippingline(CInt(rd("vendorid")))
                        Else
                            dvendor = New shippingagent(CInt(rd("vendorid")))
                        End If
                        ' Only the amount and cheque of the refund are filled; its other arguments
                        ' are zero, Nothing or empty. A NULL refund amount becomes 0 and a NULL
                        ' refund cheque number becomes an empty string, so deposits not yet
                        ' refunded still load.
                        Dim refund As New companyRefund(0, CDec(IIf(rd("refundamount") Is DBNull.Value, 0, rd("refundamount"))), Nothing, Nothing, "",
                                                        New chequenumber(0, CStr(IIf(rd("refundchequenumber") Is DBNull.Value, "", rd("refundchequenumber")))))
                        ' paymentmode and chequenumber get the same NULL fallback. billoflading,
                        ' refundduedate and the flag columns are converted directly, so a NULL in
                        ' any of them raises an exception, and the call returns Nothing. Norrarix,
                        ' Recpnt and Cur stay Nothing and cashSave empty, so these objects need
                        ' them set before they are passed to addcompanyDeposit.
                        al.Add(New companydeposit(CInt(rd("depositpaymentid")), CDec(rd("amountpaid")), CDate(rd("datepaid")), New User(CInt(rd("userid"))),
                                                  CStr(IIf(rd("paymentmode") Is DBNull.Value, "", rd("paymentmode"))),
                                                  New chequenumber(0, CStr(IIf(rd("chequenumber") Is DBNull.Value, "", rd("chequenumber")))), vtype, dvendor, "",
                                                  CStr(rd("billoflading")), CDate(rd("refundduedate")), CBool(rd("refundrequested")), CBool(rd("refunded")),
                                                  CBool(rd("refundapproved")), refund, Nothing, Nothing, Nothing, CBool(rd("consigneepaid"))))
                    End While
                    rd.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            ' Unlike the Catch blocks of the other methods, this one has no Return, so execution
            ' continues after Finally to the final Return Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing means connect() failed or an exception occurred. An empty list instead means the
        ' query ran and returned no row.
        Return Nothing
    End Function
End Class
