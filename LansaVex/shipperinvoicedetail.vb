' Moves shipper invoice detail lines and shipper invoice summaries between objects and a MySQL
' database. Each method calls connect(), attaches the shared _cn connection to a new MySqlCommand,
' runs a stored procedure (or, for the search, an SQL text built here), turns each result row into
' new objects, and closes the connection in its Finally block. The instance methods read the
' current object's mycharge, invoice and shipperinvoicedetailid properties as their inputs, so
' those must be set before the call. Errors are shown to the user in a message box and reported as
' False, 0 or Nothing instead of being thrown.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable>
Public Class shipperinvoicedetail
    Private _shipperinvoicedetailid As Integer
    Private _chargeamount As Decimal
    Private _chargetax As Decimal
    ''' <summary>
    ''' Stored as given by the constructor or setter; nothing in this class adds chargeamount and
    ''' chargetax to produce it.
    ''' </summary>
    Private _totalCharge As Decimal
    ''' <summary>
    ''' Only its shipperinvoiceid is read here, as the invoice key for inserts and for the
    ''' per-invoice select.
    ''' </summary>
    Private _invoice As shipperinvoice
    Private _charge As charge
    Public Property shipperinvoicedetailid As Integer
        Get
            Return _shipperinvoicedetailid
        End Get
        Set(value As Integer)
            _shipperinvoicedetailid = value
        End Set
    End Property
    Public Property mycharge As charge
        Get
            Return _charge
        End Get
        Set(value As charge)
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
    ''' Declared without a type, so the property is Object; a value set here is converted to Decimal
    ''' when stored in _totalCharge, and a value that cannot convert throws at that point.
    ''' </summary>
    Public Property totalCharge
        Get
            Return _totalCharge
        End Get
        Set(value)
            _totalCharge = value
        End Set
    End Property
    Public Property invoice As shipperinvoice
        Get
            Return _invoice
        End Get
        Set(value As shipperinvoice)
            _invoice = value
        End Set
    End Property
    ''' <summary>
    ''' Quantity of the line, filled only by selectshippershipperinvoicedetail().
    ''' </summary>
    Public Property Qty As Integer
    ''' <summary>
    ''' Every argument is optional, so the methods below can build partial lines such as New
    ''' shipperinvoicedetail(0, x, 0, 0), which leaves invoice and mycharge as Nothing.
    ''' </summary>
    Public Sub New(Optional pshipperinvoicedetailid As Integer = 0, Optional pchargeamount As Decimal = 0, Optional pchargetax As Decimal = 0, Optional ptotalCharge As Decimal = 0, Optional pinvoice As shipperinvoice = Nothing, Optional pcharge As charge = Nothing)
        _shipperinvoicedetailid = pshipperinvoicedetailid
        _chargeamount = pchargeamount
        _chargetax = pchargetax
        _totalCharge = ptotalCharge
        _invoice = pinvoice
        _charge = pcharge
    End Sub

    ''' <summary>
    ''' Add new ShippershipperinvoiceDetail in the database
    ''' </summary>
    ''' <returns>Boolean</returns>
    Public Function addshippershipperinvoicedetail() As Boolean
        Dim cnfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand


        Try
            ' When connect() returns False, nothing is sent and the function ends without a
            ' Return, which yields the Boolean default False.
            If connect() Then


                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    ' Only the charge id and type, amount, tax and invoice id are sent;
                    ' shipperinvoicedetailid and totalCharge are not passed to the procedure.
                    .CommandText = "addshippershipperinvoicedetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)

                    .Parameters.AddWithValue("pinvoiceid", invoice.shipperinvoiceid)
                    .ExecuteNonQuery()
                    cmd.Dispose()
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
        cmd.Cancel()
    End Function


    ''' <summary>
    ''' Add new Shipper Invoice detail in the database
    ''' </summary>
    ''' <param name="Qty"></param>
    ''' <returns>Boolean</returns>
    Public Function addshippershipperinvoicedetail(Qty As Integer) As Boolean
        Dim cnfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Dim cmd As New MySqlCommand


        Try
            If connect() Then


                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    ' Unlike the parameterless overload, this calls a different procedure and also
                    ' sends the charge's chargeRate and the quantity.
                    .CommandText = "addshipperinvoicedetailCurrency"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)

                    .Parameters.AddWithValue("pinvoiceid", invoice.shipperinvoiceid)
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    .Parameters.AddWithValue("pQty", Qty)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' select ShipperInvoice rows Matching Search Criteria
    ''' </summary>
    ''' <param name="sql"></param>
    ''' <returns> ArrayList</returns>
    ''' 
    Public Function searchshipperinvoice(sql As String) As ArrayList

        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim wherec As String = ""
                    Dim orc As String = ""
                    Dim wherecondition As String = ""
                    ' These names are placed into the SQL text as written, so each one must be a
                    ' column that the shipperinvoices query can resolve.
                    Dim searchfields() As String = {"shipperinvoicechargedescription", "shipperinvoiceoceanmaster.oceanmasterid", "shipperinvoicefax"}
                    ' Empty words from repeated spaces are dropped. Only empty input yields an
                    ' empty word, which becomes the pattern "%%" and matches every non-null value.
                    Dim search() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramindex As Integer = 0

                    ' Each word gets its own parameter, so user text never enters the SQL string
                    ' itself. Example: "ab cd" gives ((shipperinvoicechargedescription like
                    ' @search0 or shipperinvoiceoceanmaster.oceanmasterid like @search0 or
                    ' shipperinvoicefax like @search0) or (... like @search1 ...)), with @search0
                    ' = "%ab%" and @search1 = "%cd%".
                    For Each searchitem As String In search
                        wherecondition += wherec
                        orc = ""
                        For Each sfield As String In searchfields
                            wherecondition += orc
                            wherecondition = wherecondition + sfield + " like @search" & paramindex
                            orc = " or "
                        Next
                        .Parameters.AddWithValue("@search" & paramindex, "%" + searchitem + "%")
                        paramindex += 1
                        ' Set only after the first word, so the first group is not preceded by a
                        ' separator. The opening "((" and closing "))" added below complete the
                        ' first and last groups.
                        wherec = ") or ("
                    Next
                    wherecondition = "select * from shipperinvoices where ((" + wherecondition + "))"

                    .CommandText = wherecondition
                    .CommandType = CommandType.Text
                    Dim myshipperinvoices As New ArrayList
                    reader = .ExecuteReader()
                    Dim ashipperinvoice As shipperinvoice
                    While reader.Read
                        ' Null shipping agent id and tax values are replaced by a single space
                        ' before the constructor is called; the other columns are passed as read.
                        ashipperinvoice = New shipperinvoice(reader("shipperinvoicedetailid"), reader("shipperinvoicechargedescription"), reader("shipperinvoiceamount"), reader("shipperinvoiceoceanmaster.oceanmasterid"), IIf(reader("shipperinvoiceshippingagentid") Is DBNull.Value, " ", reader("shipperinvoiceshippingagentid")), IIf(reader("shipperinvoicetax") Is DBNull.Value, " ", reader("shipperinvoicetax")), reader("shipperinvoicechargetype"))
                        myshipperinvoices.Add(ashipperinvoice)
                    End While
                    reader.Close()

                    ' The reader is closed before returning; the connection itself is closed by
                    ' the Finally block.
                    Return myshipperinvoices
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' select  the shippershipperinvoicedetail table
    ''' </summary>
    ''' <returns> ArrayList List of shippershipperinvoicedetail</returns>
    Public Function selectshippershipperinvoicedetail() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then

                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectshipperinvoicedetails"
                    .Parameters.AddWithValue("pinvoiceid", invoice.shipperinvoiceid)
                    reader = .ExecuteReader

                    Dim listshipperinvoicedetail As New ArrayList
                    Dim myshipperinvoicedetail As shipperinvoicedetail
                    While reader.Read
                        ' The invoice is rebuilt from its id alone, and the charge carries only
                        ' id, name, type, taxable and the line's rate; the line's quantity is in Qty.
                        myshipperinvoicedetail = New shipperinvoicedetail(reader("shipperinvoicedetailid"), reader("chargeamount"), reader("chargetax"), reader("totalcharge"), New shipperinvoice(reader("invoiceid")), New charge(reader("chargeid"), reader("chargename"), reader("chargetype"), reader("taxable"), reader("ChargeRate")))
                        ' Each row's quantity is copied through the property, because the
                        ' constructor has no quantity argument.
                        myshipperinvoicedetail.Qty = reader("Qty")
                        listshipperinvoicedetail.Add(myshipperinvoicedetail)
                    End While
                    reader.Close()


                    Return listshipperinvoicedetail

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' select  the shippershipperinvoicedetail table by shipping agent id and House id
    ''' </summary>
    ''' <returns> ArrayList List of shippershipperinvoicedetail</returns>
    Public Function selectshippershipperinvoicedetail(vshippingagentid As Integer, vhouseid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then

                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectshipperinvoicedetailsbyshippingagent"
                    .Parameters.AddWithValue("pshippingagentid", vshippingagentid)
                    .Parameters.AddWithValue("phouseid", vhouseid)


                    reader = .ExecuteReader

                    Dim listshipperinvoicedetail As New ArrayList
                    Dim myshipperinvoicedetail As shipperinvoicedetail
                    While reader.Read
                        ' The charge is built without a rate, and Qty is not read, so it stays at
                        ' the Integer default 0 on each line returned here.
                        myshipperinvoicedetail = New shipperinvoicedetail(reader("shipperinvoicedetailid"), reader("chargeamount"), reader("chargetax"), reader("totalcharge"), New shipperinvoice(reader("invoiceid")), New charge(reader("chargeid"), reader("chargename"), reader("chargetype"), reader("taxable")))
                        listshipperinvoicedetail.Add(myshipperinvoicedetail)
                    End While
                    reader.Close()


                    Return listshipperinvoicedetail

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' select  the packageinvoice table 
    ''' </summary>
    ''' <returns> ArrayList List of shipperinvoices</returns>
    Public Function selectpackageshipperinvoice() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then

                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectpackageshipperinvoice"

                    reader = .ExecuteReader

                    Dim listshipperinvoice As New ArrayList
                    Dim myshipperinvoice As shipperinvoice
                    While reader.Read
                        ' Unlike searchshipperinvoice, no column is checked for DBNull before it
                        ' is passed to the constructor.
                        myshipperinvoice = New shipperinvoice(reader("shipperinvoicedetailid"), reader("chargedescription"), reader("chargeamount"), reader("oceanmaster.oceanmasterid"), reader("shippingagentid"), reader("chargetax"), reader("chargetype"))
                        listshipperinvoice.Add(myshipperinvoice)
                    End While
                    reader.Close()


                    Return listshipperinvoice

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' select  the shipperinvoice table
    ''' </summary>
    ''' <returns> ArrayList List of shipperinvoices</returns>
    Public Function selectshipperinvoice(sid As Integer, ohid As Integer, invtype As Char) As ArrayList

        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then

                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectshipperinvoice"

                    .Parameters.AddWithValue("poceanmasterid", ohid)
                    .Parameters.AddWithValue("pshippingagentid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim listshipperinvoice As New ArrayList
                    reader = .ExecuteReader

                    Dim myshipperinvoice As shipperinvoice
                    While reader.Read
                        ' The ocean master and shipping agent are rebuilt from their ids alone.
                        myshipperinvoice = New shipperinvoice(reader("shipperinvoicedetailid"), reader("chargeamount"), New OceanMaster(reader("oceanmasterid")), New shippingagent(reader("shippingagentid")), reader("chargetax"), reader("totalamount"))
                        listshipperinvoice.Add(myshipperinvoice)
                    End While
                    reader.Close()


                    Return listshipperinvoice

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Returns one detail line whose chargeamount holds the shipping agent expenses for the given
    ''' master id; all its other amounts are 0.
    ''' </summary>
    Public Function selectshippingagentexpensesinvoice(pmasterid As Integer) As shipperinvoicedetail
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then

                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectshippingagentexpensesinvoice"

                    .Parameters.AddWithValue("pmasterid", pmasterid)

                    Dim listshipperinvoice As New ArrayList
                    reader = .ExecuteReader

                    ' Starts at all zeros, so an empty result still returns a line with
                    ' chargeamount 0 instead of Nothing.
                    Dim expensesinvoice As New shipperinvoicedetail(0, 0, 0, 0)
                    ' Each row replaces the previous object, so with several rows only the last
                    ' row's value is kept. Example: rows 10 and 25 give chargeamount 25; a null
                    ' value gives 0.
                    While reader.Read
                        expensesinvoice = New shipperinvoicedetail(0, IIf(reader("shippingagentexpenses") Is DBNull.Value, 0, reader("shippingagentexpenses")), 0, 0)

                    End While
                    reader.Close()


                    Return expensesinvoice

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists invoices in the date interval as shipperinvoice objects. Only the ocean master id, the
    ''' shipping agent id and name, and amountdue come from the row.
    ''' </summary>
    Public Function selectInvoiceList(adate1 As Date, adate2 As Date) As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceListbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    reader = .ExecuteReader
                    Dim sipmpperinvoices As New ArrayList
                    Dim simpleInvoice As shipperinvoice
                    While reader.Read()
                        ' amountdue is passed as the last constructor argument; every other
                        ' argument is a fixed zero, empty string or Nothing.
                        simpleInvoice = New shipperinvoice(0, 0, New OceanMaster(reader("oceanmasterid")), New shippingagent(reader("shippingagentid"), reader("shippingagentname")), Nothing, "", Nothing, "", "", 0, reader("amountdue"))
                        sipmpperinvoices.Add(simpleInvoice)
                    End While
                    reader.Close()

                    Return sipmpperinvoices
                End With
            End If
        Catch ex As Exception
            ' No Return here, so after an error the function continues past the Try block to
            ' Return Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Like selectInvoiceList, but each row becomes a detail line that wraps a fully read invoice
    ''' and a charge used only to carry the invoice's currency rate and symbol.
    ''' </summary>
    Public Function selectInvoiceListCurrency(adate1 As Date, adate2 As Date) As ArrayList

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "selectShipperInvoicesbyInterval"

                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim ashipperinvoicedetail As shipperinvoicedetail
                    Dim myshipperinvoices As New ArrayList
                    While reader.Read()
                        ' supplementary decides the label. DBNull gives "Invoice", and any
                        ' non-null value, even 0 or an empty string, gives "Supplementary". The
                        ' charge's only row data is the freightcurrency built from currencyrate
                        ' and Currencysymbol.
                        ashipperinvoicedetail = New shipperinvoicedetail(0, 0, 0, 0, New shipperinvoice(reader("invoiceid"), reader("invoiceamount"), New OceanMaster(reader("oceanmasterid"), Nothing, "", 0, reader("billoflading")), New shippingagent(reader("shippingagentid"), reader("shippingagentname")), Nothing, reader("invoicenumber"), reader("invoicedate"), reader("notes"), reader("invoicestatus"), reader("totalamountpaid"), reader("amountdue"), IIf(reader("supplementary") Is DBNull.Value, "Invoice", "Supplementary")), New charge(0, "", "", 0, 0, New freightcurrency(0, "", reader("currencyrate"), reader("Currencysymbol"))))
                        myshipperinvoices.Add(ashipperinvoicedetail)

                    End While
                    reader.Close()

                    Return myshipperinvoices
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
    ''' delete the current shippershipperinvoicedetail
    ''' </summary>
    ''' <returns>Integer</returns>
    Public Function deleteshipperinvoice() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshipperinvoice"
                    .Parameters.AddWithValue("pshipperinvoicedetailid", shipperinvoicedetailid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If

        Catch ex As Exception
            ' The exclamation style with an OK button only marks this as a warning; the caller
            ' still receives 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function


End Class
