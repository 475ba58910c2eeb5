' Moves invoice lines between objects and MySQL stored procedures: an instance holds one line's
' amounts, tax, levy, quantity, rate and description, plus references to its invoice and charge.
' The add and edit methods copy those fields, mycharge and invoice.clientinvoiceid into named
' parameters, one procedure per method. The select methods turn each result row into a new
' invoicedetail or clientinvoice, and most collect them in an ArrayList. Every database method
' asks connect() for the shared _cn, closes it in Finally and reports any exception with MsgBox
' instead of rethrowing, so on failure callers see only False, 0 or Nothing. Select methods read
' at most invoice.clientinvoiceid from the instance; the rest take their filters as arguments.
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Binary serialization of an instance also serializes the invoice, charge and tax table it
''' references, so those types must be serializable too.
''' </summary>
<Serializable()> _
Public Class invoicedetail
    Private _invoicedetailid As Integer                 'primary key of invoicedetail
    Private _chargeamount As Decimal                    'amount of charge
    Private _chargetax As Decimal                       'amount of charge tax
    ''' <summary>
    ''' Levy amount, sent as pchargeLevy by every insert except the breakdown and the warehouse
    ''' insert.
    ''' </summary>
    Private _chargeLevy As Decimal
    Private _totalCharge As Decimal                     'total amount of charge
    Private _invoice As clientinvoice                   'invoice object 
    Private _charge As charge                           'charget object
    Private _qty As Decimal                             'quantity of charge
    ''' <summary>
    ''' Stays "" unless a select reads DetailDescription or the caller sets it. Every insert and
    ''' edit except the breakdown insert sends it, so a line loaded by a select that skips the
    ''' column goes back with an empty description.
    ''' </summary>
    Private _detailDescription As String
    Public Property DetailDescription As String
        Get
            Return _detailDescription
        End Get
        Set(ByVal value As String)
            _detailDescription = value
        End Set
    End Property
    ''' <summary>
    ''' The edit and delete methods send this to pick their row, so it must come from a select that
    ''' reads invoicedetailid or BreakDownID. The date-range list selects leave it 0.
    ''' </summary>
    Public Property invoicedetailid As Integer
        Get
            Return _invoicedetailid
        End Get
        Set(ByVal value As Integer)
            _invoicedetailid = value
        End Set
    End Property
    ''' <summary>
    ''' Every add and edit reads chargeid from this object, all but the breakdown insert also read
    ''' type, and most read chargeRate or taxTable. The selects build it from only the columns their
    ''' procedure returns, so which of those members are filled depends on the select that produced
    ''' the line.
    ''' </summary>
    Public Property mycharge As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    ''' <summary>
    ''' Breakdown rows use this for the breakdown Amount, and selectclientexpensesinvoice uses it
    ''' for the client expenses total.
    ''' </summary>
    Public Property chargeamount As Decimal
        Get
            Return _chargeamount
        End Get
        Set(ByVal value As Decimal)
            _chargeamount = value
        End Set
    End Property
    ''' <summary>
    ''' Breakdown rows always carry 0 here, and the breakdown insert does not send it.
    ''' </summary>
    Public Property chargetax As Decimal
        Get
            Return _chargetax
        End Get
        Set(ByVal value As Decimal)
            _chargetax = value
        End Set
    End Property
    ''' <summary>
    ''' Declared without a type, so the property is Object. A value set here is converted into the
    ''' Decimal field, and Nothing becomes 0, as happens in selectHouseInvoices.
    ''' </summary>
    Public Property totalCharge
        Get
            ' Returns the Decimal boxed as Object, so callers that do arithmetic on it rely on
            ' late binding.
            Return _totalCharge
        End Get
        Set(ByVal value)
            ' The conversion happens on assignment, and text that is not a number throws
            ' InvalidCastException here. No insert or edit sends this value; only selects fill it.
            _totalCharge = value
        End Set
    End Property
    ''' <summary>
    ''' The selects that filter by this instance's invoice read invoice.clientinvoiceid. If invoice
    ''' is Nothing they show the NullReferenceException message and return Nothing rather than an
    ''' empty list.
    ''' </summary>
    Public Property invoice As clientinvoice
        Get
            Return _invoice
        End Get
        Set(ByVal value As clientinvoice)
            _invoice = value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the qty column by selectclientinvoicedetailcurrency and from Percentage by the
    ''' breakdown select; every other select leaves it 0.
    ''' </summary>
    Public Property Qty As Decimal
        Get
            Return _qty
        End Get
        Set(ByVal value As Decimal)
            _qty = value
        End Set
    End Property

    ''' <summary>
    ''' Filled by selectclientinvoicedetail, the currency select and both house selects. The other
    ''' selects leave it 0, so an edit after one of them sends a levy of 0.
    ''' </summary>
    Public Property ChargeLevy As Decimal
        Get
            Return _chargeLevy
        End Get
        Set(ByVal value As Decimal)
            _chargeLevy = value
        End Set
    End Property

    ''' <summary>
    ''' Only the transport insert sends Rate; the other inserts use mycharge.chargeRate. Rate is
    ''' loaded by selectclientinvoicedetailcurrency.
    ''' </summary>
    Property Rate As Decimal

    ''' <summary>
    ''' This line-level tax table is set only through the constructor. The inserts send
    ''' mycharge.taxTable instead.
    ''' </summary>
    Property TaxTable As taxtable
    ''' <summary>
    ''' Every argument is optional because each select fills only the columns its procedure returns.
    ''' Fields left out keep 0, "" or Nothing.
    ''' </summary>
    Public Sub New(Optional pinvoicedetailid As Integer = 0, Optional pchargeamount As Decimal = 0,
                   Optional pchargetax As Decimal = 0,
                   Optional ptotalCharge As Decimal = 0,
                   Optional pinvoice As clientinvoice = Nothing,
                   Optional pcharge As charge = Nothing,
                   Optional pQty As Decimal = 0,
                   Optional pDetailDescription As String = "",
                   Optional pChargeLevy As Decimal = 0,
                   Optional pRate As Decimal = 0,
                   Optional pTaxtable As taxtable = Nothing)

        ' The first seven arguments go straight into fields and the last four go through
        ' properties. Each setter only assigns, so both routes store the value unchanged.
        ' ptotalCharge is already Decimal here, so the Object property's conversion is not
        ' involved.
        _invoicedetailid = pinvoicedetailid
        _chargeamount = pchargeamount
        _chargetax = pchargetax
        _totalCharge = ptotalCharge
        _invoice = pinvoice
        _charge = pcharge
        _qty = pQty
        Me.DetailDescription = pDetailDescription
        Me.ChargeLevy = pChargeLevy
        Me.Rate = pRate
        Me.TaxTable = pTaxtable
    End Sub
    ''' <summary>
    ''' All add and edit methods need mycharge and invoice set, and mycharge.taxTable as well
    ''' wherever its taxTableID is sent. If one is missing, the error is raised while parameters are
    ''' built, before ExecuteNonQuery, so the message shows, False is returned and nothing is
    ''' written. This overload sends house and tax table 0.
    ''' </summary>
    Public Function addclientinvoicedetail() As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        ' A new command per call starts with an empty parameter collection, so parameters never
        ' carry over between calls.
        Dim command1 As New MySqlCommand
        Try
            ' When connect() returns False the With block is skipped, no member is read and
            ' nothing is sent.
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoicedetail"
                    ' Parameter names must match the stored procedure's own names. AddWithValue
                    ' takes each MySQL type from the .NET value passed.
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    ' The breakdown insert is the only write that leaves out pchargetype.
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    ' These two literals replace the house and the tax table, so this overload
                    ' never reads mycharge.taxTable and also works for a charge that has none.
                    .Parameters.AddWithValue("phouseid", 0)
                    ' ChargeLevy goes out exactly as set; no write here derives it from the amount
                    ' or the tax.
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pTaxTableID", 0)
                    ' The affected-row count from ExecuteNonQuery is dropped, so True means only
                    ' that the call raised no exception.
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            ' MsgBox blocks until the user closes it; the caller gets False and no exception
            ' object.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally closes the command's connection, which is the shared _cn, so every call
            ' leaves it closed. Each method calls connect() before using it again.
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function
    ''' <summary>
    ''' Adds a line tied to a house, together with its levy and the charge's tax table.
    ''' </summary>
    Public Function addclientinvoicedetail1(ByVal houseid As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoicedetail"
                    ' Parameters are bound to the procedure by name, so the order of these
                    ' AddWithValue calls differs between methods without effect.
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("phouseid", houseid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is still Nothing when connect() returned False, since the With block
            ' never ran. The check skips Close in that case, and Dispose still runs.
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function


    ''' <summary>
    ''' This sends the same parameters as addclientinvoicedetail1 but to the credit-note procedure.
    ''' </summary>
    Public Function addcreditnotedetail(ByVal houseid As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcreditnotedetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    ' houseid comes from the argument, because the instance holds no house of its
                    ' own.
                    .Parameters.AddWithValue("phouseid", houseid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function

    ''' <summary>
    ''' Breakdown rows reuse the line's fields: Qty carries the percentage and invoicedetailid
    ''' carries the parent bill detail. selectclientinvoiceBreakDown reads them back into the same
    ''' fields.
    ''' </summary>
    Public Function addclientinvoiceBreakDown() As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddClientInvoiceBreakdown"
                    ' Only chargeid is read from the charge here; its type, tax table and rate are
                    ' not needed.
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pInvoiceid", invoice.clientinvoiceid)
                    ' Example: with Qty 25 and invoicedetailid 310, the procedure receives
                    ' pPercentage 25 and pBillDetailID 310 as given, with no scaling here. Tax,
                    ' levy, type and description are not sent.
                    .Parameters.AddWithValue("pPercentage", Qty)
                    .Parameters.AddWithValue("pBillDetailID", invoicedetailid)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()

                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function

    ''' <summary>
    ''' The Qty argument shadows the Qty property, so pQty sends the argument and Me.Qty is not
    ''' used. The editing and warehouse versions work the same way.
    ''' </summary>
    Public Function addclientinvoicedetail(ByVal Qty As Decimal, ByVal hs As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Unlike addclientinvoicedetail1, this procedure also receives the charge's
                    ' rate and a quantity.
                    .CommandText = "addclientinvoicedetailCurrency"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    ' The rate is taken from the charge, not from the line's Rate property. A line
                    ' loaded by the currency select has both values, and only this one is sent.
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    .Parameters.AddWithValue("phouseid", hs)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function
    ''' <summary>
    ''' This sends the same parameters as the currency insert plus pInvoiceDetailId, which picks the
    ''' row to edit, so invoicedetailid must be set before calling.
    ''' </summary>
    Public Function addclientinvoicedetailEditing(ByVal Qty As Decimal, ByVal hs As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Unlike Editinvoicedetail, this sends pQty and pChargeRate, passes the
                    ' description as pDetailDescription and has no pUpdated flag.
                    .CommandText = "editinvoicedetailCurrency"

                    .Parameters.AddWithValue("pInvoiceDetailId", Me.invoicedetailid)
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    .Parameters.AddWithValue("phouseid", hs)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function
    ''' <summary>
    ''' Warehouse lines also link the charge to an outgoing movement and an item through pOutgoingID
    ''' and pItemID. No levy is sent.
    ''' </summary>
    Public Function AddclientinvoicedetailWarehouse(ByVal Qty As Decimal, ByVal hs As Integer,
                                                    ByVal vItemID As Integer, ByVal vOutgoingID As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddClientinvoicedetailWarehouse"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetaildescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    .Parameters.AddWithValue("phouseid", hs)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    ' vItemID is the third argument and vOutgoingID the fourth, but both are bound
                    ' by name, so their order here does not matter.
                    .Parameters.AddWithValue("pOutgoingID", vOutgoingID)
                    .Parameters.AddWithValue("pItemID", vItemID)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function

    ''' <summary>
    ''' Transport lines are keyed by client through pclientid rather than by house.
    ''' </summary>
    Public Function addclientinvoicedetailTransport(ByVal ClID As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoicedetailTransport"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pclientid", ClID)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    ' Transport lines send the line's own Rate and Qty. The other currency inserts
                    ' take the rate from mycharge.chargeRate and the quantity from their argument.
                    .Parameters.AddWithValue("pChargeRate", Me.Rate)
                    ' The tax table still comes from mycharge, while the rate above comes from the
                    ' line, so both objects must be set.
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    ' Me.Qty is the property. This method has no Qty argument, unlike the other
                    ' currency inserts.
                    .Parameters.AddWithValue("pQty", Me.Qty)
                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function

    ''' <summary>
    ''' invoicedetailid picks the row to change and pUpdated is passed through as given. The detail
    ''' description is sent as pchargedescription here, not as pDetailDescription.
    ''' </summary>
    Public Function Editinvoicedetail(ByVal houseid As Integer, ByVal updated As Integer) As Boolean
        Dim textinfo1 As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim command1 As New MySqlCommand
        Try
            If connect() Then
                With command1
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No pQty or pChargeRate is sent here. addclientinvoicedetailEditing is the
                    ' variant that sends them, through editinvoicedetailCurrency.
                    .CommandText = "editinvoicedetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("phouseid", houseid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pchargedescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pinvoicedetailid", invoicedetailid)
                    .Parameters.AddWithValue("pUpdated", updated)

                    .ExecuteNonQuery()
                End With
                command1.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command1.Connection IsNot Nothing Then command1.Connection.Close()
            command1.Dispose()
        End Try
        command1.Cancel()

    End Function

    ''' <summary>
    ''' Despite its name, sql holds the user's search words, not SQL. If the argument is Nothing,
    ''' sql.Trim throws, so the method shows a message and returns Nothing. The results are
    ''' clientinvoice objects, not invoicedetail ones.
    ''' </summary>
    Public Function searchclientinvoice(ByVal sql As String) As ArrayList
        Dim command As New MySqlCommand
        Dim cl As clientinvoice
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    ' vseperator joins word groups and vseperator1 joins the column tests inside
                    ' one group. Both start empty, so nothing precedes the first test.
                    Dim vseperator As String = ""
                    Dim vseperator1 As String = ""
                    Dim vstring As String = ""
                    ' Each word is tested against these three columns, in the order listed.
                    Dim vCriteriaString As String() = {"clientinvoicechargedescription", "clientinvoicenorrarix.norrarixid",
                                                       "clientinvoicefax"}
                    Dim vParamIndex As Integer = 0
                    ' Each space-separated word becomes its own parameter, @pSearch0, @pSearch1
                    ' and so on, wrapped in % so it matches anywhere in the column. The user text
                    ' goes in as a parameter value and never into the SQL string. Extra spaces are
                    ' dropped, so only a blank search gives an empty word, "%%", which matches
                    ' every non-null value.
                    For Each s As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' The index counts words, not columns. The three tests for one word share
                        ' one parameter, so a three-word search binds @pSearch0 through @pSearch2.
                        Dim vParamName As String = "@pSearch" & vParamIndex.ToString()
                        ' A % or _ typed by the user stays a LIKE wildcard inside the value, so
                        ' the word 5% becomes %5%% and matches any text containing 5.
                        .Parameters.AddWithValue(vParamName, "%" + s + "%")

                        ' The separator is empty for the first word and ") or (" afterwards. Every
                        ' word therefore becomes its own ORed group, and a row matches if any word
                        ' is found in any of the three columns.
                        vstring += vseperator
                        ' This is reset for each word, so each group's first test has no leading
                        ' or.
                        vseperator1 = ""
                        For Each CRT As String In vCriteriaString
                            vstring += vseperator1
                            vstring += CRT + " like " + vParamName
                            vseperator1 = " or "
                        Next

                        vParamIndex += 1
                        vseperator = ") or ("
                    Next
                    ' For the search "abc 12" this gives: select * from clientinvoices where
                    ' ((clientinvoicechargedescription like @pSearch0 or
                    ' clientinvoicenorrarix.norrarixid like @pSearch0 or clientinvoicefax like
                    ' @pSearch0) or (clientinvoicechargedescription like @pSearch1 or ... like
                    ' @pSearch1)).
                    vstring = "select * from clientinvoices where ((" + vstring + "))"

                    ' The text holds only column names, operators and parameter names; every user
                    ' value reaches the server through Parameters.
                    .CommandText = vstring
                    .CommandType = CommandType.Text

                    Dim pclientquery As New ArrayList
                    Dim pnorrarix As norrarix

                    ' MySQL allows only one open reader per connection, so _cn can serve nothing
                    ' else until this reader is closed below.
                    Dim reader As MySqlDataReader = .ExecuteReader

                    ' A null client id or tax comes back as 0 rather than DBNull.
                    While reader.Read
                        ' Besides the searched columns, each row must supply invoicedetailid,
                        ' clientinvoiceamount, clientinvoicechargedescription and
                        ' clientinvoicechargetype. A missing one throws, and the whole search
                        ' returns Nothing.
                        cl = New clientinvoice(reader("invoicedetailid"),
                                               reader("clientinvoiceamount"), New norrarix(reader("clientinvoicenorrarix.norrarixid")),
                                               New client(IIf(reader("clientinvoiceclientid") Is DBNull.Value, 0, reader("clientinvoiceclientid"))), , , ,
                                               reader("clientinvoicechargedescription"), , , , reader("clientinvoicechargetype"),
                                               IIf(reader("clientinvoicetax") Is DBNull.Value, 0, reader("clientinvoicetax")))
                        pclientquery.Add(cl)
                    End While
                    ' The reader closes before Return, and Finally then closes the connection, so
                    ' the list holds only objects that are already built.
                    reader.Close()
                    Return pclientquery

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lines come back with Qty 0 and Rate 0. The invoice holds only its id and WithholdingTax; the
    ''' charge holds its id, name, type, taxable flag and tax table id.
    ''' </summary>
    Public Function selectclientinvoicedetail() As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim invoicedet As invoicedetail


        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetails"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        ' Each numeric column is converted into a Decimal argument. A DBNull in
                        ' chargeamount, chargetax, totalcharge or chargeLevy therefore throws
                        ' InvalidCastException, the Catch returns Nothing and any rows already
                        ' built are discarded. TaxTableID is read into two separate taxtable
                        ' objects, one for the charge and one for the line.
                        invoicedet = New invoicedetail(reader("invoicedetailid"), reader("chargeamount"), reader("chargetax"), reader("totalcharge"),
                                                           New clientinvoice(reader("invoiceid"),,,,,,,,,,,,,,,,,, reader("WithholdingTax")), New charge(reader("chargeid"), reader("chargename"), reader("chargetype"), reader("taxable"),,,,New taxtable(reader("TaxTableID"))),
                                                           Nothing, reader("DetailDescription"), reader("chargeLevy"), , New taxtable(reader("TaxTableID")))
                        pclientquery.Add(invoicedet)
                    End While
                    reader.Close()

                    Return pclientquery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each returned line carries a charge and an invoice that are built from their ids alone.
    ''' </summary>
    Public Function selectclientinvoiceBreakDown() As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim BreakDown As invoicedetail

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoiceBreakDown"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        ' BreakDownID goes into invoicedetailid, Amount into chargeamount and
                        ' Percentage into Qty, mirroring addclientinvoiceBreakDown. Tax and total
                        ' are fixed at 0.
                        BreakDown = New invoicedetail(reader("BreakDownID"), reader("Amount"), 0, 0,
                                                           New clientinvoice(reader("invoiceid")),
                                                           New charge(reader("ChargeID")), reader("Percentage"))
                        pclientquery.Add(BreakDown)
                    End While
                    reader.Close()

                    Return pclientquery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' This uses the same procedure as selectclientinvoicedetail, so that result set must also
    ''' carry accountItemID and accountID. A missing column throws, shows the message and returns
    ''' Nothing. The tax table is built with id 0 here, the description stays "" and the levy stays
    ''' 0.
    ''' </summary>
    Public Function selectTransportclientinvoicedetail() As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim invoicedet As invoicedetail

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetails"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        ' taxable is passed as 0. The seventh line argument is Nothing, which
                        ' becomes Qty 0. The charge also gets an accountItem and an account built
                        ' from accountItemID and accountID.
                        invoicedet = New invoicedetail(reader("invoicedetailid"), reader("chargeamount"), reader("chargetax"), reader("totalcharge"),
                                                           New clientinvoice(reader("invoiceid")), New charge(reader("chargeid"), reader("chargename"), reader("chargetype"),
                                                                                                              0,,,, New taxtable(0), , New accountItem(reader("accountItemID")),
                                                                                                              New account(reader("accountID"))),
                                                           Nothing)
                        pclientquery.Add(invoicedet)
                    End While
                    reader.Close()

                    Return pclientquery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    Public Function selectclientinvoicedetailcurrency() As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim invoicedet As invoicedetail


        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetailscurrency"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        ' TaxTableID is read twice into two separate taxtable objects, one on the
                        ' charge and one on the line. Changing one does not change the other.
                        invoicedet = New invoicedetail(reader("invoicedetailid"), reader("chargeamount"), reader("chargetax"), reader("totalcharge"),
                                                           New clientinvoice(reader("invoiceid")),
                                                           New charge(reader("ChargeId"), reader("chargename"), reader("chargetype"), 0, ,
                                                                      New freightcurrency(0, reader("freightcurrency"), reader("currencyrate"), reader("currencysymbol")),
                                                                      ,
                                                                      New taxtable(reader("TaxtableID")), , , , , reader("ChargeType")),
                                                           reader("qty"), reader("DetailDescription"),
                                                           reader("chargeLevy"), reader("rate"), New taxtable(reader("TaxTableId")))
                        pclientquery.Add(invoicedet)
                    End While
                    reader.Close()

                    Return pclientquery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Filters by the given client and house instead of this instance's invoice, so invoice need
    ''' not be set. Lines come back with no description, levy, quantity, rate or tax table on the
    ''' line.
    ''' </summary>
    Public Function selectclientinvoicedetail(ByVal vclientid As Integer, ByVal vhouseid As Integer) As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand

        Dim invoicedet As invoicedetail


        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetailsbyclient"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("phouseid", vhouseid)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        invoicedet = New invoicedetail(reader("invoicedetailid"), reader("chargeamount"), reader("chargetax"), reader("totalcharge"),
                                                           New clientinvoice(reader("invoiceid")), New charge(reader("chargeid"), reader("chargename"), reader("chargetype"), reader("taxable")))
                        pclientquery.Add(invoicedet)
                    End While
                    reader.Close()

                    Return pclientquery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no parameters, so the procedure alone decides the rows. Each row becomes a
    ''' clientinvoice fed raw column values. norrarixid and clientid are passed as plain values, not
    ''' wrapped in norrarix and client objects as in searchclientinvoice.
    ''' </summary>
    Public Function selectpackageclientinvoice() As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim cl As clientinvoice

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclientinvoice"

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        cl = New clientinvoice(reader("invoicedetailid"), reader("chargedescription"), reader("chargeamount"), reader("norrarix.norrarixid"), reader("clientid"), reader("chargetax"), reader("chargetype"))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()

                    Return pclientquery
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' invtype reaches the procedure as a single character.
    ''' </summary>
    Public Function selectclientinvoice(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand

        Dim cl As clientinvoice
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    ' ohid goes to pnorrarixid and sid to pclientid, the reverse of the order in
                    ' which the arguments are listed.
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)

                    Dim pclientquery As New ArrayList
                    Dim pnorrarix As norrarix

                    reader = .ExecuteReader

                    While reader.Read
                        ' Each row yields a clientinvoice whose norrarix and client are each built
                        ' from one id column.
                        cl = New clientinvoice(reader("invoicedetailid"), reader("chargeamount"),
                                               New norrarix(reader("norrarixid")), New client(reader("clientid")),
                                               reader("chargetax"), reader("totalamount"))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Here ohid is a house id, sent as phouseid, unlike the argument of the same name in
    ''' selectclientinvoice, which is sent as pnorrarixid.
    ''' </summary>
    Public Function selectHouseInvoices(ByVal ohid As Integer) As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand

        Dim cl As invoicedetail
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHouseInvoices"
                    .Parameters.AddWithValue("phouseid", ohid)

                    Dim pclientquery As New ArrayList

                    reader = .ExecuteReader

                    While reader.Read
                        ' Lines carry invoicedetailid 0, so they identify no row for
                        ' Editinvoicedetail or the delete methods.
                        cl = New invoicedetail(0, reader("chargeamount"), reader("chargetax"), Nothing,
                                               New clientinvoice(reader("invoiceid"), reader("invoiceamount"),,,,
                        reader("invoicenumber"), reader("Invoicedate"),,, , reader("amountdue"),,,,,,,,,
                                New freightcurrency(reader("CurrencyId"))), New charge(reader("ChargeId"), reader("Chargename")),,, reader("chargeLevy"))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes the invoice id as an argument, so unlike selectclientinvoicedetail it works on an
    ''' instance whose invoice is Nothing.
    ''' </summary>
    Public Function selectHouseInvoiceDetails(ByVal invid As Integer) As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand

        Dim cl As invoicedetail
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceDetailsCurr"
                    .Parameters.AddWithValue("pInvoiceId", invid)

                    Dim pclientquery As New ArrayList

                    reader = .ExecuteReader

                    While reader.Read
                        ' This uses the same mapping as selectHouseInvoices, but filters by
                        ' invoice id through selectInvoiceDetailsCurr.
                        cl = New invoicedetail(0, reader("chargeamount"), reader("chargetax"), Nothing,
                                               New clientinvoice(reader("invoiceid"), reader("invoiceamount"),,,,
                        reader("invoicenumber"), reader("Invoicedate"),,, , reader("amountdue"),,,,,,,,,
                                New freightcurrency(reader("CurrencyId"))), New charge(reader("ChargeId"), reader("Chargename")),,, reader("chargeLevy"))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns one invoicedetail, not a list, with the client expenses for the given master id in
    ''' chargeamount.
    ''' </summary>
    Public Function selectclientexpensesinvoice(ByVal pmasterid As Integer) As invoicedetail
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim cl As invoicedetail
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientexpensesinvoice"
                    .Parameters.AddWithValue("pmasterid", pmasterid)

                    Dim pclientquery As New ArrayList
                    Dim pexpenses As invoicedetail = New invoicedetail()

                    reader = .ExecuteReader
                    ' Only the last row read is kept, and a null clientexpenses reads as 0. With
                    ' no rows at all, the result is an empty invoicedetail with chargeamount 0
                    ' rather than Nothing.
                    While reader.Read
                        ' IIf evaluates both branches, which is harmless here because reading a
                        ' DBNull column does not throw; only the chosen value reaches the
                        ' constructor.
                        pexpenses = New invoicedetail(0, IIf(reader("clientexpenses") Is System.DBNull.Value, 0, reader("clientexpenses")))
                    End While
                    reader.Close()
                    Return pexpenses

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns clientinvoice objects for the date range, built from norrarixid, billoflading,
    ''' containernumber, housebilloflading, clientid, clientname and amountdue.
    ''' </summary>
    Public Function selectInvoiceList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim reader As MySqlDataReader
        Dim command As New MySqlCommand
        Dim cl As clientinvoice

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceListbyInterval"
                    ' Both bounds go out as DateTime values with their time part, and how the
                    ' range is applied is up to the procedure.
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    Dim pnorrarix As norrarix
                    While reader.Read
                        ' The first two clientinvoice arguments are left out, so neither invoiceid
                        ' nor invoiceamount is read in this list.
                        cl = New clientinvoice(,, New norrarix(reader("norrarixid"), , ,
                                                                 New OceanMaster(,,,, reader("billoflading"),,,,,,,,,,,,,,,,, reader("containernumber")),
                                                                 reader("housebilloflading")),
                                               New client(reader("clientid"), reader("clientname")), , reader("amountdue"))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If

        Catch ex As Exception
            ' This Catch has no Return, so after the message and Finally the method reaches Return
            ' Nothing. The currency, warehouse and transport lists behave the same way.
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike selectInvoiceList, each result is an invoicedetail wrapper whose own amounts stay 0.
    ''' The data sits in the invoice and in a charge that carries the currency.
    ''' </summary>
    Public Function selectInvoiceListCurrency(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim command As New MySqlCommand

        Dim cl As invoicedetail
        Try
            If connect() Then
                Dim reader As MySqlDataReader
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrency"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        ' A null supplementary column marks a regular "Invoice" and any value
                        ' marks "Supplementary". The warehouse list does not set this.
                        cl = New invoicedetail(,,,,
                                                New clientinvoice(reader("invoiceid"), reader("invoiceamount"),
                                                                  New norrarix(reader("norrarixid"), , ,
                                                                                 New OceanMaster(,,,, reader("billoflading"),,,,,,,,,,,,,, reader("containernumber")),
                                                                                 reader("housebilloflading")),
                                                                  New client(reader("clientid"), reader("clientname")), ,
                                                reader("invoicenumber"), reader("invoicedate"), reader("notes"),
                                                reader("invoicestatus"),
                                                reader("totalamountpaid"),
                                                reader("amountdue"), IIf(reader("supplementary") Is System.DBNull.Value, "Invoice", "Supplementary"), , , , , , , , New freightcurrency(, , reader("currencyrate"), reader("Currencysymbol")), , , , , New clientcreditpayment(, 0)), New charge(,,,,, New freightcurrency(, , reader("currencyrate"), reader("Currencysymbol"))))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the same columns as the currency list except supplementary. The invoice gets no
    ''' freightcurrency or clientcreditpayment of its own, so only the charge carries the currency.
    ''' </summary>
    Public Function selectInvoiceListCurrencyWarehouse(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim command As New MySqlCommand

        Dim cl As invoicedetail
        Try
            If connect() Then
                Dim reader As MySqlDataReader
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrencyWarehouse"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        cl = New invoicedetail(,,,,
                                                New clientinvoice(reader("invoiceid"), reader("invoiceamount"),
                                                                  New norrarix(reader("norrarixid"), , ,
                                                                                 New OceanMaster(,,,, reader("billoflading"),,,,,,,,,,,,,, reader("containernumber")),
                                                                                 reader("housebilloflading")),
                                                                  New client(reader("clientid"), reader("clientname")), ,
                                                                  reader("invoicenumber"), reader("invoicedate"), reader("notes"),
                                                                  reader("invoicestatus"), reader("totalamountpaid"), reader("amountdue")),
                                               New charge(,,,,,
                                                          New freightcurrency(, , reader("currencyrate"), reader("Currencysymbol"))))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each invoice carries a LogBook, built from logID and the client, instead of a norrarix. No
    ''' charge is attached, so mycharge is Nothing on these results.
    ''' </summary>
    Public Function selectInvoiceListTransport(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Dim command As New MySqlCommand

        Dim cl As invoicedetail
        Try
            If connect() Then
                Dim reader As MySqlDataReader
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportInvoices"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)

                    reader = .ExecuteReader

                    Dim pclientquery As New ArrayList
                    While reader.Read
                        cl = New invoicedetail(,,,,
                                                New clientinvoice(reader("invoiceid"), reader("invoiceamount"),,,, reader("invoicenumber"),
                                                                  reader("invoicedate"),
                       reader("notes"),
                       reader("invoicestatus"),
                       reader("totalamountpaid"),
                       reader("amountdue"), , , , New LogBook(reader("logID"), , , , , , , , , "", "",
                                     New client(reader("clientid"), reader("clientname")), True)))
                        pclientquery.Add(cl)
                    End While
                    reader.Close()
                    Return pclientquery

                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 1 on success and 0 after showing an error, unlike the Boolean add methods. The row
    ''' is identified by invoicedetailid alone.
    ''' </summary>
    Public Function deleteinvoicedetail() As Integer
        Dim command As New MySqlCommand
        Try
            ' When connect() returns False, nothing is sent and the method ends without a Return.
            ' It then gives the Integer default 0, the same value as a failure.
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoicedetail"
                    .Parameters.AddWithValue("pinvoicedetailid", invoicedetailid)
                    .ExecuteNonQuery()
                End With
                ' 1 means only that no exception occurred. The deleted-row count is not read, so
                ' an id that matches no row still yields 1.
                Return 1
            End If
        Catch ex As Exception
            ' Unlike the other methods, this message shows an exclamation icon and an empty title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return (0)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Works like deleteinvoicedetail, through the currency delete procedure.
    ''' </summary>
    Public Function deleteinvoicedetailCurrency() As Integer
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteInvoicedetailCurrency"
                    .Parameters.AddWithValue("pinvoicedetailid", invoicedetailid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return (0)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

End Class
