' Holds one credit payment made by a shipping agent and reads or writes such payments through
' MySQL stored procedures and one inline query. A caller fills an instance through the constructor
' or properties, then calls a CRUD method, which turns those properties into command parameters.
' The read methods return ArrayLists of new instances built from reader rows, with only some of
' the related objects filled in. Every data method goes through connect() and the shared _cn
' connection, and closes that connection and disposes the command in Finally, so calls do not
' depend on each other's order. On failure callers get False, 0 or Nothing; some methods also show
' a message box and others fail silently.
Imports MySql.Data.MySqlClient
<Serializable>
Public Class shippercreditpayment
    Private _shippercreditpaymentid As Integer
    Private _amountpaid As Decimal
    Private _datepaid As Date
    ''' <summary>
    ''' Only shippingagentid is read from this object by the data methods, so a stub agent that
    ''' carries just the id is enough for them.
    ''' </summary>
    Private _shippingagent As shippingagent
    Private _user As User
    Private _paymode As String
    ''' <summary>
    ''' addshippercreditpayment reads Number and Bank from this object. The read methods leave it
    ''' Nothing.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Only selectcreditpayment fills this from a row. addshippercreditpayment reads billoflading
    ''' and selectmastercredits reads oceanmasterid, so it must be set before either is called.
    ''' </summary>
    Private _master As OceanMaster
    ''' <summary>
    ''' Passed through unchanged as pCashSave on insert. Rows loaded by the read methods always
    ''' carry an empty string here.
    ''' </summary>
    Private _cashSave As String

    Public Property shippercreditpaymentid() As Integer
        Get
            Return _shippercreditpaymentid
        End Get
        Set(value As Integer)
            _shippercreditpaymentid = value
        End Set
    End Property
    Public Property amountpaid() As Decimal
        Get
            Return _amountpaid
        End Get
        Set(value As Decimal)
            _amountpaid = value
        End Set
    End Property


    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(value As Date)
            _datepaid = value
        End Set
    End Property

    Public Property myshippingagent() As shippingagent
        Get
            Return _shippingagent
        End Get
        Set(value As shippingagent)
            _shippingagent = value
        End Set
    End Property

    Public Property userdetail As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property

    Public Property paymentmode As String
        Get
            Return _paymode
        End Get
        Set(value As String)
            _paymode = value
        End Set
    End Property

    Public Property cheque As chequenumber
        Get
            Return _cheque
        End Get
        Set(value As chequenumber)
            _cheque = value
        End Set
    End Property

    Public Property master As OceanMaster
        Get
            Return _master
        End Get
        Set(value As OceanMaster)
            _master = value
        End Set
    End Property
    Public Property cashSave As String
        Get
            Return _cashSave
        End Get
        Set(value As String)
            _cashSave = value
        End Set
    End Property

#Region "Constructor"
    ''' <summary>
    ''' Every argument is optional, which lets the read methods build partly filled instances. The
    ''' default date literal is midnight on 1 January of year 1, and the default mode and cash
    ''' strings are empty.
    ''' </summary>
    Public Sub New(Optional ByVal pshippercreditpaymentid As Integer = 0, Optional ByVal pamountpaid As Decimal = 0, Optional ByVal pdatepaid As Date = #12:00:00 AM#,
                   Optional ByVal pshippingagent As shippingagent = Nothing, Optional ByVal puser As User = Nothing,
                   Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal pmaster As OceanMaster = Nothing,
                   Optional ByVal pcashSave As String = "")

        _shippercreditpaymentid = pshippercreditpaymentid
        _datepaid = pdatepaid
        _shippingagent = pshippingagent
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _amountpaid = pamountpaid
        _master = pmaster
        _cashSave = pcashSave

    End Sub
#End Region
#Region "CrUD"
    ''' <summary>
    ''' Inserts this payment together with its cheque, master bill-of-lading and cash details. The
    ''' two Short flags go to the procedure unchanged. myshippingagent, userdetail, cheque and
    ''' master must all be non-Nothing, because a NullReferenceException lands in the Catch, shows a
    ''' message box and returns False.
    ''' </summary>
    Public Function addshippercreditpayment(bankIntoCheque As Short, bankIntoCash As Short) As Boolean
        Dim ti As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            ' If connect() fails, nothing runs and the method falls through to the final Return
            ' False.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshippercreditpayment"

                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pshipperid", myshippingagent.shippingagentid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)
                    .Parameters.AddWithValue("pmasterBL", master.billoflading)
                    .Parameters.AddWithValue("pCashSave", cashSave)
                    .Parameters.AddWithValue("pbankIntoCheque", bankIntoCheque)
                    .Parameters.AddWithValue("pbankIntoCash", bankIntoCash)
                    .ExecuteNonQuery()
                    ' Returning inside the With block still runs Finally, so the parameters are
                    ' cleared and the connection is closed even on success.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            ' Clearing the parameters before Dispose leaves nothing attached to the command,
            ' whether the call succeeded or threw.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists the credit payments of the agent set in myshippingagent. Each row becomes an instance
    ''' whose agent and user are stubs holding only their ids, with cheque and master left Nothing.
    ''' A query with no rows returns an empty list, while a connection failure or an exception
    ''' returns Nothing, so callers must tell these two results apart.
    ''' </summary>
    Public Function selectshippercreditpayment() As ArrayList

        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippercreditpayments"
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    dr = .ExecuteReader()
                    Dim creditPayments As New ArrayList
                    Dim creditPayment As shippercreditpayment
                    While dr.Read

                        ' The long run of literal Booleans only satisfies the User constructor's
                        ' positional parameters; only the id comes from the row. A NULL
                        ' creditpaymode becomes an empty string. Other NULL columns would fail
                        ' conversion and end in the Catch.
                        creditPayment = New shippercreditpayment(dr("creditpaymentid"), dr("creditamount"), dr("creditdatepaid"),
                                 New shippingagent(dr("shippingagentid"), "", "", "", "", "", "", "", ""),
                                     New User(dr("credituserid"), "", "", "", "", Nothing, "", True, True, True, True, True, True,
                                              False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                              True, True, False, True, True,
                                              False, False, False, False, False, False, False, False, False, False, False, False),
                                 IIf((dr("creditpaymode")) Is DBNull.Value, "", dr("creditpaymode")), Nothing, Nothing, "")

                        creditPayments.Add(creditPayment)
                    End While

                    ' The reader is closed before returning. If an exception is thrown mid-loop,
                    ' only the connection close in Finally remains.
                    dr.Close()
                    Return creditPayments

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
    ''' Lists the credit payments of all agents between two dates; whether the bounds are inclusive
    ''' is decided by the stored procedure. Unlike selectshippercreditpayment, it also fills in the
    ''' agent's name and address, the user's full name and an OceanMaster stub.
    ''' </summary>
    Public Function selectcreditpayment(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList

        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcreditpayments"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader()
                    Dim creditPayments As New ArrayList
                    Dim creditPayment As shippercreditpayment
                    While dr.Read

                        ' The OceanMaster stub takes its id and bill of lading from the row. All
                        ' its other positional arguments are fixed placeholders, including the
                        ' "Expected" string and the trailing 7, so no member other than those two
                        ' should be trusted on these instances.
                        creditPayment = New shippercreditpayment(dr("creditpaymentid"), dr("creditamount"), dr("creditdatepaid"),
                                 New shippingagent(dr("shippingagentid"), dr("shippingagentname"), dr("shippingagentaddress"), "", "", "", "", "", ""),
                                     New User(dr("credituserid"), dr("fullname"), "", "", "", Nothing, "", True, True, True, True, True, True,
                                              False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                              True, True, False, True, True,
                                              False, False, False, False, False, False, False, False, False, False, False, False),
                                 IIf((dr("creditpaymode")) Is DBNull.Value, "", dr("creditpaymode")), Nothing, New OceanMaster(dr("oceanmasterid"), Nothing, "", Nothing, dr("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, False, Nothing, Nothing, False, Nothing, Nothing, Nothing, False, Nothing, "", 7), "")

                        creditPayments.Add(creditPayment)
                    End While

                    dr.Close()
                    Return creditPayments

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
    ''' Reads the same kind of list as selectshippercreditpayment for myshippingagent, but through a
    ''' different procedure whose columns are named shippercreditpaymentid, amountpaid, datepaid,
    ''' userid and paymentmode. The Catch is empty, so any error returns Nothing without a message.
    ''' </summary>
    Public Function selectshippingagentamountdue() As ArrayList

        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagentamountdue"
                    .Parameters.AddWithValue("pshippingagentid", myshippingagent.shippingagentid)
                    dr = .ExecuteReader()
                    Dim creditPayments As New ArrayList
                    Dim creditPayment As shippercreditpayment
                    While dr.Read

                        ' A NULL paymentmode maps to an empty string, as in the other readers.
                        creditPayment = New shippercreditpayment(dr("shippercreditpaymentid"), dr("amountpaid"), dr("datepaid"),
                                     New shippingagent(dr("shippingagentid"), "", "", "", "", "", "", "", ""),
                                     New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True,
                                              False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                              True, True, False, True, True,
                                              False, False, False, False, False, False, False, False, False, False, False, False),
                                 IIf((dr("paymentmode")) Is DBNull.Value, "", dr("paymentmode")), Nothing, Nothing, "")
                        creditPayments.Add(creditPayment)
                    End While

                    dr.Close()
                    Return creditPayments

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
    ''' Sends a credit amount for a master id to the editshippingagentcredit procedure. Neither
    ''' value is taken from this instance's properties.
    ''' </summary>
    Public Function editshippingagentcredit(ByVal vcredit As Decimal, ByVal vmasterid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippingagentcredit"
                    .Parameters.AddWithValue("pmasterid", vmasterid)
                    .Parameters.AddWithValue("pcredit", vcredit)

                    .ExecuteNonQuery()
                    ' No Return follows End Try, so when connect() fails the function ends with
                    ' the Boolean default of False, the same value the Catch returns.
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
    ''' Updates this payment's mode, agent, user and amount by shippercreditpaymentid. The date,
    ''' cheque, master and cash fields are not sent. Exceptions are swallowed and reported only as
    ''' False; a failed connect() also yields False through the Boolean default.
    ''' </summary>
    Public Function editshippercreditpayment() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippercreditpayment"
                    .Parameters.AddWithValue("pshippercreditpaymentid", shippercreditpaymentid)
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
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Deletes by shippercreditpaymentid alone, returning 1 once the procedure runs without error.
    ''' It returns 0 after an exception, which also shows a warning box, and 0 when connect() fails.
    ''' A 1 therefore does not show that any row matched.
    ''' </summary>
    Public Function deleteshippercreditpayment() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshippercreditpayment"
                    .Parameters.AddWithValue("pshippercreditpaymentid", shippercreditpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Returns the credit values in shippercredits for the pair of master.oceanmasterid and
    ''' myshippingagent.shippingagentid, one entry per matching row. Both master and myshippingagent
    ''' must be set.
    ''' </summary>
    Public Function selectmastercredits() As ArrayList

        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Uses named @ parameters rather than concatenated values, so the ids are
                    ' bound as data.
                    .CommandText = "select credit from shippercredits where masterid = @masterid and shippingagentid = @shippingagentid"
                    .Parameters.AddWithValue("@masterid", master.oceanmasterid)
                    .Parameters.AddWithValue("@shippingagentid", myshippingagent.shippingagentid)
                    dr = .ExecuteReader()
                    Dim credits As New ArrayList
                    While dr.Read
                        ' A NULL credit becomes the Integer 0, while other entries keep the type
                        ' the reader returns. Callers that sum the list must handle mixed numeric
                        ' types. IIf evaluates both branches, which is harmless here because both
                        ' are plain values.
                        credits.Add(IIf((dr("credit")) Is DBNull.Value, 0, dr("credit")))
                    End While
                    dr.Close()
                    ' The connection is closed here before returning, and Finally then closes it
                    ' again.
                    .Connection.Close()
                    Return credits
                End With
            End If
        Catch ex As Exception
            ' On error the box is titled masterCredits and the method returns Nothing rather than
            ' an empty list.
            MsgBox(ex.Message, vbInformation + vbOKOnly, "masterCredits")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
#End Region
End Class
