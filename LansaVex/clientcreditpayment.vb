' Records and reads client credit payments through MySQL stored procedures, using one instance
' both as the data record and as the source of arguments for its own calls. Callers set the
' properties (client, user, cheque, house, amount, date, mode) first. Then they call an add, edit,
' delete or use method, which copies those properties and any method arguments into named
' stored-procedure parameters. The read methods run a procedure keyed by the current client, a
' date range or a bill of lading, and build a fresh clientcreditpayment per row into an ArrayList.
' Every method touches the database only after connect() returns True, and goes through the shared
' _cn.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Holds one client credit payment along with the database calls that add, change, delete and read
''' payments and credit balances. Every call opens through connect() and closes the shared
''' connection in its Finally block. The class is Serializable, so any client, User, chequenumber or
''' norrarix it references must also be serializable when an instance is serialized.
''' </summary>
<Serializable()> _
Public Class clientcreditpayment
    ''' <summary>
    ''' Database key of the payment. It is 0 from the default constructor, and it is the value
    ''' editclientcreditpayment and DeleteClientcreditpayment send to identify the row.
    ''' </summary>
    Private _clientcreditpaymentid As Integer
    ''' <summary>
    ''' Sent by both add overloads, by delete and by edit; nothing in this class checks its sign or
    ''' rejects zero.
    ''' </summary>
    Private _amountpaid As Decimal
    Private _datepaid As Date
    ''' <summary>
    ''' Only clientid is read from it here, and nearly every database call reads it. If it is left
    ''' Nothing, those calls throw inside their Try and end in the Catch.
    ''' </summary>
    Private _client As client
    ''' <summary>
    ''' Only userid is read from it. Add, delete, edit and useclientcredit all need it set.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Payment mode text. The read methods turn a database NULL into an empty string, so a loaded
    ''' instance never holds Nothing here.
    ''' </summary>
    Private _paymode As String
    ''' <summary>
    ''' The first add overload reads Number and Bank, the second reads Number, and delete reads
    ''' chequenumberid. If it is left Nothing, those calls throw and return False.
    ''' </summary>
    Private _cheque As chequenumber
    ''' <summary>
    ''' Only billoflading (first add overload) and norrarixid (second add overload, delete,
    ''' selecthousecredits) are read from it in this class.
    ''' </summary>
    Private _house As norrarix
    ''' <summary>
    ''' Sent only by the first add overload, as pCashSave. No read method fills it, so loaded
    ''' instances keep the empty default.
    ''' </summary>
    Private _cashSave As String

    Public Property clientcreditpaymentid() As Integer
        Get
            Return _clientcreditpaymentid
        End Get
        Set(ByVal value As Integer)
            _clientcreditpaymentid = value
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
    Public Property house() As norrarix
        Get
            Return _house
        End Get
        Set(ByVal value As norrarix)
            _house = value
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
    ''' Every argument is optional. The empty constructor gives id 0, amount 0, a time-only literal
    ''' that equals Date.MinValue, and Nothing for client, user, cheque and house.
    ''' selectclientcreditpayment and selectclientamountdue pass six arguments. The
    ''' selectcreditpayment overloads pass eight, so cashSave stays empty in all of them.
    ''' </summary>
    Sub New(Optional ByVal pclientcreditpaymentid As Integer = 0, _
            Optional ByVal pamountpaid As Decimal = 0, _
            Optional ByVal pdatepaid As Date = #12:00:00 AM#, _
            Optional ByVal pclient As client = Nothing, _
            Optional ByVal puser As User = Nothing, _
            Optional ByVal ppaymentmode As String = "", _
            Optional ByVal pcheque As chequenumber = Nothing, _
            Optional ByVal phouse As norrarix = Nothing, _
            Optional ByVal pcashSave As String = "")
        _clientcreditpaymentid = pclientcreditpaymentid
        _datepaid = pdatepaid
        _client = pclient
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        _amountpaid = pamountpaid
        _house = phouse
        _cashSave = pcashSave
    End Sub
    ''' <summary>
    ''' Inserts through addclientcreditpayment1, identifying the cheque by number and bank text and
    ''' the house by its bill of lading rather than by ids. bankIntoCheque and bankIntoCash go
    ''' straight through as Int16 values whose meaning the procedure decides. If connect() returns
    ''' False, no Return is reached and the function yields the Boolean default False.
    ''' </summary>
    Public Function addclientcreditpayment(ByVal bankIntoCheque As Int16, ByVal bankIntoCash As Int16) As Boolean
        Dim textInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcreditpayment1"
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)

                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBank", cheque.Bank)

                    ' This overload sends the house bill of lading text. The other overload sends
                    ' norrarixid instead, so each one needs a different part of house filled in.
                    .Parameters.AddWithValue("phouseBL", house.billoflading)

                    .Parameters.AddWithValue("pCashSave", cashSave)
                    .Parameters.AddWithValue("pbankIntoCheque", bankIntoCheque)
                    .Parameters.AddWithValue("pbankIntoCash", bankIntoCash)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Any exception, including a NullReferenceException from an unset client, user, cheque
            ' or house, is shown to the user in a message box before False is returned.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs after Return True as well as after a failure, so the shared connection is
            ' closed on every path where it was attached. cmd.Connection is still Nothing only
            ' when connect() returned False.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Inserts through the addclientcreditpayment procedure. This overload identifies bank and
    ''' house by id and adds a debit and a credit account (id, item id, type, name) plus a currency
    ''' id. It sends neither paymentmode nor cashSave. It returns True after the call, and False
    ''' after a caught error or a failed connect().
    ''' </summary>
    Public Function addclientcreditpayment(ByVal bankid As Int16, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal accName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String, ByVal CurId As Integer) As Boolean
        Dim textInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcreditpayment"
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pBankID", bankid)
                    ' phouseID takes norrarixid here, while the first overload sends billoflading.
                    .Parameters.AddWithValue("phouseID", house.norrarixid)
                    .Parameters.AddWithValue("pClientID", myclient.clientid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)
                    .Parameters.AddWithValue("pCurrencyId", CurId)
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
    ''' Deletes the row with clientcreditpaymentid, also sending amount, mode, client, user,
    ''' cheque.chequenumberid and house.norrarixid. The selectcreditpayment overloads build cheque
    ''' and house for each row. selectclientcreditpayment and selectclientamountdue leave them
    ''' Nothing, so deleting one of their instances fails in the Catch and returns False.
    ''' </summary>
    Public Function DeleteClientcreditpayment() As Boolean
        Dim textInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand

        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientcreditpayment"
                    .Parameters.AddWithValue("pamountpaid", amountpaid)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pPaymentID", clientcreditpaymentid)
                    ' pBanktransID takes the cheque's chequenumberid. The selectcreditpayment
                    ' overloads pass the banktransid column to the chequenumber constructor.
                    .Parameters.AddWithValue("pBanktransID", cheque.chequenumberid)
                    .Parameters.AddWithValue("phouseid", house.norrarixid)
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
    ''' Lists the payments of myclient.clientid. In each instance, client and user hold only ids,
    ''' and cheque, house and cashSave keep their constructor defaults. An empty result gives an
    ''' empty list, not Nothing.
    ''' </summary>
    Public Function selectclientcreditpayment() As ArrayList
        Dim mydatareader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientcreditpayments"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    mydatareader = .ExecuteReader
                    Dim clientcreditpaymentlist As New ArrayList
                    Do While mydatareader.Read
                        ' Only creditpaymode is checked for DBNull. A NULL in the id, amount,
                        ' date, clientid or credituserid column fails its implicit conversion and
                        ' ends the whole read in the Catch. IIf evaluates both branches, which
                        ' does no harm here because both are plain values.
                        Dim clientcreditpay As New clientcreditpayment(mydatareader("creditpaymentid"), _
                        mydatareader("creditamount"), _
                         mydatareader("creditdatepaid"), _
                        New client(mydatareader("clientid")), _
                         New User(mydatareader("credituserid")), _
                        IIf(mydatareader("creditpaymode") Is DBNull.Value, "", mydatareader("creditpaymode")))
                        clientcreditpaymentlist.Add(clientcreditpay)
                    Loop
                    mydatareader.Close()
                    ' Reached only after every row has converted. The reader is closed here, and
                    ' the connection is closed afterwards by Finally.
                    Return clientcreditpaymentlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or after the Catch. Nothing therefore means the read did
        ' not finish, while an empty list means no payments matched.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists payments between datefrom and dateto, with the range applied inside
    ''' selectcreditpayments. Besides the payment columns, each row supplies client name, address
    ''' and number, the user's full name, the bank transaction id, the house id and both bills of
    ''' lading. It returns Nothing after a message box on failure, or Nothing when connect() fails.
    ''' </summary>
    Public Function selectcreditpayment(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim mydatareader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcreditpayments"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    mydatareader = .ExecuteReader
                    Dim clientcreditpaymentlist As New ArrayList
                    Do While mydatareader.Read
                        ' Only the ids, names, address, client number, the two bills of lading and
                        ' the container number come from the row. Every other argument to client,
                        ' norrarix and OceanMaster is a fixed literal, so those members carry no
                        ' stored data. The bill-of-lading overload repeats this mapping, and the
                        ' two should change together.
                        Dim clientcreditpay As New clientcreditpayment(mydatareader("creditpaymentid"), _
                        mydatareader("creditamount"), _
                         mydatareader("creditdatepaid"), _
                        New client(mydatareader("clientid"), mydatareader("clientname"), _
                                   mydatareader("clientaddress"), "", _
                                   "", "", "", "", "", _
                                   mydatareader("clientnumber")), _
                         New User(mydatareader("credituserid"), _
                                  mydatareader("fullname")), _
                        IIf(mydatareader("creditpaymode") Is DBNull.Value, "", mydatareader("creditpaymode")), _
                        New chequenumber(mydatareader("banktransid")), _
                        New norrarix(mydatareader("norrarixid"), Nothing, "", New OceanMaster(0, Nothing, "", 0, _
                                                                                                  mydatareader("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, _
                                                                                                  0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, mydatareader("containernumber"), Nothing, _
                                                                                                  Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, _
                                                                                                  "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, ""), _
                                       mydatareader("housebilloflading"), 0, 0, "", _
                                       "", Nothing, Nothing, False, False, "", _
                                       Nothing, Nothing, Nothing, Nothing, Nothing, True, _
                                       Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID"))
                        clientcreditpaymentlist.Add(clientcreditpay)
                    Loop
                    mydatareader.Close()
                    Return clientcreditpaymentlist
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
    ''' Uses the same row mapping as the date-range overload, but filters by the bl string sent as
    ''' pBL. Which stored bill the string is matched against is decided inside
    ''' selectcreditpaymentsbyNumber.
    ''' </summary>
    Public Function selectcreditpayment(ByVal bl As String) As ArrayList
        Dim mydatareader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcreditpaymentsbyNumber"
                    .Parameters.AddWithValue("pBL", bl)
                    mydatareader = .ExecuteReader
                    Dim clientcreditpaymentlist As New ArrayList
                    Do While mydatareader.Read
                        Dim clientcreditpay As New clientcreditpayment(mydatareader("creditpaymentid"), _
                        mydatareader("creditamount"), _
                         mydatareader("creditdatepaid"), _
                        New client(mydatareader("clientid"), mydatareader("clientname"), _
                                   mydatareader("clientaddress"), "", _
                                   "", "", "", "", "", _
                                   mydatareader("clientnumber")), _
                         New User(mydatareader("credituserid"), _
                                  mydatareader("fullname")), _
                        IIf(mydatareader("creditpaymode") Is DBNull.Value, "", mydatareader("creditpaymode")), _
                        New chequenumber(mydatareader("banktransid")), _
                        New norrarix(mydatareader("norrarixid"), Nothing, "", New OceanMaster(0, Nothing, "", 0, _
                                                                                                  mydatareader("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, _
                                                                                                  0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, mydatareader("containernumber"), Nothing, _
                                                                                                  Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, _
                                                                                                  "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, ""), _
                                       mydatareader("housebilloflading"), 0, 0, "", _
                                       "", Nothing, Nothing, False, False, "", _
                                       Nothing, Nothing, Nothing, Nothing, Nothing, True, _
                                       Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID"))
                        clientcreditpaymentlist.Add(clientcreditpay)
                    Loop
                    mydatareader.Close()
                    Return clientcreditpaymentlist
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
    ''' Reads selectclientamountdue rows for myclient.clientid into payment instances. It uses
    ''' column names without the credit prefix (clientcreditpaymentid, amountpaid, datepaid, userid,
    ''' paymentmode), so a renamed column in either procedure breaks only its own reader.
    ''' </summary>
    Public Function selectclientamountdue() As ArrayList
        Dim mydatareader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    mydatareader = .ExecuteReader
                    Dim clientamountdueList As New ArrayList
                    Do While mydatareader.Read
                        Dim clientamountdue As New clientcreditpayment(mydatareader("clientcreditpaymentid"), _
                        mydatareader("amountpaid"), _
                         mydatareader("datepaid"), _
                        New client(mydatareader("clientid")), _
                         New User(mydatareader("userid")), _
                        IIf(mydatareader("paymentmode") Is DBNull.Value, "", mydatareader("paymentmode")))
                        clientamountdueList.Add(clientamountdue)
                    Loop
                    mydatareader.Close()
                    Return clientamountdueList
                End With
            End If
        Catch ex As Exception
        Finally
            ' The Catch above is empty, so a failed read shows no message. The caller sees only
            ' the Nothing returned below.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Stores a credit figure for a house and currency through editclientcredit, using only its
    ''' three arguments. No instance property is read, so it works even when myclient and userdetail
    ''' are unset. Errors return False without a message, and a failed connect() yields the default
    ''' False.
    ''' </summary>
    Public Function editclientcredit(ByVal vcredit As Decimal, ByVal vhouseid As Integer, ByVal CurId As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcredit"
                    .Parameters.AddWithValue("phouseid", vhouseid)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .Parameters.AddWithValue("pCurrencyId", CurId)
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
    ''' Applies vcredit to house vhouseid through useclientcredit, combining the arguments with
    ''' userdetail, myclient and datepaid from the instance, so those three must be set first. InVID
    ''' and TransNo pass unchanged as pInvID and pTNo. Errors return False without a message.
    ''' </summary>
    Public Function useclientcredit(ByVal vcredit As Decimal, ByVal vhouseid As Integer, ByVal InVID As Integer, ByVal TransNo As Integer) As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "useclientcredit"
                    .Parameters.AddWithValue("phouseid", vhouseid)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .Parameters.AddWithValue("pUserID", userdetail.userid)
                    .Parameters.AddWithValue("pClientID", myclient.clientid)
                    .Parameters.AddWithValue("pdatePaid", datepaid)
                    .Parameters.AddWithValue("pTNo", TransNo)
                    .Parameters.AddWithValue("pInvID", InVID)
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
    ''' Updates the row with clientcreditpaymentid, sending mode, client, user and amount. datepaid,
    ''' cheque and house are not sent, so changing them on the instance has no effect through this
    ''' call. Errors return False silently.
    ''' </summary>
    Public Function editclientcreditpayment() As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcreditpayment"
                    .Parameters.AddWithValue("pclientcreditpaymentid", clientcreditpaymentid)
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
    ''' Collects one list entry per row that selectclientHousecredits returns for myclient and
    ''' house.norrarixid, so both must be set. Any failure shows a message titled House Credits and
    ''' returns Nothing.
    ''' </summary>
    Public Function selecthousecredits(ByVal curId As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim mybalanceinfo As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientHousecredits"
                    .Parameters.AddWithValue("pClientID", myclient.clientid)
                    .Parameters.AddWithValue("pHouseId", house.norrarixid)
                    mybalanceinfo = .ExecuteReader
                    Dim lst As New ArrayList
                    Do While mybalanceinfo.Read
                        ' A NULL credit is stored as the Integer 0, while other rows add the
                        ' reader's own value. The list can therefore mix numeric types, and
                        ' callers should convert each entry before adding or comparing them.
                        lst.Add(IIf(mybalanceinfo("credit") Is DBNull.Value, 0, mybalanceinfo("credit")))
                    Loop
                    mybalanceinfo.Close()

                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "House Credits")
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the credit of myclient in currency curId. A failed connect(), an empty result and a
    ''' caught error all end with the Decimal default 0, so callers cannot tell them from a real
    ''' zero balance.
    ''' </summary>
    Public Function selectClientCredits(ByVal curId As Integer) As Decimal
        Dim cmd As New MySqlCommand
        Dim mybalanceinfo As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientcredits"
                    .Parameters.AddWithValue("pClientID", myclient.clientid)
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    mybalanceinfo = .ExecuteReader
                    Dim vcredit As Decimal = 0
                    Do While mybalanceinfo.Read
                        ' Each row overwrites vcredit, so the last row wins: rows of 50 and then
                        ' 120 give 120. A NULL credit cannot convert to Decimal and jumps to the
                        ' Catch.
                        vcredit = mybalanceinfo("credit")
                    Loop
                    mybalanceinfo.Close()

                    .Connection.Close()
                    Return vcredit
                End With
            End If
        Catch ex As Exception
            ' After the message the function falls through past End Try with no Return, so the
            ' value is the Decimal default 0.
            MsgBox(ex.Message, vbInformation, "Client Credits")

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
End Class
