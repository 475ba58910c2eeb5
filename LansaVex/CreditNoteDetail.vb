' Represents one line of a credit note (charge, amount, tax, levy, quantity, description and
' account links) and moves such lines, and some credit-note and invoice summaries, to and from a
' MySQL database. Each database method first calls connect() and proceeds only on True. It then
' points a new MySqlCommand at the shared _cn connection, mostly to run a stored procedure, and
' closes that connection in Finally. Write methods read their values from this instance's
' properties, so the caller must first fill mycharge, CreditNote and any other properties the
' chosen method reads. Read methods turn each result row into a new object inside an ArrayList.
' Any exception is shown in a message box and the caller gets Nothing, or False or 0 for Boolean
' and Integer results.
Imports System.Globalization
Imports MySql.Data.MySqlClient

<Serializable()>
Public Class CreditNoteDetail
    ''' <summary>
    ''' Database key of this line; EditCreditNoteDetail, deleteCreditNoteDetail and
    ''' addCreditNoteBreakDown use it to find the stored row, so it must be loaded before those
    ''' calls.
    ''' </summary>
    Dim _CreditNoteDetailid As Integer

    Dim _chargeamount As Decimal

    Dim _chargetax As Decimal
    Dim _chargeLevy As Decimal


    Dim _totalCharge As Decimal
    ''' <summary>
    ''' Backing field for the CreditNote property; every write method reads CreditNote.CreditNoteId
    ''' through it.
    ''' </summary>
    Dim _invoice As creditnote
    Dim _charge As charge
    ''' <summary>
    ''' Holds a quantity, but breakdown rows reuse it for a percentage: selectCreditNoteBreakDown
    ''' loads the Percentage column into it and addCreditNoteBreakDown sends it back as pPercentage.
    ''' </summary>
    Dim _qty As Decimal
    ''' <summary>
    ''' Account and AccountItem are used only by addcreditnotedetail, which needs both, and by the
    ''' invoice-detail read that fills them from credit account columns.
    ''' </summary>
    Public Property Account As account
    Public Property AccountItem As accountItem
    ''' <summary>
    ''' Filled from the TransactionNumber column by selectCreditNoteInvoiceDetails; no write method
    ''' in this class sends it.
    ''' </summary>
    Public Property TransactionNumber As Integer
    Dim _detailDescription As String

    Public Property DetailDescription() As String
        Get
            Return _detailDescription
        End Get
        Set(ByVal Value As String)
            _detailDescription = Value
        End Set
    End Property

    Public Property CreditNoteDetailid() As Integer
        Get
            Return _CreditNoteDetailid
        End Get
        Set(ByVal Value As Integer)
            _CreditNoteDetailid = Value
        End Set
    End Property

    Public Property mycharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal Value As charge)
            _charge = Value
        End Set
    End Property

    Public Property chargeamount() As Decimal
        Get
            Return _chargeamount
        End Get
        Set(ByVal Value As Decimal)
            _chargeamount = Value
        End Set
    End Property

    Public Property chargetax() As Decimal
        Get
            Return _chargetax
        End Get
        Set(ByVal Value As Decimal)
            _chargetax = Value
        End Set
    End Property

    ''' <summary>
    ''' Declared without a type, so the property is Object: the getter returns the Decimal boxed,
    ''' and the setter converts whatever it gets into the Decimal field, throwing if the value is
    ''' not numeric.
    ''' </summary>
    Public Property totalCharge
        Get
            Return _totalCharge
        End Get
        Set(ByVal Value)
            _totalCharge = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the _invoice field; the reads that rebuild lines from invoiceid columns set it to a
    ''' creditnote that holds only that id.
    ''' </summary>
    Public Property CreditNote() As creditnote
        Get
            Return _invoice
        End Get
        Set(ByVal Value As creditnote)
            _invoice = Value
        End Set
    End Property

    ''' <summary>
    ''' Inside methods that take a parameter named Qty, that name means the argument and not this
    ''' property.
    ''' </summary>
    Public Property Qty() As Decimal
        Get
            Return _qty
        End Get
        Set(ByVal Value As Decimal)
            _qty = Value
        End Set
    End Property

    Public Property ChargeLevy() As Decimal
        Get
            Return _chargeLevy
        End Get
        Set(ByVal value As Decimal)
            _chargeLevy = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so callers either skip positions with commas or use named
    ''' arguments. The positional order is id, amount, tax, total, credit note, charge, qty,
    ''' description, levy, account, account item, transaction number. For example, New
    ''' CreditNoteDetail(5, 100, 15) gives id 5, amount 100, tax 15 and zero or Nothing for the
    ''' rest. Because pCreditNoteDetailid is an Integer, its default of Nothing becomes 0.
    ''' </summary>
    Sub New(Optional pCreditNoteDetailid As Integer = Nothing, Optional pchargeamount As Decimal = 0, Optional pchargetax As Decimal = 0, Optional ptotalCharge As Decimal = 0, Optional pinvoice As creditnote = Nothing, Optional pcharge As charge = Nothing, Optional pQty As Decimal = 0, Optional pDetailDescription As String = "", Optional pChargeLevy As Decimal = 0, Optional pAccount As account = Nothing, Optional pAccountItem As accountItem = Nothing, Optional pTransNo As Integer = 0)
        _CreditNoteDetailid = pCreditNoteDetailid
        _chargeamount = pchargeamount
        _chargetax = pchargetax


        _totalCharge = ptotalCharge
        _invoice = pinvoice
        _charge = pcharge
        _qty = pQty
        Me.DetailDescription = pDetailDescription
        Me.ChargeLevy = pChargeLevy
        Me.Account = pAccount
        Me.AccountItem = pAccountItem
        Me.TransactionNumber = pTransNo
    End Sub

    ''' <summary>
    ''' Inserts this line with the charge id and type, description, amount and tax, tied to the
    ''' credit note's id. Both mycharge and CreditNote must be set, or the lookup throws, the
    ''' message box shows, and the function returns False.
    ''' </summary>
    Public Function addclientCreditNoteDetail() As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False, nothing is sent and control leaves the Try to the end
            ' of the function, whose implicit result for a Boolean function is False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientCreditNoteDetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)


                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    ' Return runs before Finally, so the shared connection is still closed after a
                    ' successful insert.
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Return Nothing in a Boolean function yields False, so callers see a plain False on
            ' any failure.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False; the function then ends with its default
        ' False.
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Uses the same stored procedure name as the parameterless overload but also sends the house
    ''' id, levy and the charge's tax table id. mycharge.taxTable must therefore be non-null as
    ''' well.
    ''' </summary>
    Public Function addclientCreditNoteDetail1(houseid As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientCreditNoteDetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("phouseid", houseid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", Me.ChargeLevy)

                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    ' Reads through two levels, mycharge then taxTable; a missing tax table throws
                    ' here and the method reports the error and returns False.
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Posts the line against a ledger account: it sends the account's type, id and name plus the
    ''' account item id, so Account and AccountItem must both be set beforehand. It sends no tax or
    ''' levy; the houseid argument is not used in any parameter.
    ''' </summary>
    Public Function addcreditnotedetail(houseid As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcreditnotedetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pAccountType", Me.Account.accountType)
                    .Parameters.AddWithValue("pAccountId", Me.Account.accountId)
                    .Parameters.AddWithValue("pAccountItemId", Me.AccountItem.AccountItemId)
                    .Parameters.AddWithValue("pAccountName", Me.Account.accountName)
                    .Parameters.AddWithValue("pCreditNoteId", Me.CreditNote.CreditNoteId)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pDetailDescription", Me.DetailDescription)


                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Saves one breakdown share of a detail line. The share amount comes from chargeamount and its
    ''' percentage from Qty, and CreditNoteDetailid links it to its parent line as pBillDetailID.
    ''' Load or set that id first, since a new instance carries 0.
    ''' </summary>
    Public Function addCreditNoteBreakDown() As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddCreditNoteBreakdown"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pInvoiceid", CreditNote.CreditNoteId)
                    ' Qty holds a percentage for breakdown rows, the same value that
                    ' selectCreditNoteBreakDown reads back from the Percentage column.
                    .Parameters.AddWithValue("pPercentage", Qty)

                    .Parameters.AddWithValue("pBillDetailID", Me.CreditNoteDetailid)


                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Overload for foreign-currency lines that calls addclientCreditNoteDetailCurrency. It also
    ''' sends the charge's rate, the house id and tax table id, and the quantity passed in. Because
    ''' the parameter is named Qty, pQty takes the argument and not this instance's Qty property.
    ''' </summary>
    Public Function addclientCreditNoteDetail(Qty As Decimal, hs As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientCreditNoteDetailCurrency"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetailDescription", DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pchargeLevy", ChargeLevy)

                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    .Parameters.AddWithValue("phouseid", hs)
                    ' This Qty is the method argument, which hides the property of the same name
                    ' within this method.
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function


    ''' <summary>
    ''' Warehouse variant of the currency insert. It adds the outgoing record id and item id passed
    ''' by the caller and leaves out the levy. Quantity again comes from the argument, not the
    ''' property.
    ''' </summary>
    Public Function AddclientCreditNoteDetailWarehouse(Qty As Decimal, hs As Integer, vItemID As Integer, vOutgoingID As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddClientCreditNoteDetailWarehouse"

                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pDetaildescription", DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)

                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    .Parameters.AddWithValue("pChargeRate", mycharge.chargeRate)
                    .Parameters.AddWithValue("phouseid", hs)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    ' The two warehouse ids go only into the stored procedure; they are not stored
                    ' on this instance.
                    .Parameters.AddWithValue("pOutgoingID", vOutgoingID)
                    .Parameters.AddWithValue("pItemID", vItemID)

                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' Transport variant keyed by a client id instead of a house id. It sends an Integer quantity
    ''' from the argument along with the tax table id, but no description or levy.
    ''' </summary>
    Public Function addclientCreditNoteDetailTransport(Qty As Integer, ClID As Integer) As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientCreditNoteDetailTransport"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pclientid", ClID)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    .Parameters.AddWithValue("pTaxTableID", mycharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pQty", Qty)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' Updates an existing stored line found by CreditNoteDetailid. The description is sent under
    ''' the parameter name pchargedescription, unlike the inserts, which use pDetailDescription.
    ''' </summary>
    Public Function EditCreditNoteDetail() As Boolean
        Dim textInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editCreditNoteDetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargetype", mycharge.type)
                    .Parameters.AddWithValue("pchargedescription", Me.DetailDescription)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pchargetax", chargetax)
                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    ' If this id is still 0 from construction, the procedure gets 0 as the row to
                    ' update.
                    .Parameters.AddWithValue("pCreditNoteDetailid", CreditNoteDetailid)
                    .ExecuteNonQuery()
                    cmd.Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function


    ''' <summary>
    ''' Free-text search over the CreditNotes table using inline SQL instead of a stored procedure.
    ''' Each word of the input becomes its own parameter, matched with LIKE against three columns. A
    ''' row is returned when any word matches any of those columns.
    ''' </summary>
    Public Function searchCreditNote(sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If (connect()) Then
                With cmd
                    .Connection = _cn
                    Dim myand As String = ""
                    Dim mycon As String = ""
                    Dim ssql As String = ""
                    ' The column names are written straight into the SQL text; only the search
                    ' words go in as parameters.
                    Dim mylist() As String = {"CreditNotechargedescription", "CreditNotenorrarix.norrarixid", "CreditNotefax"}
                    ' Gives each word its own numbered parameter, so the three column tests for
                    ' one word all share the same @pN.
                    Dim paramIndex As Integer = 0

                    ' Extra spaces are dropped. Only a blank search keeps one empty word, which
                    ' becomes "%%" and matches every non-null value in those columns.
                    For Each itemy In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ssql = ssql & myand
                        mycon = ""
                        For Each itemz In mylist
                            ssql = ssql & mycon & itemz & " like @p" & paramIndex
                            mycon = " or "
                        Next
                        ' Wraps the word in % so it matches anywhere in the column. For input "ab
                        ' cd", @p0 is "%ab%" and @p1 is "%cd%".
                        .Parameters.AddWithValue("@p" & paramIndex, "%" & itemy & "%")
                        paramIndex += 1
                        ' Separator placed before the next word's group. For "ab cd" the final SQL
                        ' is select * from CreditNotes where ((col1 like @p0 or col2 like @p0 or
                        ' col3 like @p0) or (col1 like @p1 or col2 like @p1 or col3 like @p1)).
                        myand = ") or ("
                    Next
                    ' A null sql throws on Trim before this point. The message box is shown and
                    ' Nothing is returned.
                    ssql = "select * from CreditNotes where ((" & ssql & "))"
                    ' Because the words travel as parameters, quotes or percent signs typed by the
                    ' user reach LIKE as data, not as SQL syntax.
                    .CommandText = ssql
                    .CommandType = CommandType.Text
                    Dim mycretnotes As New ArrayList

                    Dim dr As MySqlDataReader = .ExecuteReader
                    While (dr.Read)
                        ' Builds a creditnote from each row; a null client id or tax is passed on
                        ' as a single space string instead of DBNull.
                        Dim myCreditNote = New creditnote(dr("CreditNoteDetailid"),
                                                 dr("CreditNotechargedescription"),
                                                 dr("CreditNoteamount"),
                                                 dr("CreditNotenorrarix.norrarixid"),
                                                 IIf(dr("CreditNoteclientid") Is DBNull.Value, " ", dr("CreditNoteclientid")),
                                                 IIf(dr("CreditNotetax") Is DBNull.Value, " ", dr("CreditNotetax")),
                                                 dr("CreditNotechargetype"))
                        mycretnotes.Add(myCreditNote)
                    End While
                    dr.Close()
                    Return mycretnotes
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
    ''' Loads every detail line of the credit note set in CreditNote, using only its CreditNoteId,
    ''' and rebuilds each line's charge with its name, type, taxable flag and tax table.
    ''' </summary>
    Public Function selectclientCreditNoteDetail() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNoteDetails"
                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    Dim dbr As MySqlDataReader
                    dbr = .ExecuteReader()
                    Dim mylist As New ArrayList
                    Dim mycreditinvD As CreditNoteDetail
                    While dbr.Read
                        ' Positional arguments: the Nothing in the quantity slot becomes 0 for a
                        ' Decimal, then the description and levy follow. The credit note is a new
                        ' object that holds only the row's invoice id.
                        mycreditinvD = New CreditNoteDetail(dbr("CreditNoteDetailid"),
                                                            dbr("chargeamount"), dbr("chargetax"),
                                                            dbr("totalcharge"), New creditnote(dbr("invoiceid")),
                                                            New charge(dbr("chargeid"), dbr("chargename"), dbr("chargetype"), dbr("taxable"), 0, Nothing, 0, New taxtable(dbr("TaxTableID")), Nothing, Nothing, Nothing), Nothing, dbr("DetailDescription"), dbr("chargeLevy"))
                        mylist.Add(mycreditinvD)
                    End While
                    dbr.Close()
                    Return mylist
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
    ''' Reads the invoice-side lines behind this credit note, looked up by
    ''' CreditNote.Clientinvoice.invoicenumber, so CreditNote and its Clientinvoice must both be
    ''' set. Each row becomes a detail line with its credit account, account item and transaction
    ''' number.
    ''' </summary>
    Public Function selectCreditNoteInvoiceDetails() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNoteInvoiceDetails"
                    ' Keyed by invoice number instead of a numeric id.
                    .Parameters.AddWithValue("pInvoiceNumber", CreditNote.Clientinvoice.invoicenumber)
                    Dim dbr As MySqlDataReader
                    dbr = .ExecuteReader()
                    Dim mylist As New ArrayList
                    Dim mycreditinvD As CreditNoteDetail
                    While dbr.Read
                        ' Named arguments map the amount paid column to chargeamount and the
                        ' transaction description to DetailDescription. Arguments left out stay at
                        ' their defaults: id 0, total 0, no credit note and quantity 0.
                        mycreditinvD = New CreditNoteDetail(pchargeamount:=dbr("amountpaid"),
                                                            pchargetax:=dbr("Chargetax"),
                                                            pcharge:=New charge(pchargeid:=dbr("chargeId")),
                                                            pDetailDescription:=dbr("TransactionDescription"),
                                                            pChargeLevy:=dbr("ChargeLevy"),
                                                            pAccount:=New account(dbr("CrAccountID"), dbr("AccountName"), dbr("AccountType")),
                                                            pAccountItem:=New accountItem(dbr("CrAccountItemID")),
                                                            pTransNo:=dbr("TransactionNumber")
                                                            )
                        mylist.Add(mycreditinvD)
                    End While
                    dbr.Close()
                    Return mylist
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
    ''' Loads the breakdown rows of the credit note. Each one becomes a detail line whose id is the
    ''' breakdown id, whose amount is the share and whose Qty holds the percentage, the same fields
    ''' addCreditNoteBreakDown writes.
    ''' </summary>
    Public Function selectCreditNoteBreakDown() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNoteBreakDown"
                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    Dim dbr As MySqlDataReader
                    dbr = .ExecuteReader()
                    Dim mylist As New ArrayList
                    Dim mycreditinvD As CreditNoteDetail
                    While dbr.Read
                        ' The two skipped positions leave tax and total at 0; the seventh
                        ' positional argument lands in pQty, which is how Percentage ends up in
                        ' Qty.
                        mycreditinvD = New CreditNoteDetail(dbr("BreakDownID"),
                                                            dbr("Amount"), , , New creditnote(dbr("invoiceid")),
                                                            New charge(dbr("ChargeID")), dbr("Percentage"))
                        mylist.Add(mycreditinvD)
                    End While
                    dbr.Close()
                    Return mylist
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
    ''' Calls the same stored procedure as selectclientCreditNoteDetail, but fills each charge with
    ''' the row's account item and account instead of a taxable flag and tax table.
    ''' </summary>
    Public Function selectTransportclientCreditNoteDetail() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNoteDetails"
                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    Dim dbr As MySqlDataReader
                    dbr = .ExecuteReader()
                    Dim mylist As New ArrayList
                    Dim mycreditinvD As CreditNoteDetail
                    While dbr.Read
                        ' Taxable is forced to 0 and the tax table to id 0. No description or levy
                        ' is passed, so they default to an empty string and 0.
                        mycreditinvD = New CreditNoteDetail(dbr("CreditNoteDetailid"),
                                                            dbr("chargeamount"), dbr("chargetax"),
                                                            dbr("totalcharge"), New creditnote(dbr("invoiceid")),
                                                            New charge(dbr("chargeid"), dbr("chargename"), dbr("chargetype"), 0, 0, Nothing, 0, New taxtable(0), Nothing, New accountItem(dbr("accountItemID")), New account(dbr("accountID"))))
                        mylist.Add(mycreditinvD)
                    End While
                    dbr.Close()
                    Return mylist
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
    ''' Reads the foreign-currency lines of the credit note. Each charge carries its rate and a
    ''' freightcurrency with name, exchange rate and symbol, and each line gets its quantity from
    ''' the qty column.
    ''' </summary>
    Public Function selectclientCreditNoteDetailcurrency() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNoteDetailscurrency"
                    .Parameters.AddWithValue("pinvoiceid", CreditNote.CreditNoteId)
                    Dim dbr As MySqlDataReader = .ExecuteReader
                    Dim mylist As New ArrayList
                    Dim mycreditinvD As CreditNoteDetail
                    While dbr.Read
                        ' The leading comma leaves the line id at its default of 0, and the charge
                        ' id is skipped the same way. The qty column fills the seventh position,
                        ' Qty.
                        mycreditinvD = New CreditNoteDetail(, dbr("chargeamount"),
                                                            dbr("chargetax"), dbr("totalcharge"), New creditnote(dbr("invoiceid")), New charge(, dbr("chargename"), dbr("chargetype"), 0, dbr("rate"), New freightcurrency(, dbr("freightcurrency"), dbr("currencyrate"), dbr("currencysymbol")), 0, New taxtable(dbr("TaxtableID")), , , , , dbr("ChargeType")),
                                                            dbr("qty"))
                        mylist.Add(mycreditinvD)
                    End While
                    dbr.Close()
                    Return mylist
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
    ''' Loads detail lines by client id and house id instead of by credit note. Charges get only id,
    ''' name, type and taxable, and description and levy keep their defaults.
    ''' </summary>
    Public Function selectclientCreditNoteDetail(vclientid As Integer, vhouseid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNoteDetailsbyclient"
                    .Parameters.AddWithValue("pclientid", vclientid)
                    .Parameters.AddWithValue("phouseid", vhouseid)
                    Dim dbr As MySqlDataReader
                    dbr = .ExecuteReader()
                    Dim mylist As New ArrayList
                    Dim mycreditinvD As CreditNoteDetail
                    While dbr.Read
                        mycreditinvD = New CreditNoteDetail(dbr("CreditNoteDetailid"),
                                                            dbr("chargeamount"), dbr("chargetax"),
                                                            dbr("totalcharge"), New creditnote(dbr("invoiceid")),
                                                            New charge(dbr("chargeid"), dbr("chargename"), dbr("chargetype"), dbr("taxable")))
                        mylist.Add(mycreditinvD)
                    End While
                    dbr.Close()
                    Return mylist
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
    ''' Runs a stored procedure with no parameters and returns creditnote objects, not detail lines,
    ''' built from the charge columns of each row.
    ''' </summary>
    Public Function selectpackageCreditNote() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageCreditNote"
                    Dim dbr As MySqlDataReader = .ExecuteReader
                    Dim mycretnotes As New ArrayList
                    While dbr.Read
                        Dim myCreditNote = New creditnote(dbr("CreditNoteDetailid"),
                                                          dbr("chargedescription"),
                                                          dbr("chargeamount"),
                                                          dbr("norrarix.norrarixid"),
                                                          dbr("clientid"),
                                                          dbr("chargetax"), dbr("chargetype"))
                        mycretnotes.Add(myCreditNote)
                    End While
                    dbr.Close()
                    Return mycretnotes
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
    ''' Lists credit notes for one client and one record of the invoice type given. sid is sent as
    ''' the client id and ohid as pnorrarixid.
    ''' </summary>
    Public Function selectCreditNote(sid As Integer, ohid As Integer, invtype As Char) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectCreditNote"
                    ' The parameter order differs from the method's argument order: ohid is added
                    ' first and sid second, each under its own name.
                    .Parameters.AddWithValue("pnorrarixid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pinvoicetype", invtype)
                    Dim mycretnotes As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While (dr.Read)
                        Dim myCreditNote = New creditnote(dr("CreditNoteDetailid"),
                                                         Nothing,
                                                         dr("chargeamount"),
                                                         New norrarix(dr("norrarixid")),
                                                         New client(dr("clientid")),
                                                         dr("chargetax"),
                                                         dr("totalamount"))
                        mycretnotes.Add(myCreditNote)
                    End While
                    dr.Close()
                    Return mycretnotes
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
    ''' Returns a single detail whose chargeamount carries the client expenses total for the given
    ''' master id. Only the amount field has meaning in the result.
    ''' </summary>
    Public Function selectclientexpensesinvoice(pmasterid As Integer) As CreditNoteDetail
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientexpensesinvoice"
                    .Parameters.AddWithValue("pmasterid", pmasterid)
                    Dim mycretnotes As New ArrayList

                    ' Starting value returned when the procedure yields no rows, so an empty
                    ' result gives an amount of 0 and not Nothing.
                    Dim toinvoiceamount As New CreditNoteDetail(0, 0, 0, 0, Nothing, Nothing, 0, "", 0)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    ' Each row replaces the previous result, so only the last row counts. For rows
                    ' of 150 and then 200 the amount returned is 200, and a null value becomes 0.
                    While dr.Read()
                        toinvoiceamount = New CreditNoteDetail(0, IIf(dr("clientexpenses") Is DBNull.Value, 0, dr("clientexpenses")), 0, 0, Nothing, Nothing, 0, "", 0)
                    End While

                    dr.Close()
                    Return toinvoiceamount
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
    ''' Lists amounts due for a date interval as creditnote objects. Each one wraps a norrarix
    ''' carrying the bill of lading, container number and house bill of lading, plus the client's id
    ''' and name.
    ''' </summary>
    Public Function selectInvoiceList(adate1 As Date, adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceListbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myGLreport As New ArrayList
                    While dr.Read
                        ' Only the positions given are filled; the credit note id and charge
                        ' amount are 0 and the amount due goes in the last argument.
                        Dim myclient = New creditnote(0, Nothing, 0,
                                                               New norrarix(dr("norrarixid"), , , New OceanMaster(, , , , dr("billoflading"), , , , , , , , , , , , , , , , , dr("containernumber")), dr("housebilloflading")),
                                                               New client(dr("clientid"), dr("clientname")), , dr("amountdue"))
                        myGLreport.Add(myclient)
                    End While
                    dr.Close()
                    Return myGLreport
                End With
            End If
        Catch ex As Exception
            ' Unlike the methods above, this Catch does not return; after Finally closes the
            ' connection, control reaches the Return Nothing below.
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        ' Reached both when connect() fails and after an exception, so callers cannot tell the two
        ' apart.
        Return Nothing
    End Function


    ''' <summary>
    ''' Lists invoices for a date interval in foreign currency. Each result is a detail line used
    ''' only as a carrier. Its CreditNote holds the invoice fields (number, date, notes, status,
    ''' paid, due) and its charge holds the currency rate and symbol.
    ''' </summary>
    Public Function selectInvoiceListCurrency(adate1 As Date, adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrency"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myGLreport As New ArrayList
                    While dr.Read
                        ' The final argument of the creditnote labels the row "Supplementary" when
                        ' the supplementary column has a value and "Invoice" when it is null.
                        Dim mycdn = New CreditNoteDetail(, 0, 0, 0,
                                                         New creditnote(dr("invoiceid"),
                                                                              New clientinvoice(, 0),
                                                                              dr("invoiceamount"),
                                                                              New norrarix(dr("norrarixid"), , , New OceanMaster(, , , , dr("billoflading"), , , , , , , , , , , , , , dr("containernumber")), dr("housebilloflading")),
                                                                              New client(dr("clientid"), dr("clientname")),
                                                                              , dr("invoicenumber"), dr("invoicedate"), dr("notes"), dr("invoicestatus"), dr("totalamountpaid"), dr("amountdue"), IIf(dr("supplementary") Is DBNull.Value, "Invoice", "Supplementary")),
                                                                               New charge(, , , , 0, New freightcurrency(, , dr("currencyrate"), dr("Currencysymbol"))))
                        myGLreport.Add(mycdn)
                    End While
                    dr.Close()
                    Return myGLreport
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
    ''' Same shape as selectInvoiceListCurrency but reads from the warehouse procedure and passes no
    ''' invoice/supplementary label.
    ''' </summary>
    Public Function selectInvoiceListCurrencyWarehouse(adate1 As Date, adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoicesbyIntervalCurrencyWarehouse"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myGLreport As New ArrayList
                    While dr.Read
                        Dim mycdn = New CreditNoteDetail(, 0, 0, 0,
                                                         New creditnote(dr("invoiceid"),
                                                                              New clientinvoice(, 0),
                                                                              dr("invoiceamount"), New norrarix(dr("norrarixid"), , , New OceanMaster(, , , , dr("billoflading"), , , , , , , , , , , , , , dr("containernumber")), dr("housebilloflading")),
                                                                              New client(dr("clientid"), dr("clientname")),
                                                                              , dr("invoicenumber"), dr("invoicedate"), dr("notes"), dr("invoicestatus"), dr("totalamountpaid"), dr("amountdue")),
                                                                               New charge(, , , , 0, New freightcurrency(, , dr("currencyrate"), dr("Currencysymbol"))))
                        myGLreport.Add(mycdn)
                    End While
                    dr.Close()
                    Return myGLreport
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
    ''' Lists transport invoices for a date interval. Each detail line carries a creditnote keyed by
    ''' creditnoteid that holds the invoice fields and a LogBook built from logID and the client's
    ''' id and name.
    ''' </summary>
    Public Function selectInvoiceListTransport(adate1 As Date, adate2 As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportInvoices"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim myGLreport As New ArrayList
                    While dr.Read
                        ' The skipped positions leave the record, client and charge fields of the
                        ' creditnote at their defaults; the client is reached through the LogBook.
                        Dim mycdn = New CreditNoteDetail(, 0, 0, 0,
                                                         New creditnote(dr("creditnoteid"),
                                                                              New clientinvoice(, 0),
                                                                              dr("invoiceamount"),
                                                                              , , , dr("invoicenumber"), dr("invoicedate"), dr("notes"), dr("invoicestatus"), dr("totalamountpaid"), dr("amountdue"), , , ,
                                                                              New LogBook(dr("logID"), , , , , , , , , , , New client(dr("clientid"), dr("clientname")), True)))
                        myGLreport.Add(mycdn)
                    End While
                    dr.Close()
                    Return myGLreport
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
    ''' Deletes the stored line identified by CreditNoteDetailid. It returns an Integer flag instead
    ''' of a Boolean: 1 when the call ran, 0 when connect() failed or an error was shown.
    ''' </summary>
    Public Function deleteCreditNoteDetail() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteCreditNoteDetail"
                    .Parameters.AddWithValue("pCreditNoteDetailid", CreditNoteDetailid)

                    ' The affected-row count is not read, so a result of 1 also follows when no
                    ' row matched the id.
                    .ExecuteNonQuery()

                End With
                ' Return inside Try still runs Finally, so the connection is closed on this path
                ' too.
                Return 1
            Else
                Return 0
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

End Class
