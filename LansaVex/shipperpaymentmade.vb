' Holds one payment made against a shipper invoice and saves, edits, deletes and loads such
' payments in a MySQL database. Every data method calls connect(), points a new MySqlCommand at
' the shared _cn, and closes that connection and disposes the command in Finally, so each call
' opens and closes its own session. Insert and edit calls read their parameters from this
' instance, so userdetail, invoice and, for inserts, cheque must be set first. The list loaders
' build new instances from reader rows, nesting User, chequenumber, shipperinvoice, OceanMaster
' and shippingagent objects. Errors are caught: some methods show the message, and the loaders
' then return Nothing instead of a list.
Imports System.Globalization
Imports MySql.Data.MySqlClient
<Serializable()>
Public Class shipperpaymentmade

    Private _shipperpaymentid As Integer
    Public Property shipperpaymentid() As Integer
        Get
            Return _shipperpaymentid
        End Get
        Set(ByVal value As Integer)
            _shipperpaymentid = value
        End Set
    End Property
    Private _amountpaid As Decimal
    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal value As Decimal)
            _amountpaid = value
        End Set
    End Property
    Private _amountdue As Decimal
    Public Property amountdue() As Decimal
        Get
            Return _amountdue
        End Get
        Set(ByVal value As Decimal)
            _amountdue = value
        End Set
    End Property

    ''' <summary>
    ''' Sent as pPrevdeposit by addshipperpayment. No loader here fills it, so loaded records keep
    ''' 0.
    ''' </summary>
    Private _depositpayment As Decimal
    Public Property depositpayment() As Decimal
        Get
            Return _depositpayment
        End Get
        Set(ByVal value As Decimal)
            _depositpayment = value
        End Set
    End Property

    Private _balance As Decimal
    Public Property balance() As Decimal
        Get
            Return _balance
        End Get
        Set(ByVal value As Decimal)
            _balance = value
        End Set
    End Property
    Private _datepaid As Date
    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal value As Date)
            _datepaid = value
        End Set
    End Property
    ''' <summary>
    ''' addshipperpayment, editshipperpayment and editamountpaid read userid from this object, so it
    ''' must not be Nothing before those calls.
    ''' </summary>
    Private _user As User
    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Private _paymode As String
    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property
    ''' <summary>
    ''' addshipperpayment reads Number and Bank from this object. Loaders fill it from chequeid and
    ''' number columns, or with an empty chequenumber in the date-range loader.
    ''' </summary>
    Private _cheque As chequenumber
    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(ByVal value As chequenumber)
            _cheque = value
        End Set
    End Property
    ''' <summary>
    ''' Read by addshipperpayment, Enterinvoiceid and editshipperpayment for its id, and by
    ''' selectshipperpayment for its shipper's shippingagentid.
    ''' </summary>
    Private _invoice As shipperinvoice
    Public Property invoice() As shipperinvoice
        Get
            Return _invoice
        End Get
        Set(ByVal value As shipperinvoice)
            _invoice = value
        End Set
    End Property
    ''' <summary>
    ''' Passed as a string in pCashSave together with the bankInto flags that addshipperpayment
    ''' takes.
    ''' </summary>
    Private _cashSave As String
    Public Property cashSave() As String
        Get
            Return _cashSave
        End Get
        Set(ByVal value As String)
            _cashSave = value
        End Set
    End Property
    Private _notes As String
    Public Property Notes() As String
        Get
            Return _notes
        End Get
        Set(value As String)
            _notes = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional. Passing Nothing for the Integer, Decimal and Date parameters
    ''' gives 0, 0D and the default Date, and the strings default to "". The loaders that pass only
    ''' an id therefore get records whose amounts are zero and whose user, cheque and invoice are
    ''' Nothing.
    ''' </summary>
    Public Sub New(Optional pshipperpaymentid As Integer = Nothing, Optional pamountdue As Decimal = Nothing, Optional pamountpaid As Decimal = Nothing, Optional pbalance As Decimal = Nothing, Optional pdatepaid As Date = Nothing, Optional puser As User = Nothing, Optional ppaymentmode As String = "", Optional pcheque As chequenumber = Nothing, Optional pinvoice As shipperinvoice = Nothing, Optional pdepositpayment As Decimal = Nothing, Optional pcashSave As String = "", Optional pNotes As String = "")

        Me.shipperpaymentid = pshipperpaymentid
        Me.amountpaid = pamountpaid
        Me.balance = pbalance
        Me.datepaid = pdatepaid
        Me.userdetail = puser
        Me.paymentmode = ppaymentmode
        Me.cheque = pcheque
        Me.invoice = pinvoice
        Me.amountdue = pamountdue
        Me.depositpayment = pdepositpayment
        Me.cashSave = pcashSave
        Me.Notes = pNotes
    End Sub


    ''' <summary>
    ''' Sends 13 parameters: ten from this instance's fields and the two bankInto flags, which are
    ''' passed through unchanged. Returns True once the procedure finishes without error. Returns
    ''' False after showing the message if anything throws, or without a message when connect()
    ''' fails.
    ''' </summary>
    Function addshipperpayment(ByVal bankIntoCheque As Int16, ByVal bankIntoCash As Int16) As Boolean
        Dim cm As New MySqlCommand
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshipperpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountdue", amountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    ' userdetail, invoice and cheque are dereferenced here. If any is Nothing, the
                    ' exception goes to the Catch, so the user sees the message and the call
                    ' returns False.
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.shipperinvoiceid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pPrevdeposit", depositpayment)
                    .Parameters.AddWithValue("pCashSave", cashSave)
                    .Parameters.AddWithValue("pbankIntoCheque", bankIntoCheque)
                    .Parameters.AddWithValue("pbankIntoCash", bankIntoCash)
                    .Parameters.AddWithValue("pNotes", Notes)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return True, so the connection is closed before the caller
            ' sees the result. Connection is still Nothing when connect() failed, which is why it
            ' is checked.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function
    Function searchshipperpayment(ByVal sql As String) As ArrayList
        Dim rd As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim s1 As String = ""
                    Dim s2 As String = ""
                    Dim cmd As String = ""
                    ' Column names are joined into the SQL text directly, while the user's words
                    ' reach the server only as parameters.
                    Dim a1() As String = {"amountpaid", "paymentmode", "shippername"}
                    ' A double, leading or trailing space yields no empty word. Only an empty
                    ' search keeps one, whose pattern "%%" matches every row.
                    Dim a2() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    For Each i1 In a2
                        ' s1 is empty on the first word, so ") or (" appears only between word
                        ' groups. s2 is reset per word so " or " appears only between columns.
                        cmd += s1
                        s2 = ""
                        Dim pname As String = "@search" & n
                        ' Each word gets its own numbered parameter, so repeated words do not
                        ' clash. Any % or _ typed by the user still acts as a LIKE wildcard.
                        .Parameters.AddWithValue(pname, "%" + i1 + "%")
                        n += 1
                        For Each i2 In a1
                            cmd += s2
                            cmd += i2 + " like " + pname
                            s2 = " or "
                        Next
                        s1 = ") or ("
                    Next
                    cmd = "select * from shipperpayments where ((" + cmd + "))"
                    .CommandText = cmd
                    .CommandType = CommandType.Text
                    Dim l As New ArrayList
                    rd = .ExecuteReader
                    While rd.Read
                        ' Only the id is copied. Every other field keeps the constructor defaults.
                        Dim shipperpayment As New shipperpaymentmade(rd("shipperpaymentid"))
                        l.Add(shipperpayment)
                    End While
                    rd.Close()
                    Return l
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached when connect() fails or when the query throws, because the empty Catch falls
        ' through. Callers get Nothing in both cases, not an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists payments for one shipper, taken from invoice.shipper.shippingagentid. So invoice and
    ''' its shipper must be set on the instance this is called on, or the error is swallowed and
    ''' Nothing is returned.
    ''' </summary>
    Public Function selectshipperpayment() As ArrayList
        Dim rd As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperpayments"
                    .Parameters.AddWithValue("pshipperid", invoice.shipper.shippingagentid)
                    rd = .ExecuteReader
                    Dim a As New ArrayList
                    While rd.Read
                        ' Null chequeid becomes "0", and null number and invoicenotes become "".
                        ' Every other column is read as is. The payment id comes from column
                        ' paymentid, and the invoice's user comes from invoiceuserid.
                        Dim shipperpayment As New shipperpaymentmade(rd("paymentid"), rd("paymentamountdue"), rd("amountpaid"), rd("balance"), rd("datepaid"), New User(rd("paymentuserid")), rd("paymentmode"), New chequenumber(IIf(rd("chequeid") Is System.DBNull.Value, "0", rd("chequeid")), IIf(rd("number") Is System.DBNull.Value, "", rd("number"))), New shipperinvoice(rd("invoiceid"), rd("invoiceamount"), New OceanMaster(rd("oceanmasterid"), Nothing, "", Nothing, rd("billoflading")), New shippingagent(rd("shipperid")), New User(rd("invoiceuserid")), rd("invoicenumber"), rd("invoicedate"), IIf(rd("invoicenotes") Is System.DBNull.Value, "", rd("invoicenotes")), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue")))
                        a.Add(shipperpayment)
                    End While
                    rd.Close()
                    Return a
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs a procedure with no parameters and keeps only shipperpaymentid from each row, so the
    ''' returned records carry just their ids.
    ''' </summary>
    Function selectchequepaymentdetails() As ArrayList
        Dim rd As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    rd = .ExecuteReader
                    Dim a As New ArrayList
                    While rd.Read
                        Dim shipperpayment As New shipperpaymentmade(rd("shipperpaymentid"))
                        a.Add(shipperpayment)
                    End While
                    rd.Close()
                    Return a
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a record whose only meaningful field is invoice, built from an invoiceid.
    ''' </summary>
    Public Function selectinvoiceid() As shipperpaymentmade
        Dim rd As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select invoiceid from invoiceids"
                    rd = .ExecuteReader
                    ' Kept if the query returns no rows, in which case the caller gets a record
                    ' whose invoice is Nothing.
                    Dim shipperpayment As New shipperpaymentmade
                    While rd.Read
                        ' Each row replaces the previous record, so with several rows the last one
                        ' read wins. The invoice is the ninth positional argument, after the
                        ' cheque placeholder.
                        shipperpayment = New shipperpaymentmade(0, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, New shipperinvoice(rd("invoiceid")))
                    End While
                    rd.Close()
                    Return shipperpayment
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    Function Enterinvoiceid() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshipperpaymentinvoice"
                    .Parameters.AddWithValue("pinvoiceid", invoice.shipperinvoiceid)
                    ' ExecuteNonQuery's affected-row count is converted to Boolean. For example, 1
                    ' row gives True and 0 rows gives False. Any error is swallowed and ends at
                    ' Return False below.
                    Return .ExecuteNonQuery
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates amount, date, mode, user and invoice for the row with this shipperpaymentid. It
    ''' returns True on completion and False on error. When connect() fails, no Return is reached,
    ''' and the function yields the Boolean default, False.
    ''' </summary>
    Function editshipperpayment() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshipperpaymentmade"
                    .Parameters.AddWithValue("pshipperpaymentid", shipperpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("ppaymode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pinvoiceid", invoice.shipperinvoiceid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Like editshipperpayment but sends no invoice id, and shows the error message before
    ''' returning False. It yields False the same way when connect() fails.
    ''' </summary>
    Function editamountpaid() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("pshipperpaymentid", shipperpaymentid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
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
    ''' Returns an Integer flag, not a Boolean: 1 when the procedure ran, 0 on error (after an
    ''' exclamation box) or when connect() fails.
    ''' </summary>
    Function deleteshipperpayment() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshipperpayment"
                    .Parameters.AddWithValue("pshipperpaymentid", shipperpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return 0
    End Function
    'it selects a shipper payment's detail using the month and year
    Public Function selectPaymentList(ByVal month As String, year As String) As ArrayList
        Dim rd As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    ' Month and year go to the procedure as strings, so their format must be what
                    ' selectPaymentList expects.
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    rd = .ExecuteReader
                    Dim a As New ArrayList
                    While rd.Read
                        ' A null chequeid becomes "0". The procedure returns number and notes
                        ' from NOT NULL columns, so they are read as they are.
                        Dim payment As New shipperpaymentmade(rd("shipperpaymentid"), rd("paymentamountdue"), rd("amountpaid"), rd("balance"), rd("datepaid"), New User(rd("paymentuserid")), rd("paymentmode"), New chequenumber(IIf(rd("chequeid") Is System.DBNull.Value, "0", rd("chequeid")), rd("number")), New shipperinvoice(rd("invoiceid"), rd("invoiceamount"), New OceanMaster(rd("oceanmasterid"), Nothing, "", Nothing, rd("billoflading")), New shippingagent(rd("shipperid")), New User(rd("userid")), rd("invoicenumber"), rd("invoicedate"), rd("notes"), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue"), rd("invoicetype")))
                        a.Add(payment)
                    End While
                    rd.Close()
                    Return a
                End With
            End If
        Catch ex As Exception
            ' After the message, the Catch falls through to Return Nothing.
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    'it selects a shipper payment's detail using the start date and end date provided
    Public Function selectPaymentList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim rd As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperPaymentList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    rd = .ExecuteReader
                    Dim a As New ArrayList
                    While rd.Read
                        ' The cheque is a new chequenumber with no values, so no cheque details
                        ' come from this query. The shipper is built with its id, name and
                        ' address, unlike the other loaders, which pass only its id.
                        Dim payment As New shipperpaymentmade(rd("paymentid"), rd("paymentamountdue"), rd("amountpaid"), rd("balance"), rd("datepaid"), New User(rd("paymentuserid")), rd("paymentmode"), New chequenumber, New shipperinvoice(rd("invoiceid"), rd("invoiceamount"), New OceanMaster(rd("oceanmasterid"), Nothing, "", Nothing, rd("billoflading")), New shippingagent(rd("shippingagentid"), rd("shippingagentname"), rd("shippingagentaddress")), New User(rd("invoiceuserid")), rd("invoicenumber"), rd("invoicedate"), IIf(rd("invoicenotes") Is System.DBNull.Value, "", rd("invoicenotes")), rd("invoicestatus"), rd("totalamountpaid"), rd("amountdue")))
                        a.Add(payment)
                    End While
                    rd.Close()
                    Return a
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
End Class
