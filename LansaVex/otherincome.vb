' Holds one other-income record in memory and saves it through MySQL stored procedures. Properties
' wrap private fields, and the description, container number and reference number are uppercased.
' The constructor takes only optional arguments, and selectOtherIncomeByDate also uses it to
' rebuild rows. Each database method runs in the same order: connect() must return True, the
' command is bound to the shared connection _cn, parameters are read from the current property
' values, and a Finally block closes that connection. Errors are caught and shown in a message
' box, except in the date query, which returns Nothing silently.
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Serializable marks the fields for runtime serialization, which works only when the objects held
''' in _client, _user, _cheque and _incomeType are serializable too.
''' </summary>
<Serializable()>
Public Class otherincome
    Private _otherincomeid As Integer
    Private _referenceNo As String
    Private _containerNo As String
    Private _client As client
    Private _otherincomeamount As Decimal
    Private _otherincomedate As Date
    Private _totalamount As Decimal
    ''' <summary>
    ''' _TransNo is a Decimal, so when the constructor argument is left out (Nothing) it becomes 0.
    ''' </summary>
    Private _TransNo As Decimal
    Private _balance As Decimal
    Private _otherincomedescription As String
    Private _incomeType As vehicletype
    ''' <summary>
    ''' _invoice starts False and the constructor never sets it, so addotherincomepayment1 sends
    ''' False for pInvoice unless Invoice is assigned first.
    ''' </summary>
    Private _invoice As Boolean = False
    Private _user As User
    Private _paymode As String
    Private _cheque As chequenumber
    Private _carnumber As String
    Private _by() As Byte

    Public Property otherincomeid() As Integer
        Get
            Return _otherincomeid
        End Get
        Set(value As Integer)
            _otherincomeid = value
        End Set
    End Property
    Public Property Invoice() As Boolean
        Get
            Return _invoice
        End Get
        Set(value As Boolean)
            _invoice = value
        End Set
    End Property
    Public Property Totalamount() As Decimal
        Get
            Return _totalamount
        End Get
        Set(value As Decimal)
            _totalamount = value
        End Set
    End Property
    Public Property payclient() As client
        Get
            Return _client
        End Get
        Set(value As client)
            _client = value
        End Set
    End Property
    ''' <summary>
    ''' The amount still due is Totalamount minus otherincomeamount. For example, a total of 500
    ''' with 200 recorded gives 300. The constructor leaves Totalamount at 0, so it must be assigned
    ''' before this value is useful.
    ''' </summary>
    ReadOnly Property amoundue() As Decimal
        Get
            Return _totalamount - _otherincomeamount
        End Get
    End Property
    Public Property TransNo() As Decimal
        Get
            Return _TransNo
        End Get
        Set(value As Decimal)
            _TransNo = value
        End Set
    End Property
    Public Property otherincomeamount() As Decimal
        Get
            Return _otherincomeamount
        End Get
        Set(value As Decimal)
            _otherincomeamount = value
        End Set
    End Property
    Public Property Balance() As Decimal
        Get
            Return _balance
        End Get
        Set(value As Decimal)
            _balance = value
        End Set
    End Property
    Public Property otherincomedate() As Date
        Get
            Return _otherincomedate
        End Get
        Set(value As Date)
            _otherincomedate = value
        End Set
    End Property
    Public Property incomeType() As vehicletype
        Get
            Return _incomeType
        End Get
        Set(value As vehicletype)
            _incomeType = value
        End Set
    End Property
    Public Property Userdetail() As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property paymentmode() As String
        Get
            Return _paymode
        End Get
        Set(value As String)
            _paymode = value
        End Set
    End Property
    Public Property cheque() As chequenumber
        Get
            Return _cheque
        End Get
        Set(value As chequenumber)
            _cheque = value
        End Set
    End Property
    ''' <summary>
    ''' The text is uppercased on both set and get, so mixed-case input comes back uppercase.
    ''' Assigning Nothing throws NullReferenceException at ToUpper, and the constructor's "" default
    ''' keeps the field non-null.
    ''' </summary>
    Public Property otherincomedescription() As String
        Get
            Return _otherincomedescription.ToUpper
        End Get
        Set(value As String)
            _otherincomedescription = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' The constructor writes _containerNo directly and skips this setter, so the field may hold
    ''' mixed case while the getter still returns uppercase. A Nothing field makes the getter throw.
    ''' </summary>
    Public Property containerNo() As String
        Get
            Return _containerNo.ToUpper
        End Get
        Set(value As String)
            _containerNo = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' This property uppercases on both set and get, like otherincomedescription. The constructor
    ''' goes through this setter, so a Nothing preferenceNo throws during construction.
    ''' </summary>
    Public Property referenceNo() As String
        Get
            Return _referenceNo.ToUpper
        End Get
        Set(value As String)
            _referenceNo = value.ToUpper
        End Set
    End Property
    Public Property VehicleNumber() As String
        Get
            Return _carnumber
        End Get
        Set(value As String)
            _carnumber = value
        End Set
    End Property
    Public Property byt() As Byte()
        Get
            Return _by
        End Get
        Set(value As Byte())
            _by = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so callers supply only what they have. Nothing gives 0 for a
    ''' Decimal and Date.MinValue for a Date. The description and reference number pass through
    ''' their setters and are uppercased. The other values are written straight into the fields.
    ''' Totalamount, Balance and Invoice keep their defaults.
    ''' </summary>
    Public Sub New(Optional ByVal potherincomeid As Integer = 0, Optional ByVal pclient As client = Nothing, Optional ByVal pTransNo As Decimal = Nothing,
                   Optional ByVal potherincomedate As Date = Nothing, Optional pvehicleType As vehicletype = Nothing,
                   Optional ByVal puser As User = Nothing, Optional ByVal potherincomeamount As Decimal = Nothing,
                   Optional ByVal ppaymentmode As String = "", Optional ByVal pcheque As chequenumber = Nothing, Optional ByVal potherincomedescription As String = "",
                   Optional ByVal pCarNumber As String = "", Optional ByVal pcontainerNo As String = "", Optional ByVal preferenceNo As String = "",
                   Optional ByVal pbyt() As Byte = Nothing, Optional ByVal pincomeType As vehicletype = Nothing, Optional ByVal pInvoice As Boolean = False)
        otherincomeid = potherincomeid
        _client = pclient
        otherincomeamount = potherincomeamount
        _client = pclient
        _TransNo = pTransNo
        otherincomedate = potherincomedate
        _user = puser
        _paymode = ppaymentmode
        _cheque = pcheque
        otherincomedescription = potherincomedescription
        _containerNo = pcontainerNo
        referenceNo = preferenceNo
        _carnumber = pCarNumber
        _by = pbyt
        incomeType = pincomeType

    End Sub
    ''' <summary>
    ''' Calls addOtherIncome with Totalamount, the client's clientid as ppettycashtransid, the user
    ''' id and the container number. payclient and Userdetail must be set, or the
    ''' NullReferenceException is caught and shown. Returns True only after ExecuteNonQuery
    ''' completes, and False on an exception or when connect() fails.
    ''' </summary>
    Public Function addOtherIncome() As Boolean
        Dim cmd As New MySqlCommand
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addOtherIncome"
                    .Parameters.AddWithValue("ptotalamount", Totalamount)
                    .Parameters.AddWithValue("ppettycashtransid", payclient.clientid)
                    .Parameters.AddWithValue("puserid", Userdetail.userid)
                    .Parameters.AddWithValue("pcontainerNo", containerNo)

                    .ExecuteNonQuery()
                End With
                Return True
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is set only after connect() succeeds. So this closes the shared _cn
            ' after every command that was attempted, and does nothing when connect() returned
            ' False. Finally also runs after the Return True inside Try.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Records a payment by calling the addotherincome procedure with the record's fields plus the
    ''' debit-account values the caller passes in. payclient, Userdetail, incomeType and cheque must
    ''' all be non-null, because their members are read while the parameters are built. If one is
    ''' null, the exception is caught and shown and False is returned before the procedure runs.
    ''' </summary>
    Public Function addotherincomepayment1(bankid As Short, DrAccID As Integer, DrAccItemID As Integer, DraccType As String, DraccName As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addotherincome"
                    .Parameters.AddWithValue("potherincomeamount", otherincomeamount)
                    .Parameters.AddWithValue("pdatepaid", otherincomedate)
                    .Parameters.AddWithValue("pcontainerNo", containerNo)
                    .Parameters.AddWithValue("pReferenceNo", referenceNo)
                    .Parameters.AddWithValue("puserid", Userdetail.userid)
                    .Parameters.AddWithValue("pClientName", payclient.name)
                    .Parameters.AddWithValue("pClientID", payclient.clientid)
                    .Parameters.AddWithValue("pincomeTypeID", incomeType.vehicletypeid)
                    .Parameters.AddWithValue("pincomeType", incomeType.vehicletype)
                    .Parameters.AddWithValue("potherincomedescription", otherincomedescription)
                    .Parameters.AddWithValue("pchequeNumber", cheque.Number)
                    .Parameters.AddWithValue("pbankID", bankid)
                    ' This sends False unless Invoice was assigned after construction.
                    .Parameters.AddWithValue("pInvoice", Invoice)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", DraccName)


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
    ''' Sends the current containerNo to changeInvoicecontainerNo, with the client's clientid as
    ''' ppettycashtransid. It returns True or False under the same rules as addOtherIncome.
    ''' </summary>
    Public Function changeInvoicecontainerNo1() As Boolean
        Dim txtInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "changeInvoicecontainerNo"
                    .Parameters.AddWithValue("pcontainerNo", containerNo)
                    .Parameters.AddWithValue("ppettycashtransid", payclient.clientid)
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
    ''' Returns an ArrayList of otherincome objects for the rows the procedure selects between date1
    ''' and date2. The list is empty when no rows match. The method returns Nothing when connect()
    ''' fails or any exception occurs, and shows no message.
    ''' </summary>
    Public Function selectOtherIncomeByDate(ByVal date1 As Date, ByVal date2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectOtherIncomeByDate"
                    .Parameters.AddWithValue("pdatefrom", date1)
                    .Parameters.AddWithValue("pdateto", date2)
                    dr = .ExecuteReader
                    Dim al As New ArrayList
                    Dim s As otherincome
                    While dr.Read
                        ' The constructor is called by position, and the empty slots skip
                        ' pvehicleType, pcheque, pCarNumber and pbyt. The final vehicletype, built
                        ' from incomeTypeID and incomeType, goes into pincomeType, and Userdetail
                        ' gets a new blank User. A DBNull in any column makes CType throw, so the
                        ' whole call returns Nothing instead of a partial list.
                        s = New otherincome(CType(dr.Item("incomeid"), Integer), New client(CType(dr.Item("clientid"), Integer), CType(dr.Item("clientname"), String)), CType(dr.Item("TransNo"), Decimal), CType(dr.Item("otherincomedate"), Date),
                                            , New User, CType(dr.Item("otherincomeamount"), Decimal),
                                            CType(dr.Item("paymode"), String), , CType(dr.Item("otherincomedescription"), String), , CType(dr.Item("containerNo"), String), CType(dr.Item("ReferenceNo"), String), , New vehicletype(CType(dr.Item("incomeTypeID"), Integer), CType(dr.Item("incomeType"), String)))
                        al.Add(s)
                    End While
                    ' The reader is closed before the list is returned, and Finally then closes
                    ' the connection.
                    dr.Close()
                    Return al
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
    ''' Updates TransNo, payment mode, amount, user and date for the record identified by
    ''' otherincomeid. Userdetail must be non-null. If connect() fails, no Return is reached and the
    ''' function returns the Boolean default, False.
    ''' </summary>
    Public Function editTransNo() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editTransNo"
                    .Parameters.AddWithValue("potherincomeid", otherincomeid)
                    .Parameters.AddWithValue("pTransNo", TransNo)
                    .Parameters.AddWithValue("ppaymentmode", paymentmode)
                    .Parameters.AddWithValue("potherincomeamount", otherincomeamount)
                    .Parameters.AddWithValue("puserid", Userdetail.userid)
                    .Parameters.AddWithValue("potherincomedate", otherincomedate)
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
    ''' Deletes by otherincomeid and also passes TransNo as ptransid. Returns 1 after the procedure
    ''' runs and 0 on an exception or when connect() fails, so callers test an Integer and not a
    ''' Boolean.
    ''' </summary>
    Public Function deleteotherincome() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteOtherIncome"
                    .Parameters.AddWithValue("potherincomeid", otherincomeid)
                    .Parameters.AddWithValue("ptransid", TransNo)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If

        Catch ex As Exception
            ' This message box uses an exclamation icon and an empty title, unlike the plain
            ' MsgBox calls in the other methods.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

End Class
