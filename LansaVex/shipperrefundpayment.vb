' Holds one shipping agent refund payment or credit entry and moves it to and from a MySQL
' database. Each data method calls connect(), binds a new MySqlCommand to the shared _cn, runs a
' stored procedure or SQL text, then closes the connection and disposes the command in Finally.
' Read methods turn every row into a new shipperrefundpayment and return them in an ArrayList, or
' Nothing when connect() fails or an error is caught. Write methods take their values from the
' instance's properties or from arguments. Those that use the properties need myshippingagent,
' userdetail and master set first.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Globalization
''' <summary>
''' Binary serialization of an instance also needs shippingagent, User and OceanMaster to be
''' serializable, because fields hold references to them.
''' </summary>
<Serializable()>
Public Class shipperrefundpayment

    'Front end datagrid variables
    Dim _shippingagentrefundpaymentid As Integer
    Public Property shippingagentrefundpaymentid() As Integer
        Get
            Return _shippingagentrefundpaymentid
        End Get
        Set(ByVal value As Integer)
            _shippingagentrefundpaymentid = value
        End Set
    End Property
    ''' <summary>
    ''' For entries returned by selectshippingagentcredits this holds the credit column, not an
    ''' amount paid.
    ''' </summary>
    Dim _amountpaid As Decimal
    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(ByVal value As Decimal)
            _amountpaid = value
        End Set
    End Property
    ''' <summary>
    ''' A Date cannot be Nothing in VB, so passing Nothing stores Date.MinValue, as the credit
    ''' readers do.
    ''' </summary>
    Dim _datepaid As Date
    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(ByVal value As Date)
            _datepaid = value
        End Set
    End Property
    ''' <summary>
    ''' Readers mostly build this from the id alone, so other agent fields are empty unless
    ''' selectPaymentList filled them.
    ''' </summary>
    Dim _shippingagent As shippingagent
    Public Property myshippingagent() As shippingagent
        Get
            Return _shippingagent
        End Get
        Set(ByVal value As shippingagent)
            _shippingagent = value
        End Set
    End Property
    ''' <summary>
    ''' addshippingagentrefundpayment and editshippingagentrefundpayment read userdetail.userid, so
    ''' it must not be Nothing when they are called.
    ''' </summary>
    Dim _user As User
    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' Readers store "" instead of Nothing when the column is DBNull, so callers can compare it
    ''' without a null check.
    ''' </summary>
    Dim _paymode As String
    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property
    ''' <summary>
    ''' None of the read methods fill this, so it is Nothing on loaded entries. Only
    ''' addshippingagentrefundpayment sends it, as pchequenumber.
    ''' </summary>
    Dim _cheque As String
    Public Property cheque() As String
        Get
            Return _cheque
        End Get
        Set(ByVal value As String)
            _cheque = value
        End Set
    End Property

    ''' <summary>
    ''' Only the credit readers fill this. addshippingagentrefundpayment reads master.oceanmasterid,
    ''' so it must be set before a payment is added.
    ''' </summary>
    Dim _master As OceanMaster
    Public Property master() As OceanMaster
        Get
            Return _master
        End Get
        Set(ByVal value As OceanMaster)
            _master = value
        End Set
    End Property

    ''' <summary>
    ''' The readers pass arguments by position, so changing the parameter order changes which column
    ''' lands in which field.
    ''' </summary>
    Public Sub New(Optional ByVal pshippingagentrefundpaymentid As Integer = 0,
                   Optional ByVal pamountpaid As Decimal = 0,
     Optional ByVal pdatepaid As Date = Nothing,
      Optional ByVal pshippingagent As shippingagent = Nothing,
       Optional ByVal puser As User = Nothing,
        Optional ByVal ppaymentmode As String = "",
        Optional ByVal pcheque As String = Nothing,
        Optional ByVal pmaster As OceanMaster = Nothing)
        _shippingagentrefundpaymentid = pshippingagentrefundpaymentid
        _datepaid = pdatepaid
        _shippingagent = pshippingagent
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _amountpaid = pamountpaid
        _master = pmaster
    End Sub

    'Refund Payment Processing
    Public Function addshippingagentrefundpayment(_bankid As Integer, credit As Decimal) As Boolean
        ' Sends every property plus the credit and bank id to addshippingagentrefundpayment. It
        ' returns True once ExecuteNonQuery finishes. It returns False when connect() fails or
        ' anything throws, including a Nothing agent, user or master, after a message box shows
        ' the error.
        Dim mycultureinfo As New CultureInfo("en-US", False)
        Dim mytextinfo As TextInfo = mycultureinfo.TextInfo
        Dim mycommand As New MySqlCommand
        Try
            ' When connect() is not True, nothing runs here and control reaches the final Return
            ' False.
            If connect() = True Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshippingagentrefundpayment"

                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequenumber", cheque)
                    .Parameters.AddWithValue("pcredit", credit)
                    .Parameters.AddWithValue("pmasterid", master.oceanmasterid)
                    .Parameters.AddWithValue("pbankid", _bankid)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' Clearing the parameters leaves no stale values behind if the command object were
            ' reused before disposal.
            mycommand.Parameters.Clear()
            ' Connection is still Nothing when connect() failed, hence the check. Otherwise this
            ' closes the shared _cn, so every method must reopen it through connect().
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Lists the refund payments of myshippingagent, which must be set. The procedure's
    ''' credit-prefixed columns are mapped onto this class's fields. No rows gives an empty
    ''' ArrayList, and an error shows a message and gives Nothing.
    ''' </summary>
    Public Function selectshippingagentrefundpayment() As ArrayList
        Dim _datareader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagentrefundpayments"
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    _datareader = .ExecuteReader
                    Dim _retrunValue As New ArrayList
                    Dim _shipperpayment As shipperrefundpayment

                    Do While _datareader.Read
                        ' Item returns Object, so the Integer, Decimal and Date arguments rely on
                        ' implicit conversion. A DBNull amount or date would throw, and the Catch
                        ' turns that into Nothing. Only the pay mode is guarded, because IIf swaps
                        ' DBNull for "".
                        _shipperpayment = New shipperrefundpayment(_datareader.Item("creditpaymentid"),
                                                                   _datareader.Item("creditamount"),
                                                                   _datareader.Item("creditdatepaid"),
                                                                   New shippingagent(_datareader.Item("shippingagentid")),
                                                                   New User(_datareader.Item("credituserid")),
                                                                   IIf(_datareader.Item("creditpaymode") Is DBNull.Value, "", _datareader.Item("creditpaymode")))
                        _retrunValue.Add(_shipperpayment)

                    Loop
                    ' The reader is closed before returning so the connection can be closed
                    ' cleanly in Finally.
                    _datareader.Close()
                    Return _retrunValue
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same shape as selectshippingagentrefundpayment, but reads columns named after this class's
    ''' fields. The empty Catch makes any error give Nothing with no message shown.
    ''' </summary>
    Public Function selectshippingagentamountdue() As ArrayList
        Dim _datareader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagentamountdue"
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    _datareader = .ExecuteReader
                    Dim _retrunValue As New ArrayList
                    Dim _shipperpayment As shipperrefundpayment

                    Do While _datareader.Read
                        _shipperpayment = New shipperrefundpayment(_datareader.Item("shippingagentrefundpaymentid"),
                                                                   _datareader.Item("amountpaid"),
                                                                   _datareader.Item("datepaid"),
                                                                   New shippingagent(_datareader.Item("shippingagentid")),
                                                                   New User(_datareader.Item("userid")),
                                                                   IIf(_datareader.Item("paymentmode") Is DBNull.Value, "", _datareader.Item("paymentmode")))
                        _retrunValue.Add(_shipperpayment)

                    Loop
                    _datareader.Close()
                    Return _retrunValue
                End With
            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Works only from its arguments, not from the instance's properties. If connect() fails, the
    ''' function ends without a Return and so gives the Boolean default, False.
    ''' </summary>
    Public Function editshippingagentcredit(vcredit As Decimal, vshippingagentid As Integer) As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippingagentcredit"
                    .Parameters.AddWithValue("pshippingagentid", vshippingagentid)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends id, pay mode, agent, user and amount. The date and cheque are not passed, so this call
    ''' cannot change them. A failed connect() falls to the implicit False.
    ''' </summary>
    Public Function editshippingagentrefundpayment() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippingagentrefundpayment"
                    .Parameters.AddWithValue("pshippingagentrefundpaymentid", shippingagentrefundpaymentid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns an Integer flag instead of a Boolean: 1 after ExecuteNonQuery, 0 when connect()
    ''' fails or the procedure throws.
    ''' </summary>
    Public Function deleteshippingagentrefundpayment() As Integer
        '1 = deletion successful
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshippingagentrefundpayment"
                    .Parameters.AddWithValue("pshippingagentrefundpaymentid", shippingagentrefundpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Lists payments for one month and year, passed to the procedure as strings. Unlike the other
    ''' payment readers, it builds each shippingagent with name, address, city, phone and country
    ''' from the row. The empty strings fill constructor slots that this query's columns do not
    ''' cover.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, year As String) As ArrayList
        Dim _datareader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    _datareader = .ExecuteReader
                    Dim _retrunValue As New ArrayList
                    Dim _shipperpayment As shipperrefundpayment

                    Do While _datareader.Read
                        _shipperpayment = New shipperrefundpayment(_datareader.Item("shippingagentrefundpaymentid"),
                                                                   _datareader.Item("amountpaid"),
                                                                   _datareader.Item("datepaid"),
                                                                   New shippingagent(_datareader.Item("shippingagentid"),
                                                                   _datareader.Item("shippingagentname"),
                                                                   _datareader.Item("shippingagentaddress"),
                                                                   _datareader.Item("shippingagentcity"),
                                                                   "", "",
                                                                   _datareader.Item("shippingagentphone"),
                                                                   "",
                                                                   _datareader.Item("shippingagentcountry")),
                                                                   New User(_datareader.Item("userid")),
                                                                   IIf(_datareader.Item("paymentmode") Is DBNull.Value, "", _datareader.Item("paymentmode")))
                        _retrunValue.Add(_shipperpayment)

                    Loop
                    _datareader.Close()
                    Return _retrunValue
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads every credit row, joined to its agent and ocean master, in agent-name order. The where
    ''' clause acts as an inner join, so a credit whose agent or master row is missing is left out.
    ''' Each entry has id 0 and carries the credit in amountpaid.
    ''' </summary>
    Public Function selectshippingagentcredits() As ArrayList
        Dim _datareader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from shippercredits cr,shippingagents sa,oceanmasters om where cr.shippingagentid = sa.shippingagentid and om.oceanmasterid = cr.masterid order by sa.shippingagentname"
                    _datareader = .ExecuteReader
                    Dim _retrunValue As New ArrayList
                    Dim credit As shipperrefundpayment

                    Do While _datareader.Read
                        ' Only the agent's id and name and the master's id, eta and bill of lading
                        ' are taken from the row. The date stays Date.MinValue and the user is
                        ' Nothing.
                        credit = New shipperrefundpayment(0, _datareader.Item("credit"), Nothing, New shippingagent(_datareader.Item("shippingagentid"), _datareader.Item("shippingagentname")), Nothing, "", Nothing, New OceanMaster(_datareader.Item("oceanmasterid"), _datareader.Item("eta"), "", 0, _datareader.Item("billoflading")))
                        _retrunValue.Add(credit)
                    Loop
                    Return _retrunValue
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select shipper Credit")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectshippingagentcredits(ByVal vshippingagentid As Integer) As ArrayList
        Dim _datareader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from shippercredits cr,shippingagents cl,oceanmasters om where cr.shippingagentid = cl.shippingagentid and om.oceanmasterid = cr.masterid and cr.shippingagentid = @pshippingagentid order by cl.shippingagentname"
                    .Parameters.AddWithValue("@pshippingagentid", vshippingagentid)
                    _datareader = .ExecuteReader
                    Dim _retrunValue As New ArrayList
                    Dim credit As shipperrefundpayment

                    Do While _datareader.Read
                        ' Built exactly as in the unfiltered overload, so both lists can be shown
                        ' the same way.
                        credit = New shipperrefundpayment(0, _datareader.Item("credit"), Nothing, New shippingagent(_datareader.Item("shippingagentid"), _datareader.Item("shippingagentname")), Nothing, "", Nothing, New OceanMaster(_datareader.Item("oceanmasterid"), _datareader.Item("eta"), "", 0, _datareader.Item("billoflading")))
                        _retrunValue.Add(credit)
                    Loop
                    Return _retrunValue
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes the arguments straight to transfershippingagentcredit. For example,
    ''' creditTransfer(50, 3, 7, 12) sends pmasterFrom=3, pmasterTo=7, ptransfercredit=50 and
    ''' pshippingagentid=12. It returns True after the call, False on an exception, and the Boolean
    ''' default False when connect() fails.
    ''' </summary>
    Public Function creditTransfer(vcredit As Decimal, vmasterFrom As Integer, vmasterTo As Integer, clID As Integer) As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() = True Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transfershippingagentcredit"
                    .Parameters.AddWithValue("pmasterFrom", vmasterFrom)
                    .Parameters.AddWithValue("pmasterTo", vmasterTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pshippingagentid", clID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' No message is shown here, so the caller must report a False result itself.
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function


End Class
