' Represents a client's freight deposit or invoice record and moves it to and from a MySQL
' database. Each write method sends some of the object's current property values to a named stored
' procedure, so callers must set those properties, usually including myclient and userdetail,
' before calling. Each read method returns new, partly filled instances built from the rows it
' gets back. Every database method opens the shared connection through connect(), uses _Cn for one
' command, then closes that connection and disposes the command in its Finally block, so no
' connection stays open between calls. Failures end in False, 0 or Nothing, sometimes after a
' message box.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Binary serialization of an instance also takes in the client, User and chequenumber objects it
''' holds, so those types must be serializable as well.
''' </summary>
<Serializable()> _
Public Class freightClientDeposit
    Private _DepositID As Integer
    Private _Details As String
    ''' <summary>
    ''' Kept as an Integer although the TransNo property takes and returns Decimal.
    ''' </summary>
    Private _TransNo As Integer
    Private _amountpaid As Decimal
    Private _datepaid As Date
    Private _client As client
    Private _user As User
    Private _paymode As String
    ''' <summary>
    ''' No method here sends or reads this field; it is only set through the constructor or the
    ''' property.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Several readers fill this from the invoiceno column, so for those rows it holds an invoice
    ''' number.
    ''' </summary>
    Private _DepositNumber As String
    ''' <summary>
    ''' SelectStatus fills this from the invoicestatus column; the write methods pass it as pstatus.
    ''' </summary>
    Private _status As String
    ''' <summary>
    ''' Only the constructor sets this, and the readers pass it the balance column, so it holds the
    ''' stored balance.
    ''' </summary>
    Private _amountdue As Decimal
    Public Property DepositID() As Integer
        Get
            Return _DepositID
        End Get
        Set(ByVal value As Integer)
            _DepositID = value
        End Set
    End Property
    ''' <summary>
    ''' A Decimal set here is narrowed into the Integer field. For example, 12.5 is stored as 12,
    ''' because halves round to even, and is read back as 12. A value outside the Integer range
    ''' throws an OverflowException.
    ''' </summary>
    Public Property TransNo() As Decimal
        Get
            Return _TransNo
        End Get
        Set(ByVal value As Decimal)
            _TransNo = value
        End Set
    End Property
    ''' <summary>
    ''' Read-only, so changing the amount due means building a new instance through the constructor.
    ''' </summary>
    Public ReadOnly Property amoundue() As Decimal
        Get
            Return _amountdue
        End Get
    End Property
    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal value As Decimal)
            _amountpaid = value
        End Set
    End Property
    Public Property Details() As String
        Get
            Return _Details
        End Get
        Set(ByVal value As String)
            _Details = value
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
    Public Property myclient() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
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
    Public Property DepositNumber() As String
        Get
            Return _DepositNumber
        End Get
        Set(ByVal value As String)
            _DepositNumber = value
        End Set
    End Property
    Public Property status() As String
        Get
            Return _status
        End Get
        Set(ByVal value As String)
            _status = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional. Readers pass Nothing for columns they skip, which gives 0 for
    ''' numbers and Date.MinValue for datepaid. The position of each argument matters, because the
    ''' readers fill it by order and not by name.
    ''' </summary>
    Public Sub New(Optional ByVal pDepositID As Integer = 0, Optional ByVal pclient As client = Nothing,
       Optional ByVal pTransNo As Decimal = 0.0, Optional ByVal pamountpaid As Decimal = 0.0,
       Optional ByVal pdatepaid As Date = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pDetails As String = "",
       Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pDepositNumber As String = "",
       Optional ByVal pamountdue As Decimal = 0.0, Optional ByVal pstatus As String = "")
        _DepositID = pDepositID
        _TransNo = pTransNo
        _Details = pDetails
        _amountpaid = pamountpaid
        _datepaid = pdatepaid
        _client = pclient
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _DepositNumber = pDepositNumber
        _status = pstatus
        _amountdue = pamountdue
    End Sub

    ''' <summary>
    ''' Only TransNo, the client id, the user id and status reach the procedure, so the other
    ''' properties have no effect on this insert.
    ''' </summary>
    Public Function addfreightClientDeposit() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() fails, the Try block is left without a command being run, and control
            ' reaches the final Return False.
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightClientDeposit"
                    .Parameters.AddWithValue("pTransNo", TransNo)
                    ' A myclient or userdetail that is Nothing throws here. The Catch block
                    ' reports that exception in a message box and returns False.
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pstatus", status)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The connection is only set once connect() has succeeded, so this check skips closing
            ' when the connection attempt failed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the current status and client id to the changeInvoiceStatus procedure. It returns True
    ''' once the call completes without an exception.
    ''' </summary>
    Public Function changeInvoiceStatus() As Boolean
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "changeInvoiceStatus"
                    .Parameters.AddWithValue("pstatus", status)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .ExecuteNonQuery()
                End With
                Return True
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
    ''' Each returned item carries only DepositID and, in its status property, the invoicestatus
    ''' column. Its other values are zero or empty.
    ''' </summary>
    Public Function SelectStatus() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectStatus"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        ' The twelfth argument is the status, so invoicestatus ends up in status.
                        ' The Nothing values leave TransNo, the amounts and the date at their
                        ' defaults.
                        fc = New freightClientDeposit(dr("DepositID"), Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, dr("invoicestatus"))
                        results.Add(fc)
                    End While
                    dr.Close()
                    ' The reader is already closed here, and the Finally block still runs after
                    ' this Return to close the connection.
                    Return results
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Splits the search text into words and returns the rows in which any word appears inside
    ''' amountpaid, paymentmode or clientname. Any failure, including a null argument, is caught
    ''' without a message and gives Nothing.
    ''' </summary>
    Public Function searchfreightClientDeposit(ByVal sql As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    Dim str As String = ""
                    Dim str2 As String = ""
                    Dim str6 As String = ""
                    Dim arr As String() = {"amountpaid", "paymentmode", "clientname"}
                    ' If the text is blank, the list holds one empty word. Otherwise runs of
                    ' spaces are split into separate words.
                    Dim agrs As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim n As Integer = 0
                    ' Only an empty search string produces an empty word (extra spaces are
                    ' dropped). Its pattern is "%%", which matches every row where any of the
                    ' three columns is not null.
                    For Each a As String In agrs
                        ' str is empty on the first pass and ") or (" after that, so each word's
                        ' three-column group is joined to the previous group. For "cash 500" the
                        ' final query reads: where ((amountpaid like @s0 or paymentmode like @s0
                        ' or clientname like @s0) or (amountpaid like @s1 or paymentmode like @s1
                        ' or clientname like @s1)).
                        str6 = str6 & str
                        str2 = ""
                        For Each ak As String In arr
                            str6 = str6 & str2 & ak & " like @s" & n
                            str2 = " or "
                        Next
                        ' The word is sent only as a parameter value wrapped in %, for example @s0
                        ' = "%cash%". A % or _ typed inside a word still acts as a LIKE wildcard.
                        .Parameters.AddWithValue("@s" & n, "%" & a & "%")
                        n += 1
                        str = ") or ("
                    Next
                    str6 = "select * from freightClientDeposits where ((" & str6 & "))"
                    .CommandText = str6
                    .CommandType = CommandType.Text
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader
                    While dr.Read()
                        ' Each row gives the ID, TransNo, amount, date, details and balance (as
                        ' amountdue). The client, the user and the payment mode stay empty. A null
                        ' in any of these columns fails conversion, and the empty Catch then turns
                        ' the whole call into Nothing.
                        fc = New freightClientDeposit(dr("DepositID"), Nothing, dr("TransNo"), dr("amountpaid"), dr("datepaid"), Nothing, dr("Details"), "", Nothing, "", dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the deposits of the current myclient through selectfreightClientDeposits. It returns
    ''' Nothing, with no message, on a failed connection or any error.
    ''' </summary>
    Public Function selectfreightClientDeposit() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfreightClientDeposits"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Only paymentmode is guarded against DB nulls, becoming "". invoiceno
                        ' goes into DepositNumber and balance into amountdue.
                        fc = New freightClientDeposit(dr("DepositID"), Nothing, dr("TransNo"), dr("amountpaid"), dr("datepaid"), Nothing, dr("Details"), IIf(dr("paymentmode") Is DBNull.Value, "", dr("paymentmode")), Nothing, dr("invoiceno"), dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The returned items carry the ID, details, payment mode and invoice number. Their amountdue
    ''' stays 0 because no amount column is read.
    ''' </summary>
    Public Function selectclientamountdue() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        fc = New freightClientDeposit(dr("DepositID"), Nothing, Nothing, Nothing, Nothing, Nothing, dr("Details"), IIf(dr("paymentmode") Is DBNull.Value, "", dr("paymentmode")), Nothing, dr("invoiceno"), Nothing, "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Unlike selectfreightClientDeposit, this passes paymentmode straight through. A null payment
    ''' mode therefore fails conversion, and the method returns Nothing.
    ''' </summary>
    Public Function selectchequepaymentdetails() As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequepaymentdetails"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        fc = New freightClientDeposit(dr("DepositID"), Nothing, dr("TransNo"), dr("amountpaid"), dr("datepaid"), Nothing, dr("Details"), dr("paymentmode"), Nothing, "", dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a single instance whose DepositNumber comes from the DepositNumbers table.
    ''' </summary>
    Public Function selectDepositNumber() As freightClientDeposit
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.Text
                    .CommandText = "select DepositNumber from DepositNumbers"
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    dr = .ExecuteReader()
                    ' Starting from a blank instance means an empty table still returns an object,
                    ' with DepositNumber "", rather than Nothing.
                    fc = New freightClientDeposit(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "")
                    While dr.Read
                        ' Each row replaces the previous instance, so with several rows the result
                        ' keeps the last one in reader order.
                        fc = New freightClientDeposit(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, dr("DepositNumber"), Nothing, "")
                    End While
                    dr.Close()
                    Return fc
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends DepositNumber, the client id and status to the editfreightClientDepositinvoice
    ''' procedure.
    ''' </summary>
    Public Function EnterDepositNumber() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightClientDepositinvoice"
                    .Parameters.AddWithValue("pDepositNumber", DepositNumber)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("pstatus", status)
                    ' The affected-row count becomes a Boolean: any nonzero count gives True, and
                    ' 0 gives False. Exceptions are swallowed and give False.
                    Return .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Updates through the editfreightClientDeposit procedure using TransNo, payment mode, client,
    ''' user and status. Exceptions give False with no message.
    ''' </summary>
    Public Function editfreightClientDeposit() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            ' If connect() fails, execution reaches End Function with no Return, and the function
            ' yields the Boolean default, False.
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightClientDeposit"
                    .Parameters.AddWithValue("pTransNo", TransNo)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pstatus", status)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Runs the same kind of update through editfreightClientDeposit_delete. If connect() fails, it
    ''' falls through to the default False as well.
    ''' </summary>
    Public Function editfreightClientDeposit_delete() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightClientDeposit_delete"
                    ' These parameter names end in 1 and must match that procedure's own parameter
                    ' names, not the ones used by editfreightClientDeposit.
                    .Parameters.AddWithValue("pTransNo1", TransNo)
                    .Parameters.AddWithValue("ppaymentmode1", paymentmode)
                    .Parameters.AddWithValue("pclientid1", myclient.clientid)
                    .Parameters.AddWithValue("puserid1", userdetail.userid)
                    .Parameters.AddWithValue("pstatus1", status)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Writes this object's amount, payment mode, details, date and user to the deposit with this
    ''' DepositID. The userdetail property must be set, or the call shows the error and returns
    ''' False.
    ''' </summary>
    Public Function editamountpaid() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editamountpaid"
                    .Parameters.AddWithValue("pDepositID", DepositID)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pDetails", Details)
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns the rows whose id column equals sid, read into a list like the other readers.
    ''' Details, payment mode and invoice number stay empty.
    ''' </summary>
    Public Function selectfreightClientDepositbyid(ByVal sid As Integer) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    ' sid is appended as its decimal text, so 42 gives "... where id = 42".
                    .CommandText = "select * from freightClientDeposits where id = " & sid
                    ' This second assignment is the one that takes effect, so the text runs as a
                    ' plain query and not as a procedure name.
                    .CommandType = CommandType.Text
                    Dim results As New ArrayList
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    dr = .ExecuteReader()
                    While dr.Read
                        fc = New freightClientDeposit(dr("DepositID"), Nothing, dr("TransNo"), dr("amountpaid"), dr("datepaid"), Nothing, "", "", Nothing, "", dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 once the deletefreightClientDeposit procedure runs without error. It returns 0
    ''' after an error message box or when connect() fails.
    ''' </summary>
    Public Function deletefreightClientDeposit() As Integer
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightClientDeposit"
                    .Parameters.AddWithValue("pDepositID", DepositID)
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
    ''' Lists invoices for the given year through selectInvoices. The year is passed to the
    ''' procedure as a string.
    ''' </summary>
    Public Function selectInvoices(ByVal year As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoices"
                    .Parameters.AddWithValue("pyear", year)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Each item's client is built from the row's clientid alone, with fixed
                        ' blank values in the other constructor arguments. Only the client id can
                        ' be relied on from this client object.
                        fc = New freightClientDeposit(dr("DepositID"), New client(dr("clientid"), "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), dr("TransNo"), dr("amountpaid"), dr("datepaid"), Nothing, dr("Details"), "", Nothing, dr("invoiceno"), dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The year comes before the month here, while the selectPaymentList(month, year) overload
    ''' takes them in the opposite order, so callers must match each signature.
    ''' </summary>
    Public Function selectInvoiceList(ByVal ayear As String, ByVal amonth As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceList"
                    .Parameters.AddWithValue("pyear", ayear)
                    .Parameters.AddWithValue("pmonth", amonth)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        fc = New freightClientDeposit(dr("DepositID"), New client(dr("clientid"), "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), dr("TransNo"), dr("amountpaid"), dr("datepaid"), Nothing, dr("Details"), "", Nothing, dr("invoiceno"), dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Both selectPaymentList overloads take two arguments, and the overload is chosen by type:
    ''' String arguments select this month-and-year version. Errors show a message and return
    ''' Nothing.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        ' datepaid is passed as Nothing, so every item from this list has
                        ' Date.MinValue as its date.
                        fc = New freightClientDeposit(dr("DepositID"), New client(dr("clientid"), "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), dr("TransNo"), dr("amountpaid"), Nothing, Nothing, dr("Details"), "", Nothing, dr("invoiceno"), dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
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
    ''' Date arguments select this overload, which calls selectPaymentListInterval with the two
    ''' dates as the range.
    ''' </summary>
    Public Function selectPaymentList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _Cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentListInterval"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    Dim dr As MySqlDataReader
                    Dim fc As freightClientDeposit
                    Dim results As New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read
                        ' consignee becomes "" when it is null. housebilloflading goes into the
                        ' client's fifth constructor argument with no null guard, so a null there
                        ' makes the call return Nothing after a message box.
                        fc = New freightClientDeposit(dr("DepositID"), New client(dr("clientid"), IIf(dr("consignee") Is DBNull.Value, "", dr("consignee")), "", "", dr("housebilloflading"), "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing), dr("TransNo"), dr("amountpaid"), Nothing, Nothing, "", "", Nothing, "", dr("balance"), "")
                        results.Add(fc)
                    End While
                    dr.Close()
                    Return results
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
End Class
