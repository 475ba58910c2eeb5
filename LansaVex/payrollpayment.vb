' Holds one employee salary payment and writes or reads it through MySQL stored procedures.
' addpayrollpayment sends the payment and builds a fresh payrollpayment from the row the procedure
' returns; its overload also sends bank and credit-account details. addpayrollcheque and
' addpayrollcash record a separate cheque or cash amount using this object's datepaid and
' paymentmode. selectpayperiod lists payments between two dates, and edit and delete work by
' employeepayid. Each method runs only after connect() returns True, uses the shared _cn, and
' closes it in Finally.
Imports System.Globalization

<Serializable()> _
Public Class payrollpayment
    ''' <summary>
    ''' Key that edit and delete send; it stays 0 unless set or read back from a returned row.
    ''' </summary>
    Private _employeepayid As Integer
    Dim _employee As employee
    Private _salaryamountpaid As Decimal
    Private _salarybalance As Decimal
    Private _salarydate As Date
    Private _datepaid As Date
    Private _chequenumber As String
    Dim _salaryamountdue As Decimal
    Private _auser As User

    Private _paymentmode As String
    Dim pname As TextInfo = New CultureInfo("en-US", False).TextInfo
    Public Property employeepayid() As Integer
        Set(value As Integer)
            _employeepayid = value
        End Set
        Get
            Return _employeepayid
        End Get
    End Property
    Public Property employee() As employee
        Set(value As employee)
            _employee = value
        End Set
        Get
            Return _employee
        End Get
    End Property
    Public Property salaryamountpaid() As Decimal
        Set(value As Decimal)
            _salaryamountpaid = value
        End Set
        Get
            Return _salaryamountpaid
        End Get
    End Property
    Public Property salarybalance() As Decimal
        Set(value As Decimal)
            _salarybalance = value
        End Set
        Get
            Return _salarybalance
        End Get
    End Property
    Public Property salarydate() As Date
        Set(value As Date)
            _salarydate = value
        End Set
        Get
            Return _salarydate
        End Get
    End Property
    Public Property datepaid() As Date
        Set(value As Date)
            _datepaid = value
        End Set
        Get
            Return _datepaid
        End Get
    End Property
    Public Property chequenumber() As String
        Set(value As String)
            _chequenumber = value
        End Set
        Get
            Return _chequenumber
        End Get
    End Property
    Public Property salaryamountdue() As Decimal
        Set(value As Decimal)
            _salaryamountdue = value
        End Set
        Get
            Return _salaryamountdue
        End Get
    End Property
    Public Property auser() As User
        Set(value As User)
            _auser = value
        End Set
        Get
            Return _auser
        End Get
    End Property
    Public Property paymentmode() As String
        Set(value As String)
            _paymentmode = value
        End Set
        Get
            Return _paymentmode
        End Get
    End Property


    ''' <summary>
    ''' Arguments are positional in the order shown. Row readers pass Nothing as the tenth argument,
    ''' which leaves salarydate at the default Date (midnight, 1 January 0001). Omitted dates also
    ''' keep that default, omitted strings are empty, and omitted amounts are 0.
    ''' </summary>
    Public Sub New(Optional ByVal pemployeepayid As Integer = 0, Optional pemployee As employee = Nothing, Optional psalaryamountpaid As Decimal = 0, Optional psalarybalance As Decimal = 0, Optional pdatepaid As Date = Nothing, Optional pchequenumber As String = "",
                   Optional ppaymentmode As String = "", Optional ByVal ploans As Decimal = 0, Optional puser As User = Nothing, Optional psalarydate As Date = Nothing, Optional psalaryamountdue As Decimal = 0)
        _employeepayid = pemployeepayid
        _employee = pemployee
        _salaryamountpaid = psalaryamountpaid
        _salarybalance = psalarybalance
        _datepaid = pdatepaid
        _chequenumber = pchequenumber
        _salaryamountdue = psalaryamountdue
        _paymentmode = ppaymentmode
        _auser = puser
        _salarydate = psalarydate
    End Sub

    ''' <summary>
    ''' Needs employee and auser set, since their ids are sent. Returns the first row from
    ''' addsalarypayment as a new object, or Nothing after a message box on an exception.
    ''' </summary>
    Function addpayrollpayment() As payrollpayment
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim reader As MySql.Data.MySqlClient.MySqlDataReader
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsalarypayment"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("psalaryamountpaid", salaryamountpaid)
                    .Parameters.AddWithValue("psalarydate", salarydate)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pchequeNo", chequenumber)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .Parameters.AddWithValue("psalaryamountdue", salaryamountdue)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    ' SingleRow limits the reader to at most one row, and the loop body returns on
                    ' its first pass.
                    reader = .ExecuteReader(CommandBehavior.SingleRow)
                    While reader.Read
                        ' The returned object's salarydate is the default Date, and its auser
                        ' holds only the userid from the row.
                        Return New payrollpayment(CInt(reader("employeepayid")), New employee(CInt(reader("employeeid")), CStr(reader("employeename"))), CDec(reader("salaryamountpaid")), CDec(reader("salarybalance")),
                                             CDate(reader("datepaid")), CStr(reader("chequenumber")), CStr(reader("paymentmode")),
                                             CDec(reader("loans")), New User(CInt(reader("userid"))), Nothing, CDec(reader("salaryamountdue")))
                    End While
                    ' Reached only when the procedure returns no row; the function then ends
                    ' without a Return and yields Nothing.
                    reader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, ("Adding salary payment"))
            Return Nothing
        Finally
            ' Runs after either Return above, so the shared connection is closed even when an
            ' object is returned from inside the loop.
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends bank and credit-account details in place of paymentmode. The returned object gets 0
    ''' and New User(0) instead of the row's user values, so its auser.userid is 0 whoever made the
    ''' payment.
    ''' </summary>
    Function addpayrollpayment(ByVal vbankid As Integer, ByVal CrAccountID As Integer, ByVal CrAccountItemID As Integer, ByVal CrAccountType As String, ByVal AccountName As String) As payrollpayment
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim reader As MySql.Data.MySqlClient.MySqlDataReader
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsalarypayment"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("psalaryamountpaid", salaryamountpaid)
                    .Parameters.AddWithValue("psalarydate", salarydate)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pchequeNo", chequenumber)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .Parameters.AddWithValue("psalaryamountdue", salaryamountdue)
                    .Parameters.AddWithValue("pbankid", vbankid)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CrAccountType)
                    .Parameters.AddWithValue("pAccountName", AccountName)
                    ' Without SingleRow the reader may hold several rows, but the loop returns on
                    ' the first, so later rows are never read.
                    reader = .ExecuteReader
                    While reader.Read
                        Return New payrollpayment(CInt(reader("employeepayid")), New employee(CInt(reader("employeeid")), CStr(reader("employeename"))), CDec(reader("salaryamountpaid")), CDec(reader("salarybalance")),
                                             CDate(reader("datepaid")), CStr(reader("chequenumber")), CStr(reader("paymentmode")),
                                             0, New User(0), Nothing, CDec(reader("salaryamountdue")))
                    End While
                    reader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, ("Adding salary payment"))
            Return Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Records a cheque amount passed apart from salaryamountpaid, with this object's datepaid,
    ''' chequenumber and paymentmode and the given bank id. It reads no employee, so only those
    ''' fields need setting. Returns True on success and False on a failed connect() or an
    ''' exception.
    ''' </summary>
    Function addpayrollcheque(chequeAMT As Decimal, bnk As Integer) As Boolean
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsalarypaymentcheque"
                    .Parameters.AddWithValue("pchequeamountpaid", chequeAMT)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pchequeNo", chequenumber)
                    .Parameters.AddWithValue("pbankid", bnk)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding salary payment cheque")
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Cash counterpart of addpayrollcheque: sends only the amount, datepaid and paymentmode, and
    ''' returns True or False in the same way.
    ''' </summary>
    Function addpayrollcash(cashAMT As Decimal) As Boolean
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsalarypaymentcash"
                    .Parameters.AddWithValue("pcashamountpaid", cashAMT)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding salary payment cheque")
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists payments from selectpayperiod for date1 to date2 as an ArrayList of payrollpayment. No
    ''' rows give an empty list. A failed connect() or an exception gives Nothing; the exception
    ''' also shows a message first.
    ''' </summary>
    Function selectpayperiod(ByVal date1 As Date, ByVal date2 As Date) As ArrayList
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .Parameters.AddWithValue("pdate1", date1)
                    .Parameters.AddWithValue("pdate2", date2)
                    .CommandText = "selectpayperiod"
                    .CommandType = CommandType.StoredProcedure

                    Dim listy As New ArrayList
                    Dim reader As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    Dim pyd As payrollpayment
                    Dim pemp As employee
                    While reader.Read
                        ' A new employee with only its id and name is built for each row, so the
                        ' listed payments share no employee objects.
                        pemp = New employee(CInt(reader("employeeid")), CStr(reader("employeename")))

                        ' Same positional mapping as the add methods; the Nothing argument lands
                        ' on salarydate.
                        pyd = New payrollpayment(CInt(reader("employeepayid")), pemp, CDec(reader("salaryamountpaid")), CDec(reader("salarybalance")),
                                                 CDate(reader("datepaid")), CStr(reader("chequenumber")), CStr(reader("paymentmode")),
                                                 CDec(reader("loans")), New User(CInt(reader("userid"))), Nothing, CDec(reader("salaryamountdue")))
                        listy.Add(pyd)

                    End While
                    reader.Close()


                    Return listy
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, ("Select House"))
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns -1 after a successful update. A failed connect() or an exception gives 0, because
    ''' Return Nothing and falling off the end of a Decimal function both yield 0. Needs employee
    ''' and auser set. Unlike add, it sends salarybalance and no salarydate, and every sent field is
    ''' written from this object.
    ''' </summary>
    Function editpayrollpayment() As Decimal
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpayrollpayment"
                    .Parameters.AddWithValue("pemployeepayid", employeepayid)
                    .Parameters.AddWithValue("pemployee", employee.employeeid)
                    .Parameters.AddWithValue("psalaryamountpaid", salaryamountpaid)
                    .Parameters.AddWithValue("psalarybalance", salarybalance)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pchequenumber", chequenumber)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("puserid", auser.userid)
                    .Parameters.AddWithValue("psalaryamountdue", salaryamountdue)
                    .ExecuteNonQuery()
                    Return -1
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by employeepayid alone; returns 1 on success, and 0 on a failed connect() or an
    ''' exception, which also shows a message.
    ''' </summary>
    Function deletepayrollpayment() As Integer
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepayrollpayment"
                    .Parameters.AddWithValue("pemployeepayid", employeepayid)
                    .ExecuteNonQuery()

                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return 0
    End Function

End Class
