' Stores two kinds of records in a MySQL database: currencies, and petty cash transactions that
' link an amount to a description, users, an ocean master record and a customer. Each data method
' first calls connect(), which must return True. It then points a MySqlCommand at the shared
' connection _cn, runs a stored procedure or a text query, and closes that connection in its
' Finally block, so every call opens and closes the connection for itself. Write methods take
' their inputs from the object's own properties, so callers fill those in before calling. Errors
' are shown in a message box, or in one method swallowed, and come back as False, 0 or Nothing
' instead of being thrown.
Imports System.Data
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient.MySqlConnection
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Holds one currency's id and name and adds, edits, deletes and reads currency rows.
''' </summary>
<Serializable()> Public Class currency
    Private _currencyid As Integer
    Private _currencyname As String
    ''' <summary>
    ''' One command object lives as long as the instance and is reused by every method, which is why
    ''' each write clears its parameters before adding new ones.
    ''' </summary>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' currencyid property
    ''' </summary>
    ''' <returns>Returns currencyid</returns>
    Public Property currencyid() As Integer
        Get
            Return _currencyid
        End Get
        Set(ByVal value As Integer)
            _currencyid = value
        End Set
    End Property
    ''' <summary>
    ''' currencyname property
    ''' </summary>
    ''' <returns>Returns currencyname</returns>
    Public Property currencyname() As String
        Get
            Return _currencyname
        End Get
        Set(ByVal value As String)
            _currencyname = value
        End Set
    End Property
    ''' <summary>
    ''' currency class constructor
    ''' </summary>
    ''' <param name="pcurrencyid">currencyid property</param>
    ''' <param name="pcurrencyname">Currencyname property</param>
    Sub New(Optional ByVal pcurrencyid As Integer = 0,
            Optional ByVal pcurrencyname As String = "")
        ' With the defaults, New currency gives an empty record with id 0 and an empty name;
        ' selectcurrency returns this when it reads no row.
        _currencyid = pcurrencyid
        _currencyname = pcurrencyname
    End Sub
    ''' <summary>
    ''' Adds currency on currency table
    ''' </summary>
    ''' <returns>Returns true if succesful else false</returns>
    Public Function addcurrency() As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcurrency"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcurrencyname", currencyname)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Closes _cn through the command's Connection reference. The check covers a first call
            ' where connect() failed before any connection was assigned.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Select currency on currency table
    ''' </summary>
    ''' <returns>returns selected currency </returns>
    Public Function selectcurrency() As currency
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from currency"
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    ' Starts from a default instance, so an empty table gives a currency with id 0
                    ' and an empty name. Nothing is returned only when connect() fails or an
                    ' exception is raised.
                    Dim xcurrency As New currency
                    While dr.Read
                        ' Column values arrive as Object and are converted implicitly to Integer
                        ' and String by the constructor parameters. A value that cannot convert,
                        ' such as a null name, throws into the empty Catch, and the method returns
                        ' Nothing.
                        xcurrency = New currency(dr("currencyid"), dr("currencyname"))
                    End While
                    dr.Close()
                    Return xcurrency
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Edit currency on currency table 
    ''' </summary>
    ''' <returns>Returns true if succesful else false</returns>
    Public Function editcurrency() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcurrency"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcurrencyid", currencyid)
                    .Parameters.AddWithValue("pcurrencyname", currencyname)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Delete currency on currency table
    ''' </summary>
    ''' <returns>Returns the number of affected rows, 0 on failure</returns>
    Public Function deletecurrency() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecurrency"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcurrencyid", currencyid)
                    Return .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
End Class
''' <summary>
''' Describes one petty cash transaction, holding its related objects by reference, and saves,
''' lists, edits and deletes such transactions. Each method builds its own local command instead of
''' sharing one.
''' </summary>
<Serializable()> Public Class customeraccountpayments
    Private _pettycashtransid As Integer
    Private _expensedescription As expensesdescription
    Private _recipient As User
    Private _expenseamount As Decimal
    Private _oceanmaster As OceanMaster
    Private _client As client
    Private _transtype As String
    Private _account As String
    Private _user As User
    Private _expensedate As Date
    ''' <summary>
    ''' Not set by the constructor. editexpense and deletepettycashtransaction send it as
    ''' poldamount, so the caller must assign it first or 0 is sent.
    ''' </summary>
    Private _oldamount As Decimal

    Public Property pettycashtransid() As Integer
        Get
            Return _pettycashtransid
        End Get
        Set(ByVal value As Integer)
            _pettycashtransid = value
        End Set
    End Property
    Public Property expenseamount() As Decimal
        Get
            Return _expenseamount
        End Get
        Set(ByVal value As Decimal)
            _expenseamount = value
        End Set
    End Property
    Public Property myexpensedescription() As expensesdescription
        Get
            Return _expensedescription
        End Get
        Set(ByVal value As expensesdescription)
            _expensedescription = value
        End Set
    End Property
    Public Property recipient() As User
        Get
            Return _recipient
        End Get
        Set(ByVal value As User)
            _recipient = value
        End Set
    End Property
    Public Property expenseuser() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property expensedate() As Date
        Get
            Return _expensedate
        End Get
        Set(ByVal value As Date)
            _expensedate = value
        End Set
    End Property
    Public Property myoceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property
    Public Property transtype() As String
        Get
            Return _transtype
        End Get
        Set(ByVal value As String)
            _transtype = value
        End Set
    End Property
    Public Property account() As String
        Get
            Return _account
        End Get
        Set(ByVal value As String)
            _account = value
        End Set
    End Property
    Public Property customer() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property

    Public Property oldamount As Decimal
        Get
            Return _oldamount
        End Get
        Set(value As Decimal)
            _oldamount = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional. New customeraccountpayments() gives id 0, empty strings and
    ''' Nothing for every related object. A pexpensedate of Nothing becomes 1 January 0001 for a
    ''' Date. oldamount is not a parameter.
    ''' </summary>
    Public Sub New(Optional ByVal ppettycashtransid As Integer = 0,
                   Optional ByVal pexpensedescription As expensesdescription = Nothing,
                   Optional ByVal pexpenseamount As Decimal = 0,
                   Optional ByVal poceanmaster As OceanMaster = Nothing,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal ptranstype As String = "",
                   Optional ByVal paccount As String = "",
                   Optional ByVal pexpensedate As Date = Nothing,
                   Optional ByVal precipient As User = Nothing,
                   Optional ByVal pcustomer As client = Nothing)
        _pettycashtransid = ppettycashtransid
        _expensedescription = pexpensedescription
        _expenseamount = pexpenseamount
        _user = puser
        _expensedate = pexpensedate
        _recipient = precipient
        _oceanmaster = poceanmaster
        _client = pcustomer
        _transtype = ptranstype
        _account = paccount
    End Sub
    ''' <summary>
    ''' Inserts a transaction built from the current property values. Every related object
    ''' (description, expense user, recipient, ocean master, customer) must be set, because its id
    ''' is read directly. A missing one raises a NullReferenceException, which is shown in a message
    ''' box and gives False. False is also returned when connect() fails.
    ''' </summary>
    Public Function addexpense() As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        ' A new command on each call means no parameters remain from earlier calls, so no
        ' Parameters.Clear is needed here.
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpettycashtransaction"
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.expensesdescriptionid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.userid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", Me.account)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
            Return False
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Selects the list of expenses, limited to 200 rows
    ''' </summary>
    Public Function selectexpense() As ArrayList
        Dim dr As MySqlDataReader
        Dim mArrayList As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from otherexpenses limit 200"
                    dr = .ExecuteReader()
                    mArrayList = New ArrayList
                    While dr.Read
                        ' Only the description id is known here, so the description is built with
                        ' an empty name and the character 'n'. The expense user carries only its
                        ' id, and the oceanmaster and recipient columns are passed on as raw
                        ' values.
                        Dim mexpense As New otherexpense(dr("pettycashtransid"),
                                                        New expensesdescription(dr("expensedescriptionid"), "", "n"c),
                                                        dr("expenseamount"),
                                                        dr("oceanmaster"),
                                                        New User(dr("expenseuserid")),
                                                        dr("expensedate"),
                                                        dr("recipient"))
                        mArrayList.Add(mexpense)
                    End While
                    dr.Close()
                    Return mArrayList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Selects the list of petty cash transactions between two dates
    ''' </summary>
    ''' <param name="adate1">date from</param>
    ''' <param name="adate2">date to</param>
    Public Function selectexpenseList(adate1 As Date, adate2 As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashtransactions"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    dr = .ExecuteReader()
                    Dim mArrayList As New ArrayList
                    While dr.Read
                        ' Only oceanmasterid and pettycashcustomerid are checked for DBNull; IIf
                        ' maps a null to 0 so the constructor receives a number. For example, a
                        ' row with a null pettycashcustomerid yields New client(0). IIf evaluates
                        ' both branches, which causes no trouble here because each is a plain
                        ' value.
                        Dim mexpense As New pettycashtransaction(dr("pettycashtransid"),
                                                                 New charge(dr("chargeid"), dr("chargeName"), dr("chargeType")),
                                                                 dr("expenseamount"),
                                                                 New OceanMaster(IIf(dr("oceanmasterid") Is DBNull.Value, 0, dr("oceanmasterid"))),
                                                                 New User(dr("expenseuserid"), dr("username")),
                                                                 dr("transtype"),
                                                                 dr("account"),
                                                                 dr("expensedate"),
                                                                 New employee(dr("employeeid"), dr("recipientname")),
                                                                 New client(IIf(dr("pettycashcustomerid") Is DBNull.Value, 0, dr("pettycashcustomerid"))))
                        mArrayList.Add(mexpense)
                    End While
                    dr.Close()
                    Return mArrayList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Expense List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up the customer and shipment details for one transaction id. Returns a
    ''' pettycashtransaction that carries only the id, an ocean master with bill of lading,
    ''' container number and the status text "Expected", and a client with name and number. Every
    ''' other field is left empty, 0 or Nothing.
    ''' </summary>
    Public Function selectpettycashcustomer(ptransid As Integer) As pettycashtransaction
        Dim dr As MySqlDataReader
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpettycashcustomeraccountdetails"
                    .Parameters.AddWithValue("ppettycashtransid", ptransid)
                    dr = .ExecuteReader()
                    Dim mArrayList As New ArrayList
                    ' If the procedure returns several rows, the loop keeps the last one. If it
                    ' returns none, this default pettycashtransaction is returned instead of
                    ' Nothing.
                    Dim mexpense As New pettycashtransaction
                    While dr.Read
                        mexpense = New pettycashtransaction(dr("pettycashtransid"),
                                                            Nothing,
                                                            0,
                                                            New OceanMaster(0, Nothing, "", 0, dr("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber")),
                                                            Nothing,
                                                            "",
                                                            "",
                                                            Nothing,
                                                            Nothing,
                                                            New client(0, dr("clientname"), "", "", "", "", "", "", "", dr("clientnumber")))
                    End While
                    dr.Close()
                    Return mexpense
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "Petty Cash Customer")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the transaction named by pettycashtransid with the current property values plus
    ''' oldamount. The same non-null rules as addexpense apply. When connect() fails the function
    ''' reaches Return Nothing, which is False for a Boolean.
    ''' </summary>
    Public Function editexpense() As Boolean
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpettycashtransaction"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("pdescriptionid", myexpensedescription.expensesdescriptionid)
                    .Parameters.AddWithValue("pexpenseamount", expenseamount)
                    .Parameters.AddWithValue("pexpenseuserid", expenseuser.userid)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .Parameters.AddWithValue("precipientid", recipient.userid)
                    .Parameters.AddWithValue("poceanmasterid", myoceanmaster.oceanmasterid)
                    .Parameters.AddWithValue("pcustomerid", customer.clientid)
                    .Parameters.AddWithValue("ptranstype", transtype)
                    .Parameters.AddWithValue("paccount", Me.account)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends oldamount and expensedate along with the id, so both are set before calling. Returns 1
    ''' once ExecuteNonQuery completes, without checking how many rows changed. Returns 0 after a
    ''' message box on an exception. Return Nothing gives 0 for an Integer when connect() fails.
    ''' </summary>
    Public Function deletepettycashtransaction() As Integer
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepettycashtransaction"
                    .Parameters.AddWithValue("ppettycashtransid", pettycashtransid)
                    .Parameters.AddWithValue("poldamount", oldamount)
                    .Parameters.AddWithValue("pexpensedate", expensedate)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
End Class
