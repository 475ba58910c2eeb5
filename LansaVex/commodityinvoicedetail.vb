' Moves invoice lines between objects and MySQL stored procedures, and also serves invoice-level
' lookups that return commodityinvoice objects or wrap them in details. Each database method
' follows one pattern: call connect(), attach the _cn connection to a new MySqlCommand, bind
' parameters by name, run it, and close the command's connection in Finally, so the connection is
' closed again after each call that attached it. The write methods read the objects held in
' mycharge and invoice, so a caller fills those properties through the constructor or the setters
' before calling. The read methods build fresh objects from each row and collect them in an
' ArrayList. Exceptions raised inside a Try are shown in a message box and become False, 0 or
' Nothing rather than propagating.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports System.Globalization
''' <summary>
''' Binary serialization also needs the referenced commodityinvoice and charge objects to be
''' serializable, or serializing a detail fails.
''' </summary>
<Serializable>
Public Class commodityinvoicedetail
    ''' <summary>
    ''' The row key used by Editinvoicedetail and deleteinvoicedetail. The value 0 is the
    ''' constructor default and is also set on every currency and list row built here, so it names
    ''' no stored row.
    ''' </summary>
    Private _invoicedetailid As Integer
    ''' <summary>
    ''' All three amounts are Decimal. Reader values reach them through the constructor's Decimal
    ''' parameters, so a DBNull in chargeamount, chargetax or totalcharge makes that row's
    ''' constructor call throw, and the read method returns Nothing after its message box.
    ''' </summary>
    Private _chargeamount, _chargetax, _totalCharge As Decimal
    ''' <summary>
    ''' Supplies clientinvoiceid to each add and edit method and to the two invoice-keyed detail
    ''' reads. Those reads fill it with a commodityinvoice built from the row's invoiceid alone.
    ''' </summary>
    Private _invoice As commodityinvoice
    ''' <summary>
    ''' Supplies chargeid and type to each add and edit call. The currency add and the credit-note
    ''' add also dereference its taxTable.
    ''' </summary>
    Private _charge As charge
    ''' <summary>
    ''' Int16 holds -32768 to 32767. A larger qty column value in selectclientinvoicedetailcurrency
    ''' overflows during conversion, so that read returns Nothing after its message box.
    ''' </summary>
    Private _qty As Int16
    Public Property invoicedetailid As Integer
        Get
            Return _invoicedetailid
        End Get
        Set(value As Integer)
            _invoicedetailid = value
        End Set
    End Property
    Public Property mycharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    Public Property chargeamount As Decimal
        Get
            Return _chargeamount
        End Get
        Set(value As Decimal)
            _chargeamount = value
        End Set
    End Property
    Public Property chargetax As Decimal
        Get
            Return _chargetax
        End Get
        Set(value As Decimal)
            _chargetax = value
        End Set
    End Property
    ''' <summary>
    ''' Declared without a type, so the property is Object. The setter converts to Decimal on
    ''' assignment and throws if the value cannot be converted.
    ''' </summary>
    Public Property totalCharge
        Get
            Return _totalCharge
        End Get
        Set(value)
            _totalCharge = value
        End Set
    End Property
    Public Property invoice() As commodityinvoice
        Get
            Return _invoice
        End Get
        Set(ByVal value As commodityinvoice)
            _invoice = value
        End Set
    End Property
    ''' <summary>
    ''' No write method sends this property. The currency add takes its quantity as a separate
    ''' Integer argument instead.
    ''' </summary>
    Public Property Qty As Int16
        Get
            Return _qty
        End Get
        Set(value As Int16)
            _qty = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so a bare New gives id 0 and no invoice or charge. The add and
    ''' edit methods dereference invoice and mycharge, so both must be set first.
    ''' </summary>
    Public Sub New(Optional ByVal pinvoicedetailid As Integer = 0, Optional ByVal pchargeamount As Decimal = 0,
    Optional ByVal pchargetax As Decimal = 0, Optional ByVal ptotalCharge As Decimal = 0,
    Optional ByVal pinvoice As commodityinvoice = Nothing, Optional ByVal pcharge As charge = Nothing,
    Optional ByVal pQty As Int16 = 0)
        _invoicedetailid = pinvoicedetailid
        _chargeamount = pchargeamount
        _chargetax = pchargetax
        ' The total is stored as given. Nothing here computes chargeamount plus chargetax, and no
        ' write method sends totalCharge to the database.
        _totalCharge = ptotalCharge
        _invoice = pinvoice
        _charge = pcharge
        _qty = pQty
    End Sub
    ''' <summary>
    ''' Sends charge, type, amount, tax and invoice id, with house, levy and tax table 0 and no
    ''' description. Returns True after the procedure runs.
    ''' Returns False after a message box if it raises an error.
    ''' </summary>
    Public Function addclientinvoicedetail() As Boolean
        Dim myculture As String = "en-US"
        Dim currentcultureinfo As New CultureInfo(myculture, False)
        Dim textinfo As TextInfo = currentcultureinfo.TextInfo

        ' Each call makes its own command, so parameters bound by an earlier call never carry over
        ' into this one.
        Dim command As New MySqlCommand()

        Try
            ' When connect() returns False, nothing is sent and the function ends without a
            ' Return. It then yields VB's default False, with no message shown.
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoicedetail"
                    ' If mycharge or invoice is Nothing, a NullReferenceException is raised here
                    ' or at the invoice id below. The Catch shows it and returns False, and
                    ' nothing reaches the database.
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("phouseid", 0)
                    .Parameters.AddWithValue("pchargeLevy", 0)
                    .Parameters.AddWithValue("pTaxTableID", 0)
                    ' The description goes as an empty string, not DBNull, so the procedure always
                    ' receives a non-null value for it.
                    .Parameters.AddWithValue("pDetailDescription", "")
                    ' The affected-row count is discarded. True means only that the call completed
                    ' without an exception, not that a row was inserted.
                    .ExecuteNonQuery()
                    command.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return inside the Try, so the connection attached above
            ' is closed on success, on error, and before the caller gets the result.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        command.Cancel()
    End Function
    ''' <summary>
    ''' Uses the same procedure name as addclientinvoicedetail but sends phouseid. Connector/NET
    ''' binds stored-procedure parameters by name, so each overload's set has to fit the procedure
    ''' it calls.
    ''' </summary>
    Public Function addclientinvoicedetail1(houseid As Integer) As Boolean
        Dim myculture As String = "en-US"
        Dim currentcultureinfo As New CultureInfo(myculture, False)
        Dim textinfo As TextInfo = currentcultureinfo.TextInfo

        Dim command As New MySqlCommand()

        Try
            ' Fails the same ways as addclientinvoicedetail: it returns False silently when
            ' connect() fails, and False after a message when invoice or mycharge is Nothing.
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoicedetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    ' houseid is passed through unchecked. Calling this with 0 sends exactly the
                    ' same nine parameter values as addclientinvoicedetail().
                    .Parameters.AddWithValue("phouseid", houseid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pchargeLevy", 0)
                    .Parameters.AddWithValue("pTaxTableID", 0)
                    .Parameters.AddWithValue("pDetailDescription", "")
                    .ExecuteNonQuery()
                    command.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        command.Cancel()
    End Function
    ''' <summary>
    ''' The Qty argument (Integer), not the Qty property (Int16), is sent as pQty. Unlike the other
    ''' overloads, this one calls addclientinvoicedetailCurrency with the charge rate and the
    ''' charge's tax table, so mycharge.taxTable must be set.
    ''' </summary>
    Public Function addclientinvoicedetail(Qty As Integer, ClID As Integer) As Boolean
        Dim myculture As String = "en-US"
        Dim currentcultureinfo As New CultureInfo(myculture, False)
        Dim textinfo As TextInfo = currentcultureinfo.TextInfo

        Dim command As New MySqlCommand()

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoicedetailCurrency"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    ' ClID is sent as given, independently of the invoice object, so nothing here
                    ' ties the client to the invoice being written.
                    .Parameters.AddWithValue("pclientid", ClID)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    ' The charge's own rate travels alongside this detail's amount and tax.
                    ' Nothing here multiplies the rate by Qty or derives chargeamount from it.
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    ' A charge without a taxTable throws here, before anything is executed, so the
                    ' method returns False after the message box.
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("phouseid", 0)
                    .Parameters.AddWithValue("pchargeLevy", 0)
                    .Parameters.AddWithValue("pDetailDescription", "")
                    .ExecuteNonQuery()
                    command.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        command.Cancel()
    End Function
    ''' <summary>
    ''' Writes one credit-note line through addclientCreditNoteDetail, sending charge, client,
    ''' amount, tax and tax table. Unlike the invoice adds, it sends no house, levy, quantity or
    ''' description. It returns True when the procedure runs, False after a message box on an error,
    ''' and False with no message when connect() fails.
    ''' </summary>
    Public Function addCreditNoteDetail(ClID As Integer) As Boolean
        Dim myculture As String = "en-US"
        Dim currentcultureinfo As New CultureInfo(myculture, False)
        Dim textinfo As TextInfo = currentcultureinfo.TextInfo

        Dim command As New MySqlCommand()

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This procedure takes pCreditNoteid rather than pinvoiceid, so the name bound
                    ' below must match that procedure's parameter exactly.
                    .CommandText = "addclientCreditNoteDetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pclientid", ClID)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    ' The credit note's id is read from the invoice property, so callers put the
                    ' credit note into invoice before calling.
                    .Parameters.AddWithValue("pCreditNoteid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .ExecuteNonQuery()
                    command.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        command.Cancel()
    End Function

    ''' <summary>
    ''' Identifies the row by invoicedetailid and also sends the invoice id. A detail built with id
    ''' 0 has no row to update.
    ''' </summary>
    Public Function Editinvoicedetail() As Boolean
        Dim myculture As String = "en-US"
        Dim currentcultureinfo As New CultureInfo(myculture, False)
        Dim textinfo As TextInfo = currentcultureinfo.TextInfo

        Dim command As New MySqlCommand()

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editinvoicedetail"
                    ' Only the charge, the two amounts and the two ids are sent. Changing Qty,
                    ' totalCharge or the tax table on this object therefore has no effect through
                    ' this call.
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    .Parameters.AddWithValue("pinvoicedetailid", invoicedetailid)
                    .ExecuteNonQuery()
                    command.Dispose()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        command.Cancel()
    End Function
    'search
    Public Function searchclientinvoice(ByVal sql As String) As ArrayList
        ' Returns commodityinvoice objects, not details, built straight from the clientinvoices
        ' table.
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    ' or3 accumulates the WHERE text, or1 holds the separator between word groups,
                    ' and or2 holds " or " between columns. or2 is reset to empty for each word,
                    ' so each group's first column has no leading or.
                    Dim or1 As String = ""
                    Dim or2 As String = ""
                    Dim or3 As String = ""
                    Dim vclients() As String = {"clientinvoicechargedescription",
                    "clientinvoiceproject.projectid",
                    "clientinvoicefax"}

                    Dim separatingChars As String = " "
                    ' Each word of the search text becomes one parameter, matched anywhere inside
                    ' any of the three columns. For "abc 42" the query is ((c1 like @word0 or c2
                    ' like @word0 or c3 like @word0) or (c1 like @word1 or ...)) with @word0 =
                    ' "%abc%" and @word1 = "%42%", so a row matches if any word matches any
                    ' column.
                    Dim words As String() = sql.Split(separatingChars)
                    ' An empty search string splits into a single empty word. That gives only
                    ' @word0 = "%%", which returns every row with a non-null value in any of the
                    ' three columns.
                    Dim wordindex As Integer = 0
                    For Each word As String In words
                        or3 += or1
                        or2 = ""
                        For Each vclient In vclients
                            or3 += or2
                            ' wordindex numbers the placeholder, so the name written into the SQL
                            ' and the name given to AddWithValue below match. For example, the
                            ' second word is @word1 in both.
                            or3 += (vclient & " like @word" & wordindex)
                            or2 = " or "
                        Next
                        ' Only the words travel as parameter values, and the column names come
                        ' from the fixed list above. Two spaces in a row yield an empty word,
                        ' whose "%%" pattern matches every non-null value.
                        .Parameters.AddWithValue("@word" & wordindex, "%" & word & "%")
                        wordindex += 1
                        ' The separator is set after the first word, so the first group opens with
                        ' no leading ") or (".
                        or1 = ") or ("
                    Next
                    ' The outer "((" and "))" close the first and last groups that the ") or ("
                    ' separators leave open.
                    or3 = "select * from clientinvoices where ((" & or3 & "))"

                    ' CommandType is Text here, unlike in the other methods, because the statement
                    ' is assembled at run time rather than named as a stored procedure.
                    .CommandText = or3
                    .CommandType = CommandType.Text
                    ' A search with no hits returns an empty list, while an error returns Nothing,
                    ' so callers must tell the two apart.
                    Dim collection As New ArrayList
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Do While (reader.Read)
                        ' Only clientinvoiceclientid and clientinvoicetax are guarded, with DBNull
                        ' becoming 0. Every other column is passed as read, so a null
                        ' clientinvoicechargedescription reaches the constructor as DBNull.
                        Dim objclientinvoice As New commodityinvoice(reader("invoicedetailid"),
                        reader("clientinvoiceamount"),
                        New Project(reader("clientinvoiceproject.projectid"), , , , , ,
                        New client(IIf(reader("clientinvoiceclientid") Is DBNull.Value, 0, reader("clientinvoiceclientid")))), , , ,
                        reader("clientinvoicechargedescription"), , , , reader("clientinvoicechargetype"),
                        IIf(reader("clientinvoicetax") Is DBNull.Value, 0, reader("clientinvoicetax")))
                        collection.Add(objclientinvoice)
                    Loop
                    reader.Close()
                    Return collection
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        ' Reached only when connect() returns False. A failed connection and a caught error both
        ' give Nothing.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the details of invoice.clientinvoiceid, with each charge carrying its tax table, rate
    ''' and account item. Charge fields not read from the row are filled with 0 or Nothing.
    ''' </summary>
    Public Function selectclientinvoicedetail() As ArrayList
        Dim command As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetails"
                    ' invoice must be set. If it is Nothing, this line throws and the method
                    ' returns Nothing after the message box.
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    reader = .ExecuteReader
                    Dim collection As New ArrayList
                    Dim objclientinvoicedetail As commodityinvoicedetail
                    While reader.Read
                        ' The nested taxtable, accountItem and account are each built from their
                        ' id column alone. The accountItem's remaining arguments are empty strings
                        ' and 0.
                        objclientinvoicedetail = New commodityinvoicedetail(
                        reader("invoicedetailid"),
                        reader("chargeamount"),
                        reader("chargetax"),
                        reader("totalcharge"),
                        New commodityinvoice(reader("invoiceid")),
                        New charge(reader("chargeid"), reader("chargename"), reader("chargetype"), 0, 0, Nothing, 0, New taxtable(reader("taxtableID")), reader("rate"), New accountItem(reader("accountItemID"), "", "", 0, New account(reader("accountID"))))
                        )
                        collection.Add(objclientinvoicedetail)
                    End While
                    reader.Close()
                    Return collection
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        ' Reached only when connect() fails, so the caller cannot tell that case from an error
        ' except by the missing message box.
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the lines of invoice.clientinvoiceid from selectinvoicedetailscurrency. Each detail
    ''' carries amount, tax, total and qty. Its charge carries name, type and rate, plus a
    ''' freightcurrency built from the freightcurrency, currencyrate and currencysymbol columns.
    ''' </summary>
    Public Function selectclientinvoicedetailcurrency() As ArrayList
        Dim command As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetailscurrency"
                    .Parameters.AddWithValue("pinvoiceid", invoice.clientinvoiceid)
                    reader = .ExecuteReader
                    Dim collection As New ArrayList
                    Dim objclientinvoicedetail As commodityinvoicedetail
                    While reader.Read
                        ' Detail id and charge id are 0 here, so these rows serve display only.
                        ' Passing one to Editinvoicedetail or deleteinvoicedetail would target
                        ' detail id 0.
                        objclientinvoicedetail = New commodityinvoicedetail(0,
                        reader("chargeamount"),
                        reader("chargetax"),
                        reader("totalcharge"),
                        New commodityinvoice(reader("invoiceid")),
                        New charge(0, reader("chargename"), reader("chargetype"), 0, reader("rate"), New freightcurrency(0, reader("freightcurrency"), reader("currencyrate"), reader("currencysymbol"))),
                        reader("qty")
                        )
                        collection.Add(objclientinvoicedetail)
                    End While
                    reader.Close()
                    Return collection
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
    ''' Charges from this overload carry only id, name, type and taxable, with no rate or tax table.
    ''' </summary>
    Public Function selectclientinvoicedetail(vclientid As Integer, vhouseid As Integer) As ArrayList
        Dim command As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectinvoicedetailsbyclient"
                    ' Both filters go to the procedure as given. No invoice id is sent, so unlike
                    ' the parameterless overload this one does not need invoice set.
                    .Parameters.AddWithValue("pclientid", vclientid)

                    .Parameters.AddWithValue("phouseid", vhouseid)
                    reader = .ExecuteReader
                    Dim collection As New ArrayList
                    Dim objclientinvoicedetail As commodityinvoicedetail
                    While reader.Read
                        objclientinvoicedetail = New commodityinvoicedetail(
                        reader("invoicedetailid"),
                        reader("chargeamount"),
                        reader("chargetax"),
                        reader("totalcharge"),
                        New commodityinvoice(reader("invoiceid")),
                        New charge(reader("chargeid"), reader("chargename"), reader("chargetype"), reader("taxable"))
                        )
                        collection.Add(objclientinvoicedetail)
                    End While
                    reader.Close()
                    Return collection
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
    ''' Takes no filter; the procedure alone decides which rows come back.
    ''' </summary>
    Public Function selectpackageclientinvoice() As ArrayList
        Dim command As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageclientinvoice"
                    reader = .ExecuteReader
                    Dim collection As New ArrayList
                    Dim objclientinvoice As commodityinvoice
                    While reader.Read
                        ' Each row becomes a commodityinvoice filled from columns named after
                        ' detail fields, starting with invoicedetailid. An empty string is passed
                        ' as the last constructor argument.
                        objclientinvoice = New commodityinvoice(
                        reader("invoicedetailid"),
                        reader("chargedescription"),
                        reader("chargeamount"),
                        reader("project.projectid"),
                        reader("clientid"),
                            reader("chargetax"),
                            reader("chargetype"), "")
                        collection.Add(objclientinvoice)
                    End While
                    reader.Close()
                    Return collection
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
    ''' ohid is sent as the project id and sid as the client id, in that order of parameters.
    ''' </summary>
    Public Function selectclientinvoice(ByVal sid As Integer, ohid As Integer, invtype As Char) As ArrayList
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoice"
                    .Parameters.AddWithValue("pprojectid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    ' invtype is a single Char, and AddWithValue infers the parameter's type from
                    ' that value.
                    .Parameters.AddWithValue("pinvoicetype", invtype)

                    Dim collection As New ArrayList
                    Dim reader2 As MySqlDataReader
                    reader2 = .ExecuteReader
                    Dim objoperation As commodityinvoice
                    While reader2.Read
                        ' The fourth invoice argument is Nothing. The project is built from
                        ' projectid, with the literal "New" as its fifth argument and a client
                        ' built from clientid alone.
                        objoperation = New commodityinvoice(
                        reader2("invoicedetailid"),
                        reader2("chargeamount"),
                        New project(reader2("projectid"), , , , "New", ,
                        New client(reader2("clientid"))),
                        Nothing,
                        reader2("chargetax"), reader2("totalamount")
                        )
                        collection.Add(objoperation)
                    End While
                    reader2.Close()
                    Return collection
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
    ''' Fetches the client-expenses figure for one project and returns it inside a single detail
    ''' rather than an ArrayList.
    ''' </summary>
    Public Function selectclientexpensesinvoice(pprojectid As Integer) As commodityinvoicedetail
        Dim command As New MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientexpensesinvoice"
                    .Parameters.AddWithValue("pprojectid", pprojectid)
                    Dim collection As New ArrayList
                    Dim reader2 As MySqlDataReader
                    reader2 = .ExecuteReader
                    Dim objoperation As New commodityinvoicedetail(0, 0, 0, 0, Nothing, Nothing, 0)
                    While reader2.Read
                        ' The loop keeps only the last row's value, so a procedure returning
                        ' several rows reports just one. A null total becomes 0, and with no rows
                        ' at all the zero-filled object from the line above is returned. The
                        ' expenses figure is carried in chargeamount.
                        objoperation = New commodityinvoicedetail(0, IIf(reader2("clientexpenses") Is DBNull.Value, 0, reader2("clientexpenses")))
                    End While
                    reader2.Close()
                    Return objoperation
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' An error gives Nothing, while a query with no rows gives a zero-filled detail.
            ' Callers must therefore check for Nothing before reading chargeamount.
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each invoice carries only project, client and amount due. On an error this returns Nothing
    ''' after the message box.
    ''' </summary>
    Public Function selectInvoiceList(adate1 As Date, adate2 As Date) As ArrayList
        Dim command As New MySqlCommand()
        Dim vreader As MySqlDataReader
        Dim objinvoice As commodityinvoice

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceListbyInterval"
                    ' Both dates go through as Date values. Which rows fall inside the interval is
                    ' decided by the procedure.
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    vreader = .ExecuteReader
                    Dim vlist As New ArrayList
                    While vreader.Read
                        ' The invoice itself gets id 0 and Nothing in several slots. Only
                        ' amountdue and the nested project and client, with the client's id and
                        ' name, carry row data.
                        objinvoice = New commodityinvoice(0, Nothing,
                        New project(vreader("projectid"),,,, "New",,
                        New client(vreader("clientid"), vreader("clientname"))),, "", Nothing, vreader("amountdue"))
                        vlist.Add(objinvoice)
                    End While
                    vreader.Close()
                    Return vlist
                End With
            End If
        Catch ex As Exception
            ' The Catch has no Return, so execution continues past Finally to the Return Nothing
            ' below.
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Each list entry is a detail with id 0 that wraps a full invoice summary, with the currency
    ''' rate and symbol kept on a placeholder charge.
    ''' </summary>
    Public Function selectInvoiceListCurrency(adate1 As Date, adate2 As Date) As ArrayList
        Dim command As New MySqlCommand()
        Dim vreader As MySqlDataReader
        Dim objinvoicedetail As commodityinvoicedetail
        Dim objCurrency As charge
        Dim collection As ArrayList

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrency"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    vreader = .ExecuteReader
                    collection = New ArrayList
                    While vreader.Read
                        ' The supplementary column only selects a label: a null gives "Invoice",
                        ' and any non-null value, even 0, gives "Supplementary". Only this
                        ' overload passes WithholdingTax as the last invoice argument, so the
                        ' client and pending overloads leave that parameter at its optional
                        ' default.
                        objinvoicedetail = New commodityinvoicedetail(0,,,, New commodityinvoice(vreader("invoiceid"), vreader("invoiceamount"),
                        New project(vreader("projectid"), , , vreader("jobNumber"), "New", ,
                        New client(vreader("clientid"), vreader("clientname"))), Nothing, vreader("invoicenumber"), vreader("invoicedate"), vreader("notes"), vreader("invoicestatus"), vreader("totalamountpaid"), vreader("amountdue"), IIf(vreader("supplementary") Is DBNull.Value, "Invoice", "Supplementary"),,, Nothing, Nothing,, vreader("WithholdingTax")),
                        New charge(0,,, 0,, New freightcurrency(0,, vreader("currencyrate"), vreader("Currencysymbol"))
                        ))
                        collection.Add(objinvoicedetail)
                    End While
                    vreader.Close()
                    Return collection
                End With
            End If
        Catch ex As Exception
            ' An error falls through to Return Nothing after the message box, as does a failed
            ' connect() without one.
            MsgBox(ex.Message)
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as the interval overload, with the list narrowed to one client.
    ''' </summary>
    Public Function selectInvoiceListCurrency(adate1 As Date, adate2 As Date, vClientID As Integer) As ArrayList
        Dim command As New MySqlCommand()
        Dim vreader As MySqlDataReader
        Dim objinvoicedetail As commodityinvoicedetail
        Dim objCurrency As charge
        Dim collection As ArrayList

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrencyClient"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    ' pClientID narrows the interval result. The row mapping matches the interval
                    ' overload except that WithholdingTax is not read.
                    .Parameters.AddWithValue("pClientID", vClientID)
                    vreader = .ExecuteReader
                    collection = New ArrayList
                    While vreader.Read
                        objinvoicedetail = New commodityinvoicedetail(0,,,, New commodityinvoice(vreader("invoiceid"), vreader("invoiceamount"),
                        New project(vreader("projectid"), , , vreader("jobNumber"), "New", ,
                        New client(vreader("clientid"), vreader("clientname"))), Nothing, vreader("invoicenumber"), vreader("invoicedate"), vreader("notes"), vreader("invoicestatus"), vreader("totalamountpaid"), vreader("amountdue"), IIf(vreader("supplementary") Is DBNull.Value, "Invoice", "Supplementary"),,, Nothing, Nothing),
                        New charge(0,,, 0,, New freightcurrency(0,, vreader("currencyrate"), vreader("Currencysymbol"))
                        ))
                        collection.Add(objinvoicedetail)
                    End While
                    vreader.Close()
                    Return collection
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
    ''' Takes no dates; the procedure decides which invoices count as pending.
    ''' </summary>
    Public Function selectInvoiceListCurrency() As ArrayList
        Dim command As New MySqlCommand()
        Dim vreader As MySqlDataReader
        Dim objinvoicedetail As commodityinvoicedetail
        Dim objCurrency As charge
        Dim collection As ArrayList

        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesPending"
                    vreader = .ExecuteReader
                    collection = New ArrayList
                    While vreader.Read
                        ' The mapping is the same as in the client overload, including the
                        ' "Invoice" or "Supplementary" label, with WithholdingTax left unread.
                        objinvoicedetail = New commodityinvoicedetail(0,,,, New commodityinvoice(vreader("invoiceid"), vreader("invoiceamount"),
                        New project(vreader("projectid"), , , vreader("jobNumber"), "New", ,
                        New client(vreader("clientid"), vreader("clientname"))), Nothing, vreader("invoicenumber"), vreader("invoicedate"), vreader("notes"), vreader("invoicestatus"), vreader("totalamountpaid"), vreader("amountdue"), IIf(vreader("supplementary") Is DBNull.Value, "Invoice", "Supplementary"),,, Nothing, Nothing),
                        New charge(0,,, 0,, New freightcurrency(0,, vreader("currencyrate"), vreader("Currencysymbol"))
                        ))
                        collection.Add(objinvoicedetail)
                    End While
                    vreader.Close()
                    Return collection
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
    ''' Returns 1 on success and 0 on an error. The return type is Integer, not Boolean like the add
    ''' methods.
    ''' </summary>
    Public Function deleteinvoicedetail() As Integer
        Dim command As New MySqlCommand()
        Try
            ' When connect() returns False, the function ends without a Return and yields
            ' Integer's default 0. That is the same value as an error, but no message is shown.
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteinvoicedetail"
                    ' Only the detail id is sent, so invoice and mycharge need not be set before
                    ' deleting.
                    .Parameters.AddWithValue("pinvoicedetailid", invoicedetailid)
                    ' The deleted-row count is ignored, so 1 comes back even when no row had this
                    ' id, for example for a detail whose id is still 0.
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Unlike the other methods, this message box uses the exclamation style with an empty
            ' title.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
    End Function

End Class
