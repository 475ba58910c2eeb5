' Holds one client discount or credit record and moves such records between the application and a
' MySQL database, mostly through stored procedures. An instance is filled through its properties
' or the optional-argument constructor. Methods that write or total then read those properties as
' procedure parameters, so the client, user or invoice reference they use must be set first. Each
' database method calls connect(), binds its command to the shared connection _cn, and closes that
' connection and disposes the command in Finally. Readers turn rows into new clientdiscount
' objects; on failure a method shows a message box or stays silent, then returns Nothing, False or
' 0.
Imports MySql.Data.MySqlClient
''' <summary>
''' Serializable lets instances be serialized together with their client, user and invoice
''' references, so those referenced types must also be serializable for that to succeed.
''' </summary>
<Serializable()> Public Class clientdiscount
    Private _clientdiscountid As Integer
    Private _discountamount As Decimal
    Private _discountdatepaid As Date
    ''' <summary>
    ''' _client, _user and _invoice are kept as references; the database methods here read only
    ''' their clientid, userid and clientinvoiceid members.
    ''' </summary>
    Private _client As client
    Private _user As User
    ''' <summary>
    ''' Read by editclientdiscount, and filled by the list readers from the discountaccount column,
    ''' where a DBNull becomes an empty string.
    ''' </summary>
    Private _discountaccount As String
    Private _stamp As Date
    Private _invoice As clientinvoice

    Public Property clientdiscountid As Integer
        Get
            Return _clientdiscountid
        End Get
        Set(value As Integer)
            _clientdiscountid = value
        End Set
    End Property
    Public Property discountamount As Decimal
        Get
            Return _discountamount
        End Get
        Set(value As Decimal)
            _discountamount = value
        End Set
    End Property
    Public Property discountdatepaid As Date
        Get
            Return _discountdatepaid
        End Get
        Set(value As Date)
            _discountdatepaid = value
        End Set
    End Property
    Public Property myclient As client
        Get
            Return _client
        End Get
        Set(value As client)
            _client = value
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
    Public Property discountaccount As String
        Get
            Return _discountaccount
        End Get
        Set(value As String)
            _discountaccount = value
        End Set
    End Property
    Public Property stamp As Date
        Get
            Return _stamp
        End Get
        Set(value As Date)
            _stamp = value
        End Set
    End Property
    Public Property invoice As clientinvoice
        Get
            Return _invoice
        End Get
        Set(value As clientinvoice)
            _invoice = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional and is taken by position. Nothing gives 0 for the Integer and
    ''' Decimal and the default Date value for the dates, and the account defaults to an empty
    ''' string. For example, New clientdiscount(0, 12.5) yields amount 12.5 with no client, user or
    ''' invoice, which is the shape the total readers build.
    ''' </summary>
    Public Sub New(Optional ByVal pclientdiscountid As Integer = Nothing, Optional ByVal pdiscountamount As Decimal = Nothing, Optional ByVal pdiscountdatepaid As Date = Nothing, Optional ByVal pclient As client = Nothing, Optional ByVal puser As User = Nothing, Optional pdiscountaccount As String = "", Optional ByVal pstamp As Date = Nothing, Optional ByVal pinvoice As clientinvoice = Nothing)
        _clientdiscountid = pclientdiscountid
        _discountdatepaid = pdiscountdatepaid
        _client = pclient
        _user = puser
        _discountaccount = pdiscountaccount
        _stamp = pstamp
        _discountamount = pdiscountamount
        _invoice = pinvoice
    End Sub
    ''' <summary>
    ''' Inserts this instance through the addclientdiscount procedure. The date paid, amount, client
    ''' id, user id and invoice id come from the properties, while the currency and the debit and
    ''' credit account details (id, item id, type, name) come from the caller. If myclient,
    ''' userdetail or invoice is Nothing, the property read throws inside Try, so the message box
    ''' and False path is taken. False is also returned when connect() fails.
    ''' </summary>
    Public Function addclientdiscount(ByVal curId As Integer, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As String, ByVal DraccName As String, ByVal CrAccID As Integer, ByVal CrAccItemID As Integer, ByVal CraccType As String, ByVal CraccName As String) As Boolean
        Dim myTI As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmnd As New MySqlCommand
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientdiscount"
                    .Parameters.AddWithValue("pdiscountdatepaid", discountdatepaid)
                    .Parameters.AddWithValue("pdiscountamount", discountamount)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pDrAccountName", DraccName)
                    .Parameters.AddWithValue("pCrAccountID", CrAccID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccItemID)
                    .Parameters.AddWithValue("pCrAccountType", CraccType)
                    .Parameters.AddWithValue("pCrAccountName", CraccName)

                    ' The affected-row count is discarded, so True only means the procedure call
                    ' raised no error.
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            ' cmnd.Connection is still Nothing when connect() returned False, because the
            ' assignment sits inside the If; this guard keeps Finally from throwing in that case.
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists the discounts of the invoice id passed in, regardless of this instance's invoice
    ''' property. Each item carries only the id (from the discountid column), the amount and the
    ''' date paid; client, user, account and invoice keep their defaults. No rows give an empty
    ''' ArrayList, while Nothing means connect() failed or an error was shown.
    ''' </summary>
    Public Function selectinvoicediscount(ByVal invid As Integer) As ArrayList
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientdiscounts"
                    .Parameters.AddWithValue("pinvoiceid", invid)
                    reader = .ExecuteReader
                End With
                Dim clients As New ArrayList
                While reader.Read
                    ' A DBNull amount becomes 0. A DBNull discountdatepaid cannot convert to Date,
                    ' so it throws and the method ends in Catch with Nothing.
                    Dim myclientdiscount = New clientdiscount(reader("discountid"), (IIf(reader("discountamount") Is DBNull.Value, 0, reader("discountamount"))), reader("discountdatepaid"))
                    clients.Add(myclientdiscount)
                End While
                reader.Close()
                Return clients
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Keyed by myclient.clientid, so myclient must be set. Each row builds a client and a User
    ''' from their ids only, plus the account with DBNull turned into an empty string. Exceptions
    ''' are caught without any message, so a Nothing result is the only sign of failure.
    ''' </summary>
    Public Function selectclientamountdue() As ArrayList
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientamountdue"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    reader = .ExecuteReader
                End With
                Dim clients As New ArrayList
                While reader.Read
                    Dim mydiscount = New clientdiscount(reader("clientdiscountid"), reader("discountamount"), reader("discountdatepaid"), New client(reader("clientid")), New User(reader("userid")), IIf(reader("discountaccount") Is DBNull.Value, "", reader("discountaccount")))
                    clients.Add(mydiscount)
                End While
                reader.Close()
                Return clients
            End If
        Catch ex As Exception
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sets a client's credit through the editclientcredit procedure, using only the arguments and
    ''' no instance state. Returns True after the call and False on an exception, which is not
    ''' shown. When connect() fails, the function ends without a Return, so VB yields its default
    ''' False.
    ''' </summary>
    Public Function editclientcredit(ByVal vcredit As Decimal, ByVal vclientid As Integer) As Boolean
        Dim cmnd As New MySqlCommand
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcredit"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("pcredit", vcredit)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the record named by clientdiscountid with the account, client id, user id and
    ''' amount; the date paid and invoice are not sent. myclient and userdetail must be set,
    ''' otherwise the exception leads silently to False.
    ''' </summary>
    Public Function editclientdiscount() As Boolean
        Dim cmnd As New MySqlCommand
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientdiscount"
                    .Parameters.AddWithValue("pclientdiscountid", clientdiscountid)
                    .Parameters.AddWithValue("pdiscountaccount", discountaccount)
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pdiscountamount", discountamount)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Only clientdiscountid is sent, so an instance with just the id set is enough. Returns 1
    ''' after the procedure runs, and 0 when connect() fails or an error occurs; errors are shown as
    ''' an exclamation message box.
    ''' </summary>
    Public Function deleteclientdiscount() As Integer
        Dim cmnd As New MySqlCommand
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientdiscount"
                    .Parameters.AddWithValue("pclientdiscountid", clientdiscountid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Month and year are passed unchanged as strings. Each row builds a client from the name,
    ''' address, city, phone, country and number columns, with empty strings in three positions, and
    ''' a User from userid alone. DBNull becomes an empty string only for clientnumber and
    ''' discountaccount; the other columns are passed as read.
    ''' </summary>
    Public Function selectPaymentList(ByVal month As String, ByVal year As String) As ArrayList
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)
                    reader = .ExecuteReader
                End With
                Dim clients As New ArrayList
                While reader.Read
                    Dim mydiscount = New clientdiscount(reader("clientdiscountid"), reader("discountamount"), reader("discountdatepaid"), New client(reader("clientid"), reader("clientname"), reader("clientaddress"), reader("clientcity"), "", "", reader("clientphone"), "", reader("clientcountry"), IIf(reader("clientnumber") Is DBNull.Value, "", reader("clientnumber"))), New User(reader("userid")), IIf(reader("discountaccount") Is DBNull.Value, "", reader("discountaccount")))
                    clients.Add(mydiscount)
                End While
                reader.Close()
                Return clients
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads selectclientopendiscounts for invoice.clientinvoiceid and wraps the discountamount
    ''' column in a new instance with id 0. The loop overwrites the result on each row, so only the
    ''' last row counts: rows of 10, 20 and 5 give 5. Zero rows give Nothing, and a DBNull amount
    ''' gives 0. The next four methods follow the same pattern.
    ''' </summary>
    Public Function selecttotalopendiscounts() As clientdiscount
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientopendiscounts"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    reader = .ExecuteReader
                End With
                Dim mydiscount As clientdiscount = Nothing
                While reader.Read
                    mydiscount = New clientdiscount(0, (IIf(reader("discountamount") Is DBNull.Value, 0, reader("discountamount"))))
                End While
                Return mydiscount
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Open Invoice Discount")
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same single-value read as selecttotalopendiscounts, but keyed by myclient.clientid through
    ''' selectclientopendiscounts1, so myclient must be set instead of invoice.
    ''' </summary>
    Public Function selecttotalopendiscounts1() As clientdiscount
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientopendiscounts1"
                    .Parameters.AddWithValue("pclientid", myclient.clientid)
                    reader = .ExecuteReader
                End With
                Dim mydiscount As clientdiscount = Nothing
                While reader.Read
                    mydiscount = New clientdiscount(0, (IIf(reader("discountamount") Is DBNull.Value, 0, reader("discountamount"))))
                End While
                Return mydiscount
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Open Invoice Discount1")
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' This overload takes the invoice id from the invoice property. If invoice is Nothing, the
    ''' read throws into Catch, which shows a message and returns Nothing.
    ''' </summary>
    Public Function selecttotalinvoicediscounts() As clientdiscount
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttotalinvoicediscounts"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    reader = .ExecuteReader
                End With
                Dim mydiscount As clientdiscount = Nothing
                While reader.Read
                    mydiscount = New clientdiscount(0, (IIf(reader("discountamount") Is DBNull.Value, 0, reader("discountamount"))))
                End While
                Return mydiscount
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Invoice Discount")
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' This overload takes the invoice id as an argument and calls the same procedure, so it works
    ''' on an instance whose invoice is not set.
    ''' </summary>
    Public Function selecttotalinvoicediscounts(ByVal invoiceID As Integer) As clientdiscount
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttotalinvoicediscounts"
                    .Parameters.AddWithValue("pinvoiceid", invoiceID)
                    reader = .ExecuteReader
                End With
                Dim mydiscount As clientdiscount = Nothing
                While reader.Read
                    mydiscount = New clientdiscount(0, (IIf(reader("discountamount") Is DBNull.Value, 0, reader("discountamount"))))
                End While
                Return mydiscount
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Total Invoice Discount")
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Passes masterID as pmasterid. The result is built as in the total readers above: the last
    ''' row's amount, 0 for DBNull, and Nothing when there are no rows.
    ''' </summary>
    Public Function selectMasterdiscounts(ByVal masterID As Integer) As clientdiscount
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectMasterdiscounts"
                    .Parameters.AddWithValue("pmasterid", masterID)
                    reader = .ExecuteReader
                End With
                Dim mydiscount As clientdiscount = Nothing
                While reader.Read
                    mydiscount = New clientdiscount(0, (IIf(reader("discountamount") Is DBNull.Value, 0, reader("discountamount"))))
                End While
                Return mydiscount
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Master Discount")
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectclientcredits(ByVal vclientid As Integer) As ArrayList
        Dim cmnd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientcredits cr,clients cl,clientinvoices oh,oceanmasters om where cr.clientid = cl.clientid and oh.oceanmasterid = om.oceanmasterid and oh.clientinvoiceid = cr.invoiceid and cr.clientid = @clientid order by cl.clientname"
                    .Parameters.AddWithValue("@clientid", vclientid)
                    reader = .ExecuteReader
                End With
                Dim clients As New ArrayList
                While reader.Read
                    ' The credit column goes into the discountamount slot, and the skipped
                    ' positional arguments take the constructor defaults. Each item therefore
                    ' holds only the amount, a client with id, name and number, and an invoice
                    ' with id and bill of lading. A DBNull credit or clientnumber is passed as
                    ' read.
                    Dim mycredit As New clientdiscount(, reader("credit"), , New client(reader("clientid"), reader("clientname"), , , , , , , , reader("clientnumber")), , , , New clientinvoice(reader("clientinvoiceid"), , , , reader("invoicebilloflading")))
                    clients.Add(mycredit)
                End While
                Return clients
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Credit")
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the amount, the source and target invoice ids and the client id to the
    ''' transferclientcredit procedure, which decides how the credit moves. Returns True after the
    ''' call, and False on an exception, which is not shown; when connect() fails, VB's default
    ''' False is returned.
    ''' </summary>
    Public Function creditTransfer(ByVal vcredit As Decimal, ByVal vinvoiceFrom As Integer, ByVal vinvoiceTo As Integer, ByVal clID As Integer) As Boolean
        Dim cmnd As New MySqlCommand
        Try
            If connect() Then
                With cmnd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "transferclientcredit"
                    .Parameters.AddWithValue("pinvoiceFrom", vinvoiceFrom)
                    .Parameters.AddWithValue("pinvoiceTo", vinvoiceTo)
                    .Parameters.AddWithValue("ptransfercredit", vcredit)
                    .Parameters.AddWithValue("pclientid", clID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmnd.Connection IsNot Nothing Then cmnd.Connection.Close()
            cmnd.Dispose()
        End Try
    End Function
End Class
