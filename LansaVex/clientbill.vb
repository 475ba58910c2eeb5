' Holds one client bill line with its totals, and reads and writes it in a MySQL database through
' stored procedures and one built query. Every database method follows the same pattern: call
' MainModule.connect(), point a new MySqlCommand at the shared connection _cn, run it, then close
' that connection and dispose the command in Finally. Any exception is shown in a message box and
' turned into False, 0 or Nothing. The insert, edit and delete methods read the current instance's
' properties, so callers set mycharge, norrarix, client, user and the amounts first. The select,
' search and analysis methods instead build new instances through the long positional constructor,
' so which properties hold data depends on the method that produced the object.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

''' <summary>
''' Serializing an instance also serializes the charge, client, norrarix and user objects it
''' references, so those types have to be serializable as well.
''' </summary>
<Serializable()>
Public Class clientbill

    ''' <summary>
    ''' Database key of the bill line. editclientbill and deleteclientbill send it as pclientbillid,
    ''' while addclientbill does not send it.
    ''' </summary>
    Dim _clientbillid As Integer
    Public Property clientbillid() As Integer
        Get
            Return _clientbillid
        End Get
        Set(ByVal value As Integer)
            _clientbillid = value
        End Set
    End Property
    ''' <summary>
    ''' Charge this line bills for. The add and edit methods read mycharge.chargeid, so it must be
    ''' set before they run. The select methods fill it with a stub built from a few row columns.
    ''' </summary>
    Dim _charge As charge
    Public Property mycharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property

    ''' <summary>
    ''' Amount of this line, sent as pamount by the add and edit methods.
    ''' </summary>
    Dim _amount As Decimal
    Public Property amount() As Decimal
        Get
            Return _amount
        End Get
        Set(ByVal value As Decimal)
            _amount = value
        End Set
    End Property
    ''' <summary>
    ''' Client being billed. Only clientid is sent to the database, and the select methods fill this
    ''' with a stub holding little more than that id.
    ''' </summary>
    Dim _client As client
    Public Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property
    ''' <summary>
    ''' The add and edit methods send norrarix.norrarixid. The three-argument selectclientbill takes
    ''' the same id as its ohid filter.
    ''' </summary>
    Dim _norrarix As norrarix
    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property
    ''' <summary>
    ''' Tax on this line, sent as ptax. searchclientbill turns a DBNull tax column into 0 before it
    ''' is stored here.
    ''' </summary>
    Dim _tax As Decimal
    Public Property tax() As Decimal
        Get
            Return _tax
        End Get
        Set(ByVal value As Decimal)
            _tax = value
        End Set
    End Property
    ''' <summary>
    ''' Filled from the totalchargetax output parameter by clientbillAnalysis. No method here sends
    ''' it to the database.
    ''' </summary>
    Dim _totalchargeTaxes As Decimal
    Public Property totalchargeTaxes() As Decimal
        Get
            Return _totalchargeTaxes
        End Get
        Set(ByVal value As Decimal)
            _totalchargeTaxes = value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a type, so the property is Object. A value set through it is converted to
    ''' Decimal when stored, and the getter hands back a boxed Decimal. clientbillAnalysis fills it
    ''' from the totalcharges output.
    ''' </summary>
    Dim _totalCharges As Decimal
    Public Property totalCharges()
        Get
            Return _totalCharges
        End Get

        Set(ByVal value)
            _totalCharges = value
        End Set
    End Property

    ''' <summary>
    ''' Untyped like totalCharges. clientbillAnalysis fills it from the totaldisbursements output.
    ''' </summary>
    Dim _totaldisbursements As Decimal
    Public Property totaldisbursements()
        Get
            Return _totaldisbursements
        End Get

        Set(ByVal value)
            _totaldisbursements = value
        End Set
    End Property

    ''' <summary>
    ''' Untyped like totalCharges. clientbillAnalysis fills it from the totaldisbursementTax output,
    ''' which sits before the charge tax in the constructor's order.
    ''' </summary>
    Dim _totaldisbursementTaxes As Decimal
    Public Property totaldisbursementTaxes()
        Get
            Return _totaldisbursementTaxes
        End Get

        Set(ByVal value)
            _totaldisbursementTaxes = value
        End Set
    End Property
    ''' <summary>
    ''' Untyped. clientbillAnalysis fills it from the ?clientprofit output parameter.
    ''' </summary>
    Dim _clientProfit As Decimal
    Public Property clientProfit()
        Get
            Return _clientProfit
        End Get

        Set(ByVal value)
            _clientProfit = value
        End Set
    End Property
    ''' <summary>
    ''' The user.userid value is sent by addclientbill, addclientbill_supplementary and
    ''' editclientbill, so this must be set before any of them runs.
    ''' </summary>
    Dim _user As User
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' Within this class, the read-only fields from here on are assigned only in the constructor.
    ''' The invoice list and analysis methods are where they get values.
    ''' </summary>
    Dim _clientpaymentid As Integer
    Public ReadOnly Property clientpaymentid() As Integer
        Get
            Return _clientpaymentid
        End Get

    End Property

    Dim _invoice As String
    Public ReadOnly Property invoice() As String
        Get
            Return _invoice
        End Get
    End Property

    Dim _invoicedate As Date
    Public ReadOnly Property invoicedate() As Date
        Get
            Return _invoicedate
        End Get
    End Property
    ''' <summary>
    ''' Stored as Integer but exposed as Long, so the getter widens it. clientbillAnalysis fills it
    ''' from the Int32 no_of_houses output.
    ''' </summary>
    Dim _no_of_houses As Integer
    Public ReadOnly Property no_of_houses() As Long
        Get
            Return _no_of_houses
        End Get

    End Property
    ''' <summary>
    ''' Exposed as totalmasterexpenses and filled from the totalexpenses output parameter.
    ''' </summary>
    Dim _totalexpenses As Decimal
    Public ReadOnly Property totalmasterexpenses() As Decimal
        Get
            Return _totalexpenses
        End Get

    End Property

    Dim _totalmastercharges As Decimal
    Public ReadOnly Property totalmastercharges() As Decimal
        Get
            Return _totalmastercharges
        End Get

    End Property

    ''' <summary>
    ''' Sent as pinvoicetype by addclientbill only. When never set it holds Chr(0), the Char value
    ''' that Nothing gives the constructor argument.
    ''' </summary>
    Dim _invoicetype As Char
    Public Property invoicetype() As Char
        Get
            Return _invoicetype
        End Get

        Set(ByVal value As Char)
            _invoicetype = value
        End Set
    End Property

    ''' <summary>
    ''' This and the next field come from the totalinvoicecharge and totalinvoicechargetax outputs
    ''' of clientbillAnalysis.
    ''' </summary>
    Dim _totalinvoicecharge As Decimal
    Public ReadOnly Property totalinvoicecharge() As Decimal
        Get
            Return _totalinvoicecharge
        End Get

    End Property
    Dim _totalinvoicechargetax As Decimal
    Public ReadOnly Property totalinvoicechargetax() As Decimal
        Get
            Return _totalinvoicechargetax
        End Get

    End Property

    ''' <summary>
    ''' Every argument is optional and copied straight to its field. Callers either name arguments
    ''' or count positions. The positional calls below depend on this order: clientprofit before
    ''' disbursement taxes before charge taxes, then user, payment id, invoice, date and charge.
    ''' Nothing on a numeric argument gives 0, on Char gives Chr(0) and on Date gives Date.MinValue.
    ''' </summary>
    Public Sub New(Optional pclientbillid As Integer = Nothing, Optional pamount As Decimal = Nothing, Optional pnorrarix As norrarix = Nothing,
                   Optional pclient As client = Nothing, Optional ptax As Decimal = Nothing, Optional ptotalcharges As Decimal = Nothing, Optional ptotaldisbursements As Decimal = Nothing,
                   Optional pclientprofit As Decimal = Nothing,
                   Optional ptotaldisbursementtaxes As Decimal = Nothing, Optional ptotalchargetaxes As Decimal = Nothing,
                   Optional puser As User = Nothing,
                   Optional pclientpaymentid As Integer = Nothing, Optional pinvoice As String = "", Optional pinvoicedate As Date = Nothing, Optional pcharge As charge = Nothing, Optional pno_of_houses As Integer = Nothing,
                   Optional ptotalmasterexpenses As Decimal = Nothing, Optional ptotalmastercharges As Decimal = Nothing, Optional pinvoicetype As Char = Nothing,
                   Optional ptotalinvoicecharge As Decimal = Nothing, Optional ptotalinvoicechargetax As Decimal = Nothing)
        _clientbillid = pclientbillid
        _amount = pamount
        _norrarix = pnorrarix

        _client = pclient
        _tax = ptax
        _totalCharges = ptotalcharges
        _totaldisbursements = ptotaldisbursements
        _totaldisbursementTaxes = ptotaldisbursementtaxes
        _totalchargeTaxes = ptotalchargetaxes
        _clientProfit = pclientprofit
        _user = puser
        _clientpaymentid = pclientpaymentid
        _invoice = pinvoice
        _invoicedate = pinvoicedate
        _charge = pcharge
        _no_of_houses = pno_of_houses

        _totalexpenses = ptotalmasterexpenses
        _totalmastercharges = ptotalmastercharges
        _invoicetype = pinvoicetype
        _totalinvoicecharge = ptotalinvoicecharge
        _totalinvoicechargetax = ptotalinvoicechargetax

    End Sub

    ''' <summary>
    ''' Inserts one bill line. mycharge, norrarix, client and user must all be set; a Nothing
    ''' reference throws inside the Try, shows the message and returns False.
    ''' </summary>
    Public Function addclientbill() As Boolean
        Dim _cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' If MainModule.connect() returns False, nothing runs and the function ends with its
            ' Boolean default, False.
            If MainModule.connect() Then
                With _cmd
                    ' The command borrows the shared connection _cn rather than opening its own.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientbill"
                    ' Parameter names must match those of the addclientbill procedure. A Nothing
                    ' mycharge, norrarix, client or user throws on the line that reads it.
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pamount", amount)
                    .Parameters.AddWithValue("pnorrarixid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("ptax", Me.tax)
                    .Parameters.AddWithValue("pinvoicetype", Me.invoicetype)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    .Parameters.AddWithValue("puserid", user.userid)
                    .ExecuteNonQuery()

                    ' Reaching here means only that ExecuteNonQuery did not throw. No affected-row
                    ' count is checked.
                    Return True
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is still Nothing when connect() returned False, hence the check. Closing
            ' _cn leaves the shared connection closed after every call, which is why each method
            ' here calls MainModule.connect() before its command.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Works like addclientbill but calls addclientbill_supplementary and sends no invoice type.
    ''' mycharge, norrarix, client and user must be set. A Nothing among them throws, shows the
    ''' message and returns False.
    ''' </summary>
    Public Function addclientbill_supplementary() As Boolean
        Dim _cmd As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientbill_supplementary"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pamount", amount)
                    .Parameters.AddWithValue("pnorrarixid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("ptax", Me.tax)

                    .Parameters.AddWithValue("pclientid", Me.client.clientid)

                    .Parameters.AddWithValue("puserid", user.userid)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Matches each word of sql against three columns and builds a clientbill from every matching
    ''' row. Returns Nothing on failure or when connect() returns False.
    ''' </summary>
    Public Function searchclientbill(ByVal sql As String) As ArrayList
        Dim _cmd As New MySqlCommand

        Try
            If MainModule.connect() Then
                Dim searchtext, join, sqltxt, cond As String
                'return the field names:

                Dim myfields As String
                ' Columns every search word is compared against. Adding a column here widens the
                ' OR group built for each word.
                myfields = "clientbillchargedescription,clientbillnorrarix.norrarixid,clientbillfax"




                searchtext = ""
                join = ""
                ' Consecutive spaces are dropped. Only a blank search keeps one empty word, which
                ' becomes "%%" and matches every non-null value.
                Dim scriptarr As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                Dim searchflds As String() = myfields.Split(",")
                Dim pindex As Integer = 0
                ' For sql = "tax fee" with columns f1, f2 and f3, the loop builds "f1 like @p0 or
                ' f2 like @p0 or f3 like @p0) or (f1 like @p1 or f2 like @p1 or f3 like @p1". Here
                ' @p0 = "%tax%" and @p1 = "%fee%", so each word is one parameter shared by all
                ' columns.
                For Each s As String In scriptarr

                    ' join is empty for the first word, so the ") or (" separator only appears
                    ' between groups. sqltxt starts as Nothing, which string concatenation treats
                    ' as empty.
                    sqltxt += join
                    cond = ""
                    For Each f As String In searchflds

                        sqltxt += cond
                        sqltxt += f + " like @p" + pindex.ToString()

                        cond = " or "
                    Next
                    ' The word is bound as a parameter rather than written into the SQL, but any %
                    ' or _ inside it still acts as a LIKE wildcard.
                    _cmd.Parameters.AddWithValue("@p" + pindex.ToString(), "%" + s + "%")
                    pindex += 1
                    ' A row matches when any word appears in any of the columns, because the
                    ' groups are joined with "or".
                    join = ") or ("


                Next
                ' With a blank search string, one empty word is kept, so the query still
                ' has a valid clause and matches on "%%".
                sqltxt = "select * from clientbills where (" + "(" + sqltxt + "))"
                With _cmd
                    .Connection = _cn
                    .CommandText = sqltxt
                    .CommandType = CommandType.Text

                    ' Each row becomes a clientbill through positional arguments: id, amount,
                    ' norrarix stub, client stub and tax. The named charge stub follows, with its
                    ' id fixed at 0.
                    Dim mysearch As New ArrayList
                    Dim myreader As MySqlDataReader
                    myreader = .ExecuteReader
                    Do While myreader.Read
                        ' IIf evaluates both branches before choosing. A DBNull client id or tax
                        ' becomes 0 here.
                        Dim myclientbill As New clientbill(myreader.Item("clientbillId"), myreader.Item("clientbillamount"),
                                                  New norrarix(myreader.Item("clientbillnorrarix.norrarixid")),
                                                  New client(IIf(myreader.Item("clientbillclientid") Is DBNull.Value, 0, myreader.Item("clientbillclientid"))),
                                              IIf(myreader.Item("clientbilltax") Is DBNull.Value, 0, myreader.Item("clientbilltax")),
                                              pcharge:=New charge(0, myreader.Item("clientbillchargedescription"), myreader.Item("clientbillchargetype")))
                        mysearch.Add(myclientbill)
                    Loop
                    myreader.Close()
                    ' A failure on any row jumps to the Catch, so rows already read are dropped
                    ' and the caller gets Nothing instead of a partial list.
                    Return mysearch
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists the rows of the selectclientbill procedure called with no arguments. It shares the
    ''' procedure name with the three-argument overload below but reads different column names, such
    ''' as "norrarix.norrarixid" and "chargedescription".
    ''' </summary>
    Public Function selectclientbill() As ArrayList
        Dim _cmd As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbill"
                    myreader = .ExecuteReader
                    Dim listclientbill As New ArrayList
                    Do While myreader.Read
                        ' Unlike searchclientbill, nothing here checks for DBNull. A DBNull
                        ' clientid or tax fails the conversion, and the whole call returns
                        ' Nothing. The charge is a stub with id 0.
                        Dim myclientbill As New clientbill(myreader.Item("clientbillId"), myreader.Item("amount"),
                                                         New norrarix(myreader.Item("norrarix.norrarixid")),
                                                         New client(myreader.Item("clientid")),
                                                     myreader.Item("tax"),
                                                     pcharge:=New charge(0, myreader.Item("chargedescription"), myreader.Item("chargetype")))
                        listclientbill.Add(myclientbill)
                    Loop
                    myreader.Close()
                    Return listclientbill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Reads the rows of selectpackageclientbill with the same columns and the same stub objects as
    ''' selectclientbill().
    ''' </summary>
    Public Function selectpackageclientbill() As ArrayList
        Dim _cmd As New MySqlCommand
        Dim myreader As MySqlDataReader
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclientbill"
                    myreader = .ExecuteReader
                    Dim listclientbill As New ArrayList
                    Do While myreader.Read
                        Dim myclientbill As New clientbill(myreader.Item("clientbillId"), myreader.Item("amount"),
                                                         New norrarix(myreader.Item("norrarix.norrarixid")),
                                                         New client(myreader.Item("clientid")),
                                                     myreader.Item("tax"),
                                                     pcharge:=New charge(0, myreader.Item("chargedescription"), myreader.Item("chargetype")))
                        listclientbill.Add(myclientbill)
                    Loop
                    myreader.Close()
                    Return listclientbill
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Updates the row keyed by clientbillid with the current amount, norrarix, tax, charge, client
    ''' and user. invoicetype is not sent. The same Nothing rules and meaning of True apply as in
    ''' addclientbill.
    ''' </summary>
    Public Function editclientbill() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientbill"
                    .Parameters.AddWithValue("pclientbillid", clientbillid)
                    .Parameters.AddWithValue("pamount", amount)
                    .Parameters.AddWithValue("pnorrarixid", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("ptax", Me.tax)
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pclientid", Me.client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Only the id and the charge description columns are read; the description is held by a stub
    ''' charge. All other fields keep their constructor defaults.
    ''' </summary>
    Public Function selectclientbillbybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim _cmd As New MySqlCommand
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbillsbyBillofLading"
                    ' The bill of lading string is passed unchanged as the procedure's only
                    ' argument.
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim listofclientbill As New ArrayList
                    Dim _myreader As MySqlDataReader
                    _myreader = .ExecuteReader
                    Do While _myreader.Read
                        Dim clientbillobj As New clientbill(_myreader.Item("clientbillid"),
                                                            pcharge:=New charge(0, _myreader.Item("clientbillchargedescription"), Nothing))
                        listofclientbill.Add(clientbillobj)

                    Loop
                    _myreader.Close()
                    Return listofclientbill
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs clientbillanalysis for one client, house and invoice type and packs its ten output
    ''' parameters into a new clientbill. Only the total properties carry data; the ids and
    ''' references stay 0 or Nothing.
    ''' </summary>
    Public Function clientbillAnalysis(ByVal clientid As Integer, ByVal hseid As Integer, ByVal invtype As Char) As clientbill
        Dim _cmd As New MySqlCommand
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "clientbillanalysis"
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    ' Output parameters are added without values. Their names must match the
                    ' procedure's OUT parameters, and each Value is filled only once
                    ' ExecuteNonQuery has run.
                    .Parameters.Add("totalcharges", MySqlDbType.Decimal)
                    .Parameters("totalcharges").Direction = ParameterDirection.Output
                    .Parameters.Add("totaldisbursements", MySqlDbType.Decimal)
                    .Parameters("totaldisbursements").Direction = ParameterDirection.Output
                    ' Registered and read under the name with the "?" prefix, so both places must
                    ' keep the same spelling.
                    .Parameters.Add("?clientprofit", MySqlDbType.Decimal)
                    .Parameters("?clientprofit").Direction = ParameterDirection.Output
                    .Parameters.Add("totalchargetax", MySqlDbType.Decimal)
                    .Parameters("totalchargetax").Direction = ParameterDirection.Output

                    .Parameters.Add("totaldisbursementTax", MySqlDbType.Decimal)
                    .Parameters("totaldisbursementTax").Direction = ParameterDirection.Output

                    .Parameters.Add("totalexpenses", MySqlDbType.Decimal)
                    .Parameters("totalexpenses").Direction = ParameterDirection.Output
                    ' no_of_houses is the only Int32 output; the rest are Decimal.
                    .Parameters.Add("no_of_houses", MySqlDbType.Int32)
                    .Parameters("no_of_houses").Direction = ParameterDirection.Output
                    .Parameters.Add("totalmastercharges", MySqlDbType.Decimal)
                    .Parameters("totalmastercharges").Direction = ParameterDirection.Output

                    .Parameters.Add("totalinvoicecharge", MySqlDbType.Decimal)
                    .Parameters("totalinvoicecharge").Direction = ParameterDirection.Output
                    .Parameters.Add("totalinvoicechargetax", MySqlDbType.Decimal)
                    .Parameters("totalinvoicechargetax").Direction = ParameterDirection.Output


                    Dim listofclientbill As New ArrayList
                    ' The output values exist only after this call, so the constructor below must
                    ' come after it. Each output that comes back as DBNull reads as 0 through IIf.
                    .ExecuteNonQuery()
                    ' The arguments are positional: id 0, amount 0, two Nothing references, tax 0,
                    ' then the totals. Disbursement tax comes before charge tax. Five placeholders
                    ' follow for user, payment id, invoice, date and charge. Then come houses,
                    ' expenses and master charges, a Nothing invoice type and the two invoice
                    ' totals.
                    Dim returnclientbill As New clientbill(0, 0, Nothing, Nothing, 0, IIf(.Parameters("totalcharges").Value Is DBNull.Value, 0, .Parameters("totalcharges").Value),
                                                                                       IIf(.Parameters("totaldisbursements").Value Is DBNull.Value, 0, .Parameters("totaldisbursements").Value),
                                                                                       IIf(.Parameters("?clientprofit").Value Is DBNull.Value, 0, .Parameters("?clientprofit").Value),
                                                                                       IIf(.Parameters("totaldisbursementTax").Value Is DBNull.Value, 0, .Parameters("totaldisbursementTax").Value),
                                                                                       IIf(.Parameters("totalchargetax").Value Is DBNull.Value, 0, .Parameters("totalchargetax").Value),
                                                                                       Nothing, 0, "", Nothing, Nothing,
                                                                                        IIf(.Parameters("no_of_houses").Value Is DBNull.Value, 0, .Parameters("no_of_houses").Value),
                                                                                        IIf(.Parameters("totalexpenses").Value Is DBNull.Value, 0, .Parameters("totalexpenses").Value),
                                                                                       IIf(.Parameters("totalmastercharges").Value Is DBNull.Value, 0, .Parameters("totalmastercharges").Value),
                                                                                       Nothing,
                                                                                       IIf(.Parameters("totalinvoicecharge").Value Is DBNull.Value, 0, .Parameters("totalinvoicecharge").Value),
                                                                                       IIf(.Parameters("totalinvoicechargetax").Value Is DBNull.Value, 0, .Parameters("totalinvoicechargetax").Value))


                    Return returnclientbill

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the bill lines of one client (sid) and one norrarix (ohid) for an invoice type, each
    ''' as a clientbill built from stub objects.
    ''' </summary>
    Public Function selectclientbill(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim _cmd As New MySqlCommand
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbill"
                    ' ohid is sent as pnorrarixid and sid as pclientid, the reverse of their order
                    ' in the method's parameter list.
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)


                    Dim listofclientbill As New ArrayList

                    Dim _myreader As MySqlDataReader
                    _myreader = .ExecuteReader
                    Do While _myreader.Read
                        ' The norrarix, client and charge are stubs. Only their ids, plus the
                        ' charge's name, type and taxable flag, come from the row; all other
                        ' arguments are placeholders. The row's totalamount lands in totalCharges
                        ' through its constructor position.
                        Dim clientbillobj As New clientbill(_myreader.Item("clientbillId"), _myreader.Item("amount"),
                                                            New norrarix(_myreader.Item("norrarixid"), Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "",
                                                                           Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                           Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                               New client(_myreader.Item("clientid"), "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), _myreader.Item("tax"),
                                                               _myreader.Item("totalamount"),
                                                               0, 0, 0, 0, Nothing, 0, "", Nothing,
                                                               New charge(_myreader.Item("chargeid"),
                                                                         _myreader.Item("chargename"),
                                                                         _myreader.Item("chargetype"),
                                                                         _myreader.Item("taxable"),
                                                                         0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing),
                                                               Nothing, 0, 0, Nothing, 0, 0)
                        listofclientbill.Add(clientbillobj)

                    Loop
                    _myreader.Close()
                    Return listofclientbill
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Any failure while reading, including a DBNull in a converted column, drops the rows
            ' already read.
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists invoices between adate1 and adate2 from selectInvoiceListbyInterval. Each item carries
    ''' the client with its name, the shipment references, the amount due and the invoice's payment
    ''' id, number and date.
    ''' </summary>
    Public Function selectInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim _cmd As New MySqlCommand
        Dim _myreader As MySqlDataReader
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceListbyInterval"
                    ' Both dates are passed unchanged; the procedure applies the interval.
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    _myreader = .ExecuteReader

                    Dim listclientbill As New ArrayList

                    Do While _myreader.Read
                        ' The bill of lading and container number live in the nested OceanMaster,
                        ' while the house bill of lading sits on the norrarix. amountdue lands
                        ' in totalCharges, followed by the payment id, invoice number and date in
                        ' their constructor positions.
                        Dim myclientbill As New clientbill(Nothing, Nothing, New norrarix(_myreader.Item("norrarixid"), Nothing, "",
                                                                                            New OceanMaster(0, Nothing, "", 0, _myreader.Item("billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected",
                                                                                                            Nothing, Nothing, "", Nothing, Nothing, _myreader.Item("containernumber"), "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing,
                                                                                                            "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                                                            _myreader.Item("housebilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "",
                                                                                            Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                                                            Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                    New client(_myreader.Item("clientid"), _myreader.Item("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0),
                                                    Nothing, _myreader.Item("amountdue"), Nothing, Nothing, Nothing, Nothing, Nothing, _myreader.Item("clientpaymentid"), _myreader.Item("invoiceno"), _myreader.Item("invoicedate"))
                        listclientbill.Add(myclientbill)
                    Loop
                    _myreader.Close()
                    Return listclientbill
                End With
            End If

        Catch ex As Exception
            ' This Catch does not return, so after the message the function falls through to
            ' Return Nothing.
            MsgBox(ex.Message)
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Deletes the row keyed by clientbillid and returns 1 when the procedure ran. It returns 0
    ''' when the procedure throws, and also 0, the Integer default, when connect() returns False.
    ''' </summary>
    Public Function deleteclientbill() As Integer
        Dim _cmd As New MySqlCommand
        Try
            If MainModule.connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientbill"
                    .Parameters.AddWithValue("pclientbillid", clientbillid)

                    .ExecuteNonQuery()
                    Return 1

                End With

            End If
        Catch ex As Exception
            ' Shown with an exclamation icon and an empty title, unlike the plain message boxes of
            ' the other methods.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

    End Function


End Class
