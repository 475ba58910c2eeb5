' Records and reads company refund payments to shipping lines or shipping agents, and keeps vendor
' credits and the configured number of refund days, through MySQL stored procedures or inline SQL.
' An instance holds one refund in its properties. addcompanyRefund, editcompanyRefund and
' deletecompanyRefund send that state, so callers fill the needed properties before calling them.
' Every database method follows one pattern: it calls connect(), builds a new command on the
' shared _cn, executes it, and closes the connection and disposes the command in Finally. Errors
' reach the caller only as False, 0 or Nothing, sometimes after a message box and sometimes
' silently. The query methods build companyRefund objects, except selectcompanyRefund, which
' builds instances of this class.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Public Class companyshippingrefund
    Private _refundpaymentid As Integer   '' this is a refund to the line or warehouse
    Private _amountpaid As Decimal        '' amount to be refunded by the company
    Private _datepaid As Date
    Private _user As User

    Private _paymode As String
    ''' <summary>
    ''' addcompanyRefund reads cheque.Number whatever the payment mode, so this must be set before
    ''' that call.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' In addcompanyRefund this holds a shippingline when _vendortype is "s" and a shippingagent
    ''' otherwise. Because it is typed as Object, editcompanyRefund and selectvendoramountdue reach
    ''' vendorid through late binding, which fails at run time if the object has no such member.
    ''' </summary>
    Private _vendor As Object
    Private _vendortype As Char

    ''' <summary>
    ''' addcompanyRefund sends this unchanged as pCashSave.
    ''' </summary>
    Private _cashSave As String

    Private _oceanmaster As OceanMaster

    Public Property refundpaymentid() As Integer
        Get
            Return _refundpaymentid
        End Get
        Set(ByVal value As Integer)
            _refundpaymentid = value
        End Set
    End Property
    Public Property amountpaid() As Decimal '' this hold refund paid by the company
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

    Public Property cashSave() As String
        Get
            Return _cashSave
        End Get
        Set(ByVal value As String)
            _cashSave = value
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

    Public Property oceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New companyshippingrefund() gives id 0, amount 0, date
    ''' Nothing (DateTime.MinValue), empty payment-mode and cash-save strings, and Nothing for the
    ''' object fields. The Char default is Chr(0), which addcompanyRefund treats as a shipping
    ''' agent.
    ''' </summary>
    Sub New(Optional prefundpaymentid As Integer = 0, Optional pamountpaid As Decimal = 0, Optional ByVal pdatepaid As Date = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pvendortype As Char = Nothing, Optional ByVal pvendor As Object = Nothing, Optional ByVal pcashSave As String = "", Optional ByVal poceanmaster As OceanMaster = Nothing)

        _refundpaymentid = prefundpaymentid
        _datepaid = pdatepaid
        _user = puser

        _paymode = ppaymentmode
        _cheque = pcheque
        _amountpaid = pamountpaid
        _vendortype = pvendortype
        _vendor = pvendor
        _cashSave = pcashSave
        _oceanmaster = poceanmaster
    End Sub
    ''' <summary>
    ''' Inserts this refund through addcompanyshippingrefundpayment. The two Int16 flags are passed
    ''' through as pbankIntoCheque and pbankIntoCash. Returns True once the procedure has run, False
    ''' on any exception (shown in a message box), and False when connect() fails.
    ''' </summary>
    Function addcompanyRefund(ByVal bankIntoCheque As Int16, ByVal bankIntoCash As Int16) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cm2 As MySqlCommand = New MySqlCommand()
        Try
            ' When connect() fails nothing is sent, and control falls through to the final Return
            ' False.
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcompanyshippingrefundpayment"

                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)

                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    ' oceanmaster, userdetail and cheque are dereferenced here. If any of them is
                    ' Nothing, a NullReferenceException is raised, caught below, shown, and
                    ' reported as False.
                    .Parameters.AddWithValue("poceanmasterid", oceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .Parameters.AddWithValue("pvendortype", vendortype)

                    ' Only a lowercase "s" selects the shipping-line id. "S", Chr(0) or any other
                    ' value casts vendor to shippingagent, and the cast throws if the object is of
                    ' the other type.
                    If vendortype = "s" Then
                        .Parameters.AddWithValue("pvendorid", CType(vendor, shippingline).shippinglineid)
                    Else
                        .Parameters.AddWithValue("pvendorid", CType(vendor, shippingagent).shippingagentid)
                    End If

                    .Parameters.AddWithValue("pCashSave", cashSave)
                    .Parameters.AddWithValue("pbankIntoCheque", bankIntoCheque)
                    .Parameters.AddWithValue("pbankIntoCash", bankIntoCash)

                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' This cleanup runs on success, on failure and when connect() fails. The Connection
            ' check matters because Connection is only assigned once connect() has succeeded.
            cm2.Parameters.Clear()
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Builds one default-constructed companyshippingrefund for each row that
    ''' selectExpensesbybilloflading returns for the bill of lading. The list length therefore
    ''' equals the row count, and no column values are copied. An empty result gives an empty list;
    ''' an error gives a message box and Nothing.
    ''' </summary>
    Function selectcompanyRefund(ByVal bl As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExpensesbybilloflading"
                    .Parameters.AddWithValue("pbilloflading", bl)

                    dr = .ExecuteReader
                    Dim ALCR As ArrayList = New ArrayList
                    Dim onecompanyRefund As companyshippingrefund
                    Do While dr.Read
                        onecompanyRefund = New companyshippingrefund
                        ALCR.Add(onecompanyRefund)
                    Loop
                    dr.Close()

                    ' Returning from inside the With block still runs Finally, so the connection
                    ' is closed after the reader has been closed.
                    Return ALCR
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally

            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads vendor.vendorid, so vendor must be set first. Each row becomes a companyRefund built
    ''' from refundpaymentid, amountpaid, datepaid, a User and paymentmode.
    ''' </summary>
    Function selectvendoramountdue() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendoramountdue"
                    .Parameters.AddWithValue("pvendorid", vendor.vendorid)

                    dr = .ExecuteReader
                    Dim ALc As ArrayList = New ArrayList
                    Dim onecompanyRefund As companyRefund
                    Do While dr.Read
                        ' The User carries only the row's userid; its other arguments are fixed
                        ' values. A DBNull paymentmode becomes an empty string. DBNull in any
                        ' other column that is read makes CType throw.
                        onecompanyRefund = New companyRefund(CType(dr("refundpaymentid"), Integer), CType(dr("amountpaid"), Decimal), CType(dr("datepaid"), Date),
                        New User(CType(dr("userid"), Integer), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                        If(dr("paymentmode") Is DBNull.Value, "", CType(dr("paymentmode"), String)))
                        ALc.Add(onecompanyRefund)
                    Loop
                    dr.Close()

                    Return ALc
                End With

            End If
        Catch ex As Exception


        Finally

            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()

        End Try
        ' This is reached both when connect() fails and after the empty Catch swallows an
        ' exception, so Nothing alone does not tell the caller which one happened.
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends only the given credit and vendor id to editvendorcredit; no instance state is used.
    ''' Returns True after execution and False on an exception, without a message. When connect()
    ''' fails there is no explicit Return, so VB returns the Boolean default, False.
    ''' </summary>
    Function editvendorcredit(ByVal vcredit As Decimal, ByVal vvendorid As Integer) As Boolean

        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvendorcredit"

                    .Parameters.AddWithValue("pvendorid", vvendorid)
                    .Parameters.AddWithValue("pcredit", vcredit)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception

            Return False
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the refund identified by refundpaymentid with the current paymentmode, vendor id,
    ''' user id and amount. datepaid, cheque and oceanmaster are not sent. As in editvendorcredit, a
    ''' failed connect() yields the default False.
    ''' </summary>
    Function editcompanyRefund() As Boolean
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanyRefund"
                    .Parameters.AddWithValue("prefundpaymentid", refundpaymentid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pvendorid", vendor.vendorid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception

            Return False
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns 1 once the procedure has run, and 0 on an exception (with a message) or when
    ''' connect() fails. The ExecuteNonQuery count is discarded, so 1 does not prove that a row
    ''' existed.
    ''' </summary>
    Function deletecompanyRefund() As Integer
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecompanyRefund"
                    .Parameters.AddWithValue("prefundpaymentid", refundpaymentid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try

        Return 0
    End Function
    ''' <summary>
    ''' month and year are passed to the procedure as unparsed strings. Each row becomes a
    ''' companyRefund with the vendoraddress column as its fifth argument. DBNull in any of the four
    ''' columns read makes CType throw, which ends in a message box and Nothing rather than a
    ''' partial list.
    ''' </summary>
    Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim dr As MySqlDataReader
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    dr = .ExecuteReader
                    Dim ALc As ArrayList = New ArrayList
                    Dim onecompanyRefund As companyRefund
                    Do While dr.Read
                        onecompanyRefund = New companyRefund(CType(dr("refundpaymentid"), Integer), CType(dr("amountpaid"), Decimal), CType(dr("datepaid"), Date), Nothing, CType(dr("vendoraddress"), String), Nothing, Nothing, Nothing, "", Nothing)
                        ALc.Add(onecompanyRefund)
                    Loop
                    dr.Close()
                    Return ALc
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Shared, so it can be called without an instance. The inline query joins credits to vendors,
    ''' houses and ocean masters through WHERE conditions, so a credit with no matching vendor,
    ''' house or ocean master is left out. Rows are ordered by vendor name.
    ''' </summary>
    Shared Function selectvendorcredits() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from vendorcredits cr,vendors cl,norrarixs oh,oceanmasters om where cr.vendorid = cl.vendorid and oh.oceanmasterid = om.oceanmasterid and oh.norrarixid = cr.houseid order by cl.vendorname"

                    dr = .ExecuteReader

                    Dim ALClientcredits As ArrayList = New ArrayList
                    Dim oneClientCredits As companyRefund
                    Do While dr.Read
                        ' Only the credit column is kept; 0 fills the first constructor argument,
                        ' and the joined columns are read but ignored.
                        oneClientCredits = New companyRefund(0, CType(dr("credit"), Decimal))

                        ALClientcredits.Add(oneClientCredits)
                    Loop


                    Return ALClientcredits
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")

        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()

        End Try

        Return Nothing
    End Function
    Public Function selectvendorcredits(ByVal vvendorid As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from vendorcredits cr,vendors cl,norrarixs oh,oceanmasters om where cr.vendorid = cl.vendorid and oh.oceanmasterid = om.oceanmasterid and oh.norrarixid = cr.houseid and cr.vendorid = @pvendorid order by cl.vendorname"
                    .Parameters.AddWithValue("@pvendorid", vvendorid)

                    dr = .ExecuteReader

                    Dim ALClientcredits As ArrayList = New ArrayList
                    Dim oneClientCredits As companyRefund
                    Do While dr.Read
                        oneClientCredits = New companyRefund(0, CType(dr("credit"), Decimal))
                        ALClientcredits.Add(oneClientCredits)
                    Loop
                    Return ALClientcredits
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes the source house, target house, amount and vendor id to transfervendorcredit; how the
    ''' credit moves is decided by that procedure. An exception gives False without a message, and a
    ''' failed connect() gives the default False.
    ''' </summary>
    Function creditTransfer(ByVal vcredit As Decimal, ByVal vhouseFrom As Integer, ByVal vhouseTo As Integer, ByVal clID As Integer) As Boolean
        Dim cm2 As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transfervendorcredit"

                    .Parameters.AddWithValue("phouseFrom", vhouseFrom)
                    .Parameters.AddWithValue("phouseTo", vhouseTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pvendorid", clID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If

        Catch ex As Exception
            Return False
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The UPDATE has no WHERE clause, so every row of companyrefunddays receives RefDays. Returns
    ''' 1 on success, 0 on an exception, and the Integer default 0 when connect() fails.
    ''' </summary>
    Public Function UpdateRefundDays(ByVal RefDays As Integer) As Integer
        Dim cm2 As New MySqlCommand
        Try
            If connect() = True Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "update companyrefunddays set NoOfDays = @NoOfDays"
                    .Parameters.AddWithValue("@NoOfDays", RefDays)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Update Refund Days")
            Return 0
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads NoOfDays from every row but keeps the last one read: with rows 7 and then 14, the loop
    ''' leaves 14. An empty table leaves RefundDays at 0. Exceptions are swallowed and fall through
    ''' to Return 0, so 0 can mean a stored 0, no row at all, or a failure.
    ''' </summary>
    Public Function selectRefundDays() As Integer
        Dim dr As MySqlDataReader
        Dim cm2 As New MySqlCommand
        Dim RefundDays As Integer

        Try
            If connect() = True Then
                With cm2
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select NoOfDays from companyrefunddays "

                    dr = .ExecuteReader

                    Do While dr.Read
                        RefundDays = CType(dr("NoOfDays"), Integer)
                    Loop
                    dr.Close()
                    Return RefundDays
                End With
            End If
        Catch ex As Exception
        Finally
            If cm2.Connection IsNot Nothing Then cm2.Connection.Close()
            cm2.Dispose()
        End Try
        Return 0
    End Function

End Class
