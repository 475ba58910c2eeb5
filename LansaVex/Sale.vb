' A serializable sale record holding amounts, dates, origin and destination, user, cheque, invoice
' and petty cash links, which it reads and writes through MySQL stored procedures. Each database
' method calls MainModule.connect, binds the shared connection _cn to a new command, and fills the
' procedure's parameters from this object's properties. It then runs the procedure and closes the
' connection and disposes the command in Finally. Callers must set every property a method reads
' before calling it. selectsale works the other way, building new sale objects from rows in a date
' range and returning them in an ArrayList.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable>
Public Class sale
    Private _saleid As Integer
    Private _pettycashtransaction As pettycashtransaction
    Private _saleamount As Decimal
    ''' <summary>
    ''' The full amount owed, set only through Totalamount since the constructor never assigns it;
    ''' amoundue subtracts _saleamount from it.
    ''' </summary>
    Private _totalamount As Decimal
    Private _amountpaid As Decimal
    ''' <summary>
    ''' Only stored and returned here: the constructor leaves it at 0 and no database method sends
    ''' or reads it.
    ''' </summary>
    Private _balance As Decimal
    Private _saledate As Date
    Private _destination As destination
    Private _origin As destination
    Private _user As User
    Private _paymode As String
    Private _cheque As chequenumber
    Private _saledescription As String
    ''' <summary>
    ''' Kept in upper case when written through VehicleNumber, but the constructor assigns it
    ''' directly, so the getter uppercases again on read.
    ''' </summary>
    Private _carnumber As String
    Private _BillofLading As String
    Private _cashSave As String
    Private _invoice As clientinvoice
    Private _by As Byte()

    Public Property Saleid() As Integer
        Get
            Return _saleid
        End Get
        Set(ByVal value As Integer)
            _saleid = value
        End Set
    End Property

    Public Property Totalamount() As Decimal
        Get
            Return _totalamount
        End Get
        Set(ByVal value As Decimal)
                _totalamount = value
        End Set
    End Property

    Public Property paypettycashtransaction() As pettycashtransaction
        Get
            Return _pettycashtransaction
        End Get
        Set(ByVal value As pettycashtransaction)
            _pettycashtransaction = value
        End Set
    End Property

    ''' <summary>
    ''' Computed on each read, not stored: with Totalamount 1000 and Saleamount 400 it returns 600,
    ''' and it goes negative when Saleamount exceeds Totalamount.
    ''' </summary>
    Public ReadOnly Property amoundue() As Decimal
        Get
            Return _totalamount - _saleamount
        End Get
    End Property

    Public Property Amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal value As Decimal)
            _amountpaid = value
        End Set
    End Property

    Public Property Saleamount() As Decimal
        Get
            Return _saleamount
        End Get
        Set(ByVal value As Decimal)
            _saleamount = value
        End Set
    End Property

    Public Property Balance() As Decimal
        Get
            Return _balance
        End Get
        Set(ByVal value As Decimal)
            _balance = value
        End Set
    End Property

    Public Property Saledate() As Date
        Get
            Return _saledate
        End Get
        Set(ByVal value As Date)
            _saledate = value
        End Set
    End Property

    Public Property Destination() As destination
        Get
            Return _destination
        End Get
        Set(ByVal value As destination)
            _destination = value
        End Set
    End Property

    Public Property Origin() As destination
        Get
            Return _origin
        End Get
        Set(ByVal value As destination)
            _origin = value
        End Set
    End Property

    Public Property Userdetail() As User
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

    Public Property saledescription() As String
        Get
            Return _saledescription
        End Get
        Set(ByVal value As String)
            _saledescription = value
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

    Public Property cashSave() As String
        Get
            Return _cashSave
        End Get
        Set(ByVal value As String)
            _cashSave = value
        End Set
    End Property

    ''' <summary>
    ''' Both getter and setter uppercase, so "ab12" set or passed to the constructor reads back as
    ''' "AB12"; a Nothing value makes either side throw a NullReferenceException.
    ''' </summary>
    Public Property VehicleNumber() As String
        Get
            Return _carnumber.ToUpper
        End Get
        Set(ByVal value As String)
            _carnumber = value.ToUpper
        End Set
    End Property

    Public Property byt() As Byte()
        Get
            Return _by
        End Get
        Set(ByVal value As Byte())
            _by = value
        End Set
    End Property

    Public Property Invoice() As clientinvoice
        Get
            Return _invoice
        End Get
        Set(ByVal value As clientinvoice)
            _invoice = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, but Totalamount and Balance are never set here and stay 0, and
    ''' an omitted psaledate becomes Date.MinValue. pCarNumber defaults to "" so VehicleNumber can
    ''' be read safely unless Nothing is passed explicitly.
    ''' </summary>
    Public Sub New(Optional ByVal psaleid As Integer = 0, Optional ByVal ppettycashtransaction As pettycashtransaction = Nothing, Optional ByVal pamountpaid As Decimal = 0.0, Optional ByVal psaledate As Date = Nothing, Optional ByVal pDestination As destination = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal psaleamount As Decimal = 0.0, Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal psaledescription As String = "", Optional ByVal pCarNumber As String = "", Optional ByVal pBillofLading As String = "", Optional ByVal pCashSave As String = "", Optional ByVal pbyt As Byte() = Nothing, Optional ByVal porigin As destination = Nothing, Optional ByVal pInvoice As clientinvoice = Nothing)
        Me.Saleid = psaleid
        Me._pettycashtransaction = ppettycashtransaction
        Me.Saleamount = psaleamount
        Me._pettycashtransaction = ppettycashtransaction
        Me._amountpaid = pamountpaid
        Me.Saledate = psaledate
        Me.Destination = pDestination
        Me._user = puser
        Me._paymode = ppaymentmode
        Me._cheque = pcheque
        Me.saledescription = psaledescription
        Me._BillofLading = pBillofLading
        Me.cashSave = pCashSave
        Me._carnumber = pCarNumber
        Me._by = pbyt
        Me.Origin = porigin
        Me.Invoice = pInvoice
    End Sub

    Public Function addclientpayment() As Boolean
        Dim cm As New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect returns False, nothing runs, cm.Connection stays Nothing so Finally
            ' skips Close, and the method reaches its final Return False.
            If MainModule.connect Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientpayment"
                    .Parameters.AddWithValue("ptotalamount", Me.Totalamount)
                    ' paypettycashtransaction, Destination and Userdetail must all be set; a
                    ' Nothing one throws here, which the Catch turns into a message box and a
                    ' False result.
                    .Parameters.AddWithValue("ppettycashtransid", Me.paypettycashtransaction.pettycashtransid)
                    .Parameters.AddWithValue("pDestinationID", Me.Destination.destinationID)
                    .Parameters.AddWithValue("puserid", Me.Userdetail.userid)
                    .Parameters.AddWithValue("pBillofLading", Me.BillofLading)
                    .ExecuteNonQuery()
                    ' Returning from inside the Try still runs Finally, so the shared connection
                    ' is closed after every successful call.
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
    ''' Sends the sale's own values together with the bank and debit account values the caller
    ''' supplies. Userdetail, Invoice, Destination, Origin and cheque must all be non-Nothing, or
    ''' the dereference throws into the Catch and the method returns False.
    ''' </summary>
    Public Function addsalepayment(ByVal bankid As Int16, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String) As Boolean
        Dim cm As New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If MainModule.connect Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsale"
                    .Parameters.AddWithValue("psaleamount", Me.Saleamount)
                    .Parameters.AddWithValue("pdatepaid", Me.Saledate)
                    .Parameters.AddWithValue("pBillofLading", Me.BillofLading)
                    .Parameters.AddWithValue("puserid", Me.Userdetail.userid)
                    .Parameters.AddWithValue("pInvoiceID", Me.Invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pDestinationid", Me.Destination.destinationID)
                    .Parameters.AddWithValue("pOriginID", Me.Origin.destinationID)
                    .Parameters.AddWithValue("psaledescription", Me.saledescription)
                    ' The value sent is the uppercased form from the VehicleNumber getter.
                    .Parameters.AddWithValue("pCarNumber", Me.VehicleNumber)
                    ' cheque must be set even when payment is not by cheque, because its Number is
                    ' read unconditionally.
                    .Parameters.AddWithValue("pchequeNumber", Me.cheque.Number)
                    .Parameters.AddWithValue("pbankID", bankid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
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
    ''' Passes the current BillofLading together with the petty cash transaction and destination IDs
    ''' to the changeInvoiceBillofLading procedure; it shares the same connect, Finally and
    ''' False-on-failure pattern as the other writers.
    ''' </summary>
    Public Function changeInvoiceBillofLading1() As Boolean
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cm As New MySqlCommand
        Try
            If MainModule.connect Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "changeInvoiceBillofLading"
                    .Parameters.AddWithValue("pBillofLading", Me.BillofLading)
                    .Parameters.AddWithValue("ppettycashtransid", Me.paypettycashtransaction.pettycashtransid)
                    .Parameters.AddWithValue("pDestinationID", Me.Destination.destinationID)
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
    ''' Returns every sale the selectSale procedure yields for date1 to date2, or Nothing when
    ''' connect fails or any exception occurs, since the Catch is empty and shows no message. A
    ''' range with no rows gives an empty ArrayList, not Nothing.
    ''' </summary>
    Public Function selectsale(ByVal date1 As Date, ByVal date2 As Date) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If MainModule.connect Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectSale"
                    .Parameters.AddWithValue("pdate1", date1)
                    .Parameters.AddWithValue("pdate2", date2)

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        ' Each linked object is built from only the columns named here. The petty
                        ' cash transaction takes only transid, each destination gets id 0 plus its
                        ' column value, and the user gets id 0 plus fullname. Amountpaid, cheque,
                        ' cashSave, byt and Invoice are left empty, so these objects cannot be
                        ' passed to addsalepayment as they are. A DBNull in a column bound to a
                        ' typed parameter such as saleid fails conversion, which ends the whole
                        ' read with Nothing.
                        Dim sales As New sale(dr("saleid"), New pettycashtransaction(dr("transid"), Nothing, 0.0, Nothing, Nothing, "", "", Date.MinValue, Nothing, Nothing, Nothing, "", "", "", "Pending", Nothing, "", Nothing, "", Nothing, "", 0, Nothing, Nothing, Nothing), 0.0,
                            dr("saledate"),
                            New destination(0, dr("destination"), 0.0, 0.0),
                            New User(0, dr("fullname"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                            dr("saleamount"), dr("paymode"), Nothing, dr("saledescription") & " - " & dr("Description"),
                            dr("vehiclenumber"), dr("BillofLading"), "", Nothing, New destination(0, dr("Origin"), 0.0, 0.0), Nothing)
                        mylist.Add(sales)
                    End While
                    ' The reader is closed before returning, and Finally then closes the
                    ' connection it used.
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached when connect returns False or after any exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the stored amount paid, payment mode, sale amount, user and date for Saleid;
    ''' Userdetail must be set. After a failure the message box shows, and with no Return on that
    ''' path the function yields its default value, False.
    ''' </summary>
    Public Function editamountpaid() As Boolean
        Dim cm As New MySqlCommand
        Try
            If MainModule.connect Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("psaleid", Me.Saleid)
                    .Parameters.AddWithValue("pamountpaid", Me.Amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", Me.paymentmode)
                    .Parameters.AddWithValue("psaleamount", Me.Saleamount)
                    .Parameters.AddWithValue("puserid", Me.Userdetail.userid)
                    .Parameters.AddWithValue("psaledate", Me.Saledate)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends the sale ID together with its transaction, bill of lading, vehicle number and amount,
    ''' and returns 1 on success and 0 on an exception. paypettycashtransaction must be set, and so
    ''' must the vehicle number, because the VehicleNumber getter throws on Nothing.
    ''' </summary>
    Public Function deletesale() As Integer
        Dim cm As New MySqlCommand
        Try
            If MainModule.connect Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletesale"
                    .Parameters.AddWithValue("psaleid", Me.Saleid)
                    .Parameters.AddWithValue("ptransid", Me.paypettycashtransaction.pettycashtransid)
                    .Parameters.AddWithValue("pbilloflading", Me.BillofLading)
                    .Parameters.AddWithValue("pcarnumber", Me.VehicleNumber)
                    .Parameters.AddWithValue("psaleamount", Me.Saleamount)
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
        ' Reached only when connect returns False; False converts to the Integer 0, so callers see
        ' the same value as on an exception.
        Return False
    End Function


End Class
