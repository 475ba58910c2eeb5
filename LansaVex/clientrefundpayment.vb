' Holds one client refund or credit record and moves such records to and from a MySQL database,
' mostly through stored procedures and one inline query. Each database method calls connect(),
' builds a MySqlCommand on _cn, runs it, and closes that connection in its Finally block. Write
' methods send this instance's properties, so myclient, userdetail and house must be set wherever
' a method reads them. Read methods build new instances from result rows and return them in an
' ArrayList, or return Nothing when the connection or query fails. Boolean methods report failure
' as False.
Imports MySql.Data.MySqlClient
<Serializable()>
Public Class clientrefundpayment
    Private _clientrefundpaymentid As Integer
    Public Property clientrefundpaymentid() As Integer
        Get
            Return _clientrefundpaymentid
        End Get
        Set(ByVal value As Integer)
            _clientrefundpaymentid = value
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
    ''' This is the client the record belongs to. Several methods read its clientid, and
    ''' addclientrefundpayment also reads its credit, so it must be set before those calls.
    ''' </summary>
    Private _client As client
    Public Property myclient() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property
    ''' <summary>
    ''' addclientrefundpayment, editclientrefundpayment and the three-argument creditTransfer read
    ''' userdetail.userid.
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
    ''' <summary>
    ''' Read methods store an empty string here when the database column is NULL.
    ''' </summary>
    Private _paymode As String
    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(ByVal value As String)
            _paymode = value
        End Set
    End Property
    Private _cheque As String
    Public Property cheque() As String
        Get
            Return _cheque
        End Get
        Set(ByVal value As String)
            _cheque = value
        End Set
    End Property
    ''' <summary>
    ''' addclientrefundpayment sends house.norrarixid. The credit-list methods fill this from joined
    ''' rows.
    ''' </summary>
    Private _house As norrarix
    Public Property house() As norrarix
        Get
            Return _house
        End Get
        Set(ByVal value As norrarix)
            _house = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional. An omitted Integer or Decimal becomes 0, and an omitted Date
    ''' becomes Date.MinValue, because Nothing converts to each type's default. The select methods
    ''' pass their arguments by position, so the parameter order here must stay in step with those
    ''' calls.
    ''' </summary>
    Public Sub New(Optional ByVal pclientrefundpaymentid As Integer = Nothing, Optional ByVal pamountpaid As Decimal = Nothing, Optional ByVal pdatepaid As Date = Nothing, Optional ByVal pclient As client = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As String = Nothing, Optional ByVal phouse As norrarix = Nothing, Optional ByVal pContNo As String = "")
        _clientrefundpaymentid = pclientrefundpaymentid
        _datepaid = pdatepaid
        _client = pclient
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _amountpaid = pamountpaid
        _house = phouse
    End Sub
    Public Function addclientrefundpayment(ByVal CrAccID As Short, ByVal CrAccItemID As Short, ByVal vAccountName As String, ByVal vCraccType As String, ByVal bnkID As Short, ByVal vCurrencyId As Integer) As Boolean
        Dim tstr As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            ' If connect() returns False, the With block is skipped and the trailing Return False
            ' runs.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientrefundpayment"
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    ' myclient, userdetail and house must all be non-null. A null one raises an
                    ' exception, which the Catch turns into a message box and a False result.
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequenumber", cheque)
                    ' This sends the credit held by this client object as it stands. Nothing here
                    ' reads the credit from the database.
                    .Parameters.AddWithValue("pcredit", myclient.credit)
                    .Parameters.AddWithValue("phouseid", house.norrarixid)
                    .Parameters.AddWithValue("pbankid", bnkID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pAccountName", vAccountName)
                    .Parameters.AddWithValue("pCrAccountType", vCraccType)
                    .Parameters.AddWithValue("pCurrencyId", vCurrencyId)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' This check covers the case where connect() failed and Connection was never assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    Public Function selectclientrefundpayment() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientrefundpayments"
                    ' Only myclient.clientid is read, so a client object with just its id set is
                    ' enough.
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    dr = .ExecuteReader
                    ' An empty result gives an empty list, while Nothing means the connection or
                    ' query failed, so callers can tell the two cases apart.
                    Dim arrlst As New ArrayList
                    Do While dr.Read
                        ' This procedure returns credit-prefixed column names, which are mapped
                        ' onto the usual fields. The client and User are built from ids only, and
                        ' cheque and house stay Nothing. IIf evaluates both branches, which works
                        ' here because reading a DBNull column does not throw.
                        Dim newclientrefundpayment As New clientrefundpayment(dr("creditpaymentid"), dr("creditamount"), dr("creditdatepaid"), New client(dr("clientid")), New User(dr("credituserid")), IIf(dr("creditpaymode") Is DBNull.Value, "", dr("creditpaymode")), Nothing, Nothing)
                        arrlst.Add(newclientrefundpayment)
                    Loop
                    dr.Close()
                    Return arrlst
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
    Public Function selectclientamountdue() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        ' Unlike the other readers, this one shows no message on error. Any exception is swallowed
        ' and the method returns Nothing.
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    dr = .ExecuteReader
                    Dim arrlst As New ArrayList
                    Do While dr.Read
                        ' The columns read here use the plain field names (clientrefundpaymentid,
                        ' amountpaid, datepaid, userid, paymentmode), unlike
                        ' selectclientrefundpayment.
                        Dim newclientrefundpayment As New clientrefundpayment(dr("clientrefundpaymentid"), dr("amountpaid"), dr("datepaid"), New client(dr("clientid")), New User(dr("userid")), IIf(dr("paymentmode") Is DBNull.Value, "", dr("paymentmode")), Nothing, Nothing)
                        arrlst.Add(newclientrefundpayment)
                    Loop
                    dr.Close()
                    Return arrlst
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
    ''' Sets a client's credit by id and uses none of this instance's fields. When connect() returns
    ''' False, the function reaches End Function without a Return and yields False, the Boolean
    ''' default.
    ''' </summary>
    Public Function editclientcredit(ByVal vcredit As Decimal, ByVal vclientid As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcredit"
                    .Parameters.AddWithValue("pclientid", vclientid)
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
    ''' Updates the stored row identified by clientrefundpaymentid with the current payment mode,
    ''' client, user and amount. Date, cheque and house are not sent.
    ''' </summary>
    Public Function editclientrefundpayment() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientrefundpayment"
                    .Parameters.AddWithValue("pclientrefundpaymentid", clientrefundpaymentid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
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
    ''' Returns 1 on success. On an exception or a failed connection it returns Nothing, which
    ''' converts to 0 for an Integer.
    ''' </summary>
    Public Function deleteclientrefundpayment() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientrefundpayment"
                    .Parameters.AddWithValue("pclientrefundpaymentid", clientrefundpaymentid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Month and year go to the procedure as strings, exactly as given, with no parsing here.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    dr = .ExecuteReader
                    Dim arrlst As New ArrayList
                    Do While dr.Read
                        ' Builds a fuller client from the row, passing empty strings in the
                        ' constructor positions that are not read. A NULL clientnumber becomes an
                        ' empty string.
                        Dim newclientrefundpayment As New clientrefundpayment(dr("clientrefundpaymentid"), dr("amountpaid"), dr("datepaid"), New client(dr("clientid"), dr("clientname"), dr("clientaddress"), dr("clientcity"), "", "", dr("clientphone"), "", dr("clientcountry"), IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), New User(dr("userid")), IIf(dr("paymentmode") Is DBNull.Value, "", dr("paymentmode")), Nothing, Nothing)
                        arrlst.Add(newclientrefundpayment)
                    Loop
                    dr.Close()
                    Return arrlst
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
    ''' Lists the credit balances of all clients, together with house and container details, ordered
    ''' by client name.
    ''' </summary>
    Public Function selectclientcredits() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Inner joins link clientcredits to clients, clientcredits to norrarixs
                    ' through houseid, and norrarixs to oceanmasters. A credit with no matching
                    ' house or ocean master row is therefore left out.
                    .CommandText = "select * from clientcredits cr,clients cl,norrarixs oh,oceanmasters om where cr.clientid = cl.clientid and oh.oceanmasterid = om.oceanmasterid and oh.norrarixid = cr.houseid order by cl.clientname"
                    dr = .ExecuteReader
                    Dim arrlst As New ArrayList
                    Do While dr.Read
                        ' Each row is packed into this type as a credit carrier. amountpaid holds
                        ' the credit balance, house carries the norrarix id and house bill of
                        ' lading, and the nested OceanMaster carries only the container number.
                        ' The blank argument slot takes that parameter's declared default.
                        Dim newclientrefundpayment As New clientrefundpayment(Nothing, dr("credit"), Nothing, New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", dr("clientnumber")), Nothing, "", Nothing, New norrarix(dr("norrarixid"), Nothing, "", New OceanMaster(Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, , Nothing, Nothing, dr("containernumber")), dr("housebilloflading")))
                        arrlst.Add(newclientrefundpayment)
                    Loop
                    Return arrlst
                End With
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
    ''' Uses the same row mapping as the parameterless overload, but the rows are filtered by client
    ''' and currency in SelectClientCredit. That procedure must return the same column names.
    ''' </summary>
    Public Function selectclientcredits(ByVal vclientid As Integer, ByVal curId As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectClientCredit"
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    .Parameters.AddWithValue("pClientId", vclientid)
                    dr = .ExecuteReader
                    Dim arrlst As New ArrayList
                    Do While dr.Read
                        Dim newclientrefundpayment As New clientrefundpayment(Nothing, dr("credit"), Nothing, New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", dr("clientnumber")), Nothing, "", Nothing, New norrarix(dr("norrarixid"), Nothing, "", New OceanMaster(Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, , Nothing, Nothing, dr("containernumber")), dr("housebilloflading")))
                        arrlst.Add(newclientrefundpayment)
                    Loop
                    Return arrlst
                End With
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
    ''' Moves an amount of credit from one house to another for one client. The result is False on
    ''' an exception, and also False by default when connect() fails, since no Return is reached.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As Decimal, ByVal vhouseFrom As Integer, ByVal vhouseTo As Integer, ByVal clID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transferclientcredit"
                    .Parameters.AddWithValue("phouseFrom", vhouseFrom)
                    .Parameters.AddWithValue("phouseTo", vhouseTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pclientid", clID)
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
    ''' This three-argument overload moves credit between two clients rather than between houses. It
    ''' passes userdetail.userid, so userdetail must be set; a null one ends in False through the
    ''' Catch.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As Decimal, ByVal vClientFromID As Integer, ByVal vClientToID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transferClientDeposit"
                    .Parameters.AddWithValue("pClientFromID", vClientFromID)
                    .Parameters.AddWithValue("pClientToID", vClientToID)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("puserID", userdetail.userid)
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
End Class
