' Represents one expense line charged against a master expense invoice and moves it to and from
' MySQL through stored procedures. Each data method calls connect(), builds a MySqlCommand on the
' shared _cn connection with named parameters, and closes that connection and disposes the command
' in Finally. The insert and lookup methods read the charge, invoice and recipient objects held in
' this instance, so those must be assigned, usually through the constructor, before they are
' called. The select methods rebuild results as lightweight objects filled only with the columns
' each procedure returns. Every other constructor argument is padded with Nothing, empty strings
' or fixed values. Failures are shown in a message box and turned into a Nothing, False or 0
' result rather than rethrown.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System
Imports System.Globalization
<Serializable()>
Public Class masterexpensesdetail

    ''' <summary>
    ''' Key of the detail row. deletemasterexpenses sends it as pmasterexpensesdetailid, and the
    ''' select methods fill it from the row's id column.
    ''' </summary>
    Private _masterexpensesdetailid As Integer
    ''' <summary>
    ''' Amount of this expense line, sent as pchargeamount by both insert overloads.
    ''' </summary>
    Private _masterchargeamount As Decimal
    ''' <summary>
    ''' Parent master expense invoice. Its masterexpenseid becomes pinvoiceid, and
    ''' CheckMasterExpenseEntry reaches through its oceanmaster for the master id.
    ''' </summary>
    Private _invoice As masterexpenses
    ''' <summary>
    ''' Charge this line bills. Both insert overloads and CheckMasterExpenseEntry dereference it, so
    ''' it must not be Nothing when they run.
    ''' </summary>
    Private _charge As charge
    Private _expenseDate As Date
    Private _description As String

    ''' <summary>
    ''' Employee the expense is paid to. Both insert overloads read its employeeid, while every
    ''' select method leaves it Nothing.
    ''' </summary>
    Private _recipient As employee
    Property Recipient() As employee
        Get
            Return _recipient
        End Get
        Set(ByVal value As employee)
            _recipient = value
        End Set
    End Property


    ''' <summary>
    ''' Stored and returned upper-cased. The setter calls ToUpper on the incoming value, so it needs
    ''' a non-Nothing string. The getter likewise relies on the field having been set through this
    ''' setter, which the constructor always does.
    ''' </summary>
    Property Description() As String
        Get
            Return _description.ToUpper()
        End Get
        Set(ByVal value As String)
            _description = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' Sent as pDate by both insert overloads. The select methods never pass a date, so instances
    ''' they build hold Date.MinValue here.
    ''' </summary>
    Property ExpenseDate() As Date

        Get
            Return _expenseDate
        End Get
        Set(ByVal value As Date)
            _expenseDate = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional. An omitted Integer or Decimal becomes 0 and an omitted Date
    ''' becomes Date.MinValue (1/1/0001), so a default-built instance has id 0 and no invoice,
    ''' charge or recipient. Id, amount, invoice and charge go straight into their fields.
    ''' Recipient, description and date go through their properties, so the description is
    ''' upper-cased on the way in.
    ''' </summary>
    Public Sub New(Optional ByVal pmasterexpensesdetailid As Integer = Nothing, Optional ByVal pmasterchargeamount As Decimal = Nothing, Optional ByVal pinvoice As masterexpenses = Nothing, Optional ByVal pcharge As charge = Nothing, Optional ByVal pRecipient As employee = Nothing, Optional ByVal pDescription As String = "", Optional ByVal pexpenseDate As Date = Nothing)

        _masterexpensesdetailid = pmasterexpensesdetailid
        _masterchargeamount = pmasterchargeamount

        _invoice = pinvoice
        _charge = pcharge
        Me.Recipient = pRecipient
        ' Omitting pDescription gives the empty-string default and works. Explicitly passing
        ' Nothing instead makes the Description setter throw.
        Me.Description = pDescription
        Me.ExpenseDate = pexpenseDate

    End Sub

    Public Property masterexpensesdetailid() As Integer
        Get
            Return _masterexpensesdetailid
        End Get
        Set(ByVal value As Integer)
            _masterexpensesdetailid = value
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

    Public Property masterchargeamount() As Decimal

        Get
            Return _masterchargeamount
        End Get
        Set(ByVal value As Decimal)
            _masterchargeamount = value
        End Set
    End Property

    Public Property invoice() As masterexpenses

        Get
            Return _invoice
        End Get
        Set(ByVal value As masterexpenses)
            _invoice = value
        End Set
    End Property

    ''' <summary>
    ''' Inserts this line through the addmasterexpensesdetail procedure. It combines the charge,
    ''' amount, invoice and recipient held by this instance with the house, user, invoice date, bill
    ''' of lading and invoice number passed in. Returns True once the procedure has run, and False
    ''' after an exception has been shown. It also yields False, through Return Nothing on a
    ''' Boolean, when connect() reports no connection.
    ''' </summary>
    Public Function addmasterexpensesdetail(ByVal hseid As Integer, ByVal usid As Integer, ByVal ivdate As Date, ByVal bl As String, ByVal ivN As String) As Boolean

        Dim myculture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim add_invoice As MySqlCommand = New MySqlCommand
        Try

            ' No command is built or run unless connect() returns True; only then is _cn attached
            ' to the command.
            If connect() Then


                With add_invoice
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmasterexpensesdetail"
                    ' The names given to AddWithValue must match the procedure's parameter names.
                    ' The charge and invoice objects are dereferenced here, so either being
                    ' Nothing lands in the Catch branch.
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pchargeamount", Me.masterchargeamount)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.masterexpenseid)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("puserid", usid)
                    .Parameters.AddWithValue("pinvoiceDate", ivdate)
                    .Parameters.AddWithValue("pBL", bl)
                    .Parameters.AddWithValue("pinvoicenumber", ivN)
                    ' Recipient is dereferenced here, so an instance whose recipient was never set
                    ' ends in the Catch branch with a message box and False.
                    .Parameters.AddWithValue("pRecipientID", Me.Recipient.employeeid)
                    .Parameters.AddWithValue("pDescription", Me.Description)
                    .Parameters.AddWithValue("pDate", Me.ExpenseDate)
                    .ExecuteNonQuery()
                    ' Returning from inside the Try still runs Finally, so the connection is
                    ' closed before the caller sees True.
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally

            ' The connection is closed only when it was attached, which happens only after
            ' connect() succeeded.
            If add_invoice.Connection IsNot Nothing Then add_invoice.Connection.Close()

            add_invoice.Dispose()

        End Try

        add_invoice.Cancel()
        ' Reached only when connect() returned False. Nothing converts to False for this Boolean
        ' function.
        Return Nothing

    End Function
    ''' <summary>
    ''' Inserts through addmasterexpensesdetailQty instead. It sends the same fields as the shorter
    ''' overload, plus the quantity and cost price of the charge's Inventory, the QtyCharge flag and
    ''' the exchange rate. mycharge.Inventory must therefore be set, as well as the charge, invoice
    ''' and recipient. A missing one raises an exception that is shown and turns into False.
    ''' </summary>
    Public Function addmasterexpensesdetail(ByVal hseid As Integer, ByVal usid As Integer, ByVal ivdate As Date, ByVal bl As String, ByVal ivN As String, ByVal QtyCharge As Boolean, ByVal ExchRate As Decimal) As Boolean

        Dim myculture As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim add_invoice As MySqlCommand = New MySqlCommand
        Try

            If connect() Then


                With add_invoice
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmasterexpensesdetailQty"
                    .Parameters.AddWithValue("pchargeid", Me.mycharge.chargeid)
                    .Parameters.AddWithValue("pchargeamount", Me.masterchargeamount)
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.masterexpenseid)
                    .Parameters.AddWithValue("phseid", hseid)
                    .Parameters.AddWithValue("puserid", usid)
                    .Parameters.AddWithValue("pinvoiceDate", ivdate)
                    .Parameters.AddWithValue("pBL", bl)
                    .Parameters.AddWithValue("pinvoicenumber", ivN)
                    .Parameters.AddWithValue("pRecipientID", Me.Recipient.employeeid)
                    .Parameters.AddWithValue("pDescription", Me.Description)
                    .Parameters.AddWithValue("pDate", Me.ExpenseDate)
                    ' Quantity and rate come from the inventory object attached to the charge, not
                    ' from arguments, so they reflect whatever the caller loaded into it.
                    .Parameters.AddWithValue("pQty", Me.mycharge.Inventory.Qty)
                    .Parameters.AddWithValue("pRate", Me.mycharge.Inventory.CostPrice)
                    .Parameters.AddWithValue("pQtyCharge", QtyCharge)
                    .Parameters.AddWithValue("pExchRate", ExchRate)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally

            If add_invoice.Connection IsNot Nothing Then add_invoice.Connection.Close()

            add_invoice.Dispose()

        End Try

        add_invoice.Cancel()
        ' Same fallthrough as the other overload: when no connection was made the result is False.
        Return Nothing

    End Function
    ''' <summary>
    ''' Lists the detail lines of the invoice held in this instance, passing its masterexpenseid to
    ''' selectmasterexpensesdetails. Each row becomes a detail with its id and amount, and a
    ''' masterexpenses stub with the invoice id and a zero amount. That stub wraps an OceanMaster
    ''' stub holding only the master id. The charge stub holds only its id and name, and the
    ''' recipient stays Nothing. Returns Nothing on failure or no connection, or an empty ArrayList
    ''' when no rows match.
    ''' </summary>
    Public Function selectmasterexpensesdetail() As System.Collections.ArrayList

        Dim sp_result As MySqlDataReader
        Dim sp_select As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With sp_select
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesdetails"
                    .Parameters.AddWithValue("pinvoiceid", Me.invoice.masterexpenseid)
                    ' The reader is consumed completely before the connection is closed in
                    ' Finally.
                    sp_result = .ExecuteReader()
                    Dim aryresult As New ArrayList
                    While sp_result.Read

                        ' Column values arrive as Object and are converted implicitly to the
                        ' constructor's parameter types. A DBNull in an id or amount column fails
                        ' that conversion and sends the whole call to the Catch branch, discarding
                        ' rows already read.
                        aryresult.Add(
                            New masterexpensesdetail _
                            (
                            sp_result.Item("masterinvoicedetailid"),
                            sp_result.Item("masterchargeamount"),
                            New masterexpenses _
                            (
                            sp_result.Item("masterinvoiceid"),
                            0,
                            New OceanMaster _
                            (
                            sp_result.Item("masterid"),
                            Nothing,
                            "",
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "Expected",
                            Nothing,
                            Nothing,
                            "",
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            "",
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            7
                            ),
                            Nothing,
                            "",
                            Nothing,
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing
                            ),
                            New charge _
                            (
                            sp_result.Item("masterchargeid"),
                            sp_result.Item("chargename"),
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            Nothing,
                            Nothing
                            ),
                            Nothing
                            )
                            )

                    End While
                    ' Closing the reader before returning releases the connection for the Close in
                    ' Finally.
                    sp_result.Close()
                    Return aryresult

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs on every path, including the Return of the list inside the Try, so the
            ' connection is closed after each call.
            If sp_select.Connection IsNot Nothing Then sp_select.Connection.Close()
            sp_select.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Asks checkMasterExpenseEntry about this instance's charge id paired with its invoice's ocean
    ''' master id, and returns the mExpenses column. With several rows the last one read wins. With
    ''' no rows, on failure, or with no connection the result is 0, so a caller cannot tell an error
    ''' from a zero count.
    ''' </summary>
    Public Function CheckMasterExpenseEntry() As Integer

        Dim sp_result As MySqlDataReader
        Dim sp_select As MySqlCommand = New MySqlCommand
        Dim result As Integer
        Try
            If connect() Then
                With sp_select
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkMasterExpenseEntry"
                    .Parameters.AddWithValue("pChargeID", Me.mycharge.chargeid)
                    ' Needs invoice and its oceanmaster both set; a Nothing anywhere in that chain
                    ' is caught and yields 0.
                    .Parameters.AddWithValue("pMasterID", Me.invoice.oceanmaster.oceanmasterid)
                    sp_result = .ExecuteReader()
                    While sp_result.Read
                        result = sp_result.Item("mExpenses")
                    End While
                    sp_result.Close()
                    Return result

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sp_select.Connection IsNot Nothing Then sp_select.Connection.Close()
            sp_select.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload that lists detail lines for a client and house rather than for one invoice, through
    ''' selectmasterexpensesdetailsbyclient. Unlike the parameterless version, its masterexpenses
    ''' stub carries only the invoice id, with no ocean master. Its charge also gets its type and
    ''' taxable flag from the row. The same Nothing and empty-list results apply.
    ''' </summary>
    Public Function selectmasterexpensesdetail(ByVal vclientid As Integer, ByVal vhouseid As Integer) As System.Collections.ArrayList

        Dim sp_result As MySqlDataReader
        Dim sp_select As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With sp_select
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesdetailsbyclient"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("phouseid", vhouseid)
                    sp_result = .ExecuteReader()
                    Dim aryresult As New ArrayList
                    While sp_result.Read

                        ' The id columns read here (masterexpensesdetailid, invoiceid, chargeid)
                        ' differ in name from those read by the parameterless overload, following
                        ' this procedure's result set.
                        aryresult.Add(
                            New masterexpensesdetail _
                            (
                            sp_result.Item("masterexpensesdetailid"),
                            sp_result.Item("masterchargeamount"),
                            New masterexpenses _
                            (
                            sp_result.Item("invoiceid"),
                            0,
                            Nothing,
                            Nothing,
                            "",
                            Nothing,
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing
                            ),
                            New charge(sp_result.Item("chargeid"),
                            sp_result.Item("chargename"),
                            sp_result.Item("chargetype"),
                            sp_result.Item("taxable"),
                            0,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            Nothing,
                            Nothing
                            ),
                            Nothing
                            )
                            )

                    End While
                    sp_result.Close()

                    Return aryresult

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sp_select.Connection IsNot Nothing Then sp_select.Connection.Close()
            sp_select.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns masterexpenses objects rather than detail lines, one per row of
    ''' selectpackagemasterexpenses, which takes no parameters. Each is built positionally from the
    ''' detail id, charge description, amount, house id, client id, charge tax and charge type
    ''' columns. The remaining constructor arguments are left empty.
    ''' </summary>
    Public Function selectpackagemasterexpenses() As System.Collections.ArrayList

        Dim sp_result As MySqlDataReader
        Dim sp_select As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With sp_select
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagemasterexpenses"
                    sp_result = .ExecuteReader()
                    Dim aryresult As New ArrayList
                    While sp_result.Read

                        ' The house id is read under the table-qualified label
                        ' norrarix.norrarixid, so the result set must expose a column with exactly
                        ' that name or the lookup throws and the call returns Nothing.
                        aryresult.Add(
                            New masterexpenses _
                            (
                            sp_result.Item("masterexpensesdetailid"),
                            sp_result.Item("chargedescription"),
                            sp_result.Item("masterchargeamount"),
                            sp_result.Item("norrarix.norrarixid"),
                            sp_result.Item("clientid"),
                            sp_result.Item("chargetax"),
                            sp_result.Item("chargetype"),
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing
                            )
                            )

                    End While
                    sp_result.Close()
                    Return aryresult

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sp_select.Connection IsNot Nothing Then sp_select.Connection.Close()
            sp_select.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists expense lines for the date range passed to selectmasterexpensesList as pdatefrom and
    ''' pdateto. Each detail's invoice stub carries the invoice amount, number, date, vendor type,
    ''' vendor and amount reimbursed. It also holds an OceanMaster stub with the bill of lading and
    ''' container number, and a norrarix stub with the house bill of lading. The charge stub has id
    ''' 0 and only a name.
    ''' </summary>
    Public Function selectMasterExpensesList(ByVal adate1 As Date, ByVal adate2 As Date) As System.Collections.ArrayList

        Dim sp_result As MySqlDataReader
        Dim sp_select As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With sp_select
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterexpensesList"
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    sp_result = .ExecuteReader()
                    Dim aryresult As New ArrayList
                    While sp_result.Read

                        ' The charge amount, invoice amount and amount reimbursed columns become 0
                        ' through IIf when NULL, so a row missing them still loads. The vendor is
                        ' a shippingline when vendortype is "s" and a shippingagent otherwise.
                        ' Because IIf evaluates both branches, both vendor objects are constructed
                        ' for every row and one is discarded.
                        aryresult.Add(
                            New masterexpensesdetail _
                            (
                            sp_result.Item("masterinvoicedetailid"),
                            IIf(sp_result.Item("masterchargeamount") Is DBNull.Value, 0, sp_result.Item("masterchargeamount")),
                            New masterexpenses _
                            (
                            sp_result.Item("masterexpenseid"),
                            IIf(sp_result.Item("masterinvoiceamount") Is DBNull.Value, 0, sp_result.Item("masterinvoiceamount")),
                            New OceanMaster _
                            (
                            sp_result.Item("masterid"),
                            Nothing,
                            "",
                            Nothing,
                            sp_result.Item("billoflading"),
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "Expected",
                            Nothing,
                            Nothing,
                            sp_result.Item("containernumber"),
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            "",
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            7
                            ),
                            Nothing,
                            sp_result.Item("masterinvoicenumber"),
                            sp_result.Item("masterinvoicedate"),
                            "",
                            sp_result.Item("vendortype"),
                            IIf(sp_result.Item("vendortype") = "s", New shippingline _
                            (
                            sp_result.Item("vendorid"),
                            "",
                            "",
                            "",
                            "",
                            "",
                            "",
                            "",
                            "",
                            "",
                            Nothing,
                            12,
                            Nothing
                            ),
                            New shippingagent _
                            (
                            sp_result.Item("vendorid"),
                            "",
                            "",
                            "",
                            "",
                            "",
                            "",
                            "",
                            ""
                            )
                            ),
                            Nothing,
                            "",
                            "",
                            IIf(sp_result.Item("amountreimbursed") Is DBNull.Value, 0, sp_result.Item("amountreimbursed")),
                            New norrarix _
                            (
                            0,
                            Nothing,
                            "",
                            Nothing,
                            sp_result.Item("HouseBillOfLading"),
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            False,
                            False,
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            True,
                            Nothing,
                            "",
                            Nothing,
                            1,
                            0,
                            0,
                            0,
                            0,
                            "",
                            "",
                            "",
                            False,
                            Nothing,
                            Nothing,
                            Nothing,
                            "PREPAID",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            "",
                            Nothing,
                            "",
                            "",
                            "",
                            "",
                            "",
                            Nothing
                            )
                            ),
                            New charge _
                            (
                            0,
                            sp_result.Item("chargename"),
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            "",
                            Nothing,
                            Nothing,
                            Nothing,
                            "",
                            Nothing,
                            Nothing
                            ),
                            Nothing
                            )
                            )

                    End While
                    sp_result.Close()

                    Return aryresult
                End With
            End If
        Catch ex As Exception
            ' This Catch has no Return, so after Finally a failure falls through to Return
            ' Nothing, as does a failed connect().
            MsgBox(ex.Message)

        Finally
            If sp_select.Connection IsNot Nothing Then sp_select.Connection.Close()
            sp_select.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the row whose id is held in masterexpensesdetailid through
    ''' deletemasterexpensesdetail. Returns 1 once the procedure has run, or 0 after a shown
    ''' exception. When connect() fails the function ends without a Return, which yields Integer's
    ''' default of 0. A default-built instance sends id 0.
    ''' </summary>
    Public Function deletemasterexpenses() As Integer
        Dim delete_masterexpenses As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With delete_masterexpenses
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletemasterexpensesdetail"
                    .Parameters.AddWithValue("pmasterexpensesdetailid", masterexpensesdetailid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If delete_masterexpenses.Connection IsNot Nothing Then delete_masterexpenses.Connection.Close()
            delete_masterexpenses.Dispose()
        End Try
    End Function

End Class
