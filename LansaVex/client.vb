' Loads client records into client objects from MySQL stored procedures, views and a few plain SQL
' queries, and writes them back through stored procedures. Most data methods share one shape: if
' connect() returns True, a new MySqlCommand is bound to the shared _cn, the call runs, each row
' is mapped through the positional constructor, and a list, flag or amount is returned. In each of
' them, Finally closes the connection and disposes the command. Write methods show errors in a
' message box, while many list reads swallow errors and return Nothing. Instance properties double
' as call inputs, so clientid, credit, TIN or MyUser must be set before the methods that send
' them.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Each instance is one client row plus the data-access calls that read or write it. Every instance
''' field is serialized, including _user, so a User placed in MyUser must itself be serializable.
''' </summary>
<Serializable()>
Public Class client

    ''' <summary>
    ''' Inside New, the String parameter that is also named pname hides this field. So _name = pname
    ''' stores the argument and never this TextInfo.
    ''' </summary>
    Dim pname As TextInfo = New CultureInfo("en-US", False).TextInfo
    ''' <summary>
    ''' TIN is sent by addclient, addclientMarketing, editclient, editclientMarketing and
    ''' updateClientTIN. The fuller list reads take it from the TIN column. The compact lists stop
    ''' before that argument, so they leave it as "".
    ''' </summary>
    Public Property TIN As String
        Get
            Return _TIN
        End Get
        Set(ByVal value As String)
            _TIN = value
        End Set
    End Property
    ''' <summary>
    ''' clientid is the row key sent by editclient, deleteclient, editcredit, the update and
    ''' delete-not-in-invoice calls, the balance and deposit reads, and the withholding-tax calls.
    ''' It stays 0 until the constructor or a list read sets it.
    ''' </summary>
    Public Property clientid As Integer
        Get
            Return _clientid
        End Get
        Set(ByVal value As Integer)
            _clientid = value
        End Set
    End Property
    ''' <summary>
    ''' Activity defaults to 1, and most list methods pass 1 explicitly. SelectAllClientsByLetter is
    ''' the only method here that fills it from a column, and no method in this class sends it to
    ''' the database.
    ''' </summary>
    Public Property Activity As Integer
        Get
            Return _activity
        End Get
        Set(ByVal value As Integer)
            _activity = value
        End Set
    End Property

    ''' <summary>
    ''' ClientNote, LastUpdatedDate and PreFinanceLimit are set only through the constructor's last
    ''' three arguments. No list method here passes that many arguments, so every client they return
    ''' has ClientNote "", the default date and PreFinanceLimit 0.
    ''' </summary>
    Public Property ClientNote As String

    ''' <summary>
    ''' Compact lists such as selectDepositClients and SelectOtherIncomeClient set address to "".
    ''' Passing one of those objects to editclient would therefore send an empty address.
    ''' </summary>
    Public Property address As String
        Get
            Return _address
        End Get
        Set(ByVal value As String)
            _address = value
        End Set
    End Property
    ''' <summary>
    ''' Every list method builds its clients with MyUser Nothing. An object taken from a list needs
    ''' MyUser assigned before addclient, addclientMarketing or any read that sends pUserID, or
    ''' reading MyUser.userid throws.
    ''' </summary>
    Public Property MyUser As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' Both the getter and the setter uppercase the value. So name always reads in upper case, even
    ''' when the constructor stored mixed case in _name.
    ''' </summary>
    Public Property name() As String
        Get
            ' If _name is Nothing, ToUpper throws here. The constructor's default for the name is
            ' "", so _name is Nothing only when a caller passes Nothing explicitly.
            Return _name.ToUpper

        End Get
        Set(ByVal value As String)
            ' Setting Nothing throws, because ToUpper is called on the value.
            _name = value.ToUpper

        End Set
    End Property

    ''' <summary>
    ''' Reads the field rather than the name property, so the text keeps the case given to the
    ''' constructor. For example, name "Acme" and clientnumber "C12" give "Acme [ C12 ]".
    ''' </summary>
    Public ReadOnly Property clientcombo() As String
        Get
            ' String + treats a Nothing operand as empty. So a client named "Acme" whose
            ' clientnumber is Nothing shows as "Acme [  ]" instead of throwing.
            Return _name + " [ " + _clientnumber + " ]"
        End Get

    End Property
    ''' <summary>
    ''' Returns the field directly, so the text is not uppercased either.
    ''' </summary>
    Public ReadOnly Property clientcombo1() As String
        Get
            Return _name
        End Get

    End Property

    ''' <summary>
    ''' Fuller list reads turn a NULL postcode into a single space, and editclient sends postcode
    ''' unchanged. Reading a client and then saving it therefore writes " " where the column was
    ''' NULL.
    ''' </summary>
    Public Property postcode As String
        Get
            Return _postcode
        End Get
        Set(ByVal value As String)
            _postcode = value
        End Set
    End Property
    Public Property city As String
        Get
            Return _city
        End Get
        Set(ByVal value As String)
            _city = value
        End Set
    End Property
    ''' <summary>
    ''' The same NULL-to-space rule as for postcode applies to email in the fuller list reads, and
    ''' editclient writes that space back.
    ''' </summary>
    Public Property email As String
        Get
            Return _email
        End Get
        Set(ByVal value As String)
            _email = value
        End Set
    End Property
    ''' <summary>
    ''' Phone has no NULL guard in the list reads. A NULL clientphone cannot convert to String, so
    ''' the whole list call fails and returns Nothing.
    ''' </summary>
    Public Property phone As String
        Get
            Return _phone
        End Get
        Set(ByVal value As String)
            _phone = value
        End Set
    End Property
    ''' <summary>
    ''' Fax follows the postcode rule: NULL is read as a single space and saved back as one.
    ''' </summary>
    Public Property fax As String
        Get
            Return _fax
        End Get
        Set(ByVal value As String)
            _fax = value
        End Set
    End Property
    ''' <summary>
    ''' Country is read without a NULL guard as well, so a NULL clientcountry fails the whole list
    ''' in the same way as phone.
    ''' </summary>
    Public Property country As String
        Get
            Return _country
        End Get
        Set(ByVal value As String)
            _country = value
        End Set
    End Property
    ''' <summary>
    ''' The fuller reads turn a NULL clientnumber into "". The payment, letter, deposit, combo and
    ''' refund lists use plain CStr instead, which throws on NULL and makes those lists return
    ''' Nothing.
    ''' </summary>
    Public Property clientnumber As String
        Get
            Return _clientnumber
        End Get
        Set(ByVal value As String)
            _clientnumber = value
        End Set
    End Property
    ''' <summary>
    ''' ClientType is sent only by addclient and addclientMarketing. Every list passes "", and
    ''' editclient does not send it, so an edit never changes it.
    ''' </summary>
    Public Property ClientType As String
        Get
            Return _clientType
        End Get
        Set(ByVal value As String)
            _clientType = value
        End Set
    End Property
    ''' <summary>
    ''' credit has two roles. In selectclient4payment it is filled from the credit column. In
    ''' addcredit, editcredit and addClientACBalance it is the amount sent, so set it just before
    ''' those calls.
    ''' </summary>
    Public Property credit As Decimal
        Get
            Return _credit
        End Get
        Set(ByVal value As Decimal)
            _credit = value
        End Set
    End Property
    ''' <summary>
    ''' ContactPerson is never sent and never read from a column here; every list passes "".
    ''' </summary>
    Public Property ContactPerson As String
        Get
            Return _contactPerson
        End Get
        Set(ByVal value As String)
            _contactPerson = value
        End Set
    End Property
    ''' <summary>
    ''' AmountDue is filled from a column only by selectclient4payment; every other list passes 0 or
    ''' leaves the default.
    ''' </summary>
    Public Property AmountDue As Decimal
        Get
            Return _AmountDue
        End Get
        Set(ByVal value As Decimal)
            _AmountDue = value
        End Set
    End Property
    Public Property LastUpdatedDate As Date
    ''' <summary>
    ''' NotInInvoiceList is never filled from a row here, so lists leave it False whatever the
    ''' database holds. updateClientNotInInvoice sends only clientid, not this flag.
    ''' </summary>
    Public Property NotInInvoiceList As Boolean
        Get
            Return _NotInInvoiceList
        End Get
        Set(ByVal value As Boolean)
            _NotInInvoiceList = value
        End Set
    End Property
    Public Property PreFinanceLimit As Decimal

    ''' <summary>
    ''' Every argument is optional, so a client can be built from just an id and a name. Activity
    ''' defaults to 1 and MyUser to Nothing. A Date given Nothing takes its default value, so
    ''' LastUpdatedDate is Date.MinValue unless passed.
    ''' </summary>
    Public Sub New(Optional ByVal pclientid As Integer = 0,
                   Optional ByVal pname As String = "",
                   Optional ByVal paddress As String = "",
                   Optional ByVal pcity As String = "",
                   Optional ByVal ppostcode As String = "",
                   Optional ByVal pemail As String = "",
                   Optional ByVal pphone As String = "",
                   Optional ByVal pfax As String = "",
                   Optional ByVal pcountry As String = "",
                   Optional ByVal pclientnumber As String = "",
                   Optional ByVal pcredit As Decimal = 0,
                   Optional ByVal pActivity As Integer = 1,
                   Optional ByVal pClientType As String = "",
                   Optional ByVal pUser As User = Nothing,
                   Optional ByVal pContactPerson As String = "",
                   Optional ByVal pamountDue As Decimal = 0,
                   Optional ByVal pNotInInvoiceList As Boolean = False,
                   Optional ByVal pTIN As String = "",
                   Optional ByVal pClientNote As String = "",
                   Optional ByVal pLastUpdatedDate As Date = Nothing,
                   Optional ByVal pPreFinanceLimit As Decimal = 0)
        ' Fields are set directly here, so the uppercasing in the name setter is skipped.
        _clientid = pclientid
        _name = pname
        _address = paddress
        _name = pname
        _city = pcity
        _postcode = ppostcode
        _country = pcountry
        _email = pemail
        _phone = pphone
        _fax = pfax
        _clientnumber = pclientnumber
        _credit = pcredit
        ' From here on the values go through the property setters, which only store them.
        Activity = pActivity
        ClientType = pClientType
        MyUser = pUser
        ContactPerson = pContactPerson
        AmountDue = pamountDue
        NotInInvoiceList = pNotInInvoiceList
        Me.TIN = pTIN
        Me.ClientNote = pClientNote
        Me.LastUpdatedDate = pLastUpdatedDate
        Me.PreFinanceLimit = pPreFinanceLimit
    End Sub
    Private _clientid As Integer
    Private _name As String
    Private _address As String
    Private _city As String
    Private _email As String
    Private _emailNotification As String
    Private _phone As String
    Private _postcode As String
    Private _fax As String
    Private _country As String
    Private _clientnumber As String
    Private _credit As Decimal
    Private _AmountDue As Decimal
    Private _activity As Integer
    Private _clientType As String
    Private _user As User
    Private _contactPerson As String
    Private _NotInInvoiceList As Boolean
    Private _TIN As String

    ''' <summary>
    ''' MyUser must be set first, because its userid is sent. A Nothing MyUser raises an error that
    ''' is shown in a message box and gives False. If connect() fails there is no Return, so the
    ''' Boolean default False comes back. No clientnumber is sent; only editclient passes one.
    ''' </summary>
    Public Function addclient() As Boolean
        ' Each call creates its own command but borrows the connection _cn, used only after
        ' connect() returns True. Finally closes that connection and disposes the command on every
        ' path, including after the Return inside the With block.
        Dim mycommand As New MySqlCommand
        Try
            ' When connect() returns False, nothing runs and no message appears.
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' With CommandType.StoredProcedure, CommandText is read as a procedure name,
                    ' and each AddWithValue binds to that procedure's parameter of the same name.
                    .CommandText = "addclient"
                    ' Name, address and city are stored in upper case. The other text fields are
                    ' stored as given. Address and city must not be Nothing, or ToUpper throws.
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("ppostcode", postcode)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pClientType", ClientType)
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    .Parameters.AddWithValue("pTIN", TIN)
                    ' Any database error raised here, such as a constraint failure inside the
                    ' procedure, goes to the Catch below, which shows the error text and gives
                    ' False.
                    .ExecuteNonQuery()
                    ' Closing here and again in Finally does no harm, because Close on a
                    ' connection that is already closed does nothing.
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same fields and rules as addclient, but it calls the marketing procedure.
    ''' </summary>
    Public Function addclientMarketing() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The eleven values sent here match addclient name for name, so both
                    ' procedures must keep the same parameter names.
                    .CommandText = "addclientMarketing"
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("ppostcode", postcode)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pClientType", ClientType)
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    .Parameters.AddWithValue("pTIN", TIN)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends only clientid, and the procedure decides what changes; the NotInInvoiceList property
    ''' is neither sent nor updated. Gives True once the call ran and False after a message on
    ''' error. A failed connect() ends with no Return, which also gives False.
    ''' </summary>
    Public Function updateClientNotInInvoice() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updateClientNotInInvoice"
                    .Parameters.AddWithValue("pClientID", clientid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Writes the TIN property for this clientid, so set both first. The return rules are those of
    ''' updateClientNotInInvoice.
    ''' </summary>
    Public Function updateClientTIN() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updateClientTIN"
                    .Parameters.AddWithValue("pTIN", TIN)
                    .Parameters.AddWithValue("pClientID", clientid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Counterpart of updateClientNotInInvoice and sends only clientid. Unlike deleteclient, there
    ''' is no 1451 case: any error shows its raw message and gives False.
    ''' </summary>
    Public Function DeleteClientNotInInvoice() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteClientNotInInvoice"
                    .Parameters.AddWithValue("pClientID", clientid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Matches clientname exactly against the whole input, passed as a parameter. The words loop
    ''' above has no effect on the query, because wherestatement is replaced on the next line.
    ''' </summary>
    Public Function searchclient(ByVal sql As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    Dim orstatement, wherestatement As String
                    orstatement = ""
                    wherestatement = ""

                    Dim fields() As String = {"clientname"}

                    Dim words() As String = sql.Split(" ")
                    ' Take the array of words 
                    For Each word As String In words
                        wherestatement += orstatement
                        Dim fieldstatement As String = ""
                        For Each field As String In fields
                            wherestatement += fieldstatement
                            wherestatement += field + " = '" + word + "'"
                            fieldstatement = " or "
                        Next field
                        orstatement = ") or ("
                    Next word
                    wherestatement = "select * from clients where clientname = @pSearch"

                    .CommandText = wherestatement
                    .CommandType = CommandType.Text
                    ' The value is the whole input, spaces included, so "ACME CO" is compared as
                    ' one string against clientname. As a parameter, any quote in the input is
                    ' sent as data.
                    .Parameters.AddWithValue("@pSearch", sql)
                    Dim clientlist As New ArrayList
                    ' While this reader is open the shared connection cannot run another command,
                    ' so the reader is closed before the connection below.
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myclient As client
                    While dr.Read()
                        ' A NULL postcode, email or fax becomes a single space and a NULL
                        ' clientnumber becomes "". A NULL in the other columns fails to convert.
                        ' That error is shown and Nothing is returned. The positional values after
                        ' clientnumber set credit 0, Activity 1, no ClientType, MyUser Nothing, no
                        ' contact, AmountDue 0 and NotInInvoiceList False, then TIN.
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value,
                                                                               " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value,
                                                                          " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)
                    End While
                    dr.Close()
                    .Connection.Close()
                    ' No matching row gives an empty list, not Nothing. Nothing means an error,
                    ' shown in a message, or a failed connect().
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' Reached only when connect() returns False, since errors return from the Catch above.
        Return Nothing
    End Function

    ''' <summary>
    ''' Substring search through the vwclients view. "ACME" matches "THE ACME CO". A % or _ typed by
    ''' the user acts as a LIKE wildcard.
    ''' </summary>
    Public Function searchclient1(ByVal sql As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    Dim orstatement, wherestatement As String
                    orstatement = ""
                    wherestatement = ""

                    Dim fields() As String = {"clientname"}

                    Dim words() As String = sql.Split(" ")
                    ' Take the array of words 
                    For Each word As String In words
                        wherestatement += orstatement
                        Dim fieldstatement As String = ""
                        For Each field As String In fields
                            wherestatement += fieldstatement
                            wherestatement += field + " = '" + word + "'"
                            fieldstatement = " or "
                        Next field
                        orstatement = ") or ("
                    Next word
                    wherestatement = "select * from vwclients where clientname LIKE @pSearch"

                    .CommandText = wherestatement
                    .CommandType = CommandType.Text
                    ' Worked example: an empty input gives "%%", which matches every row whose
                    ' clientname is not NULL.
                    .Parameters.AddWithValue("@pSearch", "%" & sql & "%")
                    Dim clientlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myclient As client
                    While dr.Read()
                        ' Rows map as in searchclient, except that clientnumber goes through IIf
                        ' without CStr. The Object result converts to String on the call, so the
                        ' outcome is the same.
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber")), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)
                    End While
                    dr.Close()
                    .Connection.Close()
                    ' No match gives an empty list. Nothing means an error after a message, or a
                    ' failed connect().
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same substring search over the marketing view.
    ''' </summary>
    Public Function searchclient1Marketing(ByVal sql As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    Dim orstatement, wherestatement As String
                    orstatement = ""
                    wherestatement = ""

                    Dim fields() As String = {"clientname"}

                    Dim words() As String = sql.Split(" ")
                    ' Take the array of words 
                    For Each word As String In words
                        wherestatement += orstatement
                        Dim fieldstatement As String = ""
                        For Each field As String In fields
                            wherestatement += fieldstatement
                            wherestatement += field + " = '" + word + "'"
                            fieldstatement = " or "
                        Next field
                        orstatement = ") or ("
                    Next word
                    ' Reads VWclientsMarketing instead of vwclients with the same row mapping, so
                    ' that view needs the same column names, TIN included.
                    wherestatement = "select * from VWclientsMarketing where clientname LIKE @pSearch"

                    .CommandText = wherestatement
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@pSearch", "%" & sql & "%")
                    Dim clientlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myclient As client
                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber")), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Any error is swallowed and Nothing is returned, as it is when connect() fails. Callers must
    ''' check for Nothing as well as for an empty list.
    ''' </summary>
    Public Function selectclient4payment() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The procedure takes no parameters, so it alone decides which clients come
                    ' back.
                    .CommandText = "selectclientforpayment"
                    dr = .ExecuteReader
                    Dim AL As New ArrayList
                    Dim cl As client
                    While dr.Read
                        ' Only this payment list carries credit and AmountDue from the row. The
                        ' transport, freight and admin-fee lists set both to 0.
                        cl = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                        "", "", "", "", "", "", CStr(dr("clientnumber")), dr("credit"), 1, "", Nothing, "", dr("AmountDue"))
                        AL.Add(cl)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return AL
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' The empty Catch lets every error fall through to here. A NULL in any mapped column of
        ' any row discards the whole list and returns Nothing, just as a failed connect() does.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same shape as selectclient4payment, over selectclientforpaymentTransport. Here credit and
    ''' AmountDue are fixed at 0, and city, postcode, email, phone, fax and country are blank.
    ''' </summary>
    Public Function selectclient4paymentTransport() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientforpaymentTransport"
                    dr = .ExecuteReader
                    Dim AL As New ArrayList
                    Dim cl As client
                    While dr.Read
                        cl = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                        "", "", "", "", "", "", CStr(dr("clientnumber")), 0, 1, "", Nothing, "", 0)
                        AL.Add(cl)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return AL
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' Errors are swallowed, so Nothing here covers both a failed connect() and any row that
        ' fails to convert.
        Return Nothing
    End Function
    ''' <summary>
    ''' pKeepID is the client that remains and pDeleteID is the one merged into it. The parameters
    ''' are cleared and the connection closed in Finally, so this happens on success and on failure
    ''' alike.
    ''' </summary>
    Public Function MergeClients(pKeepID As Integer, pDeleteID As Integer) As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mergeClients"
                    ' Argument order matters. Swapping pKeepID and pDeleteID would keep the client
                    ' meant to be removed.
                    .Parameters.AddWithValue("pClientToKeepID", pKeepID)
                    .Parameters.AddWithValue("pClientToDeleteID", pDeleteID)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            ' Any error, including one raised inside the procedure, is shown and gives False. If
            ' connect() fails, the function ends with no Return and also gives False.
            MsgBox(ex.Message)
            Return False
        Finally
            mycommand.Parameters.Clear()
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the clients for one letter passed as pLetter, and the procedure decides how the letter
    ''' matches. Each result carries id, name, address, email, clientnumber and the ShipTo value.
    ''' </summary>
    Public Function SelectAllClientsByLetter(ByVal lett As Char) As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Adding the parameter before setting CommandText makes no difference, because
                    ' both are read only when the command executes.
                    .Parameters.AddWithValue("pLetter", lett)
                    .CommandText = "SelectAllClientsByLetter"
                    dr = .ExecuteReader
                    Dim AL As New ArrayList
                    Dim cl As client
                    While dr.Read
                        ' The ShipTo column is carried in Activity for these rows.
                        cl = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                        "", "", CStr(dr("clientemail")), "", "", "", CStr(dr("clientnumber")), 0, CInt(dr("ShipTo")), "", Nothing, "", 0)
                        AL.Add(cl)
                    End While
                    ' Only the reader is closed here; Finally closes the connection after the
                    ' Return.
                    dr.Close()

                    Return AL
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' A NULL email, clientnumber or ShipTo makes CStr or CInt throw, and the empty Catch turns
        ' that into Nothing here.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same mapping as selectclient4paymentTransport, over selectclientforfreightpayment, with the
    ''' same silent Nothing on any error.
    ''' </summary>
    Public Function selectclient4Freightpayment() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientforfreightpayment"
                    dr = .ExecuteReader
                    Dim AL As New ArrayList
                    Dim cl As client
                    While dr.Read
                        cl = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                        "", "", "", "", "", "", CStr(dr("clientnumber")), 0, 1, "", Nothing, "", 0)
                        AL.Add(cl)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return AL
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
    ''' Same mapping again, over selectClientForAdminFeePayment; errors are swallowed and give
    ''' Nothing.
    ''' </summary>
    Public Function selectClientForAdminFeePayment() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientForAdminFeePayment"
                    dr = .ExecuteReader
                    Dim AL As New ArrayList
                    Dim cl As client
                    While dr.Read
                        cl = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                        "", "", "", "", "", "", CStr(dr("clientnumber")), 0, 1, "", Nothing, "", 0)
                        AL.Add(cl)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return AL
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
    ''' Rows come back under the column alias myclientId, not ClientId. Only the id, name and number
    ''' are filled in.
    ''' </summary>
    Public Function selectDepositClients(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDepositClients"
                    ' Both Date values pass as they are, time of day included. The range test
                    ' itself happens inside the procedure.
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                    dr = .ExecuteReader
                    Dim AL As New ArrayList
                    Dim cl As client
                    While dr.Read
                        ' Seven empty strings fill address through country, so those fields are
                        ' blank rather than the single-space values the fuller reads produce.
                        cl = New client(dr("myclientId"), CStr(dr("clientname")), "", "", "", "", "", "", "", CStr(dr("clientnumber")), 0, 1, "", Nothing, "", 0)
                        AL.Add(cl)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return AL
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
    ''' Returns every matching credit amount, boxed in an ArrayList, for one client and house. Both
    ''' ids are Integers, so only numbers reach the SQL text.
    ''' </summary>
    Public Function selectclientcredits(ByVal pcid As Integer, ByVal phseid As Integer) As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Worked example: pcid 12 and phseid 3 give "select credit credit from
                    ' clientcredits where clientid = 12 and houseid = 3". The second credit is a
                    ' column alias, so the result column is still named credit.
                    .CommandText = "select credit credit from clientcredits where clientid = " & pcid & " and houseid = " & phseid
                    dr = .ExecuteReader
                    Dim al As New ArrayList

                    While dr.Read
                        ' A NULL credit adds DBNull.Value to the list instead of failing, so
                        ' callers that sum the values must expect it.
                        al.Add(dr("credit"))
                    End While
                    dr.Close()
                    .Connection.Close()
                    ' No matching rows give an empty list. Nothing means connect() failed or an
                    ' error was swallowed.
                    Return al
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
    ''' Overload chosen by passing an Integer and a String. The client is this instance's clientid.
    ''' Only the first row's balance is returned. No rows, or any error, gives 0.
    ''' </summary>
    Public Function selectclientcredits(ByVal CurId As Integer, ByVal AccName As String) As Decimal
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientDeposits"
                    .Parameters.AddWithValue("pClientid", clientid)
                    ' AccName goes to the procedure as pAccountName, beside this instance's
                    ' clientid.
                    .Parameters.AddWithValue("pAccountName", AccName)
                    dr = .ExecuteReader


                    ' Returning inside the loop takes the first row. The reader stays open, but
                    ' Finally closes the connection.
                    While dr.Read
                        ' The Object value converts to Decimal on return. A NULL balance cannot
                        ' convert, so it throws and the Catch gives 0, the same as no rows.
                        Return dr("balance")
                    End While
                    dr.Close()
                    .Connection.Close()
                End With

            End If
        Catch ex As Exception
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Overload chosen by passing a Date and a String. The balance is for this instance's client on
    ''' credDate. The first row only is used, and no rows or an error gives 0.
    ''' </summary>
    Public Function selectclientcredits(ByVal credDate As Date, ByVal AccName As String) As Decimal
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientDepositsByDate"
                    .Parameters.AddWithValue("pClientid", clientid)
                    ' credDate goes to the procedure as a full Date, time of day included.
                    .Parameters.AddWithValue("pCreditDate", credDate)
                    .Parameters.AddWithValue("pAccountName", AccName)
                    dr = .ExecuteReader


                    While dr.Read
                        ' First row only. A NULL balance throws on conversion to Decimal and ends
                        ' as 0 through the Catch.
                        Return dr("balance")
                    End While
                    dr.Close()
                    .Connection.Close()
                End With

            End If
        Catch ex As Exception
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Credit for one house, taken from the first row only. No rows or any error gives 0.
    ''' </summary>
    Public Function selectclientHousecredits(ByVal hseID As Integer) As Decimal
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientHouseDeposits"
                    ' Unlike the overloads above, this instance's clientid is not sent; only the
                    ' house id is.
                    .Parameters.AddWithValue("pHouseID", hseID)
                    dr = .ExecuteReader


                    While dr.Read
                        ' A NULL credit fails the conversion to Decimal and gives 0 through the
                        ' Catch.
                        Return dr("credit")
                    End While
                    dr.Close()
                    .Connection.Close()
                End With

            End If
        Catch ex As Exception
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return 0
    End Function


    ''' <summary>
    ''' Opens its own connection from GetConnectionString instead of the shared _cn. The Using
    ''' blocks close the reader, command and connection even when reading fails. MyUser must be set,
    ''' because its userid is sent. Any error returns Nothing with no message.
    ''' </summary>
    Public Function selectclient() As ArrayList
        ' Created before Try, but on any error the Catch discards it and Nothing is returned, so
        ' callers never get a partial list.
        Dim clientlist As New ArrayList()
        Try
            ' This private connection takes its settings from GetConnectionString and leaves the
            ' shared _cn untouched.
            Dim strCollection As String = GetConnectionString()
            Using cn As New MySqlConnection(strCollection)
                ' The connection must be open before ExecuteReader; a failure to open goes
                ' straight to the Catch.
                cn.Open()
                Using cmd As New MySqlCommand("selectclients", cn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("pUserID", MyUser.userid)
                    Dim myclient As client
                    ' CommandBehavior.Default leaves the connection open when the reader closes,
                    ' and the outer Using closes it.
                    Using dr As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.Default)
                        While dr.Read
                            ' Row mapping and NULL handling match searchclient.
                            myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                           CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                           dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                           dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                            clientlist.Add(myclient)

                        End While
                    End Using
                End Using
            End Using
            ' An empty result gives an empty list, which is distinct from the Nothing returned on
            ' error.
            Return clientlist
        Catch ex As Exception
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Same procedure and row mapping as selectclient, but typed as List(Of client) and read over
    ''' the shared connection.
    ''' </summary>
    Public Function selectclientList() As List(Of client)
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclients"
                    ' A Nothing MyUser throws here, and with the empty Catch the method returns
                    ' Nothing.
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    dr = .ExecuteReader
                    Dim clientlist As New List(Of client)
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    ' After the reader closes, the Return leaves the connection for Finally to
                    ' close.
                    Return clientlist
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectclientMarketing() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same mapping as selectclientList but into an ArrayList, over
                    ' selectclientsMarketing, still filtered by pUserID.
                    .CommandText = "selectclientsMarketing"
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectLastSixMonthsClient() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Sends no parameters, so the period and the clients chosen are fixed inside
                    ' GetPastSixMonthsClient, and MyUser need not be set.
                    .CommandText = "GetPastSixMonthsClient"
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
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
    ''' Calls the same selectclients procedure as selectclient, but builds rows without TIN. TIN is
    ''' therefore "" in this list.
    ''' </summary>
    Public Function selectAllclient() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclients"
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        ' The call stops at Activity 1. ClientType, MyUser, ContactPerson,
                        ' AmountDue, NotInInvoiceList and TIN all keep their constructor defaults.
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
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
    ''' Calls the selectAllclients procedure. TIN is left "" here as well.
    ''' </summary>
    Public Function selectActiveclient() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' selectAllclients takes no parameters, so unlike selectclient this needs no
                    ' MyUser.
                    .CommandText = "selectAllclients"
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                                                      CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                                                      dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                                                      dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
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
    ''' Same procedure and mapping as selectActiveclient, returning List(Of client) in place of an
    ''' ArrayList.
    ''' </summary>
    Public Function selectActiveclientList() As List(Of client)
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAllclients"
                    dr = .ExecuteReader
                    Dim clientlist As New List(Of client)
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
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
    ''' Rows are built without TIN, so it stays "".
    ''' </summary>
    Public Function SelectClientsNotInInvoice() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' NotInInvoiceList on each result is still False, because the mapping never
                    ' sets it.
                    .CommandText = "SelectClientsNotInInvoice"
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                                                      CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                                                      dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                                                      dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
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
    ''' Only ClientId and the name are filled in. The list is sorted by name in the query.
    ''' </summary>
    Public Function SelectOtherIncomeClient() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The query text is fixed with no values joined in, and the order by returns
                    ' the list sorted by name.
                    .CommandText = "select clientid, clientname from otherincomeclients order by clientname asc"
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        ' Eight empty strings fill address through clientnumber, then credit 0 and
                        ' Activity 1.
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), "",
                                                                      "", "", "", "",
                                                                      "", "", "", 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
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
    ''' Only id, name and clientnumber are filled in, sorted by name.
    ''' </summary>
    Public Function selectclientCombo() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The comboclients view must supply ClientId, clientname and clientnumber. A
                    ' NULL clientnumber makes CStr throw, and the empty Catch returns Nothing.
                    .CommandText = "select * from comboclients order by clientname asc"
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), "",
                                                                      "", "", "", "",
                                                                      "", "", CStr(dr("clientnumber")), 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectclient4refund() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' DISTINCT covers all four selected columns, and they all come from clients.
                    ' So a client with several positive credit rows still appears once. Clients
                    ' whose credit rows are all zero or negative are left out.
                    .CommandText = "select distinct(cl.clientid), clientname,clientaddress,clientnumber from clients cl,clientcredits cd where cl.clientid = cd.clientid and credit > 0 order by clientname asc"
                    dr = .ExecuteReader
                    Dim clientlist As New ArrayList
                    Dim myclient As client

                    While dr.Read()
                        ' City through country are blank. A NULL clientaddress or clientnumber
                        ' fails CStr, and the list comes back as Nothing.
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                                                      "", "", "", "",
                                                                      "", "", CStr(dr("clientnumber")), 0, 1)
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectpackageclient() As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This procedure's columns are read as name, address, city and so on, not
                    ' under the client-prefixed names the other reads use.
                    .CommandText = "selectpackageclient"
                    dr = .ExecuteReader
                    Dim packages As New ArrayList
                    Dim package As client

                    While dr.Read()
                        ' There are no DBNull checks here. A NULL in any of these columns fails
                        ' the conversion, which shows a message and returns Nothing.
                        package = New client(dr("ClientId"), CStr(dr("name")), CStr(dr("address")),
                         CStr(dr("city")), CStr(dr("postcode")), CStr(dr("email")),
                         CStr(dr("phone")), CStr(dr("fax")),
                         CStr(dr("country")))
                        packages.Add(package)
                    End While
                    dr.Close()
                    ' Returned without closing the connection first; Finally does that.
                    Return packages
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
    ''' Unlike addclient, this sends clientnumber, so a number set on the object is saved. Name,
    ''' address and city are uppercased, and address and city must not be Nothing.
    ''' </summary>
    Public Function editclient() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclient"
                    ' clientid picks the row. The other ten values are whatever this object holds
                    ' now, so an object from a compact list sends blanks for the fields it never
                    ' read.
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("ppostcode", postcode)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pclientnumber", clientnumber)
                    .Parameters.AddWithValue("pTIN", TIN)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    ' True once the procedure ran. A failed connect() ends with no Return, which
                    ' gives False.
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same fields and rules as editclient, for the marketing copy.
    ''' </summary>
    Public Function editclientMarketing() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same eleven parameters as editclient, sent to the marketing procedure.
                    .CommandText = "editclientMarketing"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("ppostcode", postcode)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pclientnumber", clientnumber)
                    .Parameters.AddWithValue("pTIN", TIN)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Each result holds only the id and name; every other field keeps its constructor default.
    ''' </summary>
    Public Function selectclientbybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim clientlist As ArrayList
        Dim myclient As client

        Try
            ' If connect() returns False, the function reaches its end with no Return and yields
            ' Nothing.
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientsbyBillofLading"
                    ' The bill of lading text goes in as a parameter; whether it must match
                    ' exactly is up to the procedure.
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    clientlist = New ArrayList
                    dr = .ExecuteReader()
                    While dr.Read()
                        ' Both Objects convert on the call. A NULL clientname cannot become a
                        ' String, so the Catch shows the error and returns Nothing.
                        myclient = New client(dr("clientid"), dr("clientname"))
                        clientlist.Add(myclient)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Finds clients who have any package whose ocean house bill of lading contains one of the
    ''' space-separated words in sql. Only ClientId and the name are filled in on each result.
    ''' </summary>
    Public Function searchclientbyHseBoL(ByVal sql As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    Dim orstatement, wherestatement As String
                    orstatement = ""
                    wherestatement = ""

                    ' fields holds one column. Adding another would OR it into each word's group,
                    ' because the loop writes " or " between fields.
                    Dim fields() As String = {"housebilloflading"}

                    ' Words are split on spaces, and doubled, leading or trailing spaces are
                    ' dropped. Only a blank input gives one empty word, which becomes "%%" and
                    ' matches every non-NULL bill of lading.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' The counter is shared across all words and fields, so each placeholder name
                    ' is unique. Every value goes in as a parameter rather than into the SQL text.
                    Dim paramIndex As Integer = 0
                    ' Take the array of words 
                    For Each word As String In words
                        ' orstatement is empty for the first word and ") or (" afterwards, so the
                        ' groups join as (a) or (b) inside the outer parentheses added below.
                        wherestatement += orstatement
                        Dim fieldstatement As String = ""
                        For Each field As String In fields
                            wherestatement += fieldstatement
                            wherestatement += field + " like @pword" & paramIndex
                            ' The % on both sides makes each word a substring match, and a % or _
                            ' inside a word still acts as a LIKE wildcard.
                            .Parameters.AddWithValue("@pword" & paramIndex, "%" & word & "%")
                            paramIndex += 1
                            fieldstatement = " or "
                        Next field
                        orstatement = ") or ("
                    Next word
                    ' Worked example: input "ABC 123" gives the filter ((housebilloflading like
                    ' @pword0) or (housebilloflading like @pword1)) with the values "%ABC%" and
                    ' "%123%". A client matches if any one word appears anywhere in a house bill
                    ' of lading. DISTINCT over name and id gives one row per client, however many
                    ' packages match.
                    wherestatement = "select distinct(cl.clientname), cl.clientid from norrarixs oh, packages pkg, clients cl where oh.norrarixid = pkg.norrarixid and cl.clientid = pkg.clientid and ((" + wherestatement + "))"

                    ' CommandType.Text is required here, because the statement is built in code
                    ' and is not a procedure name.
                    .CommandText = wherestatement
                    .CommandType = CommandType.Text
                    Dim clientlist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myclient As client
                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")))
                        clientlist.Add(myclient)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectclientbyid(ByVal sid As Integer) As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Worked example: sid 42 gives "select * from clients where clientid = 42".
                    ' sid is an Integer, so only a number joins the text.
                    .CommandText = "select * from clients where clientid = " & sid
                    ' This later setting is the one in effect, so the select runs as plain SQL
                    ' text.
                    .CommandType = CommandType.Text
                    Dim clientlist As New ArrayList
                    Dim myclient As client
                    dr = .ExecuteReader()

                    While dr.Read()
                        ' Rows use the same NULL rules and positional defaults as searchclient.
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    .Connection.Close()
                    ' One matching row gives a one-element list, and an unknown id gives an empty
                    ' list.
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectclientbyidMarketing(ByVal sid As Integer) As ArrayList
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Worked example: sid 42 gives "select * from clientsMarketing where clientid
                    ' = 42", read with the same row mapping as selectclientbyid.
                    .CommandText = "select * from clientsMarketing where clientid = " & sid
                    ' This later setting is the one in effect, so the select runs as plain SQL
                    ' text against clientsMarketing.
                    .CommandType = CommandType.Text
                    Dim clientlist As New ArrayList
                    Dim myclient As client
                    dr = .ExecuteReader()

                    While dr.Read()
                        myclient = New client(dr("ClientId"), CStr(dr("clientname")), CStr(dr("clientaddress")),
                                              CStr(dr("clientcity")), CStr(IIf(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode"))), CStr(IIf(dr("clientemail") Is DBNull.Value, " ", dr("clientemail"))),
                                              dr("clientphone"), CStr(IIf(dr("clientfax") Is DBNull.Value, " ", dr("clientfax"))),
                                              dr("clientcountry"), CStr(IIf(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber"))), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)

                    End While
                    dr.Close()
                    .Connection.Close()
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns 1 when the procedure ran and 0 otherwise. If connect() fails there is no Return, so
    ''' the Integer default 0 comes back.
    ''' </summary>
    Public Function deleteclient() As Integer
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclient"
                    ' The procedure receives whatever clientid holds, including the default 0 when
                    ' it was never set.
                    .Parameters.AddWithValue("pclientid", clientid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With

            End If
        Catch myerror As MySqlException
            ' 1451 is MySQL's error for deleting a row that a foreign key still references. This
            ' catch must stay above the general Exception catch, because a MySqlException would
            ' otherwise be taken by that one. After the message the function falls through with no
            ' Return and yields 0. Any other MySqlException shows its message and also yields 0.
            If myerror.Number = 1451 Then
                MsgBox("Client is linked to a consolidation", vbCritical, "Cannot delete")
            Else
                MsgBox(myerror.Message, vbExclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            ' Non-MySQL errors return 0 explicitly, the same value the MySQL paths reach by
            ' falling through.
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same return values and 1451 handling as deleteclient.
    ''' </summary>
    Public Function deleteclientMarketing() As Integer
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientMarketing"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With

            End If
        Catch myerror As MySqlException
            ' Unlike deleteclient, any other MySqlException shows no message here and quietly
            ' yields 0.
            If myerror.Number = 1451 Then
                MsgBox("Client is linked to a consolidation", vbCritical, "Cannot delete")

            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Only the credit property is sent; no client id goes with it.
    ''' </summary>
    Public Function addcredit() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcredit"
                    .Parameters.AddWithValue("pcredit", credit)
                    .ExecuteNonQuery()
                    ' Returns True before any Close; Finally closes the connection. A failed
                    ' connect() ends with no Return, which gives False.
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The credit property carries the amount to post to this client's balance. Set credit before
    ''' calling.
    ''' </summary>
    Public Function addClientACBalance(ByVal userID As Short) As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcustomerbalance"
                    .Parameters.AddWithValue("pamount", credit)
                    .Parameters.AddWithValue("pclientid", clientid)
                    ' userID is a Short, so AddWithValue sends a 16-bit value, and ids above 32767
                    ' cannot be passed.
                    .Parameters.AddWithValue("puserid", userID)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Sends only clientid. Gives True once the call ran, and False after a message on error or
    ''' when connect() fails.
    ''' </summary>
    Public Function InsertWithholdingTaxClient() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "InsertWithholdingTaxClient"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Works as a membership test: it returns this client's id when a with_holdingtaxclients row
    ''' exists and 0 when none does. On error it also returns 0 and shows a message.
    ''' </summary>
    Public Function SelectWithholdingTaxClient() As Integer
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            ' When connect() returns False there is no Return, so the Integer default 0 comes
            ' back, the same as when no row is found.
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Worked example: clientid 7 gives "select clientid from
                    ' with_holdingtaxclients where clientid = 7". clientid is an Integer, so only
                    ' a number joins the text.
                    .CommandText = "select clientid from with_holdingtaxclients where clientid = " & clientid
                    dr = .ExecuteReader
                    ' cid starts at 0, and that is the value returned when no row matches.
                    Dim cid As Integer
                    ' With several matching rows, the last one read wins; they all hold the same
                    ' id.
                    While dr.Read()
                        cid = dr("clientId")
                    End While
                    dr.Close()
                    Return cid
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The balance is for this instance's clientid. A NULL balance becomes 0. No rows, or connect()
    ''' failing, falls through with no Return, which gives the Decimal default 0.
    ''' </summary>
    Public Function selectClientACBalance(ByVal curId As Integer) As Decimal
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim balance As Decimal
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectClientBalance"
                    ' Only clientid is sent, so the balance belongs to whatever clientid holds at
                    ' call time.
                    .Parameters.AddWithValue("pClientID", clientid)
                    dr = .ExecuteReader()
                    While dr.Read()
                        ' IIf yields Object, so the 0 or the column value is converted to Decimal
                        ' on assignment.
                        balance = IIf(dr("balance") Is DBNull.Value, 0, dr("balance"))
                        ' Returning on the first Read ignores any later rows.
                        Return balance
                    End While
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same rules as selectClientACBalance: the first row only, NULL as 0, no rows as 0.
    ''' </summary>
    Public Function selectClientDeposits() As Decimal
        Dim mycommand As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim balance As Decimal
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Same procedure name as the Integer-and-String overload of
                    ' selectclientcredits, but only pClientID is sent here, with no account name.
                    .CommandText = "selectClientDeposits"
                    .Parameters.AddWithValue("pClientID", clientid)
                    dr = .ExecuteReader()
                    While dr.Read()
                        balance = IIf(dr("balance") Is DBNull.Value, 0, dr("balance"))
                        Return balance
                    End While
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Overwrites this client's credit with the credit property.
    ''' </summary>
    Public Function editcredit() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcredit"
                    ' Set clientid and credit before calling. An unset clientid is sent as 0.
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pcredit", credit)
                    .ExecuteNonQuery()
                    ' True once the call ran. Errors show a message and give False, and a failed
                    ' connect() ends with no Return, which is also False.
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Async form of selectclient that returns a List. MyUser must be set. Any error gives Nothing
    ''' without a message.
    ''' </summary>
    Public Async Function selectclientAsync() As Task(Of List(Of client))
        Dim mycommand As New MySqlCommand
        ' Starts as Nothing so Finally can tell whether a reader was ever opened before closing
        ' it.
        Dim dr As MySqlDataReader = Nothing
        Try
            ' connect() itself runs synchronously; only the reader calls are awaited.
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclients"
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    ' If obtaining the reader throws, the Catch below returns Nothing, and Finally
                    ' skips the reader because dr is still Nothing.
                    dr = Await .ExecuteReaderAsync
                    Dim clientlist As New List(Of client)
                    Dim myclient As client
                    While Await dr.ReadAsync()
                        ' If() evaluates only the chosen branch, unlike IIf. The NULL rules match
                        ' the other lists: a space for postcode, email and fax, and "" for
                        ' clientnumber.
                        myclient = New client(dr("ClientId"), dr("clientname"), dr("clientaddress"),
                                              dr("clientcity"), If(dr("clientpostcode") Is DBNull.Value, " ", dr("clientpostcode")), If(dr("clientemail") Is DBNull.Value, " ", dr("clientemail")),
                                              dr("clientphone"), If(dr("clientfax") Is DBNull.Value, " ", dr("clientfax")),
                                              dr("clientcountry"), If(dr("clientnumber") Is DBNull.Value, "", dr("clientnumber")), 0, 1, "", Nothing, "", 0, False, dr("TIN"))
                        clientlist.Add(myclient)


                    End While

                    ' On this Return, Finally closes the reader first and the connection after it.
                    Return clientlist
                End With

            End If
        Catch ex As Exception
            ' The exception is dropped, so callers see only a Nothing result with no message.
            Return Nothing
        Finally
            If dr IsNot Nothing Then
                dr.Close()
            End If
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

End Class
