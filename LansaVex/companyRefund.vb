''' <summary>
''' Holds one refund payment made to a vendor and carries its own MySQL data access. Each method
''' runs a stored procedure or SQL text on the shared _cn only after connect() returns True, then
''' closes that connection and disposes the command in a Finally block. Writes send the instance's
''' current property values as parameters, so callers fill the object through the constructor or
''' setters before calling add, edit or delete. Reads build a new companyRefund for each row and
''' return them in an ArrayList, or Nothing when connect() fails or an exception is caught. The same
''' class also reads and writes the single refund day count.
''' </summary>
<Serializable()> _
Public Class companyRefund
    ''' <summary>
    ''' Key of the refund row; editcompanyRefund and deletecompanyRefund use it to find the record.
    ''' </summary>
    Private _refundpaymentid As Integer
    Private _amountpaid As Decimal
    Private _datepaid As Date
    ''' <summary>
    ''' Only its userid is read when saving or editing, so it must be set first; if it is Nothing
    ''' the resulting exception is caught and the write reports failure.
    ''' </summary>
    Private _user As User
    Private _paymode As String
    ''' <summary>
    ''' addcompanyRefund always reads cheque.Number, whatever the payment mode, so a Nothing value
    ''' here makes the insert fail inside the Try.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Declared without a type, so it is an Object used late-bound. addcompanyRefund casts it by
    ''' _vendortype, while the select and edit methods read a vendorid member from it directly.
    ''' </summary>
    Private _vendor
    ''' <summary>
    ''' addcompanyRefund treats only a lowercase s as a shipping line. Every other value, including
    ''' the Chr(0) default, is handled as a shipping agent.
    ''' </summary>
    Private _vendortype As Char
    Private _cashSave As String
    Private _Depositid As Integer

    Public Property refundpaymentid() As Integer
        Get
            Return _refundpaymentid
        End Get
        Set(ByVal value As Integer)
            _refundpaymentid = value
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

    ''' <summary>
    ''' No As clause, so the property is Object and accepts either vendor class.
    ''' </summary>
    Public Property vendor()
        Get
            Return _vendor
        End Get
        Set(ByVal value)
            _vendor = value
        End Set
    End Property

    Public Property Depositid() As Integer
        Get
            Return _Depositid
        End Get
        Set(ByVal value As Integer)
            _Depositid = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so readers fill only the columns they have, and positional
    ''' callers must keep this order; selectvendorcredits passes just (0, credit). A Date given as
    ''' Nothing becomes DateTime.MinValue, and a Char given as Nothing becomes Chr(0).
    ''' </summary>
    Public Sub New(Optional ByVal prefundpaymentid As Integer = 0, Optional ByVal pamountpaid As Decimal = 0,
                   Optional ByVal pdatepaid As Date = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal ppaymentmode As String = "",
                   Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pvendortype As Char = Nothing,
                   Optional ByVal pvendor As Object = Nothing, Optional ByVal pcashSave As String = "", Optional ByVal pDepositid As Integer = 0)
        _refundpaymentid = prefundpaymentid
        _datepaid = pdatepaid
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _amountpaid = pamountpaid
        _vendortype = pvendortype
        _vendor = pvendor
        _cashSave = pcashSave
        _Depositid = pDepositid
    End Sub

    ''' <summary>
    ''' Inserts this refund through addcompanyrefundpayment, sending the instance's fields plus the
    ''' debit-side account details from the arguments, which are not stored on the object. Returns
    ''' True once the procedure runs. Returns False if connect() fails or any step throws, and in
    ''' the throw case the message is also shown to the user.
    ''' </summary>
    Public Function addcompanyRefund(ByVal DrAccID As Short, ByVal DrAccItemID As Short, ByVal vAccountName As String, ByVal vDrAccType As String, ByVal bnkID As Short, Optional pConsignee As Boolean = False) As Boolean
        Dim ti As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcompanyrefundpayment"

                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pdepositid", Depositid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequenumber", cheque.Number)
                    .Parameters.AddWithValue("pvendortype", vendortype)

                    ' Picks the vendor id by type: with vendortype "s" the vendor is cast to
                    ' shippingline, otherwise to shippingagent. A mismatched object makes CType
                    ' throw, so the method returns False.
                    If vendortype = "s" Then
                        .Parameters.AddWithValue("pvendorid", CType(vendor, shippingline).shippinglineid)
                    Else
                        .Parameters.AddWithValue("pvendorid", CType(vendor, shippingagent).shippingagentid)
                    End If

                    .Parameters.AddWithValue("pCashSave", cashSave)

                    ' The debit account, item, name, type and bank values go straight from the
                    ' arguments to the procedure.
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pAccountName", vAccountName)
                    .Parameters.AddWithValue("pDrAccountType", vDrAccType)
                    .Parameters.AddWithValue("pBankID", bnkID)
                    .Parameters.AddWithValue("pConsignee", pConsignee)

                    .ExecuteNonQuery()

                    Return True
                End With
            End If

        Catch ex As Exception
            ' Shows the error to the user rather than rethrowing, so callers see only the False
            ' result.
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' Runs after Return True and Return False alike, so the parameters are cleared and the
            ' connection closed on every path.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return False
    End Function

    ''' <summary>
    ''' Lists refunds for the current vendor. Set vendor first, because vendor.vendorid is resolved
    ''' at run time.
    ''' </summary>
    Public Function selectcompanyRefund() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcompanyRefunds"
                    .Parameters.AddWithValue("pvendorid", vendor.vendorid)
                    rd = .ExecuteReader
                End With

                Dim cashRef As companyRefund
                Dim al As New ArrayList
                While rd.Read
                    ' Maps the credit-prefixed columns onto the refund fields, turning a null
                    ' paymode into an empty string. IIf evaluates both of its arguments before
                    ' choosing one.
                    cashRef = New companyRefund(CInt(rd("creditpaymentid")), CDec(rd("creditamount")),
                                           CDate(rd("creditdatepaid")), New User(CInt(rd("credituserid"))), IIf(rd("creditpaymode") Is DBNull.Value, "", rd("creditpaymode")))
                    al.Add(cashRef)
                End While
                ' The reader is closed before Return, and the Finally block then closes the
                ' connection.
                rd.Close()
                Return al
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Same row shape as selectcompanyRefund but from selectvendoramountdue with plain column
    ''' names. Its Catch shows nothing, so a failure reaches the caller only as Nothing.
    ''' </summary>
    Public Function selectvendoramountdue() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendoramountdue"
                    .Parameters.AddWithValue("pvendorid", vendor.vendorid)
                    rd = .ExecuteReader
                End With

                Dim refund As companyRefund
                Dim al As New ArrayList
                While rd.Read
                    refund = New companyRefund(CInt(rd("refundpaymentid")), CDec(rd("amountpaid")), CDate(rd("datepaid")), New User(CInt(rd("userid"))), IIf(rd("paymentmode") Is DBNull.Value, "", rd("paymentmode")))
                    al.Add(refund)
                End While
                rd.Close()
                Return al
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Sets a vendor's credit to vcredit through editvendorcredit. If connect() returns False, the
    ''' function reaches End Function with no Return, and VB then yields the Boolean default False.
    ''' </summary>
    Public Function editvendorcredit(ByVal vcredit As Decimal, ByVal vvendorid As Integer) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With cmd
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Updates only the payment mode, vendor, user and amount of the row keyed by refundpaymentid.
    ''' The date, cheque, deposit and vendor type are not sent.
    ''' </summary>
    Public Function editcompanyRefund() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With cmd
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Reports through an Integer: 1 once the procedure ran, 0 on failure or when connect() returns
    ''' False. The error message is shown before 0 is returned.
    ''' </summary>
    Public Function deletecompanyRefund() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With cmd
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return 0
    End Function

    ''' <summary>
    ''' month and year are passed through as strings, with no parsing or range check here.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    rd = .ExecuteReader
                End With

                Dim refund As companyRefund
                Dim al As New ArrayList

                While rd.Read
                    ' Positional mapping puts the vendoraddress column into paymentmode, the fifth
                    ' argument, and leaves user and cheque as Nothing. CStr throws on a null
                    ' address, which ends the read in the Catch.
                    refund = New companyRefund(CInt(rd("refundpaymentid")), CDec(rd("amountpaid")), CDate(rd("datepaid")),
                                               Nothing, CStr(rd("vendoraddress")), Nothing)
                    al.Add(refund)
                End While
                rd.Close()
                Return al
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns one entry per credit row across all vendors, ordered by vendor name. Only the credit
    ''' column is kept, each with refundpaymentid 0, so the list carries amounts but not which
    ''' vendor or house they belong to.
    ''' </summary>
    Public Function selectvendorcredits() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The comma joins act as inner joins: a credit appears only if its vendor
                    ' exists and its houseid matches a norrarixs row whose oceanmasterid matches
                    ' an oceanmasters row.
                    .CommandText = "select * from vendorcredits cr,vendors cl,norrarixs oh,oceanmasters om where cr.vendorid = cl.vendorid and oh.oceanmasterid = om.oceanmasterid and oh.norrarixid = cr.houseid order by cl.vendorname"


                    rd = .ExecuteReader
                End With

                Dim credit As companyRefund
                Dim al As New ArrayList
                While rd.Read

                    credit = New companyRefund(0, CDec(rd("credit")))
                    al.Add(credit)
                End While
                ' Returned without closing the reader; closing the connection in Finally is what
                ' releases it.
                Return al
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    Public Function selectvendorcredits(ByVal vvendorid As Integer) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from vendorcredits cr,vendors cl,norrarixs oh,oceanmasters om where cr.vendorid = cl.vendorid and oh.oceanmasterid = om.oceanmasterid and oh.norrarixid = cr.houseid and cr.vendorid = @vendorid order by cl.vendorname"
                    .Parameters.AddWithValue("@vendorid", vvendorid)

                    rd = .ExecuteReader
                End With

                Dim credit As companyRefund
                Dim al As New ArrayList
                While rd.Read

                    credit = New companyRefund(0, CDec(rd("credit")))
                    al.Add(credit)
                End While
                Return al
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Moves vcredit from house vhouseFrom to house vhouseTo for vendor clID in one call to
    ''' transfervendorcredit. Returns False on any error, and also when connect() fails, through the
    ''' Boolean default.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As Decimal, ByVal vhouseFrom As Integer, ByVal vhouseTo As Integer, ByVal clID As Integer) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With cmd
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' The UPDATE has no WHERE, so NoOfDays is set on every row of companyrefunddays. Returns 1 on
    ''' success and 0 after showing an error; when connect() returns False, the Integer default 0 is
    ''' returned.
    ''' </summary>
    Public Function UpdateRefundDays(ByVal RefDays As Integer) As Integer

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With cmd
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads the refund day count. With several rows the last one read wins; with no rows, or on a
    ''' silent error, 0 is returned.
    ''' </summary>
    Public Function selectRefundDays() As Integer
        Dim num As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select NoOfDays from companyrefunddays "
                    rd = .ExecuteReader
                End With
                ' num starts at 0 and is overwritten for each row, so an empty table leaves it at
                ' 0.
                While rd.Read
                    num = CInt(rd("NoOfDays"))
                End While
                rd.Close()
                Return num
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        Return 0
    End Function
End Class
